Partial Class frmProjectNew
    Inherits ObdaBex.Workspace.ElreVexEditForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmProjectNew))
        Me.GridColumn18.Visible = True
        Me.GridColumn18.VisibleIndex = 1
        Me.GridColumn26.Caption = "Format"
        Me.GridColumn26.FieldName = "format"
        Me.GridColumn26.Name = "GridColumn26"
        Me.GridColumn26.Visible = True
        Me.GridColumn26.VisibleIndex = 2
        '
        'RepositoryItemLookUpEdit1
        '
        Me.RepositoryItemLookUpEdit1.AutoHeight = False
        Me.RepositoryItemLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit1.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("name", "name")})
        Me.RepositoryItemLookUpEdit1.DisplayMember = "name"
        Me.RepositoryItemLookUpEdit1.DropDownRows = 10
        Me.RepositoryItemLookUpEdit1.Name = "RepositoryItemLookUpEdit1"
        Me.RepositoryItemLookUpEdit1.NullText = ""
        Me.RepositoryItemLookUpEdit1.ShowFooter = False
        Me.RepositoryItemLookUpEdit1.ShowHeader = False
        Me.RepositoryItemLookUpEdit1.ValueMember = "name"
        '
        'PageDate
        '
        Me.PageDate.Controls.Add(Me.gcDate)
        Me.PageDate.Name = "PageDate"
        Me.PageDate.Padding = New System.Windows.Forms.Padding(5)
        Me.PageDate.Size = New System.Drawing.Size(1201, 860)
        Me.PageDate.Text = "Polja datuma"
        Me.TM.SettmBindableProperty(Me.PageDate, "")
        Me.TM.SettmColumnName(Me.PageDate, "")
        Me.TM.SettmDataFormatString(Me.PageDate, "")
        Me.TM.SettmDefaultValue(Me.PageDate, "")
        Me.TM.SettmGroupBy(Me.PageDate, "")
        Me.TM.SettmHaving(Me.PageDate, "")
        Me.TM.SettmNullValue(Me.PageDate, "")
        Me.TM.SettmSelectExpression(Me.PageDate, "")
        '
        'gcDate
        '
        Me.gcDate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcDate.Location = New System.Drawing.Point(5, 5)
        Me.gcDate.MainView = Me.gvDate
        Me.gcDate.MenuManager = Me.BM
        Me.gcDate.Name = "gcDate"
        Me.gcDate.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit2})
        Me.gcDate.Size = New System.Drawing.Size(1191, 850)
        Me.gcDate.TabIndex = 1
        Me.TM.SettmBindableProperty(Me.gcDate, "")
        Me.TM.SettmColumnName(Me.gcDate, "")
        Me.TM.SettmDataFormatString(Me.gcDate, "")
        Me.TM.SettmDefaultValue(Me.gcDate, "")
        Me.TM.SettmGroupBy(Me.gcDate, "")
        Me.TM.SettmHaving(Me.gcDate, "")
        Me.TM.SettmNullValue(Me.gcDate, "")
        Me.TM.SettmSelectExpression(Me.gcDate, "")
        Me.gcDate.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvDate})
        '
        'gvDate
        '
        Me.gvDate.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn19, Me.GridColumn20, Me.GridColumn21, Me.GridColumn27})
        Me.gvDate.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
        Me.gvDate.GridControl = Me.gcDate
        Me.gvDate.Name = "gvDate"
        Me.gvDate.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.gvDate.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.gvDate.OptionsFilter.AllowColumnMRUFilterList = False
        Me.gvDate.OptionsFilter.AllowFilterEditor = False
        Me.gvDate.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.gvDate.OptionsFilter.AllowMRUFilterList = False
        Me.gvDate.OptionsFilter.AllowMultiSelectInCheckedFilterPopup = False
        Me.gvDate.OptionsView.EnableAppearanceEvenRow = True
        Me.gvDate.OptionsView.EnableAppearanceOddRow = True
        Me.gvDate.OptionsView.ShowGroupPanel = False
        '
        'GridColumn19
        '
        Me.GridColumn19.Caption = "id"
        Me.GridColumn19.FieldName = "id"
        Me.GridColumn19.Name = "GridColumn19"
        '
        'GridColumn20
        '
        Me.GridColumn20.Caption = "Naziv"
        Me.GridColumn20.FieldName = "caption"
        Me.GridColumn20.Name = "GridColumn20"
        Me.GridColumn20.Visible = True
        Me.GridColumn20.VisibleIndex = 0
        '
        'GridColumn21
        '
        Me.GridColumn21.Caption = "Polje"
        Me.GridColumn21.FieldName = "field"
        Me.GridColumn21.Name = "GridColumn21"
        Me.GridColumn21.OptionsColumn.AllowEdit = False
        Me.GridColumn21.OptionsColumn.ReadOnly = True
        Me.GridColumn21.Visible = True
        Me.GridColumn21.VisibleIndex = 1
        '
        'GridColumn27
        '
        Me.GridColumn27.Caption = "Format"
        Me.GridColumn27.FieldName = "format"
        Me.GridColumn27.Name = "GridColumn27"
        Me.GridColumn27.Visible = True
        Me.GridColumn27.VisibleIndex = 2
        '
        'RepositoryItemLookUpEdit2
        '
        Me.RepositoryItemLookUpEdit2.AutoHeight = False
        Me.RepositoryItemLookUpEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit2.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("name", "name")})
        Me.RepositoryItemLookUpEdit2.DisplayMember = "name"
        Me.RepositoryItemLookUpEdit2.DropDownRows = 10
        Me.RepositoryItemLookUpEdit2.Name = "RepositoryItemLookUpEdit2"
        Me.RepositoryItemLookUpEdit2.NullText = ""
        Me.RepositoryItemLookUpEdit2.ShowFooter = False
        Me.RepositoryItemLookUpEdit2.ShowHeader = False
        Me.RepositoryItemLookUpEdit2.ValueMember = "name"
        '
        'PageBit
        '
        Me.PageBit.Controls.Add(Me.gcBit)
        Me.PageBit.Name = "PageBit"
        Me.PageBit.Padding = New System.Windows.Forms.Padding(5)
        Me.PageBit.Size = New System.Drawing.Size(1201, 860)
        Me.PageBit.Text = "Bitovna polja"
        Me.TM.SettmBindableProperty(Me.PageBit, "")
        Me.TM.SettmColumnName(Me.PageBit, "")
        Me.TM.SettmDataFormatString(Me.PageBit, "")
        Me.TM.SettmDefaultValue(Me.PageBit, "")
        Me.TM.SettmGroupBy(Me.PageBit, "")
        Me.TM.SettmHaving(Me.PageBit, "")
        Me.TM.SettmNullValue(Me.PageBit, "")
        Me.TM.SettmSelectExpression(Me.PageBit, "")
        '
        'gcBit
        '
        Me.gcBit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcBit.Location = New System.Drawing.Point(5, 5)
        Me.gcBit.MainView = Me.gvBit
        Me.gcBit.MenuManager = Me.BM
        Me.gcBit.Name = "gcBit"
        Me.gcBit.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit3})
        Me.gcBit.Size = New System.Drawing.Size(1191, 850)
        Me.gcBit.TabIndex = 1
        Me.TM.SettmBindableProperty(Me.gcBit, "")
        Me.TM.SettmColumnName(Me.gcBit, "")
        Me.TM.SettmDataFormatString(Me.gcBit, "")
        Me.TM.SettmDefaultValue(Me.gcBit, "")
        Me.TM.SettmGroupBy(Me.gcBit, "")
        Me.TM.SettmHaving(Me.gcBit, "")
        Me.TM.SettmNullValue(Me.gcBit, "")
        Me.TM.SettmSelectExpression(Me.gcBit, "")
        Me.gcBit.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvBit})
        '
        'gvBit
        '
        Me.gvBit.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn22, Me.GridColumn23, Me.GridColumn24, Me.GridColumn28})
        Me.gvBit.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
        Me.gvBit.GridControl = Me.gcBit
        Me.gvBit.Name = "gvBit"
        Me.gvBit.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.gvBit.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.gvBit.OptionsFilter.AllowColumnMRUFilterList = False
        Me.gvBit.OptionsFilter.AllowFilterEditor = False
        Me.gvBit.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.gvBit.OptionsFilter.AllowMRUFilterList = False
        Me.gvBit.OptionsFilter.AllowMultiSelectInCheckedFilterPopup = False
        Me.gvBit.OptionsView.EnableAppearanceEvenRow = True
        Me.gvBit.OptionsView.EnableAppearanceOddRow = True
        Me.gvBit.OptionsView.ShowGroupPanel = False
        '
        'GridColumn22
        '
        Me.GridColumn22.Caption = "id"
        Me.GridColumn22.FieldName = "id"
        Me.GridColumn22.Name = "GridColumn22"
        '
        'GridColumn23
        '
        Me.GridColumn23.Caption = "Naziv"
        Me.GridColumn23.FieldName = "caption"
        Me.GridColumn23.Name = "GridColumn23"
        Me.GridColumn23.Visible = True
        Me.GridColumn23.VisibleIndex = 0
        '
        'GridColumn24
        '
        Me.GridColumn24.Caption = "Polje"
        Me.GridColumn24.FieldName = "field"
        Me.GridColumn24.Name = "GridColumn24"
        Me.GridColumn24.OptionsColumn.AllowEdit = False
        Me.GridColumn24.OptionsColumn.ReadOnly = True
        Me.GridColumn24.Visible = True
        Me.GridColumn24.VisibleIndex = 1
        '
        'GridColumn28
        '
        Me.GridColumn28.Caption = "Format"
        Me.GridColumn28.FieldName = "format"
        Me.GridColumn28.Name = "GridColumn28"
        Me.GridColumn28.Visible = True
        Me.GridColumn28.VisibleIndex = 2
        '
        'RepositoryItemLookUpEdit3
        '
        Me.RepositoryItemLookUpEdit3.AutoHeight = False
        Me.RepositoryItemLookUpEdit3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit3.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("name", "name")})
        Me.RepositoryItemLookUpEdit3.DisplayMember = "name"
        Me.RepositoryItemLookUpEdit3.DropDownRows = 10
        Me.RepositoryItemLookUpEdit3.Name = "RepositoryItemLookUpEdit3"
        Me.RepositoryItemLookUpEdit3.NullText = ""
        Me.RepositoryItemLookUpEdit3.ShowFooter = False
        Me.RepositoryItemLookUpEdit3.ShowHeader = False
        Me.RepositoryItemLookUpEdit3.ValueMember = "name"
        '
        'PageSurvey
        '
        Me.PageSurvey.Controls.Add(Me.PanelSurvey2)
        Me.PageSurvey.Controls.Add(Me.PanelSurvey1)
        Me.PageSurvey.Name = "PageSurvey"
        Me.PageSurvey.Size = New System.Drawing.Size(1207, 888)
        Me.PageSurvey.Text = "Upitnik"
        Me.TM.SettmBindableProperty(Me.PageSurvey, "")
        Me.TM.SettmColumnName(Me.PageSurvey, "")
        Me.TM.SettmDataFormatString(Me.PageSurvey, "")
        Me.TM.SettmDefaultValue(Me.PageSurvey, "")
        Me.TM.SettmGroupBy(Me.PageSurvey, "")
        Me.TM.SettmHaving(Me.PageSurvey, "")
        Me.TM.SettmNullValue(Me.PageSurvey, "")
        Me.TM.SettmSelectExpression(Me.PageSurvey, "")
        '
        'PanelSurvey2
        '
        Me.PanelSurvey2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PanelSurvey2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelSurvey2.Controls.Add(Me.ElreVexSplitContainerControl1)
        Me.PanelSurvey2.Controls.Add(Me.StandaloneBarDockControl4)
        Me.PanelSurvey2.Location = New System.Drawing.Point(0, 45)
        Me.PanelSurvey2.Name = "PanelSurvey2"
        Me.PanelSurvey2.Size = New System.Drawing.Size(1207, 524)
        Me.PanelSurvey2.TabIndex = 21
        Me.TM.SettmBindableProperty(Me.PanelSurvey2, "")
        Me.TM.SettmColumnName(Me.PanelSurvey2, "")
        Me.TM.SettmDataFormatString(Me.PanelSurvey2, "")
        Me.TM.SettmDefaultValue(Me.PanelSurvey2, "")
        Me.TM.SettmGroupBy(Me.PanelSurvey2, "")
        Me.TM.SettmHaving(Me.PanelSurvey2, "")
        Me.TM.SettmNullValue(Me.PanelSurvey2, "")
        Me.TM.SettmSelectExpression(Me.PanelSurvey2, "")
        '
        'ElreVexSplitContainerControl1
        '
        Me.ElreVexSplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ElreVexSplitContainerControl1.FixedPanel = DevExpress.XtraEditors.SplitFixedPanel.Panel2
        Me.ElreVexSplitContainerControl1.Location = New System.Drawing.Point(0, 47)
        Me.ElreVexSplitContainerControl1.Name = "ElreVexSplitContainerControl1"
        '
        'ElreVexSplitContainerControl1.Panel1
        '
        Me.ElreVexSplitContainerControl1.Panel1.Controls.Add(Me.treeList)
        Me.ElreVexSplitContainerControl1.Panel1.Controls.Add(Me.pnlMoveControl)
        Me.ElreVexSplitContainerControl1.Panel1.Text = "Panel1"
        '
        'ElreVexSplitContainerControl1.Panel2
        '
        Me.ElreVexSplitContainerControl1.Panel2.Controls.Add(Me.ElreVexGroupControl1)
        Me.ElreVexSplitContainerControl1.Panel2.Text = "Panel2"
        Me.ElreVexSplitContainerControl1.Size = New System.Drawing.Size(1207, 477)
        Me.ElreVexSplitContainerControl1.SplitterPosition = 368
        Me.ElreVexSplitContainerControl1.TabIndex = 19
        Me.ElreVexSplitContainerControl1.Text = "ElreVexSplitContainerControl1"
        Me.TM.SettmBindableProperty(Me.ElreVexSplitContainerControl1, "")
        Me.TM.SettmColumnName(Me.ElreVexSplitContainerControl1, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSplitContainerControl1, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSplitContainerControl1, "")
        Me.TM.SettmGroupBy(Me.ElreVexSplitContainerControl1, "")
        Me.TM.SettmHaving(Me.ElreVexSplitContainerControl1, "")
        Me.TM.SettmNullValue(Me.ElreVexSplitContainerControl1, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSplitContainerControl1, "")
        '
        'treeList
        '
        Me.treeList.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.treeList.Columns.AddRange(New DevExpress.XtraTreeList.Columns.TreeListColumn() {Me.tlColPosition, Me.tlColText, Me.tlColRtfText, Me.tlColFont, Me.tlColControl, Me.tColId, Me.tColParentId, Me.tlColParentValue, Me.tlColName, Me.TreeListColumn1})
        Me.treeList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.treeList.ImageIndexFieldName = "image"
        Me.treeList.KeyFieldName = "id"
        Me.treeList.Location = New System.Drawing.Point(0, 0)
        Me.treeList.Name = "treeList"
        Me.treeList.OptionsBehavior.Editable = False
        Me.treeList.OptionsFilter.AllowColumnMRUFilterList = False
        Me.treeList.OptionsFilter.AllowFilterEditor = False
        Me.treeList.OptionsFilter.AllowMRUFilterList = False
        Me.treeList.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.treeList.OptionsView.ShowHorzLines = False
        Me.treeList.OptionsView.ShowIndicator = False
        Me.treeList.OptionsView.ShowVertLines = False
        Me.treeList.ParentFieldName = "parent_object_id"
        Me.treeList.SelectImageList = Me.ImageCollection1
        Me.treeList.ShowButtonMode = DevExpress.XtraTreeList.ShowButtonModeEnum.ShowForFocusedRow
        Me.treeList.Size = New System.Drawing.Size(834, 441)
        Me.treeList.StateImageList = Me.ImageCollection1
        Me.treeList.TabIndex = 15
        Me.TM.SettmBindableProperty(Me.treeList, "")
        Me.TM.SettmColumnName(Me.treeList, "")
        Me.TM.SettmDataFormatString(Me.treeList, "")
        Me.TM.SettmDefaultValue(Me.treeList, "")
        Me.TM.SettmGroupBy(Me.treeList, "")
        Me.TM.SettmHaving(Me.treeList, "")
        Me.TM.SettmNullValue(Me.treeList, "")
        Me.TM.SettmSelectExpression(Me.treeList, "")
        '
        'tlColPosition
        '
        Me.tlColPosition.Caption = "Pozicija"
        Me.tlColPosition.FieldName = "position"
        Me.tlColPosition.MinWidth = 49
        Me.tlColPosition.Name = "tlColPosition"
        Me.tlColPosition.Visible = True
        Me.tlColPosition.VisibleIndex = 0
        Me.tlColPosition.Width = 86
        '
        'tlColText
        '
        Me.tlColText.Caption = "Tekst"
        Me.tlColText.FieldName = "unformated_text"
        Me.tlColText.Name = "tlColText"
        Me.tlColText.OptionsColumn.AllowSort = False
        Me.tlColText.Visible = True
        Me.tlColText.VisibleIndex = 1
        Me.tlColText.Width = 85
        '
        'tlColRtfText
        '
        Me.tlColRtfText.Caption = "RTFText"
        Me.tlColRtfText.FieldName = "text"
        Me.tlColRtfText.Name = "tlColRtfText"
        '
        'tlColFont
        '
        Me.tlColFont.Caption = "Font"
        Me.tlColFont.FieldName = "font_name"
        Me.tlColFont.Name = "tlColFont"
        Me.tlColFont.OptionsColumn.AllowSort = False
        Me.tlColFont.Visible = True
        Me.tlColFont.VisibleIndex = 2
        Me.tlColFont.Width = 84
        '
        'tlColControl
        '
        Me.tlColControl.Caption = "Kontrola"
        Me.tlColControl.FieldName = "object_type"
        Me.tlColControl.Name = "tlColControl"
        Me.tlColControl.OptionsColumn.AllowSort = False
        Me.tlColControl.Visible = True
        Me.tlColControl.VisibleIndex = 3
        Me.tlColControl.Width = 84
        '
        'tColId
        '
        Me.tColId.Caption = "ID"
        Me.tColId.FieldName = "id"
        Me.tColId.Name = "tColId"
        Me.tColId.Width = 77
        '
        'tColParentId
        '
        Me.tColParentId.Caption = "ParentID"
        Me.tColParentId.FieldName = "parent_object_id"
        Me.tColParentId.Name = "tColParentId"
        Me.tColParentId.Width = 77
        '
        'tlColParentValue
        '
        Me.tlColParentValue.Caption = "ParentValue"
        Me.tlColParentValue.FieldName = "parent_object_value"
        Me.tlColParentValue.Name = "tlColParentValue"
        '
        'tlColName
        '
        Me.tlColName.Caption = "Naziv"
        Me.tlColName.FieldName = "name"
        Me.tlColName.Name = "tlColName"
        Me.tlColName.OptionsColumn.AllowSort = False
        Me.tlColName.Visible = True
        Me.tlColName.VisibleIndex = 4
        '
        'TreeListColumn1
        '
        Me.TreeListColumn1.Caption = "project_id"
        Me.TreeListColumn1.FieldName = "project_id"
        Me.TreeListColumn1.Name = "TreeListColumn1"
        '
        'ImageCollection1
        '
        Me.ImageCollection1.ImageStream = CType(resources.GetObject("ImageCollection1.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.ImageCollection1.InsertImage(My.Resources.Resources.label_16, "label_16", GetType(My.Resources.Resources), 0)
        Me.ImageCollection1.Images.SetKeyName(0, "label_16")
        Me.ImageCollection1.InsertImage(My.Resources.Resources.text_box_16, "text_box_16", GetType(My.Resources.Resources), 1)
        Me.ImageCollection1.Images.SetKeyName(1, "text_box_16")
        Me.ImageCollection1.InsertImage(My.Resources.Resources.drop_down_16, "drop_down_16", GetType(My.Resources.Resources), 2)
        Me.ImageCollection1.Images.SetKeyName(2, "drop_down_16")
        Me.ImageCollection1.InsertImage(My.Resources.Resources.check_box_16, "check_box_16", GetType(My.Resources.Resources), 3)
        Me.ImageCollection1.Images.SetKeyName(3, "check_box_16")
        Me.ImageCollection1.InsertImage(My.Resources.Resources.group_box_16, "group_box_16", GetType(My.Resources.Resources), 4)
        Me.ImageCollection1.Images.SetKeyName(4, "group_box_16")
        Me.ImageCollection1.InsertImage(My.Resources.Resources.date_picker_16, "date_picker_16", GetType(My.Resources.Resources), 5)
        Me.ImageCollection1.Images.SetKeyName(5, "date_picker_16")
        Me.ImageCollection1.InsertImage(My.Resources.Resources.numeric_16, "numeric_16", GetType(My.Resources.Resources), 6)
        Me.ImageCollection1.Images.SetKeyName(6, "numeric_16")
        '
        'pnlMoveControl
        '
        Me.pnlMoveControl.Controls.Add(Me.btnMinus)
        Me.pnlMoveControl.Controls.Add(Me.btnPlus)
        Me.pnlMoveControl.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlMoveControl.Location = New System.Drawing.Point(0, 441)
        Me.pnlMoveControl.Name = "pnlMoveControl"
        Me.pnlMoveControl.Size = New System.Drawing.Size(834, 36)
        Me.pnlMoveControl.TabIndex = 17
        Me.TM.SettmBindableProperty(Me.pnlMoveControl, "")
        Me.TM.SettmColumnName(Me.pnlMoveControl, "")
        Me.TM.SettmDataFormatString(Me.pnlMoveControl, "")
        Me.TM.SettmDefaultValue(Me.pnlMoveControl, "")
        Me.TM.SettmGroupBy(Me.pnlMoveControl, "")
        Me.TM.SettmHaving(Me.pnlMoveControl, "")
        Me.TM.SettmNullValue(Me.pnlMoveControl, "")
        Me.TM.SettmSelectExpression(Me.pnlMoveControl, "")
        '
        'btnMinus
        '
        Me.btnMinus.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnMinus.Image = My.Resources.Resources.sort_down_green_24
        Me.btnMinus.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnMinus.Location = New System.Drawing.Point(41, 6)
        Me.btnMinus.Name = "btnMinus"
        Me.btnMinus.Size = New System.Drawing.Size(30, 27)
        Me.btnMinus.TabIndex = 1
        Me.TM.SettmBindableProperty(Me.btnMinus, "")
        Me.TM.SettmColumnName(Me.btnMinus, "")
        Me.TM.SettmDataFormatString(Me.btnMinus, "")
        Me.TM.SettmDefaultValue(Me.btnMinus, "")
        Me.TM.SettmGroupBy(Me.btnMinus, "")
        Me.TM.SettmHaving(Me.btnMinus, "")
        Me.TM.SettmNullValue(Me.btnMinus, "")
        Me.TM.SettmSelectExpression(Me.btnMinus, "")
        Me.btnMinus.ToolTip = "Pomakni dolje"
        '
        'btnPlus
        '
        Me.btnPlus.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPlus.Image = My.Resources.Resources.sort_up_green_24
        Me.btnPlus.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnPlus.Location = New System.Drawing.Point(5, 6)
        Me.btnPlus.Name = "btnPlus"
        Me.btnPlus.Size = New System.Drawing.Size(30, 27)
        Me.btnPlus.TabIndex = 0
        Me.TM.SettmBindableProperty(Me.btnPlus, "")
        Me.TM.SettmColumnName(Me.btnPlus, "")
        Me.TM.SettmDataFormatString(Me.btnPlus, "")
        Me.TM.SettmDefaultValue(Me.btnPlus, "")
        Me.TM.SettmGroupBy(Me.btnPlus, "")
        Me.TM.SettmHaving(Me.btnPlus, "")
        Me.TM.SettmNullValue(Me.btnPlus, "")
        Me.TM.SettmSelectExpression(Me.btnPlus, "")
        Me.btnPlus.ToolTip = "Pomakni gore"
        '
        'ElreVexGroupControl1
        '
        Me.ElreVexGroupControl1.Controls.Add(Me.SurveyPreview)
        Me.ElreVexGroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ElreVexGroupControl1.Location = New System.Drawing.Point(0, 0)
        Me.ElreVexGroupControl1.Name = "ElreVexGroupControl1"
        Me.ElreVexGroupControl1.Padding = New System.Windows.Forms.Padding(3)
        Me.ElreVexGroupControl1.Size = New System.Drawing.Size(368, 477)
        Me.ElreVexGroupControl1.TabIndex = 11
        Me.ElreVexGroupControl1.Text = "Primjer izgleda"
        Me.TM.SettmBindableProperty(Me.ElreVexGroupControl1, "")
        Me.TM.SettmColumnName(Me.ElreVexGroupControl1, "")
        Me.TM.SettmDataFormatString(Me.ElreVexGroupControl1, "")
        Me.TM.SettmDefaultValue(Me.ElreVexGroupControl1, "")
        Me.TM.SettmGroupBy(Me.ElreVexGroupControl1, "")
        Me.TM.SettmHaving(Me.ElreVexGroupControl1, "")
        Me.TM.SettmNullValue(Me.ElreVexGroupControl1, "")
        Me.TM.SettmSelectExpression(Me.ElreVexGroupControl1, "")
        '
        'SurveyPreview
        '
        Me.SurveyPreview.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SurveyPreview.DocumentPersonId = Nothing
        Me.SurveyPreview.Location = New System.Drawing.Point(5, 23)
        Me.SurveyPreview.Name = "SurveyPreview"
        Me.SurveyPreview.Size = New System.Drawing.Size(358, 449)
        Me.SurveyPreview.SurveyFont = ""
        Me.SurveyPreview.TabIndex = 9
        Me.TM.SettmBindableProperty(Me.SurveyPreview, "")
        Me.TM.SettmColumnName(Me.SurveyPreview, "")
        Me.TM.SettmDataFormatString(Me.SurveyPreview, "")
        Me.TM.SettmDefaultValue(Me.SurveyPreview, "")
        Me.TM.SettmGroupBy(Me.SurveyPreview, "")
        Me.TM.SettmHaving(Me.SurveyPreview, "")
        Me.TM.SettmNullValue(Me.SurveyPreview, "")
        Me.TM.SettmSelectExpression(Me.SurveyPreview, "")
        '
        'PanelSurvey1
        '
        Me.PanelSurvey1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelSurvey1.Controls.Add(Me.LookUpReport)
        Me.PanelSurvey1.Controls.Add(Me.LabelControl1)
        Me.PanelSurvey1.Location = New System.Drawing.Point(0, 0)
        Me.PanelSurvey1.Name = "PanelSurvey1"
        Me.PanelSurvey1.Size = New System.Drawing.Size(1207, 45)
        Me.PanelSurvey1.TabIndex = 26
        Me.TM.SettmBindableProperty(Me.PanelSurvey1, "")
        Me.TM.SettmColumnName(Me.PanelSurvey1, "")
        Me.TM.SettmDataFormatString(Me.PanelSurvey1, "")
        Me.TM.SettmDefaultValue(Me.PanelSurvey1, "")
        Me.TM.SettmGroupBy(Me.PanelSurvey1, "")
        Me.TM.SettmHaving(Me.PanelSurvey1, "")
        Me.TM.SettmNullValue(Me.PanelSurvey1, "")
        Me.TM.SettmSelectExpression(Me.PanelSurvey1, "")
        '
        'LookUpReport
        '
        Me.LookUpReport.Location = New System.Drawing.Point(111, 13)
        Me.LookUpReport.MenuManager = Me.BM
        Me.LookUpReport.Name = "LookUpReport"
        Me.LookUpReport.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpReport.Properties.DisplayMember = "ReportName"
        Me.LookUpReport.Properties.ValueMember = "ReportPath"
        Me.LookUpReport.Size = New System.Drawing.Size(241, 20)
        Me.LookUpReport.TabIndex = 24
        Me.TM.SettmBindableProperty(Me.LookUpReport, "EditValue")
        Me.TM.SettmColumnName(Me.LookUpReport, "survey_print_template")
        Me.TM.SettmDataFormatString(Me.LookUpReport, "")
        Me.TM.SettmDefaultValue(Me.LookUpReport, "")
        Me.TM.SettmGroupBy(Me.LookUpReport, "")
        Me.TM.SettmHaving(Me.LookUpReport, "")
        Me.TM.SettmNullValue(Me.LookUpReport, "")
        Me.TM.SettmSelectExpression(Me.LookUpReport, "")
        Me.TM.SettmUseInInsert(Me.LookUpReport, True)
        Me.TM.SettmUseInSelect(Me.LookUpReport, True)
        Me.TM.SettmUseInUpdate(Me.LookUpReport, True)
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(18, 16)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(87, 13)
        Me.LabelControl1.TabIndex = 23
        Me.LabelControl1.Text = "Predložak za ispis:"
        Me.TM.SettmBindableProperty(Me.LabelControl1, "")
        Me.TM.SettmColumnName(Me.LabelControl1, "")
        Me.TM.SettmDataFormatString(Me.LabelControl1, "")
        Me.TM.SettmDefaultValue(Me.LabelControl1, "")
        Me.TM.SettmGroupBy(Me.LabelControl1, "")
        Me.TM.SettmHaving(Me.LabelControl1, "")
        Me.TM.SettmNullValue(Me.LabelControl1, "")
        Me.TM.SettmSelectExpression(Me.LabelControl1, "")
        '
        'PageControls
        '
        Me.PageControls.Controls.Add(Me.SurveyPropertiesPopUp)
        Me.PageControls.Name = "PageControls"
        Me.PageControls.Size = New System.Drawing.Size(1207, 888)
        Me.PageControls.Text = "Kontrole"
        Me.TM.SettmBindableProperty(Me.PageControls, "")
        Me.TM.SettmColumnName(Me.PageControls, "")
        Me.TM.SettmDataFormatString(Me.PageControls, "")
        Me.TM.SettmDefaultValue(Me.PageControls, "")
        Me.TM.SettmGroupBy(Me.PageControls, "")
        Me.TM.SettmHaving(Me.PageControls, "")
        Me.TM.SettmNullValue(Me.PageControls, "")
        Me.TM.SettmSelectExpression(Me.PageControls, "")
        '
        'PageCommunicationDefinition
        '
        Me.PageCommunicationDefinition.Controls.Add(Me.PanelCommunicationDefinition)
        Me.PageCommunicationDefinition.Name = "PageCommunicationDefinition"
        Me.PageCommunicationDefinition.Size = New System.Drawing.Size(1207, 888)
        Me.PageCommunicationDefinition.Text = "Predlošci komunikacije"
        Me.TM.SettmBindableProperty(Me.PageCommunicationDefinition, "")
        Me.TM.SettmColumnName(Me.PageCommunicationDefinition, "")
        Me.TM.SettmDataFormatString(Me.PageCommunicationDefinition, "")
        Me.TM.SettmDefaultValue(Me.PageCommunicationDefinition, "")
        Me.TM.SettmGroupBy(Me.PageCommunicationDefinition, "")
        Me.TM.SettmHaving(Me.PageCommunicationDefinition, "")
        Me.TM.SettmNullValue(Me.PageCommunicationDefinition, "")
        Me.TM.SettmSelectExpression(Me.PageCommunicationDefinition, "")
        '
        'PanelCommunicationDefinition
        '
        Me.PanelCommunicationDefinition.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PanelCommunicationDefinition.Appearance.Options.UseBackColor = True
        Me.PanelCommunicationDefinition.Controls.Add(Me.CommGrid)
        Me.PanelCommunicationDefinition.Controls.Add(Me.StandaloneBarDockControl3)
        Me.PanelCommunicationDefinition.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelCommunicationDefinition.Location = New System.Drawing.Point(0, 0)
        Me.PanelCommunicationDefinition.Name = "PanelCommunicationDefinition"
        Me.PanelCommunicationDefinition.Size = New System.Drawing.Size(1207, 888)
        Me.PanelCommunicationDefinition.TabIndex = 345
        Me.TM.SettmBindableProperty(Me.PanelCommunicationDefinition, "")
        Me.TM.SettmColumnName(Me.PanelCommunicationDefinition, "")
        Me.TM.SettmDataFormatString(Me.PanelCommunicationDefinition, "")
        Me.TM.SettmDefaultValue(Me.PanelCommunicationDefinition, "")
        Me.TM.SettmGroupBy(Me.PanelCommunicationDefinition, "")
        Me.TM.SettmHaving(Me.PanelCommunicationDefinition, "")
        Me.TM.SettmNullValue(Me.PanelCommunicationDefinition, "")
        Me.TM.SettmSelectExpression(Me.PanelCommunicationDefinition, "")
        '
        'CommGrid
        '
        Me.CommGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CommGrid.Location = New System.Drawing.Point(0, 31)
        Me.CommGrid.MainView = Me.CommView
        Me.CommGrid.Name = "CommGrid"
        Me.CommGrid.Size = New System.Drawing.Size(1207, 857)
        Me.CommGrid.TabIndex = 7
        Me.TM.SettmBindableProperty(Me.CommGrid, "")
        Me.TM.SettmColumnName(Me.CommGrid, "")
        Me.TM.SettmDataFormatString(Me.CommGrid, "")
        Me.TM.SettmDefaultValue(Me.CommGrid, "")
        Me.TM.SettmGroupBy(Me.CommGrid, "")
        Me.TM.SettmHaving(Me.CommGrid, "")
        Me.TM.SettmNullValue(Me.CommGrid, "")
        Me.TM.SettmSelectExpression(Me.CommGrid, "")
        Me.CommGrid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.CommView, Me.GridView4})
        '
        'CommView
        '
        Me.CommView.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.CommView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn6, Me.GridColumn9, Me.GridColumn7, Me.GridColumn8, Me.GridColumn10})
        Me.CommView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
        Me.CommView.GridControl = Me.CommGrid
        Me.CommView.Name = "CommView"
        Me.CommView.OptionsBehavior.Editable = False
        Me.CommView.OptionsBehavior.ReadOnly = True
        Me.CommView.OptionsCustomization.AllowFilter = False
        Me.CommView.OptionsFilter.AllowColumnMRUFilterList = False
        Me.CommView.OptionsFilter.AllowFilterEditor = False
        Me.CommView.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.CommView.OptionsFilter.AllowMRUFilterList = False
        Me.CommView.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.CommView.OptionsView.ColumnAutoWidth = False
        Me.CommView.OptionsView.EnableAppearanceEvenRow = True
        Me.CommView.OptionsView.EnableAppearanceOddRow = True
        Me.CommView.OptionsView.ShowGroupPanel = False
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "id"
        Me.GridColumn6.FieldName = "id"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.OptionsColumn.AllowEdit = False
        Me.GridColumn6.OptionsColumn.ReadOnly = True
        Me.GridColumn6.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn6.OptionsFilter.AllowFilter = False
        Me.GridColumn6.OptionsFilter.ImmediateUpdateAutoFilter = False
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "Tip"
        Me.GridColumn9.FieldName = "data_type_name"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.OptionsColumn.AllowEdit = False
        Me.GridColumn9.OptionsColumn.ReadOnly = True
        Me.GridColumn9.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn9.OptionsFilter.AllowFilter = False
        Me.GridColumn9.OptionsFilter.ImmediateUpdateAutoFilter = False
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 0
        Me.GridColumn9.Width = 84
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "Naziv"
        Me.GridColumn7.FieldName = "name"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.OptionsColumn.AllowEdit = False
        Me.GridColumn7.OptionsColumn.ReadOnly = True
        Me.GridColumn7.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn7.OptionsFilter.AllowFilter = False
        Me.GridColumn7.OptionsFilter.ImmediateUpdateAutoFilter = False
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 1
        Me.GridColumn7.Width = 233
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "Subjekt"
        Me.GridColumn8.FieldName = "subject"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.OptionsColumn.AllowEdit = False
        Me.GridColumn8.OptionsColumn.ReadOnly = True
        Me.GridColumn8.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn8.OptionsFilter.AllowFilter = False
        Me.GridColumn8.OptionsFilter.ImmediateUpdateAutoFilter = False
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 2
        Me.GridColumn8.Width = 167
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "Poruka"
        Me.GridColumn10.FieldName = "body"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.OptionsColumn.AllowEdit = False
        Me.GridColumn10.OptionsColumn.ReadOnly = True
        Me.GridColumn10.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn10.OptionsFilter.AllowFilter = False
        Me.GridColumn10.OptionsFilter.ImmediateUpdateAutoFilter = False
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 3
        Me.GridColumn10.Width = 586
        '
        'GridView4
        '
        Me.GridView4.GridControl = Me.CommGrid
        Me.GridView4.Name = "GridView4"
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1370, 47)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 865)
        Me.TM.SettmBindableProperty(Me.barDockControlRight, "")
        Me.TM.SettmColumnName(Me.barDockControlRight, "")
        Me.TM.SettmDataFormatString(Me.barDockControlRight, "")
        Me.TM.SettmDefaultValue(Me.barDockControlRight, "")
        Me.TM.SettmGroupBy(Me.barDockControlRight, "")
        Me.TM.SettmHaving(Me.barDockControlRight, "")
        Me.TM.SettmNullValue(Me.barDockControlRight, "")
        Me.TM.SettmSelectExpression(Me.barDockControlRight, "")
        '
        'BarDockControl1
        '
        Me.BarDockControl1.CausesValidation = False
        Me.BarDockControl1.Dock = System.Windows.Forms.DockStyle.Right
        Me.BarDockControl1.Location = New System.Drawing.Point(1370, 47)
        Me.BarDockControl1.Size = New System.Drawing.Size(0, 865)
        Me.TM.SettmBindableProperty(Me.BarDockControl1, "")
        Me.TM.SettmColumnName(Me.BarDockControl1, "")
        Me.TM.SettmDataFormatString(Me.BarDockControl1, "")
        Me.TM.SettmDefaultValue(Me.BarDockControl1, "")
        Me.TM.SettmGroupBy(Me.BarDockControl1, "")
        Me.TM.SettmHaving(Me.BarDockControl1, "")
        Me.TM.SettmNullValue(Me.BarDockControl1, "")
        Me.TM.SettmSelectExpression(Me.BarDockControl1, "")
        '
        'BarDockControl11
        '
        Me.BarDockControl11.CausesValidation = False
        Me.BarDockControl11.Dock = System.Windows.Forms.DockStyle.Right
        Me.BarDockControl11.Location = New System.Drawing.Point(0, 0)
        Me.BarDockControl11.Size = New System.Drawing.Size(0, 0)
        Me.TM.SettmBindableProperty(Me.BarDockControl11, "")
        Me.TM.SettmColumnName(Me.BarDockControl11, "")
        Me.TM.SettmDataFormatString(Me.BarDockControl11, "")
        Me.TM.SettmDefaultValue(Me.BarDockControl11, "")
        Me.TM.SettmGroupBy(Me.BarDockControl11, "")
        Me.TM.SettmHaving(Me.BarDockControl11, "")
        Me.TM.SettmNullValue(Me.BarDockControl11, "")
        Me.TM.SettmSelectExpression(Me.BarDockControl11, "")
        '
        'BarDockControl12
        '
        Me.BarDockControl12.CausesValidation = False
        Me.BarDockControl12.Dock = System.Windows.Forms.DockStyle.Right
        Me.BarDockControl12.Location = New System.Drawing.Point(0, 0)
        Me.BarDockControl12.Size = New System.Drawing.Size(0, 0)
        Me.TM.SettmBindableProperty(Me.BarDockControl12, "")
        Me.TM.SettmColumnName(Me.BarDockControl12, "")
        Me.TM.SettmDataFormatString(Me.BarDockControl12, "")
        Me.TM.SettmDefaultValue(Me.BarDockControl12, "")
        Me.TM.SettmGroupBy(Me.BarDockControl12, "")
        Me.TM.SettmHaving(Me.BarDockControl12, "")
        Me.TM.SettmNullValue(Me.BarDockControl12, "")
        Me.TM.SettmSelectExpression(Me.BarDockControl12, "")
        '
        'BarDockControl13
        '
        Me.BarDockControl13.CausesValidation = False
        Me.BarDockControl13.Dock = System.Windows.Forms.DockStyle.Left
        Me.BarDockControl13.Location = New System.Drawing.Point(0, 0)
        Me.BarDockControl13.Size = New System.Drawing.Size(0, 0)
        Me.TM.SettmBindableProperty(Me.BarDockControl13, "")
        Me.TM.SettmColumnName(Me.BarDockControl13, "")
        Me.TM.SettmDataFormatString(Me.BarDockControl13, "")
        Me.TM.SettmDefaultValue(Me.BarDockControl13, "")
        Me.TM.SettmGroupBy(Me.BarDockControl13, "")
        Me.TM.SettmHaving(Me.BarDockControl13, "")
        Me.TM.SettmNullValue(Me.BarDockControl13, "")
        Me.TM.SettmSelectExpression(Me.BarDockControl13, "")
        '
        'BarDockControl14
        '
        Me.BarDockControl14.CausesValidation = False
        Me.BarDockControl14.Dock = System.Windows.Forms.DockStyle.Right
        Me.BarDockControl14.Location = New System.Drawing.Point(0, 0)
        Me.BarDockControl14.Size = New System.Drawing.Size(0, 0)
        Me.TM.SettmBindableProperty(Me.BarDockControl14, "")
        Me.TM.SettmColumnName(Me.BarDockControl14, "")
        Me.TM.SettmDataFormatString(Me.BarDockControl14, "")
        Me.TM.SettmDefaultValue(Me.BarDockControl14, "")
        Me.TM.SettmGroupBy(Me.BarDockControl14, "")
        Me.TM.SettmHaving(Me.BarDockControl14, "")
        Me.TM.SettmNullValue(Me.BarDockControl14, "")
        Me.TM.SettmSelectExpression(Me.BarDockControl14, "")
        '
        'BarDockControl15
        '
        Me.BarDockControl15.CausesValidation = False
        Me.BarDockControl15.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BarDockControl15.Location = New System.Drawing.Point(0, 0)
        Me.BarDockControl15.Size = New System.Drawing.Size(0, 0)
        Me.TM.SettmBindableProperty(Me.BarDockControl15, "")
        Me.TM.SettmColumnName(Me.BarDockControl15, "")
        Me.TM.SettmDataFormatString(Me.BarDockControl15, "")
        Me.TM.SettmDefaultValue(Me.BarDockControl15, "")
        Me.TM.SettmGroupBy(Me.BarDockControl15, "")
        Me.TM.SettmHaving(Me.BarDockControl15, "")
        Me.TM.SettmNullValue(Me.BarDockControl15, "")
        Me.TM.SettmSelectExpression(Me.BarDockControl15, "")
        '
        'BarDockControl16
        '
        Me.BarDockControl16.CausesValidation = False
        Me.BarDockControl16.Dock = System.Windows.Forms.DockStyle.Left
        Me.BarDockControl16.Location = New System.Drawing.Point(0, 0)
        Me.BarDockControl16.Size = New System.Drawing.Size(0, 0)
        Me.TM.SettmBindableProperty(Me.BarDockControl16, "")
        Me.TM.SettmColumnName(Me.BarDockControl16, "")
        Me.TM.SettmDataFormatString(Me.BarDockControl16, "")
        Me.TM.SettmDefaultValue(Me.BarDockControl16, "")
        Me.TM.SettmGroupBy(Me.BarDockControl16, "")
        Me.TM.SettmHaving(Me.BarDockControl16, "")
        Me.TM.SettmNullValue(Me.BarDockControl16, "")
        Me.TM.SettmSelectExpression(Me.BarDockControl16, "")
        '
        'BarDockControl17
        '
        Me.BarDockControl17.CausesValidation = False
        Me.BarDockControl17.Dock = System.Windows.Forms.DockStyle.Right
        Me.BarDockControl17.Location = New System.Drawing.Point(0, 0)
        Me.BarDockControl17.Size = New System.Drawing.Size(0, 0)
        Me.TM.SettmBindableProperty(Me.BarDockControl17, "")
        Me.TM.SettmColumnName(Me.BarDockControl17, "")
        Me.TM.SettmDataFormatString(Me.BarDockControl17, "")
        Me.TM.SettmDefaultValue(Me.BarDockControl17, "")
        Me.TM.SettmGroupBy(Me.BarDockControl17, "")
        Me.TM.SettmHaving(Me.BarDockControl17, "")
        Me.TM.SettmNullValue(Me.BarDockControl17, "")
        Me.TM.SettmSelectExpression(Me.BarDockControl17, "")
        '
        'BarDockControl18
        '
        Me.BarDockControl18.CausesValidation = False
        Me.BarDockControl18.Dock = System.Windows.Forms.DockStyle.Right
        Me.BarDockControl18.Location = New System.Drawing.Point(0, 0)
        Me.BarDockControl18.Size = New System.Drawing.Size(0, 0)
        Me.TM.SettmBindableProperty(Me.BarDockControl18, "")
        Me.TM.SettmColumnName(Me.BarDockControl18, "")
        Me.TM.SettmDataFormatString(Me.BarDockControl18, "")
        Me.TM.SettmDefaultValue(Me.BarDockControl18, "")
        Me.TM.SettmGroupBy(Me.BarDockControl18, "")
        Me.TM.SettmHaving(Me.BarDockControl18, "")
        Me.TM.SettmNullValue(Me.BarDockControl18, "")
        Me.TM.SettmSelectExpression(Me.BarDockControl18, "")
        '
        'BarDockControl10
        '
        Me.BarDockControl10.CausesValidation = False
        Me.BarDockControl10.Dock = System.Windows.Forms.DockStyle.Left
        Me.BarDockControl10.Location = New System.Drawing.Point(0, 0)
        Me.BarDockControl10.Size = New System.Drawing.Size(0, 0)
        Me.TM.SettmBindableProperty(Me.BarDockControl10, "")
        Me.TM.SettmColumnName(Me.BarDockControl10, "")
        Me.TM.SettmDataFormatString(Me.BarDockControl10, "")
        Me.TM.SettmDefaultValue(Me.BarDockControl10, "")
        Me.TM.SettmGroupBy(Me.BarDockControl10, "")
        Me.TM.SettmHaving(Me.BarDockControl10, "")
        Me.TM.SettmNullValue(Me.BarDockControl10, "")
        Me.TM.SettmSelectExpression(Me.BarDockControl10, "")
        '
        'BarDockControl19
        '
        Me.BarDockControl19.CausesValidation = False
        Me.BarDockControl19.Dock = System.Windows.Forms.DockStyle.Right
        Me.BarDockControl19.Location = New System.Drawing.Point(0, 0)
        Me.BarDockControl19.Size = New System.Drawing.Size(0, 0)
        Me.TM.SettmBindableProperty(Me.BarDockControl19, "")
        Me.TM.SettmColumnName(Me.BarDockControl19, "")
        Me.TM.SettmDataFormatString(Me.BarDockControl19, "")
        Me.TM.SettmDefaultValue(Me.BarDockControl19, "")
        Me.TM.SettmGroupBy(Me.BarDockControl19, "")
        Me.TM.SettmHaving(Me.BarDockControl19, "")
        Me.TM.SettmNullValue(Me.BarDockControl19, "")
        Me.TM.SettmSelectExpression(Me.BarDockControl19, "")
        '
        'BarDockControl9
        '
        Me.BarDockControl9.CausesValidation = False
        Me.BarDockControl9.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BarDockControl9.Location = New System.Drawing.Point(0, 0)
        Me.BarDockControl9.Size = New System.Drawing.Size(0, 0)
        Me.TM.SettmBindableProperty(Me.BarDockControl9, "")
        Me.TM.SettmColumnName(Me.BarDockControl9, "")
        Me.TM.SettmDataFormatString(Me.BarDockControl9, "")
        Me.TM.SettmDefaultValue(Me.BarDockControl9, "")
        Me.TM.SettmGroupBy(Me.BarDockControl9, "")
        Me.TM.SettmHaving(Me.BarDockControl9, "")
        Me.TM.SettmNullValue(Me.BarDockControl9, "")
        Me.TM.SettmSelectExpression(Me.BarDockControl9, "")
        '
        'BarDockControl20
        '
        Me.BarDockControl20.CausesValidation = False
        Me.BarDockControl20.Dock = System.Windows.Forms.DockStyle.Left
        Me.BarDockControl20.Location = New System.Drawing.Point(0, 0)
        Me.BarDockControl20.Size = New System.Drawing.Size(0, 0)
        Me.TM.SettmBindableProperty(Me.BarDockControl20, "")
        Me.TM.SettmColumnName(Me.BarDockControl20, "")

    End Sub
  
End Class
