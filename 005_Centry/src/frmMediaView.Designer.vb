<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMediaView
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SMSDateProcessed = New DevExpress.XtraEditors.LabelControl()
        Me.ElreVexSpaceLabel4 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.TC = New DevExpress.XtraTab.XtraTabControl()
        Me.PageSMS = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelSMS = New DevExpress.XtraEditors.PanelControl()
        Me.SMSBody = New DevExpress.XtraEditors.MemoEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.ElreVexSpaceLabel1 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.SMSFromTo = New DevExpress.XtraEditors.LabelControl()
        Me.PageEmail = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelEmail = New DevExpress.XtraEditors.PanelControl()
        Me.EMailBody = New DevExpress.XtraEditors.MemoEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.ElreVexSpaceLabel5 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.EMailSubject = New DevExpress.XtraEditors.LabelControl()
        Me.ElreVexSpaceLabel2 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.EMailFromTo = New DevExpress.XtraEditors.LabelControl()
        Me.ElreVexSpaceLabel3 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.EMailDateProcessed = New DevExpress.XtraEditors.LabelControl()
        Me.PageCall = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelCall = New DevExpress.XtraEditors.PanelControl()
        Me.CallPlayer = New Centry.NaudioUserControl()
        Me.ElreVexSpaceLabel6 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.CallNoFileMessage = New DevExpress.XtraEditors.LabelControl()
        Me.CallState = New DevExpress.XtraEditors.LabelControl()
        Me.ElreVexSpaceLabel9 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.CallDirection = New DevExpress.XtraEditors.LabelControl()
        Me.ElreVexSpaceLabel7 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.CallFromTo = New DevExpress.XtraEditors.LabelControl()
        Me.ElreVexSpaceLabel10 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.CallDuration = New DevExpress.XtraEditors.LabelControl()
        Me.ElreVexSpaceLabel8 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.CallDateProcessed = New DevExpress.XtraEditors.LabelControl()
        Me.MainPanel = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.pb_izlaz = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.popup_communication_log = New DevExpress.XtraEditors.PopupContainerEdit()
        CType(Me.TC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TC.SuspendLayout()
        Me.PageSMS.SuspendLayout()
        CType(Me.PanelSMS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelSMS.SuspendLayout()
        CType(Me.SMSBody.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PageEmail.SuspendLayout()
        CType(Me.PanelEmail, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEmail.SuspendLayout()
        CType(Me.EMailBody.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PageCall.SuspendLayout()
        CType(Me.PanelCall, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelCall.SuspendLayout()
        CType(Me.MainPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainPanel.SuspendLayout()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.popup_communication_log.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SMSDateProcessed
        '
        Me.SMSDateProcessed.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SMSDateProcessed.Location = New System.Drawing.Point(109, 14)
        Me.SMSDateProcessed.Name = "SMSDateProcessed"
        Me.SMSDateProcessed.Size = New System.Drawing.Size(5, 13)
        Me.SMSDateProcessed.TabIndex = 344
        Me.SMSDateProcessed.Text = "-"
        '
        'ElreVexSpaceLabel4
        '
        Me.ElreVexSpaceLabel4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel4.FillEmptySpace = True
        Me.ElreVexSpaceLabel4.Location = New System.Drawing.Point(15, 14)
        Me.ElreVexSpaceLabel4.Name = "ElreVexSpaceLabel4"
        Me.ElreVexSpaceLabel4.Size = New System.Drawing.Size(88, 13)
        Me.ElreVexSpaceLabel4.TabIndex = 343
        Me.ElreVexSpaceLabel4.Text = "Datum slanja"
        '
        'TC
        '
        Me.TC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TC.Location = New System.Drawing.Point(0, 0)
        Me.TC.Name = "TC"
        Me.TC.SelectedTabPage = Me.PageSMS
        Me.TC.Size = New System.Drawing.Size(568, 403)
        Me.TC.TabIndex = 345
        Me.TC.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.PageSMS, Me.PageEmail, Me.PageCall})
        Me.TC.Visible = False
        '
        'PageSMS
        '
        Me.PageSMS.Controls.Add(Me.PanelSMS)
        Me.PageSMS.Name = "PageSMS"
        Me.PageSMS.Size = New System.Drawing.Size(562, 375)
        Me.PageSMS.Text = "SMS"
        '
        'PanelSMS
        '
        Me.PanelSMS.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelSMS.Controls.Add(Me.SMSBody)
        Me.PanelSMS.Controls.Add(Me.LabelControl3)
        Me.PanelSMS.Controls.Add(Me.ElreVexSpaceLabel1)
        Me.PanelSMS.Controls.Add(Me.SMSFromTo)
        Me.PanelSMS.Controls.Add(Me.ElreVexSpaceLabel4)
        Me.PanelSMS.Controls.Add(Me.SMSDateProcessed)
        Me.PanelSMS.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelSMS.Location = New System.Drawing.Point(0, 0)
        Me.PanelSMS.Name = "PanelSMS"
        Me.PanelSMS.Size = New System.Drawing.Size(562, 375)
        Me.PanelSMS.TabIndex = 347
        Me.PanelSMS.Visible = False
        '
        'SMSBody
        '
        Me.SMSBody.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.SMSBody.Location = New System.Drawing.Point(15, 75)
        Me.SMSBody.Name = "SMSBody"
        Me.SMSBody.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.SMSBody.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.SMSBody.Properties.ReadOnly = True
        Me.SMSBody.Size = New System.Drawing.Size(532, 283)
        Me.SMSBody.TabIndex = 345
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelControl3.Location = New System.Drawing.Point(18, 56)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(37, 13)
        Me.LabelControl3.TabIndex = 344
        Me.LabelControl3.Text = "Poruka:"
        '
        'ElreVexSpaceLabel1
        '
        Me.ElreVexSpaceLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel1.FillEmptySpace = True
        Me.ElreVexSpaceLabel1.Location = New System.Drawing.Point(15, 33)
        Me.ElreVexSpaceLabel1.Name = "ElreVexSpaceLabel1"
        Me.ElreVexSpaceLabel1.Size = New System.Drawing.Size(88, 13)
        Me.ElreVexSpaceLabel1.TabIndex = 343
        Me.ElreVexSpaceLabel1.Text = "Primatelj"
        '
        'SMSFromTo
        '
        Me.SMSFromTo.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SMSFromTo.Location = New System.Drawing.Point(109, 33)
        Me.SMSFromTo.Name = "SMSFromTo"
        Me.SMSFromTo.Size = New System.Drawing.Size(5, 13)
        Me.SMSFromTo.TabIndex = 344
        Me.SMSFromTo.Text = "-"
        '
        'PageEmail
        '
        Me.PageEmail.Controls.Add(Me.PanelEmail)
        Me.PageEmail.Name = "PageEmail"
        Me.PageEmail.Size = New System.Drawing.Size(562, 375)
        Me.PageEmail.Text = "Email"
        '
        'PanelEmail
        '
        Me.PanelEmail.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelEmail.Controls.Add(Me.EMailBody)
        Me.PanelEmail.Controls.Add(Me.LabelControl1)
        Me.PanelEmail.Controls.Add(Me.ElreVexSpaceLabel5)
        Me.PanelEmail.Controls.Add(Me.EMailSubject)
        Me.PanelEmail.Controls.Add(Me.ElreVexSpaceLabel2)
        Me.PanelEmail.Controls.Add(Me.EMailFromTo)
        Me.PanelEmail.Controls.Add(Me.ElreVexSpaceLabel3)
        Me.PanelEmail.Controls.Add(Me.EMailDateProcessed)
        Me.PanelEmail.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEmail.Location = New System.Drawing.Point(0, 0)
        Me.PanelEmail.Name = "PanelEmail"
        Me.PanelEmail.Size = New System.Drawing.Size(562, 375)
        Me.PanelEmail.TabIndex = 347
        Me.PanelEmail.Visible = False
        '
        'EMailBody
        '
        Me.EMailBody.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.EMailBody.Location = New System.Drawing.Point(15, 92)
        Me.EMailBody.Name = "EMailBody"
        Me.EMailBody.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.EMailBody.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.EMailBody.Properties.ReadOnly = True
        Me.EMailBody.Size = New System.Drawing.Size(532, 267)
        Me.EMailBody.TabIndex = 351
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelControl1.Location = New System.Drawing.Point(18, 73)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(37, 13)
        Me.LabelControl1.TabIndex = 348
        Me.LabelControl1.Text = "Poruka:"
        '
        'ElreVexSpaceLabel5
        '
        Me.ElreVexSpaceLabel5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel5.FillEmptySpace = True
        Me.ElreVexSpaceLabel5.Location = New System.Drawing.Point(15, 53)
        Me.ElreVexSpaceLabel5.Name = "ElreVexSpaceLabel5"
        Me.ElreVexSpaceLabel5.Size = New System.Drawing.Size(88, 13)
        Me.ElreVexSpaceLabel5.TabIndex = 346
        Me.ElreVexSpaceLabel5.Text = "Naslov"
        '
        'EMailSubject
        '
        Me.EMailSubject.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.EMailSubject.Location = New System.Drawing.Point(109, 53)
        Me.EMailSubject.Name = "EMailSubject"
        Me.EMailSubject.Size = New System.Drawing.Size(5, 13)
        Me.EMailSubject.TabIndex = 349
        Me.EMailSubject.Text = "-"
        '
        'ElreVexSpaceLabel2
        '
        Me.ElreVexSpaceLabel2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel2.FillEmptySpace = True
        Me.ElreVexSpaceLabel2.Location = New System.Drawing.Point(15, 34)
        Me.ElreVexSpaceLabel2.Name = "ElreVexSpaceLabel2"
        Me.ElreVexSpaceLabel2.Size = New System.Drawing.Size(88, 13)
        Me.ElreVexSpaceLabel2.TabIndex = 346
        Me.ElreVexSpaceLabel2.Text = "Primatelj"
        '
        'EMailFromTo
        '
        Me.EMailFromTo.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.EMailFromTo.Location = New System.Drawing.Point(109, 34)
        Me.EMailFromTo.Name = "EMailFromTo"
        Me.EMailFromTo.Size = New System.Drawing.Size(5, 13)
        Me.EMailFromTo.TabIndex = 349
        Me.EMailFromTo.Text = "-"
        '
        'ElreVexSpaceLabel3
        '
        Me.ElreVexSpaceLabel3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel3.FillEmptySpace = True
        Me.ElreVexSpaceLabel3.Location = New System.Drawing.Point(15, 15)
        Me.ElreVexSpaceLabel3.Name = "ElreVexSpaceLabel3"
        Me.ElreVexSpaceLabel3.Size = New System.Drawing.Size(88, 13)
        Me.ElreVexSpaceLabel3.TabIndex = 347
        Me.ElreVexSpaceLabel3.Text = "Datum slanja"
        '
        'EMailDateProcessed
        '
        Me.EMailDateProcessed.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.EMailDateProcessed.Location = New System.Drawing.Point(109, 15)
        Me.EMailDateProcessed.Name = "EMailDateProcessed"
        Me.EMailDateProcessed.Size = New System.Drawing.Size(5, 13)
        Me.EMailDateProcessed.TabIndex = 350
        Me.EMailDateProcessed.Text = "-"
        '
        'PageCall
        '
        Me.PageCall.Controls.Add(Me.PanelCall)
        Me.PageCall.Name = "PageCall"
        Me.PageCall.Size = New System.Drawing.Size(562, 375)
        Me.PageCall.Text = "Call"
        '
        'PanelCall
        '
        Me.PanelCall.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelCall.Controls.Add(Me.CallPlayer)
        Me.PanelCall.Controls.Add(Me.ElreVexSpaceLabel6)
        Me.PanelCall.Controls.Add(Me.CallNoFileMessage)
        Me.PanelCall.Controls.Add(Me.CallState)
        Me.PanelCall.Controls.Add(Me.ElreVexSpaceLabel9)
        Me.PanelCall.Controls.Add(Me.CallDirection)
        Me.PanelCall.Controls.Add(Me.ElreVexSpaceLabel7)
        Me.PanelCall.Controls.Add(Me.CallFromTo)
        Me.PanelCall.Controls.Add(Me.ElreVexSpaceLabel10)
        Me.PanelCall.Controls.Add(Me.CallDuration)
        Me.PanelCall.Controls.Add(Me.ElreVexSpaceLabel8)
        Me.PanelCall.Controls.Add(Me.CallDateProcessed)
        Me.PanelCall.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelCall.Location = New System.Drawing.Point(0, 0)
        Me.PanelCall.Name = "PanelCall"
        Me.PanelCall.Size = New System.Drawing.Size(562, 375)
        Me.PanelCall.TabIndex = 347
        Me.PanelCall.Visible = False
        '
        'CallPlayer
        '
        Me.CallPlayer.ChunkStream = Nothing
        Me.CallPlayer.FileName = Nothing
        Me.CallPlayer.FileStream2 = Nothing
        Me.CallPlayer.Location = New System.Drawing.Point(15, 154)
        Me.CallPlayer.Name = "CallPlayer"
        Me.CallPlayer.PlayerStatus = Centry.NaudioUserControl.PLAYER_STATUS.NONE
        Me.CallPlayer.Size = New System.Drawing.Size(529, 119)
        Me.CallPlayer.TabIndex = 357
        Me.CallPlayer.WaveFormVisible = True
        '
        'ElreVexSpaceLabel6
        '
        Me.ElreVexSpaceLabel6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel6.FillEmptySpace = True
        Me.ElreVexSpaceLabel6.Location = New System.Drawing.Point(15, 91)
        Me.ElreVexSpaceLabel6.Name = "ElreVexSpaceLabel6"
        Me.ElreVexSpaceLabel6.Size = New System.Drawing.Size(88, 13)
        Me.ElreVexSpaceLabel6.TabIndex = 351
        Me.ElreVexSpaceLabel6.Text = "Status"
        '
        'CallNoFileMessage
        '
        Me.CallNoFileMessage.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CallNoFileMessage.Location = New System.Drawing.Point(15, 135)
        Me.CallNoFileMessage.Name = "CallNoFileMessage"
        Me.CallNoFileMessage.Size = New System.Drawing.Size(168, 13)
        Me.CallNoFileMessage.TabIndex = 354
        Me.CallNoFileMessage.Text = "Snimljeni razgovor ne postoji."
        Me.CallNoFileMessage.Visible = False
        '
        'CallState
        '
        Me.CallState.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CallState.Location = New System.Drawing.Point(109, 91)
        Me.CallState.Name = "CallState"
        Me.CallState.Size = New System.Drawing.Size(5, 13)
        Me.CallState.TabIndex = 354
        Me.CallState.Text = "-"
        '
        'ElreVexSpaceLabel9
        '
        Me.ElreVexSpaceLabel9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel9.FillEmptySpace = True
        Me.ElreVexSpaceLabel9.Location = New System.Drawing.Point(15, 53)
        Me.ElreVexSpaceLabel9.Name = "ElreVexSpaceLabel9"
        Me.ElreVexSpaceLabel9.Size = New System.Drawing.Size(88, 13)
        Me.ElreVexSpaceLabel9.TabIndex = 352
        Me.ElreVexSpaceLabel9.Text = "Smjer"
        '
        'CallDirection
        '
        Me.CallDirection.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CallDirection.Location = New System.Drawing.Point(109, 53)
        Me.CallDirection.Name = "CallDirection"
        Me.CallDirection.Size = New System.Drawing.Size(5, 13)
        Me.CallDirection.TabIndex = 355
        Me.CallDirection.Text = "-"
        '
        'ElreVexSpaceLabel7
        '
        Me.ElreVexSpaceLabel7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel7.FillEmptySpace = True
        Me.ElreVexSpaceLabel7.Location = New System.Drawing.Point(15, 72)
        Me.ElreVexSpaceLabel7.Name = "ElreVexSpaceLabel7"
        Me.ElreVexSpaceLabel7.Size = New System.Drawing.Size(88, 13)
        Me.ElreVexSpaceLabel7.TabIndex = 352
        Me.ElreVexSpaceLabel7.Text = "Broj"
        '
        'CallFromTo
        '
        Me.CallFromTo.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CallFromTo.Location = New System.Drawing.Point(109, 72)
        Me.CallFromTo.Name = "CallFromTo"
        Me.CallFromTo.Size = New System.Drawing.Size(5, 13)
        Me.CallFromTo.TabIndex = 355
        Me.CallFromTo.Text = "-"
        '
        'ElreVexSpaceLabel10
        '
        Me.ElreVexSpaceLabel10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel10.FillEmptySpace = True
        Me.ElreVexSpaceLabel10.Location = New System.Drawing.Point(15, 34)
        Me.ElreVexSpaceLabel10.Name = "ElreVexSpaceLabel10"
        Me.ElreVexSpaceLabel10.Size = New System.Drawing.Size(88, 13)
        Me.ElreVexSpaceLabel10.TabIndex = 353
        Me.ElreVexSpaceLabel10.Text = "Trajanje"
        '
        'CallDuration
        '
        Me.CallDuration.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CallDuration.Location = New System.Drawing.Point(109, 34)
        Me.CallDuration.Name = "CallDuration"
        Me.CallDuration.Size = New System.Drawing.Size(5, 13)
        Me.CallDuration.TabIndex = 356
        Me.CallDuration.Text = "-"
        '
        'ElreVexSpaceLabel8
        '
        Me.ElreVexSpaceLabel8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel8.FillEmptySpace = True
        Me.ElreVexSpaceLabel8.Location = New System.Drawing.Point(15, 15)
        Me.ElreVexSpaceLabel8.Name = "ElreVexSpaceLabel8"
        Me.ElreVexSpaceLabel8.Size = New System.Drawing.Size(88, 13)
        Me.ElreVexSpaceLabel8.TabIndex = 353
        Me.ElreVexSpaceLabel8.Text = "Vrijeme poziva"
        '
        'CallDateProcessed
        '
        Me.CallDateProcessed.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CallDateProcessed.Location = New System.Drawing.Point(109, 15)
        Me.CallDateProcessed.Name = "CallDateProcessed"
        Me.CallDateProcessed.Size = New System.Drawing.Size(5, 13)
        Me.CallDateProcessed.TabIndex = 356
        Me.CallDateProcessed.Text = "-"
        '
        'MainPanel
        '
        Me.MainPanel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.MainPanel.Controls.Add(Me.TC)
        Me.MainPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainPanel.Location = New System.Drawing.Point(5, 5)
        Me.MainPanel.Name = "MainPanel"
        Me.MainPanel.Size = New System.Drawing.Size(568, 403)
        Me.MainPanel.TabIndex = 346
        '
        'PanelControl5
        '
        Me.PanelControl5.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl5.Controls.Add(Me.pb_izlaz)
        Me.PanelControl5.Controls.Add(Me.popup_communication_log)
        Me.PanelControl5.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl5.Location = New System.Drawing.Point(5, 408)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(568, 34)
        Me.PanelControl5.TabIndex = 346
        '
        'pb_izlaz
        '
        Me.pb_izlaz.AllowFocus = False
        Me.pb_izlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_izlaz.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_izlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.pb_izlaz.Image = Global.Centry.My.Resources.Resources.exit_16
        Me.pb_izlaz.Location = New System.Drawing.Point(488, 4)
        Me.pb_izlaz.Name = "pb_izlaz"
        Me.pb_izlaz.Size = New System.Drawing.Size(75, 23)
        Me.pb_izlaz.TabIndex = 103
        Me.pb_izlaz.Text = "Izlaz"
        '
        'popup_communication_log
        '
        Me.popup_communication_log.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.popup_communication_log.EditValue = "Zapisi"
        Me.popup_communication_log.Location = New System.Drawing.Point(16, 6)
        Me.popup_communication_log.Name = "popup_communication_log"
        Me.popup_communication_log.Properties.AllowFocused = False
        Me.popup_communication_log.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-5, DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.popup_communication_log.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.popup_communication_log.Size = New System.Drawing.Size(75, 20)
        Me.popup_communication_log.TabIndex = 104
        '
        'frmMediaView
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.pb_izlaz
        Me.ClientSize = New System.Drawing.Size(578, 447)
        Me.Controls.Add(Me.MainPanel)
        Me.Controls.Add(Me.PanelControl5)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMediaView"
        Me.Padding = New System.Windows.Forms.Padding(5)
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Media zapis"
        CType(Me.TC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TC.ResumeLayout(False)
        Me.PageSMS.ResumeLayout(False)
        CType(Me.PanelSMS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelSMS.ResumeLayout(False)
        Me.PanelSMS.PerformLayout()
        CType(Me.SMSBody.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PageEmail.ResumeLayout(False)
        CType(Me.PanelEmail, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEmail.ResumeLayout(False)
        Me.PanelEmail.PerformLayout()
        CType(Me.EMailBody.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PageCall.ResumeLayout(False)
        CType(Me.PanelCall, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelCall.ResumeLayout(False)
        Me.PanelCall.PerformLayout()
        CType(Me.MainPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainPanel.ResumeLayout(False)
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        CType(Me.popup_communication_log.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SMSDateProcessed As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ElreVexSpaceLabel4 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents TC As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents PageSMS As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents PanelSMS As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PageEmail As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents PanelEmail As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PageCall As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents PanelCall As DevExpress.XtraEditors.PanelControl
    Friend WithEvents MainPanel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl5 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pb_izlaz As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents ElreVexSpaceLabel1 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents SMSFromTo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SMSBody As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents EMailBody As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ElreVexSpaceLabel5 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents EMailSubject As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ElreVexSpaceLabel2 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents EMailFromTo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ElreVexSpaceLabel3 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents EMailDateProcessed As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ElreVexSpaceLabel6 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents CallState As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ElreVexSpaceLabel7 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents CallFromTo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ElreVexSpaceLabel8 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents CallDateProcessed As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ElreVexSpaceLabel9 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents CallDirection As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CallPlayer As NaudioUserControl
    Friend WithEvents ElreVexSpaceLabel10 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents CallDuration As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CallNoFileMessage As DevExpress.XtraEditors.LabelControl
    Friend WithEvents popup_communication_log As DevExpress.XtraEditors.PopupContainerEdit
End Class
