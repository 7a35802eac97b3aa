Imports ObdaBex.Database
Imports ObdaBex.Workspace
Imports ObdaBex.Functions
Imports ObdaBex.Utilities
Imports DevExpress.Utils
Imports DevExpress.XtraEditors

Partial Public Class frmPerson
    Inherits ElreVexEditForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPerson))
        Dim SuperToolTip32 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem32 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem32 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip33 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem33 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem33 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip34 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem34 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem34 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.barBtnDocPos3.Id = 6
        Me.barBtnDocPos3.Name = "barBtnDocPos3"
        Me.barBtnDocPos4.Caption = "Obrađen"
        Me.barBtnDocPos4.Id = 7
        Me.barBtnDocPos4.Name = "barBtnDocPos4"
        Me.menu_finance_debt_delete.Caption = "Obriši glavnicu"
        Me.menu_finance_debt_delete.Id = 13
        Me.menu_finance_debt_delete.ImageOptions.Image = My.Resources.Resources.document_delete_24
        Me.menu_finance_debt_delete.Name = "menu_finance_debt_delete"
        Me.menu_finance_debt_delete.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        Me.menu_finance_payment_add.Caption = "Dodaj"
        Me.menu_finance_payment_add.Id = 14
        Me.menu_finance_payment_add.ImageOptions.Image = My.Resources.Resources.document_add_24
        Me.menu_finance_payment_add.Name = "menu_finance_payment_add"
        Me.menu_finance_payment_add.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        Me.menu_finance_payment_edit.Caption = "Izmjeni"
        Me.menu_finance_payment_edit.Id = 15
        Me.menu_finance_payment_edit.ImageOptions.Image = My.Resources.Resources.document_edit_24
        Me.menu_finance_payment_edit.Name = "menu_finance_payment_edit"
        Me.menu_finance_payment_edit.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        Me.menu_finance_payment_delete.Caption = "Obriši"
        Me.menu_finance_payment_delete.Id = 16
        Me.menu_finance_payment_delete.ImageOptions.Image = My.Resources.Resources.document_delete_24
        Me.menu_finance_payment_delete.Name = "menu_finance_payment_delete"
        Me.menu_finance_payment_delete.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        Me.menu_status_new.Caption = "Novi status"
        Me.menu_status_new.Id = 21
        Me.menu_status_new.ImageOptions.Image = My.Resources.Resources.document_add_24
        Me.menu_status_new.Name = "menu_status_new"
        Me.menu_status_new.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        Me.menu_status_edit.Caption = "Izmjeni"
        Me.menu_status_edit.Id = 22
        Me.menu_status_edit.ImageOptions.Image = My.Resources.Resources.document_edit_24
        Me.menu_status_edit.Name = "menu_status_edit"
        Me.menu_status_edit.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        Me.menu_status_delete.Caption = "Obriši"
        Me.menu_status_delete.Id = 23
        Me.menu_status_delete.ImageOptions.Image = My.Resources.Resources.document_delete_24
        Me.menu_status_delete.Name = "menu_status_delete"
        Me.menu_status_delete.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        Me.menu_substatus_new.Caption = "Novi status"
        Me.menu_substatus_new.Id = 24
        Me.menu_substatus_new.ImageOptions.Image = My.Resources.Resources.document_add_24
        Me.menu_substatus_new.Name = "menu_substatus_new"
        Me.menu_substatus_new.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        Me.menu_substatus_edit.Caption = "Izmjeni"
        Me.menu_substatus_edit.Id = 25
        Me.menu_substatus_edit.ImageOptions.Image = My.Resources.Resources.document_edit_24
        Me.menu_substatus_edit.Name = "menu_substatus_edit"
        Me.menu_substatus_edit.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        Me.menu_substatus_delete.Caption = "Obriši"
        Me.menu_substatus_delete.Id = 26
        Me.menu_substatus_delete.ImageOptions.Image = My.Resources.Resources.document_delete_24
        Me.menu_substatus_delete.Name = "menu_substatus_delete"
        Me.menu_substatus_delete.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        Me.menu_action_new.Caption = "Dodaj radnju"
        Me.menu_action_new.Id = 36
        Me.menu_action_new.ImageOptions.Image = My.Resources.Resources.document_add_16
        Me.menu_action_new.Name = "menu_action_new"
        Me.menu_action_new.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        Me.menu_action_edit.Caption = "Izmjeni"
        Me.menu_action_edit.Id = 37
        Me.menu_action_edit.ImageOptions.Image = My.Resources.Resources.document_edit_16
        Me.menu_action_edit.Name = "menu_action_edit"
        Me.menu_action_edit.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        Me.menu_action_delete.Caption = "Obriši"
        Me.menu_action_delete.Id = 38
        Me.menu_action_delete.ImageOptions.Image = My.Resources.Resources.document_delete_16
        Me.menu_action_delete.Name = "menu_action_delete"
        Me.menu_action_delete.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        Me.menu_action_refresh.Caption = "Osvježi"
        Me.menu_action_refresh.Id = 39
        Me.menu_action_refresh.ImageOptions.Image = My.Resources.Resources.refresh_16
        Me.menu_action_refresh.Name = "menu_action_refresh"
        Me.menu_action_refresh.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        Me.menu_action_print.Caption = "Ispis"
        Me.menu_action_print.Id = 40
        Me.menu_action_print.ImageOptions.Image = My.Resources.Resources.printer_16
        Me.menu_action_print.Name = "menu_action_print"
        Me.menu_action_print.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        Me.menu_communication_new.Caption = "Dodaj poruku"
        Me.menu_communication_new.Id = 54
        Me.menu_communication_new.ImageOptions.Image = My.Resources.Resources.add_16
        Me.menu_communication_new.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.menu_communication_email_new), New DevExpress.XtraBars.LinkPersistInfo(Me.menu_communication_sms_new), New DevExpress.XtraBars.LinkPersistInfo(Me.menu_communication_voice_new)})
        Me.menu_communication_new.Name = "menu_communication_new"
        Me.menu_communication_new.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        Me.menu_communication_email_new.Caption = "E-mail"
        Me.menu_communication_email_new.Id = 55
        Me.menu_communication_email_new.ImageOptions.Image = My.Resources.Resources.ios_mail_16
        Me.menu_communication_email_new.Name = "menu_communication_email_new"
        Me.menu_communication_email_new.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        Me.menu_communication_sms_new.Caption = "SMS"
        Me.menu_communication_sms_new.Id = 56
        Me.menu_communication_sms_new.ImageOptions.Image = My.Resources.Resources.ios_sms_16
        Me.menu_communication_sms_new.Name = "menu_communication_sms_new"
        Me.menu_communication_sms_new.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        Me.menu_communication_voice_new.Caption = "Glasovna poruka"
        Me.menu_communication_voice_new.Id = 57
        Me.menu_communication_voice_new.ImageOptions.Image = My.Resources.Resources.ios_voice_16
        Me.menu_communication_voice_new.Name = "menu_communication_voice_new"
        Me.menu_communication_voice_new.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        Me.BarToolbarsListItem1.Caption = "BarToolbarsListItem1"
        Me.BarToolbarsListItem1.Id = 59
        Me.BarToolbarsListItem1.Name = "BarToolbarsListItem1"
        Me.menu_communication_resend.Caption = "Pošalji ponovo"
        Me.menu_communication_resend.Id = 60
        Me.menu_communication_resend.Name = "menu_communication_resend"
        Me.menu_communication_refresh.Caption = "Osvježi"
        Me.menu_communication_refresh.Id = 61
        Me.menu_communication_refresh.ImageOptions.Image = My.Resources.Resources.refresh_16
        Me.menu_communication_refresh.Name = "menu_communication_refresh"
        Me.menu_communication_refresh.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        Me.ElreVexSpaceLabel12.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel12.FillEmptySpace = True
        Me.ElreVexSpaceLabel12.Location = New System.Drawing.Point(-1, 30)
        Me.ElreVexSpaceLabel12.Name = "ElreVexSpaceLabel12"
        Me.ElreVexSpaceLabel12.Size = New System.Drawing.Size(122, 13)
        Me.ElreVexSpaceLabel12.TabIndex = 0
        Me.ElreVexSpaceLabel12.Text = "Vjenčani status"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel12, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel12, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel12, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel12, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel12, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel12, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel12, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel12, "")
        Me.ElreVexSpaceLabel16.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel16.FillEmptySpace = True
        Me.ElreVexSpaceLabel16.Location = New System.Drawing.Point(-1, 108)
        Me.ElreVexSpaceLabel16.Name = "ElreVexSpaceLabel16"
        Me.ElreVexSpaceLabel16.Size = New System.Drawing.Size(122, 13)
        Me.ElreVexSpaceLabel16.TabIndex = 0
        Me.ElreVexSpaceLabel16.Text = "Status obrazovanja"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel16, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel16, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel16, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel16, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel16, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel16, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel16, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel16, "")
        Me.ChooserControl9.CentryAddNewAllowed = False
        Me.ChooserControl9.CentryAutoFetchDataOnPopup = True
        Me.ChooserControl9.CentryDataObjectType = mdlEnumerators.DataObjectType.ChildrenStatus
        Me.ChooserControl9.CentryEnabledEntry = True
        Me.ChooserControl9.CentryEnabledFinder = True
        Me.ChooserControl9.CentryReadOnly = False
        Me.ChooserControl9.CentryReadOnlyShowLabel = False
        Me.ChooserControl9.CentryRemoveAllowed = True
        Me.ChooserControl9.CentryShowOnlyButton = False
        Me.ChooserControl9.CentryWhere = ""
        Me.ChooserControl9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ChooserControl9.ID = Nothing
        Me.ChooserControl9.IDArray = CType(resources.GetObject("ChooserControl9.IDArray"), System.Collections.Generic.List(Of Long))
        Me.ChooserControl9.Location = New System.Drawing.Point(235, 53)
        Me.ChooserControl9.MultiSelect = False
        Me.ChooserControl9.Name = "ChooserControl9"
        Me.ChooserControl9.Size = New System.Drawing.Size(175, 20)
        Me.ChooserControl9.TabIndex = 53
        Me.TM.SettmBindableProperty(Me.ChooserControl9, "ID")
        Me.TM.SettmColumnName(Me.ChooserControl9, "children_status_id")
        Me.TM.SettmDataFormatString(Me.ChooserControl9, "")
        Me.TM.SettmDataFormatting(Me.ChooserControl9, TransactionManager.DataFormatting.None)
        Me.TM.SettmDefaultValue(Me.ChooserControl9, "")
        Me.TM.SettmGroupBy(Me.ChooserControl9, "")
        Me.TM.SettmHaving(Me.ChooserControl9, "")
        Me.TM.SettmNullValue(Me.ChooserControl9, "")
        Me.TM.SettmSelectExpression(Me.ChooserControl9, "")
        Me.TM.SettmUseInInsert(Me.ChooserControl9, True)
        Me.TM.SettmUseInSelect(Me.ChooserControl9, True)
        Me.TM.SettmUseInUpdate(Me.ChooserControl9, True)
        Me.ElreVexCalcEdit1.EnterMoveNextControl = True
        Me.ElreVexCalcEdit1.Location = New System.Drawing.Point(129, 53)
        Me.ElreVexCalcEdit1.MenuManager = Me.BarManager1
        Me.ElreVexCalcEdit1.Name = "ElreVexCalcEdit1"
        Me.ElreVexCalcEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ElreVexCalcEdit1.Properties.Appearance.Options.UseFont = True
        Me.ElreVexCalcEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-5, DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.ElreVexCalcEdit1.Properties.DisplayFormat.FormatString = "d0"
        Me.ElreVexCalcEdit1.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ElreVexCalcEdit1.Properties.EditFormat.FormatString = "d0"
        Me.ElreVexCalcEdit1.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ElreVexCalcEdit1.Properties.Mask.EditMask = "d0"
        Me.ElreVexCalcEdit1.Properties.Precision = 0
        Me.ElreVexCalcEdit1.Size = New System.Drawing.Size(100, 20)
        Me.ElreVexCalcEdit1.TabIndex = 52
        Me.TM.SettmBindableProperty(Me.ElreVexCalcEdit1, "EditValue")
        Me.TM.SettmColumnName(Me.ElreVexCalcEdit1, "children")
        Me.TM.SettmDataFormatString(Me.ElreVexCalcEdit1, "")
        Me.TM.SettmDataFormatting(Me.ElreVexCalcEdit1, TransactionManager.DataFormatting.None)
        Me.TM.SettmDefaultValue(Me.ElreVexCalcEdit1, "")
        Me.TM.SettmGroupBy(Me.ElreVexCalcEdit1, "")
        Me.TM.SettmHaving(Me.ElreVexCalcEdit1, "")
        Me.TM.SettmNullValue(Me.ElreVexCalcEdit1, "")
        Me.TM.SettmSelectExpression(Me.ElreVexCalcEdit1, "")
        Me.TM.SettmUseInInsert(Me.ElreVexCalcEdit1, True)
        Me.TM.SettmUseInSelect(Me.ElreVexCalcEdit1, True)
        Me.TM.SettmUseInUpdate(Me.ElreVexCalcEdit1, True)
        Me.ElreVexSpaceLabel13.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel13.FillEmptySpace = True
        Me.ElreVexSpaceLabel13.Location = New System.Drawing.Point(-1, 3)
        Me.ElreVexSpaceLabel13.Name = "ElreVexSpaceLabel13"
        Me.ElreVexSpaceLabel13.Size = New System.Drawing.Size(122, 13)
        Me.ElreVexSpaceLabel13.TabIndex = 0
        Me.ElreVexSpaceLabel13.Text = "Datum rođenja"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel13, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel13, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel13, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel13, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel13, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel13, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel13, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel13, "")
        Me.ChooserControl2.CentryAddNewAllowed = False
        Me.ChooserControl2.CentryAutoFetchDataOnPopup = True
        Me.ChooserControl2.CentryDataObjectType = mdlEnumerators.DataObjectType.EducationalStatus
        Me.ChooserControl2.CentryEnabledEntry = True
        Me.ChooserControl2.CentryEnabledFinder = True
        Me.ChooserControl2.CentryReadOnly = False
        Me.ChooserControl2.CentryReadOnlyShowLabel = False
        Me.ChooserControl2.CentryRemoveAllowed = True
        Me.ChooserControl2.CentryShowOnlyButton = False
        Me.ChooserControl2.CentryWhere = ""
        Me.ChooserControl2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ChooserControl2.ID = Nothing
        Me.ChooserControl2.IDArray = CType(resources.GetObject("ChooserControl2.IDArray"), System.Collections.Generic.List(Of Long))
        Me.ChooserControl2.Location = New System.Drawing.Point(129, 105)
        Me.ChooserControl2.MultiSelect = False
        Me.ChooserControl2.Name = "ChooserControl2"
        Me.ChooserControl2.Size = New System.Drawing.Size(281, 20)
        Me.ChooserControl2.TabIndex = 55
        Me.TM.SettmBindableProperty(Me.ChooserControl2, "ID")
        Me.TM.SettmColumnName(Me.ChooserControl2, "educational_status_id")
        Me.TM.SettmDataFormatString(Me.ChooserControl2, "")
        Me.TM.SettmDataFormatting(Me.ChooserControl2, TransactionManager.DataFormatting.None)
        Me.TM.SettmDefaultValue(Me.ChooserControl2, "")
        Me.TM.SettmGroupBy(Me.ChooserControl2, "")
        Me.TM.SettmHaving(Me.ChooserControl2, "")
        Me.TM.SettmNullValue(Me.ChooserControl2, "")
        Me.TM.SettmSelectExpression(Me.ChooserControl2, "")
        Me.TM.SettmUseInInsert(Me.ChooserControl2, True)
        Me.TM.SettmUseInSelect(Me.ChooserControl2, True)
        Me.TM.SettmUseInUpdate(Me.ChooserControl2, True)
        Me.MaritalStatus.CentryAddNewAllowed = False
        Me.MaritalStatus.CentryAutoFetchDataOnPopup = True
        Me.MaritalStatus.CentryDataObjectType = mdlEnumerators.DataObjectType.MaritalStatus
        Me.MaritalStatus.CentryEnabledEntry = True
        Me.MaritalStatus.CentryEnabledFinder = True
        Me.MaritalStatus.CentryReadOnly = False
        Me.MaritalStatus.CentryReadOnlyShowLabel = False
        Me.MaritalStatus.CentryRemoveAllowed = True
        Me.MaritalStatus.CentryShowOnlyButton = False
        Me.MaritalStatus.CentryWhere = ""
        Me.MaritalStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MaritalStatus.ID = Nothing
        Me.MaritalStatus.IDArray = CType(resources.GetObject("MaritalStatus.IDArray"), System.Collections.Generic.List(Of Long))
        Me.MaritalStatus.Location = New System.Drawing.Point(129, 27)
        Me.MaritalStatus.MultiSelect = False
        Me.MaritalStatus.Name = "MaritalStatus"
        Me.MaritalStatus.Size = New System.Drawing.Size(281, 20)
        Me.MaritalStatus.TabIndex = 51
        Me.TM.SettmBindableProperty(Me.MaritalStatus, "Id")
        Me.TM.SettmColumnName(Me.MaritalStatus, "marital_status_id")
        Me.TM.SettmDataFormatString(Me.MaritalStatus, "")
        Me.TM.SettmDataFormatting(Me.MaritalStatus, TransactionManager.DataFormatting.None)
        Me.TM.SettmDefaultValue(Me.MaritalStatus, "")
        Me.TM.SettmGroupBy(Me.MaritalStatus, "")
        Me.TM.SettmHaving(Me.MaritalStatus, "")
        Me.TM.SettmNullValue(Me.MaritalStatus, "")
        Me.TM.SettmSelectExpression(Me.MaritalStatus, "")
        Me.TM.SettmUseInInsert(Me.MaritalStatus, True)
        Me.TM.SettmUseInSelect(Me.MaritalStatus, True)
        Me.TM.SettmUseInUpdate(Me.MaritalStatus, True)
        Me.ElreVexSpaceLabel15.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel15.FillEmptySpace = True
        Me.ElreVexSpaceLabel15.Location = New System.Drawing.Point(-1, 82)
        Me.ElreVexSpaceLabel15.Name = "ElreVexSpaceLabel15"
        Me.ElreVexSpaceLabel15.Size = New System.Drawing.Size(122, 13)
        Me.ElreVexSpaceLabel15.TabIndex = 0
        Me.ElreVexSpaceLabel15.Text = "Status zaposlenja"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel15, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel15, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel15, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel15, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel15, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel15, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel15, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel15, "")
        Me.ElreVexSpaceLabel14.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel14.FillEmptySpace = True
        Me.ElreVexSpaceLabel14.Location = New System.Drawing.Point(-1, 55)
        Me.ElreVexSpaceLabel14.Name = "ElreVexSpaceLabel14"
        Me.ElreVexSpaceLabel14.Size = New System.Drawing.Size(122, 13)
        Me.ElreVexSpaceLabel14.TabIndex = 0
        Me.ElreVexSpaceLabel14.Text = "Broj djece"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel14, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel14, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel14, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel14, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel14, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel14, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel14, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel14, "")
        Me.ChooserControl1.CentryAddNewAllowed = False
        Me.ChooserControl1.CentryAutoFetchDataOnPopup = True
        Me.ChooserControl1.CentryDataObjectType = mdlEnumerators.DataObjectType.EmploymentStatus
        Me.ChooserControl1.CentryEnabledEntry = True
        Me.ChooserControl1.CentryEnabledFinder = True
        Me.ChooserControl1.CentryReadOnly = False
        Me.ChooserControl1.CentryReadOnlyShowLabel = False
        Me.ChooserControl1.CentryRemoveAllowed = True
        Me.ChooserControl1.CentryShowOnlyButton = False
        Me.ChooserControl1.CentryWhere = ""
        Me.ChooserControl1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ChooserControl1.ID = Nothing
        Me.ChooserControl1.IDArray = CType(resources.GetObject("ChooserControl1.IDArray"), System.Collections.Generic.List(Of Long))
        Me.ChooserControl1.Location = New System.Drawing.Point(129, 79)
        Me.ChooserControl1.MultiSelect = False
        Me.ChooserControl1.Name = "ChooserControl1"
        Me.ChooserControl1.Size = New System.Drawing.Size(281, 20)
        Me.ChooserControl1.TabIndex = 54
        Me.TM.SettmBindableProperty(Me.ChooserControl1, "ID")
        Me.TM.SettmColumnName(Me.ChooserControl1, "employment_status_id")
        Me.TM.SettmDataFormatString(Me.ChooserControl1, "")
        Me.TM.SettmDataFormatting(Me.ChooserControl1, TransactionManager.DataFormatting.None)
        Me.TM.SettmDefaultValue(Me.ChooserControl1, "")
        Me.TM.SettmGroupBy(Me.ChooserControl1, "")
        Me.TM.SettmHaving(Me.ChooserControl1, "")
        Me.TM.SettmNullValue(Me.ChooserControl1, "")
        Me.TM.SettmSelectExpression(Me.ChooserControl1, "")
        Me.TM.SettmUseInInsert(Me.ChooserControl1, True)
        Me.TM.SettmUseInSelect(Me.ChooserControl1, True)
        Me.TM.SettmUseInUpdate(Me.ChooserControl1, True)
        Me.PanelAdditionalDataCompany.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelAdditionalDataCompany.Controls.Add(Me.ElreVexSpaceLabel27)
        Me.PanelAdditionalDataCompany.Controls.Add(Me.ChooserControl6)
        Me.PanelAdditionalDataCompany.Controls.Add(Me.ElreVexSpaceLabel23)
        Me.PanelAdditionalDataCompany.Controls.Add(Me.pb_info_leadership_add)
        Me.PanelAdditionalDataCompany.Controls.Add(Me.InfoLeadership)
        Me.PanelAdditionalDataCompany.Location = New System.Drawing.Point(14, 152)
        Me.PanelAdditionalDataCompany.Name = "PanelAdditionalDataCompany"
        Me.PanelAdditionalDataCompany.Size = New System.Drawing.Size(431, 54)
        Me.PanelAdditionalDataCompany.TabIndex = 15
        Me.TM.SettmBindableProperty(Me.PanelAdditionalDataCompany, "")
        Me.TM.SettmColumnName(Me.PanelAdditionalDataCompany, "")
        Me.TM.SettmDataFormatString(Me.PanelAdditionalDataCompany, "")
        Me.TM.SettmDefaultValue(Me.PanelAdditionalDataCompany, "")
        Me.TM.SettmGroupBy(Me.PanelAdditionalDataCompany, "")
        Me.TM.SettmHaving(Me.PanelAdditionalDataCompany, "")
        Me.TM.SettmNullValue(Me.PanelAdditionalDataCompany, "")
        Me.TM.SettmSelectExpression(Me.PanelAdditionalDataCompany, "")
        Me.PanelAdditionalDataCompany.Visible = False
        Me.ElreVexSpaceLabel27.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel27.FillEmptySpace = True
        Me.ElreVexSpaceLabel27.Location = New System.Drawing.Point(0, 3)
        Me.ElreVexSpaceLabel27.Name = "ElreVexSpaceLabel27"
        Me.ElreVexSpaceLabel27.Size = New System.Drawing.Size(122, 13)
        Me.ElreVexSpaceLabel27.TabIndex = 0
        Me.ElreVexSpaceLabel27.Text = "Status firme"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel27, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel27, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel27, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel27, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel27, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel27, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel27, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel27, "")
        Me.ChooserControl6.CentryAddNewAllowed = False
        Me.ChooserControl6.CentryAutoFetchDataOnPopup = True
        Me.ChooserControl6.CentryDataObjectType = mdlEnumerators.DataObjectType.CompanyStatus
        Me.ChooserControl6.CentryEnabledEntry = True
        Me.ChooserControl6.CentryEnabledFinder = True
        Me.ChooserControl6.CentryReadOnly = False
        Me.ChooserControl6.CentryReadOnlyShowLabel = False
        Me.ChooserControl6.CentryRemoveAllowed = True
        Me.ChooserControl6.CentryShowOnlyButton = False
        Me.ChooserControl6.CentryWhere = ""
        Me.ChooserControl6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ChooserControl6.ID = Nothing
        Me.ChooserControl6.IDArray = CType(resources.GetObject("ChooserControl6.IDArray"), System.Collections.Generic.List(Of Long))
        Me.ChooserControl6.Location = New System.Drawing.Point(130, 0)
        Me.ChooserControl6.MultiSelect = False
        Me.ChooserControl6.Name = "ChooserControl6"
        Me.ChooserControl6.Size = New System.Drawing.Size(280, 20)
        Me.ChooserControl6.TabIndex = 70
        Me.TM.SettmBindableProperty(Me.ChooserControl6, "ID")
        Me.TM.SettmColumnName(Me.ChooserControl6, "company_status_id")
        Me.TM.SettmDataFormatString(Me.ChooserControl6, "")
        Me.TM.SettmDefaultValue(Me.ChooserControl6, "")
        Me.TM.SettmGroupBy(Me.ChooserControl6, "")
        Me.TM.SettmHaving(Me.ChooserControl6, "")
        Me.TM.SettmNullValue(Me.ChooserControl6, "")
        Me.TM.SettmSelectExpression(Me.ChooserControl6, "")
        Me.TM.SettmUseInInsert(Me.ChooserControl6, True)
        Me.TM.SettmUseInSelect(Me.ChooserControl6, True)
        Me.TM.SettmUseInUpdate(Me.ChooserControl6, True)
        Me.ElreVexSpaceLabel23.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel23.FillEmptySpace = True
        Me.ElreVexSpaceLabel23.Location = New System.Drawing.Point(0, 29)
        Me.ElreVexSpaceLabel23.Name = "ElreVexSpaceLabel23"
        Me.ElreVexSpaceLabel23.Size = New System.Drawing.Size(122, 13)
        Me.ElreVexSpaceLabel23.TabIndex = 0
        Me.ElreVexSpaceLabel23.Text = "Vlasnik / direktor"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel23, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel23, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel23, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel23, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel23, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel23, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel23, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel23, "")
        Me.pb_info_leadership_add.AllowFocus = False
        Me.pb_info_leadership_add.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_info_leadership_add.ImageOptions.Image = My.Resources.Resources.add_16
        Me.pb_info_leadership_add.Location = New System.Drawing.Point(385, 24)
        Me.pb_info_leadership_add.Name = "pb_info_leadership_add"
        Me.pb_info_leadership_add.Size = New System.Drawing.Size(25, 23)
        ToolTipTitleItem32.Text = "Novi vlasnik/direktor"
        ToolTipItem32.LeftIndent = 6
        ToolTipItem32.Text = "Klikom na ovu opciju dodajete novog vlasnika ili direktora."
        SuperToolTip32.Items.Add(ToolTipTitleItem32)
        SuperToolTip32.Items.Add(ToolTipItem32)
        Me.pb_info_leadership_add.SuperTip = SuperToolTip32
        Me.pb_info_leadership_add.TabIndex = 14
        Me.TM.SettmBindableProperty(Me.pb_info_leadership_add, "")
        Me.TM.SettmColumnName(Me.pb_info_leadership_add, "")
        Me.TM.SettmDataFormatString(Me.pb_info_leadership_add, "")
        Me.TM.SettmDefaultValue(Me.pb_info_leadership_add, "")
        Me.TM.SettmGroupBy(Me.pb_info_leadership_add, "")
        Me.TM.SettmHaving(Me.pb_info_leadership_add, "")
        Me.TM.SettmNullValue(Me.pb_info_leadership_add, "")
        Me.TM.SettmSelectExpression(Me.pb_info_leadership_add, "")
        Me.InfoLeadership.EnterMoveNextControl = True
        Me.InfoLeadership.Location = New System.Drawing.Point(130, 26)
        Me.InfoLeadership.Name = "InfoLeadership"
        Me.InfoLeadership.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.InfoLeadership.Properties.Appearance.Options.UseFont = True
        Me.InfoLeadership.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-5, DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.InfoLeadership.Properties.CloseOnLostFocus = False
        Me.InfoLeadership.Properties.PopupControl = Me.PopUpLeadership
        Me.InfoLeadership.Properties.ShowPopupCloseButton = False
        Me.InfoLeadership.Size = New System.Drawing.Size(249, 20)
        Me.InfoLeadership.TabIndex = 71
        Me.TM.SettmBindableProperty(Me.InfoLeadership, "")
        Me.TM.SettmColumnName(Me.InfoLeadership, "")
        Me.TM.SettmDataFormatString(Me.InfoLeadership, "")
        Me.TM.SettmDefaultValue(Me.InfoLeadership, "")
        Me.TM.SettmGroupBy(Me.InfoLeadership, "")
        Me.TM.SettmHaving(Me.InfoLeadership, "")
        Me.TM.SettmNullValue(Me.InfoLeadership, "")
        Me.TM.SettmSelectExpression(Me.InfoLeadership, "")
        Me.PageCompanyAsset.Controls.Add(Me.PanelAssetPerson)
        Me.PageCompanyAsset.Controls.Add(Me.PanelAssetCompany)
        Me.PageCompanyAsset.Name = "PageCompanyAsset"
        Me.PageCompanyAsset.PageVisible = False
        Me.PageCompanyAsset.Size = New System.Drawing.Size(732, 287)
        Me.PageCompanyAsset.Text = "Imovinski podaci"
        Me.TM.SettmBindableProperty(Me.PageCompanyAsset, "")
        Me.TM.SettmColumnName(Me.PageCompanyAsset, "")
        Me.TM.SettmDataFormatString(Me.PageCompanyAsset, "")
        Me.TM.SettmDefaultValue(Me.PageCompanyAsset, "")
        Me.TM.SettmGroupBy(Me.PageCompanyAsset, "")
        Me.TM.SettmHaving(Me.PageCompanyAsset, "")
        Me.TM.SettmNullValue(Me.PageCompanyAsset, "")
        Me.TM.SettmSelectExpression(Me.PageCompanyAsset, "")
        Me.PanelAssetPerson.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelAssetPerson.Controls.Add(Me.ElreVexSpaceLabel34)
        Me.PanelAssetPerson.Controls.Add(Me.InfoMovableProperty)
        Me.PanelAssetPerson.Controls.Add(Me.InfoEmployer)
        Me.PanelAssetPerson.Controls.Add(Me.ElreVexSpaceLabel35)
        Me.PanelAssetPerson.Controls.Add(Me.ElreVexSpaceLabel37)
        Me.PanelAssetPerson.Controls.Add(Me.pb_info_RealEstate_add)
        Me.PanelAssetPerson.Controls.Add(Me.pb_info_employer_add)
        Me.PanelAssetPerson.Controls.Add(Me.InfoRealEstate)
        Me.PanelAssetPerson.Controls.Add(Me.InfoAdEarnings)
        Me.PanelAssetPerson.Controls.Add(Me.pb_info_AdEarnings_add)
        Me.PanelAssetPerson.Controls.Add(Me.pb_info_MovableProperty_add)
        Me.PanelAssetPerson.Controls.Add(Me.ElreVexSpaceLabel36)
        Me.PanelAssetPerson.Location = New System.Drawing.Point(3, 22)
        Me.PanelAssetPerson.Name = "PanelAssetPerson"
        Me.PanelAssetPerson.Size = New System.Drawing.Size(431, 111)
        Me.PanelAssetPerson.TabIndex = 15
        Me.TM.SettmBindableProperty(Me.PanelAssetPerson, "")
        Me.TM.SettmColumnName(Me.PanelAssetPerson, "")
        Me.TM.SettmDataFormatString(Me.PanelAssetPerson, "")
        Me.TM.SettmDefaultValue(Me.PanelAssetPerson, "")
        Me.TM.SettmGroupBy(Me.PanelAssetPerson, "")
        Me.TM.SettmHaving(Me.PanelAssetPerson, "")
        Me.TM.SettmNullValue(Me.PanelAssetPerson, "")
        Me.TM.SettmSelectExpression(Me.PanelAssetPerson, "")
        Me.PanelAssetPerson.Visible = False
        Me.ElreVexSpaceLabel34.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel34.FillEmptySpace = True
        Me.ElreVexSpaceLabel34.Location = New System.Drawing.Point(0, 5)
        Me.ElreVexSpaceLabel34.Name = "ElreVexSpaceLabel34"
        Me.ElreVexSpaceLabel34.Size = New System.Drawing.Size(122, 13)
        Me.ElreVexSpaceLabel34.TabIndex = 0
        Me.ElreVexSpaceLabel34.Text = "Poslodavac"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel34, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel34, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel34, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel34, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel34, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel34, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel34, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel34, "")
        Me.InfoMovableProperty.EnterMoveNextControl = True
        Me.InfoMovableProperty.Location = New System.Drawing.Point(128, 81)
        Me.InfoMovableProperty.Name = "InfoMovableProperty"
        Me.InfoMovableProperty.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.InfoMovableProperty.Properties.Appearance.Options.UseFont = True
        Me.InfoMovableProperty.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-5, DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.InfoMovableProperty.Properties.CloseOnLostFocus = False
        Me.InfoMovableProperty.Properties.PopupControl = Me.PopUpMovableProperty
        Me.InfoMovableProperty.Properties.ShowPopupCloseButton = False
        Me.InfoMovableProperty.Size = New System.Drawing.Size(251, 20)
        Me.InfoMovableProperty.TabIndex = 59
        Me.TM.SettmBindableProperty(Me.InfoMovableProperty, "")
        Me.TM.SettmColumnName(Me.InfoMovableProperty, "")
        Me.TM.SettmDataFormatString(Me.InfoMovableProperty, "")
        Me.TM.SettmDefaultValue(Me.InfoMovableProperty, "")
        Me.TM.SettmGroupBy(Me.InfoMovableProperty, "")
        Me.TM.SettmHaving(Me.InfoMovableProperty, "")
        Me.TM.SettmNullValue(Me.InfoMovableProperty, "")
        Me.TM.SettmSelectExpression(Me.InfoMovableProperty, "")
        Me.InfoEmployer.EnterMoveNextControl = True
        Me.InfoEmployer.Location = New System.Drawing.Point(128, 2)
        Me.InfoEmployer.MenuManager = Me.BarManager1
        Me.InfoEmployer.Name = "InfoEmployer"
        Me.InfoEmployer.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.InfoEmployer.Properties.Appearance.Options.UseFont = True
        Me.InfoEmployer.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-5, DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.InfoEmployer.Properties.CloseOnLostFocus = False
        Me.InfoEmployer.Properties.PopupControl = Me.PopUpEmployer
        Me.InfoEmployer.Properties.ShowPopupCloseButton = False
        Me.InfoEmployer.Size = New System.Drawing.Size(251, 20)
        Me.InfoEmployer.TabIndex = 56
        Me.TM.SettmBindableProperty(Me.InfoEmployer, "")
        Me.TM.SettmColumnName(Me.InfoEmployer, "")
        Me.TM.SettmDataFormatString(Me.InfoEmployer, "")
        Me.TM.SettmDefaultValue(Me.InfoEmployer, "")
        Me.TM.SettmGroupBy(Me.InfoEmployer, "")
        Me.TM.SettmHaving(Me.InfoEmployer, "")
        Me.TM.SettmNullValue(Me.InfoEmployer, "")
        Me.TM.SettmSelectExpression(Me.InfoEmployer, "")
        Me.ElreVexSpaceLabel35.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel35.FillEmptySpace = True
        Me.ElreVexSpaceLabel35.Location = New System.Drawing.Point(0, 33)
        Me.ElreVexSpaceLabel35.Name = "ElreVexSpaceLabel35"
        Me.ElreVexSpaceLabel35.Size = New System.Drawing.Size(122, 13)
        Me.ElreVexSpaceLabel35.TabIndex = 0
        Me.ElreVexSpaceLabel35.Text = "Dodatna primanja"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel35, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel35, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel35, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel35, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel35, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel35, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel35, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel35, "")
        Me.ElreVexSpaceLabel37.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel37.FillEmptySpace = True
        Me.ElreVexSpaceLabel37.Location = New System.Drawing.Point(0, 85)
        Me.ElreVexSpaceLabel37.Name = "ElreVexSpaceLabel37"
        Me.ElreVexSpaceLabel37.Size = New System.Drawing.Size(122, 13)
        Me.ElreVexSpaceLabel37.TabIndex = 0
        Me.ElreVexSpaceLabel37.Text = "Vozila"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel37, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel37, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel37, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel37, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel37, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel37, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel37, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel37, "")
        Me.pb_info_RealEstate_add.AllowFocus = False
        Me.pb_info_RealEstate_add.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_info_RealEstate_add.ImageOptions.Image = My.Resources.Resources.add_16
        Me.pb_info_RealEstate_add.Location = New System.Drawing.Point(385, 54)
        Me.pb_info_RealEstate_add.Name = "pb_info_RealEstate_add"
        Me.pb_info_RealEstate_add.Size = New System.Drawing.Size(25, 23)
        ToolTipTitleItem33.Text = "Nova nekretnina"
        ToolTipItem33.LeftIndent = 6
        ToolTipItem33.Text = "Klikom na ovu opciju dodajete novu nekretninu."
        SuperToolTip33.Items.Add(ToolTipTitleItem33)
        SuperToolTip33.Items.Add(ToolTipItem33)
        Me.pb_info_RealEstate_add.SuperTip = SuperToolTip33
        Me.pb_info_RealEstate_add.TabIndex = 14
        Me.TM.SettmBindableProperty(Me.pb_info_RealEstate_add, "")
        Me.TM.SettmColumnName(Me.pb_info_RealEstate_add, "")
        Me.TM.SettmDataFormatString(Me.pb_info_RealEstate_add, "")
        Me.TM.SettmDefaultValue(Me.pb_info_RealEstate_add, "")
        Me.TM.SettmGroupBy(Me.pb_info_RealEstate_add, "")
        Me.TM.SettmHaving(Me.pb_info_RealEstate_add, "")
        Me.TM.SettmNullValue(Me.pb_info_RealEstate_add, "")
        Me.TM.SettmSelectExpression(Me.pb_info_RealEstate_add, "")
        Me.pb_info_employer_add.AllowFocus = False
        Me.pb_info_employer_add.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_info_employer_add.ImageOptions.Image = My.Resources.Resources.add_16
        Me.pb_info_employer_add.Location = New System.Drawing.Point(385, 1)
        Me.pb_info_employer_add.Name = "pb_info_employer_add"
        Me.pb_info_employer_add.Size = New System.Drawing.Size(25, 23)
        ToolTipTitleItem34.Text = "Dodaj poslodavca"
        ToolTipItem34.LeftIndent = 6
        ToolTipItem34.Text = "Klikom na ovu opciju dodajete novog poslodavca."
        SuperToolTip34.Items.Add(ToolTipTitleItem34)
        SuperToolTip34.Items.Add(ToolTipItem34)
        Me.pb_info_employer_add.SuperTip = SuperToolTip34
        Me.pb_info_employer_add.TabIndex = 14
        Me.TM.SettmBindableProperty(Me.pb_info_employer_add, "")
        Me.TM.SettmColumnName(Me.pb_info_employer_add, "")
        Me.TM.SettmDataFormatString(Me.pb_info_employer_add, "")
        Me.TM.SettmDefaultValue(Me.pb_info_employer_add, "")
        Me.TM.SettmGroupBy(Me.pb_info_employer_add, "")
        Me.TM.SettmHaving(Me.pb_info_employer_add, "")
        Me.TM.SettmNullValue(Me.pb_info_employer_add, "")
        Me.TM.SettmSelectExpression(Me.pb_info_employer_add, "")
        Me.InfoRealEstate.EnterMoveNextControl = True
        Me.InfoRealEstate.Location = New System.Drawing.Point(128, 56)
        Me.InfoRealEstate.Name = "InfoRealEstate"
        Me.InfoRealEstate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.InfoRealEstate.Properties.Appearance.Options.UseFont = True
        Me.InfoRealEstate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-5, DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.InfoRealEstate.Properties.CloseOnLostFocus = False
        Me.InfoRealEstate.Properties.PopupControl = Me.PopUpRealEstate
        Me.InfoRealEstate.Properties.ShowPopupCloseButton = False
        Me.InfoRealEstate.Size = New System.Drawing.Size(251, 20)
        Me.InfoRealEstate.TabIndex = 58
        Me.TM.SettmBindableProperty(Me.InfoRealEstate, "")
        Me.TM.SettmColumnName(Me.InfoRealEstate, "")
        Me.TM.SettmDataFormatString(Me.InfoRealEstate, "")
        Me.TM.SettmDefaultValue(Me.InfoRealEstate, "")
        Me.TM.SettmGroupBy(Me.InfoRealEstate, "")
        Me.TM.SettmHaving(Me.InfoRealEstate, "")
        Me.TM.SettmNullValue(Me.InfoRealEstate, "")
        Me.TM.SettmSelectExpression(Me.InfoRealEstate, "")
        Me.InfoAdEarnings.EnterMoveNextControl = True
        Me.InfoAdEarnings.Location = New System.Drawing.Point(128, 30)
        Me.InfoAdEarnings.Name = "InfoAdEarnings"
        Me.InfoAdEarnings.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.InfoAdEarnings.Properties.Appearance.Options.UseFont = True
        Me.InfoAdEarnings.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-5, DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.InfoAdEarnings.Properties.CloseOnLostFocus = False
        Me.InfoAdEarnings.Properties.PopupControl = Me.PopUpAdEarnings
        Me.InfoAdEarnings.Properties.ShowPopupCloseButton = False
        Me.InfoAdEarnings.Size = New System.Drawing.Size(251, 20)
        Me.InfoAdEarnings.TabIndex = 57
        Me.TM.SettmBindableProperty(Me.InfoAdEarnings, "")
        Me.TM.SettmColumnName(Me.InfoAdEarnings, "")
        Me.TM.SettmDataFormatString(Me.InfoAdEarnings, "")
    End Sub
End Class
