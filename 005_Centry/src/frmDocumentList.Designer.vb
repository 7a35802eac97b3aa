Partial Class frmDocumentList
    Inherits ObdaBex.Workspace.ElreVexSearchForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDocumentList))
        Me.ElreVexGroupControl1 = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.ElreVexGridSupportControl1 = New Centry.GridSupportControl()
        Me.Grid = New DevExpress.XtraGrid.GridControl()
        Me.View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn26 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn27 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn28 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn21 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn22 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn23 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn24 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn25 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn29 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn30 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BM = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.barBtnExport = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnSelectedNewProject = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnSelectedClear = New DevExpress.XtraBars.BarButtonItem()
        Me.standAloneBarSelected = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.barBtnClose = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_search = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnNewDocument = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnEditDocument = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnDeleteDocument = New DevExpress.XtraBars.BarButtonItem()
        Me.BarFindPhone = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnExportData = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnPrintCase = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnPrintTable = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnNewProject = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.barBtnContextSelectDoc = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnContextWorkflowItem = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnContextResponsible = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnContextStatus = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnContextAction = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnContextContactResult = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnContextSend = New DevExpress.XtraBars.BarSubItem()
        Me.barBtnContextSendSMS = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnContextSendEmail = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnContextExport = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnContextPrintCase = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnContextPrintTable = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnContextChangeProject = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnContextSurvey = New DevExpress.XtraBars.BarSubItem()
        Me.barBtnContextSurveyResetCanceled = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnContextRemoveSel = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnContextExportSel = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem1 = New DevExpress.XtraBars.BarSubItem()
        Me.BarToolbarsListItem1 = New DevExpress.XtraBars.BarToolbarsListItem()
        Me.BarSubItem2 = New DevExpress.XtraBars.BarSubItem()
        Me.BarSubItem3 = New DevExpress.XtraBars.BarSubItem()
        Me.BarCheckItem1 = New DevExpress.XtraBars.BarCheckItem()
        Me.BarCheckItem2 = New DevExpress.XtraBars.BarCheckItem()
        Me.BarEditItem1 = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.BarEditItem2 = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.BarEditItem3 = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemPopupContainerEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemPopupContainerEdit()
        Me.BarBtnContextImplementationActivity = New DevExpress.XtraBars.BarButtonItem()
        Me.BarBtnImplementationActivity = New DevExpress.XtraBars.BarButtonItem()
        Me.BarBtnContactStrategy = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem4 = New DevExpress.XtraBars.BarSubItem()
        Me.pb_search_clear = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_search = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.SearchUser = New Centry.ChooserControl()
        Me.SearchDocumentType = New Centry.ChooserControl()
        Me.SearchStatus = New Centry.ChooserControl()
        Me.SearchWorkflowItem = New Centry.ChooserControl()
        Me.SearchProject = New Centry.ChooserControl()
        Me.ElreVexSpaceLabel8 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel5 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel9 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel10 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.lblName = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel7 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.SearchMidfielderNumber = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.SearchPersonName = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.ElreVexSpaceLabel6 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.SearchCaseNumber = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.ElreVexSpaceLabel4 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.gridSelectedDocuments = New ObdaBex.Workspace.ElreVexGridControl()
        Me.viewSelectedDocuments = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.barSubItemPosition = New DevExpress.XtraBars.BarSubItem()
        Me.barBtnContextPos1 = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnContextPos2 = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnContextPos3 = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnContextPos9 = New DevExpress.XtraBars.BarButtonItem()
        Me.SCC = New ObdaBex.Workspace.ElreVexSplitContainerControl()
        Me.groupSelected = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.ElreVexPanelControl3 = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.xtcStatistics = New ObdaBex.Workspace.ElreVexXtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.ElreVexSpaceLabel1 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel2 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.lblChosenDocs = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.ElreVexSpaceLabel3 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.InfoDocumentTotal = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.InfoDocumentSelected = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.viewPopUpMenu = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.viewPopUpMenuSelected = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.ElreVexPanelControl2 = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.ElreVexLabelControl4 = New ObdaBex.Workspace.ElreVexLabelControl()
        CType(Me.ElreVexGroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexGroupControl1.SuspendLayout()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPopupContainerEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchMidfielderNumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchPersonName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchCaseNumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridSelectedDocuments, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.viewSelectedDocuments, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SCC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SCC.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SCC.Panel1.SuspendLayout()
        CType(Me.SCC.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SCC.Panel2.SuspendLayout()
        Me.SCC.SuspendLayout()
        CType(Me.groupSelected, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupSelected.SuspendLayout()
        CType(Me.ElreVexPanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xtcStatistics, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xtcStatistics.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.viewPopUpMenu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.viewPopUpMenuSelected, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexPanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexPanelControl2.SuspendLayout()
        Me.SuspendLayout()
        '
        'ElreVexGroupControl1
        '
        Me.ElreVexGroupControl1.Anchor = ((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right)
        Me.ElreVexGroupControl1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ElreVexGroupControl1.Controls.Add(Me.ElreVexGridSupportControl1)
        Me.ElreVexGroupControl1.Controls.Add(Me.pb_search_clear)
        Me.ElreVexGroupControl1.Controls.Add(Me.pb_search)
        Me.ElreVexGroupControl1.Controls.Add(Me.SearchUser)
        Me.ElreVexGroupControl1.Controls.Add(Me.SearchDocumentType)
        Me.ElreVexGroupControl1.Controls.Add(Me.SearchStatus)
        Me.ElreVexGroupControl1.Controls.Add(Me.SearchWorkflowItem)
        Me.ElreVexGroupControl1.Controls.Add(Me.SearchProject)
        Me.ElreVexGroupControl1.Controls.Add(Me.ElreVexSpaceLabel8)
        Me.ElreVexGroupControl1.Controls.Add(Me.ElreVexSpaceLabel5)
        Me.ElreVexGroupControl1.Controls.Add(Me.ElreVexSpaceLabel9)
        Me.ElreVexGroupControl1.Controls.Add(Me.ElreVexSpaceLabel10)
        Me.ElreVexGroupControl1.Controls.Add(Me.lblName)
        Me.ElreVexGroupControl1.Controls.Add(Me.ElreVexSpaceLabel7)
        Me.ElreVexGroupControl1.Controls.Add(Me.SearchMidfielderNumber)
        Me.ElreVexGroupControl1.Controls.Add(Me.SearchPersonName)
        Me.ElreVexGroupControl1.Controls.Add(Me.ElreVexSpaceLabel6)
        Me.ElreVexGroupControl1.Controls.Add(Me.SearchCaseNumber)
        Me.ElreVexGroupControl1.Controls.Add(Me.ElreVexSpaceLabel4)
        Me.ElreVexGroupControl1.Location = New System.Drawing.Point(7, 99)
        Me.ElreVexGroupControl1.Name = "ElreVexGroupControl1"
        Me.ElreVexGroupControl1.Padding = New System.Windows.Forms.Padding(5)
        Me.ElreVexGroupControl1.Size = New System.Drawing.Size(1386, 112)
        Me.ElreVexGroupControl1.TabIndex = 28
        Me.ElreVexGroupControl1.Text = "Pretraga"
        '
        'ElreVexGridSupportControl1
        '
        Me.ElreVexGridSupportControl1.AllowFocus = False
        Me.ElreVexGridSupportControl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ElreVexGridSupportControl1.ElreVexGridSource = Me.Grid
        Me.ElreVexGridSupportControl1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ElreVexGridSupportControl1.ImageOptions.Image = CType(resources.GetObject("ElreVexGridSupportControl1.ImageOptions.Image"), System.Drawing.Image)
        Me.ElreVexGridSupportControl1.Location = New System.Drawing.Point(1314, 83)
        Me.ElreVexGridSupportControl1.MenuManager = Me.BM
        Me.ElreVexGridSupportControl1.Name = "ElreVexGridSupportControl1"
        Me.ElreVexGridSupportControl1.Size = New System.Drawing.Size(62, 23)
        Me.ElreVexGridSupportControl1.TabIndex = 11
        '
        'Grid
        '
        Me.Grid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Grid.Location = New System.Drawing.Point(0, 0)
        Me.Grid.MainView = Me.View
        Me.Grid.Name = "Grid"
        Me.Grid.Size = New System.Drawing.Size(1157, 432)
        Me.Grid.TabIndex = 27
        Me.Grid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.View})
        '
        'View
        '
        Me.View.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn3, Me.GridColumn1, Me.GridColumn18, Me.GridColumn8, Me.GridColumn26, Me.GridColumn14, Me.GridColumn2, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn9, Me.GridColumn10, Me.GridColumn15, Me.GridColumn16, Me.GridColumn17, Me.GridColumn19, Me.GridColumn20, Me.GridColumn27, Me.GridColumn28, Me.GridColumn21, Me.GridColumn22, Me.GridColumn23, Me.GridColumn24, Me.GridColumn25, Me.GridColumn29, Me.GridColumn30})
        Me.View.DetailTabHeaderLocation = DevExpress.XtraTab.TabHeaderLocation.Bottom
        Me.View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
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
        Me.View.OptionsView.ShowFooter = True
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "id"
        Me.GridColumn3.FieldName = "id"
        Me.GridColumn3.Name = "GridColumn3"
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Projekt"
        Me.GridColumn1.FieldName = "project_name"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 137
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
        Me.GridColumn18.Visible = True
        Me.GridColumn18.VisibleIndex = 1
        Me.GridColumn18.Width = 90
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "Broj"
        Me.GridColumn8.FieldName = "case_number"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 2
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
        Me.GridColumn26.VisibleIndex = 3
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
        Me.GridColumn14.VisibleIndex = 10
        Me.GridColumn14.Width = 80
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Naziv"
        Me.GridColumn2.FieldName = "person_name_preview"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 4
        Me.GridColumn2.Width = 120
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Adresa"
        Me.GridColumn4.FieldName = "person_address_preview"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 5
        Me.GridColumn4.Width = 100
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Pošta"
        Me.GridColumn5.FieldName = "person_zip_preview"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 6
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Mjesto"
        Me.GridColumn6.FieldName = "person_city_preview"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 7
        Me.GridColumn6.Width = 100
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "OIB"
        Me.GridColumn7.FieldName = "person_id_number_preview"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 8
        Me.GridColumn7.Width = 90
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "Status"
        Me.GridColumn9.FieldName = "status_name"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 9
        Me.GridColumn9.Width = 120
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "project_id"
        Me.GridColumn10.FieldName = "project_id"
        Me.GridColumn10.Name = "GridColumn10"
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
        Me.GridColumn15.VisibleIndex = 11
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
        Me.GridColumn16.VisibleIndex = 12
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "E-mail"
        Me.GridColumn17.FieldName = "email_preview"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.OptionsColumn.AllowEdit = False
        Me.GridColumn17.OptionsColumn.ReadOnly = True
        Me.GridColumn17.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn17.OptionsFilter.AllowFilter = False
        Me.GridColumn17.OptionsFilter.ImmediateUpdateAutoFilter = False
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 13
        '
        'GridColumn19
        '
        Me.GridColumn19.Caption = "Rješavatelj"
        Me.GridColumn19.FieldName = "responsible_preview"
        Me.GridColumn19.Name = "GridColumn19"
        Me.GridColumn19.OptionsColumn.AllowEdit = False
        Me.GridColumn19.OptionsColumn.ReadOnly = True
        Me.GridColumn19.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn19.OptionsFilter.AllowFilter = False
        Me.GridColumn19.OptionsFilter.ImmediateUpdateAutoFilter = False
        Me.GridColumn19.Visible = True
        Me.GridColumn19.VisibleIndex = 14
        Me.GridColumn19.Width = 100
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
        Me.GridColumn20.VisibleIndex = 15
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
        Me.GridColumn27.VisibleIndex = 16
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
        Me.GridColumn28.VisibleIndex = 17
        Me.GridColumn28.Width = 80
        '
        'GridColumn21
        '
        Me.GridColumn21.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn21.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn21.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn21.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn21.Caption = "Nagodbeni iznos"
        Me.GridColumn21.DisplayFormat.FormatString = "n2"
        Me.GridColumn21.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn21.FieldName = "settlement_amount"
        Me.GridColumn21.Name = "GridColumn21"
        Me.GridColumn21.OptionsColumn.AllowEdit = False
        Me.GridColumn21.OptionsColumn.ReadOnly = True
        Me.GridColumn21.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn21.OptionsFilter.AllowFilter = False
        Me.GridColumn21.OptionsFilter.ImmediateUpdateAutoFilter = False
        Me.GridColumn21.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "settlement_amount", "{0:n2}")})
        Me.GridColumn21.Visible = True
        Me.GridColumn21.VisibleIndex = 18
        Me.GridColumn21.Width = 90
        '
        'GridColumn22
        '
        Me.GridColumn22.Caption = "Anketa završena"
        Me.GridColumn22.FieldName = "survey_finished_preview"
        Me.GridColumn22.Name = "GridColumn22"
        Me.GridColumn22.OptionsColumn.AllowEdit = False
        Me.GridColumn22.OptionsColumn.ReadOnly = True
        Me.GridColumn22.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn22.OptionsFilter.AllowFilter = False
        Me.GridColumn22.OptionsFilter.ImmediateUpdateAutoFilter = False
        Me.GridColumn22.Visible = True
        Me.GridColumn22.VisibleIndex = 19
        Me.GridColumn22.Width = 50
        '
        'GridColumn23
        '
        Me.GridColumn23.Caption = "Anketa otkazana"
        Me.GridColumn23.FieldName = "survey_canceled_preview"
        Me.GridColumn23.Name = "GridColumn23"
        Me.GridColumn23.OptionsColumn.AllowEdit = False
        Me.GridColumn23.OptionsColumn.ReadOnly = True
        Me.GridColumn23.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn23.OptionsFilter.AllowFilter = False
        Me.GridColumn23.OptionsFilter.ImmediateUpdateAutoFilter = False
        Me.GridColumn23.Visible = True
        Me.GridColumn23.VisibleIndex = 20
        Me.GridColumn23.Width = 50
        '
        'GridColumn24
        '
        Me.GridColumn24.Caption = "Razlog otkaza ankete"
        Me.GridColumn24.FieldName = "survey_contact_result_name"
        Me.GridColumn24.Name = "GridColumn24"
        Me.GridColumn24.OptionsColumn.AllowEdit = False
        Me.GridColumn24.OptionsColumn.ReadOnly = True
        Me.GridColumn24.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn24.OptionsFilter.AllowFilter = False
        Me.GridColumn24.OptionsFilter.ImmediateUpdateAutoFilter = False
        Me.GridColumn24.Visible = True
        Me.GridColumn24.VisibleIndex = 21
        '
        'GridColumn25
        '
        Me.GridColumn25.Caption = "Zadnja radnja"
        Me.GridColumn25.DisplayFormat.FormatString = "dd.MM.yyyy"
        Me.GridColumn25.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn25.FieldName = "last_action_date_preview"
        Me.GridColumn25.Name = "GridColumn25"
        Me.GridColumn25.Visible = True
        Me.GridColumn25.VisibleIndex = 22
        '
        'GridColumn29
        '
        Me.GridColumn29.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn29.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn29.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn29.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn29.Caption = "Fakturirano"
        Me.GridColumn29.DisplayFormat.FormatString = "n2"
        Me.GridColumn29.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn29.FieldName = "invoiced_amount"
        Me.GridColumn29.Name = "GridColumn29"
        Me.GridColumn29.Visible = True
        Me.GridColumn29.VisibleIndex = 23
        '
        'GridColumn30
        '
        Me.GridColumn30.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn30.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn30.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn30.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn30.Caption = "Nefakturirano"
        Me.GridColumn30.DisplayFormat.FormatString = "n2"
        Me.GridColumn30.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn30.FieldName = "uninvoiced_amount"
        Me.GridColumn30.Name = "GridColumn30"
        Me.GridColumn30.Visible = True
        Me.GridColumn30.VisibleIndex = 24
        '
        'BM
        '
        Me.BM.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1, Me.Bar2})
        Me.BM.DockControls.Add(Me.barDockControlTop)
        Me.BM.DockControls.Add(Me.barDockControlBottom)
        Me.BM.DockControls.Add(Me.barDockControlLeft)
        Me.BM.DockControls.Add(Me.barDockControlRight)
        Me.BM.DockControls.Add(Me.standAloneBarSelected)
        Me.BM.Form = Me
        Me.BM.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.barBtnExport, Me.barBtnSelectedNewProject, Me.barBtnSelectedClear, Me.barBtnClose, Me.pb_menu_search, Me.barBtnNewDocument, Me.barBtnEditDocument, Me.barBtnDeleteDocument, Me.BarFindPhone, Me.barBtnExportData, Me.barBtnPrintCase, Me.barBtnPrintTable, Me.barBtnNewProject, Me.barBtnContextSelectDoc, Me.barBtnContextWorkflowItem, Me.barBtnContextResponsible, Me.barBtnContextStatus, Me.barBtnContextAction, Me.barBtnContextContactResult, Me.barBtnContextSend, Me.barBtnContextExport, Me.barBtnContextPrintCase, Me.barBtnContextPrintTable, Me.barBtnContextChangeProject, Me.barBtnContextSurvey, Me.barBtnContextRemoveSel, Me.barBtnContextExportSel, Me.barBtnContextSendSMS, Me.barBtnContextSendEmail, Me.barBtnContextSurveyResetCanceled, Me.BarSubItem1, Me.BarToolbarsListItem1, Me.BarSubItem2, Me.BarSubItem3, Me.BarCheckItem1, Me.BarCheckItem2, Me.BarEditItem1, Me.BarEditItem2, Me.BarEditItem3, Me.BarBtnContextImplementationActivity, Me.BarBtnImplementationActivity, Me.BarBtnContactStrategy, Me.BarSubItem4})
        Me.BM.MaxItemId = 48
        Me.BM.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit1, Me.RepositoryItemTextEdit1, Me.RepositoryItemPopupContainerEdit1})
        '
        'Bar1
        '
        Me.Bar1.BarName = "Custom 2"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.Caption, Me.barBtnExport, DevExpress.XtraBars.BarItemPaintStyle.CaptionInMenu), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.Caption, Me.barBtnSelectedNewProject, DevExpress.XtraBars.BarItemPaintStyle.CaptionInMenu), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.Caption, Me.barBtnSelectedClear, "", True, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.CaptionInMenu)})
        Me.Bar1.OptionsBar.AllowQuickCustomization = False
        Me.Bar1.OptionsBar.DisableClose = True
        Me.Bar1.OptionsBar.DisableCustomization = True
        Me.Bar1.OptionsBar.DrawDragBorder = False
        Me.Bar1.OptionsBar.UseWholeRow = True
        Me.Bar1.StandaloneBarDockControl = Me.standAloneBarSelected
        Me.Bar1.Text = "Custom 2"
        '
        'barBtnExport
        '
        Me.barBtnExport.Caption = "Export podataka"
        Me.barBtnExport.Id = 2
        Me.barBtnExport.ImageOptions.Image = My.Resources.Resources.export_32
        Me.barBtnExport.Name = "barBtnExport"
        '
        'barBtnSelectedNewProject
        '
        Me.barBtnSelectedNewProject.Caption = "Izradi novi predmet"
        Me.barBtnSelectedNewProject.Id = 3
        Me.barBtnSelectedNewProject.ImageOptions.Image = My.Resources.Resources.project_add_32
        Me.barBtnSelectedNewProject.Name = "barBtnSelectedNewProject"
        '
        'barBtnSelectedClear
        '
        Me.barBtnSelectedClear.Caption = "Očisti sve"
        Me.barBtnSelectedClear.Id = 4
        Me.barBtnSelectedClear.ImageOptions.Image = My.Resources.Resources.delete_32
        Me.barBtnSelectedClear.Name = "barBtnSelectedClear"
        '
        'standAloneBarSelected
        '
        Me.standAloneBarSelected.AutoSize = True
        Me.standAloneBarSelected.CausesValidation = False
        Me.standAloneBarSelected.Dock = System.Windows.Forms.DockStyle.Top
        Me.standAloneBarSelected.Location = New System.Drawing.Point(2, 23)
        Me.standAloneBarSelected.Manager = Me.BM
        Me.standAloneBarSelected.Name = "standAloneBarSelected"
        Me.standAloneBarSelected.Size = New System.Drawing.Size(215, 40)
        Me.standAloneBarSelected.Text = "StandaloneBarDockControl1"
        '
        'Bar2
        '
        Me.Bar2.BarName = "Custom 3"
        Me.Bar2.DockCol = 0
        Me.Bar2.DockRow = 0
        Me.Bar2.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(CType((DevExpress.XtraBars.BarLinkUserDefines.Caption Or DevExpress.XtraBars.BarLinkUserDefines.PaintStyle), DevExpress.XtraBars.BarLinkUserDefines), Me.barBtnClose, "Zatvori", False, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.CaptionInMenu), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_search, True), New DevExpress.XtraBars.LinkPersistInfo(CType((DevExpress.XtraBars.BarLinkUserDefines.Caption Or DevExpress.XtraBars.BarLinkUserDefines.PaintStyle), DevExpress.XtraBars.BarLinkUserDefines), Me.barBtnNewDocument, "Novi predmet", True, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.CaptionInMenu), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.Caption, Me.barBtnEditDocument, DevExpress.XtraBars.BarItemPaintStyle.CaptionInMenu), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.Caption, Me.barBtnDeleteDocument, DevExpress.XtraBars.BarItemPaintStyle.CaptionInMenu), New DevExpress.XtraBars.LinkPersistInfo(Me.BarFindPhone, True), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.Caption, Me.barBtnExportData, "", True, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.CaptionInMenu), New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnPrintCase), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.Caption, Me.barBtnPrintTable, DevExpress.XtraBars.BarItemPaintStyle.CaptionInMenu), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.Caption, Me.barBtnNewProject, "", True, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.CaptionInMenu)})
        Me.Bar2.OptionsBar.AllowQuickCustomization = False
        Me.Bar2.OptionsBar.DisableClose = True
        Me.Bar2.OptionsBar.DisableCustomization = True
        Me.Bar2.OptionsBar.DrawDragBorder = False
        Me.Bar2.OptionsBar.MultiLine = True
        Me.Bar2.OptionsBar.UseWholeRow = True
        Me.Bar2.Text = "Custom 3"
        '
        'barBtnClose
        '
        Me.barBtnClose.Caption = "Zatvori"
        Me.barBtnClose.Id = 10
        Me.barBtnClose.ImageOptions.Image = My.Resources.Resources.exit_32
        Me.barBtnClose.Name = "barBtnClose"
        '
        'pb_menu_search
        '
        Me.pb_menu_search.Caption = "Traži"
        Me.pb_menu_search.Id = 24
        Me.pb_menu_search.ImageOptions.Image = My.Resources.Resources.search_32
        Me.pb_menu_search.Name = "pb_menu_search"
        Me.pb_menu_search.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionInMenu
        '
        'barBtnNewDocument
        '
        Me.barBtnNewDocument.Caption = "Novi predmet"
        Me.barBtnNewDocument.Id = 12
        Me.barBtnNewDocument.ImageOptions.Image = My.Resources.Resources.document_add_32
        Me.barBtnNewDocument.Name = "barBtnNewDocument"
        '
        'barBtnEditDocument
        '
        Me.barBtnEditDocument.Caption = "Otvori predmet"
        Me.barBtnEditDocument.Id = 13
        Me.barBtnEditDocument.ImageOptions.Image = My.Resources.Resources.document_edit_32
        Me.barBtnEditDocument.Name = "barBtnEditDocument"
        '
        'barBtnDeleteDocument
        '
        Me.barBtnDeleteDocument.Caption = "Obriši predmet"
        Me.barBtnDeleteDocument.Id = 14
        Me.barBtnDeleteDocument.ImageOptions.Image = My.Resources.Resources.document_delete_32
        Me.barBtnDeleteDocument.Name = "barBtnDeleteDocument"
        '
        'BarFindPhone
        '
        Me.BarFindPhone.Caption = "Pretraga telefona"
        Me.BarFindPhone.Id = 20
        Me.BarFindPhone.ImageOptions.Image = My.Resources.Resources.phone_edit_32
        Me.BarFindPhone.Name = "BarFindPhone"
        Me.BarFindPhone.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionInMenu
        Me.BarFindPhone.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'barBtnExportData
        '
        Me.barBtnExportData.Caption = "Export predmeta"
        Me.barBtnExportData.Id = 15
        Me.barBtnExportData.ImageOptions.Image = My.Resources.Resources.export_32
        Me.barBtnExportData.Name = "barBtnExportData"
        '
        'barBtnPrintCase
        '
        Me.barBtnPrintCase.Caption = "Ispis predmeta"
        Me.barBtnPrintCase.Id = 21
        Me.barBtnPrintCase.ImageOptions.Image = My.Resources.Resources.printer_32
        Me.barBtnPrintCase.Name = "barBtnPrintCase"
        Me.barBtnPrintCase.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionInMenu
        '
        'barBtnPrintTable
        '
        Me.barBtnPrintTable.Caption = "Ispis tablice"
        Me.barBtnPrintTable.Id = 16
        Me.barBtnPrintTable.ImageOptions.Image = My.Resources.Resources.printer_32
        Me.barBtnPrintTable.Name = "barBtnPrintTable"
        '
        'barBtnNewProject
        '
        Me.barBtnNewProject.Caption = "Novi projekt"
        Me.barBtnNewProject.Id = 11
        Me.barBtnNewProject.ImageOptions.Image = My.Resources.Resources.project_add_32
        Me.barBtnNewProject.Name = "barBtnNewProject"
        Me.barBtnNewProject.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BM
        Me.barDockControlTop.Size = New System.Drawing.Size(1398, 40)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 661)
        Me.barDockControlBottom.Manager = Me.BM
        Me.barDockControlBottom.Size = New System.Drawing.Size(1398, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 40)
        Me.barDockControlLeft.Manager = Me.BM
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 621)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1398, 40)
        Me.barDockControlRight.Manager = Me.BM
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 621)
        '
        'barBtnContextSelectDoc
        '
        Me.barBtnContextSelectDoc.Caption = "Odaberi predmete"
        Me.barBtnContextSelectDoc.Id = 1
        Me.barBtnContextSelectDoc.ImageOptions.Image = CType(resources.GetObject("barBtnContextSelectDoc.ImageOptions.Image"), System.Drawing.Image)
        Me.barBtnContextSelectDoc.Name = "barBtnContextSelectDoc"
        Me.barBtnContextSelectDoc.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'barBtnContextWorkflowItem
        '
        Me.barBtnContextWorkflowItem.Caption = "Pomak u dijagramu"
        Me.barBtnContextWorkflowItem.Id = 23
        Me.barBtnContextWorkflowItem.ImageOptions.Image = My.Resources.Resources.workflow_16
        Me.barBtnContextWorkflowItem.Name = "barBtnContextWorkflowItem"
        '
        'barBtnContextResponsible
        '
        Me.barBtnContextResponsible.Caption = "Dodjela rješavatelja"
        Me.barBtnContextResponsible.Id = 25
        Me.barBtnContextResponsible.Name = "barBtnContextResponsible"
        '
        'barBtnContextStatus
        '
        Me.barBtnContextStatus.Caption = "Promjena statusa"
        Me.barBtnContextStatus.Id = 26
        Me.barBtnContextStatus.Name = "barBtnContextStatus"
        '
        'barBtnContextAction
        '
        Me.barBtnContextAction.Caption = "Dodavanje radnje"
        Me.barBtnContextAction.Id = 30
        Me.barBtnContextAction.Name = "barBtnContextAction"
        '
        'barBtnContextContactResult
        '
        Me.barBtnContextContactResult.Caption = "Dodavanje rezultata kontakta"
        Me.barBtnContextContactResult.Id = 34
        Me.barBtnContextContactResult.Name = "barBtnContextContactResult"
        '
        'barBtnContextSend
        '
        Me.barBtnContextSend.Caption = "Pošalji"
        Me.barBtnContextSend.Id = 27
        Me.barBtnContextSend.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnContextSendSMS), New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnContextSendEmail)})
        Me.barBtnContextSend.Name = "barBtnContextSend"
        '
        'barBtnContextSendSMS
        '
        Me.barBtnContextSendSMS.Caption = "SMS"
        Me.barBtnContextSendSMS.Id = 28
        Me.barBtnContextSendSMS.Name = "barBtnContextSendSMS"
        '
        'barBtnContextSendEmail
        '
        Me.barBtnContextSendEmail.Caption = "E-mail"
        Me.barBtnContextSendEmail.Id = 29
        Me.barBtnContextSendEmail.Name = "barBtnContextSendEmail"
        '
        'barBtnContextExport
        '
        Me.barBtnContextExport.Caption = "Export"
        Me.barBtnContextExport.Id = 17
        Me.barBtnContextExport.ImageOptions.Image = My.Resources.Resources.export_16
        Me.barBtnContextExport.Name = "barBtnContextExport"
        '
        'barBtnContextPrintCase
        '
        Me.barBtnContextPrintCase.Caption = "Ispis predmeta"
        Me.barBtnContextPrintCase.Id = 22
        Me.barBtnContextPrintCase.ImageOptions.Image = My.Resources.Resources.printer_16
        Me.barBtnContextPrintCase.Name = "barBtnContextPrintCase"
        '
        'barBtnContextPrintTable
        '
        Me.barBtnContextPrintTable.Caption = "Ispis tablice"
        Me.barBtnContextPrintTable.Id = 18
        Me.barBtnContextPrintTable.ImageOptions.Image = My.Resources.Resources.printer_16
        Me.barBtnContextPrintTable.Name = "barBtnContextPrintTable"
        '
        'barBtnContextChangeProject
        '
        Me.barBtnContextChangeProject.Caption = "Prebaci u projekt..."
        Me.barBtnContextChangeProject.Id = 31
        Me.barBtnContextChangeProject.Name = "barBtnContextChangeProject"
        '
        'barBtnContextSurvey
        '
        Me.barBtnContextSurvey.Caption = "Upitnik"
        Me.barBtnContextSurvey.Id = 32
        Me.barBtnContextSurvey.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnContextSurveyResetCanceled)})
        Me.barBtnContextSurvey.Name = "barBtnContextSurvey"
        '
        'barBtnContextSurveyResetCanceled
        '
        Me.barBtnContextSurveyResetCanceled.Caption = "Resetiraj otkazane ankete"
        Me.barBtnContextSurveyResetCanceled.Id = 33
        Me.barBtnContextSurveyResetCanceled.Name = "barBtnContextSurveyResetCanceled"
        '
        'barBtnContextRemoveSel
        '
        Me.barBtnContextRemoveSel.Caption = "Makni označene predmete"
        Me.barBtnContextRemoveSel.Id = 0
        Me.barBtnContextRemoveSel.ImageOptions.Image = My.Resources.Resources.document_deselect_16
        Me.barBtnContextRemoveSel.Name = "barBtnContextRemoveSel"
        '
        'barBtnContextExportSel
        '
        Me.barBtnContextExportSel.Caption = "Export"
        Me.barBtnContextExportSel.Id = 19
        Me.barBtnContextExportSel.ImageOptions.Image = My.Resources.Resources.export_16
        Me.barBtnContextExportSel.Name = "barBtnContextExportSel"
        '
        'BarSubItem1
        '
        Me.BarSubItem1.Caption = "BarSubItem1"
        Me.BarSubItem1.Id = 35
        Me.BarSubItem1.Name = "BarSubItem1"
        '
        'BarToolbarsListItem1
        '
        Me.BarToolbarsListItem1.Caption = "BarToolbarsListItem1"
        Me.BarToolbarsListItem1.Id = 36
        Me.BarToolbarsListItem1.Name = "BarToolbarsListItem1"
        '
        'BarSubItem2
        '
        Me.BarSubItem2.Caption = "BarSubItem2"
        Me.BarSubItem2.Id = 37
        Me.BarSubItem2.Name = "BarSubItem2"
        '
        'BarSubItem3
        '
        Me.BarSubItem3.Caption = "BarSubItem3"
        Me.BarSubItem3.Id = 38
        Me.BarSubItem3.Name = "BarSubItem3"
        '
        'BarCheckItem1
        '
        Me.BarCheckItem1.Caption = "BarCheckItem1"
        Me.BarCheckItem1.Id = 39
        Me.BarCheckItem1.Name = "BarCheckItem1"
        '
        'BarCheckItem2
        '
        Me.BarCheckItem2.Caption = "BarCheckItem2"
        Me.BarCheckItem2.Id = 40
        Me.BarCheckItem2.Name = "BarCheckItem2"
        '
        'BarEditItem1
        '
        Me.BarEditItem1.Caption = "Relizacija aktivnosti"
        Me.BarEditItem1.Edit = Me.RepositoryItemLookUpEdit1
        Me.BarEditItem1.Id = 41
        Me.BarEditItem1.Name = "BarEditItem1"
        '
        'RepositoryItemLookUpEdit1
        '
        Me.RepositoryItemLookUpEdit1.AutoHeight = False
        Me.RepositoryItemLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit1.Name = "RepositoryItemLookUpEdit1"
        '
        'BarEditItem2
        '
        Me.BarEditItem2.Caption = "BarEditItem2"
        Me.BarEditItem2.Edit = Me.RepositoryItemTextEdit1
        Me.BarEditItem2.Id = 42
        Me.BarEditItem2.Name = "BarEditItem2"
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'BarEditItem3
        '
        Me.BarEditItem3.Caption = "Realizacija aktivnosti"
        Me.BarEditItem3.Edit = Me.RepositoryItemPopupContainerEdit1
        Me.BarEditItem3.Id = 43
        Me.BarEditItem3.Name = "BarEditItem3"
        '
        'RepositoryItemPopupContainerEdit1
        '
        Me.RepositoryItemPopupContainerEdit1.AutoHeight = False
        Me.RepositoryItemPopupContainerEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemPopupContainerEdit1.Name = "RepositoryItemPopupContainerEdit1"
        '
        'BarBtnContextImplementationActivity
        '
        Me.BarBtnContextImplementationActivity.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.BarBtnContextImplementationActivity.Caption = "Realizacija aktivnosti"
        Me.BarBtnContextImplementationActivity.Id = 44
        Me.BarBtnContextImplementationActivity.Name = "BarBtnContextImplementationActivity"
        '
        'BarBtnImplementationActivity
        '
        Me.BarBtnImplementationActivity.Caption = "Realizacija aktivnosti"
        Me.BarBtnImplementationActivity.Id = 45
        Me.BarBtnImplementationActivity.Name = "BarBtnImplementationActivity"
        '
        'BarBtnContactStrategy
        '
        Me.BarBtnContactStrategy.Caption = "Strategija kontaktiranja"
        Me.BarBtnContactStrategy.Id = 46
        Me.BarBtnContactStrategy.Name = "BarBtnContactStrategy"
        '
        'BarSubItem4
        '
        Me.BarSubItem4.Caption = "Akcije"
        Me.BarSubItem4.Id = 47
        Me.BarSubItem4.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnContextResponsible), New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnContextStatus), New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnContextAction), New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnContextContactResult), New DevExpress.XtraBars.LinkPersistInfo(Me.BarBtnImplementationActivity), New DevExpress.XtraBars.LinkPersistInfo(Me.BarBtnContactStrategy)})
        Me.BarSubItem4.Name = "BarSubItem4"
        '
        'pb_search_clear
        '
        Me.pb_search_clear.AllowFocus = False
        Me.pb_search_clear.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pb_search_clear.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_search_clear.Location = New System.Drawing.Point(107, 83)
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
        Me.pb_search.Location = New System.Drawing.Point(12, 83)
        Me.pb_search.Name = "pb_search"
        Me.pb_search.Size = New System.Drawing.Size(89, 23)
        Me.pb_search.TabIndex = 10
        Me.pb_search.Text = "Traži"
        '
        'SearchUser
        '
        Me.SearchUser.CentryAddNewAllowed = False
        Me.SearchUser.CentryAutoFetchDataOnPopup = True
        Me.SearchUser.CentryDataObjectType = Centry.mdlEnumerators.DataObjectType.User
        Me.SearchUser.CentryEnabledEntry = True
        Me.SearchUser.CentryEnabledFinder = True
        Me.SearchUser.CentryReadOnly = False
        Me.SearchUser.CentryReadOnlyShowLabel = False
        Me.SearchUser.CentryRemoveAllowed = True
        Me.SearchUser.CentryShowOnlyButton = False
        Me.SearchUser.CentryWhere = ""
        Me.SearchUser.ID = Nothing
        Me.SearchUser.IDArray = CType(resources.GetObject("SearchUser.IDArray"), System.Collections.Generic.List(Of Long))
        Me.SearchUser.Location = New System.Drawing.Point(1018, 55)
        Me.SearchUser.MultiSelect = False
        Me.SearchUser.Name = "SearchUser"
        Me.SearchUser.Size = New System.Drawing.Size(165, 20)
        Me.SearchUser.TabIndex = 5
        '
        'SearchDocumentType
        '
        Me.SearchDocumentType.CentryAddNewAllowed = False
        Me.SearchDocumentType.CentryAutoFetchDataOnPopup = True
        Me.SearchDocumentType.CentryDataObjectType = Centry.mdlEnumerators.DataObjectType.DocumentType
        Me.SearchDocumentType.CentryEnabledEntry = True
        Me.SearchDocumentType.CentryEnabledFinder = True
        Me.SearchDocumentType.CentryReadOnly = False
        Me.SearchDocumentType.CentryReadOnlyShowLabel = False
        Me.SearchDocumentType.CentryRemoveAllowed = True
        Me.SearchDocumentType.CentryShowOnlyButton = False
        Me.SearchDocumentType.CentryWhere = ""
        Me.SearchDocumentType.ID = Nothing
        Me.SearchDocumentType.IDArray = CType(resources.GetObject("SearchDocumentType.IDArray"), System.Collections.Generic.List(Of Long))
        Me.SearchDocumentType.Location = New System.Drawing.Point(426, 81)
        Me.SearchDocumentType.MultiSelect = False
        Me.SearchDocumentType.Name = "SearchDocumentType"
        Me.SearchDocumentType.Size = New System.Drawing.Size(165, 20)
        Me.SearchDocumentType.TabIndex = 5
        '
        'SearchStatus
        '
        Me.SearchStatus.CentryAddNewAllowed = False
        Me.SearchStatus.CentryAutoFetchDataOnPopup = True
        Me.SearchStatus.CentryDataObjectType = Centry.mdlEnumerators.DataObjectType.Status
        Me.SearchStatus.CentryEnabledEntry = True
        Me.SearchStatus.CentryEnabledFinder = True
        Me.SearchStatus.CentryReadOnly = False
        Me.SearchStatus.CentryReadOnlyShowLabel = False
        Me.SearchStatus.CentryRemoveAllowed = True
        Me.SearchStatus.CentryShowOnlyButton = False
        Me.SearchStatus.CentryWhere = ""
        Me.SearchStatus.ID = Nothing
        Me.SearchStatus.IDArray = CType(resources.GetObject("SearchStatus.IDArray"), System.Collections.Generic.List(Of Long))
        Me.SearchStatus.Location = New System.Drawing.Point(718, 55)
        Me.SearchStatus.MultiSelect = False
        Me.SearchStatus.Name = "SearchStatus"
        Me.SearchStatus.Size = New System.Drawing.Size(165, 20)
        Me.SearchStatus.TabIndex = 5
        '
        'SearchWorkflowItem
        '
        Me.SearchWorkflowItem.CentryAddNewAllowed = False
        Me.SearchWorkflowItem.CentryAutoFetchDataOnPopup = True
        Me.SearchWorkflowItem.CentryDataObjectType = Centry.mdlEnumerators.DataObjectType.WorkflowItem
        Me.SearchWorkflowItem.CentryEnabledEntry = True
        Me.SearchWorkflowItem.CentryEnabledFinder = True
        Me.SearchWorkflowItem.CentryReadOnly = False
        Me.SearchWorkflowItem.CentryReadOnlyShowLabel = False
        Me.SearchWorkflowItem.CentryRemoveAllowed = True
        Me.SearchWorkflowItem.CentryShowOnlyButton = False
        Me.SearchWorkflowItem.CentryWhere = ""
        Me.SearchWorkflowItem.ID = Nothing
        Me.SearchWorkflowItem.IDArray = CType(resources.GetObject("SearchWorkflowItem.IDArray"), System.Collections.Generic.List(Of Long))
        Me.SearchWorkflowItem.Location = New System.Drawing.Point(1018, 29)
        Me.SearchWorkflowItem.MultiSelect = False
        Me.SearchWorkflowItem.Name = "SearchWorkflowItem"
        Me.SearchWorkflowItem.Size = New System.Drawing.Size(165, 20)
        Me.SearchWorkflowItem.TabIndex = 3
        '
        'SearchProject
        '
        Me.SearchProject.CentryAddNewAllowed = False
        Me.SearchProject.CentryAutoFetchDataOnPopup = True
        Me.SearchProject.CentryDataObjectType = Centry.mdlEnumerators.DataObjectType.Project
        Me.SearchProject.CentryEnabledEntry = True
        Me.SearchProject.CentryEnabledFinder = True
        Me.SearchProject.CentryReadOnly = False
        Me.SearchProject.CentryReadOnlyShowLabel = False
        Me.SearchProject.CentryRemoveAllowed = True
        Me.SearchProject.CentryShowOnlyButton = False
        Me.SearchProject.CentryWhere = ""
        Me.SearchProject.ID = Nothing
        Me.SearchProject.IDArray = CType(resources.GetObject("SearchProject.IDArray"), System.Collections.Generic.List(Of Long))
        Me.SearchProject.Location = New System.Drawing.Point(138, 29)
        Me.SearchProject.MultiSelect = True
        Me.SearchProject.Name = "SearchProject"
        Me.SearchProject.Size = New System.Drawing.Size(165, 20)
        Me.SearchProject.TabIndex = 0
        '
        'ElreVexSpaceLabel8
        '
        Me.ElreVexSpaceLabel8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel8.FillEmptySpace = True
        Me.ElreVexSpaceLabel8.Location = New System.Drawing.Point(609, 32)
        Me.ElreVexSpaceLabel8.Name = "ElreVexSpaceLabel8"
        Me.ElreVexSpaceLabel8.Size = New System.Drawing.Size(103, 13)
        Me.ElreVexSpaceLabel8.TabIndex = 4
        Me.ElreVexSpaceLabel8.Text = "Vezni broj"
        '
        'ElreVexSpaceLabel5
        '
        Me.ElreVexSpaceLabel5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel5.FillEmptySpace = True
        Me.ElreVexSpaceLabel5.Location = New System.Drawing.Point(317, 32)
        Me.ElreVexSpaceLabel5.Name = "ElreVexSpaceLabel5"
        Me.ElreVexSpaceLabel5.Size = New System.Drawing.Size(103, 13)
        Me.ElreVexSpaceLabel5.TabIndex = 4
        Me.ElreVexSpaceLabel5.Text = "Osoba"
        '
        'ElreVexSpaceLabel9
        '
        Me.ElreVexSpaceLabel9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel9.FillEmptySpace = True
        Me.ElreVexSpaceLabel9.Location = New System.Drawing.Point(911, 58)
        Me.ElreVexSpaceLabel9.Name = "ElreVexSpaceLabel9"
        Me.ElreVexSpaceLabel9.Size = New System.Drawing.Size(103, 13)
        Me.ElreVexSpaceLabel9.TabIndex = 7
        Me.ElreVexSpaceLabel9.Text = "Rješavatelj"
        '
        'ElreVexSpaceLabel10
        '
        Me.ElreVexSpaceLabel10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel10.FillEmptySpace = True
        Me.ElreVexSpaceLabel10.Location = New System.Drawing.Point(319, 84)
        Me.ElreVexSpaceLabel10.Name = "ElreVexSpaceLabel10"
        Me.ElreVexSpaceLabel10.Size = New System.Drawing.Size(103, 13)
        Me.ElreVexSpaceLabel10.TabIndex = 7
        Me.ElreVexSpaceLabel10.Text = "Vrsta"
        '
        'lblName
        '
        Me.lblName.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblName.FillEmptySpace = True
        Me.lblName.Location = New System.Drawing.Point(317, 58)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(103, 13)
        Me.lblName.TabIndex = 4
        Me.lblName.Text = "Predmet"
        '
        'ElreVexSpaceLabel7
        '
        Me.ElreVexSpaceLabel7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel7.FillEmptySpace = True
        Me.ElreVexSpaceLabel7.Location = New System.Drawing.Point(611, 58)
        Me.ElreVexSpaceLabel7.Name = "ElreVexSpaceLabel7"
        Me.ElreVexSpaceLabel7.Size = New System.Drawing.Size(103, 13)
        Me.ElreVexSpaceLabel7.TabIndex = 7
        Me.ElreVexSpaceLabel7.Text = "Status"
        '
        'SearchMidfielderNumber
        '
        Me.SearchMidfielderNumber.EnterMoveNextControl = True
        Me.SearchMidfielderNumber.Location = New System.Drawing.Point(718, 29)
        Me.SearchMidfielderNumber.Name = "SearchMidfielderNumber"
        Me.SearchMidfielderNumber.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SearchMidfielderNumber.Properties.Appearance.Options.UseFont = True
        Me.SearchMidfielderNumber.Properties.MaxLength = 200
        Me.SearchMidfielderNumber.Size = New System.Drawing.Size(165, 20)
        Me.SearchMidfielderNumber.TabIndex = 2
        '
        'SearchPersonName
        '
        Me.SearchPersonName.EnterMoveNextControl = True
        Me.SearchPersonName.Location = New System.Drawing.Point(426, 29)
        Me.SearchPersonName.Name = "SearchPersonName"
        Me.SearchPersonName.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SearchPersonName.Properties.Appearance.Options.UseFont = True
        Me.SearchPersonName.Properties.MaxLength = 200
        Me.SearchPersonName.Size = New System.Drawing.Size(165, 20)
        Me.SearchPersonName.TabIndex = 1
        '
        'ElreVexSpaceLabel6
        '
        Me.ElreVexSpaceLabel6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel6.FillEmptySpace = True
        Me.ElreVexSpaceLabel6.Location = New System.Drawing.Point(911, 32)
        Me.ElreVexSpaceLabel6.Name = "ElreVexSpaceLabel6"
        Me.ElreVexSpaceLabel6.Size = New System.Drawing.Size(103, 13)
        Me.ElreVexSpaceLabel6.TabIndex = 7
        Me.ElreVexSpaceLabel6.Text = "Točka dijagrama"
        '
        'SearchCaseNumber
        '
        Me.SearchCaseNumber.EnterMoveNextControl = True
        Me.SearchCaseNumber.Location = New System.Drawing.Point(426, 55)
        Me.SearchCaseNumber.Name = "SearchCaseNumber"
        Me.SearchCaseNumber.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SearchCaseNumber.Properties.Appearance.Options.UseFont = True
        Me.SearchCaseNumber.Properties.MaxLength = 200
        Me.SearchCaseNumber.Size = New System.Drawing.Size(165, 20)
        Me.SearchCaseNumber.TabIndex = 4
        '
        'ElreVexSpaceLabel4
        '
        Me.ElreVexSpaceLabel4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel4.FillEmptySpace = True
        Me.ElreVexSpaceLabel4.Location = New System.Drawing.Point(10, 32)
        Me.ElreVexSpaceLabel4.Name = "ElreVexSpaceLabel4"
        Me.ElreVexSpaceLabel4.Size = New System.Drawing.Size(122, 13)
        Me.ElreVexSpaceLabel4.TabIndex = 7
        Me.ElreVexSpaceLabel4.Text = "Projekt"
        '
        'gridSelectedDocuments
        '
        Me.gridSelectedDocuments.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gridSelectedDocuments.Location = New System.Drawing.Point(2, 63)
        Me.gridSelectedDocuments.MainView = Me.viewSelectedDocuments
        Me.gridSelectedDocuments.Name = "gridSelectedDocuments"
        Me.gridSelectedDocuments.Size = New System.Drawing.Size(215, 262)
        Me.gridSelectedDocuments.TabIndex = 1
        Me.gridSelectedDocuments.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.viewSelectedDocuments})
        '
        'viewSelectedDocuments
        '
        Me.viewSelectedDocuments.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn11, Me.GridColumn12, Me.GridColumn13})
        Me.viewSelectedDocuments.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
        Me.viewSelectedDocuments.GridControl = Me.gridSelectedDocuments
        Me.viewSelectedDocuments.Name = "viewSelectedDocuments"
        Me.viewSelectedDocuments.OptionsBehavior.Editable = False
        Me.viewSelectedDocuments.OptionsBehavior.ReadOnly = True
        Me.viewSelectedDocuments.OptionsCustomization.AllowFilter = False
        Me.viewSelectedDocuments.OptionsFilter.AllowColumnMRUFilterList = False
        Me.viewSelectedDocuments.OptionsFilter.AllowFilterEditor = False
        Me.viewSelectedDocuments.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.viewSelectedDocuments.OptionsFilter.AllowMRUFilterList = False
        Me.viewSelectedDocuments.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.viewSelectedDocuments.OptionsSelection.MultiSelect = True
        Me.viewSelectedDocuments.OptionsView.ShowGroupPanel = False
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "Naziv"
        Me.GridColumn11.FieldName = "name"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 0
        '
        'GridColumn12
        '
        Me.GridColumn12.Caption = "id"
        Me.GridColumn12.FieldName = "id"
        Me.GridColumn12.Name = "GridColumn12"
        '
        'GridColumn13
        '
        Me.GridColumn13.Caption = "project_id"
        Me.GridColumn13.FieldName = "project_id"
        Me.GridColumn13.Name = "GridColumn13"
        '
        'barSubItemPosition
        '
        Me.barSubItemPosition.Caption = "Promjeni poziciju"
        Me.barSubItemPosition.Id = 5
        Me.barSubItemPosition.ImageOptions.Image = My.Resources.Resources.swap_16
        Me.barSubItemPosition.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnContextPos1), New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnContextPos2), New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnContextPos3), New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnContextPos9)})
        Me.barSubItemPosition.Name = "barSubItemPosition"
        '
        'barBtnContextPos1
        '
        Me.barBtnContextPos1.Caption = "Na obradi"
        Me.barBtnContextPos1.Id = 6
        Me.barBtnContextPos1.Name = "barBtnContextPos1"
        '
        'barBtnContextPos2
        '
        Me.barBtnContextPos2.Caption = "Treba potvrdu"
        Me.barBtnContextPos2.Id = 7
        Me.barBtnContextPos2.Name = "barBtnContextPos2"
        '
        'barBtnContextPos3
        '
        Me.barBtnContextPos3.Caption = "U realizaciji"
        Me.barBtnContextPos3.Id = 8
        Me.barBtnContextPos3.Name = "barBtnContextPos3"
        '
        'barBtnContextPos9
        '
        Me.barBtnContextPos9.Caption = "Obrađen"
        Me.barBtnContextPos9.Id = 9
        Me.barBtnContextPos9.Name = "barBtnContextPos9"
        '
        'SCC
        '
        Me.SCC.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SCC.FixedPanel = DevExpress.XtraEditors.SplitFixedPanel.Panel2
        Me.SCC.Location = New System.Drawing.Point(7, 217)
        Me.SCC.Name = "SCC"
        '
        'SCC.Panel1
        '
        Me.SCC.Panel1.Controls.Add(Me.Grid)
        Me.SCC.Panel1.Text = "Panel1"
        '
        'SCC.Panel2
        '
        Me.SCC.Panel2.AutoScroll = True
        Me.SCC.Panel2.Controls.Add(Me.groupSelected)
        Me.SCC.Panel2.Controls.Add(Me.ElreVexPanelControl3)
        Me.SCC.Panel2.Controls.Add(Me.xtcStatistics)
        Me.SCC.Panel2.Text = "Panel2"
        Me.SCC.Size = New System.Drawing.Size(1386, 432)
        Me.SCC.SplitterPosition = 219
        Me.SCC.TabIndex = 33
        Me.SCC.Text = "ElreVexSplitContainerControl1"
        '
        'groupSelected
        '
        Me.groupSelected.Controls.Add(Me.gridSelectedDocuments)
        Me.groupSelected.Controls.Add(Me.standAloneBarSelected)
        Me.groupSelected.Dock = System.Windows.Forms.DockStyle.Fill
        Me.groupSelected.Location = New System.Drawing.Point(0, 105)
        Me.groupSelected.Name = "groupSelected"
        Me.groupSelected.Size = New System.Drawing.Size(219, 327)
        Me.groupSelected.TabIndex = 2
        Me.groupSelected.Text = "Odabrani predmeti"
        Me.groupSelected.Visible = False
        '
        'ElreVexPanelControl3
        '
        Me.ElreVexPanelControl3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ElreVexPanelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.ElreVexPanelControl3.Location = New System.Drawing.Point(0, 100)
        Me.ElreVexPanelControl3.Name = "ElreVexPanelControl3"
        Me.ElreVexPanelControl3.Size = New System.Drawing.Size(219, 5)
        Me.ElreVexPanelControl3.TabIndex = 3
        '
        'xtcStatistics
        '
        Me.xtcStatistics.Dock = System.Windows.Forms.DockStyle.Top
        Me.xtcStatistics.Location = New System.Drawing.Point(0, 0)
        Me.xtcStatistics.Name = "xtcStatistics"
        Me.xtcStatistics.SelectedTabPage = Me.XtraTabPage1
        Me.xtcStatistics.Size = New System.Drawing.Size(219, 100)
        Me.xtcStatistics.TabIndex = 117
        Me.xtcStatistics.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.ElreVexSpaceLabel1)
        Me.XtraTabPage1.Controls.Add(Me.ElreVexSpaceLabel2)
        Me.XtraTabPage1.Controls.Add(Me.lblChosenDocs)
        Me.XtraTabPage1.Controls.Add(Me.ElreVexSpaceLabel3)
        Me.XtraTabPage1.Controls.Add(Me.InfoDocumentTotal)
        Me.XtraTabPage1.Controls.Add(Me.InfoDocumentSelected)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(217, 75)
        Me.XtraTabPage1.Text = "Informacije"
        '
        'ElreVexSpaceLabel1
        '
        Me.ElreVexSpaceLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel1.FillEmptySpace = True
        Me.ElreVexSpaceLabel1.Location = New System.Drawing.Point(10, 15)
        Me.ElreVexSpaceLabel1.Name = "ElreVexSpaceLabel1"
        Me.ElreVexSpaceLabel1.Size = New System.Drawing.Size(135, 13)
        Me.ElreVexSpaceLabel1.TabIndex = 115
        Me.ElreVexSpaceLabel1.Text = "Broj predmeta"
        '
        'ElreVexSpaceLabel2
        '
        Me.ElreVexSpaceLabel2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel2.FillEmptySpace = True
        Me.ElreVexSpaceLabel2.Location = New System.Drawing.Point(10, 34)
        Me.ElreVexSpaceLabel2.Name = "ElreVexSpaceLabel2"
        Me.ElreVexSpaceLabel2.Size = New System.Drawing.Size(135, 13)
        Me.ElreVexSpaceLabel2.TabIndex = 115
        Me.ElreVexSpaceLabel2.Text = "Označenih predmeta"
        '
        'lblChosenDocs
        '
        Me.lblChosenDocs.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblChosenDocs.Appearance.Options.UseFont = True
        Me.lblChosenDocs.Location = New System.Drawing.Point(151, 53)
        Me.lblChosenDocs.Name = "lblChosenDocs"
        Me.lblChosenDocs.Size = New System.Drawing.Size(5, 13)
        Me.lblChosenDocs.TabIndex = 116
        Me.lblChosenDocs.Text = "-"
        Me.lblChosenDocs.Visible = False
        '
        'ElreVexSpaceLabel3
        '
        Me.ElreVexSpaceLabel3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel3.FillEmptySpace = True
        Me.ElreVexSpaceLabel3.Location = New System.Drawing.Point(10, 53)
        Me.ElreVexSpaceLabel3.Name = "ElreVexSpaceLabel3"
        Me.ElreVexSpaceLabel3.Size = New System.Drawing.Size(135, 13)
        Me.ElreVexSpaceLabel3.TabIndex = 115
        Me.ElreVexSpaceLabel3.Text = "Odabranih predmeta"
        Me.ElreVexSpaceLabel3.Visible = False
        '
        'InfoDocumentTotal
        '
        Me.InfoDocumentTotal.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.InfoDocumentTotal.Appearance.Options.UseFont = True
        Me.InfoDocumentTotal.Location = New System.Drawing.Point(151, 15)
        Me.InfoDocumentTotal.Name = "InfoDocumentTotal"
        Me.InfoDocumentTotal.Size = New System.Drawing.Size(5, 13)
        Me.InfoDocumentTotal.TabIndex = 116
        Me.InfoDocumentTotal.Text = "-"
        '
        'InfoDocumentSelected
        '
        Me.InfoDocumentSelected.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.InfoDocumentSelected.Appearance.Options.UseFont = True
        Me.InfoDocumentSelected.Location = New System.Drawing.Point(151, 34)
        Me.InfoDocumentSelected.Name = "InfoDocumentSelected"
        Me.InfoDocumentSelected.Size = New System.Drawing.Size(5, 13)
        Me.InfoDocumentSelected.TabIndex = 116
        Me.InfoDocumentSelected.Text = "-"
        '
        'viewPopUpMenu
        '
        Me.viewPopUpMenu.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.Caption, Me.barBtnContextSelectDoc, DevExpress.XtraBars.BarItemPaintStyle.CaptionInMenu), New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnContextWorkflowItem), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem4), New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnContextSend), New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnContextExport, True), New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnContextPrintCase, True), New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnContextPrintTable), New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnContextChangeProject, True), New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnContextSurvey)})
        Me.viewPopUpMenu.Manager = Me.BM
        Me.viewPopUpMenu.Name = "viewPopUpMenu"
        '
        'viewPopUpMenuSelected
        '
        Me.viewPopUpMenuSelected.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnContextRemoveSel), New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnContextExportSel, True)})
        Me.viewPopUpMenuSelected.Manager = Me.BM
        Me.viewPopUpMenuSelected.Name = "viewPopUpMenuSelected"
        '
        'ElreVexPanelControl2
        '
        Me.ElreVexPanelControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ElreVexPanelControl2.Controls.Add(Me.ElreVexLabelControl4)
        Me.ElreVexPanelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.ElreVexPanelControl2.Location = New System.Drawing.Point(0, 40)
        Me.ElreVexPanelControl2.Name = "ElreVexPanelControl2"
        Me.ElreVexPanelControl2.Size = New System.Drawing.Size(1398, 46)
        Me.ElreVexPanelControl2.TabIndex = 211
        '
        'ElreVexLabelControl4
        '
        Me.ElreVexLabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ElreVexLabelControl4.Appearance.Options.UseFont = True
        Me.ElreVexLabelControl4.Location = New System.Drawing.Point(7, 6)
        Me.ElreVexLabelControl4.Name = "ElreVexLabelControl4"
        Me.ElreVexLabelControl4.Size = New System.Drawing.Size(106, 33)
        Me.ElreVexLabelControl4.TabIndex = 209
        Me.ElreVexLabelControl4.Text = "Predmeti"
        '
        'frmDocumentList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1398, 661)
        Me.Controls.Add(Me.SCC)
        Me.Controls.Add(Me.ElreVexGroupControl1)
        Me.Controls.Add(Me.ElreVexPanelControl2)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.IconOptions.Icon = CType(resources.GetObject("frmDocumentList.IconOptions.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "frmDocumentList"
        Me.Text = "Predmeti"
        CType(Me.ElreVexGroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexGroupControl1.ResumeLayout(False)
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPopupContainerEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchMidfielderNumber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchPersonName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchCaseNumber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridSelectedDocuments, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.viewSelectedDocuments, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SCC.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SCC.Panel1.ResumeLayout(False)
        CType(Me.SCC.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SCC.Panel2.ResumeLayout(False)
        CType(Me.SCC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SCC.ResumeLayout(False)
        CType(Me.groupSelected, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupSelected.ResumeLayout(False)
        Me.groupSelected.PerformLayout()
        CType(Me.ElreVexPanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xtcStatistics, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xtcStatistics.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage1.PerformLayout()
        CType(Me.viewPopUpMenu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.viewPopUpMenuSelected, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexPanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexPanelControl2.ResumeLayout(False)
        Me.ElreVexPanelControl2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
