<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMediaCallManagement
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
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem2 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMediaCallManagement))
        Me.lblPhoneNumber = New DevExpress.XtraEditors.LabelControl()
        Me.lblSmjerPoziva = New DevExpress.XtraEditors.LabelControl()
        Me.lblStatusPoziva = New DevExpress.XtraEditors.LabelControl()
        Me.StatusTimer = New System.Windows.Forms.Timer(Me.components)
        Me.PersonAddress = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.PersonName = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.PCC = New Centry.PersonCaseControl()
        Me.CallTimer = New System.Windows.Forms.Timer(Me.components)
        Me.pb_playback = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_spremi = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_person_view = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_phone_add = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_person_choose = New DevExpress.XtraEditors.DropDownButton()
        Me.pb_izlaz = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_hangup = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_call = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.pb_mute = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_transfer = New DevExpress.XtraEditors.DropDownButton()
        Me.TransferCallPopup = New DevExpress.XtraBars.PopupControlContainer(Me.components)
        Me.TransferGrid = New DevExpress.XtraGrid.GridControl()
        Me.TransferView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.pb_transfer_execute = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.BM = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.MultiPerson = New DevExpress.XtraEditors.DropDownButton()
        Me.MultiPersonContainer = New DevExpress.XtraBars.PopupControlContainer(Me.components)
        Me.MultiPersonGrid = New DevExpress.XtraGrid.GridControl()
        Me.MultiPersonView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.TabCases = New ObdaBex.Workspace.ElreVexXtraTabControl()
        Me.PersonCasePage = New DevExpress.XtraTab.XtraTabPage()
        Me.CustomCasePage = New DevExpress.XtraTab.XtraTabPage()
        Me.ElreVexPanelControl2 = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.Grid = New DevExpress.XtraGrid.GridControl()
        Me.View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn26 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn27 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn28 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ElreVexPanelControl3 = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.SearchCasePerson = New Centry.ChooserControl()
        Me.ElreVexSpaceLabel1 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexPanelControl1 = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.pb_search_clear = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_search = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.SearchCaseNumber = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.ElreVexSpaceLabel8 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.SearchPersonName = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.ElreVexSpaceLabel5 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.SearchMidfielderNumber = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.lblName = New ObdaBex.Workspace.ElreVexSpaceLabel()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransferCallPopup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TransferCallPopup.SuspendLayout()
        CType(Me.TransferGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransferView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.BM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MultiPersonContainer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MultiPersonContainer.SuspendLayout()
        CType(Me.MultiPersonGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MultiPersonView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.TabCases, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabCases.SuspendLayout()
        Me.PersonCasePage.SuspendLayout()
        Me.CustomCasePage.SuspendLayout()
        CType(Me.ElreVexPanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexPanelControl2.SuspendLayout()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexPanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexPanelControl3.SuspendLayout()
        CType(Me.ElreVexPanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexPanelControl1.SuspendLayout()
        CType(Me.SearchCaseNumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchPersonName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchMidfielderNumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblPhoneNumber
        '
        Me.lblPhoneNumber.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPhoneNumber.Appearance.Options.UseFont = True
        Me.lblPhoneNumber.Location = New System.Drawing.Point(52, 24)
        Me.lblPhoneNumber.Name = "lblPhoneNumber"
        Me.lblPhoneNumber.Size = New System.Drawing.Size(120, 19)
        Me.lblPhoneNumber.TabIndex = 310
        Me.lblPhoneNumber.Text = "Phone Number"
        '
        'lblSmjerPoziva
        '
        Me.lblSmjerPoziva.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSmjerPoziva.Appearance.Options.UseFont = True
        Me.lblSmjerPoziva.Location = New System.Drawing.Point(52, 5)
        Me.lblSmjerPoziva.Name = "lblSmjerPoziva"
        Me.lblSmjerPoziva.Size = New System.Drawing.Size(76, 16)
        Me.lblSmjerPoziva.TabIndex = 310
        Me.lblSmjerPoziva.Text = "Odlazni poziv"
        '
        'lblStatusPoziva
        '
        Me.lblStatusPoziva.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblStatusPoziva.Appearance.Options.UseFont = True
        Me.lblStatusPoziva.Location = New System.Drawing.Point(52, 47)
        Me.lblStatusPoziva.Name = "lblStatusPoziva"
        Me.lblStatusPoziva.Size = New System.Drawing.Size(76, 16)
        Me.lblStatusPoziva.TabIndex = 310
        Me.lblStatusPoziva.Text = "Status poziva"
        '
        'StatusTimer
        '
        Me.StatusTimer.Enabled = True
        Me.StatusTimer.Interval = 1000
        '
        'PersonAddress
        '
        Me.PersonAddress.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PersonAddress.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PersonAddress.Appearance.Options.UseFont = True
        Me.PersonAddress.Appearance.Options.UseTextOptions = True
        Me.PersonAddress.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.PersonAddress.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.EllipsisCharacter
        Me.PersonAddress.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.PersonAddress.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.PersonAddress.LineColor = System.Drawing.Color.Silver
        Me.PersonAddress.LineLocation = DevExpress.XtraEditors.LineLocation.Bottom
        Me.PersonAddress.Location = New System.Drawing.Point(5, 122)
        Me.PersonAddress.Name = "PersonAddress"
        Me.PersonAddress.Size = New System.Drawing.Size(611, 16)
        Me.PersonAddress.TabIndex = 16
        Me.PersonAddress.Text = "PersonAddress"
        '
        'PersonName
        '
        Me.PersonName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PersonName.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PersonName.Appearance.Options.UseFont = True
        Me.PersonName.Appearance.Options.UseTextOptions = True
        Me.PersonName.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.EllipsisCharacter
        Me.PersonName.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.PersonName.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.PersonName.ElreVexCopyMenuVisible = True
        Me.PersonName.LineColor = System.Drawing.Color.Silver
        Me.PersonName.LineLocation = DevExpress.XtraEditors.LineLocation.Bottom
        Me.PersonName.Location = New System.Drawing.Point(5, 93)
        Me.PersonName.Name = "PersonName"
        Me.PersonName.Size = New System.Drawing.Size(601, 16)
        Me.PersonName.TabIndex = 18
        Me.PersonName.Text = "PersonName"
        '
        'PCC
        '
        Me.PCC.CanCheckData = True
        Me.PCC.CanRemoveProject = False
        Me.PCC.CaseEditToEvent = False
        Me.PCC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PCC.GridType = Centry.PersonCaseControl.PersonCaseGridType.VoIPCase
        Me.PCC.Location = New System.Drawing.Point(0, 0)
        Me.PCC.MustChooseProject = True
        Me.PCC.Name = "PCC"
        Me.PCC.PersonId = Nothing
        Me.PCC.ProjectChooseVisible = True
        Me.PCC.ProjectId = Nothing
        Me.PCC.ShowMainMenu = False
        Me.PCC.Size = New System.Drawing.Size(619, 222)
        Me.PCC.TabIndex = 312
        '
        'CallTimer
        '
        Me.CallTimer.Interval = 1000
        '
        'pb_playback
        '
        Me.pb_playback.AllowFocus = False
        Me.pb_playback.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pb_playback.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_playback.ImageOptions.Image = My.Resources.Resources.ios_voice_32
        Me.pb_playback.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.pb_playback.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.pb_playback.Location = New System.Drawing.Point(12, 531)
        Me.pb_playback.Name = "pb_playback"
        Me.pb_playback.Size = New System.Drawing.Size(126, 67)
        Me.pb_playback.TabIndex = 314
        Me.pb_playback.Text = "Preslušavanje zapisa"
        Me.pb_playback.ToolTip = "Preslušavanje zapisa"
        '
        'pb_spremi
        '
        Me.pb_spremi.AllowFocus = False
        Me.pb_spremi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_spremi.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_spremi.ImageOptions.Image = My.Resources.Resources.save_32
        Me.pb_spremi.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.pb_spremi.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.pb_spremi.Location = New System.Drawing.Point(334, 531)
        Me.pb_spremi.Name = "pb_spremi"
        Me.pb_spremi.Size = New System.Drawing.Size(146, 67)
        Me.pb_spremi.TabIndex = 314
        Me.pb_spremi.Text = "Spremi poziv"
        Me.pb_spremi.ToolTip = "Spremi poziv"
        '
        'pb_person_view
        '
        Me.pb_person_view.AllowFocus = False
        Me.pb_person_view.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_person_view.Enabled = False
        Me.pb_person_view.ImageOptions.Image = My.Resources.Resources.person_behavior_32
        Me.pb_person_view.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.pb_person_view.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.pb_person_view.Location = New System.Drawing.Point(202, 26)
        Me.pb_person_view.Name = "pb_person_view"
        Me.pb_person_view.Size = New System.Drawing.Size(92, 56)
        ToolTipTitleItem1.Text = "Otvori osobu"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "Klikom na ovu opciju otvarate podatke o osobi"
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.pb_person_view.SuperTip = SuperToolTip1
        Me.pb_person_view.TabIndex = 22
        Me.pb_person_view.Text = "Pogledaj osobu"
        '
        'pb_phone_add
        '
        Me.pb_phone_add.AllowFocus = False
        Me.pb_phone_add.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_phone_add.Enabled = False
        Me.pb_phone_add.ImageOptions.Image = My.Resources.Resources.add_32
        Me.pb_phone_add.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.pb_phone_add.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.pb_phone_add.Location = New System.Drawing.Point(104, 26)
        Me.pb_phone_add.Name = "pb_phone_add"
        Me.pb_phone_add.Size = New System.Drawing.Size(92, 56)
        ToolTipTitleItem2.Text = "Dodaj telefon"
        ToolTipItem2.LeftIndent = 6
        ToolTipItem2.Text = "Klikom na ovu opciju dodajete novi telefon osobi"
        SuperToolTip2.Items.Add(ToolTipTitleItem2)
        SuperToolTip2.Items.Add(ToolTipItem2)
        Me.pb_phone_add.SuperTip = SuperToolTip2
        Me.pb_phone_add.TabIndex = 23
        Me.pb_phone_add.Text = "Dodaj kontakt"
        '
        'pb_person_choose
        '
        Me.pb_person_choose.AllowFocus = False
        Me.pb_person_choose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_person_choose.DropDownArrowStyle = DevExpress.XtraEditors.DropDownArrowStyle.Hide
        Me.pb_person_choose.ImageOptions.Image = My.Resources.Resources.user_32
        Me.pb_person_choose.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.pb_person_choose.Location = New System.Drawing.Point(6, 26)
        Me.pb_person_choose.Name = "pb_person_choose"
        Me.pb_person_choose.Size = New System.Drawing.Size(92, 56)
        Me.pb_person_choose.TabIndex = 20
        Me.pb_person_choose.Text = "Traži osobu"
        '
        'pb_izlaz
        '
        Me.pb_izlaz.AllowFocus = False
        Me.pb_izlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_izlaz.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_izlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.pb_izlaz.ImageOptions.Image = My.Resources.Resources.exit_32
        Me.pb_izlaz.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.pb_izlaz.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.pb_izlaz.Location = New System.Drawing.Point(486, 531)
        Me.pb_izlaz.Name = "pb_izlaz"
        Me.pb_izlaz.Size = New System.Drawing.Size(147, 67)
        Me.pb_izlaz.TabIndex = 315
        Me.pb_izlaz.Text = "Odustani od spremanja"
        Me.pb_izlaz.ToolTip = "Odustani od spremanja"
        '
        'pb_hangup
        '
        Me.pb_hangup.AllowFocus = False
        Me.pb_hangup.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_hangup.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.pb_hangup.ImageOptions.Image = My.Resources.Resources.phone_cancel_32
        Me.pb_hangup.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.pb_hangup.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.pb_hangup.Location = New System.Drawing.Point(76, 68)
        Me.pb_hangup.Name = "pb_hangup"
        Me.pb_hangup.Size = New System.Drawing.Size(58, 47)
        Me.pb_hangup.TabIndex = 311
        Me.pb_hangup.ToolTip = "Završi poziv / zatvori"
        '
        'pb_call
        '
        Me.pb_call.AllowFocus = False
        Me.pb_call.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_call.ImageOptions.Image = My.Resources.Resources.phone_call_32
        Me.pb_call.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.pb_call.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.pb_call.Location = New System.Drawing.Point(12, 68)
        Me.pb_call.Name = "pb_call"
        Me.pb_call.Size = New System.Drawing.Size(58, 47)
        Me.pb_call.TabIndex = 309
        Me.pb_call.ToolTip = "Odgovori na poziv / nazovi"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.EditValue = My.Resources.Resources.ios_call_centar_32
        Me.PictureEdit1.Location = New System.Drawing.Point(6, 6)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.AllowFocused = False
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ReadOnly = True
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Size = New System.Drawing.Size(40, 31)
        Me.PictureEdit1.TabIndex = 308
        '
        'pb_mute
        '
        Me.pb_mute.AllowFocus = False
        Me.pb_mute.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_mute.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_mute.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.pb_mute.ImageOptions.Image = My.Resources.Resources.phone_mute_24
        Me.pb_mute.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.pb_mute.Location = New System.Drawing.Point(564, 3)
        Me.pb_mute.Name = "pb_mute"
        Me.pb_mute.Size = New System.Drawing.Size(31, 31)
        Me.pb_mute.TabIndex = 311
        Me.pb_mute.ToolTip = "Mute"
        '
        'pb_transfer
        '
        Me.pb_transfer.AllowFocus = False
        Me.pb_transfer.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_transfer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_transfer.DropDownArrowStyle = DevExpress.XtraEditors.DropDownArrowStyle.Show
        Me.pb_transfer.DropDownControl = Me.TransferCallPopup
        Me.pb_transfer.ImageOptions.Image = My.Resources.Resources.phone_transfer_24
        Me.pb_transfer.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.pb_transfer.Location = New System.Drawing.Point(601, 3)
        Me.pb_transfer.Name = "pb_transfer"
        Me.pb_transfer.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.pb_transfer.Size = New System.Drawing.Size(31, 31)
        Me.pb_transfer.TabIndex = 318
        '
        'TransferCallPopup
        '
        Me.TransferCallPopup.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TransferCallPopup.Controls.Add(Me.TransferGrid)
        Me.TransferCallPopup.Controls.Add(Me.PanelControl1)
        Me.TransferCallPopup.Location = New System.Drawing.Point(397, 10)
        Me.TransferCallPopup.Manager = Me.BM
        Me.TransferCallPopup.Name = "TransferCallPopup"
        Me.TransferCallPopup.Size = New System.Drawing.Size(183, 108)
        Me.TransferCallPopup.TabIndex = 319
        Me.TransferCallPopup.Visible = False
        '
        'TransferGrid
        '
        Me.TransferGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TransferGrid.Location = New System.Drawing.Point(0, 0)
        Me.TransferGrid.MainView = Me.TransferView
        Me.TransferGrid.Name = "TransferGrid"
        Me.TransferGrid.Size = New System.Drawing.Size(183, 80)
        Me.TransferGrid.TabIndex = 13
        Me.TransferGrid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.TransferView})
        '
        'TransferView
        '
        Me.TransferView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1})
        Me.TransferView.DetailTabHeaderLocation = DevExpress.XtraTab.TabHeaderLocation.Left
        Me.TransferView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.TransferView.GridControl = Me.TransferGrid
        Me.TransferView.Name = "TransferView"
        Me.TransferView.OptionsBehavior.Editable = False
        Me.TransferView.OptionsBehavior.ReadOnly = True
        Me.TransferView.OptionsCustomization.AllowFilter = False
        Me.TransferView.OptionsFilter.AllowColumnMRUFilterList = False
        Me.TransferView.OptionsFilter.AllowFilterEditor = False
        Me.TransferView.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.TransferView.OptionsFilter.AllowMRUFilterList = False
        Me.TransferView.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.TransferView.OptionsView.EnableAppearanceEvenRow = True
        Me.TransferView.OptionsView.EnableAppearanceOddRow = True
        Me.TransferView.OptionsView.ShowColumnHeaders = False
        Me.TransferView.OptionsView.ShowDetailButtons = False
        Me.TransferView.OptionsView.ShowGroupPanel = False
        Me.TransferView.OptionsView.ShowIndicator = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Naziv"
        Me.GridColumn1.FieldName = "display_name"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.OptionsColumn.ReadOnly = True
        Me.GridColumn1.OptionsColumn.ShowCaption = False
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 300
        '
        'PanelControl1
        '
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.pb_transfer_execute)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl1.Location = New System.Drawing.Point(0, 80)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(183, 28)
        Me.PanelControl1.TabIndex = 14
        '
        'pb_transfer_execute
        '
        Me.pb_transfer_execute.AllowFocus = False
        Me.pb_transfer_execute.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_transfer_execute.ImageOptions.Image = My.Resources.Resources.save_16
        Me.pb_transfer_execute.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.pb_transfer_execute.Location = New System.Drawing.Point(3, 4)
        Me.pb_transfer_execute.Name = "pb_transfer_execute"
        Me.pb_transfer_execute.Size = New System.Drawing.Size(113, 21)
        Me.pb_transfer_execute.TabIndex = 314
        Me.pb_transfer_execute.Text = "Potvrdi transfer"
        Me.pb_transfer_execute.ToolTip = "Spremi poziv"
        '
        'BM
        '
        Me.BM.DockControls.Add(Me.barDockControlTop)
        Me.BM.DockControls.Add(Me.barDockControlBottom)
        Me.BM.DockControls.Add(Me.barDockControlLeft)
        Me.BM.DockControls.Add(Me.barDockControlRight)
        Me.BM.Form = Me
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BM
        Me.barDockControlTop.Size = New System.Drawing.Size(648, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 610)
        Me.barDockControlBottom.Manager = Me.BM
        Me.barDockControlBottom.Size = New System.Drawing.Size(648, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BM
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 610)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(648, 0)
        Me.barDockControlRight.Manager = Me.BM
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 610)
        '
        'MultiPerson
        '
        Me.MultiPerson.AllowFocus = False
        Me.MultiPerson.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MultiPerson.Appearance.Options.UseFont = True
        Me.MultiPerson.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MultiPerson.DropDownArrowStyle = DevExpress.XtraEditors.DropDownArrowStyle.Hide
        Me.MultiPerson.DropDownControl = Me.MultiPersonContainer
        Me.MultiPerson.Location = New System.Drawing.Point(5, 88)
        Me.MultiPerson.MenuManager = Me.BM
        Me.MultiPerson.Name = "MultiPerson"
        Me.MultiPerson.Size = New System.Drawing.Size(610, 28)
        Me.MultiPerson.TabIndex = 329
        Me.MultiPerson.Text = "Person"
        Me.MultiPerson.Visible = False
        '
        'MultiPersonContainer
        '
        Me.MultiPersonContainer.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.MultiPersonContainer.Controls.Add(Me.MultiPersonGrid)
        Me.MultiPersonContainer.Location = New System.Drawing.Point(173, 423)
        Me.MultiPersonContainer.Manager = Me.BM
        Me.MultiPersonContainer.Name = "MultiPersonContainer"
        Me.MultiPersonContainer.ShowSizeGrip = True
        Me.MultiPersonContainer.Size = New System.Drawing.Size(392, 124)
        Me.MultiPersonContainer.TabIndex = 334
        Me.MultiPersonContainer.Visible = False
        '
        'MultiPersonGrid
        '
        Me.MultiPersonGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MultiPersonGrid.Location = New System.Drawing.Point(0, 0)
        Me.MultiPersonGrid.MainView = Me.MultiPersonView
        Me.MultiPersonGrid.Name = "MultiPersonGrid"
        Me.MultiPersonGrid.Size = New System.Drawing.Size(392, 124)
        Me.MultiPersonGrid.TabIndex = 14
        Me.MultiPersonGrid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.MultiPersonView})
        '
        'MultiPersonView
        '
        Me.MultiPersonView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn2, Me.GridColumn3})
        Me.MultiPersonView.DetailTabHeaderLocation = DevExpress.XtraTab.TabHeaderLocation.Left
        Me.MultiPersonView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.MultiPersonView.GridControl = Me.MultiPersonGrid
        Me.MultiPersonView.Name = "MultiPersonView"
        Me.MultiPersonView.OptionsBehavior.Editable = False
        Me.MultiPersonView.OptionsBehavior.ReadOnly = True
        Me.MultiPersonView.OptionsCustomization.AllowFilter = False
        Me.MultiPersonView.OptionsFilter.AllowColumnMRUFilterList = False
        Me.MultiPersonView.OptionsFilter.AllowFilterEditor = False
        Me.MultiPersonView.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.MultiPersonView.OptionsFilter.AllowMRUFilterList = False
        Me.MultiPersonView.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.MultiPersonView.OptionsView.EnableAppearanceEvenRow = True
        Me.MultiPersonView.OptionsView.EnableAppearanceOddRow = True
        Me.MultiPersonView.OptionsView.ShowColumnHeaders = False
        Me.MultiPersonView.OptionsView.ShowDetailButtons = False
        Me.MultiPersonView.OptionsView.ShowGroupPanel = False
        Me.MultiPersonView.OptionsView.ShowIndicator = False
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Naziv"
        Me.GridColumn2.FieldName = "name"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.OptionsColumn.ReadOnly = True
        Me.GridColumn2.OptionsColumn.ShowCaption = False
        Me.GridColumn2.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn2.OptionsFilter.AllowFilter = False
        Me.GridColumn2.OptionsFilter.ImmediateUpdateAutoFilter = False
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 0
        Me.GridColumn2.Width = 263
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Kontakt brojevi"
        Me.GridColumn3.FieldName = "phone"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.GridColumn3.OptionsColumn.ReadOnly = True
        Me.GridColumn3.OptionsColumn.ShowCaption = False
        Me.GridColumn3.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn3.OptionsFilter.AllowFilter = False
        Me.GridColumn3.OptionsFilter.ImmediateUpdateAutoFilter = False
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 1
        Me.GridColumn3.Width = 200
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Controls.Add(Me.MultiPerson)
        Me.GroupControl1.Controls.Add(Me.PersonName)
        Me.GroupControl1.Controls.Add(Me.PersonAddress)
        Me.GroupControl1.Controls.Add(Me.pb_person_choose)
        Me.GroupControl1.Controls.Add(Me.pb_phone_add)
        Me.GroupControl1.Controls.Add(Me.pb_person_view)
        Me.GroupControl1.Location = New System.Drawing.Point(12, 121)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(621, 151)
        Me.GroupControl1.TabIndex = 339
        Me.GroupControl1.Text = "Osoba"
        '
        'TabCases
        '
        Me.TabCases.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabCases.Location = New System.Drawing.Point(12, 278)
        Me.TabCases.Name = "TabCases"
        Me.TabCases.SelectedTabPage = Me.PersonCasePage
        Me.TabCases.Size = New System.Drawing.Size(621, 247)
        Me.TabCases.TabIndex = 344
        Me.TabCases.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.PersonCasePage, Me.CustomCasePage})
        '
        'PersonCasePage
        '
        Me.PersonCasePage.Controls.Add(Me.PCC)
        Me.PersonCasePage.Name = "PersonCasePage"
        Me.PersonCasePage.Size = New System.Drawing.Size(619, 222)
        Me.PersonCasePage.Text = "Predmeti osobe"
        '
        'CustomCasePage
        '
        Me.CustomCasePage.Controls.Add(Me.ElreVexPanelControl2)
        Me.CustomCasePage.Controls.Add(Me.ElreVexPanelControl3)
        Me.CustomCasePage.Controls.Add(Me.ElreVexPanelControl1)
        Me.CustomCasePage.Name = "CustomCasePage"
        Me.CustomCasePage.Size = New System.Drawing.Size(619, 222)
        Me.CustomCasePage.Text = "Odabir predmeta"
        '
        'ElreVexPanelControl2
        '
        Me.ElreVexPanelControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ElreVexPanelControl2.Controls.Add(Me.Grid)
        Me.ElreVexPanelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ElreVexPanelControl2.Location = New System.Drawing.Point(0, 54)
        Me.ElreVexPanelControl2.Name = "ElreVexPanelControl2"
        Me.ElreVexPanelControl2.Size = New System.Drawing.Size(619, 143)
        Me.ElreVexPanelControl2.TabIndex = 30
        '
        'Grid
        '
        Me.Grid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Grid.Location = New System.Drawing.Point(0, 0)
        Me.Grid.MainView = Me.View
        Me.Grid.Name = "Grid"
        Me.Grid.Size = New System.Drawing.Size(619, 143)
        Me.Grid.TabIndex = 28
        Me.Grid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.View})
        '
        'View
        '
        Me.View.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn4, Me.GridColumn5, Me.GridColumn18, Me.GridColumn8, Me.GridColumn26, Me.GridColumn14, Me.GridColumn6, Me.GridColumn7, Me.GridColumn9, Me.GridColumn10, Me.GridColumn15, Me.GridColumn16, Me.GridColumn20, Me.GridColumn27, Me.GridColumn28})
        Me.View.DetailTabHeaderLocation = DevExpress.XtraTab.TabHeaderLocation.Left
        Me.View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.View.GridControl = Me.Grid
        Me.View.Name = "View"
        Me.View.OptionsBehavior.Editable = False
        Me.View.OptionsBehavior.ReadOnly = True
        Me.View.OptionsCustomization.AllowFilter = False
        Me.View.OptionsFilter.AllowColumnMRUFilterList = False
        Me.View.OptionsFilter.AllowFilterEditor = False
        Me.View.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.View.OptionsFilter.AllowMRUFilterList = False
        Me.View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.View.OptionsSelection.MultiSelect = True
        Me.View.OptionsView.ColumnAutoWidth = False
        Me.View.OptionsView.EnableAppearanceEvenRow = True
        Me.View.OptionsView.EnableAppearanceOddRow = True
        Me.View.OptionsView.ShowGroupPanel = False
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "id"
        Me.GridColumn4.FieldName = "id"
        Me.GridColumn4.Name = "GridColumn4"
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Projekt"
        Me.GridColumn5.FieldName = "project_name"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Width = 137
        '
        'GridColumn18
        '
        Me.GridColumn18.Caption = "Točka dijagrama"
        Me.GridColumn18.FieldName = "workflow_item_name"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.OptionsColumn.AllowEdit = False
        Me.GridColumn18.OptionsColumn.ReadOnly = True
        Me.GridColumn18.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn18.OptionsFilter.AllowFilter = False
        Me.GridColumn18.OptionsFilter.ImmediateUpdateAutoFilter = False
        Me.GridColumn18.Width = 90
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "Broj"
        Me.GridColumn8.FieldName = "case_number"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 0
        Me.GridColumn8.Width = 90
        '
        'GridColumn26
        '
        Me.GridColumn26.Caption = "Vezni broj"
        Me.GridColumn26.FieldName = "midfielder_number"
        Me.GridColumn26.Name = "GridColumn26"
        Me.GridColumn26.OptionsColumn.AllowEdit = False
        Me.GridColumn26.OptionsColumn.ReadOnly = True
        Me.GridColumn26.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn26.OptionsFilter.AllowFilter = False
        Me.GridColumn26.OptionsFilter.ImmediateUpdateAutoFilter = False
        Me.GridColumn26.Visible = True
        Me.GridColumn26.VisibleIndex = 1
        Me.GridColumn26.Width = 100
        '
        'GridColumn14
        '
        Me.GridColumn14.Caption = "Preuzet"
        Me.GridColumn14.DisplayFormat.FormatString = "dd.MM.yyyy"
        Me.GridColumn14.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn14.FieldName = "takeover_date"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 6
        Me.GridColumn14.Width = 80
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Naziv"
        Me.GridColumn6.FieldName = "person_name_preview"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 2
        Me.GridColumn6.Width = 120
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "Adresa"
        Me.GridColumn7.FieldName = "person_address_preview"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 3
        Me.GridColumn7.Width = 100
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "Pošta"
        Me.GridColumn9.FieldName = "person_zip_preview"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 4
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "Mjesto"
        Me.GridColumn10.FieldName = "person_city_preview"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 5
        Me.GridColumn10.Width = 100
        '
        'GridColumn15
        '
        Me.GridColumn15.Caption = "Telefon"
        Me.GridColumn15.FieldName = "phone_preview"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.OptionsColumn.AllowEdit = False
        Me.GridColumn15.OptionsColumn.ReadOnly = True
        Me.GridColumn15.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn15.OptionsFilter.AllowFilter = False
        Me.GridColumn15.OptionsFilter.ImmediateUpdateAutoFilter = False
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 7
        '
        'GridColumn16
        '
        Me.GridColumn16.Caption = "Mobitel"
        Me.GridColumn16.FieldName = "cell_phone_preview"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.OptionsColumn.AllowEdit = False
        Me.GridColumn16.OptionsColumn.ReadOnly = True
        Me.GridColumn16.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn16.OptionsFilter.AllowFilter = False
        Me.GridColumn16.OptionsFilter.ImmediateUpdateAutoFilter = False
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 8
        '
        'GridColumn20
        '
        Me.GridColumn20.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn20.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn20.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn20.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn20.Caption = "Dug"
        Me.GridColumn20.DisplayFormat.FormatString = "n2"
        Me.GridColumn20.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn20.FieldName = "debt_total"
        Me.GridColumn20.Name = "GridColumn20"
        Me.GridColumn20.OptionsColumn.AllowEdit = False
        Me.GridColumn20.OptionsColumn.ReadOnly = True
        Me.GridColumn20.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn20.OptionsFilter.AllowFilter = False
        Me.GridColumn20.OptionsFilter.ImmediateUpdateAutoFilter = False
        Me.GridColumn20.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "debt_total", "{0:n2}")})
        Me.GridColumn20.Visible = True
        Me.GridColumn20.VisibleIndex = 9
        Me.GridColumn20.Width = 90
        '
        'GridColumn27
        '
        Me.GridColumn27.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn27.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn27.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn27.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn27.Caption = "Uplata"
        Me.GridColumn27.DisplayFormat.FormatString = "n2"
        Me.GridColumn27.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn27.FieldName = "payment_total"
        Me.GridColumn27.Name = "GridColumn27"
        Me.GridColumn27.OptionsColumn.AllowEdit = False
        Me.GridColumn27.OptionsColumn.ReadOnly = True
        Me.GridColumn27.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn27.OptionsFilter.AllowFilter = False
        Me.GridColumn27.OptionsFilter.ImmediateUpdateAutoFilter = False
        Me.GridColumn27.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "payment_total", "{0:n2}")})
        Me.GridColumn27.Visible = True
        Me.GridColumn27.VisibleIndex = 10
        Me.GridColumn27.Width = 80
        '
        'GridColumn28
        '
        Me.GridColumn28.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn28.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn28.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn28.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn28.Caption = "Preostali dug"
        Me.GridColumn28.DisplayFormat.FormatString = "n2"
        Me.GridColumn28.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn28.FieldName = "balance"
        Me.GridColumn28.Name = "GridColumn28"
        Me.GridColumn28.OptionsColumn.AllowEdit = False
        Me.GridColumn28.OptionsColumn.ReadOnly = True
        Me.GridColumn28.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn28.OptionsFilter.AllowFilter = False
        Me.GridColumn28.OptionsFilter.ImmediateUpdateAutoFilter = False
        Me.GridColumn28.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "balance", "{0:n2}")})
        Me.GridColumn28.Visible = True
        Me.GridColumn28.VisibleIndex = 11
        Me.GridColumn28.Width = 80
        '
        'ElreVexPanelControl3
        '
        Me.ElreVexPanelControl3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ElreVexPanelControl3.Controls.Add(Me.SearchCasePerson)
        Me.ElreVexPanelControl3.Controls.Add(Me.ElreVexSpaceLabel1)
        Me.ElreVexPanelControl3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ElreVexPanelControl3.Location = New System.Drawing.Point(0, 197)
        Me.ElreVexPanelControl3.Name = "ElreVexPanelControl3"
        Me.ElreVexPanelControl3.Size = New System.Drawing.Size(619, 25)
        Me.ElreVexPanelControl3.TabIndex = 31
        '
        'SearchCasePerson
        '
        Me.SearchCasePerson.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SearchCasePerson.CentryAddNewAllowed = False
        Me.SearchCasePerson.CentryAutoFetchDataOnPopup = True
        Me.SearchCasePerson.CentryDataObjectType = Centry.mdlEnumerators.DataObjectType.Person
        Me.SearchCasePerson.CentryEnabledEntry = True
        Me.SearchCasePerson.CentryEnabledFinder = True
        Me.SearchCasePerson.CentryReadOnly = False
        Me.SearchCasePerson.CentryReadOnlyShowLabel = False
        Me.SearchCasePerson.CentryRemoveAllowed = False
        Me.SearchCasePerson.CentryShowOnlyButton = False
        Me.SearchCasePerson.CentryWhere = ""
        Me.SearchCasePerson.Enabled = False
        Me.SearchCasePerson.ID = Nothing
        Me.SearchCasePerson.IDArray = CType(resources.GetObject("SearchCasePerson.IDArray"), System.Collections.Generic.List(Of Long))
        Me.SearchCasePerson.Location = New System.Drawing.Point(81, 2)
        Me.SearchCasePerson.MultiSelect = False
        Me.SearchCasePerson.Name = "SearchCasePerson"
        Me.SearchCasePerson.Size = New System.Drawing.Size(533, 20)
        Me.SearchCasePerson.TabIndex = 0
        '
        'ElreVexSpaceLabel1
        '
        Me.ElreVexSpaceLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel1.FillEmptySpace = True
        Me.ElreVexSpaceLabel1.Location = New System.Drawing.Point(3, 6)
        Me.ElreVexSpaceLabel1.Name = "ElreVexSpaceLabel1"
        Me.ElreVexSpaceLabel1.Size = New System.Drawing.Size(72, 13)
        Me.ElreVexSpaceLabel1.TabIndex = 4
        Me.ElreVexSpaceLabel1.Text = "Osoba"
        '
        'ElreVexPanelControl1
        '
        Me.ElreVexPanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ElreVexPanelControl1.Controls.Add(Me.pb_search_clear)
        Me.ElreVexPanelControl1.Controls.Add(Me.pb_search)
        Me.ElreVexPanelControl1.Controls.Add(Me.SearchCaseNumber)
        Me.ElreVexPanelControl1.Controls.Add(Me.ElreVexSpaceLabel8)
        Me.ElreVexPanelControl1.Controls.Add(Me.SearchPersonName)
        Me.ElreVexPanelControl1.Controls.Add(Me.ElreVexSpaceLabel5)
        Me.ElreVexPanelControl1.Controls.Add(Me.SearchMidfielderNumber)
        Me.ElreVexPanelControl1.Controls.Add(Me.lblName)
        Me.ElreVexPanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.ElreVexPanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.ElreVexPanelControl1.Name = "ElreVexPanelControl1"
        Me.ElreVexPanelControl1.Size = New System.Drawing.Size(619, 54)
        Me.ElreVexPanelControl1.TabIndex = 30
        '
        'pb_search_clear
        '
        Me.pb_search_clear.AllowFocus = False
        Me.pb_search_clear.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pb_search_clear.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_search_clear.Location = New System.Drawing.Point(100, 28)
        Me.pb_search_clear.Name = "pb_search_clear"
        Me.pb_search_clear.Size = New System.Drawing.Size(89, 23)
        Me.pb_search_clear.TabIndex = 10
        Me.pb_search_clear.Text = "Očisti uvjete"
        '
        'pb_search
        '
        Me.pb_search.AllowFocus = False
        Me.pb_search.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pb_search.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_search.ImageOptions.Image = My.Resources.Resources.search_16
        Me.pb_search.Location = New System.Drawing.Point(5, 28)
        Me.pb_search.Name = "pb_search"
        Me.pb_search.Size = New System.Drawing.Size(89, 23)
        Me.pb_search.TabIndex = 10
        Me.pb_search.Text = "Traži"
        '
        'SearchCaseNumber
        '
        Me.SearchCaseNumber.EnterMoveNextControl = True
        Me.SearchCaseNumber.Location = New System.Drawing.Point(477, 4)
        Me.SearchCaseNumber.Name = "SearchCaseNumber"
        Me.SearchCaseNumber.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SearchCaseNumber.Properties.Appearance.Options.UseFont = True
        Me.SearchCaseNumber.Properties.MaxLength = 200
        Me.SearchCaseNumber.Size = New System.Drawing.Size(115, 20)
        Me.SearchCaseNumber.TabIndex = 4
        '
        'ElreVexSpaceLabel8
        '
        Me.ElreVexSpaceLabel8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel8.FillEmptySpace = True
        Me.ElreVexSpaceLabel8.Location = New System.Drawing.Point(200, 7)
        Me.ElreVexSpaceLabel8.Name = "ElreVexSpaceLabel8"
        Me.ElreVexSpaceLabel8.Size = New System.Drawing.Size(72, 13)
        Me.ElreVexSpaceLabel8.TabIndex = 4
        Me.ElreVexSpaceLabel8.Text = "Vezni broj"
        '
        'SearchPersonName
        '
        Me.SearchPersonName.EnterMoveNextControl = True
        Me.SearchPersonName.Location = New System.Drawing.Point(80, 4)
        Me.SearchPersonName.Name = "SearchPersonName"
        Me.SearchPersonName.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SearchPersonName.Properties.Appearance.Options.UseFont = True
        Me.SearchPersonName.Properties.MaxLength = 200
        Me.SearchPersonName.Size = New System.Drawing.Size(115, 20)
        Me.SearchPersonName.TabIndex = 1
        '
        'ElreVexSpaceLabel5
        '
        Me.ElreVexSpaceLabel5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel5.FillEmptySpace = True
        Me.ElreVexSpaceLabel5.Location = New System.Drawing.Point(2, 7)
        Me.ElreVexSpaceLabel5.Name = "ElreVexSpaceLabel5"
        Me.ElreVexSpaceLabel5.Size = New System.Drawing.Size(72, 13)
        Me.ElreVexSpaceLabel5.TabIndex = 4
        Me.ElreVexSpaceLabel5.Text = "Osoba"
        '
        'SearchMidfielderNumber
        '
        Me.SearchMidfielderNumber.EnterMoveNextControl = True
        Me.SearchMidfielderNumber.Location = New System.Drawing.Point(278, 4)
        Me.SearchMidfielderNumber.Name = "SearchMidfielderNumber"
        Me.SearchMidfielderNumber.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SearchMidfielderNumber.Properties.Appearance.Options.UseFont = True
        Me.SearchMidfielderNumber.Properties.MaxLength = 200
        Me.SearchMidfielderNumber.Size = New System.Drawing.Size(115, 20)
        Me.SearchMidfielderNumber.TabIndex = 2
        '
        'lblName
        '
        Me.lblName.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblName.FillEmptySpace = True
        Me.lblName.Location = New System.Drawing.Point(399, 7)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(72, 13)
        Me.lblName.TabIndex = 4
        Me.lblName.Text = "Predmet"
        '
        'frmMediaCallManagement
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(648, 610)
        Me.ControlBox = False
        Me.Controls.Add(Me.TabCases)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.MultiPersonContainer)
        Me.Controls.Add(Me.TransferCallPopup)
        Me.Controls.Add(Me.pb_transfer)
        Me.Controls.Add(Me.pb_playback)
        Me.Controls.Add(Me.pb_spremi)
        Me.Controls.Add(Me.pb_izlaz)
        Me.Controls.Add(Me.pb_mute)
        Me.Controls.Add(Me.pb_hangup)
        Me.Controls.Add(Me.lblStatusPoziva)
        Me.Controls.Add(Me.lblSmjerPoziva)
        Me.Controls.Add(Me.lblPhoneNumber)
        Me.Controls.Add(Me.pb_call)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.IconOptions.Icon = CType(resources.GetObject("frmMediaCallManagement.IconOptions.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMediaCallManagement"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Poziv"
        Me.TopMost = True
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransferCallPopup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TransferCallPopup.ResumeLayout(False)
        CType(Me.TransferGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransferView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.BM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MultiPersonContainer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MultiPersonContainer.ResumeLayout(False)
        CType(Me.MultiPersonGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MultiPersonView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.TabCases, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabCases.ResumeLayout(False)
        Me.PersonCasePage.ResumeLayout(False)
        Me.CustomCasePage.ResumeLayout(False)
        CType(Me.ElreVexPanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexPanelControl2.ResumeLayout(False)
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexPanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexPanelControl3.ResumeLayout(False)
        CType(Me.ElreVexPanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexPanelControl1.ResumeLayout(False)
        CType(Me.SearchCaseNumber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchPersonName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchMidfielderNumber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pb_hangup As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents lblPhoneNumber As DevExpress.XtraEditors.LabelControl
    Friend WithEvents pb_call As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents lblSmjerPoziva As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblStatusPoziva As DevExpress.XtraEditors.LabelControl
    Friend WithEvents StatusTimer As System.Windows.Forms.Timer
    Friend WithEvents pb_izlaz As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_spremi As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_person_view As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_phone_add As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_person_choose As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents PersonAddress As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents PersonName As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents PCC As Centry.PersonCaseControl
    Friend WithEvents pb_playback As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents CallTimer As System.Windows.Forms.Timer
    Friend WithEvents pb_mute As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_transfer As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents TransferCallPopup As DevExpress.XtraBars.PopupControlContainer
    Friend WithEvents BM As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents TransferGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents TransferView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents pb_transfer_execute As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents MultiPerson As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents MultiPersonContainer As DevExpress.XtraBars.PopupControlContainer
    Friend WithEvents MultiPersonGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents MultiPersonView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TabCases As ObdaBex.Workspace.ElreVexXtraTabControl
    Friend WithEvents PersonCasePage As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents CustomCasePage As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents ElreVexPanelControl2 As ObdaBex.Workspace.ElreVexPanelControl
    Friend WithEvents ElreVexPanelControl1 As ObdaBex.Workspace.ElreVexPanelControl
    Friend WithEvents pb_search_clear As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_search As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents SearchCaseNumber As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents ElreVexSpaceLabel8 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents SearchPersonName As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents ElreVexSpaceLabel5 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents SearchMidfielderNumber As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents lblName As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents Grid As DevExpress.XtraGrid.GridControl
    Friend WithEvents View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn26 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn20 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn27 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn28 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ElreVexPanelControl3 As ObdaBex.Workspace.ElreVexPanelControl
    Friend WithEvents SearchCasePerson As Centry.ChooserControl
    Friend WithEvents ElreVexSpaceLabel1 As ObdaBex.Workspace.ElreVexSpaceLabel
End Class
