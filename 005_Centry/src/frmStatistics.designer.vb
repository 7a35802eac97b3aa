Partial Class frmStatistics
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim XyDiagram1 As DevExpress.XtraCharts.XYDiagram = New DevExpress.XtraCharts.XYDiagram()
        Dim SideBySideBarSeriesLabel1 As DevExpress.XtraCharts.SideBySideBarSeriesLabel = New DevExpress.XtraCharts.SideBySideBarSeriesLabel()
        Dim ChartTitle1 As DevExpress.XtraCharts.ChartTitle = New DevExpress.XtraCharts.ChartTitle()
        Dim XyDiagram2 As DevExpress.XtraCharts.XYDiagram = New DevExpress.XtraCharts.XYDiagram()
        Dim SideBySideBarSeriesLabel2 As DevExpress.XtraCharts.SideBySideBarSeriesLabel = New DevExpress.XtraCharts.SideBySideBarSeriesLabel()
        Dim XyDiagram3 As DevExpress.XtraCharts.XYDiagram = New DevExpress.XtraCharts.XYDiagram()
        Dim SideBySideBarSeriesLabel3 As DevExpress.XtraCharts.SideBySideBarSeriesLabel = New DevExpress.XtraCharts.SideBySideBarSeriesLabel()
        Dim XyDiagram4 As DevExpress.XtraCharts.XYDiagram = New DevExpress.XtraCharts.XYDiagram()
        Dim SideBySideBarSeriesLabel4 As DevExpress.XtraCharts.SideBySideBarSeriesLabel = New DevExpress.XtraCharts.SideBySideBarSeriesLabel()
        Me.TC = New ObdaBex.Workspace.ElreVexXtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.ElreVexScrollableControl2 = New ObdaBex.Workspace.ElreVexScrollableControl()
        Me.ElreVexPanelControl10 = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.ElreVexGroupControl4 = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.GridStatisticsUser = New DevExpress.XtraGrid.GridControl()
        Me.ViewStatisticsUser = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ElreVexPanelControl9 = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.ProjectStatisticsGraph = New DevExpress.XtraCharts.ChartControl()
        Me.ElreVexPanelControl12 = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.ElreVexGroupControl3 = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.ProjectStatisticsGrid = New DevExpress.XtraGrid.GridControl()
        Me.ProjectStatisticsView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ProjectHyperlinkEdit = New DevExpress.XtraEditors.Repository.RepositoryItemHyperLinkEdit()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn21 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ElreVexPanelControl8 = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.ElreVexGroupControl1 = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.ElreVexSpaceLabel6 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.DocStatisticsFinish = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.DocStatisticsCall = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.DocStatisticsPotvrda = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.DocStatisticsObrada = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.DocStatisticsUkupno = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.ElreVexSpaceLabel5 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel3 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel2 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel4 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexPanelControl11 = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.ElreVexGroupControl2 = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.ElreVexSpaceLabel9 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel8 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel7 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel1 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexLabelControl1 = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.RefreshLastTime = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.RefreshPending = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.RefreshElapsed = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.RefreshSeconds = New ObdaBex.Workspace.ElreVexCalcEdit()
        Me.PageProject = New DevExpress.XtraTab.XtraTabPage()
        Me.ElreVexScrollableControl1 = New ObdaBex.Workspace.ElreVexScrollableControl()
        Me.ElreVexPanelControl6 = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.ElreVexGroupControl9 = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.ProjectUserActionTC = New ObdaBex.Workspace.ElreVexXtraTabControl()
        Me.ProjectUserActionSinteticPage = New DevExpress.XtraTab.XtraTabPage()
        Me.ProjectUserActionSinteticGrid = New DevExpress.XtraGrid.GridControl()
        Me.ProjectUserActionSinteticView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ProjectUserActionAnaliticsPage = New DevExpress.XtraTab.XtraTabPage()
        Me.ProjectUserActionAnaliticsGrid = New DevExpress.XtraGrid.GridControl()
        Me.ProjectUserActionAnaliticsView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn22 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn23 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn24 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn26 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ProjectUserActionRecapPage = New DevExpress.XtraTab.XtraTabPage()
        Me.ProjectUserActionRecapGrid = New DevExpress.XtraGrid.GridControl()
        Me.ProjectUserActionRecapView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn27 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn29 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn30 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ProjectUserActionGraph = New DevExpress.XtraCharts.ChartControl()
        Me.ElreVexPanelControl5 = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.ElreVexGroupControl8 = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.ProjectStatusGraph = New DevExpress.XtraCharts.ChartControl()
        Me.ProjectStatusGrid = New DevExpress.XtraGrid.GridControl()
        Me.ProjectStatusView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn25 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ElreVexPanelControl4 = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.ElreVexGroupControl6 = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.ProjectActionGraph = New DevExpress.XtraCharts.ChartControl()
        Me.ProjectActionGrid = New DevExpress.XtraGrid.GridControl()
        Me.ProjectActionView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ElreVexPanelControl2 = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.ElreVexGroupControl7 = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.ElreVexHyperLinkEdit1 = New ObdaBex.Workspace.ElreVexHyperLinkEdit()
        Me.LinkProjectDateWeek = New ObdaBex.Workspace.ElreVexHyperLinkEdit()
        Me.LinkProjectDateDay = New ObdaBex.Workspace.ElreVexHyperLinkEdit()
        Me.ElreVexLabelControl2 = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.project_date_to = New ObdaBex.Workspace.ElreVexDateEdit()
        Me.project_date_from = New ObdaBex.Workspace.ElreVexDateEdit()
        Me.pb_project_refresh = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.ElreVexSpaceLabel10 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ProjectStatisticsFinish = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.ProjectStatisticsCall = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.ProjectStatisticsPotvrda = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.ProjectStatisticsObrada = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.ProjectStatisticsUkupno = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.ElreVexSpaceLabel11 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel12 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel13 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel15 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel14 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexPanelControl7 = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.ElreVexGroupControl5 = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.cbProjectActive = New ObdaBex.Workspace.ElreVexCheckEdit()
        Me.ProjectList = New ObdaBex.Workspace.ElreVexListBoxControl()
        Me.UserProject = New DevExpress.XtraTab.XtraTabPage()
        Me.BM = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.barBtnClose = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.popupmenuProjectNew = New DevExpress.XtraBars.BarButtonItem()
        Me.popupmenuProjectEdit = New DevExpress.XtraBars.BarButtonItem()
        Me.popupmenuProjectPrint = New DevExpress.XtraBars.BarButtonItem()
        Me.popupmenuProjectActivate = New DevExpress.XtraBars.BarButtonItem()
        Me.popupmenuProjectDeactivate = New DevExpress.XtraBars.BarButtonItem()
        Me.popupmenuProjectCopy = New DevExpress.XtraBars.BarButtonItem()
        Me.popupmenuProjectDocs = New DevExpress.XtraBars.BarButtonItem()
        Me.PrintPopUpMenuPrint = New DevExpress.XtraBars.BarButtonItem()
        Me.ElreVexPanelControl1 = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.CaptionLabel = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.PrintPopUpMenu = New DevExpress.XtraBars.PopupMenu(Me.components)
        CType(Me.TC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TC.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        Me.ElreVexScrollableControl2.SuspendLayout()
        CType(Me.ElreVexPanelControl10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexPanelControl10.SuspendLayout()
        CType(Me.ElreVexGroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexGroupControl4.SuspendLayout()
        CType(Me.GridStatisticsUser, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewStatisticsUser, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexPanelControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexPanelControl9.SuspendLayout()
        CType(Me.ProjectStatisticsGraph, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XyDiagram1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SideBySideBarSeriesLabel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexPanelControl12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexGroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexGroupControl3.SuspendLayout()
        CType(Me.ProjectStatisticsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProjectStatisticsView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProjectHyperlinkEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexPanelControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexPanelControl8.SuspendLayout()
        CType(Me.ElreVexGroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexGroupControl1.SuspendLayout()
        CType(Me.ElreVexPanelControl11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexGroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexGroupControl2.SuspendLayout()
        CType(Me.RefreshSeconds.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PageProject.SuspendLayout()
        Me.ElreVexScrollableControl1.SuspendLayout()
        CType(Me.ElreVexPanelControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexPanelControl6.SuspendLayout()
        CType(Me.ElreVexGroupControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexGroupControl9.SuspendLayout()
        CType(Me.ProjectUserActionTC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ProjectUserActionTC.SuspendLayout()
        Me.ProjectUserActionSinteticPage.SuspendLayout()
        CType(Me.ProjectUserActionSinteticGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProjectUserActionSinteticView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ProjectUserActionAnaliticsPage.SuspendLayout()
        CType(Me.ProjectUserActionAnaliticsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProjectUserActionAnaliticsView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ProjectUserActionRecapPage.SuspendLayout()
        CType(Me.ProjectUserActionRecapGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProjectUserActionRecapView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProjectUserActionGraph, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XyDiagram2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SideBySideBarSeriesLabel2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexPanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexPanelControl5.SuspendLayout()
        CType(Me.ElreVexGroupControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexGroupControl8.SuspendLayout()
        CType(Me.ProjectStatusGraph, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XyDiagram3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SideBySideBarSeriesLabel3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProjectStatusGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProjectStatusView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexPanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexPanelControl4.SuspendLayout()
        CType(Me.ElreVexGroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexGroupControl6.SuspendLayout()
        CType(Me.ProjectActionGraph, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XyDiagram4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SideBySideBarSeriesLabel4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProjectActionGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProjectActionView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexPanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexPanelControl2.SuspendLayout()
        CType(Me.ElreVexGroupControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexGroupControl7.SuspendLayout()
        CType(Me.ElreVexHyperLinkEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LinkProjectDateWeek.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LinkProjectDateDay.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.project_date_to.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.project_date_to.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.project_date_from.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.project_date_from.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexPanelControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexGroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexGroupControl5.SuspendLayout()
        CType(Me.cbProjectActive.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProjectList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexPanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexPanelControl1.SuspendLayout()
        CType(Me.PrintPopUpMenu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TC
        '
        Me.TC.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TC.Location = New System.Drawing.Point(5, 104)
        Me.TC.Name = "TC"
        Me.TC.SelectedTabPage = Me.XtraTabPage1
        Me.TC.Size = New System.Drawing.Size(1044, 706)
        Me.TC.TabIndex = 214
        Me.TC.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.PageProject, Me.UserProject})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.ElreVexScrollableControl2)
        Me.XtraTabPage1.Controls.Add(Me.ElreVexPanelControl8)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(1038, 678)
        Me.XtraTabPage1.Text = "Općenito"
        '
        'ElreVexScrollableControl2
        '
        Me.ElreVexScrollableControl2.Controls.Add(Me.ElreVexPanelControl10)
        Me.ElreVexScrollableControl2.Controls.Add(Me.ElreVexPanelControl9)
        Me.ElreVexScrollableControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ElreVexScrollableControl2.Location = New System.Drawing.Point(0, 140)
        Me.ElreVexScrollableControl2.Name = "ElreVexScrollableControl2"
        Me.ElreVexScrollableControl2.Size = New System.Drawing.Size(1038, 538)
        Me.ElreVexScrollableControl2.TabIndex = 2
        '
        'ElreVexPanelControl10
        '
        Me.ElreVexPanelControl10.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ElreVexPanelControl10.Controls.Add(Me.ElreVexGroupControl4)
        Me.ElreVexPanelControl10.Dock = System.Windows.Forms.DockStyle.Top
        Me.ElreVexPanelControl10.Location = New System.Drawing.Point(0, 219)
        Me.ElreVexPanelControl10.Name = "ElreVexPanelControl10"
        Me.ElreVexPanelControl10.Padding = New System.Windows.Forms.Padding(3)
        Me.ElreVexPanelControl10.Size = New System.Drawing.Size(1038, 195)
        Me.ElreVexPanelControl10.TabIndex = 1
        '
        'ElreVexGroupControl4
        '
        Me.ElreVexGroupControl4.Controls.Add(Me.GridStatisticsUser)
        Me.ElreVexGroupControl4.Dock = System.Windows.Forms.DockStyle.Left
        Me.ElreVexGroupControl4.Location = New System.Drawing.Point(3, 3)
        Me.ElreVexGroupControl4.Name = "ElreVexGroupControl4"
        Me.ElreVexGroupControl4.Size = New System.Drawing.Size(565, 189)
        Me.ElreVexGroupControl4.TabIndex = 0
        Me.ElreVexGroupControl4.Text = "U radu"
        '
        'GridStatisticsUser
        '
        Me.GridStatisticsUser.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridStatisticsUser.Location = New System.Drawing.Point(2, 20)
        Me.GridStatisticsUser.MainView = Me.ViewStatisticsUser
        Me.GridStatisticsUser.Name = "GridStatisticsUser"
        Me.GridStatisticsUser.Size = New System.Drawing.Size(561, 167)
        Me.GridStatisticsUser.TabIndex = 14
        Me.GridStatisticsUser.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.ViewStatisticsUser})
        '
        'ViewStatisticsUser
        '
        Me.ViewStatisticsUser.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn11})
        Me.ViewStatisticsUser.DetailTabHeaderLocation = DevExpress.XtraTab.TabHeaderLocation.Left
        Me.ViewStatisticsUser.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
        Me.ViewStatisticsUser.GridControl = Me.GridStatisticsUser
        Me.ViewStatisticsUser.Name = "ViewStatisticsUser"
        Me.ViewStatisticsUser.OptionsBehavior.Editable = False
        Me.ViewStatisticsUser.OptionsBehavior.ReadOnly = True
        Me.ViewStatisticsUser.OptionsCustomization.AllowFilter = False
        Me.ViewStatisticsUser.OptionsFilter.AllowColumnMRUFilterList = False
        Me.ViewStatisticsUser.OptionsFilter.AllowFilterEditor = False
        Me.ViewStatisticsUser.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.ViewStatisticsUser.OptionsFilter.AllowMRUFilterList = False
        Me.ViewStatisticsUser.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.ViewStatisticsUser.OptionsSelection.MultiSelect = True
        Me.ViewStatisticsUser.OptionsView.EnableAppearanceEvenRow = True
        Me.ViewStatisticsUser.OptionsView.EnableAppearanceOddRow = True
        Me.ViewStatisticsUser.OptionsView.ShowGroupPanel = False
        Me.ViewStatisticsUser.OptionsView.ShowIndicator = False
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "id"
        Me.GridColumn4.FieldName = "id"
        Me.GridColumn4.Name = "GridColumn4"
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Djelatnik"
        Me.GridColumn5.FieldName = "user_name"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.OptionsColumn.AllowEdit = False
        Me.GridColumn5.OptionsColumn.AllowMove = False
        Me.GridColumn5.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn5.OptionsFilter.AllowFilter = False
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 0
        Me.GridColumn5.Width = 184
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Predmet"
        Me.GridColumn6.FieldName = "document_name"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.OptionsColumn.AllowEdit = False
        Me.GridColumn6.OptionsColumn.AllowMove = False
        Me.GridColumn6.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn6.OptionsFilter.AllowFilter = False
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 1
        Me.GridColumn6.Width = 146
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "Početak"
        Me.GridColumn11.DisplayFormat.FormatString = "dd.MM.yyyy HH:mm:ss"
        Me.GridColumn11.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn11.FieldName = "lock_start"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 2
        Me.GridColumn11.Width = 137
        '
        'ElreVexPanelControl9
        '
        Me.ElreVexPanelControl9.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ElreVexPanelControl9.Controls.Add(Me.ProjectStatisticsGraph)
        Me.ElreVexPanelControl9.Controls.Add(Me.ElreVexPanelControl12)
        Me.ElreVexPanelControl9.Controls.Add(Me.ElreVexGroupControl3)
        Me.ElreVexPanelControl9.Dock = System.Windows.Forms.DockStyle.Top
        Me.ElreVexPanelControl9.Location = New System.Drawing.Point(0, 0)
        Me.ElreVexPanelControl9.Name = "ElreVexPanelControl9"
        Me.ElreVexPanelControl9.Padding = New System.Windows.Forms.Padding(3)
        Me.ElreVexPanelControl9.Size = New System.Drawing.Size(1038, 219)
        Me.ElreVexPanelControl9.TabIndex = 1
        '
        'ProjectStatisticsGraph
        '
        XyDiagram1.AxisX.Label.TextPattern = "{A:G}"
        XyDiagram1.AxisX.VisibleInPanesSerializable = "-1"
        XyDiagram1.AxisY.Label.TextPattern = "{V:G}"
        XyDiagram1.AxisY.VisibleInPanesSerializable = "-1"
        Me.ProjectStatisticsGraph.Diagram = XyDiagram1
        Me.ProjectStatisticsGraph.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ProjectStatisticsGraph.Location = New System.Drawing.Point(573, 3)
        Me.ProjectStatisticsGraph.Name = "ProjectStatisticsGraph"
        Me.ProjectStatisticsGraph.SeriesDataMember = "series"
        Me.ProjectStatisticsGraph.SeriesSerializable = New DevExpress.XtraCharts.Series(-1) {}
        Me.ProjectStatisticsGraph.SeriesTemplate.ArgumentDataMember = "name"
        SideBySideBarSeriesLabel1.LineVisibility = DevExpress.Utils.DefaultBoolean.[True]
        SideBySideBarSeriesLabel1.TextPattern = "{V:G}"
        Me.ProjectStatisticsGraph.SeriesTemplate.Label = SideBySideBarSeriesLabel1
        Me.ProjectStatisticsGraph.SeriesTemplate.ValueDataMembersSerializable = "value"
        Me.ProjectStatisticsGraph.Size = New System.Drawing.Size(462, 213)
        Me.ProjectStatisticsGraph.TabIndex = 15
        ChartTitle1.Text = "Statistika projekata"
        Me.ProjectStatisticsGraph.Titles.AddRange(New DevExpress.XtraCharts.ChartTitle() {ChartTitle1})
        '
        'ElreVexPanelControl12
        '
        Me.ElreVexPanelControl12.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ElreVexPanelControl12.Dock = System.Windows.Forms.DockStyle.Left
        Me.ElreVexPanelControl12.Location = New System.Drawing.Point(568, 3)
        Me.ElreVexPanelControl12.Name = "ElreVexPanelControl12"
        Me.ElreVexPanelControl12.Padding = New System.Windows.Forms.Padding(3)
        Me.ElreVexPanelControl12.Size = New System.Drawing.Size(5, 213)
        Me.ElreVexPanelControl12.TabIndex = 16
        '
        'ElreVexGroupControl3
        '
        Me.ElreVexGroupControl3.Controls.Add(Me.ProjectStatisticsGrid)
        Me.ElreVexGroupControl3.Dock = System.Windows.Forms.DockStyle.Left
        Me.ElreVexGroupControl3.Location = New System.Drawing.Point(3, 3)
        Me.ElreVexGroupControl3.Name = "ElreVexGroupControl3"
        Me.ElreVexGroupControl3.Size = New System.Drawing.Size(565, 213)
        Me.ElreVexGroupControl3.TabIndex = 0
        Me.ElreVexGroupControl3.Text = "Statistika projekata"
        '
        'ProjectStatisticsGrid
        '
        Me.ProjectStatisticsGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ProjectStatisticsGrid.Location = New System.Drawing.Point(2, 20)
        Me.ProjectStatisticsGrid.MainView = Me.ProjectStatisticsView
        Me.ProjectStatisticsGrid.Name = "ProjectStatisticsGrid"
        Me.ProjectStatisticsGrid.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ProjectHyperlinkEdit})
        Me.ProjectStatisticsGrid.Size = New System.Drawing.Size(561, 191)
        Me.ProjectStatisticsGrid.TabIndex = 13
        Me.ProjectStatisticsGrid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.ProjectStatisticsView})
        '
        'ProjectStatisticsView
        '
        Me.ProjectStatisticsView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn3, Me.GridColumn1, Me.GridColumn10, Me.GridColumn2, Me.GridColumn7, Me.GridColumn8, Me.GridColumn9, Me.GridColumn21})
        Me.ProjectStatisticsView.DetailTabHeaderLocation = DevExpress.XtraTab.TabHeaderLocation.Left
        Me.ProjectStatisticsView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
        Me.ProjectStatisticsView.GridControl = Me.ProjectStatisticsGrid
        Me.ProjectStatisticsView.Name = "ProjectStatisticsView"
        Me.ProjectStatisticsView.OptionsBehavior.ReadOnly = True
        Me.ProjectStatisticsView.OptionsCustomization.AllowFilter = False
        Me.ProjectStatisticsView.OptionsFilter.AllowColumnMRUFilterList = False
        Me.ProjectStatisticsView.OptionsFilter.AllowFilterEditor = False
        Me.ProjectStatisticsView.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.ProjectStatisticsView.OptionsFilter.AllowMRUFilterList = False
        Me.ProjectStatisticsView.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.ProjectStatisticsView.OptionsSelection.MultiSelect = True
        Me.ProjectStatisticsView.OptionsView.EnableAppearanceEvenRow = True
        Me.ProjectStatisticsView.OptionsView.EnableAppearanceOddRow = True
        Me.ProjectStatisticsView.OptionsView.ShowGroupPanel = False
        Me.ProjectStatisticsView.OptionsView.ShowIndicator = False
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "id"
        Me.GridColumn3.FieldName = "id"
        Me.GridColumn3.Name = "GridColumn3"
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Naziv"
        Me.GridColumn1.ColumnEdit = Me.ProjectHyperlinkEdit
        Me.GridColumn1.FieldName = "name"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowMove = False
        Me.GridColumn1.OptionsColumn.ReadOnly = True
        Me.GridColumn1.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn1.OptionsFilter.AllowFilter = False
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 132
        '
        'ProjectHyperlinkEdit
        '
        Me.ProjectHyperlinkEdit.AllowFocused = False
        Me.ProjectHyperlinkEdit.AutoHeight = False
        Me.ProjectHyperlinkEdit.Name = "ProjectHyperlinkEdit"
        Me.ProjectHyperlinkEdit.SingleClick = True
        '
        'GridColumn10
        '
        Me.GridColumn10.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn10.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn10.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn10.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn10.Caption = "Ukupno"
        Me.GridColumn10.FieldName = "total"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.OptionsColumn.AllowEdit = False
        Me.GridColumn10.OptionsColumn.AllowMove = False
        Me.GridColumn10.OptionsColumn.AllowSize = False
        Me.GridColumn10.OptionsColumn.ReadOnly = True
        Me.GridColumn10.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn10.OptionsFilter.AllowFilter = False
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 1
        Me.GridColumn10.Width = 76
        '
        'GridColumn2
        '
        Me.GridColumn2.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn2.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn2.Caption = "Obrada"
        Me.GridColumn2.FieldName = "obrada"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.OptionsColumn.AllowMove = False
        Me.GridColumn2.OptionsColumn.AllowSize = False
        Me.GridColumn2.OptionsColumn.ReadOnly = True
        Me.GridColumn2.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn2.OptionsFilter.AllowFilter = False
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 2
        Me.GridColumn2.Width = 76
        '
        'GridColumn7
        '
        Me.GridColumn7.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn7.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn7.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn7.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn7.Caption = "Potvrda"
        Me.GridColumn7.FieldName = "potvrda"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.OptionsColumn.AllowEdit = False
        Me.GridColumn7.OptionsColumn.AllowMove = False
        Me.GridColumn7.OptionsColumn.AllowSize = False
        Me.GridColumn7.OptionsColumn.ReadOnly = True
        Me.GridColumn7.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn7.OptionsFilter.AllowFilter = False
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 3
        Me.GridColumn7.Width = 76
        '
        'GridColumn8
        '
        Me.GridColumn8.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn8.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn8.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn8.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn8.Caption = "Calling centar"
        Me.GridColumn8.FieldName = "calling_centar"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.OptionsColumn.AllowEdit = False
        Me.GridColumn8.OptionsColumn.AllowMove = False
        Me.GridColumn8.OptionsColumn.AllowSize = False
        Me.GridColumn8.OptionsColumn.ReadOnly = True
        Me.GridColumn8.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn8.OptionsFilter.AllowFilter = False
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 4
        Me.GridColumn8.Width = 76
        '
        'GridColumn9
        '
        Me.GridColumn9.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn9.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn9.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn9.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn9.Caption = "Završeno"
        Me.GridColumn9.FieldName = "zavrseno"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.OptionsColumn.AllowEdit = False
        Me.GridColumn9.OptionsColumn.AllowMove = False
        Me.GridColumn9.OptionsColumn.AllowSize = False
        Me.GridColumn9.OptionsColumn.ReadOnly = True
        Me.GridColumn9.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn9.OptionsFilter.AllowFilter = False
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 5
        Me.GridColumn9.Width = 84
        '
        'GridColumn21
        '
        Me.GridColumn21.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn21.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn21.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn21.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn21.Caption = "%"
        Me.GridColumn21.FieldName = "zavrseno_posto"
        Me.GridColumn21.Name = "GridColumn21"
        Me.GridColumn21.OptionsColumn.AllowEdit = False
        Me.GridColumn21.OptionsColumn.AllowMove = False
        Me.GridColumn21.OptionsColumn.AllowSize = False
        Me.GridColumn21.OptionsColumn.ReadOnly = True
        Me.GridColumn21.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn21.OptionsFilter.AllowFilter = False
        Me.GridColumn21.OptionsFilter.ImmediateUpdateAutoFilter = False
        Me.GridColumn21.Visible = True
        Me.GridColumn21.VisibleIndex = 6
        Me.GridColumn21.Width = 45
        '
        'ElreVexPanelControl8
        '
        Me.ElreVexPanelControl8.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ElreVexPanelControl8.Controls.Add(Me.ElreVexGroupControl1)
        Me.ElreVexPanelControl8.Controls.Add(Me.ElreVexPanelControl11)
        Me.ElreVexPanelControl8.Controls.Add(Me.ElreVexGroupControl2)
        Me.ElreVexPanelControl8.Dock = System.Windows.Forms.DockStyle.Top
        Me.ElreVexPanelControl8.Location = New System.Drawing.Point(0, 0)
        Me.ElreVexPanelControl8.Name = "ElreVexPanelControl8"
        Me.ElreVexPanelControl8.Padding = New System.Windows.Forms.Padding(3)
        Me.ElreVexPanelControl8.Size = New System.Drawing.Size(1038, 140)
        Me.ElreVexPanelControl8.TabIndex = 1
        '
        'ElreVexGroupControl1
        '
        Me.ElreVexGroupControl1.Controls.Add(Me.ElreVexSpaceLabel6)
        Me.ElreVexGroupControl1.Controls.Add(Me.DocStatisticsFinish)
        Me.ElreVexGroupControl1.Controls.Add(Me.DocStatisticsCall)
        Me.ElreVexGroupControl1.Controls.Add(Me.DocStatisticsPotvrda)
        Me.ElreVexGroupControl1.Controls.Add(Me.DocStatisticsObrada)
        Me.ElreVexGroupControl1.Controls.Add(Me.DocStatisticsUkupno)
        Me.ElreVexGroupControl1.Controls.Add(Me.ElreVexSpaceLabel5)
        Me.ElreVexGroupControl1.Controls.Add(Me.ElreVexSpaceLabel3)
        Me.ElreVexGroupControl1.Controls.Add(Me.ElreVexSpaceLabel2)
        Me.ElreVexGroupControl1.Controls.Add(Me.ElreVexSpaceLabel4)
        Me.ElreVexGroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ElreVexGroupControl1.Location = New System.Drawing.Point(3, 3)
        Me.ElreVexGroupControl1.Name = "ElreVexGroupControl1"
        Me.ElreVexGroupControl1.Size = New System.Drawing.Size(727, 134)
        Me.ElreVexGroupControl1.TabIndex = 0
        Me.ElreVexGroupControl1.Text = "Statistika dokumenata"
        '
        'ElreVexSpaceLabel6
        '
        Me.ElreVexSpaceLabel6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel6.FillEmptySpace = True
        Me.ElreVexSpaceLabel6.Location = New System.Drawing.Point(5, 103)
        Me.ElreVexSpaceLabel6.Name = "ElreVexSpaceLabel6"
        Me.ElreVexSpaceLabel6.Size = New System.Drawing.Size(127, 13)
        Me.ElreVexSpaceLabel6.TabIndex = 3
        Me.ElreVexSpaceLabel6.Text = "Završeni"
        '
        'DocStatisticsFinish
        '
        Me.DocStatisticsFinish.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DocStatisticsFinish.Location = New System.Drawing.Point(138, 103)
        Me.DocStatisticsFinish.Name = "DocStatisticsFinish"
        Me.DocStatisticsFinish.Size = New System.Drawing.Size(45, 13)
        Me.DocStatisticsFinish.TabIndex = 5
        Me.DocStatisticsFinish.Text = "---------"
        '
        'DocStatisticsCall
        '
        Me.DocStatisticsCall.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DocStatisticsCall.Location = New System.Drawing.Point(138, 84)
        Me.DocStatisticsCall.Name = "DocStatisticsCall"
        Me.DocStatisticsCall.Size = New System.Drawing.Size(45, 13)
        Me.DocStatisticsCall.TabIndex = 5
        Me.DocStatisticsCall.Text = "---------"
        '
        'DocStatisticsPotvrda
        '
        Me.DocStatisticsPotvrda.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DocStatisticsPotvrda.Location = New System.Drawing.Point(138, 65)
        Me.DocStatisticsPotvrda.Name = "DocStatisticsPotvrda"
        Me.DocStatisticsPotvrda.Size = New System.Drawing.Size(45, 13)
        Me.DocStatisticsPotvrda.TabIndex = 5
        Me.DocStatisticsPotvrda.Text = "---------"
        '
        'DocStatisticsObrada
        '
        Me.DocStatisticsObrada.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DocStatisticsObrada.Location = New System.Drawing.Point(138, 46)
        Me.DocStatisticsObrada.Name = "DocStatisticsObrada"
        Me.DocStatisticsObrada.Size = New System.Drawing.Size(45, 13)
        Me.DocStatisticsObrada.TabIndex = 5
        Me.DocStatisticsObrada.Text = "---------"
        '
        'DocStatisticsUkupno
        '
        Me.DocStatisticsUkupno.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DocStatisticsUkupno.Location = New System.Drawing.Point(138, 27)
        Me.DocStatisticsUkupno.Name = "DocStatisticsUkupno"
        Me.DocStatisticsUkupno.Size = New System.Drawing.Size(45, 13)
        Me.DocStatisticsUkupno.TabIndex = 5
        Me.DocStatisticsUkupno.Text = "---------"
        '
        'ElreVexSpaceLabel5
        '
        Me.ElreVexSpaceLabel5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel5.FillEmptySpace = True
        Me.ElreVexSpaceLabel5.Location = New System.Drawing.Point(5, 84)
        Me.ElreVexSpaceLabel5.Name = "ElreVexSpaceLabel5"
        Me.ElreVexSpaceLabel5.Size = New System.Drawing.Size(127, 13)
        Me.ElreVexSpaceLabel5.TabIndex = 3
        Me.ElreVexSpaceLabel5.Text = "Calling centar"
        '
        'ElreVexSpaceLabel3
        '
        Me.ElreVexSpaceLabel3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel3.FillEmptySpace = True
        Me.ElreVexSpaceLabel3.Location = New System.Drawing.Point(5, 65)
        Me.ElreVexSpaceLabel3.Name = "ElreVexSpaceLabel3"
        Me.ElreVexSpaceLabel3.Size = New System.Drawing.Size(127, 13)
        Me.ElreVexSpaceLabel3.TabIndex = 3
        Me.ElreVexSpaceLabel3.Text = "Potvrda"
        '
        'ElreVexSpaceLabel2
        '
        Me.ElreVexSpaceLabel2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel2.FillEmptySpace = True
        Me.ElreVexSpaceLabel2.Location = New System.Drawing.Point(5, 46)
        Me.ElreVexSpaceLabel2.Name = "ElreVexSpaceLabel2"
        Me.ElreVexSpaceLabel2.Size = New System.Drawing.Size(127, 13)
        Me.ElreVexSpaceLabel2.TabIndex = 3
        Me.ElreVexSpaceLabel2.Text = "Obrada"
        '
        'ElreVexSpaceLabel4
        '
        Me.ElreVexSpaceLabel4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel4.FillEmptySpace = True
        Me.ElreVexSpaceLabel4.Location = New System.Drawing.Point(5, 27)
        Me.ElreVexSpaceLabel4.Name = "ElreVexSpaceLabel4"
        Me.ElreVexSpaceLabel4.Size = New System.Drawing.Size(127, 13)
        Me.ElreVexSpaceLabel4.TabIndex = 3
        Me.ElreVexSpaceLabel4.Text = "Ukupno dokumenata"
        '
        'ElreVexPanelControl11
        '
        Me.ElreVexPanelControl11.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ElreVexPanelControl11.Dock = System.Windows.Forms.DockStyle.Right
        Me.ElreVexPanelControl11.Location = New System.Drawing.Point(730, 3)
        Me.ElreVexPanelControl11.Name = "ElreVexPanelControl11"
        Me.ElreVexPanelControl11.Padding = New System.Windows.Forms.Padding(3)
        Me.ElreVexPanelControl11.Size = New System.Drawing.Size(5, 134)
        Me.ElreVexPanelControl11.TabIndex = 1
        '
        'ElreVexGroupControl2
        '
        Me.ElreVexGroupControl2.Controls.Add(Me.ElreVexSpaceLabel9)
        Me.ElreVexGroupControl2.Controls.Add(Me.ElreVexSpaceLabel8)
        Me.ElreVexGroupControl2.Controls.Add(Me.ElreVexSpaceLabel7)
        Me.ElreVexGroupControl2.Controls.Add(Me.ElreVexSpaceLabel1)
        Me.ElreVexGroupControl2.Controls.Add(Me.ElreVexLabelControl1)
        Me.ElreVexGroupControl2.Controls.Add(Me.RefreshLastTime)
        Me.ElreVexGroupControl2.Controls.Add(Me.RefreshPending)
        Me.ElreVexGroupControl2.Controls.Add(Me.RefreshElapsed)
        Me.ElreVexGroupControl2.Controls.Add(Me.RefreshSeconds)
        Me.ElreVexGroupControl2.Dock = System.Windows.Forms.DockStyle.Right
        Me.ElreVexGroupControl2.Location = New System.Drawing.Point(735, 3)
        Me.ElreVexGroupControl2.Name = "ElreVexGroupControl2"
        Me.ElreVexGroupControl2.Size = New System.Drawing.Size(300, 134)
        Me.ElreVexGroupControl2.TabIndex = 0
        Me.ElreVexGroupControl2.Text = "Osvježavanje"
        '
        'ElreVexSpaceLabel9
        '
        Me.ElreVexSpaceLabel9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel9.FillEmptySpace = True
        Me.ElreVexSpaceLabel9.Location = New System.Drawing.Point(5, 84)
        Me.ElreVexSpaceLabel9.Name = "ElreVexSpaceLabel9"
        Me.ElreVexSpaceLabel9.Size = New System.Drawing.Size(147, 13)
        Me.ElreVexSpaceLabel9.TabIndex = 3
        Me.ElreVexSpaceLabel9.Text = "Zadnje osvježavanje"
        '
        'ElreVexSpaceLabel8
        '
        Me.ElreVexSpaceLabel8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel8.FillEmptySpace = True
        Me.ElreVexSpaceLabel8.Location = New System.Drawing.Point(5, 65)
        Me.ElreVexSpaceLabel8.Name = "ElreVexSpaceLabel8"
        Me.ElreVexSpaceLabel8.Size = New System.Drawing.Size(147, 13)
        Me.ElreVexSpaceLabel8.TabIndex = 3
        Me.ElreVexSpaceLabel8.Text = "Sekundi do osvježavanja"
        '
        'ElreVexSpaceLabel7
        '
        Me.ElreVexSpaceLabel7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel7.FillEmptySpace = True
        Me.ElreVexSpaceLabel7.Location = New System.Drawing.Point(5, 46)
        Me.ElreVexSpaceLabel7.Name = "ElreVexSpaceLabel7"
        Me.ElreVexSpaceLabel7.Size = New System.Drawing.Size(147, 13)
        Me.ElreVexSpaceLabel7.TabIndex = 3
        Me.ElreVexSpaceLabel7.Text = "Proteklo sekundi"
        '
        'ElreVexSpaceLabel1
        '
        Me.ElreVexSpaceLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel1.FillEmptySpace = True
        Me.ElreVexSpaceLabel1.Location = New System.Drawing.Point(5, 27)
        Me.ElreVexSpaceLabel1.Name = "ElreVexSpaceLabel1"
        Me.ElreVexSpaceLabel1.Size = New System.Drawing.Size(147, 13)
        Me.ElreVexSpaceLabel1.TabIndex = 3
        Me.ElreVexSpaceLabel1.Text = "Osvježavanje podataka"
        '
        'ElreVexLabelControl1
        '
        Me.ElreVexLabelControl1.Location = New System.Drawing.Point(216, 27)
        Me.ElreVexLabelControl1.Name = "ElreVexLabelControl1"
        Me.ElreVexLabelControl1.Size = New System.Drawing.Size(20, 13)
        Me.ElreVexLabelControl1.TabIndex = 5
        Me.ElreVexLabelControl1.Text = "sek."
        '
        'RefreshLastTime
        '
        Me.RefreshLastTime.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RefreshLastTime.Location = New System.Drawing.Point(158, 84)
        Me.RefreshLastTime.Name = "RefreshLastTime"
        Me.RefreshLastTime.Size = New System.Drawing.Size(45, 13)
        Me.RefreshLastTime.TabIndex = 5
        Me.RefreshLastTime.Text = "---------"
        '
        'RefreshPending
        '
        Me.RefreshPending.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RefreshPending.Location = New System.Drawing.Point(158, 65)
        Me.RefreshPending.Name = "RefreshPending"
        Me.RefreshPending.Size = New System.Drawing.Size(45, 13)
        Me.RefreshPending.TabIndex = 5
        Me.RefreshPending.Text = "---------"
        '
        'RefreshElapsed
        '
        Me.RefreshElapsed.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RefreshElapsed.Location = New System.Drawing.Point(158, 46)
        Me.RefreshElapsed.Name = "RefreshElapsed"
        Me.RefreshElapsed.Size = New System.Drawing.Size(45, 13)
        Me.RefreshElapsed.TabIndex = 5
        Me.RefreshElapsed.Text = "---------"
        '
        'RefreshSeconds
        '
        Me.RefreshSeconds.EditValue = New Decimal(New Integer() {30, 0, 0, 0})
        Me.RefreshSeconds.Location = New System.Drawing.Point(158, 24)
        Me.RefreshSeconds.Name = "RefreshSeconds"
        Me.RefreshSeconds.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RefreshSeconds.Properties.DisplayFormat.FormatString = "d0"
        Me.RefreshSeconds.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RefreshSeconds.Properties.EditFormat.FormatString = "d0"
        Me.RefreshSeconds.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RefreshSeconds.Properties.Mask.EditMask = "d0"
        Me.RefreshSeconds.Properties.Precision = 0
        Me.RefreshSeconds.Size = New System.Drawing.Size(52, 20)
        Me.RefreshSeconds.TabIndex = 4
        '
        'PageProject
        '
        Me.PageProject.Controls.Add(Me.ElreVexScrollableControl1)
        Me.PageProject.Controls.Add(Me.ElreVexPanelControl2)
        Me.PageProject.Name = "PageProject"
        Me.PageProject.Size = New System.Drawing.Size(1038, 678)
        Me.PageProject.Text = "Projekt"
        '
        'ElreVexScrollableControl1
        '
        Me.ElreVexScrollableControl1.Controls.Add(Me.ElreVexPanelControl6)
        Me.ElreVexScrollableControl1.Controls.Add(Me.ElreVexPanelControl5)
        Me.ElreVexScrollableControl1.Controls.Add(Me.ElreVexPanelControl4)
        Me.ElreVexScrollableControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ElreVexScrollableControl1.Location = New System.Drawing.Point(0, 173)
        Me.ElreVexScrollableControl1.Name = "ElreVexScrollableControl1"
        Me.ElreVexScrollableControl1.Size = New System.Drawing.Size(1038, 505)
        Me.ElreVexScrollableControl1.TabIndex = 3
        '
        'ElreVexPanelControl6
        '
        Me.ElreVexPanelControl6.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ElreVexPanelControl6.Controls.Add(Me.ElreVexGroupControl9)
        Me.ElreVexPanelControl6.Dock = System.Windows.Forms.DockStyle.Top
        Me.ElreVexPanelControl6.Location = New System.Drawing.Point(0, 478)
        Me.ElreVexPanelControl6.Name = "ElreVexPanelControl6"
        Me.ElreVexPanelControl6.Padding = New System.Windows.Forms.Padding(3)
        Me.ElreVexPanelControl6.Size = New System.Drawing.Size(1021, 242)
        Me.ElreVexPanelControl6.TabIndex = 4
        '
        'ElreVexGroupControl9
        '
        Me.ElreVexGroupControl9.Controls.Add(Me.ProjectUserActionTC)
        Me.ElreVexGroupControl9.Controls.Add(Me.ProjectUserActionGraph)
        Me.ElreVexGroupControl9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ElreVexGroupControl9.Location = New System.Drawing.Point(3, 3)
        Me.ElreVexGroupControl9.Name = "ElreVexGroupControl9"
        Me.ElreVexGroupControl9.Size = New System.Drawing.Size(1015, 236)
        Me.ElreVexGroupControl9.TabIndex = 2
        Me.ElreVexGroupControl9.Text = "Radnje po djelatniku"
        '
        'ProjectUserActionTC
        '
        Me.ProjectUserActionTC.Location = New System.Drawing.Point(5, 24)
        Me.ProjectUserActionTC.Name = "ProjectUserActionTC"
        Me.ProjectUserActionTC.SelectedTabPage = Me.ProjectUserActionSinteticPage
        Me.ProjectUserActionTC.Size = New System.Drawing.Size(423, 205)
        Me.ProjectUserActionTC.TabIndex = 15
        Me.ProjectUserActionTC.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.ProjectUserActionSinteticPage, Me.ProjectUserActionAnaliticsPage, Me.ProjectUserActionRecapPage})
        '
        'ProjectUserActionSinteticPage
        '
        Me.ProjectUserActionSinteticPage.Controls.Add(Me.ProjectUserActionSinteticGrid)
        Me.ProjectUserActionSinteticPage.Name = "ProjectUserActionSinteticPage"
        Me.ProjectUserActionSinteticPage.Size = New System.Drawing.Size(417, 177)
        Me.ProjectUserActionSinteticPage.Text = "Sintetika"
        '
        'ProjectUserActionSinteticGrid
        '
        Me.ProjectUserActionSinteticGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ProjectUserActionSinteticGrid.Location = New System.Drawing.Point(0, 0)
        Me.ProjectUserActionSinteticGrid.MainView = Me.ProjectUserActionSinteticView
        Me.ProjectUserActionSinteticGrid.Name = "ProjectUserActionSinteticGrid"
        Me.ProjectUserActionSinteticGrid.Size = New System.Drawing.Size(417, 177)
        Me.ProjectUserActionSinteticGrid.TabIndex = 13
        Me.ProjectUserActionSinteticGrid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.ProjectUserActionSinteticView})
        '
        'ProjectUserActionSinteticView
        '
        Me.ProjectUserActionSinteticView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn14, Me.GridColumn17, Me.GridColumn16})
        Me.ProjectUserActionSinteticView.DetailTabHeaderLocation = DevExpress.XtraTab.TabHeaderLocation.Left
        Me.ProjectUserActionSinteticView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
        Me.ProjectUserActionSinteticView.GridControl = Me.ProjectUserActionSinteticGrid
        Me.ProjectUserActionSinteticView.Name = "ProjectUserActionSinteticView"
        Me.ProjectUserActionSinteticView.OptionsBehavior.Editable = False
        Me.ProjectUserActionSinteticView.OptionsBehavior.ReadOnly = True
        Me.ProjectUserActionSinteticView.OptionsCustomization.AllowFilter = False
        Me.ProjectUserActionSinteticView.OptionsFilter.AllowColumnMRUFilterList = False
        Me.ProjectUserActionSinteticView.OptionsFilter.AllowFilterEditor = False
        Me.ProjectUserActionSinteticView.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.ProjectUserActionSinteticView.OptionsFilter.AllowMRUFilterList = False
        Me.ProjectUserActionSinteticView.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.ProjectUserActionSinteticView.OptionsSelection.MultiSelect = True
        Me.ProjectUserActionSinteticView.OptionsView.EnableAppearanceEvenRow = True
        Me.ProjectUserActionSinteticView.OptionsView.EnableAppearanceOddRow = True
        Me.ProjectUserActionSinteticView.OptionsView.ShowFooter = True
        Me.ProjectUserActionSinteticView.OptionsView.ShowGroupPanel = False
        Me.ProjectUserActionSinteticView.OptionsView.ShowIndicator = False
        '
        'GridColumn14
        '
        Me.GridColumn14.Caption = "id"
        Me.GridColumn14.FieldName = "id"
        Me.GridColumn14.Name = "GridColumn14"
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "Djelatnik"
        Me.GridColumn17.FieldName = "name"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 0
        Me.GridColumn17.Width = 330
        '
        'GridColumn16
        '
        Me.GridColumn16.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn16.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn16.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn16.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn16.Caption = "Količina"
        Me.GridColumn16.FieldName = "count"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.OptionsColumn.AllowMove = False
        Me.GridColumn16.OptionsColumn.AllowSize = False
        Me.GridColumn16.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn16.OptionsFilter.AllowFilter = False
        Me.GridColumn16.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "count", "{0:n0}")})
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 1
        Me.GridColumn16.Width = 85
        '
        'ProjectUserActionAnaliticsPage
        '
        Me.ProjectUserActionAnaliticsPage.Controls.Add(Me.ProjectUserActionAnaliticsGrid)
        Me.ProjectUserActionAnaliticsPage.Name = "ProjectUserActionAnaliticsPage"
        Me.ProjectUserActionAnaliticsPage.Size = New System.Drawing.Size(417, 177)
        Me.ProjectUserActionAnaliticsPage.Text = "Analitika"
        '
        'ProjectUserActionAnaliticsGrid
        '
        Me.ProjectUserActionAnaliticsGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ProjectUserActionAnaliticsGrid.Location = New System.Drawing.Point(0, 0)
        Me.ProjectUserActionAnaliticsGrid.MainView = Me.ProjectUserActionAnaliticsView
        Me.ProjectUserActionAnaliticsGrid.Name = "ProjectUserActionAnaliticsGrid"
        Me.ProjectUserActionAnaliticsGrid.Size = New System.Drawing.Size(417, 177)
        Me.ProjectUserActionAnaliticsGrid.TabIndex = 14
        Me.ProjectUserActionAnaliticsGrid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.ProjectUserActionAnaliticsView})
        '
        'ProjectUserActionAnaliticsView
        '
        Me.ProjectUserActionAnaliticsView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn22, Me.GridColumn23, Me.GridColumn24, Me.GridColumn26})
        Me.ProjectUserActionAnaliticsView.DetailTabHeaderLocation = DevExpress.XtraTab.TabHeaderLocation.Left
        Me.ProjectUserActionAnaliticsView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
        Me.ProjectUserActionAnaliticsView.GridControl = Me.ProjectUserActionAnaliticsGrid
        Me.ProjectUserActionAnaliticsView.Name = "ProjectUserActionAnaliticsView"
        Me.ProjectUserActionAnaliticsView.OptionsBehavior.Editable = False
        Me.ProjectUserActionAnaliticsView.OptionsBehavior.ReadOnly = True
        Me.ProjectUserActionAnaliticsView.OptionsCustomization.AllowFilter = False
        Me.ProjectUserActionAnaliticsView.OptionsFilter.AllowColumnMRUFilterList = False
        Me.ProjectUserActionAnaliticsView.OptionsFilter.AllowFilterEditor = False
        Me.ProjectUserActionAnaliticsView.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.ProjectUserActionAnaliticsView.OptionsFilter.AllowMRUFilterList = False
        Me.ProjectUserActionAnaliticsView.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.ProjectUserActionAnaliticsView.OptionsSelection.MultiSelect = True
        Me.ProjectUserActionAnaliticsView.OptionsView.EnableAppearanceEvenRow = True
        Me.ProjectUserActionAnaliticsView.OptionsView.EnableAppearanceOddRow = True
        Me.ProjectUserActionAnaliticsView.OptionsView.ShowFooter = True
        Me.ProjectUserActionAnaliticsView.OptionsView.ShowGroupPanel = False
        Me.ProjectUserActionAnaliticsView.OptionsView.ShowIndicator = False
        '
        'GridColumn22
        '
        Me.GridColumn22.Caption = "id"
        Me.GridColumn22.FieldName = "id"
        Me.GridColumn22.Name = "GridColumn22"
        '
        'GridColumn23
        '
        Me.GridColumn23.Caption = "Djelatnik"
        Me.GridColumn23.FieldName = "name"
        Me.GridColumn23.Name = "GridColumn23"
        Me.GridColumn23.Visible = True
        Me.GridColumn23.VisibleIndex = 0
        Me.GridColumn23.Width = 149
        '
        'GridColumn24
        '
        Me.GridColumn24.Caption = "Radnja"
        Me.GridColumn24.FieldName = "action_name"
        Me.GridColumn24.Name = "GridColumn24"
        Me.GridColumn24.Visible = True
        Me.GridColumn24.VisibleIndex = 1
        Me.GridColumn24.Width = 178
        '
        'GridColumn26
        '
        Me.GridColumn26.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn26.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn26.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn26.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn26.Caption = "Količina"
        Me.GridColumn26.FieldName = "count"
        Me.GridColumn26.Name = "GridColumn26"
        Me.GridColumn26.OptionsColumn.AllowMove = False
        Me.GridColumn26.OptionsColumn.AllowSize = False
        Me.GridColumn26.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn26.OptionsFilter.AllowFilter = False
        Me.GridColumn26.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "count", "{0:n0}")})
        Me.GridColumn26.Visible = True
        Me.GridColumn26.VisibleIndex = 2
        Me.GridColumn26.Width = 88
        '
        'ProjectUserActionRecapPage
        '
        Me.ProjectUserActionRecapPage.Controls.Add(Me.ProjectUserActionRecapGrid)
        Me.ProjectUserActionRecapPage.Name = "ProjectUserActionRecapPage"
        Me.ProjectUserActionRecapPage.Size = New System.Drawing.Size(417, 177)
        Me.ProjectUserActionRecapPage.Text = "Rekapitulacija"
        '
        'ProjectUserActionRecapGrid
        '
        Me.ProjectUserActionRecapGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ProjectUserActionRecapGrid.Location = New System.Drawing.Point(0, 0)
        Me.ProjectUserActionRecapGrid.MainView = Me.ProjectUserActionRecapView
        Me.ProjectUserActionRecapGrid.Name = "ProjectUserActionRecapGrid"
        Me.ProjectUserActionRecapGrid.Size = New System.Drawing.Size(417, 177)
        Me.ProjectUserActionRecapGrid.TabIndex = 14
        Me.ProjectUserActionRecapGrid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.ProjectUserActionRecapView})
        '
        'ProjectUserActionRecapView
        '
        Me.ProjectUserActionRecapView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn27, Me.GridColumn29, Me.GridColumn30})
        Me.ProjectUserActionRecapView.DetailTabHeaderLocation = DevExpress.XtraTab.TabHeaderLocation.Left
        Me.ProjectUserActionRecapView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
        Me.ProjectUserActionRecapView.GridControl = Me.ProjectUserActionRecapGrid
        Me.ProjectUserActionRecapView.Name = "ProjectUserActionRecapView"
        Me.ProjectUserActionRecapView.OptionsBehavior.Editable = False
        Me.ProjectUserActionRecapView.OptionsBehavior.ReadOnly = True
        Me.ProjectUserActionRecapView.OptionsCustomization.AllowFilter = False
        Me.ProjectUserActionRecapView.OptionsFilter.AllowColumnMRUFilterList = False
        Me.ProjectUserActionRecapView.OptionsFilter.AllowFilterEditor = False
        Me.ProjectUserActionRecapView.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.ProjectUserActionRecapView.OptionsFilter.AllowMRUFilterList = False
        Me.ProjectUserActionRecapView.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.ProjectUserActionRecapView.OptionsSelection.MultiSelect = True
        Me.ProjectUserActionRecapView.OptionsView.EnableAppearanceEvenRow = True
        Me.ProjectUserActionRecapView.OptionsView.EnableAppearanceOddRow = True
        Me.ProjectUserActionRecapView.OptionsView.ShowFooter = True
        Me.ProjectUserActionRecapView.OptionsView.ShowGroupPanel = False
        Me.ProjectUserActionRecapView.OptionsView.ShowIndicator = False
        '
        'GridColumn27
        '
        Me.GridColumn27.Caption = "id"
        Me.GridColumn27.FieldName = "id"
        Me.GridColumn27.Name = "GridColumn27"
        '
        'GridColumn29
        '
        Me.GridColumn29.Caption = "Radnja"
        Me.GridColumn29.FieldName = "name"
        Me.GridColumn29.Name = "GridColumn29"
        Me.GridColumn29.Visible = True
        Me.GridColumn29.VisibleIndex = 0
        Me.GridColumn29.Width = 329
        '
        'GridColumn30
        '
        Me.GridColumn30.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn30.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn30.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn30.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn30.Caption = "Količina"
        Me.GridColumn30.FieldName = "count"
        Me.GridColumn30.Name = "GridColumn30"
        Me.GridColumn30.OptionsColumn.AllowMove = False
        Me.GridColumn30.OptionsColumn.AllowSize = False
        Me.GridColumn30.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn30.OptionsFilter.AllowFilter = False
        Me.GridColumn30.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "count", "{0:n0}")})
        Me.GridColumn30.Visible = True
        Me.GridColumn30.VisibleIndex = 1
        Me.GridColumn30.Width = 86
        '
        'ProjectUserActionGraph
        '
        Me.ProjectUserActionGraph.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        XyDiagram2.AxisX.Label.TextPattern = "{A:G}"
        XyDiagram2.AxisX.VisibleInPanesSerializable = "-1"
        XyDiagram2.AxisY.Label.TextPattern = "{V:G}"
        XyDiagram2.AxisY.VisibleInPanesSerializable = "-1"
        Me.ProjectUserActionGraph.Diagram = XyDiagram2
        Me.ProjectUserActionGraph.Location = New System.Drawing.Point(434, 21)
        Me.ProjectUserActionGraph.Name = "ProjectUserActionGraph"
        Me.ProjectUserActionGraph.SeriesDataMember = "name"
        Me.ProjectUserActionGraph.SeriesSerializable = New DevExpress.XtraCharts.Series(-1) {}
        Me.ProjectUserActionGraph.SeriesTemplate.ArgumentDataMember = "name"
        SideBySideBarSeriesLabel2.LineVisibility = DevExpress.Utils.DefaultBoolean.[True]
        SideBySideBarSeriesLabel2.TextPattern = "{V:G}"
        Me.ProjectUserActionGraph.SeriesTemplate.Label = SideBySideBarSeriesLabel2
        Me.ProjectUserActionGraph.SeriesTemplate.ValueDataMembersSerializable = "count"
        Me.ProjectUserActionGraph.Size = New System.Drawing.Size(559, 208)
        Me.ProjectUserActionGraph.TabIndex = 14
        '
        'ElreVexPanelControl5
        '
        Me.ElreVexPanelControl5.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ElreVexPanelControl5.Controls.Add(Me.ElreVexGroupControl8)
        Me.ElreVexPanelControl5.Dock = System.Windows.Forms.DockStyle.Top
        Me.ElreVexPanelControl5.Location = New System.Drawing.Point(0, 240)
        Me.ElreVexPanelControl5.Name = "ElreVexPanelControl5"
        Me.ElreVexPanelControl5.Padding = New System.Windows.Forms.Padding(3)
        Me.ElreVexPanelControl5.Size = New System.Drawing.Size(1021, 238)
        Me.ElreVexPanelControl5.TabIndex = 4
        '
        'ElreVexGroupControl8
        '
        Me.ElreVexGroupControl8.Controls.Add(Me.ProjectStatusGraph)
        Me.ElreVexGroupControl8.Controls.Add(Me.ProjectStatusGrid)
        Me.ElreVexGroupControl8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ElreVexGroupControl8.Location = New System.Drawing.Point(3, 3)
        Me.ElreVexGroupControl8.Name = "ElreVexGroupControl8"
        Me.ElreVexGroupControl8.Size = New System.Drawing.Size(1015, 232)
        Me.ElreVexGroupControl8.TabIndex = 2
        Me.ElreVexGroupControl8.Text = "Zadnji statusi dokumenata"
        '
        'ProjectStatusGraph
        '
        Me.ProjectStatusGraph.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        XyDiagram3.AxisX.Label.TextPattern = "{A:G}"
        XyDiagram3.AxisX.VisibleInPanesSerializable = "-1"
        XyDiagram3.AxisY.Label.TextPattern = "{V:G}"
        XyDiagram3.AxisY.VisibleInPanesSerializable = "-1"
        Me.ProjectStatusGraph.Diagram = XyDiagram3
        Me.ProjectStatusGraph.Location = New System.Drawing.Point(434, 21)
        Me.ProjectStatusGraph.Name = "ProjectStatusGraph"
        Me.ProjectStatusGraph.SeriesDataMember = "name"
        Me.ProjectStatusGraph.SeriesSerializable = New DevExpress.XtraCharts.Series(-1) {}
        Me.ProjectStatusGraph.SeriesTemplate.ArgumentDataMember = "name"
        SideBySideBarSeriesLabel3.LineVisibility = DevExpress.Utils.DefaultBoolean.[True]
        SideBySideBarSeriesLabel3.TextPattern = "{V:G}"
        Me.ProjectStatusGraph.SeriesTemplate.Label = SideBySideBarSeriesLabel3
        Me.ProjectStatusGraph.SeriesTemplate.ValueDataMembersSerializable = "count"
        Me.ProjectStatusGraph.Size = New System.Drawing.Size(559, 208)
        Me.ProjectStatusGraph.TabIndex = 14
        '
        'ProjectStatusGrid
        '
        Me.ProjectStatusGrid.Dock = System.Windows.Forms.DockStyle.Left
        Me.ProjectStatusGrid.Location = New System.Drawing.Point(2, 20)
        Me.ProjectStatusGrid.MainView = Me.ProjectStatusView
        Me.ProjectStatusGrid.Name = "ProjectStatusGrid"
        Me.ProjectStatusGrid.Size = New System.Drawing.Size(426, 210)
        Me.ProjectStatusGrid.TabIndex = 13
        Me.ProjectStatusGrid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.ProjectStatusView})
        '
        'ProjectStatusView
        '
        Me.ProjectStatusView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn19, Me.GridColumn20, Me.GridColumn25})
        Me.ProjectStatusView.DetailTabHeaderLocation = DevExpress.XtraTab.TabHeaderLocation.Left
        Me.ProjectStatusView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
        Me.ProjectStatusView.GridControl = Me.ProjectStatusGrid
        Me.ProjectStatusView.Name = "ProjectStatusView"
        Me.ProjectStatusView.OptionsBehavior.Editable = False
        Me.ProjectStatusView.OptionsBehavior.ReadOnly = True
        Me.ProjectStatusView.OptionsCustomization.AllowFilter = False
        Me.ProjectStatusView.OptionsFilter.AllowColumnMRUFilterList = False
        Me.ProjectStatusView.OptionsFilter.AllowFilterEditor = False
        Me.ProjectStatusView.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.ProjectStatusView.OptionsFilter.AllowMRUFilterList = False
        Me.ProjectStatusView.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.ProjectStatusView.OptionsSelection.MultiSelect = True
        Me.ProjectStatusView.OptionsView.EnableAppearanceEvenRow = True
        Me.ProjectStatusView.OptionsView.EnableAppearanceOddRow = True
        Me.ProjectStatusView.OptionsView.ShowGroupPanel = False
        Me.ProjectStatusView.OptionsView.ShowIndicator = False
        '
        'GridColumn19
        '
        Me.GridColumn19.Caption = "id"
        Me.GridColumn19.FieldName = "id"
        Me.GridColumn19.Name = "GridColumn19"
        '
        'GridColumn20
        '
        Me.GridColumn20.Caption = "Naziv"
        Me.GridColumn20.FieldName = "name"
        Me.GridColumn20.Name = "GridColumn20"
        Me.GridColumn20.OptionsColumn.AllowMove = False
        Me.GridColumn20.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn20.OptionsFilter.AllowFilter = False
        Me.GridColumn20.Visible = True
        Me.GridColumn20.VisibleIndex = 0
        Me.GridColumn20.Width = 318
        '
        'GridColumn25
        '
        Me.GridColumn25.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn25.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn25.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn25.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn25.Caption = "Količina"
        Me.GridColumn25.FieldName = "count"
        Me.GridColumn25.Name = "GridColumn25"
        Me.GridColumn25.OptionsColumn.AllowMove = False
        Me.GridColumn25.OptionsColumn.AllowSize = False
        Me.GridColumn25.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn25.OptionsFilter.AllowFilter = False
        Me.GridColumn25.Visible = True
        Me.GridColumn25.VisibleIndex = 1
        Me.GridColumn25.Width = 106
        '
        'ElreVexPanelControl4
        '
        Me.ElreVexPanelControl4.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ElreVexPanelControl4.Controls.Add(Me.ElreVexGroupControl6)
        Me.ElreVexPanelControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.ElreVexPanelControl4.Location = New System.Drawing.Point(0, 0)
        Me.ElreVexPanelControl4.Name = "ElreVexPanelControl4"
        Me.ElreVexPanelControl4.Padding = New System.Windows.Forms.Padding(3)
        Me.ElreVexPanelControl4.Size = New System.Drawing.Size(1021, 240)
        Me.ElreVexPanelControl4.TabIndex = 4
        '
        'ElreVexGroupControl6
        '
        Me.ElreVexGroupControl6.Controls.Add(Me.ProjectActionGraph)
        Me.ElreVexGroupControl6.Controls.Add(Me.ProjectActionGrid)
        Me.ElreVexGroupControl6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ElreVexGroupControl6.Location = New System.Drawing.Point(3, 3)
        Me.ElreVexGroupControl6.Name = "ElreVexGroupControl6"
        Me.ElreVexGroupControl6.Size = New System.Drawing.Size(1015, 234)
        Me.ElreVexGroupControl6.TabIndex = 2
        Me.ElreVexGroupControl6.Text = "Zadnje radnje dokumenata"
        '
        'ProjectActionGraph
        '
        Me.ProjectActionGraph.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        XyDiagram4.AxisX.Label.TextPattern = "{A:G}"
        XyDiagram4.AxisX.VisibleInPanesSerializable = "-1"
        XyDiagram4.AxisY.Label.TextPattern = "{V:G}"
        XyDiagram4.AxisY.VisibleInPanesSerializable = "-1"
        Me.ProjectActionGraph.Diagram = XyDiagram4
        Me.ProjectActionGraph.Location = New System.Drawing.Point(434, 21)
        Me.ProjectActionGraph.Name = "ProjectActionGraph"
        Me.ProjectActionGraph.SelectionMode = DevExpress.XtraCharts.ElementSelectionMode.Single
        Me.ProjectActionGraph.SeriesDataMember = "name"
        Me.ProjectActionGraph.SeriesSerializable = New DevExpress.XtraCharts.Series(-1) {}
        Me.ProjectActionGraph.SeriesTemplate.ArgumentDataMember = "name"
        SideBySideBarSeriesLabel4.LineVisibility = DevExpress.Utils.DefaultBoolean.[True]
        SideBySideBarSeriesLabel4.TextPattern = "{V:G}"
        Me.ProjectActionGraph.SeriesTemplate.Label = SideBySideBarSeriesLabel4
        Me.ProjectActionGraph.SeriesTemplate.ValueDataMembersSerializable = "count"
        Me.ProjectActionGraph.Size = New System.Drawing.Size(559, 208)
        Me.ProjectActionGraph.TabIndex = 14
        '
        'ProjectActionGrid
        '
        Me.ProjectActionGrid.Dock = System.Windows.Forms.DockStyle.Left
        Me.ProjectActionGrid.Location = New System.Drawing.Point(2, 20)
        Me.ProjectActionGrid.MainView = Me.ProjectActionView
        Me.ProjectActionGrid.Name = "ProjectActionGrid"
        Me.ProjectActionGrid.Size = New System.Drawing.Size(426, 212)
        Me.ProjectActionGrid.TabIndex = 13
        Me.ProjectActionGrid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.ProjectActionView})
        '
        'ProjectActionView
        '
        Me.ProjectActionView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn12, Me.GridColumn13, Me.GridColumn18})
        Me.ProjectActionView.DetailTabHeaderLocation = DevExpress.XtraTab.TabHeaderLocation.Left
        Me.ProjectActionView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
        Me.ProjectActionView.GridControl = Me.ProjectActionGrid
        Me.ProjectActionView.Name = "ProjectActionView"
        Me.ProjectActionView.OptionsBehavior.Editable = False
        Me.ProjectActionView.OptionsBehavior.ReadOnly = True
        Me.ProjectActionView.OptionsCustomization.AllowFilter = False
        Me.ProjectActionView.OptionsFilter.AllowColumnMRUFilterList = False
        Me.ProjectActionView.OptionsFilter.AllowFilterEditor = False
        Me.ProjectActionView.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.ProjectActionView.OptionsFilter.AllowMRUFilterList = False
        Me.ProjectActionView.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.ProjectActionView.OptionsSelection.MultiSelect = True
        Me.ProjectActionView.OptionsView.EnableAppearanceEvenRow = True
        Me.ProjectActionView.OptionsView.EnableAppearanceOddRow = True
        Me.ProjectActionView.OptionsView.ShowGroupPanel = False
        Me.ProjectActionView.OptionsView.ShowIndicator = False
        '
        'GridColumn12
        '
        Me.GridColumn12.Caption = "id"
        Me.GridColumn12.FieldName = "id"
        Me.GridColumn12.Name = "GridColumn12"
        '
        'GridColumn13
        '
        Me.GridColumn13.Caption = "Naziv"
        Me.GridColumn13.FieldName = "name"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.OptionsColumn.AllowMove = False
        Me.GridColumn13.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn13.OptionsFilter.AllowFilter = False
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 0
        Me.GridColumn13.Width = 327
        '
        'GridColumn18
        '
        Me.GridColumn18.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn18.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn18.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn18.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn18.Caption = "Količina"
        Me.GridColumn18.FieldName = "count"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.OptionsColumn.AllowMove = False
        Me.GridColumn18.OptionsColumn.AllowSize = False
        Me.GridColumn18.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn18.OptionsFilter.AllowFilter = False
        Me.GridColumn18.Visible = True
        Me.GridColumn18.VisibleIndex = 1
        Me.GridColumn18.Width = 97
        '
        'ElreVexPanelControl2
        '
        Me.ElreVexPanelControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ElreVexPanelControl2.Controls.Add(Me.ElreVexGroupControl7)
        Me.ElreVexPanelControl2.Controls.Add(Me.ElreVexPanelControl7)
        Me.ElreVexPanelControl2.Controls.Add(Me.ElreVexGroupControl5)
        Me.ElreVexPanelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.ElreVexPanelControl2.Location = New System.Drawing.Point(0, 0)
        Me.ElreVexPanelControl2.Name = "ElreVexPanelControl2"
        Me.ElreVexPanelControl2.Padding = New System.Windows.Forms.Padding(3)
        Me.ElreVexPanelControl2.Size = New System.Drawing.Size(1038, 173)
        Me.ElreVexPanelControl2.TabIndex = 3
        '
        'ElreVexGroupControl7
        '
        Me.ElreVexGroupControl7.Controls.Add(Me.ElreVexHyperLinkEdit1)
        Me.ElreVexGroupControl7.Controls.Add(Me.LinkProjectDateWeek)
        Me.ElreVexGroupControl7.Controls.Add(Me.LinkProjectDateDay)
        Me.ElreVexGroupControl7.Controls.Add(Me.ElreVexLabelControl2)
        Me.ElreVexGroupControl7.Controls.Add(Me.project_date_to)
        Me.ElreVexGroupControl7.Controls.Add(Me.project_date_from)
        Me.ElreVexGroupControl7.Controls.Add(Me.pb_project_refresh)
        Me.ElreVexGroupControl7.Controls.Add(Me.ElreVexSpaceLabel10)
        Me.ElreVexGroupControl7.Controls.Add(Me.ProjectStatisticsFinish)
        Me.ElreVexGroupControl7.Controls.Add(Me.ProjectStatisticsCall)
        Me.ElreVexGroupControl7.Controls.Add(Me.ProjectStatisticsPotvrda)
        Me.ElreVexGroupControl7.Controls.Add(Me.ProjectStatisticsObrada)
        Me.ElreVexGroupControl7.Controls.Add(Me.ProjectStatisticsUkupno)
        Me.ElreVexGroupControl7.Controls.Add(Me.ElreVexSpaceLabel11)
        Me.ElreVexGroupControl7.Controls.Add(Me.ElreVexSpaceLabel12)
        Me.ElreVexGroupControl7.Controls.Add(Me.ElreVexSpaceLabel13)
        Me.ElreVexGroupControl7.Controls.Add(Me.ElreVexSpaceLabel15)
        Me.ElreVexGroupControl7.Controls.Add(Me.ElreVexSpaceLabel14)
        Me.ElreVexGroupControl7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ElreVexGroupControl7.Location = New System.Drawing.Point(360, 3)
        Me.ElreVexGroupControl7.Name = "ElreVexGroupControl7"
        Me.ElreVexGroupControl7.Size = New System.Drawing.Size(675, 167)
        Me.ElreVexGroupControl7.TabIndex = 2
        Me.ElreVexGroupControl7.Text = "Statistika projekta"
        '
        'ElreVexHyperLinkEdit1
        '
        Me.ElreVexHyperLinkEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ElreVexHyperLinkEdit1.EditValue = "Ovaj mjesec"
        Me.ElreVexHyperLinkEdit1.Location = New System.Drawing.Point(532, 98)
        Me.ElreVexHyperLinkEdit1.Name = "ElreVexHyperLinkEdit1"
        Me.ElreVexHyperLinkEdit1.Properties.AllowFocused = False
        Me.ElreVexHyperLinkEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ElreVexHyperLinkEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.ElreVexHyperLinkEdit1.Properties.Appearance.Options.UseTextOptions = True
        Me.ElreVexHyperLinkEdit1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ElreVexHyperLinkEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ElreVexHyperLinkEdit1.Properties.ReadOnly = True
        Me.ElreVexHyperLinkEdit1.Size = New System.Drawing.Size(137, 18)
        Me.ElreVexHyperLinkEdit1.TabIndex = 19
        '
        'LinkProjectDateWeek
        '
        Me.LinkProjectDateWeek.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LinkProjectDateWeek.EditValue = "Ovaj tjedan"
        Me.LinkProjectDateWeek.Location = New System.Drawing.Point(532, 74)
        Me.LinkProjectDateWeek.Name = "LinkProjectDateWeek"
        Me.LinkProjectDateWeek.Properties.AllowFocused = False
        Me.LinkProjectDateWeek.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LinkProjectDateWeek.Properties.Appearance.Options.UseBackColor = True
        Me.LinkProjectDateWeek.Properties.Appearance.Options.UseTextOptions = True
        Me.LinkProjectDateWeek.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LinkProjectDateWeek.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.LinkProjectDateWeek.Properties.ReadOnly = True
        Me.LinkProjectDateWeek.Size = New System.Drawing.Size(137, 18)
        Me.LinkProjectDateWeek.TabIndex = 19
        '
        'LinkProjectDateDay
        '
        Me.LinkProjectDateDay.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LinkProjectDateDay.EditValue = "Danas"
        Me.LinkProjectDateDay.Location = New System.Drawing.Point(532, 50)
        Me.LinkProjectDateDay.Name = "LinkProjectDateDay"
        Me.LinkProjectDateDay.Properties.AllowFocused = False
        Me.LinkProjectDateDay.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LinkProjectDateDay.Properties.Appearance.Options.UseBackColor = True
        Me.LinkProjectDateDay.Properties.Appearance.Options.UseTextOptions = True
        Me.LinkProjectDateDay.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LinkProjectDateDay.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.LinkProjectDateDay.Properties.ReadOnly = True
        Me.LinkProjectDateDay.Size = New System.Drawing.Size(137, 18)
        Me.LinkProjectDateDay.TabIndex = 19
        '
        'ElreVexLabelControl2
        '
        Me.ElreVexLabelControl2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ElreVexLabelControl2.Location = New System.Drawing.Point(557, 27)
        Me.ElreVexLabelControl2.Name = "ElreVexLabelControl2"
        Me.ElreVexLabelControl2.Size = New System.Drawing.Size(4, 13)
        Me.ElreVexLabelControl2.TabIndex = 18
        Me.ElreVexLabelControl2.Text = "-"
        '
        'project_date_to
        '
        Me.project_date_to.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.project_date_to.EditValue = Nothing
        Me.project_date_to.Location = New System.Drawing.Point(569, 24)
        Me.project_date_to.Name = "project_date_to"
        Me.project_date_to.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.project_date_to.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.project_date_to.Properties.DisplayFormat.FormatString = "dd.MM.yyyy"
        Me.project_date_to.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.project_date_to.Properties.EditFormat.FormatString = "dd.MM.yyyy"
        Me.project_date_to.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.project_date_to.Properties.Mask.EditMask = "dd.MM.yyyy"
        Me.project_date_to.Size = New System.Drawing.Size(100, 20)
        Me.project_date_to.TabIndex = 17
        '
        'project_date_from
        '
        Me.project_date_from.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.project_date_from.EditValue = Nothing
        Me.project_date_from.Location = New System.Drawing.Point(451, 24)
        Me.project_date_from.Name = "project_date_from"
        Me.project_date_from.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.project_date_from.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.project_date_from.Properties.DisplayFormat.FormatString = "dd.MM.yyyy"
        Me.project_date_from.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.project_date_from.Properties.EditFormat.FormatString = "dd.MM.yyyy"
        Me.project_date_from.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.project_date_from.Properties.Mask.EditMask = "dd.MM.yyyy"
        Me.project_date_from.Size = New System.Drawing.Size(100, 20)
        Me.project_date_from.TabIndex = 17
        '
        'pb_project_refresh
        '
        Me.pb_project_refresh.AllowFocus = False
        Me.pb_project_refresh.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_project_refresh.Image = My.Resources.Resources.refresh_24
        Me.pb_project_refresh.Location = New System.Drawing.Point(5, 119)
        Me.pb_project_refresh.Name = "pb_project_refresh"
        Me.pb_project_refresh.Size = New System.Drawing.Size(137, 31)
        Me.pb_project_refresh.TabIndex = 16
        Me.pb_project_refresh.Text = "Osvježi podatke"
        '
        'ElreVexSpaceLabel10
        '
        Me.ElreVexSpaceLabel10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel10.FillEmptySpace = True
        Me.ElreVexSpaceLabel10.Location = New System.Drawing.Point(5, 100)
        Me.ElreVexSpaceLabel10.Name = "ElreVexSpaceLabel10"
        Me.ElreVexSpaceLabel10.Size = New System.Drawing.Size(127, 13)
        Me.ElreVexSpaceLabel10.TabIndex = 10
        Me.ElreVexSpaceLabel10.Text = "Završeni"
        '
        'ProjectStatisticsFinish
        '
        Me.ProjectStatisticsFinish.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ProjectStatisticsFinish.Location = New System.Drawing.Point(138, 100)
        Me.ProjectStatisticsFinish.Name = "ProjectStatisticsFinish"
        Me.ProjectStatisticsFinish.Size = New System.Drawing.Size(45, 13)
        Me.ProjectStatisticsFinish.TabIndex = 11
        Me.ProjectStatisticsFinish.Text = "---------"
        '
        'ProjectStatisticsCall
        '
        Me.ProjectStatisticsCall.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ProjectStatisticsCall.Location = New System.Drawing.Point(138, 81)
        Me.ProjectStatisticsCall.Name = "ProjectStatisticsCall"
        Me.ProjectStatisticsCall.Size = New System.Drawing.Size(45, 13)
        Me.ProjectStatisticsCall.TabIndex = 15
        Me.ProjectStatisticsCall.Text = "---------"
        '
        'ProjectStatisticsPotvrda
        '
        Me.ProjectStatisticsPotvrda.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ProjectStatisticsPotvrda.Location = New System.Drawing.Point(138, 62)
        Me.ProjectStatisticsPotvrda.Name = "ProjectStatisticsPotvrda"
        Me.ProjectStatisticsPotvrda.Size = New System.Drawing.Size(45, 13)
        Me.ProjectStatisticsPotvrda.TabIndex = 13
        Me.ProjectStatisticsPotvrda.Text = "---------"
        '
        'ProjectStatisticsObrada
        '
        Me.ProjectStatisticsObrada.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ProjectStatisticsObrada.Location = New System.Drawing.Point(138, 43)
        Me.ProjectStatisticsObrada.Name = "ProjectStatisticsObrada"
        Me.ProjectStatisticsObrada.Size = New System.Drawing.Size(45, 13)
        Me.ProjectStatisticsObrada.TabIndex = 12
        Me.ProjectStatisticsObrada.Text = "---------"
        '
        'ProjectStatisticsUkupno
        '
        Me.ProjectStatisticsUkupno.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ProjectStatisticsUkupno.Location = New System.Drawing.Point(138, 24)
        Me.ProjectStatisticsUkupno.Name = "ProjectStatisticsUkupno"
        Me.ProjectStatisticsUkupno.Size = New System.Drawing.Size(45, 13)
        Me.ProjectStatisticsUkupno.TabIndex = 14
        Me.ProjectStatisticsUkupno.Text = "---------"
        '
        'ElreVexSpaceLabel11
        '
        Me.ElreVexSpaceLabel11.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel11.FillEmptySpace = True
        Me.ElreVexSpaceLabel11.Location = New System.Drawing.Point(5, 81)
        Me.ElreVexSpaceLabel11.Name = "ElreVexSpaceLabel11"
        Me.ElreVexSpaceLabel11.Size = New System.Drawing.Size(127, 13)
        Me.ElreVexSpaceLabel11.TabIndex = 6
        Me.ElreVexSpaceLabel11.Text = "Calling centar"
        '
        'ElreVexSpaceLabel12
        '
        Me.ElreVexSpaceLabel12.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel12.FillEmptySpace = True
        Me.ElreVexSpaceLabel12.Location = New System.Drawing.Point(5, 62)
        Me.ElreVexSpaceLabel12.Name = "ElreVexSpaceLabel12"
        Me.ElreVexSpaceLabel12.Size = New System.Drawing.Size(127, 13)
        Me.ElreVexSpaceLabel12.TabIndex = 9
        Me.ElreVexSpaceLabel12.Text = "Potvrda"
        '
        'ElreVexSpaceLabel13
        '
        Me.ElreVexSpaceLabel13.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel13.FillEmptySpace = True
        Me.ElreVexSpaceLabel13.Location = New System.Drawing.Point(5, 43)
        Me.ElreVexSpaceLabel13.Name = "ElreVexSpaceLabel13"
        Me.ElreVexSpaceLabel13.Size = New System.Drawing.Size(127, 13)
        Me.ElreVexSpaceLabel13.TabIndex = 8
        Me.ElreVexSpaceLabel13.Text = "Obrada"
        '
        'ElreVexSpaceLabel15
        '
        Me.ElreVexSpaceLabel15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ElreVexSpaceLabel15.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel15.FillEmptySpace = True
        Me.ElreVexSpaceLabel15.Location = New System.Drawing.Point(351, 27)
        Me.ElreVexSpaceLabel15.Name = "ElreVexSpaceLabel15"
        Me.ElreVexSpaceLabel15.Size = New System.Drawing.Size(94, 13)
        Me.ElreVexSpaceLabel15.TabIndex = 7
        Me.ElreVexSpaceLabel15.Text = "Razdoblje"
        '
        'ElreVexSpaceLabel14
        '
        Me.ElreVexSpaceLabel14.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel14.FillEmptySpace = True
        Me.ElreVexSpaceLabel14.Location = New System.Drawing.Point(5, 24)
        Me.ElreVexSpaceLabel14.Name = "ElreVexSpaceLabel14"
        Me.ElreVexSpaceLabel14.Size = New System.Drawing.Size(127, 13)
        Me.ElreVexSpaceLabel14.TabIndex = 7
        Me.ElreVexSpaceLabel14.Text = "Ukupno dokumenata"
        '
        'ElreVexPanelControl7
        '
        Me.ElreVexPanelControl7.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ElreVexPanelControl7.Dock = System.Windows.Forms.DockStyle.Left
        Me.ElreVexPanelControl7.Location = New System.Drawing.Point(356, 3)
        Me.ElreVexPanelControl7.Name = "ElreVexPanelControl7"
        Me.ElreVexPanelControl7.Size = New System.Drawing.Size(4, 167)
        Me.ElreVexPanelControl7.TabIndex = 3
        '
        'ElreVexGroupControl5
        '
        Me.ElreVexGroupControl5.Controls.Add(Me.cbProjectActive)
        Me.ElreVexGroupControl5.Controls.Add(Me.ProjectList)
        Me.ElreVexGroupControl5.Dock = System.Windows.Forms.DockStyle.Left
        Me.ElreVexGroupControl5.Location = New System.Drawing.Point(3, 3)
        Me.ElreVexGroupControl5.Name = "ElreVexGroupControl5"
        Me.ElreVexGroupControl5.Size = New System.Drawing.Size(353, 167)
        Me.ElreVexGroupControl5.TabIndex = 1
        Me.ElreVexGroupControl5.Text = "Projekt"
        '
        'cbProjectActive
        '
        Me.cbProjectActive.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cbProjectActive.Location = New System.Drawing.Point(5, 144)
        Me.cbProjectActive.Name = "cbProjectActive"
        Me.cbProjectActive.Properties.Caption = "Samo aktivni"
        Me.cbProjectActive.Size = New System.Drawing.Size(134, 19)
        Me.cbProjectActive.TabIndex = 1
        '
        'ProjectList
        '
        Me.ProjectList.DisplayMember = "name"
        Me.ProjectList.Dock = System.Windows.Forms.DockStyle.Top
        Me.ProjectList.Location = New System.Drawing.Point(2, 20)
        Me.ProjectList.Name = "ProjectList"
        Me.ProjectList.SelectedValueStr = Nothing
        Me.ProjectList.Size = New System.Drawing.Size(349, 118)
        Me.ProjectList.TabIndex = 2
        Me.ProjectList.ValueMember = "id"
        '
        'UserProject
        '
        Me.UserProject.Name = "UserProject"
        Me.UserProject.Size = New System.Drawing.Size(1038, 678)
        Me.UserProject.Text = "Djelatnik"
        '
        'BM
        '
        Me.BM.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar2})
        Me.BM.DockControls.Add(Me.barDockControlTop)
        Me.BM.DockControls.Add(Me.barDockControlBottom)
        Me.BM.DockControls.Add(Me.barDockControlLeft)
        Me.BM.DockControls.Add(Me.barDockControlRight)
        Me.BM.Form = Me
        Me.BM.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.popupmenuProjectNew, Me.popupmenuProjectEdit, Me.popupmenuProjectPrint, Me.popupmenuProjectActivate, Me.popupmenuProjectDeactivate, Me.popupmenuProjectCopy, Me.popupmenuProjectDocs, Me.barBtnClose, Me.PrintPopUpMenuPrint})
        Me.BM.MaxItemId = 17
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
        Me.barDockControlTop.Location = New System.Drawing.Point(5, 5)
        Me.barDockControlTop.Size = New System.Drawing.Size(1044, 47)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(5, 813)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1044, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(5, 52)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 761)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1049, 52)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 761)
        '
        'popupmenuProjectNew
        '
        Me.popupmenuProjectNew.Caption = "Novi projekt"
        Me.popupmenuProjectNew.Glyph = My.Resources.Resources.project_add_16
        Me.popupmenuProjectNew.Id = 4
        Me.popupmenuProjectNew.Name = "popupmenuProjectNew"
        '
        'popupmenuProjectEdit
        '
        Me.popupmenuProjectEdit.Caption = "Ažuriraj projekt"
        Me.popupmenuProjectEdit.Glyph = My.Resources.Resources.project_open_16
        Me.popupmenuProjectEdit.Id = 5
        Me.popupmenuProjectEdit.Name = "popupmenuProjectEdit"
        '
        'popupmenuProjectPrint
        '
        Me.popupmenuProjectPrint.Caption = "Ispis"
        Me.popupmenuProjectPrint.Glyph = My.Resources.Resources.printer_16
        Me.popupmenuProjectPrint.Id = 6
        Me.popupmenuProjectPrint.Name = "popupmenuProjectPrint"
        '
        'popupmenuProjectActivate
        '
        Me.popupmenuProjectActivate.Caption = "Aktiviraj projekt"
        Me.popupmenuProjectActivate.Glyph = My.Resources.Resources.bullet_green_16
        Me.popupmenuProjectActivate.Id = 7
        Me.popupmenuProjectActivate.Name = "popupmenuProjectActivate"
        '
        'popupmenuProjectDeactivate
        '
        Me.popupmenuProjectDeactivate.Caption = "Deaktiviraj projekt"
        Me.popupmenuProjectDeactivate.Glyph = My.Resources.Resources.bullet_red_16
        Me.popupmenuProjectDeactivate.Id = 8
        Me.popupmenuProjectDeactivate.Name = "popupmenuProjectDeactivate"
        '
        'popupmenuProjectCopy
        '
        Me.popupmenuProjectCopy.Caption = "Kopiraj projekt"
        Me.popupmenuProjectCopy.Glyph = My.Resources.Resources.copy_16
        Me.popupmenuProjectCopy.Id = 9
        Me.popupmenuProjectCopy.Name = "popupmenuProjectCopy"
        '
        'popupmenuProjectDocs
        '
        Me.popupmenuProjectDocs.Caption = "Dokumenti"
        Me.popupmenuProjectDocs.Glyph = My.Resources.Resources.file_16
        Me.popupmenuProjectDocs.Id = 12
        Me.popupmenuProjectDocs.Name = "popupmenuProjectDocs"
        '
        'PrintPopUpMenuPrint
        '
        Me.PrintPopUpMenuPrint.Caption = "Ispis"
        Me.PrintPopUpMenuPrint.Glyph = My.Resources.Resources.printer_16
        Me.PrintPopUpMenuPrint.Id = 16
        Me.PrintPopUpMenuPrint.Name = "PrintPopUpMenuPrint"
        '
        'ElreVexPanelControl1
        '
        Me.ElreVexPanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ElreVexPanelControl1.Controls.Add(Me.CaptionLabel)
        Me.ElreVexPanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.ElreVexPanelControl1.Location = New System.Drawing.Point(5, 52)
        Me.ElreVexPanelControl1.Name = "ElreVexPanelControl1"
        Me.ElreVexPanelControl1.Size = New System.Drawing.Size(1044, 46)
        Me.ElreVexPanelControl1.TabIndex = 219
        '
        'CaptionLabel
        '
        Me.CaptionLabel.Appearance.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CaptionLabel.Location = New System.Drawing.Point(7, 6)
        Me.CaptionLabel.Name = "CaptionLabel"
        Me.CaptionLabel.Size = New System.Drawing.Size(227, 33)
        Me.CaptionLabel.TabIndex = 209
        Me.CaptionLabel.Text = "Statistika projekata"
        '
        'PrintPopUpMenu
        '
        Me.PrintPopUpMenu.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.PrintPopUpMenuPrint)})
        Me.PrintPopUpMenu.Manager = Me.BM
        Me.PrintPopUpMenu.Name = "PrintPopUpMenu"
        '
        'frmStatistics
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1054, 818)
        Me.Controls.Add(Me.ElreVexPanelControl1)
        Me.Controls.Add(Me.TC)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.KeyPreview = True
        Me.Name = "frmStatistics"
        Me.Padding = New System.Windows.Forms.Padding(5)
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "Statistika projekata"
        CType(Me.TC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TC.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.ElreVexScrollableControl2.ResumeLayout(False)
        CType(Me.ElreVexPanelControl10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexPanelControl10.ResumeLayout(False)
        CType(Me.ElreVexGroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexGroupControl4.ResumeLayout(False)
        CType(Me.GridStatisticsUser, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewStatisticsUser, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexPanelControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexPanelControl9.ResumeLayout(False)
        CType(XyDiagram1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SideBySideBarSeriesLabel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProjectStatisticsGraph, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexPanelControl12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexGroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexGroupControl3.ResumeLayout(False)
        CType(Me.ProjectStatisticsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProjectStatisticsView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProjectHyperlinkEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexPanelControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexPanelControl8.ResumeLayout(False)
        CType(Me.ElreVexGroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexGroupControl1.ResumeLayout(False)
        Me.ElreVexGroupControl1.PerformLayout()
        CType(Me.ElreVexPanelControl11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexGroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexGroupControl2.ResumeLayout(False)
        Me.ElreVexGroupControl2.PerformLayout()
        CType(Me.RefreshSeconds.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PageProject.ResumeLayout(False)
        Me.ElreVexScrollableControl1.ResumeLayout(False)
        CType(Me.ElreVexPanelControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexPanelControl6.ResumeLayout(False)
        CType(Me.ElreVexGroupControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexGroupControl9.ResumeLayout(False)
        CType(Me.ProjectUserActionTC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ProjectUserActionTC.ResumeLayout(False)
        Me.ProjectUserActionSinteticPage.ResumeLayout(False)
        CType(Me.ProjectUserActionSinteticGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProjectUserActionSinteticView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ProjectUserActionAnaliticsPage.ResumeLayout(False)
        CType(Me.ProjectUserActionAnaliticsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProjectUserActionAnaliticsView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ProjectUserActionRecapPage.ResumeLayout(False)
        CType(Me.ProjectUserActionRecapGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProjectUserActionRecapView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(XyDiagram2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SideBySideBarSeriesLabel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProjectUserActionGraph, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexPanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexPanelControl5.ResumeLayout(False)
        CType(Me.ElreVexGroupControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexGroupControl8.ResumeLayout(False)
        CType(XyDiagram3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SideBySideBarSeriesLabel3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProjectStatusGraph, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProjectStatusGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProjectStatusView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexPanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexPanelControl4.ResumeLayout(False)
        CType(Me.ElreVexGroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexGroupControl6.ResumeLayout(False)
        CType(XyDiagram4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SideBySideBarSeriesLabel4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProjectActionGraph, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProjectActionGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProjectActionView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexPanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexPanelControl2.ResumeLayout(False)
        CType(Me.ElreVexGroupControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexGroupControl7.ResumeLayout(False)
        Me.ElreVexGroupControl7.PerformLayout()
        CType(Me.ElreVexHyperLinkEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LinkProjectDateWeek.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LinkProjectDateDay.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.project_date_to.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.project_date_to.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.project_date_from.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.project_date_from.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexPanelControl7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexGroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexGroupControl5.ResumeLayout(False)
        CType(Me.cbProjectActive.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProjectList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexPanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexPanelControl1.ResumeLayout(False)
        Me.ElreVexPanelControl1.PerformLayout()
        CType(Me.PrintPopUpMenu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
