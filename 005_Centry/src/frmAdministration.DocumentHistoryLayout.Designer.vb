Partial Class frmAdministration
    Inherits ObdaBex.Workspace.ElreVexEditForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        Me.ElreVexSpaceLabel3.Text = "Lozinka"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel3, "")
        '
        'SMCUserName
        '
        Me.SMCUserName.Location = New System.Drawing.Point(158, 28)
        Me.SMCUserName.Name = "SMCUserName"
        Me.SMCUserName.Properties.MaxLength = 100
        Me.SMCUserName.Size = New System.Drawing.Size(344, 20)
        Me.SMCUserName.TabIndex = 212
        Me.TM.SettmBindableProperty(Me.SMCUserName, "EditValue")
        Me.TM.SettmColumnName(Me.SMCUserName, "nautilus_mail")
        Me.TM.SettmDataFormatString(Me.SMCUserName, "")
        Me.TM.SettmDefaultValue(Me.SMCUserName, "")
        Me.TM.SettmGroupBy(Me.SMCUserName, "")
        Me.TM.SettmHaving(Me.SMCUserName, "")
        Me.TM.SettmNullValue(Me.SMCUserName, "")
        Me.TM.SettmSelectExpression(Me.SMCUserName, "")
        Me.TM.SettmUseInInsert(Me.SMCUserName, True)
        Me.TM.SettmUseInSelect(Me.SMCUserName, True)
        Me.TM.SettmUseInUpdate(Me.SMCUserName, True)
        '
        'ElreVexSpaceLabel2
        '
        Me.ElreVexSpaceLabel2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel2.FillEmptySpace = True
        Me.ElreVexSpaceLabel2.Location = New System.Drawing.Point(12, 31)
        Me.ElreVexSpaceLabel2.Name = "ElreVexSpaceLabel2"
        Me.ElreVexSpaceLabel2.Size = New System.Drawing.Size(140, 13)
        Me.ElreVexSpaceLabel2.TabIndex = 211
        Me.ElreVexSpaceLabel2.Text = "E-mail"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel2, "")
        '
        'chk_SMC_Info_Service
        '
        Me.chk_SMC_Info_Service.Location = New System.Drawing.Point(7, 71)
        Me.chk_SMC_Info_Service.MenuManager = Me.BM
        Me.chk_SMC_Info_Service.Name = "chk_SMC_Info_Service"
        Me.chk_SMC_Info_Service.Properties.Caption = "Koristi SMC Nautilus za provjeru podataka o osobama"
        Me.chk_SMC_Info_Service.Size = New System.Drawing.Size(315, 19)
        Me.chk_SMC_Info_Service.TabIndex = 210
        Me.TM.SettmBindableProperty(Me.chk_SMC_Info_Service, "")
        Me.TM.SettmColumnName(Me.chk_SMC_Info_Service, "")
        Me.TM.SettmDataFormatString(Me.chk_SMC_Info_Service, "")
        Me.TM.SettmDefaultValue(Me.chk_SMC_Info_Service, "")
        Me.TM.SettmGroupBy(Me.chk_SMC_Info_Service, "")
        Me.TM.SettmHaving(Me.chk_SMC_Info_Service, "")
        Me.TM.SettmNullValue(Me.chk_SMC_Info_Service, "")
        Me.TM.SettmSelectExpression(Me.chk_SMC_Info_Service, "")
        '
        'ElreVexPictureEdit1
        '
        Me.ElreVexPictureEdit1.EditValue = My.Resources.Resources.Nautilus
        Me.ElreVexPictureEdit1.Location = New System.Drawing.Point(9, 12)
        Me.ElreVexPictureEdit1.MenuManager = Me.BM
        Me.ElreVexPictureEdit1.Name = "ElreVexPictureEdit1"
        Me.ElreVexPictureEdit1.Properties.AllowFocused = False
        Me.ElreVexPictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Default
        Me.ElreVexPictureEdit1.Properties.PictureAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.ElreVexPictureEdit1.Properties.ReadOnly = True
        Me.ElreVexPictureEdit1.Properties.ShowMenu = False
        Me.ElreVexPictureEdit1.Size = New System.Drawing.Size(361, 53)
        Me.ElreVexPictureEdit1.TabIndex = 209
        Me.TM.SettmBindableProperty(Me.ElreVexPictureEdit1, "")
        Me.TM.SettmColumnName(Me.ElreVexPictureEdit1, "")
        Me.TM.SettmDataFormatString(Me.ElreVexPictureEdit1, "")
        Me.TM.SettmDefaultValue(Me.ElreVexPictureEdit1, "")
        Me.TM.SettmGroupBy(Me.ElreVexPictureEdit1, "")
        Me.TM.SettmHaving(Me.ElreVexPictureEdit1, "")
        Me.TM.SettmNullValue(Me.ElreVexPictureEdit1, "")
        Me.TM.SettmSelectExpression(Me.ElreVexPictureEdit1, "")
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(1051, 747)
        Me.XtraTabPage1.Text = "Ostalo"
        Me.TM.SettmBindableProperty(Me.XtraTabPage1, "")
        Me.TM.SettmColumnName(Me.XtraTabPage1, "")
        Me.TM.SettmDataFormatString(Me.XtraTabPage1, "")
        Me.TM.SettmDefaultValue(Me.XtraTabPage1, "")
        Me.TM.SettmGroupBy(Me.XtraTabPage1, "")
        Me.TM.SettmHaving(Me.XtraTabPage1, "")
        Me.TM.SettmNullValue(Me.XtraTabPage1, "")
        Me.TM.SettmSelectExpression(Me.XtraTabPage1, "")
        '
        'PageDocument
        '
        Me.PageDocument.Controls.Add(Me.PanelDocument)
        Me.PageDocument.Name = "PageDocument"
        Me.PageDocument.Size = New System.Drawing.Size(1051, 747)
        Me.PageDocument.Text = "Dokumenti"
        Me.TM.SettmBindableProperty(Me.PageDocument, "")
        Me.TM.SettmColumnName(Me.PageDocument, "")
        Me.TM.SettmDataFormatString(Me.PageDocument, "")
        Me.TM.SettmDefaultValue(Me.PageDocument, "")
        Me.TM.SettmGroupBy(Me.PageDocument, "")
        Me.TM.SettmHaving(Me.PageDocument, "")
        Me.TM.SettmNullValue(Me.PageDocument, "")
        Me.TM.SettmSelectExpression(Me.PageDocument, "")
        '
        'PanelDocument
        '
        Me.PanelDocument.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PanelDocument.Appearance.Options.UseBackColor = True
        Me.PanelDocument.Controls.Add(Me.PanelDMS)
        Me.PanelDocument.Controls.Add(Me.PanelDocumentSaveFolder)
        Me.PanelDocument.Controls.Add(Me.ElreVexGroupControl11)
        Me.PanelDocument.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelDocument.Location = New System.Drawing.Point(0, 0)
        Me.PanelDocument.Name = "PanelDocument"
        Me.PanelDocument.Size = New System.Drawing.Size(1051, 747)
        Me.PanelDocument.TabIndex = 346
        Me.TM.SettmBindableProperty(Me.PanelDocument, "")
        Me.TM.SettmColumnName(Me.PanelDocument, "")
        Me.TM.SettmDataFormatString(Me.PanelDocument, "")
        Me.TM.SettmDefaultValue(Me.PanelDocument, "")
        Me.TM.SettmGroupBy(Me.PanelDocument, "")
        Me.TM.SettmHaving(Me.PanelDocument, "")
        Me.TM.SettmNullValue(Me.PanelDocument, "")
        Me.TM.SettmSelectExpression(Me.PanelDocument, "")
        '
        'PanelDMS
        '
        Me.PanelDMS.Controls.Add(Me.pb_DMS_Test)
        Me.PanelDMS.Controls.Add(Me.pb_DMS_Ping)
        Me.PanelDMS.Controls.Add(Me.DMSPassword)
        Me.PanelDMS.Controls.Add(Me.ElreVexSpaceLabel49)
        Me.PanelDMS.Controls.Add(Me.DMSUsername)
        Me.PanelDMS.Controls.Add(Me.ElreVexSpaceLabel52)
        Me.PanelDMS.Controls.Add(Me.DMSAppId)
        Me.PanelDMS.Controls.Add(Me.ElreVexSpaceLabel51)
        Me.PanelDMS.Controls.Add(Me.DMSServer)
        Me.PanelDMS.Controls.Add(Me.ElreVexSpaceLabel50)
        Me.PanelDMS.Location = New System.Drawing.Point(9, 176)
        Me.PanelDMS.Name = "PanelDMS"
        Me.PanelDMS.Size = New System.Drawing.Size(698, 134)
        Me.PanelDMS.TabIndex = 202
        Me.PanelDMS.Text = "Star Net Document Management System"
        Me.TM.SettmBindableProperty(Me.PanelDMS, "")
        Me.TM.SettmColumnName(Me.PanelDMS, "")
        Me.TM.SettmDataFormatString(Me.PanelDMS, "")
        Me.TM.SettmDefaultValue(Me.PanelDMS, "")
        Me.TM.SettmGroupBy(Me.PanelDMS, "")
        Me.TM.SettmHaving(Me.PanelDMS, "")
        Me.TM.SettmNullValue(Me.PanelDMS, "")
        Me.TM.SettmSelectExpression(Me.PanelDMS, "")
        Me.PanelDMS.Visible = False
        '
        'pb_DMS_Test
        '
        Me.pb_DMS_Test.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_DMS_Test.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_DMS_Test.Image = My.Resources.Resources.ios_mail_16
        Me.pb_DMS_Test.Location = New System.Drawing.Point(607, 68)
        Me.pb_DMS_Test.Name = "pb_DMS_Test"
        Me.pb_DMS_Test.Size = New System.Drawing.Size(75, 23)
        Me.pb_DMS_Test.TabIndex = 217
        Me.pb_DMS_Test.Text = "Test"
        Me.TM.SettmBindableProperty(Me.pb_DMS_Test, "")
        Me.TM.SettmColumnName(Me.pb_DMS_Test, "")
        Me.TM.SettmDataFormatString(Me.pb_DMS_Test, "")
        Me.TM.SettmDefaultValue(Me.pb_DMS_Test, "")
        Me.TM.SettmGroupBy(Me.pb_DMS_Test, "")
        Me.TM.SettmHaving(Me.pb_DMS_Test, "")
        Me.TM.SettmNullValue(Me.pb_DMS_Test, "")
        Me.TM.SettmSelectExpression(Me.pb_DMS_Test, "")
        '
        'pb_DMS_Ping
        '
        Me.pb_DMS_Ping.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_DMS_Ping.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_DMS_Ping.Image = My.Resources.Resources.ios_mail_16
        Me.pb_DMS_Ping.Location = New System.Drawing.Point(607, 98)
        Me.pb_DMS_Ping.Name = "pb_DMS_Ping"
        Me.pb_DMS_Ping.Size = New System.Drawing.Size(75, 23)
        Me.pb_DMS_Ping.TabIndex = 217
        Me.pb_DMS_Ping.Text = "Ping"
        Me.TM.SettmBindableProperty(Me.pb_DMS_Ping, "")
        Me.TM.SettmColumnName(Me.pb_DMS_Ping, "")
        Me.TM.SettmDataFormatString(Me.pb_DMS_Ping, "")
        Me.TM.SettmDefaultValue(Me.pb_DMS_Ping, "")
        Me.TM.SettmGroupBy(Me.pb_DMS_Ping, "")
        Me.TM.SettmHaving(Me.pb_DMS_Ping, "")
        Me.TM.SettmNullValue(Me.pb_DMS_Ping, "")
        Me.TM.SettmSelectExpression(Me.pb_DMS_Ping, "")
        '
        'DMSPassword
        '
        Me.DMSPassword.Location = New System.Drawing.Point(156, 101)
        Me.DMSPassword.Name = "DMSPassword"
        Me.DMSPassword.Properties.MaxLength = 100
        Me.DMSPassword.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(9679)
        Me.DMSPassword.Size = New System.Drawing.Size(344, 20)
        Me.DMSPassword.TabIndex = 215
        Me.TM.SettmBindableProperty(Me.DMSPassword, "EditValue")
        Me.TM.SettmColumnName(Me.DMSPassword, "dms_password")
        Me.TM.SettmDataFormatString(Me.DMSPassword, "")
        Me.TM.SettmDefaultValue(Me.DMSPassword, "")
        Me.TM.SettmGroupBy(Me.DMSPassword, "")
        Me.TM.SettmHaving(Me.DMSPassword, "")
        Me.TM.SettmNullValue(Me.DMSPassword, "")
        Me.TM.SettmSelectExpression(Me.DMSPassword, "")
        Me.TM.SettmUseInInsert(Me.DMSPassword, True)
        Me.TM.SettmUseInSelect(Me.DMSPassword, True)
        Me.TM.SettmUseInUpdate(Me.DMSPassword, True)
        '
        'ElreVexSpaceLabel49
        '
        Me.ElreVexSpaceLabel49.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel49.FillEmptySpace = True
        Me.ElreVexSpaceLabel49.Location = New System.Drawing.Point(10, 104)
        Me.ElreVexSpaceLabel49.Name = "ElreVexSpaceLabel49"
        Me.ElreVexSpaceLabel49.Size = New System.Drawing.Size(140, 13)
        Me.ElreVexSpaceLabel49.TabIndex = 213
        Me.ElreVexSpaceLabel49.Text = "Lozinka"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel49, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel49, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel49, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel49, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel49, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel49, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel49, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel49, "")
        '
        'DMSUsername
        '
        Me.DMSUsername.Location = New System.Drawing.Point(156, 75)
        Me.DMSUsername.Name = "DMSUsername"
        Me.DMSUsername.Properties.MaxLength = 100
        Me.DMSUsername.Size = New System.Drawing.Size(344, 20)
        Me.DMSUsername.TabIndex = 216
        Me.TM.SettmBindableProperty(Me.DMSUsername, "EditValue")
        Me.TM.SettmColumnName(Me.DMSUsername, "dms_username")
        Me.TM.SettmDataFormatString(Me.DMSUsername, "")
        Me.TM.SettmDefaultValue(Me.DMSUsername, "")
        Me.TM.SettmGroupBy(Me.DMSUsername, "")
        Me.TM.SettmHaving(Me.DMSUsername, "")
        Me.TM.SettmNullValue(Me.DMSUsername, "")
        Me.TM.SettmSelectExpression(Me.DMSUsername, "")
        Me.TM.SettmUseInInsert(Me.DMSUsername, True)
        Me.TM.SettmUseInSelect(Me.DMSUsername, True)
        Me.TM.SettmUseInUpdate(Me.DMSUsername, True)
        '
        'ElreVexSpaceLabel52
        '
        Me.ElreVexSpaceLabel52.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel52.FillEmptySpace = True
        Me.ElreVexSpaceLabel52.Location = New System.Drawing.Point(10, 78)
        Me.ElreVexSpaceLabel52.Name = "ElreVexSpaceLabel52"
        Me.ElreVexSpaceLabel52.Size = New System.Drawing.Size(140, 13)
        Me.ElreVexSpaceLabel52.TabIndex = 214
        Me.ElreVexSpaceLabel52.Text = "Korisnik"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel52, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel52, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel52, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel52, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel52, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel52, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel52, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel52, "")
        '
        'DMSAppId
        '
        Me.DMSAppId.Location = New System.Drawing.Point(156, 49)
        Me.DMSAppId.Name = "DMSAppId"
        Me.DMSAppId.Properties.MaxLength = 100
        Me.DMSAppId.Size = New System.Drawing.Size(344, 20)
        Me.DMSAppId.TabIndex = 216
        Me.TM.SettmBindableProperty(Me.DMSAppId, "EditValue")
        Me.TM.SettmColumnName(Me.DMSAppId, "dms_app_id")
        Me.TM.SettmDataFormatString(Me.DMSAppId, "")
        Me.TM.SettmDefaultValue(Me.DMSAppId, "")
        Me.TM.SettmGroupBy(Me.DMSAppId, "")
        Me.TM.SettmHaving(Me.DMSAppId, "")
        Me.TM.SettmNullValue(Me.DMSAppId, "")
        Me.TM.SettmSelectExpression(Me.DMSAppId, "")
        Me.TM.SettmUseInInsert(Me.DMSAppId, True)
        Me.TM.SettmUseInSelect(Me.DMSAppId, True)
        Me.TM.SettmUseInUpdate(Me.DMSAppId, True)
        '
        'ElreVexSpaceLabel51
        '
        Me.ElreVexSpaceLabel51.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel51.FillEmptySpace = True
        Me.ElreVexSpaceLabel51.Location = New System.Drawing.Point(10, 52)
        Me.ElreVexSpaceLabel51.Name = "ElreVexSpaceLabel51"
        Me.ElreVexSpaceLabel51.Size = New System.Drawing.Size(140, 13)
        Me.ElreVexSpaceLabel51.TabIndex = 214
        Me.ElreVexSpaceLabel51.Text = "APP Id"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel51, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel51, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel51, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel51, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel51, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel51, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel51, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel51, "")
        '
        'DMSServer
        '
        Me.DMSServer.Location = New System.Drawing.Point(156, 23)
        Me.DMSServer.Name = "DMSServer"
        Me.DMSServer.Properties.MaxLength = 100
        Me.DMSServer.Size = New System.Drawing.Size(344, 20)
        Me.DMSServer.TabIndex = 216
        Me.TM.SettmBindableProperty(Me.DMSServer, "EditValue")
        Me.TM.SettmColumnName(Me.DMSServer, "dms_url")
        Me.TM.SettmDataFormatString(Me.DMSServer, "")
        Me.TM.SettmDefaultValue(Me.DMSServer, "")
        Me.TM.SettmGroupBy(Me.DMSServer, "")
        Me.TM.SettmHaving(Me.DMSServer, "")
        Me.TM.SettmNullValue(Me.DMSServer, "")
        Me.TM.SettmSelectExpression(Me.DMSServer, "")
        Me.TM.SettmUseInInsert(Me.DMSServer, True)
        Me.TM.SettmUseInSelect(Me.DMSServer, True)
        Me.TM.SettmUseInUpdate(Me.DMSServer, True)
        '
        'ElreVexSpaceLabel50
        '
        Me.ElreVexSpaceLabel50.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel50.FillEmptySpace = True
        Me.ElreVexSpaceLabel50.Location = New System.Drawing.Point(10, 26)
        Me.ElreVexSpaceLabel50.Name = "ElreVexSpaceLabel50"
        Me.ElreVexSpaceLabel50.Size = New System.Drawing.Size(140, 13)
        Me.ElreVexSpaceLabel50.TabIndex = 214
        Me.ElreVexSpaceLabel50.Text = "Adresa servera"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel50, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel50, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel50, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel50, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel50, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel50, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel50, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel50, "")
        '
        'PanelDocumentSaveFolder
        '
        Me.PanelDocumentSaveFolder.Controls.Add(Me.DocumentFolder)
        Me.PanelDocumentSaveFolder.Location = New System.Drawing.Point(9, 108)
        Me.PanelDocumentSaveFolder.Name = "PanelDocumentSaveFolder"
        Me.PanelDocumentSaveFolder.Size = New System.Drawing.Size(698, 62)
        Me.PanelDocumentSaveFolder.TabIndex = 202
        Me.PanelDocumentSaveFolder.Text = "Staza do dokumenata"
        Me.TM.SettmBindableProperty(Me.PanelDocumentSaveFolder, "")
        Me.TM.SettmColumnName(Me.PanelDocumentSaveFolder, "")
        Me.TM.SettmDataFormatString(Me.PanelDocumentSaveFolder, "")
        Me.TM.SettmDefaultValue(Me.PanelDocumentSaveFolder, "")
        Me.TM.SettmGroupBy(Me.PanelDocumentSaveFolder, "")
        Me.TM.SettmHaving(Me.PanelDocumentSaveFolder, "")
        Me.TM.SettmNullValue(Me.PanelDocumentSaveFolder, "")
        Me.TM.SettmSelectExpression(Me.PanelDocumentSaveFolder, "")
        Me.PanelDocumentSaveFolder.Visible = False
        '
        'DocumentFolder
        '
        Me.DocumentFolder.ElreVexControlType = ObdaBex.Workspace.Enumerators.ElrevexFileDialogControlType.FolderSelection
        Me.DocumentFolder.ElreVexFileDialogStyle = ObdaBex.Workspace.Enumerators.ElreVexFileDialogStyleType.SystemStyle
        Me.DocumentFolder.ElreVexFileFilter = Nothing
        Me.DocumentFolder.ElreVexFileRootFolder = Nothing
        Me.DocumentFolder.ElreVexShowFileRootFolder = False
        Me.DocumentFolder.Location = New System.Drawing.Point(12, 30)
        Me.DocumentFolder.Name = "DocumentFolder"
        Me.DocumentFolder.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.DocumentFolder.Size = New System.Drawing.Size(670, 20)
        Me.DocumentFolder.TabIndex = 119
        Me.TM.SettmBindableProperty(Me.DocumentFolder, "")
        Me.TM.SettmColumnName(Me.DocumentFolder, "document_save_path")
        Me.TM.SettmDataFormatString(Me.DocumentFolder, "")
        Me.TM.SettmDefaultValue(Me.DocumentFolder, "")
        Me.TM.SettmGroupBy(Me.DocumentFolder, "")
        Me.TM.SettmHaving(Me.DocumentFolder, "")
        Me.TM.SettmNullValue(Me.DocumentFolder, "")
        Me.TM.SettmSelectExpression(Me.DocumentFolder, "")
        Me.TM.SettmUseInInsert(Me.DocumentFolder, True)
        Me.TM.SettmUseInSelect(Me.DocumentFolder, True)
        Me.TM.SettmUseInUpdate(Me.DocumentFolder, True)
        '
        'ElreVexGroupControl11
        '
        Me.ElreVexGroupControl11.Controls.Add(Me.DocumentSaveType)
        Me.ElreVexGroupControl11.Location = New System.Drawing.Point(9, 12)
        Me.ElreVexGroupControl11.Name = "ElreVexGroupControl11"
        Me.ElreVexGroupControl11.Size = New System.Drawing.Size(698, 90)
        Me.ElreVexGroupControl11.TabIndex = 202
        Me.ElreVexGroupControl11.Text = "Način spremanja dokumenata"
        Me.TM.SettmBindableProperty(Me.ElreVexGroupControl11, "")
        Me.TM.SettmColumnName(Me.ElreVexGroupControl11, "")
        Me.TM.SettmDataFormatString(Me.ElreVexGroupControl11, "")
        Me.TM.SettmDefaultValue(Me.ElreVexGroupControl11, "")
        Me.TM.SettmGroupBy(Me.ElreVexGroupControl11, "")
        Me.TM.SettmHaving(Me.ElreVexGroupControl11, "")
        Me.TM.SettmNullValue(Me.ElreVexGroupControl11, "")
        Me.TM.SettmSelectExpression(Me.ElreVexGroupControl11, "")
        '
        'DocumentSaveType
        '
        Me.DocumentSaveType.EditValue = "F"
        Me.DocumentSaveType.Location = New System.Drawing.Point(12, 23)
        Me.DocumentSaveType.MenuManager = Me.BM
        Me.DocumentSaveType.Name = "DocumentSaveType"
        Me.DocumentSaveType.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.DocumentSaveType.Properties.Appearance.Options.UseBackColor = True
        Me.DocumentSaveType.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Default
        Me.DocumentSaveType.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("F", "Folder", True, "F"), New DevExpress.XtraEditors.Controls.RadioGroupItem("D", "Star Net Document Management System", True, "D")})
        Me.DocumentSaveType.Size = New System.Drawing.Size(670, 58)
        Me.DocumentSaveType.TabIndex = 4
        Me.TM.SettmBindableProperty(Me.DocumentSaveType, "EditValue")
        Me.TM.SettmColumnName(Me.DocumentSaveType, "document_save_type")
        Me.TM.SettmDataFormatString(Me.DocumentSaveType, "")
        Me.TM.SettmDefaultValue(Me.DocumentSaveType, "F")
        Me.TM.SettmGroupBy(Me.DocumentSaveType, "")
        Me.TM.SettmHaving(Me.DocumentSaveType, "")
        Me.TM.SettmNullValue(Me.DocumentSaveType, "")
        Me.TM.SettmSelectExpression(Me.DocumentSaveType, "")
        Me.TM.SettmUseInInsert(Me.DocumentSaveType, True)
        Me.TM.SettmUseInSelect(Me.DocumentSaveType, True)
        Me.TM.SettmUseInUpdate(Me.DocumentSaveType, True)
        '
        'PageHistory
        '
        Me.PageHistory.Controls.Add(Me.PanelHistory)
        Me.PageHistory.Name = "PageHistory"
        Me.PageHistory.Size = New System.Drawing.Size(1051, 747)
        Me.PageHistory.Text = "Povijesnost"
        Me.TM.SettmBindableProperty(Me.PageHistory, "")
        Me.TM.SettmColumnName(Me.PageHistory, "")
        Me.TM.SettmDataFormatString(Me.PageHistory, "")
        Me.TM.SettmDefaultValue(Me.PageHistory, "")
        Me.TM.SettmGroupBy(Me.PageHistory, "")
        Me.TM.SettmHaving(Me.PageHistory, "")
        Me.TM.SettmNullValue(Me.PageHistory, "")
        Me.TM.SettmSelectExpression(Me.PageHistory, "")
        '
        'PanelHistory
        '
        Me.PanelHistory.Controls.Add(Me.cb_history_follow_delete_data)
        Me.PanelHistory.Controls.Add(Me.cb_history_follow_delete)
        Me.PanelHistory.Controls.Add(Me.cb_history_follow_update_data)
        Me.PanelHistory.Controls.Add(Me.cb_history_follow_update)
        Me.PanelHistory.Controls.Add(Me.cb_history_follow_insert_data)
        Me.PanelHistory.Controls.Add(Me.cb_history_follow_insert)
        Me.PanelHistory.Controls.Add(Me.cb_history_follow_open_data)
        Me.PanelHistory.Controls.Add(Me.cb_history_follow_open)
        Me.PanelHistory.Controls.Add(Me.LabelControl4)
        Me.PanelHistory.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelHistory.Location = New System.Drawing.Point(0, 0)
        Me.PanelHistory.Name = "PanelHistory"
        Me.PanelHistory.Size = New System.Drawing.Size(1051, 747)
        Me.PanelHistory.TabIndex = 345
        Me.TM.SettmBindableProperty(Me.PanelHistory, "")
        Me.TM.SettmColumnName(Me.PanelHistory, "")
        Me.TM.SettmDataFormatString(Me.PanelHistory, "")
        Me.TM.SettmDefaultValue(Me.PanelHistory, "")
        Me.TM.SettmGroupBy(Me.PanelHistory, "")
        Me.TM.SettmHaving(Me.PanelHistory, "")
        Me.TM.SettmNullValue(Me.PanelHistory, "")
        Me.TM.SettmSelectExpression(Me.PanelHistory, "")
        '
        'cb_history_follow_delete_data
        '
        Me.cb_history_follow_delete_data.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cb_history_follow_delete_data.Location = New System.Drawing.Point(260, 90)
        Me.cb_history_follow_delete_data.Name = "cb_history_follow_delete_data"
        Me.cb_history_follow_delete_data.Properties.Caption = "Pamti original podatka"
        Me.cb_history_follow_delete_data.Size = New System.Drawing.Size(260, 19)
        Me.cb_history_follow_delete_data.TabIndex = 56
        Me.TM.SettmBindableProperty(Me.cb_history_follow_delete_data, "Checked")
        Me.TM.SettmColumnName(Me.cb_history_follow_delete_data, "history_follow_delete_data")
        Me.TM.SettmDataFormatString(Me.cb_history_follow_delete_data, "")
        Me.TM.SettmDataFormatting(Me.cb_history_follow_delete_data, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        Me.TM.SettmDefaultValue(Me.cb_history_follow_delete_data, "1")
        Me.TM.SettmGroupBy(Me.cb_history_follow_delete_data, "")
        Me.TM.SettmHaving(Me.cb_history_follow_delete_data, "")
        Me.TM.SettmNullValue(Me.cb_history_follow_delete_data, "")
        Me.TM.SettmSelectExpression(Me.cb_history_follow_delete_data, "")
        Me.TM.SettmUseInInsert(Me.cb_history_follow_delete_data, True)
        Me.TM.SettmUseInSelect(Me.cb_history_follow_delete_data, True)
        Me.TM.SettmUseInUpdate(Me.cb_history_follow_delete_data, True)
        '
        'cb_history_follow_delete
        '
        Me.cb_history_follow_delete.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cb_history_follow_delete.Location = New System.Drawing.Point(9, 90)
        Me.cb_history_follow_delete.Name = "cb_history_follow_delete"
        Me.cb_history_follow_delete.Properties.Caption = "Prati brisanje podataka"
        Me.cb_history_follow_delete.Size = New System.Drawing.Size(245, 19)
        Me.cb_history_follow_delete.TabIndex = 56
        Me.TM.SettmBindableProperty(Me.cb_history_follow_delete, "Checked")
        Me.TM.SettmColumnName(Me.cb_history_follow_delete, "history_follow_delete")
        Me.TM.SettmDataFormatString(Me.cb_history_follow_delete, "")
        Me.TM.SettmDataFormatting(Me.cb_history_follow_delete, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        Me.TM.SettmDefaultValue(Me.cb_history_follow_delete, "1")
        Me.TM.SettmGroupBy(Me.cb_history_follow_delete, "")
        Me.TM.SettmHaving(Me.cb_history_follow_delete, "")
        Me.TM.SettmNullValue(Me.cb_history_follow_delete, "")
        Me.TM.SettmSelectExpression(Me.cb_history_follow_delete, "")
        Me.TM.SettmUseInInsert(Me.cb_history_follow_delete, True)
        Me.TM.SettmUseInSelect(Me.cb_history_follow_delete, True)
        Me.TM.SettmUseInUpdate(Me.cb_history_follow_delete, True)
        '
        'cb_history_follow_update_data
        '
        Me.cb_history_follow_update_data.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cb_history_follow_update_data.Location = New System.Drawing.Point(260, 65)
        Me.cb_history_follow_update_data.Name = "cb_history_follow_update_data"
        Me.cb_history_follow_update_data.Properties.Caption = "Pamti original podatka"
        Me.cb_history_follow_update_data.Size = New System.Drawing.Size(260, 19)
        Me.cb_history_follow_update_data.TabIndex = 56
        Me.TM.SettmBindableProperty(Me.cb_history_follow_update_data, "Checked")
        Me.TM.SettmColumnName(Me.cb_history_follow_update_data, "history_follow_update_data")
        Me.TM.SettmDataFormatString(Me.cb_history_follow_update_data, "")
        Me.TM.SettmDataFormatting(Me.cb_history_follow_update_data, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        Me.TM.SettmDefaultValue(Me.cb_history_follow_update_data, "1")
        Me.TM.SettmGroupBy(Me.cb_history_follow_update_data, "")
        Me.TM.SettmHaving(Me.cb_history_follow_update_data, "")
        Me.TM.SettmNullValue(Me.cb_history_follow_update_data, "")
        Me.TM.SettmSelectExpression(Me.cb_history_follow_update_data, "")
        Me.TM.SettmUseInInsert(Me.cb_history_follow_update_data, True)
        Me.TM.SettmUseInSelect(Me.cb_history_follow_update_data, True)
        Me.TM.SettmUseInUpdate(Me.cb_history_follow_update_data, True)
        '
        'cb_history_follow_update
        '
        Me.cb_history_follow_update.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cb_history_follow_update.Location = New System.Drawing.Point(9, 65)
        Me.cb_history_follow_update.Name = "cb_history_follow_update"
        Me.cb_history_follow_update.Properties.Caption = "Prati izmjenu podataka"
        Me.cb_history_follow_update.Size = New System.Drawing.Size(245, 19)
        Me.cb_history_follow_update.TabIndex = 56
        Me.TM.SettmBindableProperty(Me.cb_history_follow_update, "Checked")
        Me.TM.SettmColumnName(Me.cb_history_follow_update, "history_follow_update")
        Me.TM.SettmDataFormatString(Me.cb_history_follow_update, "")
        Me.TM.SettmDataFormatting(Me.cb_history_follow_update, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        Me.TM.SettmDefaultValue(Me.cb_history_follow_update, "1")
        Me.TM.SettmGroupBy(Me.cb_history_follow_update, "")
        Me.TM.SettmHaving(Me.cb_history_follow_update, "")
        Me.TM.SettmNullValue(Me.cb_history_follow_update, "")
        Me.TM.SettmSelectExpression(Me.cb_history_follow_update, "")
        Me.TM.SettmUseInInsert(Me.cb_history_follow_update, True)
        Me.TM.SettmUseInSelect(Me.cb_history_follow_update, True)
        Me.TM.SettmUseInUpdate(Me.cb_history_follow_update, True)
        '
        'cb_history_follow_insert_data
        '
        Me.cb_history_follow_insert_data.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cb_history_follow_insert_data.Location = New System.Drawing.Point(260, 40)
        Me.cb_history_follow_insert_data.Name = "cb_history_follow_insert_data"
        Me.cb_history_follow_insert_data.Properties.Caption = "Pamti original podatka"
        Me.cb_history_follow_insert_data.Size = New System.Drawing.Size(260, 19)
        Me.cb_history_follow_insert_data.TabIndex = 56
        Me.TM.SettmBindableProperty(Me.cb_history_follow_insert_data, "Checked")
        Me.TM.SettmColumnName(Me.cb_history_follow_insert_data, "history_follow_insert_data")
        Me.TM.SettmDataFormatString(Me.cb_history_follow_insert_data, "")
        Me.TM.SettmDataFormatting(Me.cb_history_follow_insert_data, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        Me.TM.SettmDefaultValue(Me.cb_history_follow_insert_data, "1")
        Me.TM.SettmGroupBy(Me.cb_history_follow_insert_data, "")
        Me.TM.SettmHaving(Me.cb_history_follow_insert_data, "")
        Me.TM.SettmNullValue(Me.cb_history_follow_insert_data, "")
        Me.TM.SettmSelectExpression(Me.cb_history_follow_insert_data, "")
        Me.TM.SettmUseInInsert(Me.cb_history_follow_insert_data, True)
        Me.TM.SettmUseInSelect(Me.cb_history_follow_insert_data, True)
        Me.TM.SettmUseInUpdate(Me.cb_history_follow_insert_data, True)
        '
        'cb_history_follow_insert
        '
        Me.cb_history_follow_insert.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cb_history_follow_insert.Location = New System.Drawing.Point(9, 40)
        Me.cb_history_follow_insert.Name = "cb_history_follow_insert"
        Me.cb_history_follow_insert.Properties.Caption = "Prati unos podataka"
        Me.cb_history_follow_insert.Size = New System.Drawing.Size(245, 19)
        Me.cb_history_follow_insert.TabIndex = 56
        Me.TM.SettmBindableProperty(Me.cb_history_follow_insert, "Checked")
        Me.TM.SettmColumnName(Me.cb_history_follow_insert, "history_follow_insert")
        Me.TM.SettmDataFormatString(Me.cb_history_follow_insert, "")
        Me.TM.SettmDataFormatting(Me.cb_history_follow_insert, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        Me.TM.SettmDefaultValue(Me.cb_history_follow_insert, "1")
        Me.TM.SettmGroupBy(Me.cb_history_follow_insert, "")
        Me.TM.SettmHaving(Me.cb_history_follow_insert, "")
        Me.TM.SettmNullValue(Me.cb_history_follow_insert, "")
        Me.TM.SettmSelectExpression(Me.cb_history_follow_insert, "")
        Me.TM.SettmUseInInsert(Me.cb_history_follow_insert, True)
        Me.TM.SettmUseInSelect(Me.cb_history_follow_insert, True)
        Me.TM.SettmUseInUpdate(Me.cb_history_follow_insert, True)
        '
        'cb_history_follow_open_data
        '
        Me.cb_history_follow_open_data.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cb_history_follow_open_data.Location = New System.Drawing.Point(260, 15)
        Me.cb_history_follow_open_data.Name = "cb_history_follow_open_data"
        Me.cb_history_follow_open_data.Properties.Caption = "Pamti original podatka"
        Me.cb_history_follow_open_data.Size = New System.Drawing.Size(260, 19)
        Me.cb_history_follow_open_data.TabIndex = 56
        Me.TM.SettmBindableProperty(Me.cb_history_follow_open_data, "Checked")
        Me.TM.SettmColumnName(Me.cb_history_follow_open_data, "history_follow_open_data")
        Me.TM.SettmDataFormatString(Me.cb_history_follow_open_data, "")
        Me.TM.SettmDataFormatting(Me.cb_history_follow_open_data, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        Me.TM.SettmDefaultValue(Me.cb_history_follow_open_data, "1")
        Me.TM.SettmGroupBy(Me.cb_history_follow_open_data, "")
        Me.TM.SettmHaving(Me.cb_history_follow_open_data, "")
        Me.TM.SettmNullValue(Me.cb_history_follow_open_data, "")
        Me.TM.SettmSelectExpression(Me.cb_history_follow_open_data, "")
        Me.TM.SettmUseInInsert(Me.cb_history_follow_open_data, True)
        Me.TM.SettmUseInSelect(Me.cb_history_follow_open_data, True)
        Me.TM.SettmUseInUpdate(Me.cb_history_follow_open_data, True)
        '
        'cb_history_follow_open
        '
        Me.cb_history_follow_open.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cb_history_follow_open.Location = New System.Drawing.Point(9, 15)
        Me.cb_history_follow_open.Name = "cb_history_follow_open"
        Me.cb_history_follow_open.Properties.Caption = "Prati otvaranje dijelova programa"
        Me.cb_history_follow_open.Size = New System.Drawing.Size(245, 19)
        Me.cb_history_follow_open.TabIndex = 56
        Me.TM.SettmBindableProperty(Me.cb_history_follow_open, "Checked")
        Me.TM.SettmColumnName(Me.cb_history_follow_open, "history_follow_open")
        Me.TM.SettmDataFormatString(Me.cb_history_follow_open, "")
        Me.TM.SettmDataFormatting(Me.cb_history_follow_open, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        Me.TM.SettmDefaultValue(Me.cb_history_follow_open, "1")
        Me.TM.SettmGroupBy(Me.cb_history_follow_open, "")
        Me.TM.SettmHaving(Me.cb_history_follow_open, "")
        Me.TM.SettmNullValue(Me.cb_history_follow_open, "")
        Me.TM.SettmSelectExpression(Me.cb_history_follow_open, "")
        Me.TM.SettmUseInInsert(Me.cb_history_follow_open, True)
        Me.TM.SettmUseInSelect(Me.cb_history_follow_open, True)
        Me.TM.SettmUseInUpdate(Me.cb_history_follow_open, True)
        '
        'LabelControl4
        '
        Me.LabelControl4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelControl4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl4.LineLocation = DevExpress.XtraEditors.LineLocation.Top
        Me.LabelControl4.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Horizontal
        Me.LabelControl4.LineVisible = True
        Me.LabelControl4.Location = New System.Drawing.Point(5, 177)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(1035, 27)
        Me.LabelControl4.TabIndex = 55
        Me.LabelControl4.Text = "Povijesnost rada na sustavu"
        Me.TM.SettmBindableProperty(Me.LabelControl4, "")
        Me.TM.SettmColumnName(Me.LabelControl4, "")
        Me.TM.SettmDataFormatString(Me.LabelControl4, "")
        Me.TM.SettmDefaultValue(Me.LabelControl4, "")
        Me.TM.SettmGroupBy(Me.LabelControl4, "")
        Me.TM.SettmHaving(Me.LabelControl4, "")
        Me.TM.SettmNullValue(Me.LabelControl4, "")
        Me.TM.SettmSelectExpression(Me.LabelControl4, "")
        Me.LabelControl4.Visible = False
        '
        'PageCalendar
        '
        Me.PageCalendar.Controls.Add(Me.PanelCalendar)
        Me.PageCalendar.Name = "PageCalendar"
        Me.PageCalendar.Size = New System.Drawing.Size(1051, 747)
        Me.PageCalendar.Text = "Kalendar"
        Me.TM.SettmBindableProperty(Me.PageCalendar, "")
        Me.TM.SettmColumnName(Me.PageCalendar, "")
        Me.TM.SettmDataFormatString(Me.PageCalendar, "")
        Me.TM.SettmDefaultValue(Me.PageCalendar, "")
        Me.TM.SettmGroupBy(Me.PageCalendar, "")
        Me.TM.SettmHaving(Me.PageCalendar, "")
        Me.TM.SettmNullValue(Me.PageCalendar, "")
        Me.TM.SettmSelectExpression(Me.PageCalendar, "")
        '
        'PanelCalendar
        '
        Me.PanelCalendar.Controls.Add(Me.ElreVexGroupControl17)
        Me.PanelCalendar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelCalendar.Location = New System.Drawing.Point(0, 0)
        Me.PanelCalendar.Name = "PanelCalendar"
        Me.PanelCalendar.Size = New System.Drawing.Size(1051, 747)
        Me.PanelCalendar.TabIndex = 1
        Me.TM.SettmBindableProperty(Me.PanelCalendar, "")
        Me.TM.SettmColumnName(Me.PanelCalendar, "")
        Me.TM.SettmDataFormatString(Me.PanelCalendar, "")
        Me.TM.SettmDefaultValue(Me.PanelCalendar, "")
        Me.TM.SettmGroupBy(Me.PanelCalendar, "")
        Me.TM.SettmHaving(Me.PanelCalendar, "")
        Me.TM.SettmNullValue(Me.PanelCalendar, "")
        Me.TM.SettmSelectExpression(Me.PanelCalendar, "")
        '
        'ElreVexGroupControl17
        '
        Me.ElreVexGroupControl17.Controls.Add(Me.gcHolidays)
        Me.ElreVexGroupControl17.Controls.Add(Me.PanelControl1)
        Me.ElreVexGroupControl17.Controls.Add(Me.StandaloneBarDockControl1)
        Me.ElreVexGroupControl17.Location = New System.Drawing.Point(9, 14)
        Me.ElreVexGroupControl17.Name = "ElreVexGroupControl17"
        Me.ElreVexGroupControl17.Size = New System.Drawing.Size(400, 400)
        Me.ElreVexGroupControl17.TabIndex = 0
        Me.ElreVexGroupControl17.Text = "Praznici"
        Me.TM.SettmBindableProperty(Me.ElreVexGroupControl17, "")
        Me.TM.SettmColumnName(Me.ElreVexGroupControl17, "")
        Me.TM.SettmDataFormatString(Me.ElreVexGroupControl17, "")
        Me.TM.SettmDefaultValue(Me.ElreVexGroupControl17, "")
        Me.TM.SettmGroupBy(Me.ElreVexGroupControl17, "")
        Me.TM.SettmHaving(Me.ElreVexGroupControl17, "")
        Me.TM.SettmNullValue(Me.ElreVexGroupControl17, "")
        Me.TM.SettmSelectExpression(Me.ElreVexGroupControl17, "")
        '
        'gcHolidays
        '
        Me.gcHolidays.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcHolidays.Location = New System.Drawing.Point(2, 80)
        Me.gcHolidays.MainView = Me.gvHolidays
        Me.gcHolidays.MenuManager = Me.BM
        Me.gcHolidays.Name = "gcHolidays"
        Me.gcHolidays.Size = New System.Drawing.Size(396, 318)
        Me.gcHolidays.TabIndex = 2
        Me.TM.SettmBindableProperty(Me.gcHolidays, "")
        Me.TM.SettmColumnName(Me.gcHolidays, "")
        Me.TM.SettmDataFormatString(Me.gcHolidays, "")
        Me.TM.SettmDefaultValue(Me.gcHolidays, "")
        Me.TM.SettmGroupBy(Me.gcHolidays, "")
        Me.TM.SettmHaving(Me.gcHolidays, "")
        Me.TM.SettmNullValue(Me.gcHolidays, "")
        Me.TM.SettmSelectExpression(Me.gcHolidays, "")
        Me.gcHolidays.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvHolidays})
        '
        'gvHolidays
        '
        Me.gvHolidays.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.ColHolidayId, Me.ColHolidayDate, Me.ColHolidayName})
        Me.gvHolidays.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.gvHolidays.GridControl = Me.gcHolidays
        Me.gvHolidays.Name = "gvHolidays"
        Me.gvHolidays.OptionsBehavior.Editable = False
        Me.gvHolidays.OptionsBehavior.ReadOnly = True
        Me.gvHolidays.OptionsCustomization.AllowFilter = False
        Me.gvHolidays.OptionsFilter.AllowColumnMRUFilterList = False
        Me.gvHolidays.OptionsFilter.AllowFilterEditor = False
        Me.gvHolidays.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.gvHolidays.OptionsFilter.AllowMRUFilterList = False
        Me.gvHolidays.OptionsSelection.EnableAppearanceFocusedCell = False
    End Sub

End Class
