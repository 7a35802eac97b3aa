Partial Class frmProjectNew
    Inherits ObdaBex.Workspace.ElreVexEditForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.TM = New ObdaBex.Database.TransactionManager(Me.components)
        Me.xtraTabControl = New ObdaBex.Workspace.ElreVexXtraTabControl
        Me.PageMain = New DevExpress.XtraTab.XtraTabPage
        Me.PanelMainData = New ObdaBex.Workspace.ElreVexScrollableControl
        Me.ObjectPropertyCtrl = New ObjectPropertyControl
        Me.ElreVexGroupControl4 = New ObdaBex.Workspace.ElreVexGroupControl
        Me.PhoneNumberPrefix = New ObdaBex.Workspace.ElreVexTextEdit
        Me.ElreVexSpaceLabel13 = New ObdaBex.Workspace.ElreVexSpaceLabel
        Me.PhoneCallRecording = New DevExpress.XtraEditors.LookUpEdit
        Me.BM = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar2 = New DevExpress.XtraBars.Bar
        Me.barBtnProjectNewProc = New DevExpress.XtraBars.BarButtonItem
        Me.barBtnProjectUpdateProc = New DevExpress.XtraBars.BarButtonItem
        Me.barBtnProjectDeleteProc = New DevExpress.XtraBars.BarButtonItem
        Me.barBtnProjectCopyProc = New DevExpress.XtraBars.BarButtonItem
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem
        Me.barBtnProjectPrintProc = New DevExpress.XtraBars.BarButtonItem
        Me.StandaloneBarDockControl1 = New DevExpress.XtraBars.StandaloneBarDockControl
        Me.Bar3 = New DevExpress.XtraBars.Bar
        Me.barBtnSurveyAdd = New DevExpress.XtraBars.BarButtonItem
        Me.popUpRoot = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.barBtnChildNodeAdd = New DevExpress.XtraBars.BarButtonItem
        Me.popUpChild = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.barBtnSurveyUpdate = New DevExpress.XtraBars.BarButtonItem
        Me.barBtnSurveyDelete = New DevExpress.XtraBars.BarButtonItem
        Me.barBtnPreview = New DevExpress.XtraBars.BarButtonItem
        Me.barBtnTreePrint = New DevExpress.XtraBars.BarButtonItem
        Me.pb_survey_properties = New DevExpress.XtraBars.BarButtonItem
        Me.SurveyPropertiesPopUp = New DevExpress.XtraBars.PopupControlContainer(Me.components)
        Me.pb_survey_properties_close = New ObdaBex.Workspace.ElreVexSimpleButton
        Me.lblCalcError = New System.Windows.Forms.Label
        Me.fontEdit = New DevExpress.XtraEditors.FontEdit
        Me.lblDefaultFont = New ObdaBex.Workspace.ElreVexLabelControl
        Me.lblFontSize = New ObdaBex.Workspace.ElreVexLabelControl
        Me.calcEditFontSize = New ObdaBex.Workspace.ElreVexCalcEdit
        Me.StandaloneBarDockControl4 = New DevExpress.XtraBars.StandaloneBarDockControl
        Me.Bar1 = New DevExpress.XtraBars.Bar
        Me.barBtnActionAddRow = New DevExpress.XtraBars.BarButtonItem
        Me.popUpMenuActionAdd = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.barBtnActionNew = New DevExpress.XtraBars.BarButtonItem
        Me.barBtnActionRefresh = New DevExpress.XtraBars.BarButtonItem
        Me.standAloneBarAction = New DevExpress.XtraBars.StandaloneBarDockControl
        Me.Bar4 = New DevExpress.XtraBars.Bar
        Me.barBtnStatusAdd = New DevExpress.XtraBars.BarButtonItem
        Me.popUpMenuStatusAdd = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.barBtnStatusNew = New DevExpress.XtraBars.BarButtonItem
        Me.barBtnStatusRefresh = New DevExpress.XtraBars.BarButtonItem
        Me.standAloneBarStatus = New DevExpress.XtraBars.StandaloneBarDockControl
        Me.Bar5 = New DevExpress.XtraBars.Bar
        Me.barBtnClose = New DevExpress.XtraBars.BarButtonItem
        Me.barBtnSave = New DevExpress.XtraBars.BarButtonItem
        Me.barBtnSaveAndContinue = New DevExpress.XtraBars.BarButtonItem
        Me.barBtnDocuments = New DevExpress.XtraBars.BarButtonItem
        Me.barBtnImport = New DevExpress.XtraBars.BarButtonItem
        Me.barBtnExport = New DevExpress.XtraBars.BarButtonItem
        Me.Bar6 = New DevExpress.XtraBars.Bar
        Me.pb_Comm_New = New DevExpress.XtraBars.BarButtonItem
        Me.pb_Comm_Edit = New DevExpress.XtraBars.BarButtonItem
        Me.pb_Comm_Delete = New DevExpress.XtraBars.BarButtonItem
        Me.pb_Comm_Refresh = New DevExpress.XtraBars.BarButtonItem
        Me.StandaloneBarDockControl3 = New DevExpress.XtraBars.StandaloneBarDockControl
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl
        Me.BarDockControl2 = New DevExpress.XtraBars.BarDockControl
        Me.StandaloneBarDockControl2 = New DevExpress.XtraBars.StandaloneBarDockControl
        Me.barbtnAddUser = New DevExpress.XtraBars.BarButtonItem
        Me.barbtnDeleteUser = New DevExpress.XtraBars.BarButtonItem
        Me.barBtnSurveyAdd1 = New DevExpress.XtraBars.BarButtonItem
        Me.barBtnSurveyUpdate1 = New DevExpress.XtraBars.BarButtonItem
        Me.barBtnSurveyDelete1 = New DevExpress.XtraBars.BarButtonItem
        Me.barBtnPreview1 = New DevExpress.XtraBars.BarButtonItem
        Me.BarToolbarsListItem1 = New DevExpress.XtraBars.BarToolbarsListItem
        Me.barBtnChildNodeAdd1 = New DevExpress.XtraBars.BarButtonItem
        Me.barBtnGroupAdd = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem13 = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem14 = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem15 = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem16 = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem17 = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem18 = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem19 = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem20 = New DevExpress.XtraBars.BarButtonItem
        Me.BarSubItem1 = New DevExpress.XtraBars.BarSubItem
        Me.BarSubItem2 = New DevExpress.XtraBars.BarSubItem
        Me.barBtnMenuAddLabel = New DevExpress.XtraBars.BarButtonItem
        Me.barBtnMenuAddText = New DevExpress.XtraBars.BarButtonItem
        Me.barBtnMenuAddOdabir = New DevExpress.XtraBars.BarButtonItem
        Me.barBtnMenuAddCheck = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem25 = New DevExpress.XtraBars.BarButtonItem
        Me.barBtnMenuDelete = New DevExpress.XtraBars.BarButtonItem
        Me.barBtnMenuUpdate = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem21 = New DevExpress.XtraBars.BarButtonItem
        Me.BarSubItem3 = New DevExpress.XtraBars.BarSubItem
        Me.barBtnMenuChildLabel = New DevExpress.XtraBars.BarButtonItem
        Me.barBtnMenuChildText = New DevExpress.XtraBars.BarButtonItem
        Me.barBtnMenuChildOdabir = New DevExpress.XtraBars.BarButtonItem
        Me.barBtnMenuChildCheck = New DevExpress.XtraBars.BarButtonItem
        Me.barBtnMenuChildGroup = New DevExpress.XtraBars.BarButtonItem
        Me.barBtnMenuExpand = New DevExpress.XtraBars.BarButtonItem
        Me.barBtnMenuCollapse = New DevExpress.XtraBars.BarButtonItem
        Me.barBtnMenuExpandAll = New DevExpress.XtraBars.BarButtonItem
        Me.barBtnMenuCollapseAll = New DevExpress.XtraBars.BarButtonItem
        Me.barBtnContextAdd = New DevExpress.XtraBars.BarSubItem
        Me.barBtnContextLabel = New DevExpress.XtraBars.BarButtonItem
        Me.barBtnContextTextBox = New DevExpress.XtraBars.BarButtonItem
        Me.barBtnContextOdabir = New DevExpress.XtraBars.BarButtonItem
        Me.barBtnContextCheckBox = New DevExpress.XtraBars.BarButtonItem
        Me.barBtnContextDate = New DevExpress.XtraBars.BarButtonItem
        Me.barBtnContextNumeric = New DevExpress.XtraBars.BarButtonItem
        Me.barBtnContextDelete = New DevExpress.XtraBars.BarButtonItem
        Me.barBtnContextUpdate = New DevExpress.XtraBars.BarButtonItem
        Me.barBtnContextChild = New DevExpress.XtraBars.BarSubItem
        Me.barBtnContextChildLabel = New DevExpress.XtraBars.BarButtonItem
        Me.barBtnContextChildTextBox = New DevExpress.XtraBars.BarButtonItem
        Me.barBtnContextChildOdabir = New DevExpress.XtraBars.BarButtonItem
        Me.barBtnContextChildCheckBox = New DevExpress.XtraBars.BarButtonItem
        Me.barBtnContextChildGroup = New DevExpress.XtraBars.BarButtonItem
        Me.barBtnContextChildDate = New DevExpress.XtraBars.BarButtonItem
        Me.barBtnContextChildNumeric = New DevExpress.XtraBars.BarButtonItem
        Me.barBtnContextExpand = New DevExpress.XtraBars.BarButtonItem
        Me.barBtnContextCollapse = New DevExpress.XtraBars.BarButtonItem
        Me.barBtnContextExpandAll = New DevExpress.XtraBars.BarButtonItem
        Me.barBtnContextCollapseAll = New DevExpress.XtraBars.BarButtonItem
        Me.barBtnPlus = New DevExpress.XtraBars.BarButtonItem
        Me.contextMenuNewProc = New DevExpress.XtraBars.BarButtonItem
        Me.contextMenuUpdateProc = New DevExpress.XtraBars.BarButtonItem
        Me.contextMenuProcPrint = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem
        Me.contextMenuProcImport = New DevExpress.XtraBars.BarButtonItem
        Me.ElreVexCheckEdit2 = New ObdaBex.Workspace.ElreVexCheckEdit
        Me.ElreVexCheckEdit3 = New ObdaBex.Workspace.ElreVexCheckEdit
        Me.ElreVexCheckEdit11 = New ObdaBex.Workspace.ElreVexCheckEdit
        Me.ElreVexSpaceLabel7 = New ObdaBex.Workspace.ElreVexSpaceLabel
        Me.ElreVexGroupControl8 = New ObdaBex.Workspace.ElreVexGroupControl
        Me.ElreVexCheckEdit10 = New ObdaBex.Workspace.ElreVexCheckEdit
        Me.ElreVexCheckEdit12 = New ObdaBex.Workspace.ElreVexCheckEdit
        Me.ElreVexCalcEdit1 = New ObdaBex.Workspace.ElreVexCalcEdit
        Me.ElreVexSpaceLabel4 = New ObdaBex.Workspace.ElreVexSpaceLabel
        Me.ElreVexGroupControl5 = New ObdaBex.Workspace.ElreVexGroupControl
        Me.chooserCompanyInterest = New ChooserControl
        Me.chooserPersonInterest = New ChooserControl
        Me.ElreVexSpaceLabel16 = New ObdaBex.Workspace.ElreVexSpaceLabel
        Me.ElreVexSpaceLabel14 = New ObdaBex.Workspace.ElreVexSpaceLabel
        Me.ElreVexLabelControl2 = New ObdaBex.Workspace.ElreVexLabelControl
        Me.ChooserControl2 = New ChooserControl
        Me.ElreVexCheckEdit4 = New ObdaBex.Workspace.ElreVexCheckEdit
        Me.ElreVexCalcEdit2 = New ObdaBex.Workspace.ElreVexCalcEdit
        Me.ElreVexSpaceLabel8 = New ObdaBex.Workspace.ElreVexSpaceLabel
        Me.ElreVexSpaceLabel10 = New ObdaBex.Workspace.ElreVexSpaceLabel
        Me.ElreVexGroupControl6 = New ObdaBex.Workspace.ElreVexGroupControl
        Me.Priority = New DevExpress.XtraEditors.LookUpEdit
        Me.pb_responisble = New ObdaBex.Workspace.ElreVexSimpleButton
        Me.chkCallCenterResponisbleOnly = New ObdaBex.Workspace.ElreVexCheckEdit
        Me.ElreVexSpaceLabel11 = New ObdaBex.Workspace.ElreVexSpaceLabel
        Me.ElreVexGroupControl3 = New ObdaBex.Workspace.ElreVexGroupControl
        Me.ElreVexSpaceLabel9 = New ObdaBex.Workspace.ElreVexSpaceLabel
        Me.ElreVexSpaceLabel25 = New ObdaBex.Workspace.ElreVexSpaceLabel
        Me.ChooserControl1 = New ChooserControl
        Me.ChooserControl10 = New ChooserControl
        Me.ElreVexGroupControl2 = New ObdaBex.Workspace.ElreVexGroupControl
        Me.ChooserControl3 = New ChooserControl
        Me.Partner = New ChooserControl
        Me.Workflow = New ChooserControl
        Me.ElreVexSpaceLabel5 = New ObdaBex.Workspace.ElreVexSpaceLabel
        Me.ElreVexSpaceLabel1 = New ObdaBex.Workspace.ElreVexSpaceLabel
        Me.ElreVexSpaceLabel2 = New ObdaBex.Workspace.ElreVexSpaceLabel
        Me.ElreVexSpaceLabel12 = New ObdaBex.Workspace.ElreVexSpaceLabel
        Me.ElreVexSpaceLabel6 = New ObdaBex.Workspace.ElreVexSpaceLabel
        Me.ElreVexSpaceLabel3 = New ObdaBex.Workspace.ElreVexSpaceLabel
        Me.Mark = New ObdaBex.Workspace.ElreVexTextEdit
        Me.txtName = New ObdaBex.Workspace.ElreVexTextEdit
        Me.ElreVexCheckEdit1 = New ObdaBex.Workspace.ElreVexCheckEdit
        Me.LabelProjectStatus = New DevExpress.XtraEditors.LabelControl
        Me.ElreVexMemoEdit1 = New ObdaBex.Workspace.ElreVexMemoEdit
        Me.PageImportProc = New DevExpress.XtraTab.XtraTabPage
        Me.PanelImportProc = New ObdaBex.Workspace.ElreVexPanelControl
        Me.Grid = New DevExpress.XtraGrid.GridControl
        Me.View = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.PageAction = New DevExpress.XtraTab.XtraTabPage
        Me.PanelAction = New ObdaBex.Workspace.ElreVexPanelControl
        Me.PanelActionBottom = New DevExpress.XtraEditors.PanelControl
        Me.gcActions = New DevExpress.XtraGrid.GridControl
        Me.gvActions = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.gcActionName = New DevExpress.XtraGrid.Columns.GridColumn
        Me.repActionItemLookUp = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
        Me.gcActionPriority = New DevExpress.XtraGrid.Columns.GridColumn
        Me.repPriorityItemLookUp = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
        Me.GridColumn29 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.repItemBtnActionDelete = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.cbSystemActions = New ObdaBex.Workspace.ElreVexCheckEdit
        Me.PageStatus = New DevExpress.XtraTab.XtraTabPage
        Me.PanelStatus = New ObdaBex.Workspace.ElreVexPanelControl
        Me.gcStatus = New DevExpress.XtraGrid.GridControl
        Me.gvStatus = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.gcStatusName = New DevExpress.XtraGrid.Columns.GridColumn
        Me.repStatusItemLookUp = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
        Me.gcStatusType = New DevExpress.XtraGrid.Columns.GridColumn
        Me.repTypeItemLookUp = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
        Me.GridColumn30 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.repItemBtnStatusDelete = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
        Me.GridView6 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.PageExtendedFields = New DevExpress.XtraTab.XtraTabPage
        Me.PanelExtendedFields = New ObdaBex.Workspace.ElreVexPanelControl
        Me.xtraTabControlFields = New ObdaBex.Workspace.ElreVexXtraTabControl
        Me.PageTextual = New DevExpress.XtraTab.XtraTabPage
        Me.gcTextual = New ObdaBex.Workspace.ElreVexGridControl
        Me.gvTextual = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.gcNaziv = New DevExpress.XtraGrid.Columns.GridColumn
        Me.gcField = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn25 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.lookupField = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
        Me.PageNumeric = New DevExpress.XtraTab.XtraTabPage
        Me.gcNumeric = New ObdaBex.Workspace.ElreVexGridControl
        Me.gvNumeric = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn26 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
        Me.PageDate = New DevExpress.XtraTab.XtraTabPage
        Me.gcDate = New ObdaBex.Workspace.ElreVexGridControl
        Me.gvDate = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn21 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn27 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemLookUpEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
        Me.PageBit = New DevExpress.XtraTab.XtraTabPage
        Me.gcBit = New ObdaBex.Workspace.ElreVexGridControl
        Me.gvBit = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn22 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn23 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn24 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn28 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemLookUpEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
        Me.PageSurvey = New DevExpress.XtraTab.XtraTabPage
        Me.PanelSurvey2 = New ObdaBex.Workspace.ElreVexPanelControl
        Me.ElreVexSplitContainerControl1 = New ObdaBex.Workspace.ElreVexSplitContainerControl
        Me.treeList = New DevExpress.XtraTreeList.TreeList
        Me.tlColPosition = New DevExpress.XtraTreeList.Columns.TreeListColumn
        Me.tlColText = New DevExpress.XtraTreeList.Columns.TreeListColumn
        Me.tlColRtfText = New DevExpress.XtraTreeList.Columns.TreeListColumn
        Me.tlColFont = New DevExpress.XtraTreeList.Columns.TreeListColumn
        Me.tlColControl = New DevExpress.XtraTreeList.Columns.TreeListColumn
        Me.tColId = New DevExpress.XtraTreeList.Columns.TreeListColumn
        Me.tColParentId = New DevExpress.XtraTreeList.Columns.TreeListColumn
        Me.tlColParentValue = New DevExpress.XtraTreeList.Columns.TreeListColumn
        Me.tlColName = New DevExpress.XtraTreeList.Columns.TreeListColumn
        Me.TreeListColumn1 = New DevExpress.XtraTreeList.Columns.TreeListColumn
        Me.ImageCollection1 = New DevExpress.Utils.ImageCollection(Me.components)
        Me.pnlMoveControl = New ObdaBex.Workspace.ElreVexPanelControl
        Me.btnMinus = New ObdaBex.Workspace.ElreVexSimpleButton
        Me.btnPlus = New ObdaBex.Workspace.ElreVexSimpleButton
        Me.ElreVexGroupControl1 = New ObdaBex.Workspace.ElreVexGroupControl
        Me.SurveyPreview = New SurveyControl
        Me.PanelSurvey1 = New ObdaBex.Workspace.ElreVexPanelControl
        Me.LookUpReport = New DevExpress.XtraEditors.LookUpEdit
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.PageControls = New DevExpress.XtraTab.XtraTabPage
        Me.PageCommunicationDefinition = New DevExpress.XtraTab.XtraTabPage
        Me.PanelCommunicationDefinition = New ObdaBex.Workspace.ElreVexScrollableControl
        Me.CommGrid = New DevExpress.XtraGrid.GridControl
        Me.CommView = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl
        Me.BarDockControl1 = New DevExpress.XtraBars.BarDockControl
        Me.BarDockControl11 = New DevExpress.XtraBars.BarDockControl
        Me.BarDockControl12 = New DevExpress.XtraBars.BarDockControl
        Me.BarDockControl13 = New DevExpress.XtraBars.BarDockControl
        Me.BarDockControl14 = New DevExpress.XtraBars.BarDockControl
        Me.BarDockControl15 = New DevExpress.XtraBars.BarDockControl
        Me.BarDockControl16 = New DevExpress.XtraBars.BarDockControl
        Me.BarDockControl17 = New DevExpress.XtraBars.BarDockControl
        Me.BarDockControl18 = New DevExpress.XtraBars.BarDockControl
        Me.BarDockControl10 = New DevExpress.XtraBars.BarDockControl
        Me.BarDockControl19 = New DevExpress.XtraBars.BarDockControl
        Me.BarDockControl9 = New DevExpress.XtraBars.BarDockControl
        Me.BarDockControl20 = New DevExpress.XtraBars.BarDockControl
        Me.BarDockControl21 = New DevExpress.XtraBars.BarDockControl
        Me.BarDockControl8 = New DevExpress.XtraBars.BarDockControl
        Me.BarDockControl22 = New DevExpress.XtraBars.BarDockControl
        Me.BarDockControl23 = New DevExpress.XtraBars.BarDockControl
        Me.BarDockControl24 = New DevExpress.XtraBars.BarDockControl
        Me.BarDockControl28 = New DevExpress.XtraBars.BarDockControl
        Me.BarDockControl27 = New DevExpress.XtraBars.BarDockControl
        Me.BarDockControl29 = New DevExpress.XtraBars.BarDockControl
        Me.BarDockControl26 = New DevExpress.XtraBars.BarDockControl
        Me.BarDockControl30 = New DevExpress.XtraBars.BarDockControl
        Me.BarDockControl31 = New DevExpress.XtraBars.BarDockControl
        Me.BarDockControl25 = New DevExpress.XtraBars.BarDockControl
        Me.BarDockControl32 = New DevExpress.XtraBars.BarDockControl
        Me.BarDockControl33 = New DevExpress.XtraBars.BarDockControl
        Me.BarDockControl34 = New DevExpress.XtraBars.BarDockControl
        Me.lblCaption = New ObdaBex.Workspace.ElreVexLabelControl
        Me.NC = New DevExpress.XtraNavBar.NavBarControl
        Me.GroupOptions = New DevExpress.XtraNavBar.NavBarGroup
        Me.ItemMain = New DevExpress.XtraNavBar.NavBarItem
        Me.ItemImportProc = New DevExpress.XtraNavBar.NavBarItem
        Me.ItemAction = New DevExpress.XtraNavBar.NavBarItem
        Me.ItemStatus = New DevExpress.XtraNavBar.NavBarItem
        Me.ItemExtendedFields = New DevExpress.XtraNavBar.NavBarItem
        Me.ItemSurvey = New DevExpress.XtraNavBar.NavBarItem
        Me.ItemCommunicationDefinition = New DevExpress.XtraNavBar.NavBarItem
        Me.MainPanel = New ObdaBex.Workspace.ElreVexPanelControl
        Me.LabelItemType = New DevExpress.XtraEditors.LabelControl
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem
        Me.popUpContextTreeList = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.viewProcPopUpMenu = New DevExpress.XtraBars.PopupMenu(Me.components)
        CType(Me.xtraTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xtraTabControl.SuspendLayout()
        Me.PageMain.SuspendLayout()
        Me.PanelMainData.SuspendLayout()
        CType(Me.ElreVexGroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexGroupControl4.SuspendLayout()
        CType(Me.PhoneNumberPrefix.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PhoneCallRecording.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.popUpRoot, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.popUpChild, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SurveyPropertiesPopUp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SurveyPropertiesPopUp.SuspendLayout()
        CType(Me.fontEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calcEditFontSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.popUpMenuActionAdd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.popUpMenuStatusAdd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexCheckEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexCheckEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexCheckEdit11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexGroupControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexGroupControl8.SuspendLayout()
        CType(Me.ElreVexCheckEdit10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexCheckEdit12.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexCalcEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexGroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexGroupControl5.SuspendLayout()
        CType(Me.ElreVexCheckEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexCalcEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexGroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexGroupControl6.SuspendLayout()
        CType(Me.Priority.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCallCenterResponisbleOnly.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexGroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexGroupControl3.SuspendLayout()
        CType(Me.ElreVexGroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexGroupControl2.SuspendLayout()
        CType(Me.Mark.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexCheckEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexMemoEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PageImportProc.SuspendLayout()
        CType(Me.PanelImportProc, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelImportProc.SuspendLayout()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PageAction.SuspendLayout()
        CType(Me.PanelAction, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelAction.SuspendLayout()
        CType(Me.PanelActionBottom, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelActionBottom.SuspendLayout()
        CType(Me.gcActions, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvActions, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.repActionItemLookUp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.repPriorityItemLookUp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.repItemBtnActionDelete, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.cbSystemActions.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PageStatus.SuspendLayout()
        CType(Me.PanelStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelStatus.SuspendLayout()
        CType(Me.gcStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.repStatusItemLookUp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.repTypeItemLookUp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.repItemBtnStatusDelete, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PageExtendedFields.SuspendLayout()
        CType(Me.PanelExtendedFields, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelExtendedFields.SuspendLayout()
        CType(Me.xtraTabControlFields, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xtraTabControlFields.SuspendLayout()
        Me.PageTextual.SuspendLayout()
        CType(Me.gcTextual, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvTextual, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lookupField, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PageNumeric.SuspendLayout()
        CType(Me.gcNumeric, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvNumeric, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PageDate.SuspendLayout()
        CType(Me.gcDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PageBit.SuspendLayout()
        CType(Me.gcBit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvBit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PageSurvey.SuspendLayout()
        CType(Me.PanelSurvey2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelSurvey2.SuspendLayout()
        CType(Me.ElreVexSplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexSplitContainerControl1.SuspendLayout()
        CType(Me.treeList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlMoveControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlMoveControl.SuspendLayout()
        CType(Me.ElreVexGroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexGroupControl1.SuspendLayout()
        CType(Me.PanelSurvey1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelSurvey1.SuspendLayout()
        CType(Me.LookUpReport.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PageControls.SuspendLayout()
        Me.PageCommunicationDefinition.SuspendLayout()
        Me.PanelCommunicationDefinition.SuspendLayout()
        CType(Me.CommGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainPanel.SuspendLayout()
        CType(Me.popUpContextTreeList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.viewProcPopUpMenu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TM
        '
        Me.TM.Common = Nothing
        Me.TM.DefaultValues = Nothing
        Me.TM.PrimaryKey = "id"
        Me.TM.PrimaryKeyFunction = Nothing
        Me.TM.PrimaryKeyType = ObdaBex.Database.Types.DatabaseLayerDBType.Number
        Me.TM.PrimaryKeyValue = Nothing
        Me.TM.Query = Nothing
        Me.TM.TableViewName = "project"
        '
        'xtraTabControl
        '
        Me.xtraTabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.xtraTabControl.Location = New System.Drawing.Point(0, 0)
        Me.xtraTabControl.Name = "xtraTabControl"
        Me.xtraTabControl.SelectedTabPage = Me.PageMain
        Me.xtraTabControl.Size = New System.Drawing.Size(1213, 916)
        Me.xtraTabControl.TabIndex = 0
        Me.xtraTabControl.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.PageMain, Me.PageImportProc, Me.PageAction, Me.PageStatus, Me.PageExtendedFields, Me.PageSurvey, Me.PageControls, Me.PageCommunicationDefinition})
        Me.TM.SettmBindableProperty(Me.xtraTabControl, "")
        Me.TM.SettmColumnName(Me.xtraTabControl, "")
        Me.TM.SettmDataFormatString(Me.xtraTabControl, "")
        Me.TM.SettmDefaultValue(Me.xtraTabControl, "")
        Me.TM.SettmGroupBy(Me.xtraTabControl, "")
        Me.TM.SettmHaving(Me.xtraTabControl, "")
        Me.TM.SettmNullValue(Me.xtraTabControl, "")
        Me.TM.SettmSelectExpression(Me.xtraTabControl, "")
        Me.xtraTabControl.Visible = False
        '
        'PageMain
        '
        Me.PageMain.Controls.Add(Me.PanelMainData)
        Me.PageMain.Name = "PageMain"
        Me.PageMain.Size = New System.Drawing.Size(1207, 888)
        Me.PageMain.Text = "Osnovni podaci"
        Me.TM.SettmBindableProperty(Me.PageMain, "")
        Me.TM.SettmColumnName(Me.PageMain, "")
        Me.TM.SettmDataFormatString(Me.PageMain, "")
        Me.TM.SettmDefaultValue(Me.PageMain, "")
        Me.TM.SettmGroupBy(Me.PageMain, "")
        Me.TM.SettmHaving(Me.PageMain, "")
        Me.TM.SettmNullValue(Me.PageMain, "")
        Me.TM.SettmSelectExpression(Me.PageMain, "")
        '
        'PanelMainData
        '
        Me.PanelMainData.Controls.Add(Me.ObjectPropertyCtrl)
        Me.PanelMainData.Controls.Add(Me.ElreVexGroupControl4)
        Me.PanelMainData.Controls.Add(Me.ElreVexGroupControl8)
        Me.PanelMainData.Controls.Add(Me.ElreVexGroupControl5)
        Me.PanelMainData.Controls.Add(Me.ElreVexGroupControl6)
        Me.PanelMainData.Controls.Add(Me.ElreVexGroupControl3)
        Me.PanelMainData.Controls.Add(Me.ElreVexGroupControl2)
        Me.PanelMainData.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelMainData.Location = New System.Drawing.Point(0, 0)
        Me.PanelMainData.Name = "PanelMainData"
        Me.PanelMainData.Size = New System.Drawing.Size(1207, 888)
        Me.PanelMainData.TabIndex = 127
        Me.TM.SettmBindableProperty(Me.PanelMainData, "")
        Me.TM.SettmColumnName(Me.PanelMainData, "")
        Me.TM.SettmDataFormatString(Me.PanelMainData, "")
        Me.TM.SettmDefaultValue(Me.PanelMainData, "")
        Me.TM.SettmGroupBy(Me.PanelMainData, "")
        Me.TM.SettmHaving(Me.PanelMainData, "")
        Me.TM.SettmNullValue(Me.PanelMainData, "")
        Me.TM.SettmSelectExpression(Me.PanelMainData, "")
        '
        'ObjectPropertyCtrl
        '
        Me.ObjectPropertyCtrl.Enabled = False
        Me.ObjectPropertyCtrl.Location = New System.Drawing.Point(592, 3)
        Me.ObjectPropertyCtrl.Name = "ObjectPropertyCtrl"
        Me.ObjectPropertyCtrl.ObjectGuid = New System.Guid("00000000-0000-0000-0000-000000000000")
        Me.ObjectPropertyCtrl.ObjectType = Centry.mdlEnumerators.DataObjectType.Project
        Me.ObjectPropertyCtrl.Size = New System.Drawing.Size(258, 290)
        Me.ObjectPropertyCtrl.TabIndex = 40
        Me.TM.SettmBindableProperty(Me.ObjectPropertyCtrl, "")
        Me.TM.SettmColumnName(Me.ObjectPropertyCtrl, "")
        Me.TM.SettmDataFormatString(Me.ObjectPropertyCtrl, "")
        Me.TM.SettmDefaultValue(Me.ObjectPropertyCtrl, "")
        Me.TM.SettmGroupBy(Me.ObjectPropertyCtrl, "")
        Me.TM.SettmHaving(Me.ObjectPropertyCtrl, "")
        Me.TM.SettmNullValue(Me.ObjectPropertyCtrl, "")
        Me.TM.SettmSelectExpression(Me.ObjectPropertyCtrl, "")
        '
        'ElreVexGroupControl4
        '
        Me.ElreVexGroupControl4.Controls.Add(Me.PhoneNumberPrefix)
        Me.ElreVexGroupControl4.Controls.Add(Me.ElreVexSpaceLabel13)
        Me.ElreVexGroupControl4.Controls.Add(Me.PhoneCallRecording)
        Me.ElreVexGroupControl4.Controls.Add(Me.ElreVexCheckEdit2)
        Me.ElreVexGroupControl4.Controls.Add(Me.ElreVexCheckEdit3)
        Me.ElreVexGroupControl4.Controls.Add(Me.ElreVexCheckEdit11)
        Me.ElreVexGroupControl4.Controls.Add(Me.ElreVexSpaceLabel7)
        Me.ElreVexGroupControl4.Location = New System.Drawing.Point(4, 385)
        Me.ElreVexGroupControl4.Name = "ElreVexGroupControl4"
        Me.ElreVexGroupControl4.Size = New System.Drawing.Size(582, 173)
        Me.ElreVexGroupControl4.TabIndex = 126
        Me.ElreVexGroupControl4.Text = "Komunikacija"
        Me.TM.SettmBindableProperty(Me.ElreVexGroupControl4, "")
        Me.TM.SettmColumnName(Me.ElreVexGroupControl4, "")
        Me.TM.SettmDataFormatString(Me.ElreVexGroupControl4, "")
        Me.TM.SettmDefaultValue(Me.ElreVexGroupControl4, "")
        Me.TM.SettmGroupBy(Me.ElreVexGroupControl4, "")
        Me.TM.SettmHaving(Me.ElreVexGroupControl4, "")
        Me.TM.SettmNullValue(Me.ElreVexGroupControl4, "")
        Me.TM.SettmSelectExpression(Me.ElreVexGroupControl4, "")
        '
        'PhoneNumberPrefix
        '
        Me.PhoneNumberPrefix.EnterMoveNextControl = True
        Me.PhoneNumberPrefix.Location = New System.Drawing.Point(214, 137)
        Me.PhoneNumberPrefix.Name = "PhoneNumberPrefix"
        Me.PhoneNumberPrefix.Properties.MaxLength = 100
        Me.PhoneNumberPrefix.Size = New System.Drawing.Size(71, 20)
        Me.PhoneNumberPrefix.TabIndex = 25
        Me.TM.SettmBindableProperty(Me.PhoneNumberPrefix, "EditValue")
        Me.TM.SettmColumnName(Me.PhoneNumberPrefix, "phone_number_prefix")
        Me.TM.SettmDataFormatString(Me.PhoneNumberPrefix, "")
        Me.TM.SettmDefaultValue(Me.PhoneNumberPrefix, "")
        Me.TM.SettmGroupBy(Me.PhoneNumberPrefix, "")
        Me.TM.SettmHaving(Me.PhoneNumberPrefix, "")
        Me.TM.SettmNullValue(Me.PhoneNumberPrefix, "")
        Me.TM.SettmSelectExpression(Me.PhoneNumberPrefix, "")
        Me.TM.SettmUseInInsert(Me.PhoneNumberPrefix, True)
        Me.TM.SettmUseInSelect(Me.PhoneNumberPrefix, True)
        Me.TM.SettmUseInUpdate(Me.PhoneNumberPrefix, True)
        '
        'ElreVexSpaceLabel13
        '
        Me.ElreVexSpaceLabel13.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel13.FillEmptySpace = True
        Me.ElreVexSpaceLabel13.Location = New System.Drawing.Point(15, 140)
        Me.ElreVexSpaceLabel13.Name = "ElreVexSpaceLabel13"
        Me.ElreVexSpaceLabel13.Size = New System.Drawing.Size(193, 13)
        Me.ElreVexSpaceLabel13.TabIndex = 123
        Me.ElreVexSpaceLabel13.Text = "Prefix broja odlaznih poziva"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel13, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel13, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel13, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel13, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel13, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel13, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel13, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel13, "")
        '
        'PhoneCallRecording
        '
        Me.PhoneCallRecording.Location = New System.Drawing.Point(214, 111)
        Me.PhoneCallRecording.MenuManager = Me.BM
        Me.PhoneCallRecording.Name = "PhoneCallRecording"
        Me.PhoneCallRecording.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.PhoneCallRecording.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("name", 200, "Name")})
        Me.PhoneCallRecording.Properties.DisplayMember = "name"
        Me.PhoneCallRecording.Properties.DropDownRows = 4
        Me.PhoneCallRecording.Properties.NullText = ""
        Me.PhoneCallRecording.Properties.ShowFooter = False
        Me.PhoneCallRecording.Properties.ShowHeader = False
        Me.PhoneCallRecording.Properties.ValueMember = "id"
        Me.PhoneCallRecording.Size = New System.Drawing.Size(356, 20)
        Me.PhoneCallRecording.TabIndex = 24
        Me.TM.SettmBindableProperty(Me.PhoneCallRecording, "EditValue")
        Me.TM.SettmColumnName(Me.PhoneCallRecording, "phone_call_recording")
        Me.TM.SettmDataFormatString(Me.PhoneCallRecording, "")
        Me.TM.SettmDataFormatting(Me.PhoneCallRecording, ObdaBex.Database.TransactionManager.DataFormatting.None)
        Me.TM.SettmDefaultValue(Me.PhoneCallRecording, "1")
        Me.TM.SettmGroupBy(Me.PhoneCallRecording, "")
        Me.TM.SettmHaving(Me.PhoneCallRecording, "")
        Me.TM.SettmNullValue(Me.PhoneCallRecording, "")
        Me.TM.SettmSelectExpression(Me.PhoneCallRecording, "")
        Me.TM.SettmUseInInsert(Me.PhoneCallRecording, True)
        Me.TM.SettmUseInSelect(Me.PhoneCallRecording, True)
        Me.TM.SettmUseInUpdate(Me.PhoneCallRecording, True)
        '
        'BM
        '
        Me.BM.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar2, Me.Bar3, Me.Bar1, Me.Bar4, Me.Bar5, Me.Bar6})
        Me.BM.DockControls.Add(Me.barDockControlTop)
        Me.BM.DockControls.Add(Me.barDockControlBottom)
        Me.BM.DockControls.Add(Me.barDockControlLeft)
        Me.BM.DockControls.Add(Me.BarDockControl2)
        Me.BM.DockControls.Add(Me.StandaloneBarDockControl1)
        Me.BM.DockControls.Add(Me.StandaloneBarDockControl2)
        Me.BM.DockControls.Add(Me.standAloneBarAction)
        Me.BM.DockControls.Add(Me.StandaloneBarDockControl4)
        Me.BM.DockControls.Add(Me.standAloneBarStatus)
        Me.BM.DockControls.Add(Me.StandaloneBarDockControl3)
        Me.BM.Form = Me
        Me.BM.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.barBtnProjectNewProc, Me.barBtnProjectUpdateProc, Me.barBtnProjectDeleteProc, Me.barBtnProjectPrintProc, Me.barbtnAddUser, Me.barbtnDeleteUser, Me.barBtnSurveyAdd1, Me.barBtnSurveyUpdate1, Me.barBtnSurveyDelete1, Me.barBtnPreview1, Me.BarToolbarsListItem1, Me.barBtnChildNodeAdd1, Me.barBtnGroupAdd, Me.BarButtonItem13, Me.BarButtonItem14, Me.BarButtonItem15, Me.BarButtonItem16, Me.BarButtonItem17, Me.BarButtonItem18, Me.BarButtonItem19, Me.BarButtonItem20, Me.BarSubItem1, Me.BarSubItem2, Me.barBtnMenuAddLabel, Me.barBtnMenuAddText, Me.barBtnMenuAddOdabir, Me.barBtnMenuAddCheck, Me.BarButtonItem25, Me.barBtnMenuDelete, Me.barBtnMenuUpdate, Me.BarButtonItem21, Me.BarSubItem3, Me.barBtnMenuChildLabel, Me.barBtnMenuChildText, Me.barBtnMenuChildOdabir, Me.barBtnMenuChildCheck, Me.barBtnMenuChildGroup, Me.barBtnMenuExpand, Me.barBtnMenuCollapse, Me.barBtnMenuExpandAll, Me.barBtnMenuCollapseAll, Me.barBtnContextAdd, Me.barBtnContextDelete, Me.barBtnContextUpdate, Me.barBtnContextChild, Me.barBtnContextExpand, Me.barBtnContextCollapse, Me.barBtnContextExpandAll, Me.barBtnContextCollapseAll, Me.barBtnContextLabel, Me.barBtnContextTextBox, Me.barBtnContextOdabir, Me.barBtnContextCheckBox, Me.barBtnContextDate, Me.barBtnContextNumeric, Me.barBtnContextChildLabel, Me.barBtnContextChildTextBox, Me.barBtnContextChildOdabir, Me.barBtnContextChildCheckBox, Me.barBtnContextChildGroup, Me.barBtnContextChildDate, Me.barBtnContextChildNumeric, Me.barBtnPlus, Me.contextMenuNewProc, Me.contextMenuUpdateProc, Me.contextMenuProcPrint, Me.barBtnSurveyAdd, Me.barBtnChildNodeAdd, Me.barBtnSurveyUpdate, Me.barBtnSurveyDelete, Me.barBtnPreview, Me.BarStaticItem1, Me.barBtnProjectCopyProc, Me.barBtnActionNew, Me.barBtnActionRefresh, Me.BarButtonItem9, Me.barBtnStatusNew, Me.barBtnStatusRefresh, Me.barBtnActionAddRow, Me.barBtnStatusAdd, Me.barBtnClose, Me.barBtnSave, Me.barBtnSaveAndContinue, Me.barBtnDocuments, Me.barBtnTreePrint, Me.barBtnImport, Me.barBtnExport, Me.contextMenuProcImport, Me.pb_survey_properties, Me.pb_Comm_New, Me.pb_Comm_Edit, Me.pb_Comm_Delete, Me.pb_Comm_Refresh})
        Me.BM.MaxItemId = 98
        '
        'Bar2
        '
        Me.Bar2.BarName = "Tools"
        Me.Bar2.DockCol = 0
        Me.Bar2.DockRow = 0
        Me.Bar2.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.Bar2.FloatLocation = New System.Drawing.Point(56, 136)
        Me.Bar2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnProjectNewProc), New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnProjectUpdateProc), New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnProjectDeleteProc), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.barBtnProjectCopyProc, "", True, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(Me.BarStaticItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnProjectPrintProc)})
        Me.Bar2.OptionsBar.AllowQuickCustomization = False
        Me.Bar2.OptionsBar.DisableCustomization = True
        Me.Bar2.OptionsBar.DrawDragBorder = False
        Me.Bar2.OptionsBar.MultiLine = True
        Me.Bar2.OptionsBar.UseWholeRow = True
        Me.Bar2.StandaloneBarDockControl = Me.StandaloneBarDockControl1
        Me.Bar2.Text = "Tools1"
        '
        'barBtnProjectNewProc
        '
        Me.barBtnProjectNewProc.Caption = "Nova procedura"
        Me.barBtnProjectNewProc.Glyph = My.Resources.Resources.document_add_16
        Me.barBtnProjectNewProc.Id = 0
        Me.barBtnProjectNewProc.Name = "barBtnProjectNewProc"
        Me.barBtnProjectNewProc.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'barBtnProjectUpdateProc
        '
        Me.barBtnProjectUpdateProc.Caption = "Ažuriraj proceduru"
        Me.barBtnProjectUpdateProc.Glyph = My.Resources.Resources.document_edit_16
        Me.barBtnProjectUpdateProc.Id = 1
        Me.barBtnProjectUpdateProc.Name = "barBtnProjectUpdateProc"
        Me.barBtnProjectUpdateProc.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'barBtnProjectDeleteProc
        '
        Me.barBtnProjectDeleteProc.Caption = "Obriši proceduru"
        Me.barBtnProjectDeleteProc.Glyph = My.Resources.Resources.document_delete_16
        Me.barBtnProjectDeleteProc.Id = 2
        Me.barBtnProjectDeleteProc.Name = "barBtnProjectDeleteProc"
        Me.barBtnProjectDeleteProc.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'barBtnProjectCopyProc
        '
        Me.barBtnProjectCopyProc.Caption = "Kopiraj proceduru"
        Me.barBtnProjectCopyProc.Glyph = My.Resources.Resources.copy_16
        Me.barBtnProjectCopyProc.Id = 76
        Me.barBtnProjectCopyProc.Name = "barBtnProjectCopyProc"
        '
        'BarStaticItem1
        '
        Me.BarStaticItem1.Id = 75
        Me.BarStaticItem1.Name = "BarStaticItem1"
        Me.BarStaticItem1.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'barBtnProjectPrintProc
        '
        Me.barBtnProjectPrintProc.Caption = "Ispis"
        Me.barBtnProjectPrintProc.Glyph = My.Resources.Resources.printer_16
        Me.barBtnProjectPrintProc.Id = 3
        Me.barBtnProjectPrintProc.Name = "barBtnProjectPrintProc"
        Me.barBtnProjectPrintProc.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'StandaloneBarDockControl1
        '
        Me.StandaloneBarDockControl1.Appearance.BackColor = System.Drawing.Color.White
        Me.StandaloneBarDockControl1.Appearance.Options.UseBackColor = True
        Me.StandaloneBarDockControl1.AutoSize = True
        Me.StandaloneBarDockControl1.CausesValidation = False
        Me.StandaloneBarDockControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl1.Location = New System.Drawing.Point(0, 0)
        Me.StandaloneBarDockControl1.Name = "StandaloneBarDockControl1"
        Me.StandaloneBarDockControl1.Size = New System.Drawing.Size(1207, 31)
        Me.StandaloneBarDockControl1.Text = "StandaloneBarDockControl1"
        Me.TM.SettmBindableProperty(Me.StandaloneBarDockControl1, "")
        Me.TM.SettmColumnName(Me.StandaloneBarDockControl1, "")
        Me.TM.SettmDataFormatString(Me.StandaloneBarDockControl1, "")
        Me.TM.SettmDefaultValue(Me.StandaloneBarDockControl1, "")
        Me.TM.SettmGroupBy(Me.StandaloneBarDockControl1, "")
        Me.TM.SettmHaving(Me.StandaloneBarDockControl1, "")
        Me.TM.SettmNullValue(Me.StandaloneBarDockControl1, "")
        Me.TM.SettmSelectExpression(Me.StandaloneBarDockControl1, "")
        '
        'Bar3
        '
        Me.Bar3.BarName = "Custom 4"
        Me.Bar3.DockCol = 0
        Me.Bar3.DockRow = 0
        Me.Bar3.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.barBtnSurveyAdd, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.barBtnChildNodeAdd, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.barBtnSurveyUpdate, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.barBtnSurveyDelete, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.barBtnPreview, "", True, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.barBtnTreePrint, "", True, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_survey_properties, True)})
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.MultiLine = True
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.StandaloneBarDockControl = Me.StandaloneBarDockControl4
        Me.Bar3.Text = "Custom 4"
        '
        'barBtnSurveyAdd
        '
        Me.barBtnSurveyAdd.ActAsDropDown = True
        Me.barBtnSurveyAdd.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.barBtnSurveyAdd.Caption = "Početni element"
        Me.barBtnSurveyAdd.DropDownControl = Me.popUpRoot
        Me.barBtnSurveyAdd.Glyph = My.Resources.Resources.tree_diagramm_add_root_32
        Me.barBtnSurveyAdd.Id = 70
        Me.barBtnSurveyAdd.Name = "barBtnSurveyAdd"
        '
        'popUpRoot
        '
        Me.popUpRoot.Manager = Me.BM
        Me.popUpRoot.Name = "popUpRoot"
        '
        'barBtnChildNodeAdd
        '
        Me.barBtnChildNodeAdd.ActAsDropDown = True
        Me.barBtnChildNodeAdd.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.barBtnChildNodeAdd.Caption = "Pod element"
        Me.barBtnChildNodeAdd.DropDownControl = Me.popUpChild
        Me.barBtnChildNodeAdd.Glyph = My.Resources.Resources.tree_diagramm_add_child_32
        Me.barBtnChildNodeAdd.Id = 71
        Me.barBtnChildNodeAdd.Name = "barBtnChildNodeAdd"
        '
        'popUpChild
        '
        Me.popUpChild.Manager = Me.BM
        Me.popUpChild.Name = "popUpChild"
        '
        'barBtnSurveyUpdate
        '
        Me.barBtnSurveyUpdate.Caption = "Ažuriraj"
        Me.barBtnSurveyUpdate.Glyph = My.Resources.Resources.tree_diagramm_edit_32
        Me.barBtnSurveyUpdate.Id = 72
        Me.barBtnSurveyUpdate.Name = "barBtnSurveyUpdate"
        '
        'barBtnSurveyDelete
        '
        Me.barBtnSurveyDelete.Caption = "Obriši"
        Me.barBtnSurveyDelete.Glyph = My.Resources.Resources.tree_diagramm_remove_32
        Me.barBtnSurveyDelete.Id = 73
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
    End Sub
End Class
