Partial Class PersonControl
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        TM.SettmDataFormatString(ElreVexSpaceLabel13, "")
        TM.SettmDefaultValue(ElreVexSpaceLabel13, "")
        TM.SettmGroupBy(ElreVexSpaceLabel13, "")
        TM.SettmHaving(ElreVexSpaceLabel13, "")
        TM.SettmNullValue(ElreVexSpaceLabel13, "")
        TM.SettmSelectExpression(ElreVexSpaceLabel13, "")
        Me.ElreVexSpaceLabel16.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel16.FillEmptySpace = True
        Me.ElreVexSpaceLabel16.Location = New System.Drawing.Point(2, 108)
        Me.ElreVexSpaceLabel16.Name = "ElreVexSpaceLabel16"
        Me.ElreVexSpaceLabel16.Size = New System.Drawing.Size(122, 13)
        Me.ElreVexSpaceLabel16.TabIndex = 0
        Me.ElreVexSpaceLabel16.Text = "Status obrazovanja"
        TM.SettmBindableProperty(ElreVexSpaceLabel16, "")
        TM.SettmColumnName(ElreVexSpaceLabel16, "")
        TM.SettmDataFormatString(ElreVexSpaceLabel16, "")
        TM.SettmDefaultValue(ElreVexSpaceLabel16, "")
        TM.SettmGroupBy(ElreVexSpaceLabel16, "")
        TM.SettmHaving(ElreVexSpaceLabel16, "")
        TM.SettmNullValue(ElreVexSpaceLabel16, "")
        TM.SettmSelectExpression(ElreVexSpaceLabel16, "")
        Me.ElreVexCalcEdit1.EnterMoveNextControl = True
        Me.ElreVexCalcEdit1.Location = New System.Drawing.Point(132, 53)
        Me.ElreVexCalcEdit1.MenuManager = Me.BM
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
        TM.SettmBindableProperty(ElreVexCalcEdit1, "EditValue")
        TM.SettmColumnName(ElreVexCalcEdit1, "children")
        TM.SettmDataFormatString(ElreVexCalcEdit1, "")
        TM.SettmDataFormatting(ElreVexCalcEdit1, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        TM.SettmDefaultValue(ElreVexCalcEdit1, "")
        TM.SettmGroupBy(ElreVexCalcEdit1, "")
        TM.SettmHaving(ElreVexCalcEdit1, "")
        TM.SettmNullValue(ElreVexCalcEdit1, "")
        TM.SettmSelectExpression(ElreVexCalcEdit1, "")
        TM.SettmUseInInsert(ElreVexCalcEdit1, True)
        TM.SettmUseInSelect(ElreVexCalcEdit1, True)
        TM.SettmUseInUpdate(ElreVexCalcEdit1, True)
        '
        'BM
        '
        Me.BM.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar7, Me.Bar10, Me.Bar11, Me.Bar12, Me.Bar14, Me.Bar15, Me.Bar16, Me.Bar17})
        Me.BM.DockControls.Add(Me.barDockControlTop)
        Me.BM.DockControls.Add(Me.barDockControlBottom)
        Me.BM.DockControls.Add(Me.barDockControlLeft)
        Me.BM.DockControls.Add(Me.barDockControlRight)
        Me.BM.DockControls.Add(Me.StandaloneBarDockControl5)
        Me.BM.DockControls.Add(Me.StandaloneBarDockControl8)
        Me.BM.DockControls.Add(Me.StandaloneBarDockControl9)
        Me.BM.DockControls.Add(Me.StandaloneBarDockControl10)
        Me.BM.DockControls.Add(Me.StandaloneBarDockControl13)
        Me.BM.DockControls.Add(Me.StandaloneBarDockControl14)
        Me.BM.DockControls.Add(Me.StandaloneBarDockControl15)
        Me.BM.DockControls.Add(Me.LeadershipStandaloneBarControl)
        Me.BM.Form = Me
        Me.BM.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.barBtnAddStatus, Me.barBtnStatusDelete, Me.barBtnActionAdd, Me.barBtnActionDelete, Me.barBtnDocPos1, Me.barBtnDocPos2, Me.barBtnDocPos3, Me.barBtnDocPos4, Me.menu_finance_debt_delete, Me.menu_finance_payment_add, Me.menu_finance_payment_edit, Me.menu_finance_payment_delete, Me.menu_employer_new, Me.menu_employer_edit, Me.menu_employer_delete, Me.menu_status_new, Me.menu_status_edit, Me.menu_status_delete, Me.menu_substatus_new, Me.menu_substatus_edit, Me.menu_substatus_delete, Me.menu_AdEarnings_new, Me.menu_AdEarnings_edit, Me.menu_AdEarnings_delete, Me.menu_RealEstate_new, Me.menu_RealEstate_edit, Me.menu_RealEstate_delete, Me.menu_MovableProperty_new, Me.menu_MovableProperty_edit, Me.menu_MovableProperty_delete, Me.menu_action_new, Me.menu_action_edit, Me.menu_action_delete, Me.menu_action_refresh, Me.menu_action_print, Me.menu_Leadership_new, Me.menu_Leadership_edit, Me.menu_Leadership_delete, Me.menu_Assets_new, Me.menu_Assets_edit, Me.menu_Assets_delete, Me.menu_Account_new, Me.menu_Account_edit, Me.menu_Account_delete, Me.menu_Data_new, Me.menu_Data_edit, Me.menu_Data_delete, Me.menu_communication_new, Me.menu_communication_email_new, Me.menu_communication_sms_new, Me.menu_communication_voice_new, Me.BarToolbarsListItem1, Me.menu_communication_resend, Me.menu_communication_refresh})
        Me.BM.MaxItemId = 65
        '
        'Bar7
        '
        Me.Bar7.BarName = "BarEmployer"
        Me.Bar7.DockCol = 0
        Me.Bar7.DockRow = 0
        Me.Bar7.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.Bar7.FloatLocation = New System.Drawing.Point(782, 350)
        Me.Bar7.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.menu_employer_new), New DevExpress.XtraBars.LinkPersistInfo(Me.menu_employer_edit), New DevExpress.XtraBars.LinkPersistInfo(Me.menu_employer_delete)})
        Me.Bar7.OptionsBar.AllowQuickCustomization = False
        Me.Bar7.OptionsBar.DisableClose = True
        Me.Bar7.OptionsBar.DisableCustomization = True
        Me.Bar7.OptionsBar.DrawDragBorder = False
        Me.Bar7.OptionsBar.UseWholeRow = True
        Me.Bar7.StandaloneBarDockControl = Me.StandaloneBarDockControl5
        Me.Bar7.Text = "BarEmployer"
        '
        'menu_employer_new
        '
        Me.menu_employer_new.Caption = "Dodaj poslodavca"
        Me.menu_employer_new.Glyph = My.Resources.Resources.document_add_16
        Me.menu_employer_new.Id = 18
        Me.menu_employer_new.Name = "menu_employer_new"
        Me.menu_employer_new.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_employer_edit
        '
        Me.menu_employer_edit.Caption = "Izmjeni"
        Me.menu_employer_edit.Glyph = My.Resources.Resources.document_edit_16
        Me.menu_employer_edit.Id = 19
        Me.menu_employer_edit.Name = "menu_employer_edit"
        Me.menu_employer_edit.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_employer_delete
        '
        Me.menu_employer_delete.Caption = "Obriši"
        Me.menu_employer_delete.Glyph = My.Resources.Resources.document_delete_16
        Me.menu_employer_delete.Id = 20
        Me.menu_employer_delete.Name = "menu_employer_delete"
        Me.menu_employer_delete.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'Bar10
        '
        Me.Bar10.BarName = "BarAditionalEarnings"
        Me.Bar10.DockCol = 0
        Me.Bar10.DockRow = 0
        Me.Bar10.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.Bar10.FloatLocation = New System.Drawing.Point(316, 460)
        Me.Bar10.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.menu_AdEarnings_new), New DevExpress.XtraBars.LinkPersistInfo(Me.menu_AdEarnings_edit), New DevExpress.XtraBars.LinkPersistInfo(Me.menu_AdEarnings_delete)})
        Me.Bar10.OptionsBar.AllowQuickCustomization = False
        Me.Bar10.OptionsBar.DisableClose = True
        Me.Bar10.OptionsBar.DisableCustomization = True
        Me.Bar10.OptionsBar.DrawBorder = False
        Me.Bar10.OptionsBar.UseWholeRow = True
        Me.Bar10.StandaloneBarDockControl = Me.StandaloneBarDockControl8
        Me.Bar10.Text = "BarAditionalEarnings"
        '
        'menu_AdEarnings_new
        '
        Me.menu_AdEarnings_new.Caption = "Novo primanje"
        Me.menu_AdEarnings_new.Glyph = My.Resources.Resources.document_add_16
        Me.menu_AdEarnings_new.Id = 27
        Me.menu_AdEarnings_new.Name = "menu_AdEarnings_new"
        Me.menu_AdEarnings_new.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_AdEarnings_edit
        '
        Me.menu_AdEarnings_edit.Caption = "Izmjeni"
        Me.menu_AdEarnings_edit.Glyph = My.Resources.Resources.document_edit_16
        Me.menu_AdEarnings_edit.Id = 28
        Me.menu_AdEarnings_edit.Name = "menu_AdEarnings_edit"
        Me.menu_AdEarnings_edit.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_AdEarnings_delete
        '
        Me.menu_AdEarnings_delete.Caption = "Obriši"
        Me.menu_AdEarnings_delete.Glyph = My.Resources.Resources.document_delete_16
        Me.menu_AdEarnings_delete.Id = 29
        Me.menu_AdEarnings_delete.Name = "menu_AdEarnings_delete"
        Me.menu_AdEarnings_delete.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'Bar11
        '
        Me.Bar11.BarName = "BarRealEstate"
        Me.Bar11.DockCol = 0
        Me.Bar11.DockRow = 0
        Me.Bar11.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.Bar11.FloatLocation = New System.Drawing.Point(352, 459)
        Me.Bar11.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.menu_RealEstate_new), New DevExpress.XtraBars.LinkPersistInfo(Me.menu_RealEstate_edit), New DevExpress.XtraBars.LinkPersistInfo(Me.menu_RealEstate_delete)})
        Me.Bar11.OptionsBar.AllowQuickCustomization = False
        Me.Bar11.OptionsBar.DisableClose = True
        Me.Bar11.OptionsBar.DisableCustomization = True
        Me.Bar11.OptionsBar.DrawDragBorder = False
        Me.Bar11.OptionsBar.UseWholeRow = True
        Me.Bar11.StandaloneBarDockControl = Me.StandaloneBarDockControl9
        Me.Bar11.Text = "BarRealEstate"
        '
        'menu_RealEstate_new
        '
        Me.menu_RealEstate_new.Caption = "Dodaj nekretninu"
        Me.menu_RealEstate_new.Glyph = My.Resources.Resources.document_add_16
        Me.menu_RealEstate_new.Id = 30
        Me.menu_RealEstate_new.Name = "menu_RealEstate_new"
        Me.menu_RealEstate_new.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_RealEstate_edit
        '
        Me.menu_RealEstate_edit.Caption = "Izmjeni"
        Me.menu_RealEstate_edit.Glyph = My.Resources.Resources.document_edit_16
        Me.menu_RealEstate_edit.Id = 31
        Me.menu_RealEstate_edit.Name = "menu_RealEstate_edit"
        Me.menu_RealEstate_edit.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_RealEstate_delete
        '
        Me.menu_RealEstate_delete.Caption = "Obriši"
        Me.menu_RealEstate_delete.Glyph = My.Resources.Resources.document_delete_16
        Me.menu_RealEstate_delete.Id = 32
        Me.menu_RealEstate_delete.Name = "menu_RealEstate_delete"
        Me.menu_RealEstate_delete.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'Bar12
        '
        Me.Bar12.BarName = "BarMovableProperty"
        Me.Bar12.DockCol = 0
        Me.Bar12.DockRow = 0
        Me.Bar12.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.Bar12.FloatLocation = New System.Drawing.Point(286, 493)
        Me.Bar12.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.menu_MovableProperty_new), New DevExpress.XtraBars.LinkPersistInfo(Me.menu_MovableProperty_edit), New DevExpress.XtraBars.LinkPersistInfo(Me.menu_MovableProperty_delete)})
        Me.Bar12.OptionsBar.AllowQuickCustomization = False
        Me.Bar12.OptionsBar.DisableClose = True
        Me.Bar12.OptionsBar.DisableCustomization = True
        Me.Bar12.OptionsBar.DrawDragBorder = False
        Me.Bar12.OptionsBar.UseWholeRow = True
        Me.Bar12.StandaloneBarDockControl = Me.StandaloneBarDockControl10
        Me.Bar12.Text = "BarMovableProperty"
        '
        'menu_MovableProperty_new
        '
        Me.menu_MovableProperty_new.Caption = "Novo vozilo"
        Me.menu_MovableProperty_new.Glyph = My.Resources.Resources.document_add_16
        Me.menu_MovableProperty_new.Id = 33
        Me.menu_MovableProperty_new.Name = "menu_MovableProperty_new"
        Me.menu_MovableProperty_new.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_MovableProperty_edit
        '
        Me.menu_MovableProperty_edit.Caption = "Izmjeni"
        Me.menu_MovableProperty_edit.Glyph = My.Resources.Resources.document_edit_16
        Me.menu_MovableProperty_edit.Id = 34
        Me.menu_MovableProperty_edit.Name = "menu_MovableProperty_edit"
        Me.menu_MovableProperty_edit.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_MovableProperty_delete
        '
        Me.menu_MovableProperty_delete.Caption = "Obriši"
        Me.menu_MovableProperty_delete.Glyph = My.Resources.Resources.document_delete_16
        Me.menu_MovableProperty_delete.Id = 35
        Me.menu_MovableProperty_delete.Name = "menu_MovableProperty_delete"
        Me.menu_MovableProperty_delete.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'Bar14
        '
        Me.Bar14.BarName = "BarLeadership"
        Me.Bar14.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Standalone
        Me.Bar14.DockCol = 0
        Me.Bar14.DockRow = 0
        Me.Bar14.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.Bar14.FloatLocation = New System.Drawing.Point(264, 462)
        Me.Bar14.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.menu_Leadership_new), New DevExpress.XtraBars.LinkPersistInfo(Me.menu_Leadership_edit), New DevExpress.XtraBars.LinkPersistInfo(Me.menu_Leadership_delete)})
        Me.Bar14.OptionsBar.AllowQuickCustomization = False
        Me.Bar14.OptionsBar.DisableClose = True
        Me.Bar14.OptionsBar.DisableCustomization = True
        Me.Bar14.OptionsBar.DrawDragBorder = False
        Me.Bar14.OptionsBar.RotateWhenVertical = False
        Me.Bar14.OptionsBar.UseWholeRow = True
        Me.Bar14.StandaloneBarDockControl = Me.LeadershipStandaloneBarControl
        Me.Bar14.Text = "BarLeadership"
        '
        'menu_Leadership_new
        '
        Me.menu_Leadership_new.Caption = "Dodaj vodstvo"
        Me.menu_Leadership_new.Glyph = My.Resources.Resources.document_add_16
        Me.menu_Leadership_new.Id = 41
        Me.menu_Leadership_new.Name = "menu_Leadership_new"
        Me.menu_Leadership_new.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_Leadership_edit
        '
        Me.menu_Leadership_edit.Caption = "Izmjeni"
        Me.menu_Leadership_edit.Glyph = My.Resources.Resources.document_edit_16
        Me.menu_Leadership_edit.Id = 42
        Me.menu_Leadership_edit.Name = "menu_Leadership_edit"
        Me.menu_Leadership_edit.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_Leadership_delete
        '
        Me.menu_Leadership_delete.Caption = "Obriši"
        Me.menu_Leadership_delete.Glyph = My.Resources.Resources.document_delete_16
        Me.menu_Leadership_delete.Id = 43
        Me.menu_Leadership_delete.Name = "menu_Leadership_delete"
        Me.menu_Leadership_delete.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'Bar15
        '
        Me.Bar15.BarName = "BarAssets"
        Me.Bar15.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Standalone
        Me.Bar15.DockCol = 0
        Me.Bar15.DockRow = 0
        Me.Bar15.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.Bar15.FloatLocation = New System.Drawing.Point(270, 459)
        Me.Bar15.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.menu_Assets_new), New DevExpress.XtraBars.LinkPersistInfo(Me.menu_Assets_edit), New DevExpress.XtraBars.LinkPersistInfo(Me.menu_Assets_delete)})
        Me.Bar15.OptionsBar.DisableClose = True
        Me.Bar15.OptionsBar.DisableCustomization = True
        Me.Bar15.OptionsBar.DrawDragBorder = False
        Me.Bar15.OptionsBar.UseWholeRow = True
        Me.Bar15.StandaloneBarDockControl = Me.StandaloneBarDockControl13
        Me.Bar15.Text = "BarAssets"
        '
        'menu_Assets_new
        '
        Me.menu_Assets_new.Caption = "Dodaj imovinu"
        Me.menu_Assets_new.Glyph = My.Resources.Resources.document_add_16
        Me.menu_Assets_new.Id = 44
        Me.menu_Assets_new.Name = "menu_Assets_new"
        Me.menu_Assets_new.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_Assets_edit
        '
        Me.menu_Assets_edit.Caption = "Izmjeni"
        Me.menu_Assets_edit.Glyph = My.Resources.Resources.document_edit_16
        Me.menu_Assets_edit.Id = 45
        Me.menu_Assets_edit.Name = "menu_Assets_edit"
        Me.menu_Assets_edit.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_Assets_delete
        '
        Me.menu_Assets_delete.Caption = "Obriši"
        Me.menu_Assets_delete.Glyph = My.Resources.Resources.document_delete_16
        Me.menu_Assets_delete.Id = 46
        Me.menu_Assets_delete.Name = "menu_Assets_delete"
        Me.menu_Assets_delete.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'Bar16
        '
        Me.Bar16.BarName = "BarAccount"
        Me.Bar16.DockCol = 0
        Me.Bar16.DockRow = 0
        Me.Bar16.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.Bar16.FloatLocation = New System.Drawing.Point(262, 453)
        Me.Bar16.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.menu_Account_new), New DevExpress.XtraBars.LinkPersistInfo(Me.menu_Account_edit), New DevExpress.XtraBars.LinkPersistInfo(Me.menu_Account_delete)})
        Me.Bar16.OptionsBar.AllowQuickCustomization = False
        Me.Bar16.OptionsBar.DisableClose = True
        Me.Bar16.OptionsBar.DisableCustomization = True
        Me.Bar16.OptionsBar.DrawDragBorder = False
        Me.Bar16.OptionsBar.UseWholeRow = True
        Me.Bar16.StandaloneBarDockControl = Me.StandaloneBarDockControl14
        Me.Bar16.Text = "BarAccount"
        '
        'menu_Account_new
        '
        Me.menu_Account_new.Caption = "Dodaj račun"
        Me.menu_Account_new.Glyph = My.Resources.Resources.document_add_16
        Me.menu_Account_new.Id = 47
        Me.menu_Account_new.Name = "menu_Account_new"
        Me.menu_Account_new.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_Account_edit
        '
        Me.menu_Account_edit.Caption = "Izmjeni"
        Me.menu_Account_edit.Glyph = My.Resources.Resources.document_edit_16
        Me.menu_Account_edit.Id = 48
        Me.menu_Account_edit.Name = "menu_Account_edit"
        Me.menu_Account_edit.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_Account_delete
        '
        Me.menu_Account_delete.Caption = "Obriši"
        Me.menu_Account_delete.Glyph = My.Resources.Resources.document_delete_16
        Me.menu_Account_delete.Id = 49
        Me.menu_Account_delete.Name = "menu_Account_delete"
        Me.menu_Account_delete.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'Bar17
        '
        Me.Bar17.BarName = "BarData"
        Me.Bar17.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Standalone
        Me.Bar17.DockCol = 0
        Me.Bar17.DockRow = 0
        Me.Bar17.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.Bar17.FloatLocation = New System.Drawing.Point(244, 491)
        Me.Bar17.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.menu_Data_new), New DevExpress.XtraBars.LinkPersistInfo(Me.menu_Data_edit), New DevExpress.XtraBars.LinkPersistInfo(Me.menu_Data_delete)})
        Me.Bar17.OptionsBar.AllowQuickCustomization = False
        Me.Bar17.OptionsBar.DisableClose = True
        Me.Bar17.OptionsBar.DisableCustomization = True
        Me.Bar17.OptionsBar.DrawDragBorder = False
        Me.Bar17.OptionsBar.UseWholeRow = True
        Me.Bar17.StandaloneBarDockControl = Me.StandaloneBarDockControl15
        Me.Bar17.Text = "BarData"
        '
        'menu_Data_new
        '
        Me.menu_Data_new.Caption = "Novi podatak"
        Me.menu_Data_new.Glyph = My.Resources.Resources.document_add_16
        Me.menu_Data_new.Id = 50
        Me.menu_Data_new.Name = "menu_Data_new"
        Me.menu_Data_new.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_Data_edit
        '
        Me.menu_Data_edit.Caption = "Izmjeni"
        Me.menu_Data_edit.Glyph = My.Resources.Resources.document_edit_16
        Me.menu_Data_edit.Id = 51
        Me.menu_Data_edit.Name = "menu_Data_edit"
        Me.menu_Data_edit.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_Data_delete
        '
        Me.menu_Data_delete.Caption = "Obriši"
        Me.menu_Data_delete.Glyph = My.Resources.Resources.document_delete_16
        Me.menu_Data_delete.Id = 52
        Me.menu_Data_delete.Name = "menu_Data_delete"
        Me.menu_Data_delete.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(1305, 0)
        TM.SettmBindableProperty(Me.barDockControlTop, "")
        TM.SettmColumnName(Me.barDockControlTop, "")
        TM.SettmDataFormatString(Me.barDockControlTop, "")
        TM.SettmDefaultValue(Me.barDockControlTop, "")
        TM.SettmGroupBy(Me.barDockControlTop, "")
        TM.SettmHaving(Me.barDockControlTop, "")
        TM.SettmNullValue(Me.barDockControlTop, "")
        TM.SettmSelectExpression(Me.barDockControlTop, "")
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 740)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1305, 0)
        TM.SettmBindableProperty(Me.barDockControlBottom, "")
        TM.SettmColumnName(Me.barDockControlBottom, "")
        TM.SettmDataFormatString(Me.barDockControlBottom, "")
        TM.SettmDefaultValue(Me.barDockControlBottom, "")
        TM.SettmGroupBy(Me.barDockControlBottom, "")
        TM.SettmHaving(Me.barDockControlBottom, "")
        TM.SettmNullValue(Me.barDockControlBottom, "")
        TM.SettmSelectExpression(Me.barDockControlBottom, "")
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 740)
        TM.SettmBindableProperty(Me.barDockControlLeft, "")
        TM.SettmColumnName(Me.barDockControlLeft, "")
        TM.SettmDataFormatString(Me.barDockControlLeft, "")
        TM.SettmDefaultValue(Me.barDockControlLeft, "")
        TM.SettmGroupBy(Me.barDockControlLeft, "")
        TM.SettmHaving(Me.barDockControlLeft, "")
        TM.SettmNullValue(Me.barDockControlLeft, "")
        TM.SettmSelectExpression(Me.barDockControlLeft, "")
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1305, 0)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 740)
        TM.SettmBindableProperty(Me.barDockControlRight, "")
        TM.SettmColumnName(Me.barDockControlRight, "")
        TM.SettmDataFormatString(Me.barDockControlRight, "")
        TM.SettmDefaultValue(Me.barDockControlRight, "")
        TM.SettmGroupBy(Me.barDockControlRight, "")
        TM.SettmHaving(Me.barDockControlRight, "")
        TM.SettmNullValue(Me.barDockControlRight, "")
        TM.SettmSelectExpression(Me.barDockControlRight, "")
        '
        'barBtnAddStatus
        '
        Me.barBtnAddStatus.ActAsDropDown = True
        Me.barBtnAddStatus.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.barBtnAddStatus.Caption = "Dodaj status"
        Me.barBtnAddStatus.Glyph = My.Resources.Resources.star_yellow_add_16
        Me.barBtnAddStatus.Id = 0
        Me.barBtnAddStatus.Name = "barBtnAddStatus"
        '
        'barBtnStatusDelete
        '
        Me.barBtnStatusDelete.Caption = "Obriši status"
        Me.barBtnStatusDelete.Glyph = My.Resources.Resources.star_yellow_delete_16
        Me.barBtnStatusDelete.Id = 1
        Me.barBtnStatusDelete.Name = "barBtnStatusDelete"
        '
        'barBtnActionAdd
        '
        Me.barBtnActionAdd.ActAsDropDown = True
        Me.barBtnActionAdd.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.barBtnActionAdd.Caption = "Dodaj radnju"
        Me.barBtnActionAdd.Glyph = My.Resources.Resources.transform_add_16
        Me.barBtnActionAdd.Id = 2
        Me.barBtnActionAdd.Name = "barBtnActionAdd"
        '
        'barBtnActionDelete
        '
        Me.barBtnActionDelete.Caption = "Obriši radnju"
        Me.barBtnActionDelete.Glyph = My.Resources.Resources.transform_remove_16
        Me.barBtnActionDelete.Id = 3
        Me.barBtnActionDelete.Name = "barBtnActionDelete"
        '
        'barBtnDocPos1
        '
        Me.barBtnDocPos1.Caption = "Na obradi"
        Me.barBtnDocPos1.Id = 4
        Me.barBtnDocPos1.Name = "barBtnDocPos1"
        '
        'barBtnDocPos2
        '
        Me.barBtnDocPos2.Caption = "Treba potvrdu"
        Me.barBtnDocPos2.Id = 5
        Me.barBtnDocPos2.Name = "barBtnDocPos2"
        '
        'barBtnDocPos3
        '
        Me.barBtnDocPos3.Caption = "U realizaciji"
        Me.barBtnDocPos3.Id = 6
        Me.barBtnDocPos3.Name = "barBtnDocPos3"
        '
        'barBtnDocPos4
        '
        Me.barBtnDocPos4.Caption = "Obrađen"
        Me.barBtnDocPos4.Id = 7
        Me.barBtnDocPos4.Name = "barBtnDocPos4"
        '
        'menu_finance_debt_delete
        '
        Me.menu_finance_debt_delete.Caption = "Obriši glavnicu"
        Me.menu_finance_debt_delete.Glyph = My.Resources.Resources.document_delete_24
        Me.menu_finance_debt_delete.Id = 13
        Me.menu_finance_debt_delete.Name = "menu_finance_debt_delete"
        Me.menu_finance_debt_delete.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_finance_payment_add
        '
        Me.menu_finance_payment_add.Caption = "Dodaj"
        Me.menu_finance_payment_add.Glyph = My.Resources.Resources.document_add_24
        Me.menu_finance_payment_add.Id = 14
        Me.menu_finance_payment_add.Name = "menu_finance_payment_add"
        Me.menu_finance_payment_add.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_finance_payment_edit
        '
        Me.menu_finance_payment_edit.Caption = "Izmjeni"
        Me.menu_finance_payment_edit.Glyph = My.Resources.Resources.document_edit_24
        Me.menu_finance_payment_edit.Id = 15
        Me.menu_finance_payment_edit.Name = "menu_finance_payment_edit"
        Me.menu_finance_payment_edit.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_finance_payment_delete
        '
        Me.menu_finance_payment_delete.Caption = "Obriši"
        Me.menu_finance_payment_delete.Glyph = My.Resources.Resources.document_delete_24
        Me.menu_finance_payment_delete.Id = 16
        Me.menu_finance_payment_delete.Name = "menu_finance_payment_delete"
        Me.menu_finance_payment_delete.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_status_new
        '
        Me.menu_status_new.Caption = "Novi status"
        Me.menu_status_new.Glyph = My.Resources.Resources.document_add_24
        Me.menu_status_new.Id = 21
        Me.menu_status_new.Name = "menu_status_new"
        Me.menu_status_new.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_status_edit
        '
        Me.menu_status_edit.Caption = "Izmjeni"
        Me.menu_status_edit.Glyph = My.Resources.Resources.document_edit_24
        Me.menu_status_edit.Id = 22
        Me.menu_status_edit.Name = "menu_status_edit"
        Me.menu_status_edit.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_status_delete
        '
        Me.menu_status_delete.Caption = "Obriši"
        Me.menu_status_delete.Glyph = My.Resources.Resources.document_delete_24
        Me.menu_status_delete.Id = 23
        Me.menu_status_delete.Name = "menu_status_delete"
        Me.menu_status_delete.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_substatus_new
        '
        Me.menu_substatus_new.Caption = "Novi status"
        Me.menu_substatus_new.Glyph = My.Resources.Resources.document_add_24
        Me.menu_substatus_new.Id = 24
        Me.menu_substatus_new.Name = "menu_substatus_new"
        Me.menu_substatus_new.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_substatus_edit
        '
        Me.menu_substatus_edit.Caption = "Izmjeni"
        Me.menu_substatus_edit.Glyph = My.Resources.Resources.document_edit_24
        Me.menu_substatus_edit.Id = 25
        Me.menu_substatus_edit.Name = "menu_substatus_edit"
        Me.menu_substatus_edit.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_substatus_delete
        '
        Me.menu_substatus_delete.Caption = "Obriši"
        Me.menu_substatus_delete.Glyph = My.Resources.Resources.document_delete_24
        Me.menu_substatus_delete.Id = 26
        Me.menu_substatus_delete.Name = "menu_substatus_delete"
        Me.menu_substatus_delete.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_action_new
        '
        Me.menu_action_new.Caption = "Dodaj radnju"
        Me.menu_action_new.Glyph = My.Resources.Resources.document_add_16
        Me.menu_action_new.Id = 36
        Me.menu_action_new.Name = "menu_action_new"
        Me.menu_action_new.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_action_edit
        '
        Me.menu_action_edit.Caption = "Izmjeni"
        Me.menu_action_edit.Glyph = My.Resources.Resources.document_edit_16
        Me.menu_action_edit.Id = 37
        Me.menu_action_edit.Name = "menu_action_edit"
        Me.menu_action_edit.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_action_delete
        '
        Me.menu_action_delete.Caption = "Obriši"
        Me.menu_action_delete.Glyph = My.Resources.Resources.document_delete_16
        Me.menu_action_delete.Id = 38
        Me.menu_action_delete.Name = "menu_action_delete"
        Me.menu_action_delete.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_action_refresh
        '
        Me.menu_action_refresh.Caption = "Osvježi"
        Me.menu_action_refresh.Glyph = My.Resources.Resources.refresh_16
        Me.menu_action_refresh.Id = 39
        Me.menu_action_refresh.Name = "menu_action_refresh"
        Me.menu_action_refresh.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_action_print
        '
        Me.menu_action_print.Caption = "Ispis"
        Me.menu_action_print.Glyph = My.Resources.Resources.printer_16
        Me.menu_action_print.Id = 40
        Me.menu_action_print.Name = "menu_action_print"
        Me.menu_action_print.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_communication_new
        '
        Me.menu_communication_new.Caption = "Dodaj poruku"
        Me.menu_communication_new.Glyph = My.Resources.Resources.add_16
        Me.menu_communication_new.Id = 54
        Me.menu_communication_new.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.menu_communication_email_new), New DevExpress.XtraBars.LinkPersistInfo(Me.menu_communication_sms_new), New DevExpress.XtraBars.LinkPersistInfo(Me.menu_communication_voice_new)})
        Me.menu_communication_new.Name = "menu_communication_new"
        Me.menu_communication_new.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_communication_email_new
        '
        Me.menu_communication_email_new.Caption = "E-mail"
        Me.menu_communication_email_new.Glyph = My.Resources.Resources.ios_mail_16
        Me.menu_communication_email_new.Id = 55
        Me.menu_communication_email_new.Name = "menu_communication_email_new"
        Me.menu_communication_email_new.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_communication_sms_new
        '
        Me.menu_communication_sms_new.Caption = "SMS"
        Me.menu_communication_sms_new.Glyph = My.Resources.Resources.ios_sms_16
        Me.menu_communication_sms_new.Id = 56
        Me.menu_communication_sms_new.Name = "menu_communication_sms_new"
        Me.menu_communication_sms_new.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_communication_voice_new
        '
        Me.menu_communication_voice_new.Caption = "Glasovna poruka"
        Me.menu_communication_voice_new.Glyph = My.Resources.Resources.ios_voice_16
        Me.menu_communication_voice_new.Id = 57
        Me.menu_communication_voice_new.Name = "menu_communication_voice_new"
        Me.menu_communication_voice_new.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'BarToolbarsListItem1
        '
        Me.BarToolbarsListItem1.Caption = "BarToolbarsListItem1"
        Me.BarToolbarsListItem1.Id = 59
        Me.BarToolbarsListItem1.Name = "BarToolbarsListItem1"
        '
        'menu_communication_resend
        '
        Me.menu_communication_resend.Caption = "Pošalji ponovo"
        Me.menu_communication_resend.Id = 60
        Me.menu_communication_resend.Name = "menu_communication_resend"
        '
        'menu_communication_refresh
        '
        Me.menu_communication_refresh.Caption = "Osvježi"
        Me.menu_communication_refresh.Glyph = My.Resources.Resources.refresh_16
        Me.menu_communication_refresh.Id = 61
        Me.menu_communication_refresh.Name = "menu_communication_refresh"
        Me.menu_communication_refresh.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'ElreVexDateEdit1
        '
        Me.ElreVexDateEdit1.EditValue = Nothing
        Me.ElreVexDateEdit1.EnterMoveNextControl = True
        Me.ElreVexDateEdit1.Location = New System.Drawing.Point(132, 0)
        Me.ElreVexDateEdit1.MenuManager = Me.BM
        Me.ElreVexDateEdit1.Name = "ElreVexDateEdit1"
        Me.ElreVexDateEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ElreVexDateEdit1.Properties.Appearance.Options.UseFont = True
        Me.ElreVexDateEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-5, DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.ElreVexDateEdit1.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.ElreVexDateEdit1.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTime
        Me.ElreVexDateEdit1.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.ElreVexDateEdit1.Size = New System.Drawing.Size(100, 20)
        Me.ElreVexDateEdit1.TabIndex = 50
        TM.SettmBindableProperty(Me.ElreVexDateEdit1, "EditValue")
        TM.SettmColumnName(Me.ElreVexDateEdit1, "birthday")
        TM.SettmDataFormatString(Me.ElreVexDateEdit1, "")
        TM.SettmDataFormatting(Me.ElreVexDateEdit1, ObdaBex.Database.TransactionManager.DataFormatting.DateTime)
        TM.SettmDefaultValue(Me.ElreVexDateEdit1, "")
        TM.SettmGroupBy(Me.ElreVexDateEdit1, "")
        TM.SettmHaving(Me.ElreVexDateEdit1, "")
        TM.SettmNullValue(Me.ElreVexDateEdit1, "")
        TM.SettmSelectExpression(Me.ElreVexDateEdit1, "")
        TM.SettmUseInInsert(Me.ElreVexDateEdit1, True)
        TM.SettmUseInSelect(Me.ElreVexDateEdit1, True)
        TM.SettmUseInUpdate(Me.ElreVexDateEdit1, True)
        '
        'ChooserControl2
        '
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
        Me.ChooserControl2.Location = New System.Drawing.Point(132, 105)
        Me.ChooserControl2.Name = "ChooserControl2"
        Me.ChooserControl2.Size = New System.Drawing.Size(281, 20)
        Me.ChooserControl2.TabIndex = 55
        TM.SettmBindableProperty(Me.ChooserControl2, "ID")
        TM.SettmColumnName(Me.ChooserControl2, "educational_status_id")
        TM.SettmDataFormatString(Me.ChooserControl2, "")
        TM.SettmDataFormatting(Me.ChooserControl2, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        TM.SettmDefaultValue(Me.ChooserControl2, "")
        TM.SettmGroupBy(Me.ChooserControl2, "")
        TM.SettmHaving(Me.ChooserControl2, "")
        TM.SettmNullValue(Me.ChooserControl2, "")
        TM.SettmSelectExpression(Me.ChooserControl2, "")
        TM.SettmUseInInsert(Me.ChooserControl2, True)
        TM.SettmUseInSelect(Me.ChooserControl2, True)
        TM.SettmUseInUpdate(Me.ChooserControl2, True)
        '
        'ElreVexSpaceLabel12
        '
        Me.ElreVexSpaceLabel12.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel12.FillEmptySpace = True
        Me.ElreVexSpaceLabel12.Location = New System.Drawing.Point(2, 30)
        Me.ElreVexSpaceLabel12.Name = "ElreVexSpaceLabel12"
        Me.ElreVexSpaceLabel12.Size = New System.Drawing.Size(122, 13)
        Me.ElreVexSpaceLabel12.TabIndex = 0
        Me.ElreVexSpaceLabel12.Text = "Vjenčani status"
        TM.SettmBindableProperty(Me.ElreVexSpaceLabel12, "")
        TM.SettmColumnName(Me.ElreVexSpaceLabel12, "")
        TM.SettmDataFormatString(Me.ElreVexSpaceLabel12, "")
        TM.SettmDefaultValue(Me.ElreVexSpaceLabel12, "")
        TM.SettmGroupBy(Me.ElreVexSpaceLabel12, "")
        TM.SettmHaving(Me.ElreVexSpaceLabel12, "")
        TM.SettmNullValue(Me.ElreVexSpaceLabel12, "")
        TM.SettmSelectExpression(Me.ElreVexSpaceLabel12, "")
        '
        'ElreVexSpaceLabel15
        '
        Me.ElreVexSpaceLabel15.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel15.FillEmptySpace = True
        Me.ElreVexSpaceLabel15.Location = New System.Drawing.Point(2, 82)
        Me.ElreVexSpaceLabel15.Name = "ElreVexSpaceLabel15"
        Me.ElreVexSpaceLabel15.Size = New System.Drawing.Size(122, 13)
        Me.ElreVexSpaceLabel15.TabIndex = 0
        Me.ElreVexSpaceLabel15.Text = "Status zaposlenja"
        TM.SettmBindableProperty(Me.ElreVexSpaceLabel15, "")
        TM.SettmColumnName(Me.ElreVexSpaceLabel15, "")
        TM.SettmDataFormatString(Me.ElreVexSpaceLabel15, "")
        TM.SettmDefaultValue(Me.ElreVexSpaceLabel15, "")
        TM.SettmGroupBy(Me.ElreVexSpaceLabel15, "")
        TM.SettmHaving(Me.ElreVexSpaceLabel15, "")
        TM.SettmNullValue(Me.ElreVexSpaceLabel15, "")
        TM.SettmSelectExpression(Me.ElreVexSpaceLabel15, "")
        '
        'ChooserControl9
        '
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
        Me.ChooserControl9.Location = New System.Drawing.Point(238, 53)
        Me.ChooserControl9.Name = "ChooserControl9"
        Me.ChooserControl9.Size = New System.Drawing.Size(175, 20)
        Me.ChooserControl9.TabIndex = 53
        TM.SettmBindableProperty(Me.ChooserControl9, "ID")
        TM.SettmColumnName(Me.ChooserControl9, "children_status_id")
        TM.SettmDataFormatString(Me.ChooserControl9, "")
        TM.SettmDataFormatting(Me.ChooserControl9, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        TM.SettmDefaultValue(Me.ChooserControl9, "")
        TM.SettmGroupBy(Me.ChooserControl9, "")
        TM.SettmHaving(Me.ChooserControl9, "")
        TM.SettmNullValue(Me.ChooserControl9, "")
        TM.SettmSelectExpression(Me.ChooserControl9, "")
        TM.SettmUseInInsert(Me.ChooserControl9, True)
        TM.SettmUseInSelect(Me.ChooserControl9, True)
        TM.SettmUseInUpdate(Me.ChooserControl9, True)
        '
        'ChooserControl1
        '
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
        Me.ChooserControl1.Location = New System.Drawing.Point(132, 79)
        Me.ChooserControl1.Name = "ChooserControl1"
        Me.ChooserControl1.Size = New System.Drawing.Size(281, 20)
        Me.ChooserControl1.TabIndex = 54
        TM.SettmBindableProperty(Me.ChooserControl1, "ID")
        TM.SettmColumnName(Me.ChooserControl1, "employment_status_id")
        TM.SettmDataFormatString(Me.ChooserControl1, "")
        TM.SettmDataFormatting(Me.ChooserControl1, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        TM.SettmDefaultValue(Me.ChooserControl1, "")
        TM.SettmGroupBy(Me.ChooserControl1, "")
        TM.SettmHaving(Me.ChooserControl1, "")
        TM.SettmNullValue(Me.ChooserControl1, "")
        TM.SettmSelectExpression(Me.ChooserControl1, "")
        TM.SettmUseInInsert(Me.ChooserControl1, True)
        TM.SettmUseInSelect(Me.ChooserControl1, True)
        TM.SettmUseInUpdate(Me.ChooserControl1, True)
        '
        'ElreVexSpaceLabel14
        '
        Me.ElreVexSpaceLabel14.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel14.FillEmptySpace = True
        Me.ElreVexSpaceLabel14.Location = New System.Drawing.Point(2, 55)
        Me.ElreVexSpaceLabel14.Name = "ElreVexSpaceLabel14"
        Me.ElreVexSpaceLabel14.Size = New System.Drawing.Size(122, 13)
        Me.ElreVexSpaceLabel14.TabIndex = 0
        Me.ElreVexSpaceLabel14.Text = "Broj djece"
        TM.SettmBindableProperty(Me.ElreVexSpaceLabel14, "")
        TM.SettmColumnName(Me.ElreVexSpaceLabel14, "")
        TM.SettmDataFormatString(Me.ElreVexSpaceLabel14, "")
        TM.SettmDefaultValue(Me.ElreVexSpaceLabel14, "")
        TM.SettmGroupBy(Me.ElreVexSpaceLabel14, "")
        TM.SettmHaving(Me.ElreVexSpaceLabel14, "")
        TM.SettmNullValue(Me.ElreVexSpaceLabel14, "")
        TM.SettmSelectExpression(Me.ElreVexSpaceLabel14, "")
        '
        'MaritalStatus
        '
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
        Me.MaritalStatus.Location = New System.Drawing.Point(132, 27)
        Me.MaritalStatus.Name = "MaritalStatus"
        Me.MaritalStatus.Size = New System.Drawing.Size(281, 20)
        Me.MaritalStatus.TabIndex = 51
        TM.SettmBindableProperty(Me.MaritalStatus, "Id")
        TM.SettmColumnName(Me.MaritalStatus, "marital_status_id")
        TM.SettmDataFormatString(Me.MaritalStatus, "")
        TM.SettmDataFormatting(Me.MaritalStatus, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        TM.SettmDefaultValue(Me.MaritalStatus, "")
        TM.SettmGroupBy(Me.MaritalStatus, "")
        TM.SettmHaving(Me.MaritalStatus, "")
        TM.SettmNullValue(Me.MaritalStatus, "")
        TM.SettmSelectExpression(Me.MaritalStatus, "")
        TM.SettmUseInInsert(Me.MaritalStatus, True)
        TM.SettmUseInSelect(Me.MaritalStatus, True)
        TM.SettmUseInUpdate(Me.MaritalStatus, True)
        '
        'PanelAdditionalDataCompany
        '
        Me.PanelAdditionalDataCompany.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelAdditionalDataCompany.Controls.Add(Me.ElreVexSpaceLabel27)
        Me.PanelAdditionalDataCompany.Controls.Add(Me.ChooserControl6)
        Me.PanelAdditionalDataCompany.Controls.Add(Me.InfoLeadership)
        Me.PanelAdditionalDataCompany.Controls.Add(Me.ElreVexSpaceLabel23)
        Me.PanelAdditionalDataCompany.Controls.Add(Me.pb_info_leadership_add)
        Me.PanelAdditionalDataCompany.Location = New System.Drawing.Point(10, 150)
        Me.PanelAdditionalDataCompany.Name = "PanelAdditionalDataCompany"
        Me.PanelAdditionalDataCompany.Size = New System.Drawing.Size(431, 52)
        Me.PanelAdditionalDataCompany.TabIndex = 56
        TM.SettmBindableProperty(Me.PanelAdditionalDataCompany, "")
        TM.SettmColumnName(Me.PanelAdditionalDataCompany, "")
        TM.SettmDataFormatString(Me.PanelAdditionalDataCompany, "")
        TM.SettmDefaultValue(Me.PanelAdditionalDataCompany, "")
        TM.SettmGroupBy(Me.PanelAdditionalDataCompany, "")
        TM.SettmHaving(Me.PanelAdditionalDataCompany, "")
        TM.SettmNullValue(Me.PanelAdditionalDataCompany, "")
    End Sub

End Class
