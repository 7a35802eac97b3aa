Partial Public Class frmProjectNew
    Inherits ObdaBex.Workspace.ElreVexEditForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmProjectNew))
        Me.barBtnSurveyDelete.Name = "barBtnSurveyDelete"
        Me.barBtnPreview.Caption = "Pregled izgleda"
        Me.barBtnPreview.Glyph = My.Resources.Resources.text_view_32
        Me.barBtnPreview.Id = 74
        Me.barBtnPreview.Name = "barBtnPreview"
        Me.barBtnTreePrint.Caption = "Ispis"
        Me.barBtnTreePrint.Glyph = My.Resources.Resources.printer_32
        Me.barBtnTreePrint.Id = 89
        Me.barBtnTreePrint.Name = "barBtnTreePrint"
        Me.pb_survey_properties.ActAsDropDown = True
        Me.pb_survey_properties.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.pb_survey_properties.Caption = "Postavke"
        Me.pb_survey_properties.DropDownControl = Me.SurveyPropertiesPopUp
        Me.pb_survey_properties.Id = 93
        Me.pb_survey_properties.Name = "pb_survey_properties"
        '
        'SurveyPropertiesPopUp
        '
        Me.SurveyPropertiesPopUp.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SurveyPropertiesPopUp.Controls.Add(Me.pb_survey_properties_close)
        Me.SurveyPropertiesPopUp.Controls.Add(Me.lblCalcError)
        Me.SurveyPropertiesPopUp.Controls.Add(Me.fontEdit)
        Me.SurveyPropertiesPopUp.Controls.Add(Me.lblDefaultFont)
        Me.SurveyPropertiesPopUp.Controls.Add(Me.lblFontSize)
        Me.SurveyPropertiesPopUp.Controls.Add(Me.calcEditFontSize)
        Me.SurveyPropertiesPopUp.Location = New System.Drawing.Point(554, 186)
        Me.SurveyPropertiesPopUp.Manager = Me.BM
        Me.SurveyPropertiesPopUp.Name = "SurveyPropertiesPopUp"
        Me.SurveyPropertiesPopUp.Size = New System.Drawing.Size(393, 151)
        Me.SurveyPropertiesPopUp.TabIndex = 1
        Me.TM.SettmBindableProperty(Me.SurveyPropertiesPopUp, "")
        Me.TM.SettmColumnName(Me.SurveyPropertiesPopUp, "")
        Me.TM.SettmDataFormatString(Me.SurveyPropertiesPopUp, "")
        Me.TM.SettmDefaultValue(Me.SurveyPropertiesPopUp, "")
        Me.TM.SettmGroupBy(Me.SurveyPropertiesPopUp, "")
        Me.TM.SettmHaving(Me.SurveyPropertiesPopUp, "")
        Me.TM.SettmNullValue(Me.SurveyPropertiesPopUp, "")
        Me.TM.SettmSelectExpression(Me.SurveyPropertiesPopUp, "")
        Me.SurveyPropertiesPopUp.Visible = False
        '
        'pb_survey_properties_close
        '
        Me.pb_survey_properties_close.AllowFocus = False
        Me.pb_survey_properties_close.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_survey_properties_close.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_survey_properties_close.Location = New System.Drawing.Point(306, 119)
        Me.pb_survey_properties_close.Name = "pb_survey_properties_close"
        Me.pb_survey_properties_close.Size = New System.Drawing.Size(75, 23)
        Me.pb_survey_properties_close.TabIndex = 195
        Me.pb_survey_properties_close.Text = "Zatvori"
        Me.TM.SettmBindableProperty(Me.pb_survey_properties_close, "")
        Me.TM.SettmColumnName(Me.pb_survey_properties_close, "")
        Me.TM.SettmDataFormatString(Me.pb_survey_properties_close, "")
        Me.TM.SettmDefaultValue(Me.pb_survey_properties_close, "")
        Me.TM.SettmGroupBy(Me.pb_survey_properties_close, "")
        Me.TM.SettmHaving(Me.pb_survey_properties_close, "")
        Me.TM.SettmNullValue(Me.pb_survey_properties_close, "")
        Me.TM.SettmSelectExpression(Me.pb_survey_properties_close, "")
        '
        'lblCalcError
        '
        Me.lblCalcError.AutoSize = True
        Me.lblCalcError.ForeColor = System.Drawing.Color.Red
        Me.lblCalcError.Location = New System.Drawing.Point(146, 42)
        Me.lblCalcError.Name = "lblCalcError"
        Me.lblCalcError.Size = New System.Drawing.Size(235, 13)
        Me.lblCalcError.TabIndex = 194
        Me.lblCalcError.Text = "Veličina fonta ne smije biti manja ili jednaka nuli."
        Me.TM.SettmBindableProperty(Me.lblCalcError, "")
        Me.TM.SettmColumnName(Me.lblCalcError, "")
        Me.TM.SettmDataFormatString(Me.lblCalcError, "")
        Me.TM.SettmDefaultValue(Me.lblCalcError, "")
        Me.TM.SettmGroupBy(Me.lblCalcError, "")
        Me.TM.SettmHaving(Me.lblCalcError, "")
        Me.TM.SettmNullValue(Me.lblCalcError, "")
        Me.TM.SettmSelectExpression(Me.lblCalcError, "")
        Me.lblCalcError.Visible = False
        '
        'fontEdit
        '
        Me.fontEdit.Enabled = False
        Me.fontEdit.Location = New System.Drawing.Point(89, 13)
        Me.fontEdit.MenuManager = Me.BM
        Me.fontEdit.Name = "fontEdit"
        Me.fontEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.fontEdit.Size = New System.Drawing.Size(292, 20)
        Me.fontEdit.TabIndex = 2
        Me.TM.SettmBindableProperty(Me.fontEdit, "EditValue")
        Me.TM.SettmColumnName(Me.fontEdit, "survey_font")
        Me.TM.SettmDataFormatString(Me.fontEdit, "")
        Me.TM.SettmDefaultValue(Me.fontEdit, "")
        Me.TM.SettmGroupBy(Me.fontEdit, "")
        Me.TM.SettmHaving(Me.fontEdit, "")
        Me.TM.SettmNullValue(Me.fontEdit, "")
        Me.TM.SettmSelectExpression(Me.fontEdit, "")
        Me.TM.SettmUseInInsert(Me.fontEdit, True)
        Me.TM.SettmUseInSelect(Me.fontEdit, True)
        Me.TM.SettmUseInUpdate(Me.fontEdit, True)
        '
        'lblDefaultFont
        '
        Me.lblDefaultFont.Location = New System.Drawing.Point(9, 16)
        Me.lblDefaultFont.Name = "lblDefaultFont"
        Me.lblDefaultFont.Size = New System.Drawing.Size(59, 13)
        Me.lblDefaultFont.TabIndex = 3
        Me.lblDefaultFont.Text = "Zadani font:"
        Me.TM.SettmBindableProperty(Me.lblDefaultFont, "")
        Me.TM.SettmColumnName(Me.lblDefaultFont, "")
        Me.TM.SettmDataFormatString(Me.lblDefaultFont, "")
        Me.TM.SettmDefaultValue(Me.lblDefaultFont, "")
        Me.TM.SettmGroupBy(Me.lblDefaultFont, "")
        Me.TM.SettmHaving(Me.lblDefaultFont, "")
        Me.TM.SettmNullValue(Me.lblDefaultFont, "")
        Me.TM.SettmSelectExpression(Me.lblDefaultFont, "")
        '
        'lblFontSize
        '
        Me.lblFontSize.Location = New System.Drawing.Point(9, 42)
        Me.lblFontSize.Name = "lblFontSize"
        Me.lblFontSize.Size = New System.Drawing.Size(68, 13)
        Me.lblFontSize.TabIndex = 193
        Me.lblFontSize.Text = "Veličina fonta:"
        Me.TM.SettmBindableProperty(Me.lblFontSize, "")
        Me.TM.SettmColumnName(Me.lblFontSize, "")
        Me.TM.SettmDataFormatString(Me.lblFontSize, "")
        Me.TM.SettmDefaultValue(Me.lblFontSize, "")
        Me.TM.SettmGroupBy(Me.lblFontSize, "")
        Me.TM.SettmHaving(Me.lblFontSize, "")
        Me.TM.SettmNullValue(Me.lblFontSize, "")
        Me.TM.SettmSelectExpression(Me.lblFontSize, "")
        '
        'calcEditFontSize
        '
        Me.calcEditFontSize.Cursor = System.Windows.Forms.Cursors.Hand
        Me.calcEditFontSize.Enabled = False
        Me.calcEditFontSize.Location = New System.Drawing.Point(89, 39)
        Me.calcEditFontSize.Name = "calcEditFontSize"
        Me.calcEditFontSize.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calcEditFontSize.Size = New System.Drawing.Size(51, 20)
        Me.calcEditFontSize.TabIndex = 192
        Me.TM.SettmBindableProperty(Me.calcEditFontSize, "EditValue")
        Me.TM.SettmColumnName(Me.calcEditFontSize, "survey_font_size")
        Me.TM.SettmDataFormatString(Me.calcEditFontSize, "")
        Me.TM.SettmDefaultValue(Me.calcEditFontSize, "")
        Me.TM.SettmGroupBy(Me.calcEditFontSize, "")
        Me.TM.SettmHaving(Me.calcEditFontSize, "")
        Me.TM.SettmNullValue(Me.calcEditFontSize, "")
        Me.TM.SettmSelectExpression(Me.calcEditFontSize, "")
        Me.TM.SettmUseInInsert(Me.calcEditFontSize, True)
        Me.TM.SettmUseInSelect(Me.calcEditFontSize, True)
        Me.TM.SettmUseInUpdate(Me.calcEditFontSize, True)
        '
        'StandaloneBarDockControl4
        '
        Me.StandaloneBarDockControl4.AutoSize = True
        Me.StandaloneBarDockControl4.CausesValidation = False
        Me.StandaloneBarDockControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl4.Location = New System.Drawing.Point(0, 0)
        Me.StandaloneBarDockControl4.Name = "StandaloneBarDockControl4"
        Me.StandaloneBarDockControl4.Size = New System.Drawing.Size(1207, 47)
        Me.StandaloneBarDockControl4.Text = "StandaloneBarDockControl4"
        Me.TM.SettmBindableProperty(Me.StandaloneBarDockControl4, "")
        Me.TM.SettmColumnName(Me.StandaloneBarDockControl4, "")
        Me.TM.SettmDataFormatString(Me.StandaloneBarDockControl4, "")
        Me.TM.SettmDefaultValue(Me.StandaloneBarDockControl4, "")
        Me.TM.SettmGroupBy(Me.StandaloneBarDockControl4, "")
        Me.TM.SettmHaving(Me.StandaloneBarDockControl4, "")
        Me.TM.SettmNullValue(Me.StandaloneBarDockControl4, "")
        Me.TM.SettmSelectExpression(Me.StandaloneBarDockControl4, "")
        '
        'Bar1
        '
        Me.Bar1.BarName = "Custom 5"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.barBtnActionAddRow, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.barBtnActionNew, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.barBtnActionRefresh, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
        Me.Bar1.OptionsBar.AllowQuickCustomization = False
        Me.Bar1.OptionsBar.DrawDragBorder = False
        Me.Bar1.OptionsBar.RotateWhenVertical = False
        Me.Bar1.OptionsBar.UseWholeRow = True
        Me.Bar1.StandaloneBarDockControl = Me.standAloneBarAction
        Me.Bar1.Text = "Custom 5"
        '
        'barBtnActionAddRow
        '
        Me.barBtnActionAddRow.ActAsDropDown = True
        Me.barBtnActionAddRow.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.barBtnActionAddRow.Caption = "Dodaj radnju"
        Me.barBtnActionAddRow.DropDownControl = Me.popUpMenuActionAdd
        Me.barBtnActionAddRow.Glyph = My.Resources.Resources.transform_add_16
        Me.barBtnActionAddRow.Id = 83
        Me.barBtnActionAddRow.Name = "barBtnActionAddRow"
        '
        'popUpMenuActionAdd
        '
        Me.popUpMenuActionAdd.Manager = Me.BM
        Me.popUpMenuActionAdd.Name = "popUpMenuActionAdd"
        '
        'barBtnActionNew
        '
        Me.barBtnActionNew.Caption = "Nova radnja"
        Me.barBtnActionNew.Glyph = My.Resources.Resources.transform_16
        Me.barBtnActionNew.Id = 78
        Me.barBtnActionNew.Name = "barBtnActionNew"
        '
        'barBtnActionRefresh
        '
        Me.barBtnActionRefresh.Caption = "Osvježi radnje"
        Me.barBtnActionRefresh.Glyph = My.Resources.Resources.refresh_16
        Me.barBtnActionRefresh.Id = 79
        Me.barBtnActionRefresh.Name = "barBtnActionRefresh"
        '
        'standAloneBarAction
        '
        Me.standAloneBarAction.AutoSize = True
        Me.standAloneBarAction.CausesValidation = False
        Me.standAloneBarAction.Dock = System.Windows.Forms.DockStyle.Top
        Me.standAloneBarAction.Location = New System.Drawing.Point(0, 0)
        Me.standAloneBarAction.Name = "standAloneBarAction"
        Me.standAloneBarAction.Size = New System.Drawing.Size(1207, 31)
        Me.standAloneBarAction.Text = "StandaloneBarDockControl3"
        Me.TM.SettmBindableProperty(Me.standAloneBarAction, "")
        Me.TM.SettmColumnName(Me.standAloneBarAction, "")
        Me.TM.SettmDataFormatString(Me.standAloneBarAction, "")
        Me.TM.SettmDefaultValue(Me.standAloneBarAction, "")
        Me.TM.SettmGroupBy(Me.standAloneBarAction, "")
        Me.TM.SettmHaving(Me.standAloneBarAction, "")
        Me.TM.SettmNullValue(Me.standAloneBarAction, "")
        Me.TM.SettmSelectExpression(Me.standAloneBarAction, "")
        '
        'Bar4
        '
        Me.Bar4.BarName = "Custom 6"
        Me.Bar4.DockCol = 0
        Me.Bar4.DockRow = 0
        Me.Bar4.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.Bar4.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.barBtnStatusAdd, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.barBtnStatusNew, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.barBtnStatusRefresh, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
        Me.Bar4.OptionsBar.AllowQuickCustomization = False
        Me.Bar4.OptionsBar.DrawDragBorder = False
        Me.Bar4.OptionsBar.RotateWhenVertical = False
        Me.Bar4.OptionsBar.UseWholeRow = True
        Me.Bar4.StandaloneBarDockControl = Me.standAloneBarStatus
        Me.Bar4.Text = "Custom 6"
        '
        'barBtnStatusAdd
        '
        Me.barBtnStatusAdd.ActAsDropDown = True
        Me.barBtnStatusAdd.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.barBtnStatusAdd.Caption = "Dodaj status"
        Me.barBtnStatusAdd.DropDownControl = Me.popUpMenuStatusAdd
        Me.barBtnStatusAdd.Glyph = My.Resources.Resources.star_green_add_32
        Me.barBtnStatusAdd.Id = 84
        Me.barBtnStatusAdd.Name = "barBtnStatusAdd"
        '
        'popUpMenuStatusAdd
        '
        Me.popUpMenuStatusAdd.Manager = Me.BM
        Me.popUpMenuStatusAdd.Name = "popUpMenuStatusAdd"
        '
        'barBtnStatusNew
        '
        Me.barBtnStatusNew.Caption = "Novi status"
        Me.barBtnStatusNew.Glyph = My.Resources.Resources.star_green_32
        Me.barBtnStatusNew.Id = 81
        Me.barBtnStatusNew.Name = "barBtnStatusNew"
        '
        'barBtnStatusRefresh
        '
        Me.barBtnStatusRefresh.Caption = "Osvježi statuse"
        Me.barBtnStatusRefresh.Glyph = My.Resources.Resources.refresh_32
        Me.barBtnStatusRefresh.Id = 82
        Me.barBtnStatusRefresh.Name = "barBtnStatusRefresh"
        '
        'standAloneBarStatus
        '
        Me.standAloneBarStatus.AutoSize = True
        Me.standAloneBarStatus.CausesValidation = False
        Me.standAloneBarStatus.Dock = System.Windows.Forms.DockStyle.Top
        Me.standAloneBarStatus.Location = New System.Drawing.Point(0, 0)
        Me.standAloneBarStatus.Name = "standAloneBarStatus"
        Me.standAloneBarStatus.Size = New System.Drawing.Size(1207, 47)
        Me.standAloneBarStatus.Text = "StandaloneBarDockControl3"
        Me.TM.SettmBindableProperty(Me.standAloneBarStatus, "")
        Me.TM.SettmColumnName(Me.standAloneBarStatus, "")
        Me.TM.SettmDataFormatString(Me.standAloneBarStatus, "")
        Me.TM.SettmDefaultValue(Me.standAloneBarStatus, "")
        Me.TM.SettmGroupBy(Me.standAloneBarStatus, "")
        Me.TM.SettmHaving(Me.standAloneBarStatus, "")
        Me.TM.SettmNullValue(Me.standAloneBarStatus, "")
        Me.TM.SettmSelectExpression(Me.standAloneBarStatus, "")
        '
        'Bar5
        '
        Me.Bar5.BarName = "Custom 7"
        Me.Bar5.DockCol = 0
        Me.Bar5.DockRow = 0
        Me.Bar5.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar5.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.barBtnClose, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.barBtnSave, "", True, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.barBtnSaveAndContinue, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.barBtnDocuments, "", True, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.barBtnImport, "", True, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.barBtnExport, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
        Me.Bar5.OptionsBar.AllowQuickCustomization = False
        Me.Bar5.OptionsBar.DisableClose = True
        Me.Bar5.OptionsBar.DisableCustomization = True
        Me.Bar5.OptionsBar.DrawDragBorder = False
        Me.Bar5.OptionsBar.MultiLine = True
        Me.Bar5.OptionsBar.UseWholeRow = True
        Me.Bar5.Text = "Custom 7"
        '
        'barBtnClose
        '
        Me.barBtnClose.Caption = "Zatvori"
        Me.barBtnClose.Glyph = My.Resources.Resources.exit_32
        Me.barBtnClose.Id = 85
        Me.barBtnClose.Name = "barBtnClose"
        '
        'barBtnSave
        '
        Me.barBtnSave.Caption = "Spremi"
        Me.barBtnSave.Glyph = CType(resources.GetObject("barBtnSave.Glyph"), System.Drawing.Image)
        Me.barBtnSave.Id = 86
        Me.barBtnSave.Name = "barBtnSave"
        '
        'barBtnSaveAndContinue
        '
        Me.barBtnSaveAndContinue.Caption = "Spremi i nastavi"
        Me.barBtnSaveAndContinue.Glyph = CType(resources.GetObject("barBtnSaveAndContinue.Glyph"), System.Drawing.Image)
        Me.barBtnSaveAndContinue.Id = 87
        Me.barBtnSaveAndContinue.Name = "barBtnSaveAndContinue"
        '
        'barBtnDocuments
        '
        Me.barBtnDocuments.Caption = "Predmeti"
        Me.barBtnDocuments.Glyph = My.Resources.Resources.file_321
        Me.barBtnDocuments.Id = 88
        Me.barBtnDocuments.Name = "barBtnDocuments"
        '
        'barBtnImport
        '
        Me.barBtnImport.Caption = "Import podataka"
        Me.barBtnImport.Glyph = My.Resources.Resources.import_32
        Me.barBtnImport.Id = 90
        Me.barBtnImport.Name = "barBtnImport"
        '
        'barBtnExport
        '
        Me.barBtnExport.Caption = "Export podataka"
        Me.barBtnExport.Glyph = My.Resources.Resources.export_32
        Me.barBtnExport.Id = 91
        Me.barBtnExport.Name = "barBtnExport"
        '
        'Bar6
        '
        Me.Bar6.BarName = "CommunicationMenu"
        Me.Bar6.DockCol = 0
        Me.Bar6.DockRow = 0
        Me.Bar6.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.Bar6.FloatLocation = New System.Drawing.Point(211, 345)
        Me.Bar6.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.pb_Comm_New), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_Comm_Edit), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_Comm_Delete), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_Comm_Refresh, True)})
        Me.Bar6.OptionsBar.AllowQuickCustomization = False
        Me.Bar6.OptionsBar.DisableClose = True
        Me.Bar6.OptionsBar.DisableCustomization = True
        Me.Bar6.OptionsBar.DrawDragBorder = False
        Me.Bar6.OptionsBar.UseWholeRow = True
        Me.Bar6.StandaloneBarDockControl = Me.StandaloneBarDockControl3
        Me.Bar6.Text = "CommunicationMenu"
        '
        'pb_Comm_New
        '
        Me.pb_Comm_New.Caption = "Novi predložak"
        Me.pb_Comm_New.Glyph = My.Resources.Resources.document_add_16
        Me.pb_Comm_New.Id = 94
        Me.pb_Comm_New.Name = "pb_Comm_New"
        Me.pb_Comm_New.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'pb_Comm_Edit
        '
        Me.pb_Comm_Edit.Caption = "Izmjeni predložak"
        Me.pb_Comm_Edit.Glyph = My.Resources.Resources.document_edit_16
        Me.pb_Comm_Edit.Id = 95
        Me.pb_Comm_Edit.Name = "pb_Comm_Edit"
        Me.pb_Comm_Edit.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'pb_Comm_Delete
        '
        Me.pb_Comm_Delete.Caption = "Obriši predložak"
        Me.pb_Comm_Delete.Glyph = My.Resources.Resources.document_delete_16
        Me.pb_Comm_Delete.Id = 96
        Me.pb_Comm_Delete.Name = "pb_Comm_Delete"
        Me.pb_Comm_Delete.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'pb_Comm_Refresh
        '
        Me.pb_Comm_Refresh.Caption = "Osvježi"
        Me.pb_Comm_Refresh.Glyph = My.Resources.Resources.refresh_16
        Me.pb_Comm_Refresh.Id = 97
        Me.pb_Comm_Refresh.Name = "pb_Comm_Refresh"
        Me.pb_Comm_Refresh.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'StandaloneBarDockControl3
        '
        Me.StandaloneBarDockControl3.AutoSize = True
        Me.StandaloneBarDockControl3.CausesValidation = False
        Me.StandaloneBarDockControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl3.Location = New System.Drawing.Point(0, 0)
        Me.StandaloneBarDockControl3.Name = "StandaloneBarDockControl3"
        Me.StandaloneBarDockControl3.Size = New System.Drawing.Size(1207, 31)
        Me.StandaloneBarDockControl3.Text = "StandaloneBarDockControl3"
        Me.TM.SettmBindableProperty(Me.StandaloneBarDockControl3, "")
        Me.TM.SettmColumnName(Me.StandaloneBarDockControl3, "")
        Me.TM.SettmDataFormatString(Me.StandaloneBarDockControl3, "")
        Me.TM.SettmDefaultValue(Me.StandaloneBarDockControl3, "")
        Me.TM.SettmGroupBy(Me.StandaloneBarDockControl3, "")
        Me.TM.SettmHaving(Me.StandaloneBarDockControl3, "")
        Me.TM.SettmNullValue(Me.StandaloneBarDockControl3, "")
        Me.TM.SettmSelectExpression(Me.StandaloneBarDockControl3, "")
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(1370, 47)
        Me.TM.SettmBindableProperty(Me.barDockControlTop, "")
        Me.TM.SettmColumnName(Me.barDockControlTop, "")
        Me.TM.SettmDataFormatString(Me.barDockControlTop, "")
        Me.TM.SettmDefaultValue(Me.barDockControlTop, "")
        Me.TM.SettmGroupBy(Me.barDockControlTop, "")
        Me.TM.SettmHaving(Me.barDockControlTop, "")
        Me.TM.SettmNullValue(Me.barDockControlTop, "")
        Me.TM.SettmSelectExpression(Me.barDockControlTop, "")
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 912)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1370, 0)
        Me.TM.SettmBindableProperty(Me.barDockControlBottom, "")
        Me.TM.SettmColumnName(Me.barDockControlBottom, "")
        Me.TM.SettmDataFormatString(Me.barDockControlBottom, "")
        Me.TM.SettmDefaultValue(Me.barDockControlBottom, "")
        Me.TM.SettmGroupBy(Me.barDockControlBottom, "")
        Me.TM.SettmHaving(Me.barDockControlBottom, "")
        Me.TM.SettmNullValue(Me.barDockControlBottom, "")
        Me.TM.SettmSelectExpression(Me.barDockControlBottom, "")
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 47)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 865)
        Me.TM.SettmBindableProperty(Me.barDockControlLeft, "")
        Me.TM.SettmColumnName(Me.barDockControlLeft, "")
        Me.TM.SettmDataFormatString(Me.barDockControlLeft, "")
        Me.TM.SettmDefaultValue(Me.barDockControlLeft, "")
        Me.TM.SettmGroupBy(Me.barDockControlLeft, "")
        Me.TM.SettmHaving(Me.barDockControlLeft, "")
        Me.TM.SettmNullValue(Me.barDockControlLeft, "")
        Me.TM.SettmSelectExpression(Me.barDockControlLeft, "")
        '
        'BarDockControl2
        '
        Me.BarDockControl2.CausesValidation = False
        Me.BarDockControl2.Dock = System.Windows.Forms.DockStyle.Right
        Me.BarDockControl2.Location = New System.Drawing.Point(1370, 47)
        Me.BarDockControl2.Size = New System.Drawing.Size(0, 865)
        Me.TM.SettmBindableProperty(Me.BarDockControl2, "")
        Me.TM.SettmColumnName(Me.BarDockControl2, "")
        Me.TM.SettmDataFormatString(Me.BarDockControl2, "")
        Me.TM.SettmDefaultValue(Me.BarDockControl2, "")
        Me.TM.SettmGroupBy(Me.BarDockControl2, "")
        Me.TM.SettmHaving(Me.BarDockControl2, "")
        Me.TM.SettmNullValue(Me.BarDockControl2, "")
        Me.TM.SettmSelectExpression(Me.BarDockControl2, "")
        '
        'StandaloneBarDockControl2
        '
        Me.StandaloneBarDockControl2.AutoSizeInLayoutControl = False
        Me.StandaloneBarDockControl2.CausesValidation = False
        Me.StandaloneBarDockControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl2.Location = New System.Drawing.Point(0, 23)
        Me.StandaloneBarDockControl2.Name = "StandaloneBarDockControl2"
        Me.StandaloneBarDockControl2.Size = New System.Drawing.Size(667, 56)
        Me.StandaloneBarDockControl2.Text = "StandaloneBarDockControl2"
        Me.TM.SettmBindableProperty(Me.StandaloneBarDockControl2, "")
        Me.TM.SettmColumnName(Me.StandaloneBarDockControl2, "")
        Me.TM.SettmDataFormatString(Me.StandaloneBarDockControl2, "")
        Me.TM.SettmDefaultValue(Me.StandaloneBarDockControl2, "")
        Me.TM.SettmGroupBy(Me.StandaloneBarDockControl2, "")
        Me.TM.SettmHaving(Me.StandaloneBarDockControl2, "")
        Me.TM.SettmNullValue(Me.StandaloneBarDockControl2, "")
        Me.TM.SettmSelectExpression(Me.StandaloneBarDockControl2, "")
        '
        'barbtnAddUser
        '
        Me.barbtnAddUser.Caption = "Dodaj korisnika"
        Me.barbtnAddUser.Glyph = My.Resources.Resources.note_add_32
        Me.barbtnAddUser.Id = 4
        Me.barbtnAddUser.Name = "barbtnAddUser"
        Me.barbtnAddUser.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'barbtnDeleteUser
        '
        Me.barbtnDeleteUser.Caption = "Obriši korisnika"
        Me.barbtnDeleteUser.Glyph = My.Resources.Resources.note_delete_32
        Me.barbtnDeleteUser.Id = 5
        Me.barbtnDeleteUser.Name = "barbtnDeleteUser"
        '
        'barBtnSurveyAdd1
        '
        Me.barBtnSurveyAdd1.ActAsDropDown = True
        Me.barBtnSurveyAdd1.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.barBtnSurveyAdd1.Caption = "Početni element"
        Me.barBtnSurveyAdd1.DropDownControl = Me.popUpRoot
        Me.barBtnSurveyAdd1.Glyph = My.Resources.Resources.note_add_32
        Me.barBtnSurveyAdd1.Id = 9
        Me.barBtnSurveyAdd1.Name = "barBtnSurveyAdd1"
        '
        'barBtnSurveyUpdate1
        '
        Me.barBtnSurveyUpdate1.Caption = "Ažuriraj"
        Me.barBtnSurveyUpdate1.Glyph = My.Resources.Resources.note_edit_32
        Me.barBtnSurveyUpdate1.Id = 10
        Me.barBtnSurveyUpdate1.Name = "barBtnSurveyUpdate1"
        '
        'barBtnSurveyDelete1
        '
        Me.barBtnSurveyDelete1.Caption = "Obriši"
        Me.barBtnSurveyDelete1.Glyph = My.Resources.Resources.note_delete_32
        Me.barBtnSurveyDelete1.Id = 11
        Me.barBtnSurveyDelete1.Name = "barBtnSurveyDelete1"
        '
        'barBtnPreview1
        '
        Me.barBtnPreview1.Caption = "Pregled izgleda"
        Me.barBtnPreview1.Glyph = My.Resources.Resources.text_view_32
        Me.barBtnPreview1.Id = 12
        Me.barBtnPreview1.Name = "barBtnPreview1"
        Me.barBtnPreview1.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'BarToolbarsListItem1
        '
        Me.BarToolbarsListItem1.Caption = "s"
        Me.BarToolbarsListItem1.Id = 13
        Me.BarToolbarsListItem1.Name = "BarToolbarsListItem1"
        '
        'barBtnChildNodeAdd1
        '
        Me.barBtnChildNodeAdd1.ActAsDropDown = True
        Me.barBtnChildNodeAdd1.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.barBtnChildNodeAdd1.Caption = "Pod element"
        Me.barBtnChildNodeAdd1.DropDownControl = Me.popUpChild
        Me.barBtnChildNodeAdd1.Id = 14
        Me.barBtnChildNodeAdd1.Name = "barBtnChildNodeAdd1"
        '
        'barBtnGroupAdd
        '
        Me.barBtnGroupAdd.Caption = "Group"
        Me.barBtnGroupAdd.Id = 15
        Me.barBtnGroupAdd.Name = "barBtnGroupAdd"
        '
        'BarButtonItem13
        '
        Me.BarButtonItem13.Caption = "Test"
        Me.BarButtonItem13.Id = 16
        Me.BarButtonItem13.Name = "BarButtonItem13"
        '
        'BarButtonItem14
        '
        Me.BarButtonItem14.Caption = "Test"
        Me.BarButtonItem14.Id = 18
        Me.BarButtonItem14.Name = "BarButtonItem14"
        '
        'BarButtonItem15
        '
        Me.BarButtonItem15.Caption = "Dodaj"
        Me.BarButtonItem15.Id = 19
        Me.BarButtonItem15.Name = "BarButtonItem15"
        '
        'BarButtonItem16
        '
        Me.BarButtonItem16.Caption = "Obriši"
        Me.BarButtonItem16.Id = 20
        Me.BarButtonItem16.Name = "BarButtonItem16"
        '
        'BarButtonItem17
        '
        Me.BarButtonItem17.Caption = "Raširi element"
        Me.BarButtonItem17.Id = 21
        Me.BarButtonItem17.Name = "BarButtonItem17"
        '
        'BarButtonItem18
        '
        Me.BarButtonItem18.Caption = "Skupi element"
        Me.BarButtonItem18.Id = 22
        Me.BarButtonItem18.Name = "BarButtonItem18"
        '
        'BarButtonItem19
        '
        Me.BarButtonItem19.Caption = "Raširi sve elemente"
        Me.BarButtonItem19.Id = 23
        Me.BarButtonItem19.Name = "BarButtonItem19"
        '
        'BarButtonItem20
        '
        Me.BarButtonItem20.Caption = "Skupi sve elemente"
        Me.BarButtonItem20.Id = 24
        Me.BarButtonItem20.Name = "BarButtonItem20"
        '
        'BarSubItem1
        '
        Me.BarSubItem1.Caption = "BarSubItem1"
        Me.BarSubItem1.Id = 25
        Me.BarSubItem1.Name = "BarSubItem1"
        '
        'BarSubItem2
        '
        Me.BarSubItem2.Caption = "Dodaj"
        Me.BarSubItem2.Id = 26
        Me.BarSubItem2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnMenuAddLabel), New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnMenuAddText), New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnMenuAddOdabir), New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnMenuAddCheck)})
        Me.BarSubItem2.Name = "BarSubItem2"
        '
        'barBtnMenuAddLabel
        '
        Me.barBtnMenuAddLabel.Caption = "Labela"
        Me.barBtnMenuAddLabel.Id = 27
        Me.barBtnMenuAddLabel.Name = "barBtnMenuAddLabel"
        '
        'barBtnMenuAddText
        '
        Me.barBtnMenuAddText.Caption = "TextBox"
        Me.barBtnMenuAddText.Id = 28
        Me.barBtnMenuAddText.Name = "barBtnMenuAddText"
        '
        'barBtnMenuAddOdabir
        '
        Me.barBtnMenuAddOdabir.Caption = "Odabir"
        Me.barBtnMenuAddOdabir.Id = 29
        Me.barBtnMenuAddOdabir.Name = "barBtnMenuAddOdabir"
        '
        'barBtnMenuAddCheck
        '
        Me.barBtnMenuAddCheck.Caption = "CheckBox"
        Me.barBtnMenuAddCheck.Id = 30
        Me.barBtnMenuAddCheck.Name = "barBtnMenuAddCheck"
        '
        'BarButtonItem25
        '
        Me.BarButtonItem25.Caption = "BarButtonItem25"
        Me.BarButtonItem25.Id = 31
        Me.BarButtonItem25.Name = "BarButtonItem25"
        '
        'barBtnMenuDelete
        '
        Me.barBtnMenuDelete.Caption = "Obriši"
        Me.barBtnMenuDelete.Id = 32
        Me.barBtnMenuDelete.Name = "barBtnMenuDelete"
        '
        'barBtnMenuUpdate
        '
        Me.barBtnMenuUpdate.Caption = "Ažuriraj"
        Me.barBtnMenuUpdate.Id = 33
        Me.barBtnMenuUpdate.Name = "barBtnMenuUpdate"
        '
        'BarButtonItem21
        '
        Me.BarButtonItem21.Caption = "BarButtonItem21"
        Me.BarButtonItem21.Id = 34
        Me.BarButtonItem21.Name = "BarButtonItem21"
        '
        'BarSubItem3
        '
        Me.BarSubItem3.Caption = "Dodaj pod element"
        Me.BarSubItem3.Id = 35
        Me.BarSubItem3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnMenuChildLabel), New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnMenuChildText), New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnMenuChildOdabir), New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnMenuChildCheck), New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnMenuChildGroup)})
        Me.BarSubItem3.Name = "BarSubItem3"
        '
        'barBtnMenuChildLabel
        '
        Me.barBtnMenuChildLabel.Caption = "Labela"
        Me.barBtnMenuChildLabel.Id = 36
        Me.barBtnMenuChildLabel.Name = "barBtnMenuChildLabel"
        '
        'barBtnMenuChildText
        '
        Me.barBtnMenuChildText.Caption = "TextBox"
        Me.barBtnMenuChildText.Id = 37
        Me.barBtnMenuChildText.Name = "barBtnMenuChildText"
        '
        'barBtnMenuChildOdabir
        '
        Me.barBtnMenuChildOdabir.Caption = "Odabir"
        Me.barBtnMenuChildOdabir.Id = 38
        Me.barBtnMenuChildOdabir.Name = "barBtnMenuChildOdabir"
        '
        'barBtnMenuChildCheck
        '
        Me.barBtnMenuChildCheck.Caption = "CheckBox"
        Me.barBtnMenuChildCheck.Id = 39
        Me.barBtnMenuChildCheck.Name = "barBtnMenuChildCheck"
        '
        'barBtnMenuChildGroup
        '
        Me.barBtnMenuChildGroup.Caption = "Group"
        Me.barBtnMenuChildGroup.Id = 40
        Me.barBtnMenuChildGroup.Name = "barBtnMenuChildGroup"
        '
        'barBtnMenuExpand
        '
        Me.barBtnMenuExpand.Caption = "Raširi element"
        Me.barBtnMenuExpand.Id = 41
        Me.barBtnMenuExpand.Name = "barBtnMenuExpand"
        '
        'barBtnMenuCollapse
        '
        Me.barBtnMenuCollapse.Caption = "Skupi element"
        Me.barBtnMenuCollapse.Id = 42
        Me.barBtnMenuCollapse.Name = "barBtnMenuCollapse"
        '
        'barBtnMenuExpandAll
        '
        Me.barBtnMenuExpandAll.Caption = "Raširi sve elemente"
        Me.barBtnMenuExpandAll.Id = 43
        Me.barBtnMenuExpandAll.Name = "barBtnMenuExpandAll"
        '
        'barBtnMenuCollapseAll
        '
        Me.barBtnMenuCollapseAll.Caption = "Skupi sve elemente"
        Me.barBtnMenuCollapseAll.Id = 44
        Me.barBtnMenuCollapseAll.Name = "barBtnMenuCollapseAll"
        '
        'barBtnContextAdd
        '
        Me.barBtnContextAdd.Caption = "Dodaj"
        Me.barBtnContextAdd.Glyph = My.Resources.Resources.tree_diagramm_add_root_16
        Me.barBtnContextAdd.Id = 45
        Me.barBtnContextAdd.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnContextLabel), New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnContextTextBox), New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnContextOdabir), New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnContextCheckBox), New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnContextDate), New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnContextNumeric)})
        Me.barBtnContextAdd.Name = "barBtnContextAdd"
        '
        'barBtnContextLabel
        '
        Me.barBtnContextLabel.Caption = "Label"
        Me.barBtnContextLabel.Glyph = CType(resources.GetObject("barBtnContextLabel.Glyph"), System.Drawing.Image)
        Me.barBtnContextLabel.Id = 53
        Me.barBtnContextLabel.Name = "barBtnContextLabel"
        '
        'barBtnContextTextBox
        '
        Me.barBtnContextTextBox.Caption = "TextBox"
        Me.barBtnContextTextBox.Glyph = My.Resources.Resources.text_box_16
        Me.barBtnContextTextBox.Id = 54
        Me.barBtnContextTextBox.Name = "barBtnContextTextBox"
        '
        'barBtnContextOdabir
        '
        Me.barBtnContextOdabir.Caption = "Odabir"
        Me.barBtnContextOdabir.Glyph = My.Resources.Resources.drop_down_16
        Me.barBtnContextOdabir.Id = 55
        Me.barBtnContextOdabir.Name = "barBtnContextOdabir"
        '
        'barBtnContextCheckBox
        '
        Me.barBtnContextCheckBox.Caption = "CheckBox"
        Me.barBtnContextCheckBox.Glyph = My.Resources.Resources.check_box_16
        Me.barBtnContextCheckBox.Id = 56
        Me.barBtnContextCheckBox.Name = "barBtnContextCheckBox"
        '
        'barBtnContextDate
        '
        Me.barBtnContextDate.Caption = "Date"
        Me.barBtnContextDate.Glyph = My.Resources.Resources.date_picker_16
        Me.barBtnContextDate.Id = 57
        Me.barBtnContextDate.Name = "barBtnContextDate"
        '
        'barBtnContextNumeric
        '
        Me.barBtnContextNumeric.Caption = "Numeric"
        Me.barBtnContextNumeric.Glyph = My.Resources.Resources.numeric_16
        Me.barBtnContextNumeric.Id = 58
        Me.barBtnContextNumeric.Name = "barBtnContextNumeric"
        '
        'barBtnContextDelete
        '
        Me.barBtnContextDelete.Caption = "Obriši"
        Me.barBtnContextDelete.Glyph = My.Resources.Resources.tree_diagramm_remove_16
        Me.barBtnContextDelete.Id = 46
        Me.barBtnContextDelete.Name = "barBtnContextDelete"
        '
        'barBtnContextUpdate
        '
        Me.barBtnContextUpdate.Caption = "Ažuriraj"
        Me.barBtnContextUpdate.Glyph = My.Resources.Resources.tree_diagramm_edit_16
        Me.barBtnContextUpdate.Id = 47
        Me.barBtnContextUpdate.Name = "barBtnContextUpdate"
        '
        'barBtnContextChild
        '
        Me.barBtnContextChild.Caption = "Dodaj pod element"
        Me.barBtnContextChild.Glyph = My.Resources.Resources.tree_diagramm_add_child_16
        Me.barBtnContextChild.Id = 48
        Me.barBtnContextChild.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnContextChildLabel), New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnContextChildTextBox), New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnContextChildOdabir), New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnContextChildCheckBox), New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnContextChildGroup), New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnContextChildDate), New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnContextChildNumeric)})
        Me.barBtnContextChild.Name = "barBtnContextChild"
        '
        'barBtnContextChildLabel
        '
        Me.barBtnContextChildLabel.Caption = "Label"
        Me.barBtnContextChildLabel.Glyph = CType(resources.GetObject("barBtnContextChildLabel.Glyph"), System.Drawing.Image)
        Me.barBtnContextChildLabel.Id = 59
        Me.barBtnContextChildLabel.Name = "barBtnContextChildLabel"
        '
        'barBtnContextChildTextBox
        '
        Me.barBtnContextChildTextBox.Caption = "TextBox"
        Me.barBtnContextChildTextBox.Glyph = My.Resources.Resources.text_box_16
        Me.barBtnContextChildTextBox.Id = 60
        Me.barBtnContextChildTextBox.Name = "barBtnContextChildTextBox"
        '
        'barBtnContextChildOdabir
        '
        Me.barBtnContextChildOdabir.Caption = "Odabir"
        Me.barBtnContextChildOdabir.Glyph = My.Resources.Resources.drop_down_16
        Me.barBtnContextChildOdabir.Id = 61
        Me.barBtnContextChildOdabir.Name = "barBtnContextChildOdabir"
        '
        'barBtnContextChildCheckBox
        '
        Me.barBtnContextChildCheckBox.Caption = "CheckBox"
        Me.barBtnContextChildCheckBox.Glyph = My.Resources.Resources.check_box_16
        Me.barBtnContextChildCheckBox.Id = 62
        Me.barBtnContextChildCheckBox.Name = "barBtnContextChildCheckBox"
        '
        'barBtnContextChildGroup
        '
        Me.barBtnContextChildGroup.Caption = "Group"
        Me.barBtnContextChildGroup.Glyph = My.Resources.Resources.group_box_16
        Me.barBtnContextChildGroup.Id = 63
        Me.barBtnContextChildGroup.Name = "barBtnContextChildGroup"
        '
        'barBtnContextChildDate
        '
        Me.barBtnContextChildDate.Caption = "Date"
        Me.barBtnContextChildDate.Glyph = My.Resources.Resources.date_picker_16
        Me.barBtnContextChildDate.Id = 64
        Me.barBtnContextChildDate.Name = "barBtnContextChildDate"
        '
        'barBtnContextChildNumeric
        '
        Me.barBtnContextChildNumeric.Caption = "Numeric"
        Me.barBtnContextChildNumeric.Glyph = My.Resources.Resources.numeric_161
        Me.barBtnContextChildNumeric.Id = 65
        Me.barBtnContextChildNumeric.Name = "barBtnContextChildNumeric"
        '
        'barBtnContextExpand
        '
        Me.barBtnContextExpand.Caption = "Raširi element"
        Me.barBtnContextExpand.Glyph = My.Resources.Resources.add_16
        Me.barBtnContextExpand.Id = 49
        Me.barBtnContextExpand.Name = "barBtnContextExpand"
        '
        'barBtnContextCollapse
        '
        Me.barBtnContextCollapse.Caption = "Skupi element"
        Me.barBtnContextCollapse.Glyph = My.Resources.Resources.remove_16
        Me.barBtnContextCollapse.Id = 50
        Me.barBtnContextCollapse.Name = "barBtnContextCollapse"
        '
        'barBtnContextExpandAll
        '
        Me.barBtnContextExpandAll.Caption = "Raširi sve elemente"
        Me.barBtnContextExpandAll.Glyph = My.Resources.Resources.add_multi_16
        Me.barBtnContextExpandAll.Id = 51
        Me.barBtnContextExpandAll.Name = "barBtnContextExpandAll"
        '
        'barBtnContextCollapseAll
        '
        Me.barBtnContextCollapseAll.Caption = "Skupi sve elemente"
        Me.barBtnContextCollapseAll.Glyph = My.Resources.Resources.remove_multi_16
        Me.barBtnContextCollapseAll.Id = 52
        Me.barBtnContextCollapseAll.Name = "barBtnContextCollapseAll"
        '
        'barBtnPlus
        '
        Me.barBtnPlus.Caption = "+"
        Me.barBtnPlus.Id = 66
        Me.barBtnPlus.Name = "barBtnPlus"
        '
        'contextMenuNewProc
        '
        Me.contextMenuNewProc.Caption = "Nova procedura"
        Me.contextMenuNewProc.Glyph = My.Resources.Resources.folder_into_add_16
        Me.contextMenuNewProc.Id = 67
        Me.contextMenuNewProc.Name = "contextMenuNewProc"
        '
        'contextMenuUpdateProc
        '
        Me.contextMenuUpdateProc.Caption = "Ažuriraj proceduru"
        Me.contextMenuUpdateProc.Glyph = My.Resources.Resources.folder_into_edit_16
        Me.contextMenuUpdateProc.Id = 68
        Me.contextMenuUpdateProc.Name = "contextMenuUpdateProc"
        '
        'contextMenuProcPrint
        '
        Me.contextMenuProcPrint.Caption = "Ispis"
        Me.contextMenuProcPrint.Glyph = My.Resources.Resources.printer_16
        Me.contextMenuProcPrint.Id = 69
        Me.contextMenuProcPrint.Name = "contextMenuProcPrint"
        '
        'BarButtonItem9
        '
        Me.BarButtonItem9.Caption = "BarButtonItem9"
        Me.BarButtonItem9.Id = 80
        Me.BarButtonItem9.Name = "BarButtonItem9"
        '
        'contextMenuProcImport
        '
        Me.contextMenuProcImport.Caption = "Import"
        Me.contextMenuProcImport.Glyph = My.Resources.Resources.import_16
        Me.contextMenuProcImport.Id = 92
        Me.contextMenuProcImport.Name = "contextMenuProcImport"
        '
        'ElreVexCheckEdit2
        '
        Me.ElreVexCheckEdit2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ElreVexCheckEdit2.Location = New System.Drawing.Point(16, 33)
        Me.ElreVexCheckEdit2.Name = "ElreVexCheckEdit2"
        Me.ElreVexCheckEdit2.Properties.Caption = "Omogućen e-mail"
        Me.ElreVexCheckEdit2.Size = New System.Drawing.Size(552, 19)
        Me.ElreVexCheckEdit2.TabIndex = 21
        Me.TM.SettmBindableProperty(Me.ElreVexCheckEdit2, "Checked")
        Me.TM.SettmColumnName(Me.ElreVexCheckEdit2, "media_mail_enabled")
        Me.TM.SettmDataFormatString(Me.ElreVexCheckEdit2, "")
        Me.TM.SettmDataFormatting(Me.ElreVexCheckEdit2, ObdaBex.Database.TransactionManager.DataFormatting.None)
        Me.TM.SettmDefaultValue(Me.ElreVexCheckEdit2, "")
        Me.TM.SettmGroupBy(Me.ElreVexCheckEdit2, "")
        Me.TM.SettmHaving(Me.ElreVexCheckEdit2, "")
        Me.TM.SettmNullValue(Me.ElreVexCheckEdit2, "")
        Me.TM.SettmSelectExpression(Me.ElreVexCheckEdit2, "")
        Me.TM.SettmUseInInsert(Me.ElreVexCheckEdit2, True)
        Me.TM.SettmUseInSelect(Me.ElreVexCheckEdit2, True)
        Me.TM.SettmUseInUpdate(Me.ElreVexCheckEdit2, True)
        '
        'ElreVexCheckEdit3
        '
        Me.ElreVexCheckEdit3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ElreVexCheckEdit3.Location = New System.Drawing.Point(16, 58)
        Me.ElreVexCheckEdit3.Name = "ElreVexCheckEdit3"
        Me.ElreVexCheckEdit3.Properties.Caption = "Omogućen SMS"
        Me.ElreVexCheckEdit3.Size = New System.Drawing.Size(552, 19)
        Me.ElreVexCheckEdit3.TabIndex = 22
        Me.TM.SettmBindableProperty(Me.ElreVexCheckEdit3, "Checked")
        Me.TM.SettmColumnName(Me.ElreVexCheckEdit3, "media_sms_enabled")
        Me.TM.SettmDataFormatString(Me.ElreVexCheckEdit3, "")
        Me.TM.SettmDataFormatting(Me.ElreVexCheckEdit3, ObdaBex.Database.TransactionManager.DataFormatting.None)
        Me.TM.SettmDefaultValue(Me.ElreVexCheckEdit3, "")
        Me.TM.SettmGroupBy(Me.ElreVexCheckEdit3, "")
        Me.TM.SettmHaving(Me.ElreVexCheckEdit3, "")
        Me.TM.SettmNullValue(Me.ElreVexCheckEdit3, "")
        Me.TM.SettmSelectExpression(Me.ElreVexCheckEdit3, "")
        Me.TM.SettmUseInInsert(Me.ElreVexCheckEdit3, True)
        Me.TM.SettmUseInSelect(Me.ElreVexCheckEdit3, True)
        Me.TM.SettmUseInUpdate(Me.ElreVexCheckEdit3, True)
        '
        'ElreVexCheckEdit11
        '
        Me.ElreVexCheckEdit11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ElreVexCheckEdit11.Location = New System.Drawing.Point(16, 83)
        Me.ElreVexCheckEdit11.Name = "ElreVexCheckEdit11"
        Me.ElreVexCheckEdit11.Properties.Caption = "Omogućen telefonski poziv"
        Me.ElreVexCheckEdit11.Size = New System.Drawing.Size(552, 19)
        Me.ElreVexCheckEdit11.TabIndex = 23
        Me.TM.SettmBindableProperty(Me.ElreVexCheckEdit11, "Checked")
        Me.TM.SettmColumnName(Me.ElreVexCheckEdit11, "media_phone_enabled")
        Me.TM.SettmDataFormatString(Me.ElreVexCheckEdit11, "")
        Me.TM.SettmDataFormatting(Me.ElreVexCheckEdit11, ObdaBex.Database.TransactionManager.DataFormatting.None)
        Me.TM.SettmDefaultValue(Me.ElreVexCheckEdit11, "")
        Me.TM.SettmGroupBy(Me.ElreVexCheckEdit11, "")
        Me.TM.SettmHaving(Me.ElreVexCheckEdit11, "")
        Me.TM.SettmNullValue(Me.ElreVexCheckEdit11, "")
        Me.TM.SettmSelectExpression(Me.ElreVexCheckEdit11, "")
        Me.TM.SettmUseInInsert(Me.ElreVexCheckEdit11, True)
        Me.TM.SettmUseInSelect(Me.ElreVexCheckEdit11, True)
        Me.TM.SettmUseInUpdate(Me.ElreVexCheckEdit11, True)
        '
        'ElreVexSpaceLabel7
        '
        Me.ElreVexSpaceLabel7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel7.FillEmptySpace = True
        Me.ElreVexSpaceLabel7.Location = New System.Drawing.Point(15, 114)
        Me.ElreVexSpaceLabel7.Name = "ElreVexSpaceLabel7"
        Me.ElreVexSpaceLabel7.Size = New System.Drawing.Size(193, 13)
    End Sub

End Class
