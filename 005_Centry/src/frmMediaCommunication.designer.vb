<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMediaCommunication
    Inherits ObdaBex.Workspace.ElreVexSearchForm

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
        Dim ElreVexFilterField1 As ObdaBex.Workspace.Classes.ElreVexFilterField = New ObdaBex.Workspace.Classes.ElreVexFilterField()
        Dim ElreVexFilterField2 As ObdaBex.Workspace.Classes.ElreVexFilterField = New ObdaBex.Workspace.Classes.ElreVexFilterField()
        Dim ElreVexFilterField3 As ObdaBex.Workspace.Classes.ElreVexFilterField = New ObdaBex.Workspace.Classes.ElreVexFilterField()
        Dim ElreVexFilterField4 As ObdaBex.Workspace.Classes.ElreVexFilterField = New ObdaBex.Workspace.Classes.ElreVexFilterField()
        Dim ElreVexFilterField5 As ObdaBex.Workspace.Classes.ElreVexFilterField = New ObdaBex.Workspace.Classes.ElreVexFilterField()
        Dim ElreVexFilterField6 As ObdaBex.Workspace.Classes.ElreVexFilterField = New ObdaBex.Workspace.Classes.ElreVexFilterField()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMediaCommunication))
        Me.NC = New DevExpress.XtraNavBar.NavBarControl()
        Me.GroupOptions = New DevExpress.XtraNavBar.NavBarGroup()
        Me.ItemEmail = New DevExpress.XtraNavBar.NavBarItem()
        Me.ItemSMS = New DevExpress.XtraNavBar.NavBarItem()
        Me.ItemVoice = New DevExpress.XtraNavBar.NavBarItem()
        Me.ItemCall = New DevExpress.XtraNavBar.NavBarItem()
        Me.BM = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.barBtnClose = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.DocumentSendEmail = New DevExpress.XtraBars.BarButtonItem()
        Me.DocumentSendSMS = New DevExpress.XtraBars.BarButtonItem()
        Me.DocumentSendVoice = New DevExpress.XtraBars.BarButtonItem()
        Me.DocumentPredmetOpen = New DevExpress.XtraBars.BarButtonItem()
        Me.MainPanel = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.SCC = New ObdaBex.Workspace.ElreVexSplitContainerControl()
        Me.DocumentGrid = New DevExpress.XtraGrid.GridControl()
        Me.DocumentView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ElreVexGroupControl1 = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.MediaGrid = New DevExpress.XtraGrid.GridControl()
        Me.MediaView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SearchFilter = New ObdaBex.Workspace.ElreVexFilterControl()
        Me.ElreVexPanelControl1 = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.pb_search = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.DocumentPopUpEmail = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.DocumentPopUpSMS = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.DocumentPopUpVoice = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.ElreVexGridSupportControl1 = New GridSupportControl()
        CType(Me.NC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainPanel.SuspendLayout()
        CType(Me.SCC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SCC.SuspendLayout()
        CType(Me.DocumentGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DocumentView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexGroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexGroupControl1.SuspendLayout()
        CType(Me.MediaGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MediaView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexPanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexPanelControl1.SuspendLayout()
        CType(Me.DocumentPopUpEmail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DocumentPopUpSMS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DocumentPopUpVoice, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NC
        '
        Me.NC.ActiveGroup = Me.GroupOptions
        Me.NC.Dock = System.Windows.Forms.DockStyle.Left
        Me.NC.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.GroupOptions})
        Me.NC.HideGroupCaptions = True
        Me.NC.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.ItemEmail, Me.ItemSMS, Me.ItemVoice, Me.ItemCall})
        Me.NC.LinkSelectionMode = DevExpress.XtraNavBar.LinkSelectionModeType.OneInGroup
        Me.NC.Location = New System.Drawing.Point(0, 47)
        Me.NC.Name = "NC"
        Me.NC.OptionsNavPane.AllowOptionsMenuItem = True
        Me.NC.OptionsNavPane.ExpandedWidth = 149
        Me.NC.OptionsNavPane.ShowExpandButton = False
        Me.NC.OptionsNavPane.ShowOverflowButton = False
        Me.NC.OptionsNavPane.ShowOverflowPanel = False
        Me.NC.OptionsNavPane.ShowSplitter = False
        Me.NC.Size = New System.Drawing.Size(149, 683)
        Me.NC.TabIndex = 342
        Me.NC.Text = "NavBarControl1"
        Me.NC.View = New DevExpress.XtraNavBar.ViewInfo.SkinNavigationPaneViewInfoRegistrator()
        '
        'GroupOptions
        '
        Me.GroupOptions.Caption = "Komunikacija"
        Me.GroupOptions.Expanded = True
        Me.GroupOptions.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.ItemEmail), New DevExpress.XtraNavBar.NavBarItemLink(Me.ItemSMS), New DevExpress.XtraNavBar.NavBarItemLink(Me.ItemVoice), New DevExpress.XtraNavBar.NavBarItemLink(Me.ItemCall)})
        Me.GroupOptions.Name = "GroupOptions"
        Me.GroupOptions.SelectedLinkIndex = 3
        '
        'ItemEmail
        '
        Me.ItemEmail.Caption = "E-mail"
        Me.ItemEmail.LargeImage = My.Resources.Resources.ios_mail_32
        Me.ItemEmail.Name = "ItemEmail"
        Me.ItemEmail.SmallImage = My.Resources.Resources.ios_mail_16
        '
        'ItemSMS
        '
        Me.ItemSMS.Caption = "SMS"
        Me.ItemSMS.LargeImage = My.Resources.Resources.ios_sms_32
        Me.ItemSMS.Name = "ItemSMS"
        Me.ItemSMS.SmallImage = My.Resources.Resources.ios_sms_16
        '
        'ItemVoice
        '
        Me.ItemVoice.Caption = "Glasovna poruka"
        Me.ItemVoice.LargeImage = My.Resources.Resources.ios_voice_32
        Me.ItemVoice.Name = "ItemVoice"
        Me.ItemVoice.SmallImage = My.Resources.Resources.ios_voice_16
        '
        'ItemCall
        '
        Me.ItemCall.Caption = "Poziv"
        Me.ItemCall.LargeImage = My.Resources.Resources.ios_call_centar_32
        Me.ItemCall.Name = "ItemCall"
        Me.ItemCall.SmallImage = My.Resources.Resources.ios_call_centar_16
        '
        'BM
        '
        Me.BM.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar2})
        Me.BM.DockControls.Add(Me.barDockControlTop)
        Me.BM.DockControls.Add(Me.barDockControlBottom)
        Me.BM.DockControls.Add(Me.barDockControlLeft)
        Me.BM.DockControls.Add(Me.barDockControlRight)
        Me.BM.Form = Me
        Me.BM.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.barBtnClose, Me.DocumentSendEmail, Me.DocumentSendSMS, Me.DocumentSendVoice, Me.DocumentPredmetOpen})
        Me.BM.MaxItemId = 20
        '
        'Bar2
        '
        Me.Bar2.BarName = "Tools"
        Me.Bar2.DockCol = 0
        Me.Bar2.DockRow = 0
        Me.Bar2.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar2.FloatLocation = New System.Drawing.Point(56, 136)
        Me.Bar2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.barBtnClose, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
        Me.Bar2.OptionsBar.AllowQuickCustomization = False
        Me.Bar2.OptionsBar.DisableClose = True
        Me.Bar2.OptionsBar.DisableCustomization = True
        Me.Bar2.OptionsBar.DrawDragBorder = False
        Me.Bar2.OptionsBar.MultiLine = True
        Me.Bar2.OptionsBar.UseWholeRow = True
        Me.Bar2.Text = "Tools"
        '
        'barBtnClose
        '
        Me.barBtnClose.Caption = "Zatvori"
        Me.barBtnClose.Glyph = My.Resources.Resources.exit_32
        Me.barBtnClose.Id = 13
        Me.barBtnClose.Name = "barBtnClose"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(1102, 47)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 730)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1102, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 47)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 683)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1102, 47)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 683)
        '
        'DocumentSendEmail
        '
        Me.DocumentSendEmail.Caption = "Pošalji E-mail"
        Me.DocumentSendEmail.Glyph = My.Resources.Resources.ios_mail_16
        Me.DocumentSendEmail.Id = 16
        Me.DocumentSendEmail.Name = "DocumentSendEmail"
        '
        'DocumentSendSMS
        '
        Me.DocumentSendSMS.Caption = "Pošalji SMS"
        Me.DocumentSendSMS.Glyph = My.Resources.Resources.ios_sms_16
        Me.DocumentSendSMS.Id = 17
        Me.DocumentSendSMS.Name = "DocumentSendSMS"
        '
        'DocumentSendVoice
        '
        Me.DocumentSendVoice.Caption = "Pošalji glasovnu poruku"
        Me.DocumentSendVoice.Glyph = My.Resources.Resources.ios_voice_16
        Me.DocumentSendVoice.Id = 18
        Me.DocumentSendVoice.Name = "DocumentSendVoice"
        '
        'DocumentPredmetOpen
        '
        Me.DocumentPredmetOpen.Caption = "Otvori predmet"
        Me.DocumentPredmetOpen.Id = 19
        Me.DocumentPredmetOpen.Name = "DocumentPredmetOpen"
        '
        'MainPanel
        '
        Me.MainPanel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.MainPanel.Controls.Add(Me.SCC)
        Me.MainPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainPanel.Location = New System.Drawing.Point(149, 47)
        Me.MainPanel.Name = "MainPanel"
        Me.MainPanel.Size = New System.Drawing.Size(953, 683)
        Me.MainPanel.TabIndex = 345
        '
        'SCC
        '
        Me.SCC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SCC.Horizontal = False
        Me.SCC.Location = New System.Drawing.Point(0, 0)
        Me.SCC.Name = "SCC"
        '
        'SCC.Panel1
        '
        Me.SCC.Panel1.Controls.Add(Me.DocumentGrid)
        Me.SCC.Panel1.Controls.Add(Me.ElreVexGroupControl1)
        Me.SCC.Panel1.Text = "Panel1"
        '
        'SCC.Panel2
        '
        Me.SCC.Panel2.Controls.Add(Me.MediaGrid)
        Me.SCC.Panel2.Controls.Add(Me.ElreVexPanelControl1)
        Me.SCC.Panel2.Text = "Panel2"
        Me.SCC.Size = New System.Drawing.Size(953, 683)
        Me.SCC.SplitterPosition = 392
        Me.SCC.TabIndex = 344
        Me.SCC.Text = "ElreVexSplitContainerControl1"
        '
        'DocumentGrid
        '
        Me.DocumentGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DocumentGrid.Location = New System.Drawing.Point(0, 147)
        Me.DocumentGrid.MainView = Me.DocumentView
        Me.DocumentGrid.Name = "DocumentGrid"
        Me.DocumentGrid.Size = New System.Drawing.Size(953, 245)
        Me.DocumentGrid.TabIndex = 29
        Me.DocumentGrid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.DocumentView})
        '
        'DocumentView
        '
        Me.DocumentView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8, Me.GridColumn10, Me.GridColumn11, Me.GridColumn9})
        Me.DocumentView.DetailTabHeaderLocation = DevExpress.XtraTab.TabHeaderLocation.Top
        Me.DocumentView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.DocumentView.GridControl = Me.DocumentGrid
        Me.DocumentView.Name = "DocumentView"
        Me.DocumentView.OptionsBehavior.Editable = False
        Me.DocumentView.OptionsBehavior.ReadOnly = True
        Me.DocumentView.OptionsCustomization.AllowFilter = False
        Me.DocumentView.OptionsFilter.AllowColumnMRUFilterList = False
        Me.DocumentView.OptionsFilter.AllowFilterEditor = False
        Me.DocumentView.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.DocumentView.OptionsFilter.AllowMRUFilterList = False
        Me.DocumentView.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.DocumentView.OptionsSelection.MultiSelect = True
        Me.DocumentView.OptionsView.ColumnAutoWidth = False
        Me.DocumentView.OptionsView.EnableAppearanceEvenRow = True
        Me.DocumentView.OptionsView.EnableAppearanceOddRow = True
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "id"
        Me.GridColumn1.FieldName = "id"
        Me.GridColumn1.Name = "GridColumn1"
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Projekt"
        Me.GridColumn2.FieldName = "project_name"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 0
        Me.GridColumn2.Width = 137
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Naziv"
        Me.GridColumn4.FieldName = "name"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 1
        Me.GridColumn4.Width = 166
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Adresa"
        Me.GridColumn5.FieldName = "address"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 2
        Me.GridColumn5.Width = 95
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Pošta"
        Me.GridColumn6.FieldName = "zip"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 3
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "Mjesto"
        Me.GridColumn7.FieldName = "city"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 4
        Me.GridColumn7.Width = 100
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "OIB"
        Me.GridColumn8.FieldName = "serial_number"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 5
        Me.GridColumn8.Width = 64
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "Status"
        Me.GridColumn10.FieldName = "status_name"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 6
        Me.GridColumn10.Width = 101
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "project_id"
        Me.GridColumn11.FieldName = "project_id"
        Me.GridColumn11.Name = "GridColumn11"
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "E-Mail"
        Me.GridColumn9.FieldName = "email"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.OptionsColumn.AllowEdit = False
        Me.GridColumn9.OptionsColumn.ReadOnly = True
        Me.GridColumn9.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn9.OptionsFilter.AllowFilter = False
        Me.GridColumn9.OptionsFilter.ImmediateUpdateAutoFilter = False
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 7
        '
        'ElreVexGroupControl1
        '
        Me.ElreVexGroupControl1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ElreVexGroupControl1.Controls.Add(Me.ElreVexGridSupportControl1)
        Me.ElreVexGroupControl1.Controls.Add(Me.SearchFilter)
        Me.ElreVexGroupControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.ElreVexGroupControl1.Location = New System.Drawing.Point(0, 0)
        Me.ElreVexGroupControl1.Name = "ElreVexGroupControl1"
        Me.ElreVexGroupControl1.Padding = New System.Windows.Forms.Padding(5)
        Me.ElreVexGroupControl1.Size = New System.Drawing.Size(953, 147)
        Me.ElreVexGroupControl1.TabIndex = 30
        Me.ElreVexGroupControl1.Text = "Pretraga"
        '
        'MediaGrid
        '
        Me.MediaGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MediaGrid.Location = New System.Drawing.Point(0, 63)
        Me.MediaGrid.MainView = Me.MediaView
        Me.MediaGrid.Name = "MediaGrid"
        Me.MediaGrid.Size = New System.Drawing.Size(953, 223)
        Me.MediaGrid.TabIndex = 13
        Me.MediaGrid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.MediaView})
        '
        'MediaView
        '
        Me.MediaView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn3})
        Me.MediaView.DetailTabHeaderLocation = DevExpress.XtraTab.TabHeaderLocation.Top
        Me.MediaView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.MediaView.GridControl = Me.MediaGrid
        Me.MediaView.Name = "MediaView"
        Me.MediaView.OptionsBehavior.Editable = False
        Me.MediaView.OptionsBehavior.ReadOnly = True
        Me.MediaView.OptionsCustomization.AllowFilter = False
        Me.MediaView.OptionsFilter.AllowColumnMRUFilterList = False
        Me.MediaView.OptionsFilter.AllowFilterEditor = False
        Me.MediaView.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.MediaView.OptionsFilter.AllowMRUFilterList = False
        Me.MediaView.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.MediaView.OptionsView.ColumnAutoWidth = False
        Me.MediaView.OptionsView.EnableAppearanceEvenRow = True
        Me.MediaView.OptionsView.EnableAppearanceOddRow = True
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "id"
        Me.GridColumn3.FieldName = "id"
        Me.GridColumn3.Name = "GridColumn3"
        '
        'SearchFilter
        '
        Me.SearchFilter.ElreVexDatabaseLayer = Nothing
        Me.SearchFilter.ElreVexFilterColumns = 1
        ElreVexFilterField1.Caption = "Projekt"
        ElreVexFilterField1.ChooserCustomDisplayField = "name"
        ElreVexFilterField1.ChooserCustomPrimaryKey = "id"
        ElreVexFilterField1.ChooserCustomQuery = Nothing
        ElreVexFilterField1.ChooserCustomTableName = "project"
        ElreVexFilterField1.ChooserDataTable = ObdaBex.Workspace.Enumerators.ElreVexDataTableType.Custom
        ElreVexFilterField1.ChooserDropDownSize = New System.Drawing.Size(0, 0)
        ElreVexFilterField1.ChooserFetchDataOnPopup = True
        ElreVexFilterField1.ChooserShowGridHeader = False
        ElreVexFilterField1.ColumnType = ObdaBex.Database.Types.DatabaseLayerDBType.Number
        ElreVexFilterField1.Compare1 = ObdaBex.Workspace.Enumerators.ElreVexFilterCompareType.Equal
        ElreVexFilterField1.Compare2 = ObdaBex.Workspace.Enumerators.ElreVexFilterCompareType.Equal
        ElreVexFilterField1.FieldName = "project_id"
        ElreVexFilterField1.FilterType = ObdaBex.Workspace.Enumerators.ElreVexFilterColumnType.Chooser
        ElreVexFilterField1.Format = Nothing
        ElreVexFilterField1.Level = ObdaBex.Workspace.Enumerators.ElreVexFilterLevelType.Level0
        ElreVexFilterField1.NumberDecimals = 0
        ElreVexFilterField1.Visible = True
        ElreVexFilterField1.Width = 200
        ElreVexFilterField2.Caption = "Dokument"
        ElreVexFilterField2.ChooserCustomDisplayField = Nothing
        ElreVexFilterField2.ChooserCustomPrimaryKey = Nothing
        ElreVexFilterField2.ChooserCustomQuery = Nothing
        ElreVexFilterField2.ChooserCustomTableName = Nothing
        ElreVexFilterField2.ChooserDataTable = ObdaBex.Workspace.Enumerators.ElreVexDataTableType.Custom
        ElreVexFilterField2.ChooserDropDownSize = New System.Drawing.Size(0, 0)
        ElreVexFilterField2.ChooserShowGridHeader = False
        ElreVexFilterField2.ColumnType = ObdaBex.Database.Types.DatabaseLayerDBType.Number
        ElreVexFilterField2.Compare1 = ObdaBex.Workspace.Enumerators.ElreVexFilterCompareType.Like
        ElreVexFilterField2.Compare2 = ObdaBex.Workspace.Enumerators.ElreVexFilterCompareType.Equal
        ElreVexFilterField2.FieldName = "name"
        ElreVexFilterField2.FilterType = ObdaBex.Workspace.Enumerators.ElreVexFilterColumnType.Text
        ElreVexFilterField2.Format = Nothing
        ElreVexFilterField2.Level = ObdaBex.Workspace.Enumerators.ElreVexFilterLevelType.Level0
        ElreVexFilterField2.NumberDecimals = 0
        ElreVexFilterField2.Visible = True
        ElreVexFilterField2.Width = 200
        ElreVexFilterField3.Caption = "Radnja"
        ElreVexFilterField3.ChooserCustomDisplayField = "name"
        ElreVexFilterField3.ChooserCustomPrimaryKey = "id"
        ElreVexFilterField3.ChooserCustomQuery = Nothing
        ElreVexFilterField3.ChooserCustomTableName = "action"
        ElreVexFilterField3.ChooserDataTable = ObdaBex.Workspace.Enumerators.ElreVexDataTableType.Custom
        ElreVexFilterField3.ChooserDropDownSize = New System.Drawing.Size(0, 0)
        ElreVexFilterField3.ChooserFetchDataOnPopup = True
        ElreVexFilterField3.ChooserShowGridHeader = False
        ElreVexFilterField3.ChooserShowInactive = True
        ElreVexFilterField3.ColumnType = ObdaBex.Database.Types.DatabaseLayerDBType.Number
        ElreVexFilterField3.Compare1 = ObdaBex.Workspace.Enumerators.ElreVexFilterCompareType.Equal
        ElreVexFilterField3.Compare2 = ObdaBex.Workspace.Enumerators.ElreVexFilterCompareType.Equal
        ElreVexFilterField3.FieldName = "action_id"
        ElreVexFilterField3.FilterType = ObdaBex.Workspace.Enumerators.ElreVexFilterColumnType.Chooser
        ElreVexFilterField3.Format = Nothing
        ElreVexFilterField3.Level = ObdaBex.Workspace.Enumerators.ElreVexFilterLevelType.Level0
        ElreVexFilterField3.NumberDecimals = 0
        ElreVexFilterField3.Visible = True
        ElreVexFilterField3.Width = 200
        ElreVexFilterField4.Caption = "Status"
        ElreVexFilterField4.ChooserCustomDisplayField = "name"
        ElreVexFilterField4.ChooserCustomPrimaryKey = "id"
        ElreVexFilterField4.ChooserCustomQuery = Nothing
        ElreVexFilterField4.ChooserCustomTableName = "status"
        ElreVexFilterField4.ChooserDataTable = ObdaBex.Workspace.Enumerators.ElreVexDataTableType.Custom
        ElreVexFilterField4.ChooserDropDownSize = New System.Drawing.Size(0, 0)
        ElreVexFilterField4.ChooserFetchDataOnPopup = True
        ElreVexFilterField4.ChooserShowGridHeader = False
        ElreVexFilterField4.ColumnType = ObdaBex.Database.Types.DatabaseLayerDBType.Number
        ElreVexFilterField4.Compare1 = ObdaBex.Workspace.Enumerators.ElreVexFilterCompareType.Equal
        ElreVexFilterField4.Compare2 = ObdaBex.Workspace.Enumerators.ElreVexFilterCompareType.Equal
        ElreVexFilterField4.FieldName = "status_id"
        ElreVexFilterField4.FilterType = ObdaBex.Workspace.Enumerators.ElreVexFilterColumnType.Chooser
        ElreVexFilterField4.Format = Nothing
        ElreVexFilterField4.Level = ObdaBex.Workspace.Enumerators.ElreVexFilterLevelType.Level0
        ElreVexFilterField4.NumberDecimals = 0
        ElreVexFilterField4.Visible = True
        ElreVexFilterField4.Width = 200
        ElreVexFilterField5.Caption = "Pozicija"
        ElreVexFilterField5.ChooserCustomDisplayField = "position"
        ElreVexFilterField5.ChooserCustomPrimaryKey = "id"
        ElreVexFilterField5.ChooserCustomQuery = ""
        ElreVexFilterField5.ChooserCustomTableName = ""
        ElreVexFilterField5.ChooserDataTable = ObdaBex.Workspace.Enumerators.ElreVexDataTableType.Custom
        ElreVexFilterField5.ChooserDropDownSize = New System.Drawing.Size(0, 0)
        ElreVexFilterField5.ChooserFetchDataOnPopup = True
        ElreVexFilterField5.ChooserShowGridHeader = False
        ElreVexFilterField5.ColumnType = ObdaBex.Database.Types.DatabaseLayerDBType.Number
        ElreVexFilterField5.Compare1 = ObdaBex.Workspace.Enumerators.ElreVexFilterCompareType.Equal
        ElreVexFilterField5.Compare2 = ObdaBex.Workspace.Enumerators.ElreVexFilterCompareType.Equal
        ElreVexFilterField5.FieldName = "document_position"
        ElreVexFilterField5.FilterType = ObdaBex.Workspace.Enumerators.ElreVexFilterColumnType.Chooser
        ElreVexFilterField5.Format = Nothing
        ElreVexFilterField5.Level = ObdaBex.Workspace.Enumerators.ElreVexFilterLevelType.Level0
        ElreVexFilterField5.NumberDecimals = 0
        ElreVexFilterField5.Visible = True
        ElreVexFilterField5.Width = 200
        ElreVexFilterField6.Caption = "Partner"
        ElreVexFilterField6.ChooserCustomDisplayField = "name"
        ElreVexFilterField6.ChooserCustomPrimaryKey = "id"
        ElreVexFilterField6.ChooserCustomQuery = Nothing
        ElreVexFilterField6.ChooserCustomTableName = "entity"
        ElreVexFilterField6.ChooserDataTable = ObdaBex.Workspace.Enumerators.ElreVexDataTableType.Custom
        ElreVexFilterField6.ChooserDropDownSize = New System.Drawing.Size(0, 0)
        ElreVexFilterField6.ChooserFetchDataOnPopup = True
        ElreVexFilterField6.ChooserShowGridHeader = False
        ElreVexFilterField6.ColumnType = ObdaBex.Database.Types.DatabaseLayerDBType.Number
        ElreVexFilterField6.Compare1 = ObdaBex.Workspace.Enumerators.ElreVexFilterCompareType.Equal
        ElreVexFilterField6.Compare2 = ObdaBex.Workspace.Enumerators.ElreVexFilterCompareType.Equal
        ElreVexFilterField6.FieldName = "partner_id"
        ElreVexFilterField6.FilterType = ObdaBex.Workspace.Enumerators.ElreVexFilterColumnType.Chooser
        ElreVexFilterField6.Format = Nothing
        ElreVexFilterField6.Level = ObdaBex.Workspace.Enumerators.ElreVexFilterLevelType.Level0
        ElreVexFilterField6.NumberDecimals = 0
        ElreVexFilterField6.Visible = True
        ElreVexFilterField6.Width = 200
        Me.SearchFilter.ElreVexFilterFields.Add(ElreVexFilterField1)
        Me.SearchFilter.ElreVexFilterFields.Add(ElreVexFilterField2)
        Me.SearchFilter.ElreVexFilterFields.Add(ElreVexFilterField3)
        Me.SearchFilter.ElreVexFilterFields.Add(ElreVexFilterField4)
        Me.SearchFilter.ElreVexFilterFields.Add(ElreVexFilterField5)
        Me.SearchFilter.ElreVexFilterFields.Add(ElreVexFilterField6)
        Me.SearchFilter.ElreVexSearchPanelBorderVisible = False
        Me.SearchFilter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SearchFilter.Location = New System.Drawing.Point(7, 25)
        Me.SearchFilter.Name = "SearchFilter"
        Me.SearchFilter.Size = New System.Drawing.Size(939, 115)
        Me.SearchFilter.TabIndex = 0
        '
        'ElreVexPanelControl1
        '
        Me.ElreVexPanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ElreVexPanelControl1.Controls.Add(Me.pb_search)
        Me.ElreVexPanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.ElreVexPanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.ElreVexPanelControl1.Name = "ElreVexPanelControl1"
        Me.ElreVexPanelControl1.Size = New System.Drawing.Size(953, 63)
        Me.ElreVexPanelControl1.TabIndex = 343
        '
        'pb_search
        '
        Me.pb_search.AllowFocus = False
        Me.pb_search.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_search.Location = New System.Drawing.Point(6, 34)
        Me.pb_search.Name = "pb_search"
        Me.pb_search.Size = New System.Drawing.Size(75, 23)
        Me.pb_search.TabIndex = 0
        Me.pb_search.Text = "Traži"
        '
        'DocumentPopUpEmail
        '
        Me.DocumentPopUpEmail.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.DocumentSendEmail), New DevExpress.XtraBars.LinkPersistInfo(Me.DocumentPredmetOpen, True)})
        Me.DocumentPopUpEmail.Manager = Me.BM
        Me.DocumentPopUpEmail.Name = "DocumentPopUpEmail"
        '
        'DocumentPopUpSMS
        '
        Me.DocumentPopUpSMS.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.DocumentSendSMS), New DevExpress.XtraBars.LinkPersistInfo(Me.DocumentPredmetOpen, True)})
        Me.DocumentPopUpSMS.Manager = Me.BM
        Me.DocumentPopUpSMS.Name = "DocumentPopUpSMS"
        '
        'DocumentPopUpVoice
        '
        Me.DocumentPopUpVoice.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.DocumentSendVoice), New DevExpress.XtraBars.LinkPersistInfo(Me.DocumentPredmetOpen, True)})
        Me.DocumentPopUpVoice.Manager = Me.BM
        Me.DocumentPopUpVoice.Name = "DocumentPopUpVoice"
        '
        'ElreVexGridSupportControl1
        '
        Me.ElreVexGridSupportControl1.AllowFocus = False
        Me.ElreVexGridSupportControl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ElreVexGridSupportControl1.ElreVexGridSource = Nothing
        Me.ElreVexGridSupportControl1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ElreVexGridSupportControl1.Image = CType(resources.GetObject("ElreVexGridSupportControl1.Image"), System.Drawing.Image)
        Me.ElreVexGridSupportControl1.Location = New System.Drawing.Point(881, 118)
        Me.ElreVexGridSupportControl1.MenuManager = Me.BM
        Me.ElreVexGridSupportControl1.Name = "ElreVexGridSupportControl1"
        Me.ElreVexGridSupportControl1.Size = New System.Drawing.Size(62, 23)
        Me.ElreVexGridSupportControl1.TabIndex = 12
        '
        'frmMediaCommunication
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1102, 730)
        Me.Controls.Add(Me.MainPanel)
        Me.Controls.Add(Me.NC)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "frmMediaCommunication"
        Me.Text = "Media Communication"
        CType(Me.NC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainPanel.ResumeLayout(False)
        CType(Me.SCC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SCC.ResumeLayout(False)
        CType(Me.DocumentGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DocumentView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexGroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexGroupControl1.ResumeLayout(False)
        CType(Me.MediaGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MediaView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexPanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexPanelControl1.ResumeLayout(False)
        CType(Me.DocumentPopUpEmail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DocumentPopUpSMS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DocumentPopUpVoice, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents NC As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents GroupOptions As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents ItemEmail As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents ItemSMS As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents ItemVoice As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents BM As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents barBtnClose As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents MainPanel As ObdaBex.Workspace.ElreVexPanelControl
    Friend WithEvents ElreVexPanelControl1 As ObdaBex.Workspace.ElreVexPanelControl
    Friend WithEvents MediaGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents MediaView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ItemCall As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents pb_search As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents SCC As ObdaBex.Workspace.ElreVexSplitContainerControl
    Friend WithEvents DocumentGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents DocumentView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ElreVexGroupControl1 As ObdaBex.Workspace.ElreVexGroupControl
    Friend WithEvents SearchFilter As ObdaBex.Workspace.ElreVexFilterControl
    Friend WithEvents DocumentPopUpEmail As DevExpress.XtraBars.PopupMenu
    Friend WithEvents DocumentSendEmail As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents DocumentPopUpSMS As DevExpress.XtraBars.PopupMenu
    Friend WithEvents DocumentPopUpVoice As DevExpress.XtraBars.PopupMenu
    Friend WithEvents DocumentSendSMS As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents DocumentSendVoice As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DocumentPredmetOpen As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ElreVexGridSupportControl1 As GridSupportControl
End Class
