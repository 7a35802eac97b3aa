Partial Class frmPerson
    Inherits ObdaBex.Workspace.ElreVexEditForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPerson))
        Me.BM = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.barBtnClose = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnSave = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_save_continue = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_phone = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_email = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_sms = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_data_check_required = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.StandaloneBarDockControl15 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.StandaloneBarDockControl5 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.StandaloneBarDockControl8 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.StandaloneBarDockControl9 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.StandaloneBarDockControl10 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.StandaloneBarDockControl12 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.StandaloneBarDockControl13 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.StandaloneBarDockControl14 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.popupmenuProjectNew = New DevExpress.XtraBars.BarButtonItem()
        Me.popupmenuProjectEdit = New DevExpress.XtraBars.BarButtonItem()
        Me.popupmenuProjectPrint = New DevExpress.XtraBars.BarButtonItem()
        Me.popupmenuProjectActivate = New DevExpress.XtraBars.BarButtonItem()
        Me.popupmenuProjectDeactivate = New DevExpress.XtraBars.BarButtonItem()
        Me.popupmenuProjectCopy = New DevExpress.XtraBars.BarButtonItem()
        Me.popupmenuProjectDocs = New DevExpress.XtraBars.BarButtonItem()
        Me.TM = New ObdaBex.Database.TransactionManager(Me.components)
        Me.MainPanel = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.PanelMain = New ObdaBex.Workspace.ElreVexScrollableControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.PanelCase = New DevExpress.XtraEditors.GroupControl()
        Me.Cases = New Centry.PersonCaseControl()
        Me.PanelCommunication = New DevExpress.XtraEditors.GroupControl()
        Me.Communication = New Centry.CommunicationContol()
        Me.TC = New ObdaBex.Workspace.ElreVexXtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.ElreVexXtraTabControl1 = New ObdaBex.Workspace.ElreVexXtraTabControl()
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage()
        Me.PopUpEmployer = New DevExpress.XtraEditors.PopupContainerControl()
        Me.ElreVexGroupControl1 = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.EmployerGrid = New DevExpress.XtraGrid.GridControl()
        Me.EmployerView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn28 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn29 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn30 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn31 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn32 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn33 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn34 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn35 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn67 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn68 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridView5 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.XtraTabPage7 = New DevExpress.XtraTab.XtraTabPage()
        Me.PopUpAdEarnings = New DevExpress.XtraEditors.PopupContainerControl()
        Me.ElreVexGroupControl8 = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.AdEarningsGrid = New DevExpress.XtraGrid.GridControl()
        Me.AdEarningsView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn40 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn41 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn69 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn39 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridView10 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.XtraTabPage8 = New DevExpress.XtraTab.XtraTabPage()
        Me.PopUpRealEstate = New DevExpress.XtraEditors.PopupContainerControl()
        Me.ElreVexGroupControl9 = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.RealEstateGrid = New DevExpress.XtraGrid.GridControl()
        Me.RealEstateView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn42 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn43 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn70 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn44 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridView11 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.XtraTabPage9 = New DevExpress.XtraTab.XtraTabPage()
        Me.PopUpMovableProperty = New DevExpress.XtraEditors.PopupContainerControl()
        Me.ElreVexGroupControl10 = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.MovablePropertyGrid = New DevExpress.XtraGrid.GridControl()
        Me.MovablePropertyView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn45 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn46 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn47 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn48 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn49 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn71 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn50 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridView12 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.XtraTabPage10 = New DevExpress.XtraTab.XtraTabPage()
        Me.PopUpLeadership = New DevExpress.XtraEditors.PopupContainerControl()
        Me.ElreVexGroupControl11 = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.LeadershipGrid = New DevExpress.XtraGrid.GridControl()
        Me.LeadershipView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn51 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.LeadershipPersonTypeEdit = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.GridColumn55 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn56 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn57 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn58 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn59 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn60 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridView14 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.XtraTabPage11 = New DevExpress.XtraTab.XtraTabPage()
        Me.PopUpAssets = New DevExpress.XtraEditors.PopupContainerControl()
        Me.ElreVexGroupControl12 = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.AssetsGrid = New DevExpress.XtraGrid.GridControl()
        Me.AssetsView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn63 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn64 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn65 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn66 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn75 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridView15 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.XtraTabPage12 = New DevExpress.XtraTab.XtraTabPage()
        Me.PopUpAccount = New DevExpress.XtraEditors.PopupContainerControl()
        Me.ElreVexGroupControl13 = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.AccountGrid = New DevExpress.XtraGrid.GridControl()
        Me.AccountView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn72 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn73 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn74 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridView17 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.XtraTabPage13 = New DevExpress.XtraTab.XtraTabPage()
        Me.PopUpData = New DevExpress.XtraEditors.PopupContainerControl()
        Me.ElreVexGroupControl14 = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.DataGrid = New DevExpress.XtraGrid.GridControl()
        Me.DataView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn61 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.DataDataTypeEdit = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.GridColumn62 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridView16 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.PagePersonOther = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelAdditionalDataPerson = New DevExpress.XtraEditors.PanelControl()
        Me.ElreVexDateEdit1 = New ObdaBex.Workspace.ElreVexDateEdit()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar7 = New DevExpress.XtraBars.Bar()
        Me.menu_employer_new = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_employer_edit = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_employer_delete = New DevExpress.XtraBars.BarButtonItem()
        Me.Bar10 = New DevExpress.XtraBars.Bar()
        Me.menu_AdEarnings_new = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_AdEarnings_edit = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_AdEarnings_delete = New DevExpress.XtraBars.BarButtonItem()
        Me.Bar11 = New DevExpress.XtraBars.Bar()
        Me.menu_RealEstate_new = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_RealEstate_edit = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_RealEstate_delete = New DevExpress.XtraBars.BarButtonItem()
        Me.Bar12 = New DevExpress.XtraBars.Bar()
        Me.menu_MovableProperty_new = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_MovableProperty_edit = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_MovableProperty_delete = New DevExpress.XtraBars.BarButtonItem()
        Me.Bar14 = New DevExpress.XtraBars.Bar()
        Me.menu_Leadership_new = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_Leadership_edit = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_Leadership_delete = New DevExpress.XtraBars.BarButtonItem()
        Me.Bar15 = New DevExpress.XtraBars.Bar()
        Me.menu_Assets_new = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_Assets_edit = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_Assets_delete = New DevExpress.XtraBars.BarButtonItem()
        Me.Bar16 = New DevExpress.XtraBars.Bar()
        Me.menu_Account_new = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_Account_edit = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_Account_delete = New DevExpress.XtraBars.BarButtonItem()
        Me.Bar17 = New DevExpress.XtraBars.Bar()
        Me.menu_Data_new = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_Data_edit = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_Data_delete = New DevExpress.XtraBars.BarButtonItem()
        Me.BarDockControl1 = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl2 = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl3 = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl4 = New DevExpress.XtraBars.BarDockControl()
        Me.barBtnAddStatus = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnStatusDelete = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnActionAdd = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnActionDelete = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnDocPos1 = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnDocPos2 = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnDocPos3 = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnDocPos4 = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_finance_debt_delete = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_finance_payment_add = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_finance_payment_edit = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_finance_payment_delete = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_status_new = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_status_edit = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_status_delete = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_substatus_new = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_substatus_edit = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_substatus_delete = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_action_new = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_action_edit = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_action_delete = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_action_refresh = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_action_print = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_communication_new = New DevExpress.XtraBars.BarSubItem()
        Me.menu_communication_email_new = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_communication_sms_new = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_communication_voice_new = New DevExpress.XtraBars.BarButtonItem()
        Me.BarToolbarsListItem1 = New DevExpress.XtraBars.BarToolbarsListItem()
        Me.menu_communication_resend = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_communication_refresh = New DevExpress.XtraBars.BarButtonItem()
        Me.ElreVexSpaceLabel12 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel16 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ChooserControl9 = New Centry.ChooserControl()
        Me.ElreVexCalcEdit1 = New ObdaBex.Workspace.ElreVexCalcEdit()
        Me.ElreVexSpaceLabel13 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ChooserControl2 = New Centry.ChooserControl()
        Me.MaritalStatus = New Centry.ChooserControl()
        Me.ElreVexSpaceLabel15 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel14 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ChooserControl1 = New Centry.ChooserControl()
        Me.PanelAdditionalDataCompany = New DevExpress.XtraEditors.PanelControl()
        Me.ElreVexSpaceLabel27 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ChooserControl6 = New Centry.ChooserControl()
        Me.ElreVexSpaceLabel23 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.pb_info_leadership_add = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.InfoLeadership = New DevExpress.XtraEditors.PopupContainerEdit()
        Me.PageCompanyAsset = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelAssetPerson = New DevExpress.XtraEditors.PanelControl()
        Me.ElreVexSpaceLabel34 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.InfoMovableProperty = New DevExpress.XtraEditors.PopupContainerEdit()
        Me.InfoEmployer = New DevExpress.XtraEditors.PopupContainerEdit()
        Me.ElreVexSpaceLabel35 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel37 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.pb_info_RealEstate_add = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_info_employer_add = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.InfoRealEstate = New DevExpress.XtraEditors.PopupContainerEdit()
        Me.InfoAdEarnings = New DevExpress.XtraEditors.PopupContainerEdit()
        Me.pb_info_AdEarnings_add = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_info_MovableProperty_add = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.ElreVexSpaceLabel36 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.PanelAssetCompany = New DevExpress.XtraEditors.PanelControl()
        Me.InfoAccount = New DevExpress.XtraEditors.PopupContainerEdit()
        Me.ElreVexSpaceLabel4 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.pb_info_account_add = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.ElreVexSpaceLabel24 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.InfoAssets = New DevExpress.XtraEditors.PopupContainerEdit()
        Me.pb_info_assets_add = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.popupContainerRecordHistory = New DevExpress.XtraBars.PopupControlContainer(Me.components)
        Me.PersonHistory = New Centry.PersonRecordHistoryControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.PageMainData = New DevExpress.XtraTab.XtraTabPage()
        Me.MainGroup = New DevExpress.XtraEditors.GroupControl()
        Me.ElreVexSpaceLabel21 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.PersonType = New Centry.ChooserControl()
        Me.PanelAsset = New DevExpress.XtraEditors.PanelControl()
        Me.PanelName = New DevExpress.XtraEditors.PanelControl()
        Me.pb_record_history = New ObdaBex.Workspace.ElreVexDropDownButton()
        Me.lblName = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel9 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.DebtorStatus = New Centry.ChooserControl()
        Me.ElreVexSpaceLabel5 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel48 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel10 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.IdNumber2 = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.ElreVexSpaceLabel38 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.City = New Centry.ChooserControl()
        Me.txtName = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.ElreVexSpaceLabel1 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel2 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel11 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.IdNumber = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.ImportanceStatus = New Centry.ChooserControl()
        Me.ResidenceCity = New Centry.ChooserControl()
        Me.ResidenceAddress = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.ElreVexSpaceLabel39 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.InfoCellPhone = New DevExpress.XtraEditors.PopupContainerEdit()
        Me.ElreVexSpaceLabel7 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.InfoEmail = New DevExpress.XtraEditors.PopupContainerEdit()
        Me.InfoPhone = New DevExpress.XtraEditors.PopupContainerEdit()
        Me.ElreVexSpaceLabel3 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.Address = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.PersonBehavior = New Centry.ChooserControl()
        Me.ElreVexSpaceLabel22 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.pb_add_record = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_info_data_add = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.PanelAdditionalData = New DevExpress.XtraEditors.PanelControl()
        Me.PageExtendedFields = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelExtFields = New ObdaBex.Workspace.ElreVexScrollableControl()
        CType(Me.BM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainPanel.SuspendLayout()
        Me.PanelMain.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl1.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.Panel1.SuspendLayout()
        CType(Me.SplitContainerControl1.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.Panel2.SuspendLayout()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.PanelCase, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelCase.SuspendLayout()
        CType(Me.PanelCommunication, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelCommunication.SuspendLayout()
        CType(Me.TC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TC.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.ElreVexXtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexXtraTabControl1.SuspendLayout()
        Me.XtraTabPage4.SuspendLayout()
        CType(Me.PopUpEmployer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PopUpEmployer.SuspendLayout()
        CType(Me.ElreVexGroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexGroupControl1.SuspendLayout()
        CType(Me.EmployerGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmployerView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage7.SuspendLayout()
        CType(Me.PopUpAdEarnings, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PopUpAdEarnings.SuspendLayout()
        CType(Me.ElreVexGroupControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexGroupControl8.SuspendLayout()
        CType(Me.AdEarningsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AdEarningsView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage8.SuspendLayout()
        CType(Me.PopUpRealEstate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PopUpRealEstate.SuspendLayout()
        CType(Me.ElreVexGroupControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexGroupControl9.SuspendLayout()
        CType(Me.RealEstateGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RealEstateView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage9.SuspendLayout()
        CType(Me.PopUpMovableProperty, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PopUpMovableProperty.SuspendLayout()
        CType(Me.ElreVexGroupControl10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexGroupControl10.SuspendLayout()
        CType(Me.MovablePropertyGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MovablePropertyView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage10.SuspendLayout()
        CType(Me.PopUpLeadership, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PopUpLeadership.SuspendLayout()
        CType(Me.ElreVexGroupControl11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexGroupControl11.SuspendLayout()
        CType(Me.LeadershipGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LeadershipView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LeadershipPersonTypeEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage11.SuspendLayout()
        CType(Me.PopUpAssets, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PopUpAssets.SuspendLayout()
        CType(Me.ElreVexGroupControl12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexGroupControl12.SuspendLayout()
        CType(Me.AssetsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AssetsView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage12.SuspendLayout()
        CType(Me.PopUpAccount, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PopUpAccount.SuspendLayout()
        CType(Me.ElreVexGroupControl13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexGroupControl13.SuspendLayout()
        CType(Me.AccountGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccountView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage13.SuspendLayout()
        CType(Me.PopUpData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PopUpData.SuspendLayout()
        CType(Me.ElreVexGroupControl14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexGroupControl14.SuspendLayout()
        CType(Me.DataGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataDataTypeEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PagePersonOther.SuspendLayout()
        CType(Me.PanelAdditionalDataPerson, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelAdditionalDataPerson.SuspendLayout()
        CType(Me.ElreVexDateEdit1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexDateEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexCalcEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelAdditionalDataCompany, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelAdditionalDataCompany.SuspendLayout()
        CType(Me.InfoLeadership.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PageCompanyAsset.SuspendLayout()
        CType(Me.PanelAssetPerson, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelAssetPerson.SuspendLayout()
        CType(Me.InfoMovableProperty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InfoEmployer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InfoRealEstate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InfoAdEarnings.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelAssetCompany, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelAssetCompany.SuspendLayout()
        CType(Me.InfoAccount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InfoAssets.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.popupContainerRecordHistory, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.popupContainerRecordHistory.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.PageMainData.SuspendLayout()
        CType(Me.MainGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainGroup.SuspendLayout()
        CType(Me.PanelAsset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelName, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelName.SuspendLayout()
        CType(Me.IdNumber2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IdNumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResidenceAddress.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InfoCellPhone.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InfoEmail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InfoPhone.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Address.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelAdditionalData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PageExtendedFields.SuspendLayout()
        Me.SuspendLayout()
        '
        'BM
        '
        Me.BM.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar2})
        Me.BM.DockControls.Add(Me.barDockControlTop)
        Me.BM.DockControls.Add(Me.barDockControlBottom)
        Me.BM.DockControls.Add(Me.barDockControlLeft)
        Me.BM.DockControls.Add(Me.barDockControlRight)
        Me.BM.DockControls.Add(Me.StandaloneBarDockControl15)
        Me.BM.DockControls.Add(Me.StandaloneBarDockControl5)
        Me.BM.DockControls.Add(Me.StandaloneBarDockControl8)
        Me.BM.DockControls.Add(Me.StandaloneBarDockControl9)
        Me.BM.DockControls.Add(Me.StandaloneBarDockControl10)
        Me.BM.DockControls.Add(Me.StandaloneBarDockControl12)
        Me.BM.DockControls.Add(Me.StandaloneBarDockControl13)
        Me.BM.DockControls.Add(Me.StandaloneBarDockControl14)
        Me.BM.Form = Me
        Me.BM.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.popupmenuProjectNew, Me.popupmenuProjectEdit, Me.popupmenuProjectPrint, Me.popupmenuProjectActivate, Me.popupmenuProjectDeactivate, Me.popupmenuProjectCopy, Me.popupmenuProjectDocs, Me.barBtnClose, Me.barBtnSave, Me.menu_save_continue, Me.menu_email, Me.menu_sms, Me.menu_phone, Me.pb_data_check_required})
        Me.BM.MaxItemId = 21
        '
        'Bar2
        '
        Me.Bar2.BarName = "Tools"
        Me.Bar2.DockCol = 0
        Me.Bar2.DockRow = 0
        Me.Bar2.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar2.FloatLocation = New System.Drawing.Point(56, 136)
        Me.Bar2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.barBtnClose, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.barBtnSave, "", True, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(Me.menu_save_continue), New DevExpress.XtraBars.LinkPersistInfo(Me.menu_phone, True), New DevExpress.XtraBars.LinkPersistInfo(Me.menu_email), New DevExpress.XtraBars.LinkPersistInfo(Me.menu_sms), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_data_check_required, True)})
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
        Me.barBtnClose.Id = 13
        Me.barBtnClose.ImageOptions.Image = My.Resources.Resources.exit_32
        Me.barBtnClose.Name = "barBtnClose"
        '
        'barBtnSave
        '
        Me.barBtnSave.Caption = "Spremi"
        Me.barBtnSave.Id = 15
        Me.barBtnSave.ImageOptions.Image = CType(resources.GetObject("barBtnSave.ImageOptions.Image"), System.Drawing.Image)
        Me.barBtnSave.Name = "barBtnSave"
        '
        'menu_save_continue
        '
        Me.menu_save_continue.Caption = "Spremi i nastavi"
        Me.menu_save_continue.Id = 16
        Me.menu_save_continue.ImageOptions.Image = My.Resources.Resources.save_32
        Me.menu_save_continue.Name = "menu_save_continue"
        Me.menu_save_continue.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_phone
        '
        Me.menu_phone.Caption = "Poziv"
        Me.menu_phone.Id = 19
        Me.menu_phone.ImageOptions.Image = My.Resources.Resources.ios_call_centar_32
        Me.menu_phone.Name = "menu_phone"
        Me.menu_phone.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        Me.menu_phone.Visibility = DevExpress.XtraBars.BarItemVisibility.OnlyInCustomizing
        '
        'menu_email
        '
        Me.menu_email.Caption = "E-Mail"
        Me.menu_email.Id = 17
        Me.menu_email.ImageOptions.Image = My.Resources.Resources.ios_mail_32
        Me.menu_email.Name = "menu_email"
        Me.menu_email.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        Me.menu_email.Visibility = DevExpress.XtraBars.BarItemVisibility.OnlyInCustomizing
        '
        'menu_sms
        '
        Me.menu_sms.Caption = "SMS"
        Me.menu_sms.Id = 18
        Me.menu_sms.ImageOptions.Image = My.Resources.Resources.ios_sms_32
        Me.menu_sms.Name = "menu_sms"
        Me.menu_sms.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        Me.menu_sms.Visibility = DevExpress.XtraBars.BarItemVisibility.OnlyInCustomizing
        '
        'pb_data_check_required
        '
        Me.pb_data_check_required.Caption = "Provjera podataka osobe je završena"
        Me.pb_data_check_required.Id = 20
        Me.pb_data_check_required.ImageOptions.Image = My.Resources.Resources.user_data_check_32
        Me.pb_data_check_required.Name = "pb_data_check_required"
        Me.pb_data_check_required.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        Me.pb_data_check_required.Visibility = DevExpress.XtraBars.BarItemVisibility.OnlyInCustomizing
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BM
        Me.barDockControlTop.Size = New System.Drawing.Size(1389, 40)
        Me.TM.SettmBindableProperty(Me.barDockControlTop, "")
        Me.TM.SettmColumnName(Me.barDockControlTop, "")
        Me.TM.SettmDataFormatString(Me.barDockControlTop, "")
        Me.TM.SettmDefaultValue(Me.barDockControlTop, "")
        Me.TM.SettmGroupBy(Me.barDockControlTop, "")
        Me.TM.SettmHaving(Me.barDockControlTop, "")
        Me.TM.SettmNullValue(Me.barDockControlTop, "")
        Me.TM.SettmSelectExpression(Me.barDockControlTop, "")
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 744)
        Me.barDockControlBottom.Manager = Me.BM
        Me.barDockControlBottom.Size = New System.Drawing.Size(1389, 0)
        Me.TM.SettmBindableProperty(Me.barDockControlBottom, "")
        Me.TM.SettmColumnName(Me.barDockControlBottom, "")
        Me.TM.SettmDataFormatString(Me.barDockControlBottom, "")
        Me.TM.SettmDefaultValue(Me.barDockControlBottom, "")
        Me.TM.SettmGroupBy(Me.barDockControlBottom, "")
        Me.TM.SettmHaving(Me.barDockControlBottom, "")
        Me.TM.SettmNullValue(Me.barDockControlBottom, "")
        Me.TM.SettmSelectExpression(Me.barDockControlBottom, "")
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 40)
        Me.barDockControlLeft.Manager = Me.BM
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 704)
        Me.TM.SettmBindableProperty(Me.barDockControlLeft, "")
        Me.TM.SettmColumnName(Me.barDockControlLeft, "")
        Me.TM.SettmDataFormatString(Me.barDockControlLeft, "")
        Me.TM.SettmDefaultValue(Me.barDockControlLeft, "")
        Me.TM.SettmGroupBy(Me.barDockControlLeft, "")
        Me.TM.SettmHaving(Me.barDockControlLeft, "")
        Me.TM.SettmNullValue(Me.barDockControlLeft, "")
        Me.TM.SettmSelectExpression(Me.barDockControlLeft, "")
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1389, 40)
        Me.barDockControlRight.Manager = Me.BM
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 704)
        Me.TM.SettmBindableProperty(Me.barDockControlRight, "")
        Me.TM.SettmColumnName(Me.barDockControlRight, "")
        Me.TM.SettmDataFormatString(Me.barDockControlRight, "")
        Me.TM.SettmDefaultValue(Me.barDockControlRight, "")
        Me.TM.SettmGroupBy(Me.barDockControlRight, "")
        Me.TM.SettmHaving(Me.barDockControlRight, "")
        Me.TM.SettmNullValue(Me.barDockControlRight, "")
        Me.TM.SettmSelectExpression(Me.barDockControlRight, "")
        '
        'StandaloneBarDockControl15
        '
        Me.StandaloneBarDockControl15.AutoSize = True
        Me.StandaloneBarDockControl15.CausesValidation = False
        Me.StandaloneBarDockControl15.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl15.Location = New System.Drawing.Point(2, 23)
        Me.StandaloneBarDockControl15.Manager = Me.BarManager1
        Me.StandaloneBarDockControl15.Name = "StandaloneBarDockControl15"
        Me.StandaloneBarDockControl15.Size = New System.Drawing.Size(971, 24)
        Me.StandaloneBarDockControl15.Text = "StandaloneBarDockControl15"
        Me.TM.SettmBindableProperty(Me.StandaloneBarDockControl15, "")
        Me.TM.SettmColumnName(Me.StandaloneBarDockControl15, "")
        Me.TM.SettmDataFormatString(Me.StandaloneBarDockControl15, "")
        Me.TM.SettmDefaultValue(Me.StandaloneBarDockControl15, "")
        Me.TM.SettmGroupBy(Me.StandaloneBarDockControl15, "")
        Me.TM.SettmHaving(Me.StandaloneBarDockControl15, "")
        Me.TM.SettmNullValue(Me.StandaloneBarDockControl15, "")
        Me.TM.SettmSelectExpression(Me.StandaloneBarDockControl15, "")
        '
        'StandaloneBarDockControl5
        '
        Me.StandaloneBarDockControl5.CausesValidation = False
        Me.StandaloneBarDockControl5.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl5.Location = New System.Drawing.Point(2, 23)
        Me.StandaloneBarDockControl5.Manager = Me.BarManager1
        Me.StandaloneBarDockControl5.Name = "StandaloneBarDockControl5"
        Me.StandaloneBarDockControl5.Size = New System.Drawing.Size(971, 39)
        Me.StandaloneBarDockControl5.Text = "StandaloneBarDockControl5"
        Me.TM.SettmBindableProperty(Me.StandaloneBarDockControl5, "")
        Me.TM.SettmColumnName(Me.StandaloneBarDockControl5, "")
        Me.TM.SettmDataFormatString(Me.StandaloneBarDockControl5, "")
        Me.TM.SettmDefaultValue(Me.StandaloneBarDockControl5, "")
        Me.TM.SettmGroupBy(Me.StandaloneBarDockControl5, "")
        Me.TM.SettmHaving(Me.StandaloneBarDockControl5, "")
        Me.TM.SettmNullValue(Me.StandaloneBarDockControl5, "")
        Me.TM.SettmSelectExpression(Me.StandaloneBarDockControl5, "")
        '
        'StandaloneBarDockControl8
        '
        Me.StandaloneBarDockControl8.AutoSize = True
        Me.StandaloneBarDockControl8.CausesValidation = False
        Me.StandaloneBarDockControl8.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl8.Location = New System.Drawing.Point(2, 23)
        Me.StandaloneBarDockControl8.Manager = Me.BarManager1
        Me.StandaloneBarDockControl8.Name = "StandaloneBarDockControl8"
        Me.StandaloneBarDockControl8.Size = New System.Drawing.Size(971, 24)
        Me.StandaloneBarDockControl8.Text = "StandaloneBarDockControl8"
        Me.TM.SettmBindableProperty(Me.StandaloneBarDockControl8, "")
        Me.TM.SettmColumnName(Me.StandaloneBarDockControl8, "")
        Me.TM.SettmDataFormatString(Me.StandaloneBarDockControl8, "")
        Me.TM.SettmDefaultValue(Me.StandaloneBarDockControl8, "")
        Me.TM.SettmGroupBy(Me.StandaloneBarDockControl8, "")
        Me.TM.SettmHaving(Me.StandaloneBarDockControl8, "")
        Me.TM.SettmNullValue(Me.StandaloneBarDockControl8, "")
        Me.TM.SettmSelectExpression(Me.StandaloneBarDockControl8, "")
        '
        'StandaloneBarDockControl9
        '
        Me.StandaloneBarDockControl9.AutoSize = True
        Me.StandaloneBarDockControl9.CausesValidation = False
        Me.StandaloneBarDockControl9.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl9.Location = New System.Drawing.Point(2, 23)
        Me.StandaloneBarDockControl9.Manager = Me.BarManager1
        Me.StandaloneBarDockControl9.Name = "StandaloneBarDockControl9"
        Me.StandaloneBarDockControl9.Size = New System.Drawing.Size(971, 24)
        Me.StandaloneBarDockControl9.Text = "StandaloneBarDockControl9"
        Me.TM.SettmBindableProperty(Me.StandaloneBarDockControl9, "")
        Me.TM.SettmColumnName(Me.StandaloneBarDockControl9, "")
        Me.TM.SettmDataFormatString(Me.StandaloneBarDockControl9, "")
        Me.TM.SettmDefaultValue(Me.StandaloneBarDockControl9, "")
        Me.TM.SettmGroupBy(Me.StandaloneBarDockControl9, "")
        Me.TM.SettmHaving(Me.StandaloneBarDockControl9, "")
        Me.TM.SettmNullValue(Me.StandaloneBarDockControl9, "")
        Me.TM.SettmSelectExpression(Me.StandaloneBarDockControl9, "")
        '
        'StandaloneBarDockControl10
        '
        Me.StandaloneBarDockControl10.AutoSize = True
        Me.StandaloneBarDockControl10.CausesValidation = False
        Me.StandaloneBarDockControl10.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl10.Location = New System.Drawing.Point(2, 23)
        Me.StandaloneBarDockControl10.Manager = Me.BarManager1
        Me.StandaloneBarDockControl10.Name = "StandaloneBarDockControl10"
        Me.StandaloneBarDockControl10.Size = New System.Drawing.Size(971, 24)
        Me.StandaloneBarDockControl10.Text = "StandaloneBarDockControl10"
        Me.TM.SettmBindableProperty(Me.StandaloneBarDockControl10, "")
        Me.TM.SettmColumnName(Me.StandaloneBarDockControl10, "")
        Me.TM.SettmDataFormatString(Me.StandaloneBarDockControl10, "")
        Me.TM.SettmDefaultValue(Me.StandaloneBarDockControl10, "")
        Me.TM.SettmGroupBy(Me.StandaloneBarDockControl10, "")
        Me.TM.SettmHaving(Me.StandaloneBarDockControl10, "")
        Me.TM.SettmNullValue(Me.StandaloneBarDockControl10, "")
        Me.TM.SettmSelectExpression(Me.StandaloneBarDockControl10, "")
        '
        'StandaloneBarDockControl12
        '
        Me.StandaloneBarDockControl12.AutoSize = True
        Me.StandaloneBarDockControl12.CausesValidation = False
        Me.StandaloneBarDockControl12.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl12.Location = New System.Drawing.Point(2, 23)
        Me.StandaloneBarDockControl12.Manager = Me.BarManager1
        Me.StandaloneBarDockControl12.Name = "StandaloneBarDockControl12"
        Me.StandaloneBarDockControl12.Size = New System.Drawing.Size(971, 24)
        Me.StandaloneBarDockControl12.Text = "StandaloneBarDockControl12"
        Me.TM.SettmBindableProperty(Me.StandaloneBarDockControl12, "")
        Me.TM.SettmColumnName(Me.StandaloneBarDockControl12, "")
        Me.TM.SettmDataFormatString(Me.StandaloneBarDockControl12, "")
        Me.TM.SettmDefaultValue(Me.StandaloneBarDockControl12, "")
        Me.TM.SettmGroupBy(Me.StandaloneBarDockControl12, "")
        Me.TM.SettmHaving(Me.StandaloneBarDockControl12, "")
        Me.TM.SettmNullValue(Me.StandaloneBarDockControl12, "")
        Me.TM.SettmSelectExpression(Me.StandaloneBarDockControl12, "")
        '
        'StandaloneBarDockControl13
        '
        Me.StandaloneBarDockControl13.AutoSize = True
        Me.StandaloneBarDockControl13.CausesValidation = False
        Me.StandaloneBarDockControl13.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl13.Location = New System.Drawing.Point(2, 23)
        Me.StandaloneBarDockControl13.Manager = Me.BarManager1
        Me.StandaloneBarDockControl13.Name = "StandaloneBarDockControl13"
        Me.StandaloneBarDockControl13.Size = New System.Drawing.Size(971, 24)
        Me.StandaloneBarDockControl13.Text = "StandaloneBarDockControl13"
        Me.TM.SettmBindableProperty(Me.StandaloneBarDockControl13, "")
        Me.TM.SettmColumnName(Me.StandaloneBarDockControl13, "")
        Me.TM.SettmDataFormatString(Me.StandaloneBarDockControl13, "")
        Me.TM.SettmDefaultValue(Me.StandaloneBarDockControl13, "")
        Me.TM.SettmGroupBy(Me.StandaloneBarDockControl13, "")
        Me.TM.SettmHaving(Me.StandaloneBarDockControl13, "")
        Me.TM.SettmNullValue(Me.StandaloneBarDockControl13, "")
        Me.TM.SettmSelectExpression(Me.StandaloneBarDockControl13, "")
        '
        'StandaloneBarDockControl14
        '
        Me.StandaloneBarDockControl14.AutoSize = True
        Me.StandaloneBarDockControl14.CausesValidation = False
        Me.StandaloneBarDockControl14.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl14.Location = New System.Drawing.Point(2, 23)
        Me.StandaloneBarDockControl14.Manager = Me.BarManager1
        Me.StandaloneBarDockControl14.Name = "StandaloneBarDockControl14"
        Me.StandaloneBarDockControl14.Size = New System.Drawing.Size(971, 24)
        Me.StandaloneBarDockControl14.Text = "StandaloneBarDockControl14"
        Me.TM.SettmBindableProperty(Me.StandaloneBarDockControl14, "")
        Me.TM.SettmColumnName(Me.StandaloneBarDockControl14, "")
        Me.TM.SettmDataFormatString(Me.StandaloneBarDockControl14, "")
        Me.TM.SettmDefaultValue(Me.StandaloneBarDockControl14, "")
        Me.TM.SettmGroupBy(Me.StandaloneBarDockControl14, "")
        Me.TM.SettmHaving(Me.StandaloneBarDockControl14, "")
        Me.TM.SettmNullValue(Me.StandaloneBarDockControl14, "")
        Me.TM.SettmSelectExpression(Me.StandaloneBarDockControl14, "")
        '
        'popupmenuProjectNew
        '
        Me.popupmenuProjectNew.Caption = "Novi projekt"
        Me.popupmenuProjectNew.Id = 4
        Me.popupmenuProjectNew.ImageOptions.Image = My.Resources.Resources.project_add_16
        Me.popupmenuProjectNew.Name = "popupmenuProjectNew"
        '
        'popupmenuProjectEdit
        '
        Me.popupmenuProjectEdit.Caption = "Ažuriraj projekt"
        Me.popupmenuProjectEdit.Id = 5
        Me.popupmenuProjectEdit.ImageOptions.Image = My.Resources.Resources.project_open_16
        Me.popupmenuProjectEdit.Name = "popupmenuProjectEdit"
        '
        'popupmenuProjectPrint
        '
        Me.popupmenuProjectPrint.Caption = "Ispis"
        Me.popupmenuProjectPrint.Id = 6
        Me.popupmenuProjectPrint.ImageOptions.Image = My.Resources.Resources.printer_16
        Me.popupmenuProjectPrint.Name = "popupmenuProjectPrint"
        '
        'popupmenuProjectActivate
        '
        Me.popupmenuProjectActivate.Caption = "Aktiviraj projekt"
        Me.popupmenuProjectActivate.Id = 7
        Me.popupmenuProjectActivate.ImageOptions.Image = My.Resources.Resources.bullet_green_16
        Me.popupmenuProjectActivate.Name = "popupmenuProjectActivate"
        '
        'popupmenuProjectDeactivate
        '
        Me.popupmenuProjectDeactivate.Caption = "Deaktiviraj projekt"
        Me.popupmenuProjectDeactivate.Id = 8
        Me.popupmenuProjectDeactivate.ImageOptions.Image = My.Resources.Resources.bullet_red_16
        Me.popupmenuProjectDeactivate.Name = "popupmenuProjectDeactivate"
        '
        'popupmenuProjectCopy
        '
        Me.popupmenuProjectCopy.Caption = "Kopiraj projekt"
        Me.popupmenuProjectCopy.Id = 9
        Me.popupmenuProjectCopy.ImageOptions.Image = My.Resources.Resources.copy_16
        Me.popupmenuProjectCopy.Name = "popupmenuProjectCopy"
        '
        'popupmenuProjectDocs
        '
        Me.popupmenuProjectDocs.Caption = "Dokumenti"
        Me.popupmenuProjectDocs.Id = 12
        Me.popupmenuProjectDocs.ImageOptions.Image = My.Resources.Resources.file_16
        Me.popupmenuProjectDocs.Name = "popupmenuProjectDocs"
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
        Me.TM.TableViewName = "person"
        '
        'MainPanel
        '
        Me.MainPanel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.MainPanel.Controls.Add(Me.PanelMain)
        Me.MainPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainPanel.Location = New System.Drawing.Point(0, 40)
        Me.MainPanel.Name = "MainPanel"
        Me.MainPanel.Size = New System.Drawing.Size(1389, 704)
        Me.MainPanel.TabIndex = 345
        Me.TM.SettmBindableProperty(Me.MainPanel, "")
        Me.TM.SettmColumnName(Me.MainPanel, "")
        Me.TM.SettmDataFormatString(Me.MainPanel, "")
        Me.TM.SettmDefaultValue(Me.MainPanel, "")
        Me.TM.SettmGroupBy(Me.MainPanel, "")
        Me.TM.SettmHaving(Me.MainPanel, "")
        Me.TM.SettmNullValue(Me.MainPanel, "")
        Me.TM.SettmSelectExpression(Me.MainPanel, "")
        '
        'PanelMain
        '
        Me.PanelMain.Controls.Add(Me.PanelControl2)
        Me.PanelMain.Controls.Add(Me.PanelControl1)
        Me.PanelMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelMain.Location = New System.Drawing.Point(0, 0)
        Me.PanelMain.Name = "PanelMain"
        Me.PanelMain.Size = New System.Drawing.Size(1389, 704)
        Me.PanelMain.TabIndex = 211
        Me.TM.SettmBindableProperty(Me.PanelMain, "")
        Me.TM.SettmColumnName(Me.PanelMain, "")
        Me.TM.SettmDataFormatString(Me.PanelMain, "")
        Me.TM.SettmDefaultValue(Me.PanelMain, "")
        Me.TM.SettmGroupBy(Me.PanelMain, "")
        Me.TM.SettmHaving(Me.PanelMain, "")
        Me.TM.SettmNullValue(Me.PanelMain, "")
        Me.TM.SettmSelectExpression(Me.PanelMain, "")
        '
        'PanelControl2
        '
        Me.PanelControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl2.Controls.Add(Me.SplitContainerControl1)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl2.Location = New System.Drawing.Point(458, 0)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Padding = New System.Windows.Forms.Padding(5)
        Me.PanelControl2.Size = New System.Drawing.Size(931, 704)
        Me.PanelControl2.TabIndex = 15
        Me.TM.SettmBindableProperty(Me.PanelControl2, "")
        Me.TM.SettmColumnName(Me.PanelControl2, "")
        Me.TM.SettmDataFormatString(Me.PanelControl2, "")
        Me.TM.SettmDefaultValue(Me.PanelControl2, "")
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub

End Class
