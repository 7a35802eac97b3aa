<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWorkflowItem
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
        Me.components = New System.ComponentModel.Container()
        Me.pb_izlaz = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_spremi = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.ItemName = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.ElreVexSpaceLabel4 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel3 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ItemDescription = New ObdaBex.Workspace.ElreVexMemoEdit()
        Me.ElreVexSpaceLabel1 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ItemActive = New ObdaBex.Workspace.ElreVexCheckEdit()
        Me.ItemStatus = New Centry.ChooserControl()
        Me.BM = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.ItemCallCenter = New DevExpress.XtraBars.BarCheckItem()
        Me.ItemDocumentation = New DevExpress.XtraBars.BarCheckItem()
        Me.ItemEmail = New DevExpress.XtraBars.BarCheckItem()
        Me.ItemVoice = New DevExpress.XtraBars.BarCheckItem()
        Me.ItemSMS = New DevExpress.XtraBars.BarCheckItem()
        Me.ItemCustom = New DevExpress.XtraBars.BarCheckItem()
        Me.SBD = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.ItemMainPanel = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.TC1 = New ObdaBex.Workspace.ElreVexXtraTabControl()
        Me.PageCallCenter = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelCallCentar = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.PageDocument = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelDocument = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.PageEmail = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelEmail = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.PageVoice = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelVoice = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.PageSMS = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelSMS = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.PageCustomAction = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelCustomAction = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.TriggersControl = New Centry.WorkflowItemTriggersControl()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemDescription.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemActive.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemMainPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ItemMainPanel.SuspendLayout()
        CType(Me.TC1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TC1.SuspendLayout()
        Me.PageCallCenter.SuspendLayout()
        CType(Me.PanelCallCentar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PageDocument.SuspendLayout()
        CType(Me.PanelDocument, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PageEmail.SuspendLayout()
        CType(Me.PanelEmail, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PageVoice.SuspendLayout()
        CType(Me.PanelVoice, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PageSMS.SuspendLayout()
        CType(Me.PanelSMS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PageCustomAction.SuspendLayout()
        CType(Me.PanelCustomAction, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pb_izlaz
        '
        Me.pb_izlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_izlaz.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_izlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.pb_izlaz.Image = My.Resources.Resources.exit_16
        Me.pb_izlaz.Location = New System.Drawing.Point(851, 411)
        Me.pb_izlaz.Name = "pb_izlaz"
        Me.pb_izlaz.Size = New System.Drawing.Size(75, 23)
        Me.pb_izlaz.TabIndex = 101
        Me.pb_izlaz.Text = "Izlaz"
        '
        'pb_spremi
        '
        Me.pb_spremi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_spremi.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_spremi.Enabled = False
        Me.pb_spremi.Image = My.Resources.Resources.save_16
        Me.pb_spremi.Location = New System.Drawing.Point(770, 411)
        Me.pb_spremi.Name = "pb_spremi"
        Me.pb_spremi.Size = New System.Drawing.Size(75, 23)
        Me.pb_spremi.TabIndex = 100
        Me.pb_spremi.Text = "Spremi"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.EditValue = My.Resources.Resources.workflow_48
        Me.PictureEdit1.Location = New System.Drawing.Point(12, 12)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.AllowFocused = False
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ReadOnly = True
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Size = New System.Drawing.Size(49, 52)
        Me.PictureEdit1.TabIndex = 309
        '
        'ItemName
        '
        Me.ItemName.EnterMoveNextControl = True
        Me.ItemName.Location = New System.Drawing.Point(183, 12)
        Me.ItemName.Name = "ItemName"
        Me.ItemName.Properties.MaxLength = 1000
        Me.ItemName.Size = New System.Drawing.Size(320, 20)
        Me.ItemName.TabIndex = 0
        '
        'ElreVexSpaceLabel4
        '
        Me.ElreVexSpaceLabel4.AutoSizeMode = CType(3, DevExpress.XtraEditors.LabelAutoSizeMode)
        Me.ElreVexSpaceLabel4.FillEmptySpace = True
        Me.ElreVexSpaceLabel4.Location = New System.Drawing.Point(70, 41)
        Me.ElreVexSpaceLabel4.Name = "ElreVexSpaceLabel4"
        Me.ElreVexSpaceLabel4.Size = New System.Drawing.Size(107, 13)
        Me.ElreVexSpaceLabel4.TabIndex = 308
        Me.ElreVexSpaceLabel4.Text = "Status"
        '
        'ElreVexSpaceLabel3
        '
        Me.ElreVexSpaceLabel3.AutoSizeMode = CType(3, DevExpress.XtraEditors.LabelAutoSizeMode)
        Me.ElreVexSpaceLabel3.FillEmptySpace = True
        Me.ElreVexSpaceLabel3.Location = New System.Drawing.Point(70, 15)
        Me.ElreVexSpaceLabel3.Name = "ElreVexSpaceLabel3"
        Me.ElreVexSpaceLabel3.Size = New System.Drawing.Size(107, 13)
        Me.ElreVexSpaceLabel3.TabIndex = 307
        Me.ElreVexSpaceLabel3.Text = "Naziv"
        '
        'ItemDescription
        '
        Me.ItemDescription.Location = New System.Drawing.Point(183, 64)
        Me.ItemDescription.Name = "ItemDescription"
        Me.ItemDescription.Properties.MaxLength = 4000
        Me.ItemDescription.Size = New System.Drawing.Size(320, 83)
        Me.ItemDescription.TabIndex = 2
        '
        'ElreVexSpaceLabel1
        '
        Me.ElreVexSpaceLabel1.AutoSizeMode = CType(3, DevExpress.XtraEditors.LabelAutoSizeMode)
        Me.ElreVexSpaceLabel1.FillEmptySpace = True
        Me.ElreVexSpaceLabel1.Location = New System.Drawing.Point(70, 67)
        Me.ElreVexSpaceLabel1.Name = "ElreVexSpaceLabel1"
        Me.ElreVexSpaceLabel1.Size = New System.Drawing.Size(107, 13)
        Me.ElreVexSpaceLabel1.TabIndex = 311
        Me.ElreVexSpaceLabel1.Text = "Opis"
        '
        'ItemActive
        '
        Me.ItemActive.EnterMoveNextControl = True
        Me.ItemActive.Location = New System.Drawing.Point(10, 128)
        Me.ItemActive.Name = "ItemActive"
        Me.ItemActive.Properties.Caption = "Aktivna stavka"
        Me.ItemActive.Size = New System.Drawing.Size(158, 19)
        Me.ItemActive.TabIndex = 3
        '
        'ItemStatus
        '
        Me.ItemStatus.CentryAddNewAllowed = True
        Me.ItemStatus.CentryDataObjectType = mdlEnumerators.DataObjectType.Status
        Me.ItemStatus.CentryEnabledEntry = True
        Me.ItemStatus.CentryEnabledFinder = True
        Me.ItemStatus.CentryReadOnly = False
        Me.ItemStatus.CentryRemoveAllowed = True
        Me.ItemStatus.CentryShowOnlyButton = False
        Me.ItemStatus.CentryWhere = ""
        Me.ItemStatus.ID = Nothing
        Me.ItemStatus.Location = New System.Drawing.Point(183, 38)
        Me.ItemStatus.Name = "ItemStatus"
        Me.ItemStatus.Size = New System.Drawing.Size(320, 20)
        Me.ItemStatus.TabIndex = 1
        '
        'BM
        '
        Me.BM.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar2})
        Me.BM.DockControls.Add(Me.barDockControlTop)
        Me.BM.DockControls.Add(Me.barDockControlBottom)
        Me.BM.DockControls.Add(Me.barDockControlLeft)
        Me.BM.DockControls.Add(Me.barDockControlRight)
        Me.BM.DockControls.Add(Me.SBD)
        Me.BM.Form = Me
        Me.BM.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.ItemCallCenter, Me.ItemDocumentation, Me.ItemEmail, Me.ItemSMS, Me.ItemVoice, Me.ItemCustom})
        Me.BM.MainMenu = Me.Bar2
        Me.BM.MaxItemId = 12
        '
        'Bar2
        '
        Me.Bar2.BarName = "Main menu"
        Me.Bar2.DockCol = 0
        Me.Bar2.DockRow = 0
        Me.Bar2.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.Bar2.FloatLocation = New System.Drawing.Point(182, 368)
        Me.Bar2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.ItemCallCenter), New DevExpress.XtraBars.LinkPersistInfo(Me.ItemDocumentation), New DevExpress.XtraBars.LinkPersistInfo(Me.ItemEmail), New DevExpress.XtraBars.LinkPersistInfo(Me.ItemVoice), New DevExpress.XtraBars.LinkPersistInfo(Me.ItemSMS), New DevExpress.XtraBars.LinkPersistInfo(Me.ItemCustom)})
        Me.Bar2.OptionsBar.AllowQuickCustomization = False
        Me.Bar2.OptionsBar.DisableClose = True
        Me.Bar2.OptionsBar.DisableCustomization = True
        Me.Bar2.OptionsBar.DrawDragBorder = False
        Me.Bar2.OptionsBar.MultiLine = True
        Me.Bar2.OptionsBar.UseWholeRow = True
        Me.Bar2.StandaloneBarDockControl = Me.SBD
        Me.Bar2.Text = "Main menu"
        '
        'ItemCallCenter
        '
        Me.ItemCallCenter.Caption = "Pozivni centar"
        Me.ItemCallCenter.Glyph = My.Resources.Resources.ios_call_centar_32
        Me.ItemCallCenter.GroupIndex = 1
        Me.ItemCallCenter.Id = 0
        Me.ItemCallCenter.Name = "ItemCallCenter"
        '
        'ItemDocumentation
        '
        Me.ItemDocumentation.Caption = "Dokumentacija"
        Me.ItemDocumentation.Glyph = My.Resources.Resources.ios_document_32
        Me.ItemDocumentation.GroupIndex = 1
        Me.ItemDocumentation.Id = 6
        Me.ItemDocumentation.Name = "ItemDocumentation"
        '
        'ItemEmail
        '
        Me.ItemEmail.Caption = "E-mail poruka"
        Me.ItemEmail.Glyph = My.Resources.Resources.ios_mail_32
        Me.ItemEmail.GroupIndex = 1
        Me.ItemEmail.Id = 7
        Me.ItemEmail.Name = "ItemEmail"
        '
        'ItemVoice
        '
        Me.ItemVoice.Caption = "Glasovna poruka"
        Me.ItemVoice.Glyph = My.Resources.Resources.ios_voice_32
        Me.ItemVoice.GroupIndex = 1
        Me.ItemVoice.Id = 10
        Me.ItemVoice.Name = "ItemVoice"
        '
        'ItemSMS
        '
        Me.ItemSMS.Caption = "SMS poruka"
        Me.ItemSMS.Glyph = My.Resources.Resources.ios_sms_32
        Me.ItemSMS.GroupIndex = 1
        Me.ItemSMS.Id = 9
        Me.ItemSMS.Name = "ItemSMS"
        '
        'ItemCustom
        '
        Me.ItemCustom.Caption = "Proizvoljna akcija"
        Me.ItemCustom.Glyph = My.Resources.Resources.ios_administration_32
        Me.ItemCustom.GroupIndex = 1
        Me.ItemCustom.Id = 11
        Me.ItemCustom.Name = "ItemCustom"
        '
        'SBD
        '
        Me.SBD.CausesValidation = False
        Me.SBD.Location = New System.Drawing.Point(12, 157)
        Me.SBD.Name = "SBD"
        Me.SBD.Size = New System.Drawing.Size(491, 40)
        Me.SBD.Text = "StandaloneBarDockControl1"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(938, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 446)
        Me.barDockControlBottom.Size = New System.Drawing.Size(938, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 446)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(938, 0)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 446)
        '
        'ItemMainPanel
        '
        Me.ItemMainPanel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ItemMainPanel.Controls.Add(Me.TC1)
        Me.ItemMainPanel.Location = New System.Drawing.Point(12, 203)
        Me.ItemMainPanel.Name = "ItemMainPanel"
        Me.ItemMainPanel.Size = New System.Drawing.Size(491, 202)
        Me.ItemMainPanel.TabIndex = 317
        '
        'TC1
        '
        Me.TC1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TC1.Location = New System.Drawing.Point(0, 0)
        Me.TC1.Name = "TC1"
        Me.TC1.SelectedTabPage = Me.PageCallCenter
        Me.TC1.Size = New System.Drawing.Size(491, 202)
        Me.TC1.TabIndex = 0
        Me.TC1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.PageCallCenter, Me.PageDocument, Me.PageEmail, Me.PageVoice, Me.PageSMS, Me.PageCustomAction})
        Me.TC1.Visible = False
        '
        'PageCallCenter
        '
        Me.PageCallCenter.Controls.Add(Me.PanelCallCentar)
        Me.PageCallCenter.Name = "PageCallCenter"
        Me.PageCallCenter.Size = New System.Drawing.Size(485, 174)
        Me.PageCallCenter.Text = "Call center"
        '
        'PanelCallCentar
        '
        Me.PanelCallCentar.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PanelCallCentar.Appearance.Options.UseBackColor = True
        Me.PanelCallCentar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelCallCentar.Location = New System.Drawing.Point(0, 0)
        Me.PanelCallCentar.Name = "PanelCallCentar"
        Me.PanelCallCentar.Size = New System.Drawing.Size(485, 174)
        Me.PanelCallCentar.TabIndex = 0
        '
        'PageDocument
        '
        Me.PageDocument.Controls.Add(Me.PanelDocument)
        Me.PageDocument.Name = "PageDocument"
        Me.PageDocument.Size = New System.Drawing.Size(485, 174)
        Me.PageDocument.Text = "Document"
        '
        'PanelDocument
        '
        Me.PanelDocument.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PanelDocument.Appearance.Options.UseBackColor = True
        Me.PanelDocument.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelDocument.Location = New System.Drawing.Point(0, 0)
        Me.PanelDocument.Name = "PanelDocument"
        Me.PanelDocument.Size = New System.Drawing.Size(485, 174)
        Me.PanelDocument.TabIndex = 1
        '
        'PageEmail
        '
        Me.PageEmail.Controls.Add(Me.PanelEmail)
        Me.PageEmail.Name = "PageEmail"
        Me.PageEmail.Size = New System.Drawing.Size(485, 174)
        Me.PageEmail.Text = "E-mail"
        '
        'PanelEmail
        '
        Me.PanelEmail.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PanelEmail.Appearance.Options.UseBackColor = True
        Me.PanelEmail.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEmail.Location = New System.Drawing.Point(0, 0)
        Me.PanelEmail.Name = "PanelEmail"
        Me.PanelEmail.Size = New System.Drawing.Size(485, 174)
        Me.PanelEmail.TabIndex = 1
        '
        'PageVoice
        '
        Me.PageVoice.Controls.Add(Me.PanelVoice)
        Me.PageVoice.Name = "PageVoice"
        Me.PageVoice.Size = New System.Drawing.Size(485, 174)
        Me.PageVoice.Text = "Voice"
        '
        'PanelVoice
        '
        Me.PanelVoice.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PanelVoice.Appearance.Options.UseBackColor = True
        Me.PanelVoice.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelVoice.Location = New System.Drawing.Point(0, 0)
        Me.PanelVoice.Name = "PanelVoice"
        Me.PanelVoice.Size = New System.Drawing.Size(485, 174)
        Me.PanelVoice.TabIndex = 1
        '
        'PageSMS
        '
        Me.PageSMS.Controls.Add(Me.PanelSMS)
        Me.PageSMS.Name = "PageSMS"
        Me.PageSMS.Size = New System.Drawing.Size(485, 174)
        Me.PageSMS.Text = "SMS"
        '
        'PanelSMS
        '
        Me.PanelSMS.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PanelSMS.Appearance.Options.UseBackColor = True
        Me.PanelSMS.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelSMS.Location = New System.Drawing.Point(0, 0)
        Me.PanelSMS.Name = "PanelSMS"
        Me.PanelSMS.Size = New System.Drawing.Size(485, 174)
        Me.PanelSMS.TabIndex = 1
        '
        'PageCustomAction
        '
        Me.PageCustomAction.Controls.Add(Me.PanelCustomAction)
        Me.PageCustomAction.Name = "PageCustomAction"
        Me.PageCustomAction.Size = New System.Drawing.Size(485, 174)
        Me.PageCustomAction.Text = "Custom action"
        '
        'PanelCustomAction
        '
        Me.PanelCustomAction.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PanelCustomAction.Appearance.Options.UseBackColor = True
        Me.PanelCustomAction.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelCustomAction.Location = New System.Drawing.Point(0, 0)
        Me.PanelCustomAction.Name = "PanelCustomAction"
        Me.PanelCustomAction.Size = New System.Drawing.Size(485, 174)
        Me.PanelCustomAction.TabIndex = 1
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelControl1.Location = New System.Drawing.Point(527, 12)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(41, 13)
        Me.LabelControl1.TabIndex = 324
        Me.LabelControl1.Text = "Okidači"
        '
        'TriggersControl
        '
        Me.TriggersControl.Location = New System.Drawing.Point(527, 31)
        Me.TriggersControl.Name = "TriggersControl"
        Me.TriggersControl.Size = New System.Drawing.Size(399, 374)
        Me.TriggersControl.StartItem = False
        Me.TriggersControl.TabIndex = 330
        Me.TriggersControl.Triggers = Nothing
        Me.TriggersControl.WorkflowItems = Nothing
        '
        'frmWorkflowItem
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.pb_izlaz
        Me.ClientSize = New System.Drawing.Size(938, 446)
        Me.Controls.Add(Me.TriggersControl)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.ItemMainPanel)
        Me.Controls.Add(Me.SBD)
        Me.Controls.Add(Me.ItemActive)
        Me.Controls.Add(Me.ItemDescription)
        Me.Controls.Add(Me.ElreVexSpaceLabel1)
        Me.Controls.Add(Me.ItemStatus)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.ItemName)
        Me.Controls.Add(Me.ElreVexSpaceLabel4)
        Me.Controls.Add(Me.ElreVexSpaceLabel3)
        Me.Controls.Add(Me.pb_izlaz)
        Me.Controls.Add(Me.pb_spremi)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmWorkflowItem"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Stavka dijagrama"
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemDescription.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemActive.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemMainPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ItemMainPanel.ResumeLayout(False)
        CType(Me.TC1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TC1.ResumeLayout(False)
        Me.PageCallCenter.ResumeLayout(False)
        CType(Me.PanelCallCentar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PageDocument.ResumeLayout(False)
        CType(Me.PanelDocument, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PageEmail.ResumeLayout(False)
        CType(Me.PanelEmail, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PageVoice.ResumeLayout(False)
        CType(Me.PanelVoice, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PageSMS.ResumeLayout(False)
        CType(Me.PanelSMS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PageCustomAction.ResumeLayout(False)
        CType(Me.PanelCustomAction, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pb_izlaz As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_spremi As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents ItemStatus As ChooserControl
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents ItemName As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents ElreVexSpaceLabel4 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel3 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ItemDescription As ObdaBex.Workspace.ElreVexMemoEdit
    Friend WithEvents ElreVexSpaceLabel1 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ItemActive As ObdaBex.Workspace.ElreVexCheckEdit
    Friend WithEvents BM As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents ItemCallCenter As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents SBD As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents ItemMainPanel As ObdaBex.Workspace.ElreVexPanelControl
    Friend WithEvents TC1 As ObdaBex.Workspace.ElreVexXtraTabControl
    Friend WithEvents PageCallCenter As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents PageDocument As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents ItemDocumentation As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents ItemEmail As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents ItemVoice As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents ItemSMS As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents ItemCustom As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents PageEmail As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents PageVoice As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents PageSMS As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents PageCustomAction As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents PanelCallCentar As ObdaBex.Workspace.ElreVexPanelControl
    Friend WithEvents PanelDocument As ObdaBex.Workspace.ElreVexPanelControl
    Friend WithEvents PanelEmail As ObdaBex.Workspace.ElreVexPanelControl
    Friend WithEvents PanelVoice As ObdaBex.Workspace.ElreVexPanelControl
    Friend WithEvents PanelSMS As ObdaBex.Workspace.ElreVexPanelControl
    Friend WithEvents PanelCustomAction As ObdaBex.Workspace.ElreVexPanelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TriggersControl As WorkflowItemTriggersControl
End Class
