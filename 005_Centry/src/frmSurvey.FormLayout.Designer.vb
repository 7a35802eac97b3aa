Partial Class frmSurvey
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'picEdit.Properties
        '
        Me.picEdit.Properties.Appearance.Options.UseBackColor = True
        Me.picEdit.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.picEdit.Properties.ShowMenu = False
        '
        'picEdit
        '
        Me.picEdit.Size = New System.Drawing.Size(46, 38)
        Me.picEdit.TabIndex = 210
        Me.TM.SettmBindableProperty(Me.picEdit, "")
        Me.TM.SettmColumnName(Me.picEdit, "")
        Me.TM.SettmDataFormatString(Me.picEdit, "")
        Me.TM.SettmDefaultValue(Me.picEdit, "")
        Me.TM.SettmGroupBy(Me.picEdit, "")
        Me.TM.SettmHaving(Me.picEdit, "")
        Me.TM.SettmNullValue(Me.picEdit, "")
        Me.TM.SettmSelectExpression(Me.picEdit, "")
        '
        'lblTitle
        '
        Me.lblTitle.Appearance.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblTitle.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblTitle.Location = New System.Drawing.Point(57, 7)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(120, 33)
        Me.lblTitle.TabIndex = 209
        Me.lblTitle.Text = "[Kontrola]"
        Me.TM.SettmBindableProperty(Me.lblTitle, "")
        Me.TM.SettmColumnName(Me.lblTitle, "")
        Me.TM.SettmDataFormatString(Me.lblTitle, "")
        Me.TM.SettmDefaultValue(Me.lblTitle, "")
        Me.TM.SettmGroupBy(Me.lblTitle, "")
        Me.TM.SettmHaving(Me.lblTitle, "")
        Me.TM.SettmNullValue(Me.lblTitle, "")
        Me.TM.SettmSelectExpression(Me.lblTitle, "")
        '
        'panelSplitterTop
        '
        Me.panelSplitterTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.panelSplitterTop.Location = New System.Drawing.Point(5, 51)
        Me.panelSplitterTop.Name = "panelSplitterTop"
        Me.panelSplitterTop.Size = New System.Drawing.Size(1550, 5)
        Me.panelSplitterTop.TabIndex = 213
        Me.TM.SettmBindableProperty(Me.panelSplitterTop, "")
        Me.TM.SettmColumnName(Me.panelSplitterTop, "")
        Me.TM.SettmDataFormatString(Me.panelSplitterTop, "")
        Me.TM.SettmDefaultValue(Me.panelSplitterTop, "")
        Me.TM.SettmGroupBy(Me.panelSplitterTop, "")
        Me.TM.SettmHaving(Me.panelSplitterTop, "")
        Me.TM.SettmNullValue(Me.panelSplitterTop, "")
        Me.TM.SettmSelectExpression(Me.panelSplitterTop, "")
        '
        'panelBottom
        '
        Me.panelBottom.Controls.Add(Me.pb_izlaz)
        Me.panelBottom.Controls.Add(Me.pb_spremi)
        Me.panelBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.panelBottom.Location = New System.Drawing.Point(5, 719)
        Me.panelBottom.Name = "panelBottom"
        Me.panelBottom.Size = New System.Drawing.Size(1550, 52)
        Me.panelBottom.TabIndex = 214
        Me.TM.SettmBindableProperty(Me.panelBottom, "")
        Me.TM.SettmColumnName(Me.panelBottom, "")
        Me.TM.SettmDataFormatString(Me.panelBottom, "")
        Me.TM.SettmDefaultValue(Me.panelBottom, "")
        Me.TM.SettmGroupBy(Me.panelBottom, "")
        Me.TM.SettmHaving(Me.panelBottom, "")
        Me.TM.SettmNullValue(Me.panelBottom, "")
        Me.TM.SettmSelectExpression(Me.panelBottom, "")
        '
        'panelChartType
        '
        Me.panelChartType.Controls.Add(Me.txt_chart_type)
        Me.panelChartType.Controls.Add(Me.pb_chart_type)
        Me.panelChartType.Controls.Add(Me.ElreVexSpaceLabel5)
        Me.panelChartType.Location = New System.Drawing.Point(846, 625)
        Me.panelChartType.Name = "panelChartType"
        Me.panelChartType.Size = New System.Drawing.Size(371, 30)
        Me.panelChartType.TabIndex = 219
        Me.TM.SettmBindableProperty(Me.panelChartType, "")
        Me.TM.SettmColumnName(Me.panelChartType, "")
        Me.TM.SettmDataFormatString(Me.panelChartType, "")
        Me.TM.SettmDefaultValue(Me.panelChartType, "")
        Me.TM.SettmGroupBy(Me.panelChartType, "")
        Me.TM.SettmHaving(Me.panelChartType, "")
        Me.TM.SettmNullValue(Me.panelChartType, "")
        Me.TM.SettmSelectExpression(Me.panelChartType, "")
        Me.panelChartType.Visible = False
        '
        'txt_chart_type
        '
        Me.txt_chart_type.EditValue = ""
        Me.txt_chart_type.Location = New System.Drawing.Point(105, 5)
        Me.txt_chart_type.Name = "txt_chart_type"
        Me.txt_chart_type.Properties.MaxLength = 200
        Me.txt_chart_type.Size = New System.Drawing.Size(233, 20)
        Me.txt_chart_type.TabIndex = 3
        Me.TM.SettmBindableProperty(Me.txt_chart_type, "EditValue")
        Me.TM.SettmColumnName(Me.txt_chart_type, "chart_type")
        Me.TM.SettmDataFormatString(Me.txt_chart_type, "")
        Me.TM.SettmDefaultValue(Me.txt_chart_type, "")
        Me.TM.SettmGroupBy(Me.txt_chart_type, "")
        Me.TM.SettmHaving(Me.txt_chart_type, "")
        Me.TM.SettmNullValue(Me.txt_chart_type, "")
        Me.TM.SettmSelectExpression(Me.txt_chart_type, "")
        Me.TM.SettmUseInInsert(Me.txt_chart_type, True)
        Me.TM.SettmUseInSelect(Me.txt_chart_type, True)
        Me.TM.SettmUseInUpdate(Me.txt_chart_type, True)
        '
        'pb_chart_type
        '
        Me.pb_chart_type.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_chart_type.Location = New System.Drawing.Point(338, 5)
        Me.pb_chart_type.Name = "pb_chart_type"
        Me.pb_chart_type.Size = New System.Drawing.Size(30, 20)
        Me.pb_chart_type.TabIndex = 2
        Me.pb_chart_type.Text = "..."
        Me.TM.SettmBindableProperty(Me.pb_chart_type, "")
        Me.TM.SettmColumnName(Me.pb_chart_type, "")
        Me.TM.SettmDataFormatString(Me.pb_chart_type, "")
        Me.TM.SettmDefaultValue(Me.pb_chart_type, "")
        Me.TM.SettmGroupBy(Me.pb_chart_type, "")
        Me.TM.SettmHaving(Me.pb_chart_type, "")
        Me.TM.SettmNullValue(Me.pb_chart_type, "")
        Me.TM.SettmSelectExpression(Me.pb_chart_type, "")
        '
        'ElreVexSpaceLabel5
        '
        Me.ElreVexSpaceLabel5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel5.FillEmptySpace = True
        Me.ElreVexSpaceLabel5.Location = New System.Drawing.Point(8, 9)
        Me.ElreVexSpaceLabel5.Name = "ElreVexSpaceLabel5"
        Me.ElreVexSpaceLabel5.Size = New System.Drawing.Size(102, 13)
        Me.ElreVexSpaceLabel5.TabIndex = 0
        Me.ElreVexSpaceLabel5.Text = "Tip grafikona"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel5, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel5, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel5, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel5, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel5, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel5, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel5, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel5, "")
        '
        'RichEditBarController1
        '
        Me.RichEditBarController1.BarItems.Add(Me.PasteItem1)
        Me.RichEditBarController1.BarItems.Add(Me.CutItem1)
        Me.RichEditBarController1.BarItems.Add(Me.CopyItem1)
        Me.RichEditBarController1.BarItems.Add(Me.PasteSpecialItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ChangeFontNameItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ChangeFontSizeItem1)
        Me.RichEditBarController1.BarItems.Add(Me.FontSizeIncreaseItem1)
        Me.RichEditBarController1.BarItems.Add(Me.FontSizeDecreaseItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleFontBoldItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleFontItalicItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleFontUnderlineItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleFontDoubleUnderlineItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleFontStrikeoutItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleFontDoubleStrikeoutItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleFontSuperscriptItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleFontSubscriptItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ChangeFontColorItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ChangeTextCaseItem1)
        Me.RichEditBarController1.BarItems.Add(Me.MakeTextUpperCaseItem1)
        Me.RichEditBarController1.BarItems.Add(Me.MakeTextLowerCaseItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleTextCaseItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ClearFormattingItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ShowFontFormItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleBulletedListItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleNumberingListItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleMultiLevelListItem1)
        Me.RichEditBarController1.BarItems.Add(Me.DecreaseIndentItem1)
        Me.RichEditBarController1.BarItems.Add(Me.IncreaseIndentItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleParagraphAlignmentLeftItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleParagraphAlignmentCenterItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleParagraphAlignmentRightItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleParagraphAlignmentJustifyItem1)
        Me.RichEditBarController1.BarItems.Add(Me.SetSingleParagraphSpacingItem1)
        Me.RichEditBarController1.BarItems.Add(Me.SetSesquialteralParagraphSpacingItem1)
        Me.RichEditBarController1.BarItems.Add(Me.SetDoubleParagraphSpacingItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ShowLineSpacingFormItem1)
        Me.RichEditBarController1.BarItems.Add(Me.AddSpacingBeforeParagraphItem1)
        Me.RichEditBarController1.BarItems.Add(Me.RemoveSpacingBeforeParagraphItem1)
        Me.RichEditBarController1.BarItems.Add(Me.AddSpacingAfterParagraphItem1)
        Me.RichEditBarController1.BarItems.Add(Me.RemoveSpacingAfterParagraphItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ChangeStyleItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ShowEditStyleFormItem1)
        Me.RichEditBarController1.BarItems.Add(Me.FindItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ReplaceItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ChangeTableCellsShadingItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ChangeTableBordersItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleTableCellsBottomBorderItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleTableCellsTopBorderItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleTableCellsLeftBorderItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleTableCellsRightBorderItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ResetTableCellsAllBordersItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleTableCellsAllBordersItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleTableCellsOutsideBorderItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleTableCellsInsideBorderItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleTableCellsInsideHorizontalBorderItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleTableCellsInsideVerticalBorderItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleShowTableGridLinesItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ChangeTableBorderLineStyleItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ChangeTableBorderLineWeightItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ChangeTableBorderColorItem1)
        Me.RichEditBarController1.BarItems.Add(Me.SelectTableElementsItem1)
        Me.RichEditBarController1.BarItems.Add(Me.SelectTableCellItem1)
        Me.RichEditBarController1.BarItems.Add(Me.SelectTableColumnItem1)
        Me.RichEditBarController1.BarItems.Add(Me.SelectTableRowItem1)
        Me.RichEditBarController1.BarItems.Add(Me.SelectTableItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ShowTablePropertiesFormItem1)
        Me.RichEditBarController1.BarItems.Add(Me.DeleteTableElementsItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ShowDeleteTableCellsFormItem1)
        Me.RichEditBarController1.BarItems.Add(Me.DeleteTableColumnsItem1)
        Me.RichEditBarController1.BarItems.Add(Me.DeleteTableRowsItem1)
        Me.RichEditBarController1.BarItems.Add(Me.DeleteTableItem1)
        Me.RichEditBarController1.BarItems.Add(Me.InsertTableRowAboveItem1)
        Me.RichEditBarController1.BarItems.Add(Me.InsertTableRowBelowItem1)
        Me.RichEditBarController1.BarItems.Add(Me.InsertTableColumnToLeftItem1)
        Me.RichEditBarController1.BarItems.Add(Me.InsertTableColumnToRightItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ShowInsertTableCellsFormItem1)
        Me.RichEditBarController1.BarItems.Add(Me.MergeTableCellsItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ShowSplitTableCellsForm1)
        Me.RichEditBarController1.BarItems.Add(Me.SplitTableItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleTableAutoFitItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleTableAutoFitContentsItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleTableAutoFitWindowItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleTableFixedColumnWidthItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleTableCellsTopLeftAlignmentItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleTableCellsMiddleLeftAlignmentItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleTableCellsBottomLeftAlignmentItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleTableCellsTopCenterAlignmentItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleTableCellsMiddleCenterAlignmentItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleTableCellsBottomCenterAlignmentItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleTableCellsTopRightAlignmentItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleTableCellsMiddleRightAlignmentItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleTableCellsBottomRightAlignmentItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ShowTableOptionsFormItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ChangeParagraphLineSpacingItem1)
        Me.RichEditBarController1.BarItems.Add(Me.SetSingleParagraphSpacingItem2)
        Me.RichEditBarController1.BarItems.Add(Me.SetSesquialteralParagraphSpacingItem2)
        Me.RichEditBarController1.BarItems.Add(Me.SetDoubleParagraphSpacingItem2)
        Me.RichEditBarController1.BarItems.Add(Me.ShowLineSpacingFormItem2)
        Me.RichEditBarController1.BarItems.Add(Me.AddSpacingBeforeParagraphItem2)
        Me.RichEditBarController1.BarItems.Add(Me.RemoveSpacingBeforeParagraphItem2)
        Me.RichEditBarController1.BarItems.Add(Me.AddSpacingAfterParagraphItem2)
        Me.RichEditBarController1.BarItems.Add(Me.RemoveSpacingAfterParagraphItem2)
        Me.RichEditBarController1.BarItems.Add(Me.ChangeParagraphBackColorItem1)
        Me.RichEditBarController1.Control = Me.recLabel
        '
        'SetSingleParagraphSpacingItem2
        '
        Me.SetSingleParagraphSpacingItem2.Id = -1
        Me.SetSingleParagraphSpacingItem2.Name = "SetSingleParagraphSpacingItem2"
        '
        'SetSesquialteralParagraphSpacingItem2
        '
        Me.SetSesquialteralParagraphSpacingItem2.Id = -1
        Me.SetSesquialteralParagraphSpacingItem2.Name = "SetSesquialteralParagraphSpacingItem2"
        '
        'SetDoubleParagraphSpacingItem2
        '
        Me.SetDoubleParagraphSpacingItem2.Id = -1
        Me.SetDoubleParagraphSpacingItem2.Name = "SetDoubleParagraphSpacingItem2"
        '
        'ShowLineSpacingFormItem2
        '
        Me.ShowLineSpacingFormItem2.Id = -1
        Me.ShowLineSpacingFormItem2.Name = "ShowLineSpacingFormItem2"
        '
        'AddSpacingBeforeParagraphItem2
        '
        Me.AddSpacingBeforeParagraphItem2.Id = -1
        Me.AddSpacingBeforeParagraphItem2.Name = "AddSpacingBeforeParagraphItem2"
        '
        'RemoveSpacingBeforeParagraphItem2
        '
        Me.RemoveSpacingBeforeParagraphItem2.Id = -1
        Me.RemoveSpacingBeforeParagraphItem2.Name = "RemoveSpacingBeforeParagraphItem2"
        '
        'AddSpacingAfterParagraphItem2
        '
        Me.AddSpacingAfterParagraphItem2.Id = -1
        Me.AddSpacingAfterParagraphItem2.Name = "AddSpacingAfterParagraphItem2"
        '
        'RemoveSpacingAfterParagraphItem2
        '
        Me.RemoveSpacingAfterParagraphItem2.Id = -1
        Me.RemoveSpacingAfterParagraphItem2.Name = "RemoveSpacingAfterParagraphItem2"
        '
        'fontDialog
        '
        Me.fontDialog.Color = System.Drawing.SystemColors.ControlText
        '
        'frmSurvey
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.pb_izlaz
        Me.ClientSize = New System.Drawing.Size(1560, 776)
        Me.ControlBox = False
        Me.Controls.Add(Me.panelChartType)
        Me.Controls.Add(Me.panelPodaciDate)
        Me.Controls.Add(Me.panelPodaciDropDown)
        Me.Controls.Add(Me.panelPodaciNumeric)
        Me.Controls.Add(Me.panelPodaciGroup)
        Me.Controls.Add(Me.panelPodaciCheck)
        Me.Controls.Add(Me.panelBottom)
        Me.Controls.Add(Me.panelPodaciTextBox)
        Me.Controls.Add(Me.panelSplitterTop)
        Me.Controls.Add(Me.panelTitle)
        Me.Controls.Add(Me.groupPodaci)
        Me.Controls.Add(Me.groupFont)
        Me.Controls.Add(Me.groupOsnovni)
        Me.Controls.Add(Me.barPanel)
        Me.Controls.Add(Me.recLabel)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSurvey"
        Me.Padding = New System.Windows.Forms.Padding(5)
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Upitnik"
        Me.TM.SettmBindableProperty(Me, "")
        Me.TM.SettmColumnName(Me, "")
        Me.TM.SettmDataFormatString(Me, "")
        Me.TM.SettmDefaultValue(Me, "")
        Me.TM.SettmGroupBy(Me, "")
        Me.TM.SettmHaving(Me, "")
        Me.TM.SettmNullValue(Me, "")
        Me.TM.SettmSelectExpression(Me, "")
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemFontEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemRichEditFontSizeEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemRichEditStyleEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemBorderLineStyle1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemBorderLineWeight1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.memoEditText.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.barPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.barPanel.ResumeLayout(False)
        CType(Me.txtFontName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFontBold.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFontItalic.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.scrollChoose.ResumeLayout(False)
        CType(Me.gcChoose, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvChoose, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVisibilityCondition.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ddlVisibilityCondition.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkVisibilityCondition.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateEditFrom.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateEditFrom.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateEditTo.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateEditTo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calcEditTo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calcEditFrom.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calcEditFontSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStatistic.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDefault.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDefault.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ddlDefault.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calcEditNumericDecimals.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ddlDateFormat.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateEditDefault.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateEditDefault.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calcEditDefault.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateVisibilityCondition.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateVisibilityCondition.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calcVisibilityCondition.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ddlCalcFormat.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.groupOsnovni, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupOsnovni.ResumeLayout(False)
        CType(Me.groupFont, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupFont.ResumeLayout(False)
        CType(Me.chkUseProjectFont.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelFont.ResumeLayout(False)
        CType(Me.groupPodaci, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupPodaci.ResumeLayout(False)
        Me.panelFieldLength.ResumeLayout(False)
        CType(Me.calcFieldLength.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelPodaciGroup.ResumeLayout(False)
        Me.panelPodaciTextBox.ResumeLayout(False)
        CType(Me.calcTxtLength.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelPodaciNumeric.ResumeLayout(False)
        Me.panelPodaciCheck.ResumeLayout(False)
        Me.panelPodaciDate.ResumeLayout(False)
        Me.panelPodaciDropDown.ResumeLayout(False)
        CType(Me.chkRadioGroup.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAddEmptyRow.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.panelTitle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelTitle.ResumeLayout(False)
        Me.panelTitle.PerformLayout()
        CType(Me.picEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelBottom.ResumeLayout(False)
        Me.panelChartType.ResumeLayout(False)
        CType(Me.txt_chart_type.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RichEditBarController1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


End Class
