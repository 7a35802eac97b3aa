Partial Class frmSurvey
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim BorderInfo1 As DevExpress.XtraRichEdit.Model.BorderInfo = New DevExpress.XtraRichEdit.Model.BorderInfo()
        Me.ChangeTableBordersItem1.Id = 88
        Me.ChangeTableBordersItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleTableCellsBottomBorderItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleTableCellsTopBorderItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleTableCellsLeftBorderItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleTableCellsRightBorderItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ResetTableCellsAllBordersItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleTableCellsAllBordersItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleTableCellsOutsideBorderItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleTableCellsInsideBorderItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleTableCellsInsideHorizontalBorderItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleTableCellsInsideVerticalBorderItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleShowTableGridLinesItem1)})
        Me.ChangeTableBordersItem1.Name = "ChangeTableBordersItem1"
        Me.ToggleTableCellsBottomBorderItem1.Id = 89
        Me.ToggleTableCellsBottomBorderItem1.Name = "ToggleTableCellsBottomBorderItem1"
        Me.ToggleTableCellsTopBorderItem1.Id = 90
        Me.ToggleTableCellsTopBorderItem1.Name = "ToggleTableCellsTopBorderItem1"
        Me.ToggleTableCellsLeftBorderItem1.Id = 91
        Me.ToggleTableCellsLeftBorderItem1.Name = "ToggleTableCellsLeftBorderItem1"
        Me.ToggleTableCellsRightBorderItem1.Id = 92
        Me.ToggleTableCellsRightBorderItem1.Name = "ToggleTableCellsRightBorderItem1"
        Me.ResetTableCellsAllBordersItem1.Id = 93
        Me.ResetTableCellsAllBordersItem1.Name = "ResetTableCellsAllBordersItem1"
        Me.ToggleTableCellsAllBordersItem1.Id = 94
        Me.ToggleTableCellsAllBordersItem1.Name = "ToggleTableCellsAllBordersItem1"
        Me.ToggleTableCellsOutsideBorderItem1.Id = 95
        Me.ToggleTableCellsOutsideBorderItem1.Name = "ToggleTableCellsOutsideBorderItem1"
        Me.ToggleTableCellsInsideBorderItem1.Id = 96
        Me.ToggleTableCellsInsideBorderItem1.Name = "ToggleTableCellsInsideBorderItem1"
        Me.ToggleTableCellsInsideHorizontalBorderItem1.Id = 97
        Me.ToggleTableCellsInsideHorizontalBorderItem1.Name = "ToggleTableCellsInsideHorizontalBorderItem1"
        Me.ToggleTableCellsInsideVerticalBorderItem1.Id = 98
        Me.ToggleTableCellsInsideVerticalBorderItem1.Name = "ToggleTableCellsInsideVerticalBorderItem1"
        Me.ToggleShowTableGridLinesItem1.Id = 99
        Me.ToggleShowTableGridLinesItem1.Name = "ToggleShowTableGridLinesItem1"
        Me.ChangeTableBorderLineStyleItem1.Edit = Me.RepositoryItemBorderLineStyle1
        BorderInfo1.Color = System.Drawing.Color.Black
        BorderInfo1.Frame = False
        BorderInfo1.Offset = 0
        BorderInfo1.Shadow = False
        BorderInfo1.Style = DevExpress.XtraRichEdit.Model.BorderLineStyle.[Single]
        BorderInfo1.Width = 10
        Me.ChangeTableBorderLineStyleItem1.EditValue = BorderInfo1
        Me.ChangeTableBorderLineStyleItem1.EditWidth = 130
        Me.ChangeTableBorderLineStyleItem1.Id = 100
        Me.ChangeTableBorderLineStyleItem1.Name = "ChangeTableBorderLineStyleItem1"
        Me.RepositoryItemBorderLineStyle1.AutoHeight = False
        Me.RepositoryItemBorderLineStyle1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemBorderLineStyle1.Control = Me.recLabel
        Me.RepositoryItemBorderLineStyle1.Name = "RepositoryItemBorderLineStyle1"
        Me.ChangeTableBorderLineWeightItem1.Edit = Me.RepositoryItemBorderLineWeight1
        Me.ChangeTableBorderLineWeightItem1.EditValue = 20
        Me.ChangeTableBorderLineWeightItem1.EditWidth = 130
        Me.ChangeTableBorderLineWeightItem1.Id = 101
        Me.ChangeTableBorderLineWeightItem1.Name = "ChangeTableBorderLineWeightItem1"
        Me.RepositoryItemBorderLineWeight1.AutoHeight = False
        Me.RepositoryItemBorderLineWeight1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemBorderLineWeight1.Control = Me.recLabel
        Me.RepositoryItemBorderLineWeight1.Name = "RepositoryItemBorderLineWeight1"
        Me.ChangeTableBorderColorItem1.Id = 102
        Me.ChangeTableBorderColorItem1.Name = "ChangeTableBorderColorItem1"
        Me.SelectTableElementsItem1.Id = 103
        Me.SelectTableElementsItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.SelectTableCellItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.SelectTableColumnItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.SelectTableRowItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.SelectTableItem1)})
        Me.SelectTableElementsItem1.Name = "SelectTableElementsItem1"
        Me.SelectTableCellItem1.Id = 104
        Me.SelectTableCellItem1.Name = "SelectTableCellItem1"
        Me.SelectTableColumnItem1.Id = 105
        Me.SelectTableColumnItem1.Name = "SelectTableColumnItem1"
        Me.SelectTableRowItem1.Id = 106
        Me.SelectTableRowItem1.Name = "SelectTableRowItem1"
        Me.SelectTableItem1.Id = 107
        Me.SelectTableItem1.Name = "SelectTableItem1"
        Me.ShowTablePropertiesFormItem1.Id = 108
        Me.ShowTablePropertiesFormItem1.Name = "ShowTablePropertiesFormItem1"
        Me.DeleteTableElementsItem1.Id = 109
        Me.DeleteTableElementsItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.ShowDeleteTableCellsFormItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.DeleteTableColumnsItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.DeleteTableRowsItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.DeleteTableItem1)})
        Me.DeleteTableElementsItem1.Name = "DeleteTableElementsItem1"
        Me.ShowDeleteTableCellsFormItem1.Id = 110
        Me.ShowDeleteTableCellsFormItem1.Name = "ShowDeleteTableCellsFormItem1"
        Me.DeleteTableColumnsItem1.Id = 111
        Me.DeleteTableColumnsItem1.Name = "DeleteTableColumnsItem1"
        Me.DeleteTableRowsItem1.Id = 112
        Me.DeleteTableRowsItem1.Name = "DeleteTableRowsItem1"
        Me.DeleteTableItem1.Id = 113
        Me.DeleteTableItem1.Name = "DeleteTableItem1"
        Me.InsertTableRowAboveItem1.Id = 114
        Me.InsertTableRowAboveItem1.Name = "InsertTableRowAboveItem1"
        Me.InsertTableRowBelowItem1.Id = 115
        Me.InsertTableRowBelowItem1.Name = "InsertTableRowBelowItem1"
        Me.InsertTableColumnToLeftItem1.Id = 116
        Me.InsertTableColumnToLeftItem1.Name = "InsertTableColumnToLeftItem1"
        Me.InsertTableColumnToRightItem1.Id = 117
        Me.InsertTableColumnToRightItem1.Name = "InsertTableColumnToRightItem1"
        Me.ShowInsertTableCellsFormItem1.Id = 118
        Me.ShowInsertTableCellsFormItem1.Name = "ShowInsertTableCellsFormItem1"
        Me.MergeTableCellsItem1.Id = 119
        Me.MergeTableCellsItem1.Name = "MergeTableCellsItem1"
        Me.ShowSplitTableCellsForm1.Id = 120
        Me.ShowSplitTableCellsForm1.Name = "ShowSplitTableCellsForm1"
        Me.SplitTableItem1.Id = 121
        Me.SplitTableItem1.Name = "SplitTableItem1"
        Me.ToggleTableAutoFitItem1.Id = 122
        Me.ToggleTableAutoFitItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleTableAutoFitContentsItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleTableAutoFitWindowItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleTableFixedColumnWidthItem1)})
        Me.ToggleTableAutoFitItem1.Name = "ToggleTableAutoFitItem1"
        Me.ToggleTableAutoFitContentsItem1.Id = 123
        Me.ToggleTableAutoFitContentsItem1.Name = "ToggleTableAutoFitContentsItem1"
        Me.ToggleTableAutoFitWindowItem1.Id = 124
        Me.ToggleTableAutoFitWindowItem1.Name = "ToggleTableAutoFitWindowItem1"
        Me.ToggleTableFixedColumnWidthItem1.Id = 125
        Me.ToggleTableFixedColumnWidthItem1.Name = "ToggleTableFixedColumnWidthItem1"
        Me.ToggleTableCellsTopLeftAlignmentItem1.Id = 126
        Me.ToggleTableCellsTopLeftAlignmentItem1.Name = "ToggleTableCellsTopLeftAlignmentItem1"
        Me.ToggleTableCellsMiddleLeftAlignmentItem1.Id = 127
        Me.ToggleTableCellsMiddleLeftAlignmentItem1.Name = "ToggleTableCellsMiddleLeftAlignmentItem1"
        Me.ToggleTableCellsBottomLeftAlignmentItem1.Id = 128
        Me.ToggleTableCellsBottomLeftAlignmentItem1.Name = "ToggleTableCellsBottomLeftAlignmentItem1"
        Me.ToggleTableCellsTopCenterAlignmentItem1.Id = 129
        Me.ToggleTableCellsTopCenterAlignmentItem1.Name = "ToggleTableCellsTopCenterAlignmentItem1"
        Me.ToggleTableCellsMiddleCenterAlignmentItem1.Id = 130
        Me.ToggleTableCellsMiddleCenterAlignmentItem1.Name = "ToggleTableCellsMiddleCenterAlignmentItem1"
        Me.ToggleTableCellsBottomCenterAlignmentItem1.Id = 131
        Me.ToggleTableCellsBottomCenterAlignmentItem1.Name = "ToggleTableCellsBottomCenterAlignmentItem1"
        Me.ToggleTableCellsTopRightAlignmentItem1.Id = 132
        Me.ToggleTableCellsTopRightAlignmentItem1.Name = "ToggleTableCellsTopRightAlignmentItem1"
        Me.ToggleTableCellsMiddleRightAlignmentItem1.Id = 133
        Me.ToggleTableCellsMiddleRightAlignmentItem1.Name = "ToggleTableCellsMiddleRightAlignmentItem1"
        Me.ToggleTableCellsBottomRightAlignmentItem1.Id = 134
        Me.ToggleTableCellsBottomRightAlignmentItem1.Name = "ToggleTableCellsBottomRightAlignmentItem1"
        Me.ShowTableOptionsFormItem1.Id = 135
        Me.ShowTableOptionsFormItem1.Name = "ShowTableOptionsFormItem1"
        '
        'memoEditText
        '
        Me.memoEditText.Location = New System.Drawing.Point(109, 85)
        Me.memoEditText.Name = "memoEditText"
        Me.memoEditText.Size = New System.Drawing.Size(281, 238)
        Me.memoEditText.TabIndex = 50
        TM.SettmBindableProperty(Me.memoEditText, "Text")
        TM.SettmColumnName(Me.memoEditText, "unformated_text")
        TM.SettmDataFormatString(Me.memoEditText, "")
        TM.SettmDefaultValue(Me.memoEditText, "")
        TM.SettmGroupBy(Me.memoEditText, "")
        TM.SettmHaving(Me.memoEditText, "")
        TM.SettmNullValue(Me.memoEditText, "")
        TM.SettmSelectExpression(Me.memoEditText, "")
        TM.SettmUseInInsert(Me.memoEditText, True)
        TM.SettmUseInSelect(Me.memoEditText, True)
        TM.SettmUseInUpdate(Me.memoEditText, True)
        '
        'pb_spremi
        '
        Me.pb_spremi.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        Me.pb_spremi.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_spremi.Image = Global.Centry.My.Resources.Resources.save_16
        Me.pb_spremi.Location = New System.Drawing.Point(1383, 13)
        Me.pb_spremi.Name = "pb_spremi"
        Me.pb_spremi.Size = New System.Drawing.Size(75, 23)
        Me.pb_spremi.TabIndex = 102
        Me.pb_spremi.Text = "Spremi"
        TM.SettmBindableProperty(Me.pb_spremi, "")
        TM.SettmColumnName(Me.pb_spremi, "")
        TM.SettmDataFormatString(Me.pb_spremi, "")
        TM.SettmDefaultValue(Me.pb_spremi, "")
        TM.SettmGroupBy(Me.pb_spremi, "")
        TM.SettmHaving(Me.pb_spremi, "")
        TM.SettmNullValue(Me.pb_spremi, "")
        TM.SettmSelectExpression(Me.pb_spremi, "")
        '
        'barPanel
        '
        Me.barPanel.Controls.Add(Me.standAloneBarBullet)
        Me.barPanel.Controls.Add(Me.standAloneBarFont)
        Me.barPanel.Controls.Add(Me.standAloneBarCut)
        Me.barPanel.Location = New System.Drawing.Point(523, 315)
        Me.barPanel.Name = "barPanel"
        Me.barPanel.Size = New System.Drawing.Size(299, 69)
        Me.barPanel.TabIndex = 113
        TM.SettmBindableProperty(Me.barPanel, "")
        TM.SettmColumnName(Me.barPanel, "")
        TM.SettmDataFormatString(Me.barPanel, "")
        TM.SettmDefaultValue(Me.barPanel, "")
        TM.SettmGroupBy(Me.barPanel, "")
        TM.SettmHaving(Me.barPanel, "")
        TM.SettmNullValue(Me.barPanel, "")
        TM.SettmSelectExpression(Me.barPanel, "")
        Me.barPanel.Visible = False
        '
        'lblLength
        '
        Me.lblLength.AutoEllipsis = True
        Me.lblLength.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblLength.FillEmptySpace = True
        Me.lblLength.Location = New System.Drawing.Point(5, 15)
        Me.lblLength.Name = "lblLength"
        Me.lblLength.Size = New System.Drawing.Size(96, 13)
        Me.lblLength.TabIndex = 104
        Me.lblLength.Text = "Duljina teksta"
        TM.SettmBindableProperty(Me.lblLength, "")
        TM.SettmColumnName(Me.lblLength, "")
        TM.SettmDataFormatString(Me.lblLength, "")
        TM.SettmDefaultValue(Me.lblLength, "")
        TM.SettmGroupBy(Me.lblLength, "")
        TM.SettmHaving(Me.lblLength, "")
        TM.SettmNullValue(Me.lblLength, "")
        TM.SettmSelectExpression(Me.lblLength, "")
        '
        'lblFontName
        '
        Me.lblFontName.AutoEllipsis = True
        Me.lblFontName.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblFontName.FillEmptySpace = True
        Me.lblFontName.Location = New System.Drawing.Point(11, 12)
        Me.lblFontName.Name = "lblFontName"
        Me.lblFontName.Size = New System.Drawing.Size(108, 13)
        Me.lblFontName.TabIndex = 104
        Me.lblFontName.Text = "Font"
        TM.SettmBindableProperty(Me.lblFontName, "")
        TM.SettmColumnName(Me.lblFontName, "")
        TM.SettmDataFormatString(Me.lblFontName, "")
        TM.SettmDefaultValue(Me.lblFontName, "")
        TM.SettmGroupBy(Me.lblFontName, "")
        TM.SettmHaving(Me.lblFontName, "")
        TM.SettmNullValue(Me.lblFontName, "")
        TM.SettmSelectExpression(Me.lblFontName, "")
        '
        'txtFontName
        '
        Me.txtFontName.Location = New System.Drawing.Point(125, 9)
        Me.txtFontName.MenuManager = Me.BarManager1
        Me.txtFontName.Name = "txtFontName"
        Me.txtFontName.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtFontName.Size = New System.Drawing.Size(211, 20)
        Me.txtFontName.TabIndex = 165
        TM.SettmBindableProperty(Me.txtFontName, "EditValue")
        TM.SettmColumnName(Me.txtFontName, "font_name")
        TM.SettmDataFormatString(Me.txtFontName, "")
        TM.SettmDefaultValue(Me.txtFontName, "")
        TM.SettmGroupBy(Me.txtFontName, "")
        TM.SettmHaving(Me.txtFontName, "")
        TM.SettmNullValue(Me.txtFontName, "")
        TM.SettmSelectExpression(Me.txtFontName, "")
        TM.SettmUseInInsert(Me.txtFontName, True)
        TM.SettmUseInSelect(Me.txtFontName, True)
        TM.SettmUseInUpdate(Me.txtFontName, True)
        '
        'lblFontSize
        '
        Me.lblFontSize.AutoEllipsis = True
        Me.lblFontSize.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblFontSize.FillEmptySpace = True
        Me.lblFontSize.Location = New System.Drawing.Point(11, 36)
        Me.lblFontSize.Name = "lblFontSize"
        Me.lblFontSize.Size = New System.Drawing.Size(108, 13)
        Me.lblFontSize.TabIndex = 104
        Me.lblFontSize.Text = "Veličina fonta"
        TM.SettmBindableProperty(Me.lblFontSize, "")
        TM.SettmColumnName(Me.lblFontSize, "")
        TM.SettmDataFormatString(Me.lblFontSize, "")
        TM.SettmDefaultValue(Me.lblFontSize, "")
        TM.SettmGroupBy(Me.lblFontSize, "")
        TM.SettmHaving(Me.lblFontSize, "")
        TM.SettmNullValue(Me.lblFontSize, "")
        TM.SettmSelectExpression(Me.lblFontSize, "")
        '
        'chkFontBold
        '
        Me.chkFontBold.Location = New System.Drawing.Point(11, 55)
        Me.chkFontBold.MenuManager = Me.BarManager1
        Me.chkFontBold.Name = "chkFontBold"
        Me.chkFontBold.Properties.Caption = "Bold"
        Me.chkFontBold.Size = New System.Drawing.Size(57, 19)
        Me.chkFontBold.TabIndex = 170
        TM.SettmBindableProperty(Me.chkFontBold, "EditValue")
        TM.SettmColumnName(Me.chkFontBold, "font_bold")
        TM.SettmDataFormatString(Me.chkFontBold, "")
        TM.SettmDefaultValue(Me.chkFontBold, "")
        TM.SettmGroupBy(Me.chkFontBold, "")
        TM.SettmHaving(Me.chkFontBold, "")
        TM.SettmNullValue(Me.chkFontBold, "")
        TM.SettmSelectExpression(Me.chkFontBold, "")
        TM.SettmUseInInsert(Me.chkFontBold, True)
        TM.SettmUseInSelect(Me.chkFontBold, True)
        TM.SettmUseInUpdate(Me.chkFontBold, True)
        '
        'chkFontItalic
        '
        Me.chkFontItalic.Location = New System.Drawing.Point(11, 80)
        Me.chkFontItalic.Name = "chkFontItalic"
        Me.chkFontItalic.Properties.Caption = "Italic"
        Me.chkFontItalic.Size = New System.Drawing.Size(101, 19)
        Me.chkFontItalic.TabIndex = 170
        TM.SettmBindableProperty(Me.chkFontItalic, "EditValue")
        TM.SettmColumnName(Me.chkFontItalic, "font_italic")
        TM.SettmDataFormatString(Me.chkFontItalic, "")
        TM.SettmDefaultValue(Me.chkFontItalic, "")
        TM.SettmGroupBy(Me.chkFontItalic, "")
        TM.SettmHaving(Me.chkFontItalic, "")
        TM.SettmNullValue(Me.chkFontItalic, "")
        TM.SettmSelectExpression(Me.chkFontItalic, "")
        TM.SettmUseInInsert(Me.chkFontItalic, True)
        TM.SettmUseInSelect(Me.chkFontItalic, True)
        TM.SettmUseInUpdate(Me.chkFontItalic, True)
        '
        'scrollChoose
        '
        Me.scrollChoose.Controls.Add(Me.gcChoose)
        Me.scrollChoose.Location = New System.Drawing.Point(106, 9)
        Me.scrollChoose.Name = "scrollChoose"
        Me.scrollChoose.Size = New System.Drawing.Size(245, 144)
        Me.scrollChoose.TabIndex = 180
        TM.SettmBindableProperty(Me.scrollChoose, "")
        TM.SettmColumnName(Me.scrollChoose, "")
        TM.SettmDataFormatString(Me.scrollChoose, "")
        TM.SettmDefaultValue(Me.scrollChoose, "")
        TM.SettmGroupBy(Me.scrollChoose, "")
        TM.SettmHaving(Me.scrollChoose, "")
        TM.SettmNullValue(Me.scrollChoose, "")
        TM.SettmSelectExpression(Me.scrollChoose, "")
        '
        'gcChoose
        '
        Me.gcChoose.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcChoose.Location = New System.Drawing.Point(0, 0)
        Me.gcChoose.MainView = Me.gvChoose
        Me.gcChoose.MenuManager = Me.BarManager1
        Me.gcChoose.Name = "gcChoose"
        Me.gcChoose.Size = New System.Drawing.Size(245, 144)
        Me.gcChoose.TabIndex = 0
        TM.SettmBindableProperty(Me.gcChoose, "")
        TM.SettmColumnName(Me.gcChoose, "")
        TM.SettmDataFormatString(Me.gcChoose, "")
        TM.SettmDefaultValue(Me.gcChoose, "")
        TM.SettmGroupBy(Me.gcChoose, "")
        TM.SettmHaving(Me.gcChoose, "")
        TM.SettmNullValue(Me.gcChoose, "")
        TM.SettmSelectExpression(Me.gcChoose, "")
        Me.gcChoose.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvChoose})
        '
        'gvChoose
        '
        Me.gvChoose.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3})
        Me.gvChoose.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.gvChoose.GridControl = Me.gcChoose
        Me.gvChoose.Name = "gvChoose"
        Me.gvChoose.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Bottom
        Me.gvChoose.OptionsView.ShowColumnHeaders = False
        Me.gvChoose.OptionsView.ShowGroupPanel = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "id"
        Me.GridColumn1.Name = "GridColumn1"
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Naziv"
        Me.GridColumn2.FieldName = "name"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 0
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "project_survey_id"
        Me.GridColumn3.FieldName = "project_survey_id"
        Me.GridColumn3.Name = "GridColumn3"
        '
        'lblVisibilityCondition
        '
        Me.lblVisibilityCondition.AutoEllipsis = True
        Me.lblVisibilityCondition.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblVisibilityCondition.FillEmptySpace = True
        Me.lblVisibilityCondition.Location = New System.Drawing.Point(7, 14)
        Me.lblVisibilityCondition.Name = "lblVisibilityCondition"
        Me.lblVisibilityCondition.Size = New System.Drawing.Size(109, 13)
        Me.lblVisibilityCondition.TabIndex = 104
        Me.lblVisibilityCondition.Text = "Uvjet vidljivosti"
        TM.SettmBindableProperty(Me.lblVisibilityCondition, "")
        TM.SettmColumnName(Me.lblVisibilityCondition, "")
        TM.SettmDataFormatString(Me.lblVisibilityCondition, "")
        TM.SettmDefaultValue(Me.lblVisibilityCondition, "")
        TM.SettmGroupBy(Me.lblVisibilityCondition, "")
        TM.SettmHaving(Me.lblVisibilityCondition, "")
        TM.SettmNullValue(Me.lblVisibilityCondition, "")
        TM.SettmSelectExpression(Me.lblVisibilityCondition, "")
        Me.lblVisibilityCondition.Visible = False
        '
        'txtVisibilityCondition
        '
        Me.txtVisibilityCondition.Location = New System.Drawing.Point(122, 11)
        Me.txtVisibilityCondition.Name = "txtVisibilityCondition"
        Me.txtVisibilityCondition.Size = New System.Drawing.Size(159, 20)
        Me.txtVisibilityCondition.TabIndex = 150
        TM.SettmBindableProperty(Me.txtVisibilityCondition, "EditValue")
        TM.SettmColumnName(Me.txtVisibilityCondition, "parent_object_value")
        TM.SettmDataFormatString(Me.txtVisibilityCondition, "")
        TM.SettmDefaultValue(Me.txtVisibilityCondition, "")
        TM.SettmGroupBy(Me.txtVisibilityCondition, "")
        TM.SettmHaving(Me.txtVisibilityCondition, "")
        TM.SettmNullValue(Me.txtVisibilityCondition, "")
        TM.SettmSelectExpression(Me.txtVisibilityCondition, "")
        TM.SettmUseInInsert(Me.txtVisibilityCondition, True)
        TM.SettmUseInSelect(Me.txtVisibilityCondition, True)
        TM.SettmUseInUpdate(Me.txtVisibilityCondition, True)
        Me.txtVisibilityCondition.Visible = False
        '
        'lblName
        '
        Me.lblName.AutoEllipsis = True
        Me.lblName.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblName.FillEmptySpace = True
        Me.lblName.Location = New System.Drawing.Point(6, 36)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(96, 13)
        Me.lblName.TabIndex = 104
        Me.lblName.Text = "Naziv"
        TM.SettmBindableProperty(Me.lblName, "")
        TM.SettmColumnName(Me.lblName, "")
        TM.SettmDataFormatString(Me.lblName, "")
        TM.SettmDefaultValue(Me.lblName, "")
        TM.SettmGroupBy(Me.lblName, "")
        TM.SettmHaving(Me.lblName, "")
        TM.SettmNullValue(Me.lblName, "")
        TM.SettmSelectExpression(Me.lblName, "")
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(108, 33)
        Me.txtName.Name = "txtName"
        Me.txtName.Properties.MaxLength = 200
        Me.txtName.Size = New System.Drawing.Size(282, 20)
        Me.txtName.TabIndex = 1
        TM.SettmBindableProperty(Me.txtName, "EditValue")
        TM.SettmColumnName(Me.txtName, "name")
        TM.SettmDataFormatString(Me.txtName, "")
        TM.SettmDefaultValue(Me.txtName, "")
        TM.SettmGroupBy(Me.txtName, "")
        TM.SettmHaving(Me.txtName, "")
        TM.SettmNullValue(Me.txtName, "")
        TM.SettmSelectExpression(Me.txtName, "")
        TM.SettmUseInInsert(Me.txtName, True)
        TM.SettmUseInSelect(Me.txtName, True)
        TM.SettmUseInUpdate(Me.txtName, True)
        '
        'ddlVisibilityCondition
        '
        Me.ddlVisibilityCondition.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ddlVisibilityCondition.Location = New System.Drawing.Point(122, 62)
        Me.ddlVisibilityCondition.Name = "ddlVisibilityCondition"
        Me.ddlVisibilityCondition.Properties.AllowFocused = False
        Me.ddlVisibilityCondition.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ddlVisibilityCondition.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ddlVisibilityCondition.Size = New System.Drawing.Size(159, 20)
        Me.ddlVisibilityCondition.TabIndex = 1
        TM.SettmBindableProperty(Me.ddlVisibilityCondition, "EditValue")
        TM.SettmColumnName(Me.ddlVisibilityCondition, "parent_object_value")
        TM.SettmDataFormatString(Me.ddlVisibilityCondition, "")
        TM.SettmDefaultValue(Me.ddlVisibilityCondition, "")
        TM.SettmGroupBy(Me.ddlVisibilityCondition, "")
        TM.SettmHaving(Me.ddlVisibilityCondition, "")
        TM.SettmNullValue(Me.ddlVisibilityCondition, "")
        TM.SettmSelectExpression(Me.ddlVisibilityCondition, "")
        Me.ddlVisibilityCondition.Visible = False
        '
        'chkVisibilityCondition
        '
        Me.chkVisibilityCondition.Location = New System.Drawing.Point(122, 37)
        Me.chkVisibilityCondition.Name = "chkVisibilityCondition"
        Me.chkVisibilityCondition.Properties.Caption = "False"
        Me.chkVisibilityCondition.Size = New System.Drawing.Size(159, 19)
        Me.chkVisibilityCondition.TabIndex = 170
        TM.SettmBindableProperty(Me.chkVisibilityCondition, "EditValue")
        TM.SettmColumnName(Me.chkVisibilityCondition, "parent_object_value")
        TM.SettmDataFormatString(Me.chkVisibilityCondition, "")
        TM.SettmDefaultValue(Me.chkVisibilityCondition, "")
        TM.SettmGroupBy(Me.chkVisibilityCondition, "")
        TM.SettmHaving(Me.chkVisibilityCondition, "")
        TM.SettmNullValue(Me.chkVisibilityCondition, "")
        TM.SettmSelectExpression(Me.chkVisibilityCondition, "")
        Me.chkVisibilityCondition.Visible = False
        '
        'lblDateFrom
        '
        Me.lblDateFrom.AutoEllipsis = True
        Me.lblDateFrom.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblDateFrom.FillEmptySpace = True
        Me.lblDateFrom.Location = New System.Drawing.Point(7, 10)
        Me.lblDateFrom.Name = "lblDateFrom"
        Me.lblDateFrom.Size = New System.Drawing.Size(95, 13)
        Me.lblDateFrom.TabIndex = 104
        Me.lblDateFrom.Text = "Od"
        TM.SettmBindableProperty(Me.lblDateFrom, "")
        TM.SettmColumnName(Me.lblDateFrom, "")
        TM.SettmDataFormatString(Me.lblDateFrom, "")
        TM.SettmDefaultValue(Me.lblDateFrom, "")
        TM.SettmGroupBy(Me.lblDateFrom, "")
        TM.SettmHaving(Me.lblDateFrom, "")
        TM.SettmNullValue(Me.lblDateFrom, "")
        TM.SettmSelectExpression(Me.lblDateFrom, "")
        '
        'dateEditFrom
        '
        Me.dateEditFrom.Cursor = System.Windows.Forms.Cursors.Hand
        Me.dateEditFrom.EditValue = Nothing
        Me.dateEditFrom.Location = New System.Drawing.Point(106, 7)
        Me.dateEditFrom.MenuManager = Me.BarManager1
        Me.dateEditFrom.Name = "dateEditFrom"
        Me.dateEditFrom.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateEditFrom.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dateEditFrom.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dateEditFrom.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.dateEditFrom.Size = New System.Drawing.Size(155, 20)
        Me.dateEditFrom.TabIndex = 186
        TM.SettmBindableProperty(Me.dateEditFrom, "EditValue")
        TM.SettmColumnName(Me.dateEditFrom, "date_min")
        TM.SettmDataFormatString(Me.dateEditFrom, "")
        TM.SettmDefaultValue(Me.dateEditFrom, "")
        TM.SettmGroupBy(Me.dateEditFrom, "")
        TM.SettmHaving(Me.dateEditFrom, "")
        TM.SettmNullValue(Me.dateEditFrom, "")
        TM.SettmSelectExpression(Me.dateEditFrom, "")
        TM.SettmUseInInsert(Me.dateEditFrom, True)
        TM.SettmUseInSelect(Me.dateEditFrom, True)
        TM.SettmUseInUpdate(Me.dateEditFrom, True)
        '
        'lblDateTo
        '
        Me.lblDateTo.AutoEllipsis = True
        Me.lblDateTo.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblDateTo.FillEmptySpace = True
        Me.lblDateTo.Location = New System.Drawing.Point(7, 36)
        Me.lblDateTo.Name = "lblDateTo"
        Me.lblDateTo.Size = New System.Drawing.Size(93, 13)
        Me.lblDateTo.TabIndex = 104
        Me.lblDateTo.Text = "Do"
        TM.SettmBindableProperty(Me.lblDateTo, "")
        TM.SettmColumnName(Me.lblDateTo, "")
        TM.SettmDataFormatString(Me.lblDateTo, "")
        TM.SettmDefaultValue(Me.lblDateTo, "")
        TM.SettmGroupBy(Me.lblDateTo, "")
        TM.SettmHaving(Me.lblDateTo, "")
        TM.SettmNullValue(Me.lblDateTo, "")
        TM.SettmSelectExpression(Me.lblDateTo, "")
        '
        'dateEditTo
        '
        Me.dateEditTo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.dateEditTo.EditValue = Nothing
        Me.dateEditTo.Location = New System.Drawing.Point(106, 33)
        Me.dateEditTo.Name = "dateEditTo"
        Me.dateEditTo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateEditTo.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dateEditTo.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dateEditTo.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.dateEditTo.Size = New System.Drawing.Size(155, 20)
        Me.dateEditTo.TabIndex = 186
        TM.SettmBindableProperty(Me.dateEditTo, "EditValue")
        TM.SettmColumnName(Me.dateEditTo, "date_max")
        TM.SettmDataFormatString(Me.dateEditTo, "")
        TM.SettmDefaultValue(Me.dateEditTo, "")
        TM.SettmGroupBy(Me.dateEditTo, "")
        TM.SettmHaving(Me.dateEditTo, "")
        TM.SettmNullValue(Me.dateEditTo, "")
        TM.SettmSelectExpression(Me.dateEditTo, "")
        TM.SettmUseInInsert(Me.dateEditTo, True)
        TM.SettmUseInSelect(Me.dateEditTo, True)
        TM.SettmUseInUpdate(Me.dateEditTo, True)
        '
        'lblCalcFrom
        '
        Me.lblCalcFrom.AutoEllipsis = True
        Me.lblCalcFrom.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblCalcFrom.FillEmptySpace = True
        Me.lblCalcFrom.Location = New System.Drawing.Point(6, 16)
        Me.lblCalcFrom.Name = "lblCalcFrom"
        Me.lblCalcFrom.Size = New System.Drawing.Size(95, 13)
        Me.lblCalcFrom.TabIndex = 104
        Me.lblCalcFrom.Text = "Od"
        TM.SettmBindableProperty(Me.lblCalcFrom, "")
        TM.SettmColumnName(Me.lblCalcFrom, "")
        TM.SettmDataFormatString(Me.lblCalcFrom, "")
        TM.SettmDefaultValue(Me.lblCalcFrom, "")
        TM.SettmGroupBy(Me.lblCalcFrom, "")
        TM.SettmHaving(Me.lblCalcFrom, "")
        TM.SettmNullValue(Me.lblCalcFrom, "")
        TM.SettmSelectExpression(Me.lblCalcFrom, "")
        '
        'lblCalcTo
        '
        Me.lblCalcTo.AutoEllipsis = True
        Me.lblCalcTo.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblCalcTo.FillEmptySpace = True
        Me.lblCalcTo.Location = New System.Drawing.Point(8, 42)
        Me.lblCalcTo.Name = "lblCalcTo"
        Me.lblCalcTo.Size = New System.Drawing.Size(92, 13)
        Me.lblCalcTo.TabIndex = 104
        Me.lblCalcTo.Text = "Do"
        TM.SettmBindableProperty(Me.lblCalcTo, "")
        TM.SettmColumnName(Me.lblCalcTo, "")
        TM.SettmDataFormatString(Me.lblCalcTo, "")
        TM.SettmDefaultValue(Me.lblCalcTo, "")
        TM.SettmGroupBy(Me.lblCalcTo, "")
        TM.SettmHaving(Me.lblCalcTo, "")
        TM.SettmNullValue(Me.lblCalcTo, "")
        TM.SettmSelectExpression(Me.lblCalcTo, "")
        '
        'calcEditTo
        '
        Me.calcEditTo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.calcEditTo.Location = New System.Drawing.Point(111, 39)
        Me.calcEditTo.MenuManager = Me.BarManager1
        Me.calcEditTo.Name = "calcEditTo"
        Me.calcEditTo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calcEditTo.Size = New System.Drawing.Size(150, 20)
        Me.calcEditTo.TabIndex = 191
        TM.SettmBindableProperty(Me.calcEditTo, "EditValue")
        TM.SettmColumnName(Me.calcEditTo, "numeric_max")
        TM.SettmDataFormatString(Me.calcEditTo, "")
        TM.SettmDefaultValue(Me.calcEditTo, "")
        TM.SettmGroupBy(Me.calcEditTo, "")
        TM.SettmHaving(Me.calcEditTo, "")
        TM.SettmNullValue(Me.calcEditTo, "")
        TM.SettmSelectExpression(Me.calcEditTo, "")
        TM.SettmUseInInsert(Me.calcEditTo, True)
        TM.SettmUseInSelect(Me.calcEditTo, True)
        TM.SettmUseInUpdate(Me.calcEditTo, True)
        '
        'calcEditFrom
        '
        Me.calcEditFrom.Cursor = System.Windows.Forms.Cursors.Hand
        Me.calcEditFrom.Location = New System.Drawing.Point(111, 13)
        Me.calcEditFrom.Name = "calcEditFrom"
        Me.calcEditFrom.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calcEditFrom.Size = New System.Drawing.Size(150, 20)
        Me.calcEditFrom.TabIndex = 191
        TM.SettmBindableProperty(Me.calcEditFrom, "EditValue")
        TM.SettmColumnName(Me.calcEditFrom, "numeric_min")
        TM.SettmDataFormatString(Me.calcEditFrom, "")
        TM.SettmDefaultValue(Me.calcEditFrom, "")
        TM.SettmGroupBy(Me.calcEditFrom, "")
        TM.SettmHaving(Me.calcEditFrom, "")
        TM.SettmNullValue(Me.calcEditFrom, "")
        TM.SettmSelectExpression(Me.calcEditFrom, "")
        TM.SettmUseInInsert(Me.calcEditFrom, True)
        TM.SettmUseInSelect(Me.calcEditFrom, True)
        TM.SettmUseInUpdate(Me.calcEditFrom, True)
        '
        'calcEditFontSize
        '
        Me.calcEditFontSize.Cursor = System.Windows.Forms.Cursors.Hand
        Me.calcEditFontSize.Location = New System.Drawing.Point(125, 34)
        Me.calcEditFontSize.Name = "calcEditFontSize"
        Me.calcEditFontSize.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calcEditFontSize.Size = New System.Drawing.Size(61, 20)
        Me.calcEditFontSize.TabIndex = 191
        TM.SettmBindableProperty(Me.calcEditFontSize, "EditValue")
        TM.SettmColumnName(Me.calcEditFontSize, "font_size")
        TM.SettmDataFormatString(Me.calcEditFontSize, "")
        TM.SettmDefaultValue(Me.calcEditFontSize, "")
        TM.SettmGroupBy(Me.calcEditFontSize, "")
        TM.SettmHaving(Me.calcEditFontSize, "")
        TM.SettmNullValue(Me.calcEditFontSize, "")
        TM.SettmSelectExpression(Me.calcEditFontSize, "")
        TM.SettmUseInInsert(Me.calcEditFontSize, True)
        TM.SettmUseInSelect(Me.calcEditFontSize, True)
        TM.SettmUseInUpdate(Me.calcEditFontSize, True)
        '
        'lblStatistic
        '
        Me.lblStatistic.AutoEllipsis = True
        Me.lblStatistic.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblStatistic.FillEmptySpace = True
        Me.lblStatistic.Location = New System.Drawing.Point(7, 62)
        Me.lblStatistic.Name = "lblStatistic"
        Me.lblStatistic.Size = New System.Drawing.Size(95, 13)
        Me.lblStatistic.TabIndex = 104
        Me.lblStatistic.Text = "Polje za statistiku"
        TM.SettmBindableProperty(Me.lblStatistic, "")
        TM.SettmColumnName(Me.lblStatistic, "")
        TM.SettmDataFormatString(Me.lblStatistic, "")
        TM.SettmDefaultValue(Me.lblStatistic, "")
        TM.SettmGroupBy(Me.lblStatistic, "")
        TM.SettmHaving(Me.lblStatistic, "")
        TM.SettmNullValue(Me.lblStatistic, "")
        TM.SettmSelectExpression(Me.lblStatistic, "")
        '
        'txtStatistic
        '
        Me.txtStatistic.Location = New System.Drawing.Point(108, 59)
        Me.txtStatistic.Name = "txtStatistic"
        Me.txtStatistic.Properties.MaxLength = 200
        Me.txtStatistic.Size = New System.Drawing.Size(282, 20)
        Me.txtStatistic.TabIndex = 150
        TM.SettmBindableProperty(Me.txtStatistic, "EditValue")
        TM.SettmColumnName(Me.txtStatistic, "statistics_field")
        TM.SettmDataFormatString(Me.txtStatistic, "")
        TM.SettmDefaultValue(Me.txtStatistic, "")
        TM.SettmGroupBy(Me.txtStatistic, "")
        TM.SettmHaving(Me.txtStatistic, "")
        TM.SettmNullValue(Me.txtStatistic, "")
        TM.SettmSelectExpression(Me.txtStatistic, "")
        TM.SettmUseInInsert(Me.txtStatistic, True)
        TM.SettmUseInSelect(Me.txtStatistic, True)
        TM.SettmUseInUpdate(Me.txtStatistic, True)
        '
        'lblTxtDefault
        '
        Me.lblTxtDefault.AutoEllipsis = True
        Me.lblTxtDefault.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblTxtDefault.FillEmptySpace = True
        Me.lblTxtDefault.Location = New System.Drawing.Point(5, 40)
        Me.lblTxtDefault.Name = "lblTxtDefault"
        Me.lblTxtDefault.Size = New System.Drawing.Size(95, 13)
        Me.lblTxtDefault.TabIndex = 104
        Me.lblTxtDefault.Text = "Zadana vrijednost"
        TM.SettmBindableProperty(Me.lblTxtDefault, "")
        TM.SettmColumnName(Me.lblTxtDefault, "")
        TM.SettmDataFormatString(Me.lblTxtDefault, "")

    End Sub

End Class
