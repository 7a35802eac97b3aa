Partial Class PersonControl
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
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
        Me.StandaloneBarDockControl5 = New DevExpress.XtraBars.StandaloneBarDockControl()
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
        Me.StandaloneBarDockControl8 = New DevExpress.XtraBars.StandaloneBarDockControl()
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
        Me.StandaloneBarDockControl9 = New DevExpress.XtraBars.StandaloneBarDockControl()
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
        Me.StandaloneBarDockControl10 = New DevExpress.XtraBars.StandaloneBarDockControl()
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
        Me.LeadershipStandaloneBarControl = New DevExpress.XtraBars.StandaloneBarDockControl()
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
        Me.StandaloneBarDockControl13 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.XtraTabPage12 = New DevExpress.XtraTab.XtraTabPage()
        Me.PopUpAccount = New DevExpress.XtraEditors.PopupContainerControl()
        Me.ElreVexGroupControl13 = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.AccountGrid = New DevExpress.XtraGrid.GridControl()
        Me.AccountView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn72 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn73 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn74 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridView17 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.StandaloneBarDockControl14 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.XtraTabPage13 = New DevExpress.XtraTab.XtraTabPage()
        Me.PopUpData = New DevExpress.XtraEditors.PopupContainerControl()
        Me.ElreVexGroupControl14 = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.DataGrid = New DevExpress.XtraGrid.GridControl()
        Me.DataView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn61 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.DataDataTypeEdit = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.GridColumn62 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridView16 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.StandaloneBarDockControl15 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.PagePersonOther = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelAdditionalDataPerson = New DevExpress.XtraEditors.PanelControl()
        Me.ElreVexSpaceLabel13 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel16 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexCalcEdit1 = New ObdaBex.Workspace.ElreVexCalcEdit()
        Me.BM = New DevExpress.XtraBars.BarManager(Me.components)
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
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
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
        Me.ElreVexDateEdit1 = New ObdaBex.Workspace.ElreVexDateEdit()
        Me.ChooserControl2 = New Centry.ChooserControl()
        Me.ElreVexSpaceLabel12 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel15 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ChooserControl9 = New Centry.ChooserControl()
        Me.ChooserControl1 = New Centry.ChooserControl()
        Me.ElreVexSpaceLabel14 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.MaritalStatus = New Centry.ChooserControl()
        Me.PanelAdditionalDataCompany = New DevExpress.XtraEditors.PanelControl()
        Me.ElreVexSpaceLabel27 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ChooserControl6 = New Centry.ChooserControl()
        Me.InfoLeadership = New DevExpress.XtraEditors.PopupContainerEdit()
        Me.ElreVexSpaceLabel23 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.pb_info_leadership_add = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.PagePersonAsset = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelAssetPerson = New DevExpress.XtraEditors.PanelControl()
        Me.InfoEmployer = New DevExpress.XtraEditors.PopupContainerEdit()
        Me.ElreVexSpaceLabel37 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel34 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.pb_info_employer_add = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.InfoMovableProperty = New DevExpress.XtraEditors.PopupContainerEdit()
        Me.InfoAdEarnings = New DevExpress.XtraEditors.PopupContainerEdit()
        Me.ElreVexSpaceLabel35 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.pb_info_MovableProperty_add = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_info_RealEstate_add = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.ElreVexSpaceLabel36 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.InfoRealEstate = New DevExpress.XtraEditors.PopupContainerEdit()
        Me.pb_info_AdEarnings_add = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.PanelAssetCompany = New DevExpress.XtraEditors.PanelControl()
        Me.InfoAccount = New DevExpress.XtraEditors.PopupContainerEdit()
        Me.ElreVexSpaceLabel4 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.InfoAssets = New DevExpress.XtraEditors.PopupContainerEdit()
        Me.pb_info_assets_add = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.ElreVexSpaceLabel24 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.pb_info_account_add = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.PageOstalo = New DevExpress.XtraTab.XtraTabPage()
        Me.popupContainerRecordHistory = New DevExpress.XtraBars.PopupControlContainer(Me.components)
        Me.PersonHistory = New Centry.PersonRecordHistoryControl()
        Me.PanelMain = New ObdaBex.Workspace.ElreVexScrollableControl()
        Me.PanelAsset = New DevExpress.XtraEditors.PanelControl()
        Me.PanelAdditionalData = New DevExpress.XtraEditors.PanelControl()
        Me.PanelName = New DevExpress.XtraEditors.PanelControl()
        Me.IdNumber = New DevExpress.XtraEditors.LabelControl()
        Me.ResidenceAddress = New DevExpress.XtraEditors.LabelControl()
        Me.IdNumber2 = New DevExpress.XtraEditors.LabelControl()
        Me.Address = New DevExpress.XtraEditors.LabelControl()
        Me.PersonName = New DevExpress.XtraEditors.LabelControl()
        Me.pb_record_history = New ObdaBex.Workspace.ElreVexDropDownButton()
        Me.pb_change_name = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_add_record = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.lblName = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel9 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ChooserControl8 = New Centry.ChooserControl()
        Me.ElreVexSpaceLabel48 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel10 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel38 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.City = New Centry.ChooserControl()
        Me.ElreVexSpaceLabel2 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel11 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ChooserControl7 = New Centry.ChooserControl()
        Me.ResidenceCity = New Centry.ChooserControl()
        Me.ElreVexSpaceLabel39 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.InfoCellPhone = New DevExpress.XtraEditors.PopupContainerEdit()
        Me.ElreVexSpaceLabel7 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel1 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.InfoEmail = New DevExpress.XtraEditors.PopupContainerEdit()
        Me.InfoPhone = New DevExpress.XtraEditors.PopupContainerEdit()
        Me.ElreVexSpaceLabel3 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ChooserControl5 = New Centry.ChooserControl()
        Me.ElreVexSpaceLabel22 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel5 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.pb_info_data_add = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.PersonType = New Centry.ChooserControl()
        Me.ElreVexSpaceLabel21 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.TM = New ObdaBex.Database.TransactionManager(Me.components)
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
        CType(Me.ElreVexCalcEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexDateEdit1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexDateEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelAdditionalDataCompany, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelAdditionalDataCompany.SuspendLayout()
        CType(Me.InfoLeadership.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PagePersonAsset.SuspendLayout()
        CType(Me.PanelAssetPerson, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelAssetPerson.SuspendLayout()
        CType(Me.InfoEmployer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InfoMovableProperty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InfoAdEarnings.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InfoRealEstate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelAssetCompany, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelAssetCompany.SuspendLayout()
        CType(Me.InfoAccount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InfoAssets.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PageOstalo.SuspendLayout()
        CType(Me.popupContainerRecordHistory, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.popupContainerRecordHistory.SuspendLayout()
        Me.PanelMain.SuspendLayout()
        CType(Me.PanelAsset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelAdditionalData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelName, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelName.SuspendLayout()
        CType(Me.InfoCellPhone.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InfoEmail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InfoPhone.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TC
        '
        Me.TC.Location = New System.Drawing.Point(473, 27)
        Me.TC.Name = "TC"
        Me.TC.SelectedTabPage = Me.XtraTabPage1
        Me.TC.Size = New System.Drawing.Size(814, 713)
        Me.TC.TabIndex = 310
        Me.TC.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.PagePersonOther, Me.PagePersonAsset, Me.PageOstalo})
        Me.TM.SettmBindableProperty(Me.TC, "")
        Me.TM.SettmColumnName(Me.TC, "")
        Me.TM.SettmDataFormatString(Me.TC, "")
        Me.TM.SettmDefaultValue(Me.TC, "")
        Me.TM.SettmGroupBy(Me.TC, "")
        Me.TM.SettmHaving(Me.TC, "")
        Me.TM.SettmNullValue(Me.TC, "")
        Me.TM.SettmSelectExpression(Me.TC, "")
        Me.TC.Visible = False
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.ElreVexXtraTabControl1)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.PageVisible = False
        Me.XtraTabPage1.Size = New System.Drawing.Size(808, 685)
        Me.XtraTabPage1.Text = "Svaštara"
        Me.TM.SettmBindableProperty(Me.XtraTabPage1, "")
        Me.TM.SettmColumnName(Me.XtraTabPage1, "")
        Me.TM.SettmDataFormatString(Me.XtraTabPage1, "")
        Me.TM.SettmDefaultValue(Me.XtraTabPage1, "")
        Me.TM.SettmGroupBy(Me.XtraTabPage1, "")
        Me.TM.SettmHaving(Me.XtraTabPage1, "")
        Me.TM.SettmNullValue(Me.XtraTabPage1, "")
        Me.TM.SettmSelectExpression(Me.XtraTabPage1, "")
        '
        'ElreVexXtraTabControl1
        '
        Me.ElreVexXtraTabControl1.Location = New System.Drawing.Point(3, 23)
        Me.ElreVexXtraTabControl1.Name = "ElreVexXtraTabControl1"
        Me.ElreVexXtraTabControl1.SelectedTabPage = Me.XtraTabPage4
        Me.ElreVexXtraTabControl1.Size = New System.Drawing.Size(1025, 327)
        Me.ElreVexXtraTabControl1.TabIndex = 15
        Me.ElreVexXtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage4, Me.XtraTabPage7, Me.XtraTabPage8, Me.XtraTabPage9, Me.XtraTabPage10, Me.XtraTabPage11, Me.XtraTabPage12, Me.XtraTabPage13})
        Me.TM.SettmBindableProperty(Me.ElreVexXtraTabControl1, "")
        Me.TM.SettmColumnName(Me.ElreVexXtraTabControl1, "")
        Me.TM.SettmDataFormatString(Me.ElreVexXtraTabControl1, "")
        Me.TM.SettmDefaultValue(Me.ElreVexXtraTabControl1, "")
        Me.TM.SettmGroupBy(Me.ElreVexXtraTabControl1, "")
        Me.TM.SettmHaving(Me.ElreVexXtraTabControl1, "")
        Me.TM.SettmNullValue(Me.ElreVexXtraTabControl1, "")
        Me.TM.SettmSelectExpression(Me.ElreVexXtraTabControl1, "")
        '
        'XtraTabPage4
        '
        Me.XtraTabPage4.Controls.Add(Me.PopUpEmployer)
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.Size = New System.Drawing.Size(1019, 299)
        Me.XtraTabPage4.Text = "Poslodavac"
        Me.TM.SettmBindableProperty(Me.XtraTabPage4, "")
        Me.TM.SettmColumnName(Me.XtraTabPage4, "")
        Me.TM.SettmDataFormatString(Me.XtraTabPage4, "")
        Me.TM.SettmDefaultValue(Me.XtraTabPage4, "")
        Me.TM.SettmGroupBy(Me.XtraTabPage4, "")
        Me.TM.SettmHaving(Me.XtraTabPage4, "")
        Me.TM.SettmNullValue(Me.XtraTabPage4, "")
        Me.TM.SettmSelectExpression(Me.XtraTabPage4, "")
        '
        'PopUpEmployer
        '
        Me.PopUpEmployer.Controls.Add(Me.ElreVexGroupControl1)
        Me.PopUpEmployer.Location = New System.Drawing.Point(20, 19)
        Me.PopUpEmployer.Name = "PopUpEmployer"
        Me.PopUpEmployer.Size = New System.Drawing.Size(975, 232)
        Me.PopUpEmployer.TabIndex = 17
        Me.TM.SettmBindableProperty(Me.PopUpEmployer, "")
        Me.TM.SettmColumnName(Me.PopUpEmployer, "")
        Me.TM.SettmDataFormatString(Me.PopUpEmployer, "")
        Me.TM.SettmDefaultValue(Me.PopUpEmployer, "")
        Me.TM.SettmGroupBy(Me.PopUpEmployer, "")
        Me.TM.SettmHaving(Me.PopUpEmployer, "")
        Me.TM.SettmNullValue(Me.PopUpEmployer, "")
        Me.TM.SettmSelectExpression(Me.PopUpEmployer, "")
        '
        'ElreVexGroupControl1
        '
        Me.ElreVexGroupControl1.Controls.Add(Me.EmployerGrid)
        Me.ElreVexGroupControl1.Controls.Add(Me.StandaloneBarDockControl5)
        Me.ElreVexGroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ElreVexGroupControl1.Location = New System.Drawing.Point(0, 0)
        Me.ElreVexGroupControl1.Name = "ElreVexGroupControl1"
        Me.ElreVexGroupControl1.Size = New System.Drawing.Size(975, 232)
        Me.ElreVexGroupControl1.TabIndex = 0
        Me.ElreVexGroupControl1.Text = "Poslodavci"
        Me.TM.SettmBindableProperty(Me.ElreVexGroupControl1, "")
        Me.TM.SettmColumnName(Me.ElreVexGroupControl1, "")
        Me.TM.SettmDataFormatString(Me.ElreVexGroupControl1, "")
        Me.TM.SettmDefaultValue(Me.ElreVexGroupControl1, "")
        Me.TM.SettmGroupBy(Me.ElreVexGroupControl1, "")
        Me.TM.SettmHaving(Me.ElreVexGroupControl1, "")
        Me.TM.SettmNullValue(Me.ElreVexGroupControl1, "")
        Me.TM.SettmSelectExpression(Me.ElreVexGroupControl1, "")
        '
        'EmployerGrid
        '
        Me.EmployerGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.EmployerGrid.Location = New System.Drawing.Point(2, 59)
        Me.EmployerGrid.MainView = Me.EmployerView
        Me.EmployerGrid.Name = "EmployerGrid"
        Me.EmployerGrid.Size = New System.Drawing.Size(971, 171)
        Me.EmployerGrid.TabIndex = 10
        Me.TM.SettmBindableProperty(Me.EmployerGrid, "")
        Me.TM.SettmColumnName(Me.EmployerGrid, "")
        Me.TM.SettmDataFormatString(Me.EmployerGrid, "")
        Me.TM.SettmDefaultValue(Me.EmployerGrid, "")
        Me.TM.SettmGroupBy(Me.EmployerGrid, "")
        Me.TM.SettmHaving(Me.EmployerGrid, "")
        Me.TM.SettmNullValue(Me.EmployerGrid, "")
        Me.TM.SettmSelectExpression(Me.EmployerGrid, "")
        Me.EmployerGrid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.EmployerView, Me.GridView5})
        '
        'EmployerView
        '
        Me.EmployerView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn28, Me.GridColumn29, Me.GridColumn30, Me.GridColumn31, Me.GridColumn32, Me.GridColumn15, Me.GridColumn33, Me.GridColumn34, Me.GridColumn35, Me.GridColumn67, Me.GridColumn68})
        Me.EmployerView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.EmployerView.GridControl = Me.EmployerGrid
        Me.EmployerView.Name = "EmployerView"
        Me.EmployerView.OptionsBehavior.Editable = False
        Me.EmployerView.OptionsBehavior.ReadOnly = True
        Me.EmployerView.OptionsCustomization.AllowFilter = False
        Me.EmployerView.OptionsFilter.AllowColumnMRUFilterList = False
        Me.EmployerView.OptionsFilter.AllowFilterEditor = False
        Me.EmployerView.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.EmployerView.OptionsFilter.AllowMRUFilterList = False
        Me.EmployerView.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.EmployerView.OptionsView.EnableAppearanceEvenRow = True
        Me.EmployerView.OptionsView.EnableAppearanceOddRow = True
        Me.EmployerView.OptionsView.ShowGroupPanel = False
        Me.EmployerView.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumn28, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'GridColumn28
        '
        Me.GridColumn28.Caption = "Datum od"
        Me.GridColumn28.DisplayFormat.FormatString = "dd.MM.yyyy"
        Me.GridColumn28.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn28.FieldName = "employed_from"
        Me.GridColumn28.Name = "GridColumn28"
        Me.GridColumn28.OptionsColumn.AllowEdit = False
        Me.GridColumn28.OptionsColumn.FixedWidth = True
        Me.GridColumn28.OptionsColumn.ReadOnly = True
        Me.GridColumn28.Visible = True
        Me.GridColumn28.VisibleIndex = 0
        Me.GridColumn28.Width = 80
        '
        'GridColumn29
        '
        Me.GridColumn29.Caption = "Datum do"
        Me.GridColumn29.DisplayFormat.FormatString = "dd.MM.yyyy"
        Me.GridColumn29.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn29.FieldName = "employed_to"
        Me.GridColumn29.Name = "GridColumn29"
        Me.GridColumn29.OptionsColumn.AllowEdit = False
        Me.GridColumn29.OptionsColumn.FixedWidth = True
        Me.GridColumn29.OptionsColumn.ReadOnly = True
        Me.GridColumn29.Visible = True
        Me.GridColumn29.VisibleIndex = 1
        Me.GridColumn29.Width = 80
        '
        'GridColumn30
        '
        Me.GridColumn30.Caption = "Naziv"
        Me.GridColumn30.FieldName = "name"
        Me.GridColumn30.Name = "GridColumn30"
        Me.GridColumn30.OptionsColumn.AllowEdit = False
        Me.GridColumn30.OptionsColumn.ReadOnly = True
        Me.GridColumn30.Visible = True
        Me.GridColumn30.VisibleIndex = 2
        Me.GridColumn30.Width = 130
        '
        'GridColumn31
        '
        Me.GridColumn31.Caption = "Adresa"
        Me.GridColumn31.FieldName = "address"
        Me.GridColumn31.Name = "GridColumn31"
        Me.GridColumn31.OptionsColumn.AllowEdit = False
        Me.GridColumn31.OptionsColumn.ReadOnly = True
        Me.GridColumn31.Visible = True
        Me.GridColumn31.VisibleIndex = 3
        Me.GridColumn31.Width = 130
        '
        'GridColumn32
        '
        Me.GridColumn32.Caption = "Mjesto"
        Me.GridColumn32.FieldName = "city_name"
        Me.GridColumn32.Name = "GridColumn32"
        Me.GridColumn32.OptionsColumn.AllowEdit = False
        Me.GridColumn32.OptionsColumn.ReadOnly = True
        Me.GridColumn32.Visible = True
        Me.GridColumn32.VisibleIndex = 4
        Me.GridColumn32.Width = 130
        '
        'GridColumn15
        '
        Me.GridColumn15.Caption = "Pošta"
        Me.GridColumn15.FieldName = "city_zip"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.OptionsColumn.AllowEdit = False
        Me.GridColumn15.OptionsColumn.ReadOnly = True
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 5
        Me.GridColumn15.Width = 130
        '
        'GridColumn33
        '
        Me.GridColumn33.Caption = "Država"
        Me.GridColumn33.FieldName = "country_name"
        Me.GridColumn33.Name = "GridColumn33"
        Me.GridColumn33.OptionsColumn.AllowEdit = False
        Me.GridColumn33.OptionsColumn.ReadOnly = True
        Me.GridColumn33.Visible = True
        Me.GridColumn33.VisibleIndex = 6
        Me.GridColumn33.Width = 130
        '
        'GridColumn34
        '
        Me.GridColumn34.Caption = "OIB"
        Me.GridColumn34.FieldName = "serial_number"
        Me.GridColumn34.Name = "GridColumn34"
        Me.GridColumn34.OptionsColumn.AllowEdit = False
        Me.GridColumn34.OptionsColumn.ReadOnly = True
        Me.GridColumn34.Visible = True
        Me.GridColumn34.VisibleIndex = 7
        Me.GridColumn34.Width = 130
        '
        'GridColumn35
        '
        Me.GridColumn35.Caption = "Radno mjesto"
        Me.GridColumn35.FieldName = "work_name"
        Me.GridColumn35.Name = "GridColumn35"
        Me.GridColumn35.OptionsColumn.AllowEdit = False
        Me.GridColumn35.OptionsColumn.ReadOnly = True
        Me.GridColumn35.Visible = True
        Me.GridColumn35.VisibleIndex = 8
        Me.GridColumn35.Width = 141
        '
        'GridColumn67
        '
        Me.GridColumn67.Caption = "Telefon"
        Me.GridColumn67.FieldName = "phone"
        Me.GridColumn67.Name = "GridColumn67"
        Me.GridColumn67.Visible = True
        Me.GridColumn67.VisibleIndex = 9
        '
        'GridColumn68
        '
        Me.GridColumn68.Caption = "E-mail"
        Me.GridColumn68.FieldName = "email"
        Me.GridColumn68.Name = "GridColumn68"
        Me.GridColumn68.Visible = True
        Me.GridColumn68.VisibleIndex = 10
        '
        'GridView5
        '
        Me.GridView5.GridControl = Me.EmployerGrid
        Me.GridView5.Name = "GridView5"
        '
        'StandaloneBarDockControl5
        '
        Me.StandaloneBarDockControl5.CausesValidation = False
        Me.StandaloneBarDockControl5.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl5.Location = New System.Drawing.Point(2, 20)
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
        'XtraTabPage7
        '
        Me.XtraTabPage7.Controls.Add(Me.PopUpAdEarnings)
        Me.XtraTabPage7.Name = "XtraTabPage7"
        Me.XtraTabPage7.Size = New System.Drawing.Size(1019, 299)
        Me.XtraTabPage7.Text = "Dodatna primanja"
        Me.TM.SettmBindableProperty(Me.XtraTabPage7, "")
        Me.TM.SettmColumnName(Me.XtraTabPage7, "")
        Me.TM.SettmDataFormatString(Me.XtraTabPage7, "")
        Me.TM.SettmDefaultValue(Me.XtraTabPage7, "")
        Me.TM.SettmGroupBy(Me.XtraTabPage7, "")
        Me.TM.SettmHaving(Me.XtraTabPage7, "")
        Me.TM.SettmNullValue(Me.XtraTabPage7, "")
        Me.TM.SettmSelectExpression(Me.XtraTabPage7, "")
        '
        'PopUpAdEarnings
        '
        Me.PopUpAdEarnings.Controls.Add(Me.ElreVexGroupControl8)
        Me.PopUpAdEarnings.Location = New System.Drawing.Point(22, 33)
        Me.PopUpAdEarnings.Name = "PopUpAdEarnings"
        Me.PopUpAdEarnings.Size = New System.Drawing.Size(975, 232)
        Me.PopUpAdEarnings.TabIndex = 20
        Me.TM.SettmBindableProperty(Me.PopUpAdEarnings, "")
        Me.TM.SettmColumnName(Me.PopUpAdEarnings, "")
        Me.TM.SettmDataFormatString(Me.PopUpAdEarnings, "")
        Me.TM.SettmDefaultValue(Me.PopUpAdEarnings, "")
        Me.TM.SettmGroupBy(Me.PopUpAdEarnings, "")
        Me.TM.SettmHaving(Me.PopUpAdEarnings, "")
        Me.TM.SettmNullValue(Me.PopUpAdEarnings, "")
        Me.TM.SettmSelectExpression(Me.PopUpAdEarnings, "")
        '
        'ElreVexGroupControl8
        '
        Me.ElreVexGroupControl8.Controls.Add(Me.AdEarningsGrid)
        Me.ElreVexGroupControl8.Controls.Add(Me.StandaloneBarDockControl8)
        Me.ElreVexGroupControl8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ElreVexGroupControl8.Location = New System.Drawing.Point(0, 0)
        Me.ElreVexGroupControl8.Name = "ElreVexGroupControl8"
        Me.ElreVexGroupControl8.Size = New System.Drawing.Size(975, 232)
        Me.ElreVexGroupControl8.TabIndex = 0
        Me.ElreVexGroupControl8.Text = "Dodatna primanja"
        Me.TM.SettmBindableProperty(Me.ElreVexGroupControl8, "")
        Me.TM.SettmColumnName(Me.ElreVexGroupControl8, "")
        Me.TM.SettmDataFormatString(Me.ElreVexGroupControl8, "")
        Me.TM.SettmDefaultValue(Me.ElreVexGroupControl8, "")
        Me.TM.SettmGroupBy(Me.ElreVexGroupControl8, "")
        Me.TM.SettmHaving(Me.ElreVexGroupControl8, "")
        Me.TM.SettmNullValue(Me.ElreVexGroupControl8, "")
        Me.TM.SettmSelectExpression(Me.ElreVexGroupControl8, "")
        '
        'AdEarningsGrid
        '
        Me.AdEarningsGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AdEarningsGrid.Location = New System.Drawing.Point(2, 51)
        Me.AdEarningsGrid.MainView = Me.AdEarningsView
        Me.AdEarningsGrid.Name = "AdEarningsGrid"
        Me.AdEarningsGrid.Size = New System.Drawing.Size(971, 179)
        Me.AdEarningsGrid.TabIndex = 10
        Me.TM.SettmBindableProperty(Me.AdEarningsGrid, "")
        Me.TM.SettmColumnName(Me.AdEarningsGrid, "")
        Me.TM.SettmDataFormatString(Me.AdEarningsGrid, "")
        Me.TM.SettmDefaultValue(Me.AdEarningsGrid, "")
        Me.TM.SettmGroupBy(Me.AdEarningsGrid, "")
        Me.TM.SettmHaving(Me.AdEarningsGrid, "")
        Me.TM.SettmNullValue(Me.AdEarningsGrid, "")
        Me.TM.SettmSelectExpression(Me.AdEarningsGrid, "")
        Me.AdEarningsGrid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.AdEarningsView, Me.GridView10})
        '
        'AdEarningsView
        '
        Me.AdEarningsView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn40, Me.GridColumn41, Me.GridColumn69, Me.GridColumn39})
        Me.AdEarningsView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.AdEarningsView.GridControl = Me.AdEarningsGrid
        Me.AdEarningsView.Name = "AdEarningsView"
        Me.AdEarningsView.OptionsBehavior.Editable = False
        Me.AdEarningsView.OptionsBehavior.ReadOnly = True
        Me.AdEarningsView.OptionsCustomization.AllowFilter = False
        Me.AdEarningsView.OptionsFilter.AllowColumnMRUFilterList = False
        Me.AdEarningsView.OptionsFilter.AllowFilterEditor = False
        Me.AdEarningsView.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.AdEarningsView.OptionsFilter.AllowMRUFilterList = False
        Me.AdEarningsView.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.AdEarningsView.OptionsView.EnableAppearanceEvenRow = True
        Me.AdEarningsView.OptionsView.EnableAppearanceOddRow = True
        Me.AdEarningsView.OptionsView.ShowGroupPanel = False
        '
        'GridColumn40
        '
        Me.GridColumn40.Caption = "Naziv"
        Me.GridColumn40.FieldName = "name"
        Me.GridColumn40.Name = "GridColumn40"
        Me.GridColumn40.OptionsColumn.AllowEdit = False
        Me.GridColumn40.OptionsColumn.FixedWidth = True
        Me.GridColumn40.OptionsColumn.ReadOnly = True
        Me.GridColumn40.Visible = True
        Me.GridColumn40.VisibleIndex = 0
        Me.GridColumn40.Width = 250
        '
        'GridColumn41
        '
        Me.GridColumn41.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn41.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn41.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn41.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn41.Caption = "Iznos"
        Me.GridColumn41.DisplayFormat.FormatString = "n2"
        Me.GridColumn41.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn41.FieldName = "value"
        Me.GridColumn41.Name = "GridColumn41"
        Me.GridColumn41.OptionsColumn.FixedWidth = True
        Me.GridColumn41.Visible = True
        Me.GridColumn41.VisibleIndex = 1
        Me.GridColumn41.Width = 100
        '
        'GridColumn69
        '
        Me.GridColumn69.Caption = "Valuta"
        Me.GridColumn69.FieldName = "currency_code"
        Me.GridColumn69.Name = "GridColumn69"
        Me.GridColumn69.OptionsColumn.FixedWidth = True
        Me.GridColumn69.Visible = True
        Me.GridColumn69.VisibleIndex = 2
        Me.GridColumn69.Width = 80
        '
        'GridColumn39
        '
        Me.GridColumn39.Caption = "Opis"
        Me.GridColumn39.FieldName = "description"
        Me.GridColumn39.Name = "GridColumn39"
        Me.GridColumn39.Visible = True
        Me.GridColumn39.VisibleIndex = 3
        Me.GridColumn39.Width = 525
        '
        'GridView10
        '
        Me.GridView10.GridControl = Me.AdEarningsGrid
        Me.GridView10.Name = "GridView10"
        '
        'StandaloneBarDockControl8
        '
        Me.StandaloneBarDockControl8.AutoSize = True
        Me.StandaloneBarDockControl8.CausesValidation = False
        Me.StandaloneBarDockControl8.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl8.Location = New System.Drawing.Point(2, 20)
        Me.StandaloneBarDockControl8.Name = "StandaloneBarDockControl8"
        Me.StandaloneBarDockControl8.Size = New System.Drawing.Size(971, 31)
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
        'XtraTabPage8
        '
        Me.XtraTabPage8.Controls.Add(Me.PopUpRealEstate)
        Me.XtraTabPage8.Name = "XtraTabPage8"
        Me.XtraTabPage8.Size = New System.Drawing.Size(1019, 299)
        Me.XtraTabPage8.Text = "Nekretnine"
        Me.TM.SettmBindableProperty(Me.XtraTabPage8, "")
        Me.TM.SettmColumnName(Me.XtraTabPage8, "")
        Me.TM.SettmDataFormatString(Me.XtraTabPage8, "")
        Me.TM.SettmDefaultValue(Me.XtraTabPage8, "")
        Me.TM.SettmGroupBy(Me.XtraTabPage8, "")
        Me.TM.SettmHaving(Me.XtraTabPage8, "")
        Me.TM.SettmNullValue(Me.XtraTabPage8, "")
        Me.TM.SettmSelectExpression(Me.XtraTabPage8, "")
        '
        'PopUpRealEstate
        '
        Me.PopUpRealEstate.Controls.Add(Me.ElreVexGroupControl9)
        Me.PopUpRealEstate.Location = New System.Drawing.Point(22, 33)
        Me.PopUpRealEstate.Name = "PopUpRealEstate"
        Me.PopUpRealEstate.Size = New System.Drawing.Size(975, 232)
        Me.PopUpRealEstate.TabIndex = 21
        Me.TM.SettmBindableProperty(Me.PopUpRealEstate, "")
        Me.TM.SettmColumnName(Me.PopUpRealEstate, "")
        Me.TM.SettmDataFormatString(Me.PopUpRealEstate, "")
        Me.TM.SettmDefaultValue(Me.PopUpRealEstate, "")
        Me.TM.SettmGroupBy(Me.PopUpRealEstate, "")
        Me.TM.SettmHaving(Me.PopUpRealEstate, "")
        Me.TM.SettmNullValue(Me.PopUpRealEstate, "")
        Me.TM.SettmSelectExpression(Me.PopUpRealEstate, "")
        '
        'ElreVexGroupControl9
        '
        Me.ElreVexGroupControl9.Controls.Add(Me.RealEstateGrid)
        Me.ElreVexGroupControl9.Controls.Add(Me.StandaloneBarDockControl9)
        Me.ElreVexGroupControl9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ElreVexGroupControl9.Location = New System.Drawing.Point(0, 0)
        Me.ElreVexGroupControl9.Name = "ElreVexGroupControl9"
        Me.ElreVexGroupControl9.Size = New System.Drawing.Size(975, 232)
        Me.ElreVexGroupControl9.TabIndex = 0
        Me.ElreVexGroupControl9.Text = "Nekretnine"
        Me.TM.SettmBindableProperty(Me.ElreVexGroupControl9, "")
        Me.TM.SettmColumnName(Me.ElreVexGroupControl9, "")
        Me.TM.SettmDataFormatString(Me.ElreVexGroupControl9, "")
        Me.TM.SettmDefaultValue(Me.ElreVexGroupControl9, "")
        Me.TM.SettmGroupBy(Me.ElreVexGroupControl9, "")
        Me.TM.SettmHaving(Me.ElreVexGroupControl9, "")
        Me.TM.SettmNullValue(Me.ElreVexGroupControl9, "")
        Me.TM.SettmSelectExpression(Me.ElreVexGroupControl9, "")
        '
        'RealEstateGrid
        '
        Me.RealEstateGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RealEstateGrid.Location = New System.Drawing.Point(2, 51)
        Me.RealEstateGrid.MainView = Me.RealEstateView
        Me.RealEstateGrid.Name = "RealEstateGrid"
        Me.RealEstateGrid.Size = New System.Drawing.Size(971, 179)
        Me.RealEstateGrid.TabIndex = 10
        Me.TM.SettmBindableProperty(Me.RealEstateGrid, "")
        Me.TM.SettmColumnName(Me.RealEstateGrid, "")
        Me.TM.SettmDataFormatString(Me.RealEstateGrid, "")
        Me.TM.SettmDefaultValue(Me.RealEstateGrid, "")
        Me.TM.SettmGroupBy(Me.RealEstateGrid, "")
        Me.TM.SettmHaving(Me.RealEstateGrid, "")
        Me.TM.SettmNullValue(Me.RealEstateGrid, "")
        Me.TM.SettmSelectExpression(Me.RealEstateGrid, "")
        Me.RealEstateGrid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.RealEstateView, Me.GridView11})
        '
        'RealEstateView
        '
        Me.RealEstateView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn42, Me.GridColumn43, Me.GridColumn70, Me.GridColumn44})
        Me.RealEstateView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.RealEstateView.GridControl = Me.RealEstateGrid
        Me.RealEstateView.Name = "RealEstateView"
        Me.RealEstateView.OptionsBehavior.Editable = False
        Me.RealEstateView.OptionsBehavior.ReadOnly = True
        Me.RealEstateView.OptionsCustomization.AllowFilter = False
        Me.RealEstateView.OptionsFilter.AllowColumnMRUFilterList = False
        Me.RealEstateView.OptionsFilter.AllowFilterEditor = False
        Me.RealEstateView.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.RealEstateView.OptionsFilter.AllowMRUFilterList = False
        Me.RealEstateView.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.RealEstateView.OptionsView.EnableAppearanceEvenRow = True
        Me.RealEstateView.OptionsView.EnableAppearanceOddRow = True
        Me.RealEstateView.OptionsView.ShowGroupPanel = False
        '
        'GridColumn42
        '
        Me.GridColumn42.Caption = "Katastar"
        Me.GridColumn42.FieldName = "cadastre"
        Me.GridColumn42.Name = "GridColumn42"
        Me.GridColumn42.OptionsColumn.AllowEdit = False
        Me.GridColumn42.OptionsColumn.FixedWidth = True
        Me.GridColumn42.OptionsColumn.ReadOnly = True
        Me.GridColumn42.Visible = True
        Me.GridColumn42.VisibleIndex = 0
        Me.GridColumn42.Width = 250
        '
        'GridColumn43
        '
        Me.GridColumn43.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn43.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn43.AppearanceHeader.Options.UseTextOptions = True
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
    End Sub
End Class
