<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmIncomingCommunication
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmIncomingCommunication))
        Me.ElreVexGroupControl1 = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.SearchUnread = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.ElreVexSpaceLabel2 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.SearchCase = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.lblCase = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.SearchStatus = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.ElreVexSpaceLabel8 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexGridSupportControl1 = New GridSupportControl()
        Me.Grid = New DevExpress.XtraGrid.GridControl()
        Me.View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.pic_unread = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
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
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.pb_play = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.GridView18 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.SearchDateTo = New ObdaBex.Workspace.ElreVexDateEdit()
        Me.SearchDateFrom = New ObdaBex.Workspace.ElreVexDateEdit()
        Me.SearchCheckEmail = New ObdaBex.Workspace.ElreVexCheckEdit()
        Me.SearchCheckSMS = New ObdaBex.Workspace.ElreVexCheckEdit()
        Me.pb_clear = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_search = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.SearchMessage = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.ElreVexSpaceLabel3 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.SearchFromTo = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.ElreVexSpaceLabel4 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel1 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ImgUnread = New DevExpress.Utils.ImageCollection(Me.components)
        Me.barBtnClose = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_print = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_list_print = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_list_export = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.ViewPopUpMenu = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.pb_view = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_mark_read = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_mark_unread = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_delete = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_open_case = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_connect_case = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_disconnect_case = New DevExpress.XtraBars.BarButtonItem()
        Me.BM = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.BarBtn_close = New DevExpress.XtraBars.BarButtonItem()
        Me.BarBtn_print = New DevExpress.XtraBars.BarButtonItem()
        Me.BarBtn_refresh = New DevExpress.XtraBars.BarButtonItem()
        Me.BarBtn_open = New DevExpress.XtraBars.BarButtonItem()
        Me.BarBtn_delete = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl1 = New DevExpress.XtraBars.BarDockControl()
        Me.StandaloneBarDockControl2 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.pb_print_list = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_export_list = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.MainPanel = New DevExpress.XtraEditors.PanelControl()
        Me.ElreVexPanelControl1 = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.CaptionImage = New DevExpress.XtraEditors.PictureEdit()
        Me.lblCaption = New ObdaBex.Workspace.ElreVexLabelControl()
        CType(Me.ElreVexGroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexGroupControl1.SuspendLayout()
        CType(Me.SearchUnread.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchCase.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_unread, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_play, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchDateTo.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchDateTo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchDateFrom.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchDateFrom.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchCheckEmail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchCheckSMS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchMessage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchFromTo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImgUnread, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewPopUpMenu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainPanel.SuspendLayout()
        CType(Me.ElreVexPanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexPanelControl1.SuspendLayout()
        CType(Me.CaptionImage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ElreVexGroupControl1
        '
        Me.ElreVexGroupControl1.Controls.Add(Me.SearchUnread)
        Me.ElreVexGroupControl1.Controls.Add(Me.ElreVexSpaceLabel2)
        Me.ElreVexGroupControl1.Controls.Add(Me.SearchCase)
        Me.ElreVexGroupControl1.Controls.Add(Me.lblCase)
        Me.ElreVexGroupControl1.Controls.Add(Me.SearchStatus)
        Me.ElreVexGroupControl1.Controls.Add(Me.ElreVexSpaceLabel8)
        Me.ElreVexGroupControl1.Controls.Add(Me.ElreVexGridSupportControl1)
        Me.ElreVexGroupControl1.Controls.Add(Me.LabelControl1)
        Me.ElreVexGroupControl1.Controls.Add(Me.SearchDateTo)
        Me.ElreVexGroupControl1.Controls.Add(Me.SearchDateFrom)
        Me.ElreVexGroupControl1.Controls.Add(Me.SearchCheckEmail)
        Me.ElreVexGroupControl1.Controls.Add(Me.SearchCheckSMS)
        Me.ElreVexGroupControl1.Controls.Add(Me.pb_clear)
        Me.ElreVexGroupControl1.Controls.Add(Me.pb_search)
        Me.ElreVexGroupControl1.Controls.Add(Me.SearchMessage)
        Me.ElreVexGroupControl1.Controls.Add(Me.ElreVexSpaceLabel3)
        Me.ElreVexGroupControl1.Controls.Add(Me.SearchFromTo)
        Me.ElreVexGroupControl1.Controls.Add(Me.ElreVexSpaceLabel4)
        Me.ElreVexGroupControl1.Controls.Add(Me.ElreVexSpaceLabel1)
        Me.ElreVexGroupControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.ElreVexGroupControl1.Location = New System.Drawing.Point(2, 2)
        Me.ElreVexGroupControl1.Name = "ElreVexGroupControl1"
        Me.ElreVexGroupControl1.Padding = New System.Windows.Forms.Padding(5)
        Me.ElreVexGroupControl1.Size = New System.Drawing.Size(1256, 145)
        Me.ElreVexGroupControl1.TabIndex = 217
        Me.ElreVexGroupControl1.Text = "Pretraga"
        '
        'SearchUnread
        '
        Me.SearchUnread.Location = New System.Drawing.Point(939, 77)
        Me.SearchUnread.Name = "SearchUnread"
        Me.SearchUnread.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SearchUnread.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.SearchUnread.Size = New System.Drawing.Size(227, 20)
        Me.SearchUnread.TabIndex = 9
        '
        'ElreVexSpaceLabel2
        '
        Me.ElreVexSpaceLabel2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel2.FillEmptySpace = True
        Me.ElreVexSpaceLabel2.Location = New System.Drawing.Point(797, 80)
        Me.ElreVexSpaceLabel2.Name = "ElreVexSpaceLabel2"
        Me.ElreVexSpaceLabel2.Size = New System.Drawing.Size(136, 13)
        Me.ElreVexSpaceLabel2.TabIndex = 125
        Me.ElreVexSpaceLabel2.Text = "Pročitano/nepročitano"
        '
        'SearchCase
        '
        Me.SearchCase.Location = New System.Drawing.Point(939, 54)
        Me.SearchCase.Name = "SearchCase"
        Me.SearchCase.Size = New System.Drawing.Size(227, 20)
        Me.SearchCase.TabIndex = 6
        '
        'lblCase
        '
        Me.lblCase.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblCase.FillEmptySpace = True
        Me.lblCase.Location = New System.Drawing.Point(797, 57)
        Me.lblCase.Name = "lblCase"
        Me.lblCase.Size = New System.Drawing.Size(136, 13)
        Me.lblCase.TabIndex = 123
        Me.lblCase.Text = "Predmet"
        '
        'SearchStatus
        '
        Me.SearchStatus.Location = New System.Drawing.Point(546, 77)
        Me.SearchStatus.Name = "SearchStatus"
        Me.SearchStatus.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SearchStatus.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.SearchStatus.Size = New System.Drawing.Size(227, 20)
        Me.SearchStatus.TabIndex = 8
        '
        'ElreVexSpaceLabel8
        '
        Me.ElreVexSpaceLabel8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel8.FillEmptySpace = True
        Me.ElreVexSpaceLabel8.Location = New System.Drawing.Point(404, 80)
        Me.ElreVexSpaceLabel8.Name = "ElreVexSpaceLabel8"
        Me.ElreVexSpaceLabel8.Size = New System.Drawing.Size(136, 13)
        Me.ElreVexSpaceLabel8.TabIndex = 121
        Me.ElreVexSpaceLabel8.Text = "Status"
        '
        'ElreVexGridSupportControl1
        '
        Me.ElreVexGridSupportControl1.AllowFocus = False
        Me.ElreVexGridSupportControl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ElreVexGridSupportControl1.ElreVexGridSource = Me.Grid
        Me.ElreVexGridSupportControl1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ElreVexGridSupportControl1.Image = CType(resources.GetObject("ElreVexGridSupportControl1.Image"), System.Drawing.Image)
        Me.ElreVexGridSupportControl1.Location = New System.Drawing.Point(1184, 116)
        Me.ElreVexGridSupportControl1.Name = "ElreVexGridSupportControl1"
        Me.ElreVexGridSupportControl1.Size = New System.Drawing.Size(62, 23)
        Me.ElreVexGridSupportControl1.TabIndex = 103
        '
        'Grid
        '
        Me.Grid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Grid.Location = New System.Drawing.Point(2, 147)
        Me.Grid.MainView = Me.View
        Me.Grid.Name = "Grid"
        Me.Grid.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.pb_play, Me.pic_unread})
        Me.Grid.Size = New System.Drawing.Size(1256, 572)
        Me.Grid.TabIndex = 222
        Me.Grid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.View, Me.GridView18})
        '
        'View
        '
        Me.View.ActiveFilterEnabled = False
        Me.View.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn4, Me.GridColumn5, Me.GridColumn76, Me.GridColumn77, Me.GridColumn78, Me.GridColumn79, Me.GridColumn80, Me.GridColumn81, Me.GridColumn82, Me.GridColumn83, Me.GridColumn84, Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn6, Me.GridColumn7})
        Me.View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.View.GridControl = Me.Grid
        Me.View.Name = "View"
        Me.View.OptionsBehavior.ReadOnly = True
        Me.View.OptionsCustomization.AllowFilter = False
        Me.View.OptionsFilter.AllowColumnMRUFilterList = False
        Me.View.OptionsFilter.AllowFilterEditor = False
        Me.View.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.View.OptionsFilter.AllowMRUFilterList = False
        Me.View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.View.OptionsSelection.MultiSelect = True
        Me.View.OptionsView.EnableAppearanceEvenRow = True
        Me.View.OptionsView.EnableAppearanceOddRow = True
        Me.View.OptionsView.ShowGroupPanel = False
        Me.View.OptionsView.ShowIndicator = False
        Me.View.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumn78, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'GridColumn4
        '
        Me.GridColumn4.AppearanceCell.BackColor = System.Drawing.Color.Transparent
        Me.GridColumn4.AppearanceCell.BackColor2 = System.Drawing.Color.Transparent
        Me.GridColumn4.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn4.AppearanceHeader.BackColor = System.Drawing.Color.DarkGray
        Me.GridColumn4.AppearanceHeader.BackColor2 = System.Drawing.Color.WhiteSmoke
        Me.GridColumn4.AppearanceHeader.Options.UseBackColor = True
        Me.GridColumn4.ColumnEdit = Me.pic_unread
        Me.GridColumn4.FieldName = "unread_img"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn4.OptionsColumn.ShowCaption = False
        Me.GridColumn4.SortMode = DevExpress.XtraGrid.ColumnSortMode.Custom
        Me.GridColumn4.UnboundType = DevExpress.Data.UnboundColumnType.[Object]
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 0
        Me.GridColumn4.Width = 37
        '
        'pic_unread
        '
        Me.pic_unread.Name = "pic_unread"
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Predmet"
        Me.GridColumn5.FieldName = "case_number"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.OptionsColumn.AllowEdit = False
        Me.GridColumn5.OptionsColumn.ReadOnly = True
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 3
        Me.GridColumn5.Width = 127
        '
        'GridColumn76
        '
        Me.GridColumn76.Caption = "Tip"
        Me.GridColumn76.FieldName = "type"
        Me.GridColumn76.Name = "GridColumn76"
        Me.GridColumn76.OptionsColumn.AllowEdit = False
        Me.GridColumn76.OptionsColumn.FixedWidth = True
        Me.GridColumn76.OptionsColumn.ReadOnly = True
        Me.GridColumn76.Visible = True
        Me.GridColumn76.VisibleIndex = 1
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
        Me.GridColumn78.OptionsColumn.ReadOnly = True
        Me.GridColumn78.Visible = True
        Me.GridColumn78.VisibleIndex = 2
        Me.GridColumn78.Width = 118
        '
        'GridColumn79
        '
        Me.GridColumn79.Caption = "Pošiljatelj"
        Me.GridColumn79.FieldName = "from_to"
        Me.GridColumn79.Name = "GridColumn79"
        Me.GridColumn79.OptionsColumn.AllowEdit = False
        Me.GridColumn79.OptionsColumn.ReadOnly = True
        Me.GridColumn79.Visible = True
        Me.GridColumn79.VisibleIndex = 4
        Me.GridColumn79.Width = 158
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
        Me.GridColumn80.Width = 173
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
        Me.GridColumn81.Width = 352
        '
        'GridColumn82
        '
        Me.GridColumn82.Caption = "Obrađen"
        Me.GridColumn82.FieldName = "processed"
        Me.GridColumn82.Name = "GridColumn82"
        Me.GridColumn82.OptionsColumn.AllowEdit = False
        Me.GridColumn82.OptionsColumn.FixedWidth = True
        Me.GridColumn82.OptionsColumn.ReadOnly = True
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
        Me.GridColumn83.Width = 120
        '
        'GridColumn84
        '
        Me.GridColumn84.Caption = "Djelatnik"
        Me.GridColumn84.FieldName = "user_display_name"
        Me.GridColumn84.Name = "GridColumn84"
        Me.GridColumn84.OptionsColumn.AllowEdit = False
        Me.GridColumn84.OptionsColumn.ReadOnly = True
        Me.GridColumn84.Width = 138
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
        Me.GridColumn1.Width = 53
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
        Me.GridColumn2.Width = 76
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Unread"
        Me.GridColumn3.FieldName = "unread"
        Me.GridColumn3.Name = "GridColumn3"
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Document_id"
        Me.GridColumn6.FieldName = "document_id"
        Me.GridColumn6.Name = "GridColumn6"
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "Document_person_id"
        Me.GridColumn7.FieldName = "document_person_id"
        Me.GridColumn7.Name = "GridColumn7"
        '
        'pb_play
        '
        Me.pb_play.AutoHeight = False
        Me.pb_play.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph)})
        Me.pb_play.Name = "pb_play"
        Me.pb_play.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        '
        'GridView18
        '
        Me.GridView18.GridControl = Me.Grid
        Me.GridView18.Name = "GridView18"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(266, 57)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(12, 13)
        Me.LabelControl1.TabIndex = 114
        Me.LabelControl1.Text = "do"
        '
        'SearchDateTo
        '
        Me.SearchDateTo.EditValue = Nothing
        Me.SearchDateTo.EnterMoveNextControl = True
        Me.SearchDateTo.Location = New System.Drawing.Point(284, 54)
        Me.SearchDateTo.Name = "SearchDateTo"
        Me.SearchDateTo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SearchDateTo.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.SearchDateTo.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.SearchDateTo.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.SearchDateTo.Size = New System.Drawing.Size(100, 20)
        Me.SearchDateTo.TabIndex = 4
        '
        'SearchDateFrom
        '
        Me.SearchDateFrom.EditValue = Nothing
        Me.SearchDateFrom.EnterMoveNextControl = True
        Me.SearchDateFrom.Location = New System.Drawing.Point(157, 54)
        Me.SearchDateFrom.Name = "SearchDateFrom"
        Me.SearchDateFrom.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SearchDateFrom.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.SearchDateFrom.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.SearchDateFrom.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.SearchDateFrom.Size = New System.Drawing.Size(100, 20)
        Me.SearchDateFrom.TabIndex = 3
        '
        'SearchCheckEmail
        '
        Me.SearchCheckEmail.EditValue = True
        Me.SearchCheckEmail.EnterMoveNextControl = True
        Me.SearchCheckEmail.Location = New System.Drawing.Point(79, 28)
        Me.SearchCheckEmail.Name = "SearchCheckEmail"
        Me.SearchCheckEmail.Properties.Caption = "E-mail"
        Me.SearchCheckEmail.Size = New System.Drawing.Size(62, 19)
        Me.SearchCheckEmail.TabIndex = 2
        '
        'SearchCheckSMS
        '
        Me.SearchCheckSMS.EditValue = True
        Me.SearchCheckSMS.EnterMoveNextControl = True
        Me.SearchCheckSMS.Location = New System.Drawing.Point(15, 28)
        Me.SearchCheckSMS.Name = "SearchCheckSMS"
        Me.SearchCheckSMS.Properties.Caption = "SMS"
        Me.SearchCheckSMS.Size = New System.Drawing.Size(58, 19)
        Me.SearchCheckSMS.TabIndex = 1
        '
        'pb_clear
        '
        Me.pb_clear.AllowFocus = False
        Me.pb_clear.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pb_clear.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_clear.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.pb_clear.Location = New System.Drawing.Point(93, 116)
        Me.pb_clear.Name = "pb_clear"
        Me.pb_clear.Size = New System.Drawing.Size(75, 23)
        Me.pb_clear.TabIndex = 102
        Me.pb_clear.Text = "Očisti uvjete"
        '
        'pb_search
        '
        Me.pb_search.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pb_search.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_search.Image = My.Resources.Resources.save_16
        Me.pb_search.Location = New System.Drawing.Point(12, 116)
        Me.pb_search.Name = "pb_search"
        Me.pb_search.Size = New System.Drawing.Size(75, 23)
        Me.pb_search.TabIndex = 101
        Me.pb_search.Text = "Traži"
        '
        'SearchMessage
        '
        Me.SearchMessage.Location = New System.Drawing.Point(546, 54)
        Me.SearchMessage.Name = "SearchMessage"
        Me.SearchMessage.Size = New System.Drawing.Size(227, 20)
        Me.SearchMessage.TabIndex = 5
        '
        'ElreVexSpaceLabel3
        '
        Me.ElreVexSpaceLabel3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel3.FillEmptySpace = True
        Me.ElreVexSpaceLabel3.Location = New System.Drawing.Point(404, 57)
        Me.ElreVexSpaceLabel3.Name = "ElreVexSpaceLabel3"
        Me.ElreVexSpaceLabel3.Size = New System.Drawing.Size(136, 13)
        Me.ElreVexSpaceLabel3.TabIndex = 107
        Me.ElreVexSpaceLabel3.Text = "Poruka"
        '
        'SearchFromTo
        '
        Me.SearchFromTo.Location = New System.Drawing.Point(157, 77)
        Me.SearchFromTo.Name = "SearchFromTo"
        Me.SearchFromTo.Size = New System.Drawing.Size(227, 20)
        Me.SearchFromTo.TabIndex = 7
        '
        'ElreVexSpaceLabel4
        '
        Me.ElreVexSpaceLabel4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel4.FillEmptySpace = True
        Me.ElreVexSpaceLabel4.Location = New System.Drawing.Point(15, 57)
        Me.ElreVexSpaceLabel4.Name = "ElreVexSpaceLabel4"
        Me.ElreVexSpaceLabel4.Size = New System.Drawing.Size(136, 13)
        Me.ElreVexSpaceLabel4.TabIndex = 107
        Me.ElreVexSpaceLabel4.Text = "Primljeno"
        '
        'ElreVexSpaceLabel1
        '
        Me.ElreVexSpaceLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel1.FillEmptySpace = True
        Me.ElreVexSpaceLabel1.Location = New System.Drawing.Point(15, 80)
        Me.ElreVexSpaceLabel1.Name = "ElreVexSpaceLabel1"
        Me.ElreVexSpaceLabel1.Size = New System.Drawing.Size(136, 13)
        Me.ElreVexSpaceLabel1.TabIndex = 107
        Me.ElreVexSpaceLabel1.Text = "Pošiljatelj"
        '
        'ImgUnread
        '
        Me.ImgUnread.ImageStream = CType(resources.GetObject("ImgUnread.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.ImgUnread.Images.SetKeyName(0, "mail_unread_24.png")
        Me.ImgUnread.Images.SetKeyName(1, "mail_read_24.png")
        '
        'barBtnClose
        '
        Me.barBtnClose.Caption = "Zatvori"
        Me.barBtnClose.Glyph = My.Resources.Resources.exit_32
        Me.barBtnClose.Id = 7
        Me.barBtnClose.Name = "barBtnClose"
        '
        'pb_print
        '
        Me.pb_print.Caption = "Ispis"
        Me.pb_print.Glyph = My.Resources.Resources.printer_32
        Me.pb_print.Id = 3
        Me.pb_print.Name = "pb_print"
        Me.pb_print.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'pb_list_print
        '
        Me.pb_list_print.Caption = "Ispis"
        Me.pb_list_print.Glyph = My.Resources.Resources.printer_16
        Me.pb_list_print.Id = 14
        Me.pb_list_print.Name = "pb_list_print"
        Me.pb_list_print.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'pb_list_export
        '
        Me.pb_list_export.Caption = "Spremi datoteke"
        Me.pb_list_export.Glyph = My.Resources.Resources.export_16
        Me.pb_list_export.Id = 15
        Me.pb_list_export.Name = "pb_list_export"
        Me.pb_list_export.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1284, 47)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 795)
        '
        'ViewPopUpMenu
        '
        Me.ViewPopUpMenu.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.pb_view), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_mark_read), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_mark_unread), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_delete), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_open_case, True), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_connect_case), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_disconnect_case)})
        Me.ViewPopUpMenu.Manager = Me.BM
        Me.ViewPopUpMenu.Name = "ViewPopUpMenu"
        '
        'pb_view
        '
        Me.pb_view.Caption = "Pogledaj..."
        Me.pb_view.Id = 20
        Me.pb_view.Name = "pb_view"
        '
        'pb_mark_read
        '
        Me.pb_mark_read.Caption = "Označi kao pročitano"
        Me.pb_mark_read.Id = 23
        Me.pb_mark_read.Name = "pb_mark_read"
        '
        'pb_mark_unread
        '
        Me.pb_mark_unread.Caption = "Označi kao nepročitano"
        Me.pb_mark_unread.Id = 24
        Me.pb_mark_unread.Name = "pb_mark_unread"
        '
        'pb_delete
        '
        Me.pb_delete.Caption = "Obriši"
        Me.pb_delete.Id = 28
        Me.pb_delete.Name = "pb_delete"
        '
        'pb_open_case
        '
        Me.pb_open_case.Caption = "Otvori predmet"
        Me.pb_open_case.Id = 21
        Me.pb_open_case.Name = "pb_open_case"
        '
        'pb_connect_case
        '
        Me.pb_connect_case.Caption = "Poveži s predmetom"
        Me.pb_connect_case.Id = 22
        Me.pb_connect_case.Name = "pb_connect_case"
        '
        'pb_disconnect_case
        '
        Me.pb_disconnect_case.Caption = "Označi kao nepovezano"
        Me.pb_disconnect_case.Id = 29
        Me.pb_disconnect_case.Name = "pb_disconnect_case"
        '
        'BM
        '
        Me.BM.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar2})
        Me.BM.DockControls.Add(Me.barDockControlTop)
        Me.BM.DockControls.Add(Me.barDockControlBottom)
        Me.BM.DockControls.Add(Me.barDockControlLeft)
        Me.BM.DockControls.Add(Me.BarDockControl1)
        Me.BM.DockControls.Add(Me.StandaloneBarDockControl2)
        Me.BM.Form = Me
        Me.BM.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarBtn_print, Me.BarBtn_close, Me.pb_print_list, Me.pb_export_list, Me.pb_view, Me.pb_open_case, Me.pb_connect_case, Me.pb_mark_read, Me.pb_mark_unread, Me.BarBtn_refresh, Me.BarBtn_open, Me.BarBtn_delete, Me.pb_delete, Me.pb_disconnect_case})
        Me.BM.MaxItemId = 30
        '
        'Bar2
        '
        Me.Bar2.BarName = "Tools"
        Me.Bar2.DockCol = 0
        Me.Bar2.DockRow = 0
        Me.Bar2.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar2.FloatLocation = New System.Drawing.Point(56, 136)
        Me.Bar2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BarBtn_close, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(Me.BarBtn_print, True), New DevExpress.XtraBars.LinkPersistInfo(Me.BarBtn_refresh), New DevExpress.XtraBars.LinkPersistInfo(Me.BarBtn_open, True), New DevExpress.XtraBars.LinkPersistInfo(Me.BarBtn_delete)})
        Me.Bar2.OptionsBar.AllowQuickCustomization = False
        Me.Bar2.OptionsBar.DisableCustomization = True
        Me.Bar2.OptionsBar.DrawDragBorder = False
        Me.Bar2.OptionsBar.MultiLine = True
        Me.Bar2.OptionsBar.UseWholeRow = True
        Me.Bar2.Text = "Tools"
        '
        'BarBtn_close
        '
        Me.BarBtn_close.Caption = "Zatvori"
        Me.BarBtn_close.Glyph = My.Resources.Resources.exit_32
        Me.BarBtn_close.Id = 7
        Me.BarBtn_close.Name = "BarBtn_close"
        '
        'BarBtn_print
        '
        Me.BarBtn_print.Caption = "Ispis"
        Me.BarBtn_print.Glyph = My.Resources.Resources.printer_32
        Me.BarBtn_print.Id = 3
        Me.BarBtn_print.Name = "BarBtn_print"
        Me.BarBtn_print.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'BarBtn_refresh
        '
        Me.BarBtn_refresh.Caption = "Osvježi"
        Me.BarBtn_refresh.Glyph = My.Resources.Resources.refresh_24
        Me.BarBtn_refresh.Id = 25
        Me.BarBtn_refresh.Name = "BarBtn_refresh"
        Me.BarBtn_refresh.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'BarBtn_open
        '
        Me.BarBtn_open.Caption = "Otvori"
        Me.BarBtn_open.Glyph = My.Resources.Resources.star_yellow_32
        Me.BarBtn_open.Id = 26
        Me.BarBtn_open.Name = "BarBtn_open"
        Me.BarBtn_open.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'BarBtn_delete
        '
        Me.BarBtn_delete.Caption = "Obriši"
        Me.BarBtn_delete.Glyph = My.Resources.Resources.star_yellow_delete_32
        Me.BarBtn_delete.Id = 27
        Me.BarBtn_delete.Name = "BarBtn_delete"
        Me.BarBtn_delete.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(1284, 47)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 842)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1284, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 47)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 795)
        '
        'BarDockControl1
        '
        Me.BarDockControl1.CausesValidation = False
        Me.BarDockControl1.Dock = System.Windows.Forms.DockStyle.Right
        Me.BarDockControl1.Location = New System.Drawing.Point(1284, 47)
        Me.BarDockControl1.Size = New System.Drawing.Size(0, 795)
        '
        'StandaloneBarDockControl2
        '
        Me.StandaloneBarDockControl2.AutoSize = True
        Me.StandaloneBarDockControl2.CausesValidation = False
        Me.StandaloneBarDockControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl2.Location = New System.Drawing.Point(0, 47)
        Me.StandaloneBarDockControl2.Name = "StandaloneBarDockControl2"
        Me.StandaloneBarDockControl2.Size = New System.Drawing.Size(1284, 0)
        Me.StandaloneBarDockControl2.Text = "StandaloneBarDockControl2"
        '
        'pb_print_list
        '
        Me.pb_print_list.Caption = "Ispis"
        Me.pb_print_list.Glyph = My.Resources.Resources.printer_16
        Me.pb_print_list.Id = 14
        Me.pb_print_list.Name = "pb_print_list"
        Me.pb_print_list.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'pb_export_list
        '
        Me.pb_export_list.Caption = "Spremi datoteke"
        Me.pb_export_list.Glyph = My.Resources.Resources.export_16
        Me.pb_export_list.Id = 15
        Me.pb_export_list.Name = "pb_export_list"
        Me.pb_export_list.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "Ispis"
        Me.BarButtonItem3.Glyph = My.Resources.Resources.printer_16
        Me.BarButtonItem3.Id = 14
        Me.BarButtonItem3.Name = "BarButtonItem3"
        Me.BarButtonItem3.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'MainPanel
        '
        Me.MainPanel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MainPanel.Controls.Add(Me.Grid)
        Me.MainPanel.Controls.Add(Me.ElreVexGroupControl1)
        Me.MainPanel.Location = New System.Drawing.Point(12, 109)
        Me.MainPanel.Name = "MainPanel"
        Me.MainPanel.Size = New System.Drawing.Size(1260, 721)
        Me.MainPanel.TabIndex = 229
        '
        'ElreVexPanelControl1
        '
        Me.ElreVexPanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ElreVexPanelControl1.Controls.Add(Me.CaptionImage)
        Me.ElreVexPanelControl1.Controls.Add(Me.lblCaption)
        Me.ElreVexPanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.ElreVexPanelControl1.Location = New System.Drawing.Point(0, 47)
        Me.ElreVexPanelControl1.Name = "ElreVexPanelControl1"
        Me.ElreVexPanelControl1.Size = New System.Drawing.Size(1284, 56)
        Me.ElreVexPanelControl1.TabIndex = 230
        '
        'CaptionImage
        '
        Me.CaptionImage.EditValue = resources.GetObject("CaptionImage.EditValue")
        Me.CaptionImage.Location = New System.Drawing.Point(4, 1)
        Me.CaptionImage.Name = "CaptionImage"
        Me.CaptionImage.Properties.AllowFocused = False
        Me.CaptionImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.CaptionImage.Properties.Appearance.Options.UseBackColor = True
        Me.CaptionImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.CaptionImage.Properties.ReadOnly = True
        Me.CaptionImage.Properties.ShowMenu = False
        Me.CaptionImage.Size = New System.Drawing.Size(49, 52)
        Me.CaptionImage.TabIndex = 296
        '
        'lblCaption
        '
        Me.lblCaption.Appearance.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblCaption.Location = New System.Drawing.Point(62, 12)
        Me.lblCaption.Name = "lblCaption"
        Me.lblCaption.Size = New System.Drawing.Size(165, 29)
        Me.lblCaption.TabIndex = 209
        Me.lblCaption.Text = "Dolazne poruke"
        '
        'frmIncomingCommunication
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1284, 842)
        Me.Controls.Add(Me.ElreVexPanelControl1)
        Me.Controls.Add(Me.MainPanel)
        Me.Controls.Add(Me.StandaloneBarDockControl2)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.BarDockControl1)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmIncomingCommunication"
        Me.Text = "Dolazne poruke"
        CType(Me.ElreVexGroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexGroupControl1.ResumeLayout(False)
        Me.ElreVexGroupControl1.PerformLayout()
        CType(Me.SearchUnread.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchCase.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_unread, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_play, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchDateTo.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchDateTo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchDateFrom.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchDateFrom.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchCheckEmail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchCheckSMS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchMessage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchFromTo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImgUnread, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewPopUpMenu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainPanel.ResumeLayout(False)
        CType(Me.ElreVexPanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexPanelControl1.ResumeLayout(False)
        Me.ElreVexPanelControl1.PerformLayout()
        CType(Me.CaptionImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ElreVexGroupControl1 As ObdaBex.Workspace.ElreVexGroupControl
    Friend WithEvents ElreVexSpaceLabel8 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexGridSupportControl1 As GridSupportControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SearchDateTo As ObdaBex.Workspace.ElreVexDateEdit
    Friend WithEvents SearchDateFrom As ObdaBex.Workspace.ElreVexDateEdit
    Friend WithEvents SearchCheckEmail As ObdaBex.Workspace.ElreVexCheckEdit
    Friend WithEvents SearchCheckSMS As ObdaBex.Workspace.ElreVexCheckEdit
    Friend WithEvents pb_clear As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_search As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents SearchMessage As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents ElreVexSpaceLabel3 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents SearchFromTo As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents ElreVexSpaceLabel4 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel1 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents Grid As DevExpress.XtraGrid.GridControl
    Friend WithEvents View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents pb_play As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents GridColumn76 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn77 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn78 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn79 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn80 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn81 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn82 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn83 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn84 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridView18 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents barBtnClose As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_print As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_list_print As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_list_export As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents SearchStatus As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents pic_unread As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ViewPopUpMenu As DevExpress.XtraBars.PopupMenu
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BM As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents BarBtn_close As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarBtn_print As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_print_list As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_export_list As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents StandaloneBarDockControl2 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockControl1 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents pb_view As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_open_case As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_connect_case As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ImgUnread As DevExpress.Utils.ImageCollection
    Friend WithEvents pb_mark_read As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_mark_unread As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarBtn_refresh As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarBtn_open As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarBtn_delete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_delete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_disconnect_case As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents MainPanel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents ElreVexPanelControl1 As ObdaBex.Workspace.ElreVexPanelControl
    Friend WithEvents CaptionImage As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents lblCaption As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents SearchUnread As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ElreVexSpaceLabel2 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents SearchCase As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents lblCase As ObdaBex.Workspace.ElreVexSpaceLabel
End Class
