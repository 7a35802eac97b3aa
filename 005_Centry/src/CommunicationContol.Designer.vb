<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CommunicationContol
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CommunicationContol))
        Me.BM = New DevExpress.XtraBars.BarManager(Me.components)
        Me.MainMenu = New DevExpress.XtraBars.Bar()
        Me.menu_add_phone_call = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_add_email = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_add_sms = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_add_voice = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_refresh = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_export_files = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_delete = New DevExpress.XtraBars.BarButtonItem()
        Me.StandaloneBarDockControl1 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.menu_add_email_resend = New DevExpress.XtraBars.BarButtonItem()
        Me.CommunicationGrid = New DevExpress.XtraGrid.GridControl()
        Me.CommunicationView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.pb_play = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.GridColumn76 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn77 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn78 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn79 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn80 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn81 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn82 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn83 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn84 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.type_img = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit()
        Me.GridView18 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.PopupMenuCommunication = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.ImgType = New DevExpress.Utils.ImageCollection(Me.components)
        CType(Me.BM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommunicationGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommunicationView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_play, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.type_img, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupMenuCommunication, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImgType, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BM
        '
        Me.BM.AllowCustomization = False
        Me.BM.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.MainMenu})
        Me.BM.DockControls.Add(Me.barDockControlTop)
        Me.BM.DockControls.Add(Me.barDockControlBottom)
        Me.BM.DockControls.Add(Me.barDockControlLeft)
        Me.BM.DockControls.Add(Me.barDockControlRight)
        Me.BM.DockControls.Add(Me.StandaloneBarDockControl1)
        Me.BM.Form = Me
        Me.BM.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.menu_add_email, Me.menu_add_sms, Me.menu_add_voice, Me.menu_refresh, Me.menu_add_email_resend, Me.menu_add_phone_call, Me.menu_export_files, Me.menu_delete})
        Me.BM.MaxItemId = 13
        '
        'MainMenu
        '
        Me.MainMenu.BarName = "MainMenu"
        Me.MainMenu.DockCol = 0
        Me.MainMenu.DockRow = 0
        Me.MainMenu.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.MainMenu.FloatLocation = New System.Drawing.Point(49, 134)
        Me.MainMenu.FloatSize = New System.Drawing.Size(46, 29)
        Me.MainMenu.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.menu_add_phone_call), New DevExpress.XtraBars.LinkPersistInfo(Me.menu_add_email), New DevExpress.XtraBars.LinkPersistInfo(Me.menu_add_sms), New DevExpress.XtraBars.LinkPersistInfo(Me.menu_add_voice), New DevExpress.XtraBars.LinkPersistInfo(Me.menu_refresh, True), New DevExpress.XtraBars.LinkPersistInfo(Me.menu_export_files), New DevExpress.XtraBars.LinkPersistInfo(Me.menu_delete, True)})
        Me.MainMenu.OptionsBar.AllowQuickCustomization = False
        Me.MainMenu.OptionsBar.DisableClose = True
        Me.MainMenu.OptionsBar.DisableCustomization = True
        Me.MainMenu.OptionsBar.DrawDragBorder = False
        Me.MainMenu.OptionsBar.UseWholeRow = True
        Me.MainMenu.StandaloneBarDockControl = Me.StandaloneBarDockControl1
        Me.MainMenu.Text = "MainMenu"
        '
        'menu_add_phone_call
        '
        Me.menu_add_phone_call.Caption = "Poziv"
        Me.menu_add_phone_call.Glyph = My.Resources.Resources.ios_call_centar_16
        Me.menu_add_phone_call.Id = 6
        Me.menu_add_phone_call.Name = "menu_add_phone_call"
        Me.menu_add_phone_call.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_add_email
        '
        Me.menu_add_email.Caption = "E-mail"
        Me.menu_add_email.Glyph = My.Resources.Resources.ios_mail_16
        Me.menu_add_email.Id = 1
        Me.menu_add_email.Name = "menu_add_email"
        Me.menu_add_email.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_add_sms
        '
        Me.menu_add_sms.Caption = "SMS"
        Me.menu_add_sms.Glyph = My.Resources.Resources.ios_sms_16
        Me.menu_add_sms.Id = 2
        Me.menu_add_sms.Name = "menu_add_sms"
        Me.menu_add_sms.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_add_voice
        '
        Me.menu_add_voice.Caption = "Glasovna poruka"
        Me.menu_add_voice.Glyph = My.Resources.Resources.ios_voice_16
        Me.menu_add_voice.Id = 3
        Me.menu_add_voice.LargeGlyph = CType(resources.GetObject("menu_add_voice.LargeGlyph"), System.Drawing.Image)
        Me.menu_add_voice.Name = "menu_add_voice"
        Me.menu_add_voice.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        Me.menu_add_voice.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'menu_refresh
        '
        Me.menu_refresh.Caption = "Osvježi"
        Me.menu_refresh.Glyph = My.Resources.Resources.refresh_16
        Me.menu_refresh.Id = 4
        Me.menu_refresh.Name = "menu_refresh"
        Me.menu_refresh.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_export_files
        '
        Me.menu_export_files.Caption = "Spremi datoteke"
        Me.menu_export_files.Glyph = My.Resources.Resources.export_16
        Me.menu_export_files.Id = 11
        Me.menu_export_files.Name = "menu_export_files"
        Me.menu_export_files.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_delete
        '
        Me.menu_delete.Caption = "Obriši zapis"
        Me.menu_delete.Glyph = My.Resources.Resources.delete_16
        Me.menu_delete.Id = 12
        Me.menu_delete.Name = "menu_delete"
        Me.menu_delete.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'StandaloneBarDockControl1
        '
        Me.StandaloneBarDockControl1.AutoSize = True
        Me.StandaloneBarDockControl1.CausesValidation = False
        Me.StandaloneBarDockControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl1.Location = New System.Drawing.Point(0, 0)
        Me.StandaloneBarDockControl1.Name = "StandaloneBarDockControl1"
        Me.StandaloneBarDockControl1.Size = New System.Drawing.Size(888, 31)
        Me.StandaloneBarDockControl1.Text = "StandaloneBarDockControl1"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(888, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 536)
        Me.barDockControlBottom.Size = New System.Drawing.Size(888, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 536)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(888, 0)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 536)
        '
        'menu_add_email_resend
        '
        Me.menu_add_email_resend.Caption = "Pošalji ponovo"
        Me.menu_add_email_resend.Id = 5
        Me.menu_add_email_resend.Name = "menu_add_email_resend"
        Me.menu_add_email_resend.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'CommunicationGrid
        '
        Me.CommunicationGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CommunicationGrid.Location = New System.Drawing.Point(0, 31)
        Me.CommunicationGrid.MainView = Me.CommunicationView
        Me.CommunicationGrid.MenuManager = Me.BM
        Me.CommunicationGrid.Name = "CommunicationGrid"
        Me.CommunicationGrid.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.pb_play, Me.type_img})
        Me.CommunicationGrid.Size = New System.Drawing.Size(888, 505)
        Me.CommunicationGrid.TabIndex = 12
        Me.CommunicationGrid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.CommunicationView, Me.GridView18})
        '
        'CommunicationView
        '
        Me.CommunicationView.ActiveFilterEnabled = False
        Me.CommunicationView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn3, Me.GridColumn76, Me.GridColumn77, Me.GridColumn78, Me.GridColumn79, Me.GridColumn80, Me.GridColumn81, Me.GridColumn82, Me.GridColumn83, Me.GridColumn84, Me.GridColumn1, Me.GridColumn2, Me.GridColumn4, Me.ColType})
        Me.CommunicationView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
        Me.CommunicationView.GridControl = Me.CommunicationGrid
        Me.CommunicationView.Name = "CommunicationView"
        Me.CommunicationView.OptionsBehavior.ReadOnly = True
        Me.CommunicationView.OptionsCustomization.AllowFilter = False
        Me.CommunicationView.OptionsFilter.AllowColumnMRUFilterList = False
        Me.CommunicationView.OptionsFilter.AllowFilterEditor = False
        Me.CommunicationView.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.CommunicationView.OptionsFilter.AllowMRUFilterList = False
        Me.CommunicationView.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.CommunicationView.OptionsView.EnableAppearanceEvenRow = True
        Me.CommunicationView.OptionsView.EnableAppearanceOddRow = True
        Me.CommunicationView.OptionsView.ShowGroupPanel = False
        Me.CommunicationView.OptionsView.ShowIndicator = False
        Me.CommunicationView.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumn78, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'GridColumn3
        '
        Me.GridColumn3.ColumnEdit = Me.pb_play
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.FixedWidth = True
        Me.GridColumn3.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn3.OptionsFilter.AllowFilter = False
        Me.GridColumn3.OptionsFilter.ImmediateUpdateAutoFilter = False
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 0
        Me.GridColumn3.Width = 20
        '
        'pb_play
        '
        Me.pb_play.AutoHeight = False
        Me.pb_play.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph)})
        Me.pb_play.Name = "pb_play"
        Me.pb_play.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'GridColumn76
        '
        Me.GridColumn76.Caption = "Tip"
        Me.GridColumn76.FieldName = "type"
        Me.GridColumn76.Name = "GridColumn76"
        Me.GridColumn76.OptionsColumn.AllowEdit = False
        Me.GridColumn76.OptionsColumn.FixedWidth = True
        Me.GridColumn76.OptionsColumn.ReadOnly = True
        Me.GridColumn76.Width = 60
        '
        'GridColumn77
        '
        Me.GridColumn77.Caption = "Smjer"
        Me.GridColumn77.FieldName = "direction"
        Me.GridColumn77.Name = "GridColumn77"
        Me.GridColumn77.OptionsColumn.AllowEdit = False
        Me.GridColumn77.OptionsColumn.FixedWidth = True
        Me.GridColumn77.OptionsColumn.ReadOnly = True
        Me.GridColumn77.Visible = True
        Me.GridColumn77.VisibleIndex = 2
        Me.GridColumn77.Width = 60
        '
        'GridColumn78
        '
        Me.GridColumn78.Caption = "Datum"
        Me.GridColumn78.DisplayFormat.FormatString = "dd.MM.yyyy HH:mm:ss"
        Me.GridColumn78.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn78.FieldName = "send_received"
        Me.GridColumn78.Name = "GridColumn78"
        Me.GridColumn78.OptionsColumn.AllowEdit = False
        Me.GridColumn78.OptionsColumn.FixedWidth = True
        Me.GridColumn78.OptionsColumn.ReadOnly = True
        Me.GridColumn78.Visible = True
        Me.GridColumn78.VisibleIndex = 3
        Me.GridColumn78.Width = 120
        '
        'GridColumn79
        '
        Me.GridColumn79.Caption = "Pošiljatelj/primatelj"
        Me.GridColumn79.FieldName = "from_to"
        Me.GridColumn79.Name = "GridColumn79"
        Me.GridColumn79.OptionsColumn.AllowEdit = False
        Me.GridColumn79.OptionsColumn.ReadOnly = True
        Me.GridColumn79.Visible = True
        Me.GridColumn79.VisibleIndex = 4
        Me.GridColumn79.Width = 77
        '
        'GridColumn80
        '
        Me.GridColumn80.Caption = "Naslov"
        Me.GridColumn80.FieldName = "subject"
        Me.GridColumn80.Name = "GridColumn80"
        Me.GridColumn80.OptionsColumn.AllowEdit = False
        Me.GridColumn80.OptionsColumn.ReadOnly = True
        Me.GridColumn80.Visible = True
        Me.GridColumn80.VisibleIndex = 5
        Me.GridColumn80.Width = 49
        '
        'GridColumn81
        '
        Me.GridColumn81.Caption = "Poruka"
        Me.GridColumn81.FieldName = "body"
        Me.GridColumn81.Name = "GridColumn81"
        Me.GridColumn81.OptionsColumn.AllowEdit = False
        Me.GridColumn81.OptionsColumn.ReadOnly = True
        Me.GridColumn81.Visible = True
        Me.GridColumn81.VisibleIndex = 6
        Me.GridColumn81.Width = 152
        '
        'GridColumn82
        '
        Me.GridColumn82.Caption = "Obrađen"
        Me.GridColumn82.FieldName = "processed"
        Me.GridColumn82.Name = "GridColumn82"
        Me.GridColumn82.OptionsColumn.AllowEdit = False
        Me.GridColumn82.OptionsColumn.FixedWidth = True
        Me.GridColumn82.OptionsColumn.ReadOnly = True
        Me.GridColumn82.Visible = True
        Me.GridColumn82.VisibleIndex = 7
        Me.GridColumn82.Width = 50
        '
        'GridColumn83
        '
        Me.GridColumn83.Caption = "Datum obrade"
        Me.GridColumn83.DisplayFormat.FormatString = "dd.MM.yyyy HH:mm:ss"
        Me.GridColumn83.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn83.FieldName = "date_processed"
        Me.GridColumn83.Name = "GridColumn83"
        Me.GridColumn83.OptionsColumn.AllowEdit = False
        Me.GridColumn83.OptionsColumn.FixedWidth = True
        Me.GridColumn83.OptionsColumn.ReadOnly = True
        Me.GridColumn83.Visible = True
        Me.GridColumn83.VisibleIndex = 8
        Me.GridColumn83.Width = 120
        '
        'GridColumn84
        '
        Me.GridColumn84.Caption = "Djelatnik"
        Me.GridColumn84.FieldName = "user_display_name"
        Me.GridColumn84.Name = "GridColumn84"
        Me.GridColumn84.OptionsColumn.AllowEdit = False
        Me.GridColumn84.OptionsColumn.ReadOnly = True
        Me.GridColumn84.Visible = True
        Me.GridColumn84.VisibleIndex = 9
        Me.GridColumn84.Width = 90
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Status"
        Me.GridColumn1.FieldName = "state"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.OptionsColumn.ReadOnly = True
        Me.GridColumn1.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn1.OptionsFilter.AllowFilter = False
        Me.GridColumn1.OptionsFilter.ImmediateUpdateAutoFilter = False
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 10
        Me.GridColumn1.Width = 47
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Trajanje"
        Me.GridColumn2.FieldName = "duration"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.OptionsColumn.ReadOnly = True
        Me.GridColumn2.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn2.OptionsFilter.AllowFilter = False
        Me.GridColumn2.OptionsFilter.ImmediateUpdateAutoFilter = False
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 11
        Me.GridColumn2.Width = 66
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Zaključan"
        Me.GridColumn4.FieldName = "att_locked"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 12
        '
        'ColType
        '
        Me.ColType.Caption = "Tip"
        Me.ColType.ColumnEdit = Me.type_img
        Me.ColType.FieldName = "type_image"
        Me.ColType.Name = "ColType"
        Me.ColType.OptionsColumn.AllowEdit = False
        Me.ColType.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.ColType.SortMode = DevExpress.XtraGrid.ColumnSortMode.Custom
        Me.ColType.UnboundType = DevExpress.Data.UnboundColumnType.[Object]
        Me.ColType.Visible = True
        Me.ColType.VisibleIndex = 1
        Me.ColType.Width = 35
        '
        'type_img
        '
        Me.type_img.Name = "type_img"
        '
        'GridView18
        '
        Me.GridView18.GridControl = Me.CommunicationGrid
        Me.GridView18.Name = "GridView18"
        '
        'PopupMenuCommunication
        '
        Me.PopupMenuCommunication.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.menu_add_email_resend)})
        Me.PopupMenuCommunication.Manager = Me.BM
        Me.PopupMenuCommunication.Name = "PopupMenuCommunication"
        '
        'ImgType
        '
        Me.ImgType.ImageStream = CType(resources.GetObject("ImgType.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.ImgType.Images.SetKeyName(0, "ios_call_centar_16.ico")
        Me.ImgType.Images.SetKeyName(1, "ios_mail_16.ico")
        Me.ImgType.Images.SetKeyName(2, "ios_sms_16.ico")
        '
        'CommunicationContol
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.CommunicationGrid)
        Me.Controls.Add(Me.StandaloneBarDockControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "CommunicationContol"
        Me.Size = New System.Drawing.Size(888, 536)
        CType(Me.BM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommunicationGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommunicationView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_play, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.type_img, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupMenuCommunication, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImgType, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents BM As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents MainMenu As DevExpress.XtraBars.Bar
    Friend WithEvents StandaloneBarDockControl1 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents menu_add_email As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents menu_add_sms As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents menu_add_voice As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents menu_refresh As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents CommunicationGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents CommunicationView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn76 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn77 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn78 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn79 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn80 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn81 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn82 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn83 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn84 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridView18 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents menu_add_email_resend As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PopupMenuCommunication As DevExpress.XtraBars.PopupMenu
    Friend WithEvents menu_add_phone_call As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents pb_play As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents menu_export_files As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents menu_delete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents type_img As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
    Friend WithEvents ImgType As DevExpress.Utils.ImageCollection
    Friend WithEvents ColType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn

End Class
