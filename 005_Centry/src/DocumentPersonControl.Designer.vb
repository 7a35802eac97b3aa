<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DocumentPersonControl
    Inherits DevExpress.XtraEditors.XtraUserControl

    'Component overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Component Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the component designer
    'It can be modified using the Component Designer.  Do not modify it
    'using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.NC = New DevExpress.XtraNavBar.NavBarControl()
        Me.GroupPersons = New DevExpress.XtraNavBar.NavBarGroup()
        Me.BM = New DevExpress.XtraBars.BarManager(Me.components)
        Me.MainMenu = New DevExpress.XtraBars.Bar()
        Me.pb_person_add = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_person_delete = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_person_print = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_person_call = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_person_email = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_person_sms = New DevExpress.XtraBars.BarButtonItem()
        Me.StandaloneBarDockControl1 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.MainPanel = New DevExpress.XtraEditors.PanelControl()
        CType(Me.NC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NC
        '
        Me.NC.ActiveGroup = Me.GroupPersons
        Me.NC.Dock = System.Windows.Forms.DockStyle.Left
        Me.NC.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.GroupPersons})
        Me.NC.HideGroupCaptions = True
        Me.NC.LinkSelectionMode = DevExpress.XtraNavBar.LinkSelectionModeType.OneInGroup
        Me.NC.Location = New System.Drawing.Point(0, 31)
        Me.NC.Name = "NC"
        Me.NC.OptionsNavPane.AllowOptionsMenuItem = True
        Me.NC.OptionsNavPane.ExpandedWidth = 125
        Me.NC.OptionsNavPane.ShowExpandButton = False
        Me.NC.OptionsNavPane.ShowOverflowButton = False
        Me.NC.OptionsNavPane.ShowOverflowPanel = False
        Me.NC.OptionsNavPane.ShowSplitter = False
        Me.NC.Size = New System.Drawing.Size(125, 322)
        Me.NC.TabIndex = 326
        Me.NC.Text = "NavBarControl1"
        Me.NC.View = New DevExpress.XtraNavBar.ViewInfo.SkinNavigationPaneViewInfoRegistrator()
        '
        'GroupPersons
        '
        Me.GroupPersons.Caption = "Osobe"
        Me.GroupPersons.Expanded = True
        Me.GroupPersons.GroupStyle = DevExpress.XtraNavBar.NavBarGroupStyle.SmallIconsText
        Me.GroupPersons.Name = "GroupPersons"
        Me.GroupPersons.NavigationPaneVisible = False
        Me.GroupPersons.SelectedLinkIndex = 0
        '
        'BM
        '
        Me.BM.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.MainMenu})
        Me.BM.DockControls.Add(Me.barDockControlTop)
        Me.BM.DockControls.Add(Me.barDockControlBottom)
        Me.BM.DockControls.Add(Me.barDockControlLeft)
        Me.BM.DockControls.Add(Me.barDockControlRight)
        Me.BM.DockControls.Add(Me.StandaloneBarDockControl1)
        Me.BM.Form = Me
        Me.BM.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.pb_person_add, Me.pb_person_delete, Me.pb_person_print, Me.pb_person_email, Me.pb_person_sms, Me.pb_person_call})
        Me.BM.MaxItemId = 6
        Me.BM.ShowFullMenus = True
        Me.BM.UseAltKeyForMenu = False
        Me.BM.UseF10KeyForMenu = False
        '
        'MainMenu
        '
        Me.MainMenu.BarName = "MainMenu"
        Me.MainMenu.DockCol = 0
        Me.MainMenu.DockRow = 0
        Me.MainMenu.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.MainMenu.FloatLocation = New System.Drawing.Point(120, 173)
        Me.MainMenu.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.pb_person_add), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_person_delete), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_person_print, True), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_person_call, True), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_person_email), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_person_sms)})
        Me.MainMenu.OptionsBar.AllowQuickCustomization = False
        Me.MainMenu.OptionsBar.DisableClose = True
        Me.MainMenu.OptionsBar.DisableCustomization = True
        Me.MainMenu.OptionsBar.DrawDragBorder = False
        Me.MainMenu.OptionsBar.UseWholeRow = True
        Me.MainMenu.StandaloneBarDockControl = Me.StandaloneBarDockControl1
        Me.MainMenu.Text = "MainMenu"
        '
        'pb_person_add
        '
        Me.pb_person_add.Caption = "Dodaj osobu"
        Me.pb_person_add.Glyph = My.Resources.Resources.add_16
        Me.pb_person_add.Id = 0
        Me.pb_person_add.Name = "pb_person_add"
        Me.pb_person_add.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'pb_person_delete
        '
        Me.pb_person_delete.Caption = "Makni osobu"
        Me.pb_person_delete.Glyph = My.Resources.Resources.remove_16
        Me.pb_person_delete.Id = 1
        Me.pb_person_delete.Name = "pb_person_delete"
        Me.pb_person_delete.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'pb_person_print
        '
        Me.pb_person_print.Caption = "Ispis"
        Me.pb_person_print.Glyph = My.Resources.Resources.printer_16
        Me.pb_person_print.Id = 2
        Me.pb_person_print.Name = "pb_person_print"
        Me.pb_person_print.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'pb_person_call
        '
        Me.pb_person_call.Caption = "Poziv"
        Me.pb_person_call.Enabled = False
        Me.pb_person_call.Glyph = My.Resources.Resources.ios_call_centar_16
        Me.pb_person_call.Id = 5
        Me.pb_person_call.Name = "pb_person_call"
        Me.pb_person_call.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        Me.pb_person_call.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'pb_person_email
        '
        Me.pb_person_email.Caption = "Email"
        Me.pb_person_email.Enabled = False
        Me.pb_person_email.Glyph = My.Resources.Resources.ios_mail_16
        Me.pb_person_email.Id = 3
        Me.pb_person_email.Name = "pb_person_email"
        Me.pb_person_email.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        Me.pb_person_email.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'pb_person_sms
        '
        Me.pb_person_sms.Caption = "SMS"
        Me.pb_person_sms.Enabled = False
        Me.pb_person_sms.Glyph = My.Resources.Resources.ios_sms_16
        Me.pb_person_sms.Id = 4
        Me.pb_person_sms.Name = "pb_person_sms"
        Me.pb_person_sms.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        Me.pb_person_sms.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'StandaloneBarDockControl1
        '
        Me.StandaloneBarDockControl1.AutoSize = True
        Me.StandaloneBarDockControl1.CausesValidation = False
        Me.StandaloneBarDockControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl1.Location = New System.Drawing.Point(0, 0)
        Me.StandaloneBarDockControl1.Name = "StandaloneBarDockControl1"
        Me.StandaloneBarDockControl1.Size = New System.Drawing.Size(771, 31)
        Me.StandaloneBarDockControl1.Text = "StandaloneBarDockControl1"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(771, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 353)
        Me.barDockControlBottom.Size = New System.Drawing.Size(771, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 353)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(771, 0)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 353)
        '
        'MainPanel
        '
        Me.MainPanel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.MainPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainPanel.Location = New System.Drawing.Point(125, 31)
        Me.MainPanel.Name = "MainPanel"
        Me.MainPanel.Size = New System.Drawing.Size(646, 322)
        Me.MainPanel.TabIndex = 332
        '
        'DocumentPersonControl
        '
        Me.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.MainPanel)
        Me.Controls.Add(Me.NC)
        Me.Controls.Add(Me.StandaloneBarDockControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "DocumentPersonControl"
        Me.Size = New System.Drawing.Size(771, 353)
        CType(Me.NC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents NC As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents GroupPersons As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents BM As DevExpress.XtraBars.BarManager
    Friend WithEvents pb_person_add As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_person_delete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents MainMenu As DevExpress.XtraBars.Bar
    Friend WithEvents StandaloneBarDockControl1 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents MainPanel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pb_person_print As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_person_email As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_person_sms As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_person_call As DevExpress.XtraBars.BarButtonItem

End Class
