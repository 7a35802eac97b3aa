Partial Class frmMain
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim EditorButtonImageOptions1 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject5 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject6 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject7 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject8 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.BM = New DevExpress.XtraBars.BarManager(Me.components)
        Me.CentryMenu = New DevExpress.XtraBars.Bar()
        Me.pb_menu_call = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_project = New DevExpress.XtraBars.BarSubItem()
        Me.pb_menu_project_list = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_project_workflow = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_project_manage = New DevExpress.XtraBars.BarSubItem()
        Me.pb_menu_project_import = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_data_import = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_data_export = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_data_import_list = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_data_rollback = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_project_legal_professional = New DevExpress.XtraBars.BarSubItem()
        Me.pb_menu_project_legal_professional_import = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_case = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_contacting = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_person = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_calendar = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_data_processing = New DevExpress.XtraBars.BarSubItem()
        Me.pb_menu_data_processing_email = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_data_processing_sms = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_data_processing_voice = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_data_processing_call = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_phone_book = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_data = New DevExpress.XtraBars.BarSubItem()
        Me.pb_menu_data_partner = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_data_status = New DevExpress.XtraBars.BarSubItem()
        Me.pb_menu_data_document_status = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_data_educational_status = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_data_employment_status = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_data_marital_status = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_data_company_status = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_data_debtor_status = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_data_children_status = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_data_importance_status = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_data_territory = New DevExpress.XtraBars.BarSubItem()
        Me.pb_menu_data_city = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_data_county = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_data_country = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_data_action_submenu = New DevExpress.XtraBars.BarSubItem()
        Me.pb_menu_data_action = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_data_calendar_action = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_payment_type = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_data_vehicle_type = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_data_assets_type = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_data_company_type = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_data_work = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_data_finantial = New DevExpress.XtraBars.BarSubItem()
        Me.pb_menu_data_currency = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_data_exchange = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_data_tax = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_data_interest = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_invoice_type = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_tariff_calculation = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_tariff_calculation_type = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_tariff = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_data_person = New DevExpress.XtraBars.BarSubItem()
        Me.pb_menu_data_person_type = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_inactivity_reason = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_data_debtor_position = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_data_person_behavior = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_data_settlement_bid = New DevExpress.XtraBars.BarSubItem()
        Me.pb_menu_data_settlement_type = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_data_bid_rejection_reason = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_data_bid_rejection_strategy = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_data_bid_contact_result = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_data_contact_strategy = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_data_implementation_activity = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_data_measurement_unit = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_data_real_estate_type = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_data_survey = New DevExpress.XtraBars.BarSubItem()
        Me.pb_menu_data_survey_contact = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_documentation_type = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_document_type = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_business_space = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_payment_device = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_content_type = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_contacting_status = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_statistics = New DevExpress.XtraBars.BarSubItem()
        Me.pb_menu_statistics_survey = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_statistics_analysis = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_statistics_communication = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_statistics_inbox = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_statistics_project = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_statistics_analysis_report = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_survey = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_statistics_analysis_config = New DevExpress.XtraBars.BarSubItem()
        Me.pb_menu_statistics_analysis_template = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_business = New DevExpress.XtraBars.BarSubItem()
        Me.pb_work_track = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_input_invoices = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_invoices = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_content = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_administration = New DevExpress.XtraBars.BarSubItem()
        Me.pb_menu_administration_system = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_administration_activity = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_administration_report = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_administration_user = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_organizations = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_administration_group = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_administration_voip = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_help = New DevExpress.XtraBars.BarSubItem()
        Me.pb_menu_help_instruction = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_help_license = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_help_update = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_help_subscription = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_skin_gallery = New DevExpress.XtraBars.BarButtonItem()
        Me.GalleryPopUpMenu = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.pb_menu_help_about = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_notifications = New DevExpress.XtraBars.BarSubItem()
        Me.pb_menu_options = New DevExpress.XtraBars.BarSubItem()
        Me.pb_menu_options_window = New DevExpress.XtraBars.BarMdiChildrenListItem()
        Me.pb_menu_options_close_all = New DevExpress.XtraBars.BarButtonItem()
        Me.dw = New DevExpress.XtraBars.Bar()
        Me.StatusVersion = New DevExpress.XtraBars.BarStaticItem()
        Me.StatusLabelServer = New DevExpress.XtraBars.BarStaticItem()
        Me.StatusLabelUser = New DevExpress.XtraBars.BarStaticItem()
        Me.pb_user_status = New DevExpress.XtraBars.BarSubItem()
        Me.pb_users_status = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_voip_status = New DevExpress.XtraBars.BarSubItem()
        Me.pb_voip_restart = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_voip_restart_line = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_demo_license = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_logoff = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_subscription = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.DM = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.panelContainer1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.VoIPPanel = New DevExpress.XtraBars.Docking.DockPanel()
        Me.ControlContainer1 = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.CallList = New Centry.CallListControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.VoIPMonitor = New ObdaBex.VoIP.VoIPSoftPhoneStatusMonitorControl()
        Me.VoIPControl = New ObdaBex.VoIP.VoIPSoftPhoneControl()
        Me.VoIPMediaPanel = New DevExpress.XtraBars.Docking.DockPanel()
        Me.ControlContainer2 = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.AudioCtrl = New Centry.NaudioUserControl()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_project_data_processing = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_project_data_validation = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem7 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem30 = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_call_center = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_data_processing_sms_create = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_voip_connect = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem1 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarLargeButtonItem1 = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.BarLinkContainerItem1 = New DevExpress.XtraBars.BarLinkContainerItem()
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_projects = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_business = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.VoIPPopUpMenu = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.LoginHelpPopUp = New DevExpress.XtraBars.PopupControlContainer(Me.components)
        Me.LoginInfoHelp = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.MDI = New DevExpress.XtraTabbedMdi.XtraTabbedMdiManager(Me.components)
        Me.lblLoginError = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.pb_exit = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_login = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.Servers = New ObdaBex.Workspace.ElreVexLookUpEdit()
        Me.password = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.username = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.LoginPanel = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.ElreVexPanelControl1 = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.LoginWaitLabel = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.LoginInsidePanel = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.pb_help = New ObdaBex.Workspace.ElreVexDropDownButton()
        Me.ElreVexPictureEdit1 = New ObdaBex.Workspace.ElreVexPictureEdit()
        Me.ElreVexLabelControl2 = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.ElreVexLabelControl1 = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.LastErrorPanel = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.picBackground = New DevExpress.XtraEditors.PictureEdit()
        Me.pictureBoxCentry = New System.Windows.Forms.PictureBox()
        Me.SSReminder = New DevExpress.XtraScheduler.SchedulerStorage(Me.components)
        Me.ReminderTimer = New System.Windows.Forms.Timer(Me.components)
        Me.lblVersion = New DevExpress.XtraEditors.LabelControl()
        CType(Me.BM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GalleryPopUpMenu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DM, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelContainer1.SuspendLayout()
        Me.VoIPPanel.SuspendLayout()
        Me.ControlContainer1.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.VoIPMediaPanel.SuspendLayout()
        Me.ControlContainer2.SuspendLayout()
        CType(Me.VoIPPopUpMenu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LoginHelpPopUp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LoginHelpPopUp.SuspendLayout()
        CType(Me.MDI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Servers.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.password.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.username.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LoginPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LoginPanel.SuspendLayout()
        CType(Me.ElreVexPanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexPanelControl1.SuspendLayout()
        CType(Me.LoginInsidePanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LoginInsidePanel.SuspendLayout()
        CType(Me.ElreVexPictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LastErrorPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LastErrorPanel.SuspendLayout()
        CType(Me.picBackground.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBoxCentry, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SSReminder, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BM
        '
        Me.BM.AllowCustomization = False
        Me.BM.AllowMoveBarOnToolbar = False
        Me.BM.AllowQuickCustomization = False
        Me.BM.AllowShowToolbarsPopup = False
        Me.BM.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.CentryMenu, Me.dw})
        Me.BM.DockControls.Add(Me.barDockControlTop)
        Me.BM.DockControls.Add(Me.barDockControlBottom)
        Me.BM.DockControls.Add(Me.barDockControlLeft)
        Me.BM.DockControls.Add(Me.barDockControlRight)
        Me.BM.DockManager = Me.DM
        Me.BM.Form = Me
        Me.BM.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.StatusLabelServer, Me.StatusLabelUser, Me.pb_logoff, Me.pb_subscription, Me.pb_demo_license, Me.BarButtonItem1, Me.pb_menu_project, Me.pb_menu_data, Me.pb_menu_statistics, Me.pb_menu_administration, Me.pb_menu_help, Me.pb_menu_project_list, Me.pb_menu_project_import, Me.pb_menu_project_data_processing, Me.pb_menu_project_data_validation, Me.pb_menu_data_import, Me.pb_menu_data_export, Me.pb_menu_data_rollback, Me.pb_menu_data_partner, Me.pb_menu_data_status, Me.pb_menu_data_document_status, Me.pb_menu_data_educational_status, Me.pb_menu_data_employment_status, Me.pb_menu_data_action, Me.pb_menu_data_marital_status, Me.pb_menu_statistics_project, Me.pb_menu_statistics_survey, Me.pb_menu_statistics_analysis, Me.pb_menu_administration_system, Me.pb_menu_administration_activity, Me.pb_menu_administration_user, Me.pb_menu_administration_group, Me.pb_menu_administration_voip, Me.pb_menu_help_instruction, Me.pb_menu_help_license, Me.pb_menu_help_update, Me.pb_menu_help_subscription, Me.pb_menu_help_about, Me.pb_menu_skin_gallery, Me.BarSubItem7, Me.BarButtonItem30, Me.pb_menu_call_center, Me.pb_menu_payment_type, Me.pb_menu_data_person_type, Me.pb_menu_data_vehicle_type, Me.pb_menu_data_assets_type, Me.pb_menu_data_person_behavior, Me.pb_menu_data_company_status, Me.pb_menu_data_company_type, Me.pb_menu_options, Me.pb_menu_options_window, Me.pb_menu_options_close_all, Me.pb_menu_project_workflow, Me.pb_menu_project_manage, Me.pb_menu_data_processing, Me.pb_menu_case, Me.pb_menu_data_processing_sms_create, Me.pb_menu_data_country, Me.pb_menu_data_work, Me.pb_menu_data_city, Me.pb_menu_data_debtor_status, Me.pb_menu_data_children_status, Me.pb_menu_data_importance_status, Me.pb_menu_data_county, Me.pb_menu_data_territory, Me.pb_menu_data_finantial, Me.pb_menu_data_currency, Me.pb_menu_data_exchange, Me.pb_menu_phone_book, Me.pb_menu_call, Me.BarButtonItem2, Me.pb_menu_inactivity_reason, Me.pb_menu_data_processing_email, Me.pb_menu_data_processing_sms, Me.pb_menu_data_processing_voice, Me.pb_menu_data_processing_call, Me.pb_menu_person, Me.pb_menu_data_tax, Me.pb_menu_data_person, Me.pb_menu_data_debtor_position, Me.pb_voip_status, Me.pb_voip_connect, Me.pb_voip_restart, Me.BarButtonItem3, Me.pb_menu_data_action_submenu, Me.pb_menu_data_calendar_action, Me.pb_menu_project_legal_professional, Me.pb_menu_project_legal_professional_import, Me.pb_menu_data_settlement_bid, Me.pb_menu_data_settlement_type, Me.pb_menu_data_bid_rejection_reason, Me.pb_menu_data_bid_rejection_strategy, Me.pb_menu_data_bid_contact_result, Me.pb_menu_data_contact_strategy, Me.pb_menu_statistics_communication, Me.pb_menu_data_measurement_unit, Me.pb_menu_data_implementation_activity, Me.pb_menu_data_real_estate_type, Me.pb_voip_restart_line, Me.pb_menu_calendar, Me.pb_menu_statistics_analysis_report, Me.pb_menu_statistics_analysis_config, Me.pb_menu_statistics_analysis_template, Me.BarSubItem1, Me.pb_menu_data_survey, Me.pb_menu_data_survey_contact, Me.BarButtonItem4, Me.pb_menu_data_import_list, Me.BarButtonItem5, Me.BarButtonItem6, Me.pb_user_status, Me.pb_users_status, Me.BarLargeButtonItem1, Me.BarLinkContainerItem1, Me.pb_menu_administration_report, Me.pb_menu_survey, Me.BarButtonItem8, Me.pb_menu_organizations, Me.pb_menu_projects, Me.pb_menu_data_interest, Me.pb_menu_statistics_inbox, Me.pb_notifications, Me.pb_business, Me.pb_menu_business, Me.pb_work_track, Me.pb_menu_documentation_type, Me.BarButtonItem7, Me.pb_menu_invoice_type, Me.pb_input_invoices, Me.pb_invoices, Me.pb_menu_document_type, Me.pb_tariff_calculation, Me.pb_tariff_calculation_type, Me.pb_tariff, Me.pb_menu_business_space, Me.pb_menu_payment_device, Me.pb_menu_content_type, Me.pb_menu_content, Me.pb_menu_contacting, Me.pb_menu_contacting_status, Me.StatusVersion})
        Me.BM.MainMenu = Me.CentryMenu
        Me.BM.MaxItemId = 222
        Me.BM.ShowFullMenus = True
        Me.BM.StatusBar = Me.dw
        '
        'CentryMenu
        '
        Me.CentryMenu.BarName = "Centry Menu"
        Me.CentryMenu.DockCol = 0
        Me.CentryMenu.DockRow = 0
        Me.CentryMenu.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.CentryMenu.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_call), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_project), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_case), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_contacting), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_person), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_calendar), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_data_processing), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_phone_book), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_data), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_statistics), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_business), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_content), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_administration), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_help), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_notifications), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_options)})
        Me.CentryMenu.OptionsBar.MultiLine = True
        Me.CentryMenu.OptionsBar.UseWholeRow = True
        Me.CentryMenu.Text = "Centry Menu"
        '
        'pb_menu_call
        '
        Me.pb_menu_call.Caption = "Pozivni centar"
        Me.pb_menu_call.Id = 141
        Me.pb_menu_call.ImageOptions.Image = My.Resources.Resources.ios_call_centar_32
        Me.pb_menu_call.Name = "pb_menu_call"
        Me.pb_menu_call.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'pb_menu_project
        '
        Me.pb_menu_project.Caption = "Projekti"
        Me.pb_menu_project.Id = 54
        Me.pb_menu_project.ImageOptions.Image = My.Resources.Resources.ios_project_32
        Me.pb_menu_project.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_project_list), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_project_workflow), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_project_manage)})
        Me.pb_menu_project.MenuDrawMode = DevExpress.XtraBars.MenuDrawMode.LargeImagesText
        Me.pb_menu_project.Name = "pb_menu_project"
        Me.pb_menu_project.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'pb_menu_project_list
        '
        Me.pb_menu_project_list.Caption = "Projekti"
        Me.pb_menu_project_list.Id = 59
        Me.pb_menu_project_list.ImageOptions.Image = My.Resources.Resources.project_list_32
        Me.pb_menu_project_list.Name = "pb_menu_project_list"
        '
        'pb_menu_project_workflow
        '
        Me.pb_menu_project_workflow.Caption = "Dijagrami projekata"
        Me.pb_menu_project_workflow.Id = 103
        Me.pb_menu_project_workflow.ImageOptions.Image = My.Resources.Resources.workflow_32
        Me.pb_menu_project_workflow.Name = "pb_menu_project_workflow"
        '
        'pb_menu_project_manage
        '
        Me.pb_menu_project_manage.Caption = "Import / export podataka"
        Me.pb_menu_project_manage.Id = 105
        Me.pb_menu_project_manage.ImageOptions.Image = My.Resources.Resources.ImportExport_32
        Me.pb_menu_project_manage.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_project_import), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_data_import, True), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_data_export), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_data_import_list, True), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_data_rollback), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_project_legal_professional, True)})
        Me.pb_menu_project_manage.Name = "pb_menu_project_manage"
        '
        'pb_menu_project_import
        '
        Me.pb_menu_project_import.Caption = "Importne procedure"
        Me.pb_menu_project_import.Id = 60
        Me.pb_menu_project_import.ImageOptions.Image = My.Resources.Resources.folder_into_32
        Me.pb_menu_project_import.Name = "pb_menu_project_import"
        '
        'pb_menu_data_import
        '
        Me.pb_menu_data_import.Caption = "Import podataka"
        Me.pb_menu_data_import.Id = 64
        Me.pb_menu_data_import.ImageOptions.Image = My.Resources.Resources.import_32
        Me.pb_menu_data_import.Name = "pb_menu_data_import"
        '
        'pb_menu_data_export
        '
        Me.pb_menu_data_export.Caption = "Export podataka"
        Me.pb_menu_data_export.Id = 65
        Me.pb_menu_data_export.ImageOptions.Image = My.Resources.Resources.export_32
        Me.pb_menu_data_export.Name = "pb_menu_data_export"
        '
        'pb_menu_data_import_list
        '
        Me.pb_menu_data_import_list.Caption = "Pregled import liste"
        Me.pb_menu_data_import_list.Id = 187
        Me.pb_menu_data_import_list.Name = "pb_menu_data_import_list"
        '
        'pb_menu_data_rollback
        '
        Me.pb_menu_data_rollback.Caption = "Brisanje importa"
        Me.pb_menu_data_rollback.Id = 66
        Me.pb_menu_data_rollback.Name = "pb_menu_data_rollback"
        Me.pb_menu_data_rollback.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'pb_menu_project_legal_professional
        '
        Me.pb_menu_project_legal_professional.Caption = "Legal Professional"
        Me.pb_menu_project_legal_professional.Id = 164
        Me.pb_menu_project_legal_professional.ImageOptions.Image = My.Resources.Resources.auction_hammer_32
        Me.pb_menu_project_legal_professional.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_project_legal_professional_import)})
        Me.pb_menu_project_legal_professional.Name = "pb_menu_project_legal_professional"
        '
        'pb_menu_project_legal_professional_import
        '
        Me.pb_menu_project_legal_professional_import.Caption = "Import iz sustava Legal Professional"
        Me.pb_menu_project_legal_professional_import.Id = 165
        Me.pb_menu_project_legal_professional_import.ImageOptions.Image = My.Resources.Resources.import_32
        Me.pb_menu_project_legal_professional_import.Name = "pb_menu_project_legal_professional_import"
        '
        'pb_menu_case
        '
        Me.pb_menu_case.Caption = "Predmeti"
        Me.pb_menu_case.Id = 108
        Me.pb_menu_case.ImageOptions.Image = My.Resources.Resources.ios_document_32
        Me.pb_menu_case.Name = "pb_menu_case"
        Me.pb_menu_case.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'pb_menu_contacting
        '
        Me.pb_menu_contacting.Caption = "Kontakt"
        Me.pb_menu_contacting.Id = 219
        Me.pb_menu_contacting.ImageOptions.Image = My.Resources.Resources.ios_contacting_32
        Me.pb_menu_contacting.Name = "pb_menu_contacting"
        Me.pb_menu_contacting.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'pb_menu_person
        '
        Me.pb_menu_person.Caption = "Osobe"
        Me.pb_menu_person.Id = 150
        Me.pb_menu_person.ImageOptions.Image = My.Resources.Resources.ios_group_32
        Me.pb_menu_person.Name = "pb_menu_person"
        Me.pb_menu_person.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'pb_menu_calendar
        '
        Me.pb_menu_calendar.Caption = "Kalendar"
        Me.pb_menu_calendar.Id = 177
        Me.pb_menu_calendar.ImageOptions.Image = My.Resources.Resources.calendar_32
        Me.pb_menu_calendar.Name = "pb_menu_calendar"
        Me.pb_menu_calendar.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'pb_menu_data_processing
        '
        Me.pb_menu_data_processing.Caption = "Aktivnosti projekata"
        Me.pb_menu_data_processing.Enabled = False
        Me.pb_menu_data_processing.Id = 107
        Me.pb_menu_data_processing.ImageOptions.Image = My.Resources.Resources.ios_data_processing_32
        Me.pb_menu_data_processing.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_data_processing_email), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_data_processing_sms), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_data_processing_voice), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_data_processing_call)})
        Me.pb_menu_data_processing.Name = "pb_menu_data_processing"
        Me.pb_menu_data_processing.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        Me.pb_menu_data_processing.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'pb_menu_data_processing_email
        '
        Me.pb_menu_data_processing_email.Caption = "E-mail"
        Me.pb_menu_data_processing_email.Id = 144
        Me.pb_menu_data_processing_email.ImageOptions.Image = My.Resources.Resources.ios_mail_32
        Me.pb_menu_data_processing_email.Name = "pb_menu_data_processing_email"
        '
        'pb_menu_data_processing_sms
        '
        Me.pb_menu_data_processing_sms.Caption = "SMS"
        Me.pb_menu_data_processing_sms.Id = 145
        Me.pb_menu_data_processing_sms.ImageOptions.Image = My.Resources.Resources.ios_sms_32
        Me.pb_menu_data_processing_sms.Name = "pb_menu_data_processing_sms"
        '
        'pb_menu_data_processing_voice
        '
        Me.pb_menu_data_processing_voice.Caption = "Glasovna poruka"
        Me.pb_menu_data_processing_voice.Id = 146
        Me.pb_menu_data_processing_voice.ImageOptions.Image = My.Resources.Resources.ios_voice_32
        Me.pb_menu_data_processing_voice.Name = "pb_menu_data_processing_voice"
        '
        'pb_menu_data_processing_call
        '
        Me.pb_menu_data_processing_call.Caption = "Poziv"
        Me.pb_menu_data_processing_call.Id = 147
        Me.pb_menu_data_processing_call.ImageOptions.Image = My.Resources.Resources.ios_call_centar_32
        Me.pb_menu_data_processing_call.Name = "pb_menu_data_processing_call"
        '
        'pb_menu_phone_book
        '
        Me.pb_menu_phone_book.Caption = "Imenik"
        Me.pb_menu_phone_book.Id = 140
        Me.pb_menu_phone_book.ImageOptions.Image = My.Resources.Resources.ios_phone_book_32
        Me.pb_menu_phone_book.Name = "pb_menu_phone_book"
        Me.pb_menu_phone_book.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'pb_menu_data
        '
        Me.pb_menu_data.Caption = "Podaci"
        Me.pb_menu_data.Id = 55
        Me.pb_menu_data.ImageOptions.Image = My.Resources.Resources.ios_data_32
        Me.pb_menu_data.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_data_partner, True), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_data_status), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_data_territory), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_data_action_submenu), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_payment_type), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_data_vehicle_type), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_data_assets_type), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_data_company_type), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_data_work), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_data_finantial), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_data_person), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_data_settlement_bid), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_data_measurement_unit), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_data_real_estate_type), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_data_survey), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem6), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_documentation_type), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_document_type), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_business_space), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_payment_device), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_content_type), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_contacting_status)})
        Me.pb_menu_data.MenuDrawMode = DevExpress.XtraBars.MenuDrawMode.LargeImagesText
        Me.pb_menu_data.Name = "pb_menu_data"
        Me.pb_menu_data.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'pb_menu_data_partner
        '
        Me.pb_menu_data_partner.Caption = "Partneri"
        Me.pb_menu_data_partner.Id = 67
        Me.pb_menu_data_partner.ImageOptions.Image = My.Resources.Resources.businessmen_32
        Me.pb_menu_data_partner.Name = "pb_menu_data_partner"
        '
        'pb_menu_data_status
        '
        Me.pb_menu_data_status.Caption = "Statusi"
        Me.pb_menu_data_status.Id = 68
        Me.pb_menu_data_status.ImageOptions.Image = My.Resources.Resources.status_32
        Me.pb_menu_data_status.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_data_document_status), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_data_educational_status, True), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_data_employment_status), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_data_marital_status), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_data_company_status), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_data_debtor_status), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_data_children_status), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_data_importance_status)})
        Me.pb_menu_data_status.MenuDrawMode = DevExpress.XtraBars.MenuDrawMode.LargeImagesText
        Me.pb_menu_data_status.Name = "pb_menu_data_status"
        '
        'pb_menu_data_document_status
        '
        Me.pb_menu_data_document_status.Caption = "Statusi predmeta"
        Me.pb_menu_data_document_status.Id = 69
        Me.pb_menu_data_document_status.ImageOptions.Image = My.Resources.Resources.star_yellow_32
        Me.pb_menu_data_document_status.Name = "pb_menu_data_document_status"
        '
        'pb_menu_data_educational_status
        '
        Me.pb_menu_data_educational_status.Caption = "Obrazovni statusi"
        Me.pb_menu_data_educational_status.Id = 70
        Me.pb_menu_data_educational_status.Name = "pb_menu_data_educational_status"
        '
        'pb_menu_data_employment_status
        '
        Me.pb_menu_data_employment_status.Caption = "Statusi zaposlenja"
        Me.pb_menu_data_employment_status.Id = 71
        Me.pb_menu_data_employment_status.Name = "pb_menu_data_employment_status"
        '
        'pb_menu_data_marital_status
        '
        Me.pb_menu_data_marital_status.Caption = "Vjenčani statusi"
        Me.pb_menu_data_marital_status.Id = 74
        Me.pb_menu_data_marital_status.Name = "pb_menu_data_marital_status"
        '
        'pb_menu_data_company_status
        '
        Me.pb_menu_data_company_status.Caption = "Statusi tvrtki"
        Me.pb_menu_data_company_status.Id = 98
        Me.pb_menu_data_company_status.Name = "pb_menu_data_company_status"
        '
        'pb_menu_data_debtor_status
        '
        Me.pb_menu_data_debtor_status.Caption = "Statusi dužnika / osoba"
        Me.pb_menu_data_debtor_status.Id = 130
        Me.pb_menu_data_debtor_status.Name = "pb_menu_data_debtor_status"
        '
        'pb_menu_data_children_status
        '
        Me.pb_menu_data_children_status.Caption = "Statusi djece"
        Me.pb_menu_data_children_status.Id = 132
        Me.pb_menu_data_children_status.Name = "pb_menu_data_children_status"
        '
        'pb_menu_data_importance_status
        '
        Me.pb_menu_data_importance_status.Caption = "Statusi važnosti"
        Me.pb_menu_data_importance_status.Id = 133
        Me.pb_menu_data_importance_status.Name = "pb_menu_data_importance_status"
        '
        'pb_menu_data_territory
        '
        Me.pb_menu_data_territory.Caption = "Teritorij"
        Me.pb_menu_data_territory.Id = 136
        Me.pb_menu_data_territory.ImageOptions.Image = My.Resources.Resources.territory_32
        Me.pb_menu_data_territory.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_data_city), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_data_county), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_data_country)})
        Me.pb_menu_data_territory.Name = "pb_menu_data_territory"
        '
        'pb_menu_data_city
        '
        Me.pb_menu_data_city.Caption = "Mjesta"
        Me.pb_menu_data_city.Id = 129
        Me.pb_menu_data_city.ImageOptions.Image = My.Resources.Resources.territory_location_32
        Me.pb_menu_data_city.Name = "pb_menu_data_city"
        '
        'pb_menu_data_county
        '
        Me.pb_menu_data_county.Caption = "Regije (županije)"
        Me.pb_menu_data_county.Id = 134
        Me.pb_menu_data_county.ImageOptions.Image = My.Resources.Resources.territory_32
        Me.pb_menu_data_county.Name = "pb_menu_data_county"
        '
        'pb_menu_data_country
        '
        Me.pb_menu_data_country.Caption = "Države"
        Me.pb_menu_data_country.Id = 127
        Me.pb_menu_data_country.ImageOptions.Image = My.Resources.Resources.territory_32
        Me.pb_menu_data_country.Name = "pb_menu_data_country"
        '
        'pb_menu_data_action_submenu
        '
        Me.pb_menu_data_action_submenu.Caption = "Radnje"
        Me.pb_menu_data_action_submenu.Id = 161
        Me.pb_menu_data_action_submenu.ImageOptions.Image = My.Resources.Resources.transform_32
        Me.pb_menu_data_action_submenu.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_data_action), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_data_calendar_action)})
        Me.pb_menu_data_action_submenu.Name = "pb_menu_data_action_submenu"
        '
        'pb_menu_data_action
        '
        Me.pb_menu_data_action.Caption = "Radnje predmeta"
        Me.pb_menu_data_action.Id = 72
        Me.pb_menu_data_action.ImageOptions.Image = My.Resources.Resources.transform_32
        Me.pb_menu_data_action.Name = "pb_menu_data_action"
        '
        'pb_menu_data_calendar_action
        '
        Me.pb_menu_data_calendar_action.Caption = "Radnje kalendara"
        Me.pb_menu_data_calendar_action.Id = 162
        Me.pb_menu_data_calendar_action.ImageOptions.Image = My.Resources.Resources.calendar_32
        Me.pb_menu_data_calendar_action.Name = "pb_menu_data_calendar_action"
        '
        'pb_menu_payment_type
        '
        Me.pb_menu_payment_type.Caption = "Načini plaćanja"
        Me.pb_menu_payment_type.Id = 93
        Me.pb_menu_payment_type.ImageOptions.Image = My.Resources.Resources.payment_type_32
        Me.pb_menu_payment_type.Name = "pb_menu_payment_type"
        '
        'pb_menu_data_vehicle_type
        '
        Me.pb_menu_data_vehicle_type.Caption = "Vrste vozila"
        Me.pb_menu_data_vehicle_type.Id = 95
        Me.pb_menu_data_vehicle_type.ImageOptions.Image = My.Resources.Resources.vehicle_type_32
        Me.pb_menu_data_vehicle_type.Name = "pb_menu_data_vehicle_type"
        '
        'pb_menu_data_assets_type
        '
        Me.pb_menu_data_assets_type.Caption = "Vrste imovine"
        Me.pb_menu_data_assets_type.Id = 96
        Me.pb_menu_data_assets_type.ImageOptions.Image = My.Resources.Resources.assets_type_32
        Me.pb_menu_data_assets_type.Name = "pb_menu_data_assets_type"
        '
        'pb_menu_data_company_type
        '
        Me.pb_menu_data_company_type.Caption = "Vrste tvrtki"
        Me.pb_menu_data_company_type.Id = 99
        Me.pb_menu_data_company_type.ImageOptions.Image = My.Resources.Resources.company_type_32
        Me.pb_menu_data_company_type.Name = "pb_menu_data_company_type"
        '
        'pb_menu_data_work
        '
        Me.pb_menu_data_work.Caption = "Radna mjesta"
        Me.pb_menu_data_work.Id = 128
        Me.pb_menu_data_work.ImageOptions.Image = My.Resources.Resources.workplace_32
        Me.pb_menu_data_work.Name = "pb_menu_data_work"
        '
        'pb_menu_data_finantial
        '
        Me.pb_menu_data_finantial.Caption = "Financijski"
        Me.pb_menu_data_finantial.Id = 137
        Me.pb_menu_data_finantial.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_data_currency), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_data_exchange), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_data_tax), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_data_interest), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_invoice_type), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_tariff_calculation), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_tariff_calculation_type), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_tariff)})
        Me.pb_menu_data_finantial.Name = "pb_menu_data_finantial"
        '
        'pb_menu_data_currency
        '
        Me.pb_menu_data_currency.Caption = "Valute"
        Me.pb_menu_data_currency.Id = 138
        Me.pb_menu_data_currency.Name = "pb_menu_data_currency"
        '
        'pb_menu_data_exchange
        '
        Me.pb_menu_data_exchange.Caption = "Tečajevi"
        Me.pb_menu_data_exchange.Id = 139
        Me.pb_menu_data_exchange.Name = "pb_menu_data_exchange"
        '
        'pb_menu_data_tax
        '
        Me.pb_menu_data_tax.Caption = "Porezi"
        Me.pb_menu_data_tax.Id = 151
        Me.pb_menu_data_tax.Name = "pb_menu_data_tax"
        '
        'pb_menu_data_interest
        '
        Me.pb_menu_data_interest.Caption = "Kamate"
        Me.pb_menu_data_interest.Id = 200
        Me.pb_menu_data_interest.Name = "pb_menu_data_interest"
        '
        'pb_menu_invoice_type
        '
        Me.pb_menu_invoice_type.Caption = "Vrste računa"
        Me.pb_menu_invoice_type.Id = 208
        Me.pb_menu_invoice_type.Name = "pb_menu_invoice_type"
        '
        'pb_tariff_calculation
        '
        Me.pb_tariff_calculation.Caption = "Tablice za izračun tarifa"
        Me.pb_tariff_calculation.Id = 212
        Me.pb_tariff_calculation.Name = "pb_tariff_calculation"
        '
        'pb_tariff_calculation_type
        '
        Me.pb_tariff_calculation_type.Caption = "Vrste tarifnih tablica"
        Me.pb_tariff_calculation_type.Id = 213
        Me.pb_tariff_calculation_type.Name = "pb_tariff_calculation_type"
        '
        'pb_tariff
        '
        Me.pb_tariff.Caption = "Tarife"
        Me.pb_tariff.Id = 214
        Me.pb_tariff.Name = "pb_tariff"
        '
        'pb_menu_data_person
        '
        Me.pb_menu_data_person.Caption = "Podaci osoba"
        Me.pb_menu_data_person.Id = 154
        Me.pb_menu_data_person.ImageOptions.Image = My.Resources.Resources.user_32
        Me.pb_menu_data_person.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_data_person_type), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_inactivity_reason), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_data_debtor_position), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_data_person_behavior)})
        Me.pb_menu_data_person.Name = "pb_menu_data_person"
        '
        'pb_menu_data_person_type
        '
        Me.pb_menu_data_person_type.Caption = "Vrste osoba"
        Me.pb_menu_data_person_type.Id = 94
        Me.pb_menu_data_person_type.ImageOptions.Image = My.Resources.Resources.person_type_32
        Me.pb_menu_data_person_type.Name = "pb_menu_data_person_type"
        '
        'pb_menu_inactivity_reason
        '
        Me.pb_menu_inactivity_reason.Caption = "Razlozi neaktivnosti"
        Me.pb_menu_inactivity_reason.Id = 143
        Me.pb_menu_inactivity_reason.Name = "pb_menu_inactivity_reason"
        '
        'pb_menu_data_debtor_position
        '
        Me.pb_menu_data_debtor_position.Caption = "Pozicije dužnika"
        Me.pb_menu_data_debtor_position.Id = 156
        Me.pb_menu_data_debtor_position.Name = "pb_menu_data_debtor_position"
        '
        'pb_menu_data_person_behavior
        '
        Me.pb_menu_data_person_behavior.Caption = "Ponašanja osoba"
        Me.pb_menu_data_person_behavior.Id = 97
        Me.pb_menu_data_person_behavior.ImageOptions.Image = My.Resources.Resources.person_behavior_32
        Me.pb_menu_data_person_behavior.Name = "pb_menu_data_person_behavior"
        '
        'pb_menu_data_settlement_bid
        '
        Me.pb_menu_data_settlement_bid.Caption = "Nagodbe i ponude"
        Me.pb_menu_data_settlement_bid.Id = 166
        Me.pb_menu_data_settlement_bid.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_data_settlement_type), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_data_bid_rejection_reason), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_data_bid_rejection_strategy), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_data_bid_contact_result), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_data_contact_strategy), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_data_implementation_activity)})
        Me.pb_menu_data_settlement_bid.Name = "pb_menu_data_settlement_bid"
        '
        'pb_menu_data_settlement_type
        '
        Me.pb_menu_data_settlement_type.Caption = "Vrste nagodbi"
        Me.pb_menu_data_settlement_type.Id = 167
        Me.pb_menu_data_settlement_type.Name = "pb_menu_data_settlement_type"
        '
        'pb_menu_data_bid_rejection_reason
        '
        Me.pb_menu_data_bid_rejection_reason.Caption = "Razlozi odbijanja ponuda"
        Me.pb_menu_data_bid_rejection_reason.Id = 168
        Me.pb_menu_data_bid_rejection_reason.Name = "pb_menu_data_bid_rejection_reason"
        '
        'pb_menu_data_bid_rejection_strategy
        '
        Me.pb_menu_data_bid_rejection_strategy.Caption = "Strategija odbijenih ponuda"
        Me.pb_menu_data_bid_rejection_strategy.Id = 169
        Me.pb_menu_data_bid_rejection_strategy.Name = "pb_menu_data_bid_rejection_strategy"
        '
        'pb_menu_data_bid_contact_result
        '
        Me.pb_menu_data_bid_contact_result.Caption = "Rezultati kontakata"
        Me.pb_menu_data_bid_contact_result.Id = 170
        Me.pb_menu_data_bid_contact_result.Name = "pb_menu_data_bid_contact_result"
        '
        'pb_menu_data_contact_strategy
        '
        Me.pb_menu_data_contact_strategy.Caption = "Strategije kontaktiranja"
        Me.pb_menu_data_contact_strategy.Id = 171
        Me.pb_menu_data_contact_strategy.Name = "pb_menu_data_contact_strategy"
        '
        'pb_menu_data_implementation_activity
        '
        Me.pb_menu_data_implementation_activity.Caption = "Realizacije aktivnosti"
        Me.pb_menu_data_implementation_activity.Id = 174
        Me.pb_menu_data_implementation_activity.Name = "pb_menu_data_implementation_activity"
        '
        'pb_menu_data_measurement_unit
        '
        Me.pb_menu_data_measurement_unit.Caption = "Jedinice mjere"
        Me.pb_menu_data_measurement_unit.Id = 173
        Me.pb_menu_data_measurement_unit.Name = "pb_menu_data_measurement_unit"
        '
        'pb_menu_data_real_estate_type
        '
        Me.pb_menu_data_real_estate_type.Caption = "Vrste nekretnina"
        Me.pb_menu_data_real_estate_type.Id = 175
        Me.pb_menu_data_real_estate_type.Name = "pb_menu_data_real_estate_type"
        '
        'pb_menu_data_survey
        '
        Me.pb_menu_data_survey.Caption = "Ankete"
        Me.pb_menu_data_survey.Id = 184
        Me.pb_menu_data_survey.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_data_survey_contact)})
        Me.pb_menu_data_survey.Name = "pb_menu_data_survey"
        '
        'pb_menu_data_survey_contact
        '
        Me.pb_menu_data_survey_contact.Caption = "Rezultati kontakata"
        Me.pb_menu_data_survey_contact.Id = 185
        Me.pb_menu_data_survey_contact.Name = "pb_menu_data_survey_contact"
        '
        'BarButtonItem6
        '
        Me.BarButtonItem6.Caption = "Korisnički statusi"
        Me.BarButtonItem6.Id = 189
        Me.BarButtonItem6.Name = "BarButtonItem6"
        '
        'pb_menu_documentation_type
        '
        Me.pb_menu_documentation_type.Caption = "Vrste dokumentacije"
        Me.pb_menu_documentation_type.Id = 206
        Me.pb_menu_documentation_type.Name = "pb_menu_documentation_type"
        '
        'pb_menu_document_type
        '
        Me.pb_menu_document_type.Caption = "Vrsta predmeta"
        Me.pb_menu_document_type.Id = 211
        Me.pb_menu_document_type.Name = "pb_menu_document_type"
        '
        'pb_menu_business_space
        '
        Me.pb_menu_business_space.Caption = "Poslovni prostori"
        Me.pb_menu_business_space.Id = 215
        Me.pb_menu_business_space.Name = "pb_menu_business_space"
        '
        'pb_menu_payment_device
        '
        Me.pb_menu_payment_device.Caption = "Naplatni uređaji"
        Me.pb_menu_payment_device.Id = 216
        Me.pb_menu_payment_device.Name = "pb_menu_payment_device"
        '
        'pb_menu_content_type
        '
        Me.pb_menu_content_type.Caption = "Vrste dokumenata"
        Me.pb_menu_content_type.Id = 217
        Me.pb_menu_content_type.Name = "pb_menu_content_type"
        '
        'pb_menu_contacting_status
        '
        Me.pb_menu_contacting_status.Caption = "Statusi kontakta"
        Me.pb_menu_contacting_status.Id = 220
        Me.pb_menu_contacting_status.Name = "pb_menu_contacting_status"
        '
        'pb_menu_statistics
        '
        Me.pb_menu_statistics.Caption = "Statistika"
        Me.pb_menu_statistics.Id = 56
        Me.pb_menu_statistics.ImageOptions.Image = My.Resources.Resources.ios_statistics_32
        Me.pb_menu_statistics.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_statistics_survey), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_statistics_analysis), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_statistics_communication), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_statistics_inbox), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_statistics_project), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_statistics_analysis_report), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_survey), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_statistics_analysis_config)})
        Me.pb_menu_statistics.MenuDrawMode = DevExpress.XtraBars.MenuDrawMode.LargeImagesText
        Me.pb_menu_statistics.Name = "pb_menu_statistics"
        Me.pb_menu_statistics.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'pb_menu_statistics_survey
        '
        Me.pb_menu_statistics_survey.Caption = "Statistika upitnika"
        Me.pb_menu_statistics_survey.Id = 76
        Me.pb_menu_statistics_survey.Name = "pb_menu_statistics_survey"
        Me.pb_menu_statistics_survey.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'pb_menu_statistics_analysis
        '
        Me.pb_menu_statistics_analysis.Caption = "Analiza podataka"
        Me.pb_menu_statistics_analysis.Id = 77
        Me.pb_menu_statistics_analysis.ImageOptions.Image = My.Resources.Resources.column_chart_32
        Me.pb_menu_statistics_analysis.Name = "pb_menu_statistics_analysis"
        Me.pb_menu_statistics_analysis.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'pb_menu_statistics_communication
        '
        Me.pb_menu_statistics_communication.Caption = "Komunikacija"
        Me.pb_menu_statistics_communication.Id = 172
        Me.pb_menu_statistics_communication.ImageOptions.Image = My.Resources.Resources.ios_data_processing_32
        Me.pb_menu_statistics_communication.Name = "pb_menu_statistics_communication"
        '
        'pb_menu_statistics_inbox
        '
        Me.pb_menu_statistics_inbox.Caption = "Dolazne poruke"
        Me.pb_menu_statistics_inbox.Id = 201
        Me.pb_menu_statistics_inbox.ImageOptions.Image = My.Resources.Resources.inbox_32x32
        Me.pb_menu_statistics_inbox.Name = "pb_menu_statistics_inbox"
        '
        'pb_menu_statistics_project
        '
        Me.pb_menu_statistics_project.Caption = "Projekti"
        Me.pb_menu_statistics_project.Id = 75
        Me.pb_menu_statistics_project.ImageOptions.Image = My.Resources.Resources.line_chart_32
        Me.pb_menu_statistics_project.Name = "pb_menu_statistics_project"
        Me.pb_menu_statistics_project.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'pb_menu_statistics_analysis_report
        '
        Me.pb_menu_statistics_analysis_report.Caption = "Analiza i izvještaji"
        Me.pb_menu_statistics_analysis_report.Id = 178
        Me.pb_menu_statistics_analysis_report.ImageOptions.Image = My.Resources.Resources.analysis_32
        Me.pb_menu_statistics_analysis_report.Name = "pb_menu_statistics_analysis_report"
        '
        'pb_menu_survey
        '
        Me.pb_menu_survey.Caption = "Upitnici"
        Me.pb_menu_survey.Id = 196
        Me.pb_menu_survey.ImageOptions.Image = My.Resources.Resources.colors_32
        Me.pb_menu_survey.Name = "pb_menu_survey"
        '
        'pb_menu_statistics_analysis_config
        '
        Me.pb_menu_statistics_analysis_config.Caption = "Podešavanje"
        Me.pb_menu_statistics_analysis_config.Id = 181
        Me.pb_menu_statistics_analysis_config.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_statistics_analysis_template)})
        Me.pb_menu_statistics_analysis_config.Name = "pb_menu_statistics_analysis_config"
        '
        'pb_menu_statistics_analysis_template
        '
        Me.pb_menu_statistics_analysis_template.Caption = "Predlošci za analizu"
        Me.pb_menu_statistics_analysis_template.Id = 182
        Me.pb_menu_statistics_analysis_template.Name = "pb_menu_statistics_analysis_template"
        '
        'pb_menu_business
        '
        Me.pb_menu_business.Caption = "Poslovanje"
        Me.pb_menu_business.Id = 204
        Me.pb_menu_business.ImageOptions.Image = My.Resources.Resources.ios_business_32
        Me.pb_menu_business.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.pb_work_track), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_input_invoices), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_invoices)})
        Me.pb_menu_business.Name = "pb_menu_business"
        Me.pb_menu_business.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'pb_work_track
        '
        Me.pb_work_track.Caption = "Evidencija rada"
        Me.pb_work_track.Id = 205
        Me.pb_work_track.ImageOptions.Image = My.Resources.Resources.ios_work_track_32
        Me.pb_work_track.Name = "pb_work_track"
        Me.pb_work_track.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'pb_input_invoices
        '
        Me.pb_input_invoices.Caption = "Ulazni računi"
        Me.pb_input_invoices.Id = 209
        Me.pb_input_invoices.ImageOptions.Image = My.Resources.Resources.ios_input_invoice_32
        Me.pb_input_invoices.Name = "pb_input_invoices"
        Me.pb_input_invoices.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'pb_invoices
        '
        Me.pb_invoices.Caption = "Izlazni računi"
        Me.pb_invoices.Id = 210
        Me.pb_invoices.ImageOptions.Image = My.Resources.Resources.ios_invoice_32
        Me.pb_invoices.Name = "pb_invoices"
        Me.pb_invoices.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'pb_menu_content
        '
        Me.pb_menu_content.Caption = "Arhiva"
        Me.pb_menu_content.Id = 218
        Me.pb_menu_content.ImageOptions.Image = My.Resources.Resources.ios_document_archive_32
        Me.pb_menu_content.Name = "pb_menu_content"
        Me.pb_menu_content.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'pb_menu_administration
        '
        Me.pb_menu_administration.Caption = "Administracija"
        Me.pb_menu_administration.Id = 57
        Me.pb_menu_administration.ImageOptions.Image = My.Resources.Resources.ios_administration_32
        Me.pb_menu_administration.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_administration_system), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_administration_activity), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_administration_report), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_administration_user, True), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_organizations), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_administration_group), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_administration_voip, True)})
        Me.pb_menu_administration.MenuDrawMode = DevExpress.XtraBars.MenuDrawMode.LargeImagesText
        Me.pb_menu_administration.Name = "pb_menu_administration"
        Me.pb_menu_administration.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'pb_menu_administration_system
        '
        Me.pb_menu_administration_system.Caption = "Administracija sustava"
        Me.pb_menu_administration_system.Id = 78
        Me.pb_menu_administration_system.ImageOptions.Image = My.Resources.Resources.gear_32
        Me.pb_menu_administration_system.Name = "pb_menu_administration_system"
        '
        'pb_menu_administration_activity
        '
        Me.pb_menu_administration_activity.Caption = "Aktivnost sustava"
        Me.pb_menu_administration_activity.Id = 79
        Me.pb_menu_administration_activity.ImageOptions.Image = My.Resources.Resources.history_32
        Me.pb_menu_administration_activity.Name = "pb_menu_administration_activity"
        '
        'pb_menu_administration_report
        '
        Me.pb_menu_administration_report.Caption = "Podešavanje izvještaja"
        Me.pb_menu_administration_report.Id = 195
        Me.pb_menu_administration_report.ImageOptions.Image = My.Resources.Resources.report_administration_32
        Me.pb_menu_administration_report.Name = "pb_menu_administration_report"
        Me.pb_menu_administration_report.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'pb_menu_administration_user
        '
        Me.pb_menu_administration_user.Caption = "Korisnici"
        Me.pb_menu_administration_user.Id = 80
        Me.pb_menu_administration_user.ImageOptions.Image = My.Resources.Resources.user_32
        Me.pb_menu_administration_user.Name = "pb_menu_administration_user"
        '
        'pb_menu_organizations
        '
        Me.pb_menu_organizations.Caption = "Organizacijske jedinice"
        Me.pb_menu_organizations.Id = 198
        Me.pb_menu_organizations.Name = "pb_menu_organizations"
        '
        'pb_menu_administration_group
        '
        Me.pb_menu_administration_group.Caption = "Grupe"
        Me.pb_menu_administration_group.Id = 81
        Me.pb_menu_administration_group.ImageOptions.Image = My.Resources.Resources.group_32
        Me.pb_menu_administration_group.Name = "pb_menu_administration_group"
        '
        'pb_menu_administration_voip
        '
        Me.pb_menu_administration_voip.Caption = "VoIP SIP računi"
        Me.pb_menu_administration_voip.Id = 82
        Me.pb_menu_administration_voip.ImageOptions.Image = My.Resources.Resources.phone_32
        Me.pb_menu_administration_voip.Name = "pb_menu_administration_voip"
        '
        'pb_menu_help
        '
        Me.pb_menu_help.Caption = "Pomoć"
        Me.pb_menu_help.Id = 58
        Me.pb_menu_help.ImageOptions.Image = My.Resources.Resources.ios_help_32
        Me.pb_menu_help.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_help_instruction), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_help_license, True), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_help_update), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_help_subscription), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_skin_gallery, True), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_help_about, True)})
        Me.pb_menu_help.MenuDrawMode = DevExpress.XtraBars.MenuDrawMode.LargeImagesText
        Me.pb_menu_help.Name = "pb_menu_help"
        Me.pb_menu_help.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'pb_menu_help_instruction
        '
        Me.pb_menu_help_instruction.Caption = "Korisničke upute"
        Me.pb_menu_help_instruction.Id = 83
        Me.pb_menu_help_instruction.Name = "pb_menu_help_instruction"
        '
        'pb_menu_help_license
        '
        Me.pb_menu_help_license.Caption = "Licenca"
        Me.pb_menu_help_license.Id = 84
        Me.pb_menu_help_license.ImageOptions.Image = My.Resources.Resources.key_32
        Me.pb_menu_help_license.Name = "pb_menu_help_license"
        '
        'pb_menu_help_update
        '
        Me.pb_menu_help_update.Caption = "Provjeri nove verzije"
        Me.pb_menu_help_update.Id = 85
        Me.pb_menu_help_update.ImageOptions.Image = My.Resources.Resources.environment_view_32
        Me.pb_menu_help_update.Name = "pb_menu_help_update"
        '
        'pb_menu_help_subscription
        '
        Me.pb_menu_help_subscription.Caption = "Produlji pretplatu"
        Me.pb_menu_help_subscription.Id = 86
        Me.pb_menu_help_subscription.ImageOptions.Image = My.Resources.Resources.clock_run_32
        Me.pb_menu_help_subscription.Name = "pb_menu_help_subscription"
        '
        'pb_menu_skin_gallery
        '
        Me.pb_menu_skin_gallery.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.pb_menu_skin_gallery.Caption = "Izgled programa"
        Me.pb_menu_skin_gallery.DropDownControl = Me.GalleryPopUpMenu
        Me.pb_menu_skin_gallery.Id = 88
        Me.pb_menu_skin_gallery.Name = "pb_menu_skin_gallery"
        Me.pb_menu_skin_gallery.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'GalleryPopUpMenu
        '
        Me.GalleryPopUpMenu.Name = "GalleryPopUpMenu"
        '
        'pb_menu_help_about
        '
        Me.pb_menu_help_about.Caption = "O programu"
        Me.pb_menu_help_about.Id = 87
        Me.pb_menu_help_about.Name = "pb_menu_help_about"
        '
        'pb_notifications
        '
        Me.pb_notifications.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.pb_notifications.Caption = "Novosti"
        Me.pb_notifications.Id = 202
        Me.pb_notifications.Name = "pb_notifications"
        '
        'pb_menu_options
        '
        Me.pb_menu_options.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.pb_menu_options.Caption = "Opcije"
        Me.pb_menu_options.Id = 100
        Me.pb_menu_options.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_options_window), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_options_close_all, True)})
        Me.pb_menu_options.Name = "pb_menu_options"
        '
        'pb_menu_options_window
        '
        Me.pb_menu_options_window.Caption = "Aktivni prozori"
        Me.pb_menu_options_window.Id = 101
        Me.pb_menu_options_window.Name = "pb_menu_options_window"
        '
        'pb_menu_options_close_all
        '
        Me.pb_menu_options_close_all.Caption = "Zatvori sve prozore"
        Me.pb_menu_options_close_all.Id = 102
        Me.pb_menu_options_close_all.Name = "pb_menu_options_close_all"
        '
        'dw
        '
        Me.dw.BarName = "Status Bar"
        Me.dw.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.dw.DockCol = 0
        Me.dw.DockRow = 0
        Me.dw.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.dw.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.StatusVersion), New DevExpress.XtraBars.LinkPersistInfo(Me.StatusLabelServer), New DevExpress.XtraBars.LinkPersistInfo(Me.StatusLabelUser), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_user_status), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_voip_status), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_demo_license), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_logoff), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_subscription)})
        Me.dw.OptionsBar.AllowQuickCustomization = False
        Me.dw.OptionsBar.DrawDragBorder = False
        Me.dw.OptionsBar.UseWholeRow = True
        Me.dw.Text = "Status Bar"
        '
        'StatusVersion
        '
        Me.StatusVersion.Caption = "V1.00."
        Me.StatusVersion.Id = 221
        Me.StatusVersion.Name = "StatusVersion"
        '
        'StatusLabelServer
        '
        Me.StatusLabelServer.Caption = "Server"
        Me.StatusLabelServer.Id = 12
        Me.StatusLabelServer.Name = "StatusLabelServer"
        '
        'StatusLabelUser
        '
        Me.StatusLabelUser.Caption = "User"
        Me.StatusLabelUser.Id = 15
        Me.StatusLabelUser.Name = "StatusLabelUser"
        '
        'pb_user_status
        '
        Me.pb_user_status.Caption = "Status: None"
        Me.pb_user_status.Id = 191
        Me.pb_user_status.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.pb_users_status, True)})
        Me.pb_user_status.Name = "pb_user_status"
        '
        'pb_users_status
        '
        Me.pb_users_status.Caption = "Status djelatnika..."
        Me.pb_users_status.Id = 192
        Me.pb_users_status.Name = "pb_users_status"
        '
        'pb_voip_status
        '
        Me.pb_voip_status.Caption = "VoIP status: None"
        Me.pb_voip_status.Id = 157
        Me.pb_voip_status.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.pb_voip_restart), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_voip_restart_line)})
        Me.pb_voip_status.Name = "pb_voip_status"
        '
        'pb_voip_restart
        '
        Me.pb_voip_restart.Caption = "Restart VoIP"
        Me.pb_voip_restart.Id = 159
        Me.pb_voip_restart.Name = "pb_voip_restart"
        '
        'pb_voip_restart_line
        '
        Me.pb_voip_restart_line.Caption = "Restart line"
        Me.pb_voip_restart_line.Id = 176
        Me.pb_voip_restart_line.Name = "pb_voip_restart_line"
        '
        'pb_demo_license
        '
        Me.pb_demo_license.Caption = "DEMO LICENCA"
        Me.pb_demo_license.Id = 50
        Me.pb_demo_license.ItemAppearance.Normal.ForeColor = System.Drawing.Color.Red
        Me.pb_demo_license.ItemAppearance.Normal.Options.UseForeColor = True
        Me.pb_demo_license.Name = "pb_demo_license"
        Me.pb_demo_license.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'pb_logoff
        '
        Me.pb_logoff.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.pb_logoff.Caption = "Odjava"
        Me.pb_logoff.Id = 17
        Me.pb_logoff.ImageOptions.Image = My.Resources.Resources.lock_16
        Me.pb_logoff.Name = "pb_logoff"
        Me.pb_logoff.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'pb_subscription
        '
        Me.pb_subscription.Caption = "Pretplata"
        Me.pb_subscription.Id = 49
        Me.pb_subscription.Name = "pb_subscription"
        Me.pb_subscription.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        Me.pb_subscription.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BM
        Me.barDockControlTop.Size = New System.Drawing.Size(1281, 81)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 632)
        Me.barDockControlBottom.Manager = Me.BM
        Me.barDockControlBottom.Size = New System.Drawing.Size(1281, 27)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 81)
        Me.barDockControlLeft.Manager = Me.BM
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 551)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1281, 81)
        Me.barDockControlRight.Manager = Me.BM
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 551)
        '
        'DM
        '
        Me.DM.Form = Me
        Me.DM.MenuManager = Me.BM
        Me.DM.RootPanels.AddRange(New DevExpress.XtraBars.Docking.DockPanel() {Me.panelContainer1})
        Me.DM.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "DevExpress.XtraBars.StandaloneBarDockControl", "System.StatusBar", "System.MenuStrip", "System.StatusStrip", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl", "DevExpress.XtraBars.Navigation.OfficeNavigationBar", "DevExpress.XtraBars.Navigation.TileNavPane"})
        '
        'panelContainer1
        '
        Me.panelContainer1.Controls.Add(Me.VoIPPanel)
        Me.panelContainer1.Controls.Add(Me.VoIPMediaPanel)
        Me.panelContainer1.Dock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.panelContainer1.ID = New System.Guid("b3997c51-6c99-42a8-86db-8a60a84e4f59")
        Me.panelContainer1.Location = New System.Drawing.Point(1034, 81)
        Me.panelContainer1.Name = "panelContainer1"
        Me.panelContainer1.OriginalSize = New System.Drawing.Size(247, 200)
        Me.panelContainer1.Size = New System.Drawing.Size(247, 551)
        '
        'VoIPPanel
        '
        Me.VoIPPanel.Controls.Add(Me.ControlContainer1)
        Me.VoIPPanel.Dock = DevExpress.XtraBars.Docking.DockingStyle.Fill
        Me.VoIPPanel.ID = New System.Guid("1f8bc5ea-0fe5-4fb6-a88d-dbcc080d9e0f")
        Me.VoIPPanel.Location = New System.Drawing.Point(0, 0)
        Me.VoIPPanel.Name = "VoIPPanel"
        Me.VoIPPanel.OriginalSize = New System.Drawing.Size(247, 322)
        Me.VoIPPanel.Size = New System.Drawing.Size(247, 321)
        Me.VoIPPanel.Text = "Poziv"
        '
        'ControlContainer1
        '
        Me.ControlContainer1.Controls.Add(Me.CallList)
        Me.ControlContainer1.Controls.Add(Me.PanelControl1)
        Me.ControlContainer1.Location = New System.Drawing.Point(4, 26)
        Me.ControlContainer1.Name = "ControlContainer1"
        Me.ControlContainer1.Size = New System.Drawing.Size(240, 291)
        Me.ControlContainer1.TabIndex = 0
        '
        'CallList
        '
        Me.CallList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CallList.Location = New System.Drawing.Point(0, 177)
        Me.CallList.Name = "CallList"
        Me.CallList.Padding = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.CallList.Size = New System.Drawing.Size(240, 114)
        Me.CallList.TabIndex = 6
        '
        'PanelControl1
        '
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.VoIPMonitor)
        Me.PanelControl1.Controls.Add(Me.VoIPControl)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(240, 177)
        Me.PanelControl1.TabIndex = 7
        '
        'VoIPMonitor
        '
        Me.VoIPMonitor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VoIPMonitor.Location = New System.Drawing.Point(0, 0)
        Me.VoIPMonitor.Name = "VoIPMonitor"
        Me.VoIPMonitor.Padding = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.VoIPMonitor.Size = New System.Drawing.Size(198, 177)
        Me.VoIPMonitor.TabIndex = 5
        '
        'VoIPControl
        '
        Me.VoIPControl.ElreVexCanCall = True
        Me.VoIPControl.ElreVexCanHangup = False
        Me.VoIPControl.ElreVexCanHold = True
        Me.VoIPControl.ElreVexCanRecord = False
        Me.VoIPControl.ElreVexCanSetDND = True
        Me.VoIPControl.ElreVexCanTransfer = False
        Me.VoIPControl.Dock = System.Windows.Forms.DockStyle.Right
        Me.VoIPControl.Location = New System.Drawing.Point(198, 0)
        Me.VoIPControl.Name = "VoIPControl"
        Me.VoIPControl.Size = New System.Drawing.Size(42, 177)
        Me.VoIPControl.TabIndex = 3
        '
        'VoIPMediaPanel
        '
        Me.VoIPMediaPanel.Controls.Add(Me.ControlContainer2)
        Me.VoIPMediaPanel.Dock = DevExpress.XtraBars.Docking.DockingStyle.Fill
        Me.VoIPMediaPanel.FloatVertical = True
        Me.VoIPMediaPanel.ID = New System.Guid("b23e2323-3b88-4254-9770-90f9546b33cc")
        Me.VoIPMediaPanel.Location = New System.Drawing.Point(0, 321)
        Me.VoIPMediaPanel.Name = "VoIPMediaPanel"
        Me.VoIPMediaPanel.Options.ShowMaximizeButton = False
        Me.VoIPMediaPanel.OriginalSize = New System.Drawing.Size(247, 230)
        Me.VoIPMediaPanel.Size = New System.Drawing.Size(247, 230)
        Me.VoIPMediaPanel.Text = "Audio reprodukcija"
        '
        'ControlContainer2
        '
        Me.ControlContainer2.Controls.Add(Me.AudioCtrl)
        Me.ControlContainer2.Location = New System.Drawing.Point(4, 26)
        Me.ControlContainer2.Name = "ControlContainer2"
        Me.ControlContainer2.Size = New System.Drawing.Size(240, 201)
        Me.ControlContainer2.TabIndex = 0
        '
        'AudioCtrl
        '
        Me.AudioCtrl.AudioFileName = Nothing
        Me.AudioCtrl.AudioFileStream = Nothing
        Me.AudioCtrl.BackColor = System.Drawing.Color.Transparent
        Me.AudioCtrl.ChunkStream = Nothing
        Me.AudioCtrl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AudioCtrl.FileName = Nothing
        Me.AudioCtrl.FileStream2 = Nothing
        Me.AudioCtrl.Location = New System.Drawing.Point(0, 0)
        Me.AudioCtrl.Name = "AudioCtrl"
        Me.AudioCtrl.PlayerStatus = Centry.NaudioUserControl.PLAYER_STATUS.NONE
        Me.AudioCtrl.Size = New System.Drawing.Size(240, 201)
        Me.AudioCtrl.TabIndex = 70
        Me.AudioCtrl.WaveFormVisible = True
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Pozivni centar"
        Me.BarButtonItem1.Id = 51
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'pb_menu_project_data_processing
        '
        Me.pb_menu_project_data_processing.Caption = "Obrada podataka"
        Me.pb_menu_project_data_processing.Id = 61
        Me.pb_menu_project_data_processing.ImageOptions.Image = My.Resources.Resources.folder_gear_32
        Me.pb_menu_project_data_processing.Name = "pb_menu_project_data_processing"
        Me.pb_menu_project_data_processing.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'pb_menu_project_data_validation
        '
        Me.pb_menu_project_data_validation.Caption = "Potvrda podataka"
        Me.pb_menu_project_data_validation.Id = 62
        Me.pb_menu_project_data_validation.ImageOptions.Image = My.Resources.Resources.folder_preferences_32
        Me.pb_menu_project_data_validation.Name = "pb_menu_project_data_validation"
        Me.pb_menu_project_data_validation.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'BarSubItem7
        '
        Me.BarSubItem7.Caption = "BarSubItem7"
        Me.BarSubItem7.Id = 89
        Me.BarSubItem7.Name = "BarSubItem7"
        '
        'BarButtonItem30
        '
        Me.BarButtonItem30.Caption = "BarButtonItem30"
        Me.BarButtonItem30.Id = 90
        Me.BarButtonItem30.Name = "BarButtonItem30"
        '
        'pb_menu_call_center
        '
        Me.pb_menu_call_center.Caption = "Pozivni centar"
        Me.pb_menu_call_center.Id = 92
        Me.pb_menu_call_center.ImageOptions.Image = My.Resources.Resources.ios_call_centar_32
        Me.pb_menu_call_center.Name = "pb_menu_call_center"
        '
        'pb_menu_data_processing_sms_create
        '
        Me.pb_menu_data_processing_sms_create.Caption = "Slanje"
        Me.pb_menu_data_processing_sms_create.Id = 113
        Me.pb_menu_data_processing_sms_create.ImageOptions.Image = My.Resources.Resources.outbox_32
        Me.pb_menu_data_processing_sms_create.Name = "pb_menu_data_processing_sms_create"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "BarButtonItem2"
        Me.BarButtonItem2.Id = 142
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'pb_voip_connect
        '
        Me.pb_voip_connect.Caption = "Connect"
        Me.pb_voip_connect.Id = 158
        Me.pb_voip_connect.Name = "pb_voip_connect"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "BarButtonItem3"
        Me.BarButtonItem3.Id = 160
        Me.BarButtonItem3.Name = "BarButtonItem3"
        '
        'BarSubItem1
        '
        Me.BarSubItem1.Caption = "BarSubItem1"
        Me.BarSubItem1.Id = 183
        Me.BarSubItem1.Name = "BarSubItem1"
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "Pregled import liste"
        Me.BarButtonItem4.Id = 186
        Me.BarButtonItem4.Name = "BarButtonItem4"
        '
        'BarButtonItem5
        '
        Me.BarButtonItem5.Caption = "BarButtonItem5"
        Me.BarButtonItem5.Id = 188
        Me.BarButtonItem5.Name = "BarButtonItem5"
        '
        'BarLargeButtonItem1
        '
        Me.BarLargeButtonItem1.Caption = "Status djelatnika..."
        Me.BarLargeButtonItem1.Id = 193
        Me.BarLargeButtonItem1.Name = "BarLargeButtonItem1"
        '
        'BarLinkContainerItem1
        '
        Me.BarLinkContainerItem1.Caption = "df"
        Me.BarLinkContainerItem1.Id = 194
        Me.BarLinkContainerItem1.Name = "BarLinkContainerItem1"
        '
        'BarButtonItem8
        '
        Me.BarButtonItem8.Caption = "BarButtonItem8"
        Me.BarButtonItem8.Id = 197
        Me.BarButtonItem8.Name = "BarButtonItem8"
        '
        'pb_menu_projects
        '
        Me.pb_menu_projects.Caption = "Projekti"
        Me.pb_menu_projects.Id = 199
        Me.pb_menu_projects.Name = "pb_menu_projects"
        '
        'pb_business
        '
        Me.pb_business.Caption = "Poslovanje"
        Me.pb_business.Id = 203
        Me.pb_business.Name = "pb_business"
        '
        'BarButtonItem7
        '
        Me.BarButtonItem7.Caption = "BarButtonItem7"
        Me.BarButtonItem7.Id = 207
        Me.BarButtonItem7.Name = "BarButtonItem7"
        '
        'VoIPPopUpMenu
        '
        Me.VoIPPopUpMenu.Manager = Me.BM
        Me.VoIPPopUpMenu.Name = "VoIPPopUpMenu"
        '
        'LoginHelpPopUp
        '
        Me.LoginHelpPopUp.Appearance.BackColor = System.Drawing.Color.White
        Me.LoginHelpPopUp.Appearance.Options.UseBackColor = True
        Me.LoginHelpPopUp.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.LoginHelpPopUp.Controls.Add(Me.LoginInfoHelp)
        Me.LoginHelpPopUp.Location = New System.Drawing.Point(240, 60)
        Me.LoginHelpPopUp.Name = "LoginHelpPopUp"
        Me.LoginHelpPopUp.Padding = New System.Windows.Forms.Padding(5)
        Me.LoginHelpPopUp.Size = New System.Drawing.Size(294, 111)
        Me.LoginHelpPopUp.TabIndex = 42
        Me.LoginHelpPopUp.Visible = False
        '
        'LoginInfoHelp
        '
        Me.LoginInfoHelp.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LoginInfoHelp.Dock = System.Windows.Forms.DockStyle.Top
        Me.LoginInfoHelp.Location = New System.Drawing.Point(5, 5)
        Me.LoginInfoHelp.Name = "LoginInfoHelp"
        Me.LoginInfoHelp.Size = New System.Drawing.Size(284, 13)
        Me.LoginInfoHelp.TabIndex = 142
        Me.LoginInfoHelp.Text = "----"
        '
        'MDI
        '
        Me.MDI.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.MDI.ClosePageButtonShowMode = DevExpress.XtraTab.ClosePageButtonShowMode.InActiveTabPageAndTabControlHeader
        Me.MDI.FloatOnDoubleClick = DevExpress.Utils.DefaultBoolean.[False]
        Me.MDI.FloatOnDrag = DevExpress.Utils.DefaultBoolean.[False]
        Me.MDI.MdiParent = Me
        Me.MDI.UseFormIconAsPageImage = DevExpress.Utils.DefaultBoolean.[True]
        '
        'lblLoginError
        '
        Me.lblLoginError.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblLoginError.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblLoginError.Appearance.Options.UseForeColor = True
        Me.lblLoginError.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblLoginError.Location = New System.Drawing.Point(5, 24)
        Me.lblLoginError.Name = "lblLoginError"
        Me.lblLoginError.Size = New System.Drawing.Size(212, 13)
        Me.lblLoginError.TabIndex = 141
        Me.lblLoginError.Text = "Login Error"
        Me.lblLoginError.Visible = False
        '
        'pb_exit
        '
        Me.pb_exit.AllowFocus = False
        Me.pb_exit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_exit.ImageOptions.Image = My.Resources.Resources.exit_16
        Me.pb_exit.Location = New System.Drawing.Point(223, 135)
        Me.pb_exit.Name = "pb_exit"
        Me.pb_exit.Size = New System.Drawing.Size(102, 25)
        Me.pb_exit.TabIndex = 11
        Me.pb_exit.TabStop = False
        Me.pb_exit.Text = "Izlaz"
        '
        'pb_login
        '
        Me.pb_login.AllowFocus = False
        Me.pb_login.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_login.Enabled = False
        Me.pb_login.ImageOptions.Image = My.Resources.Resources.save_16
        Me.pb_login.Location = New System.Drawing.Point(81, 135)
        Me.pb_login.Name = "pb_login"
        Me.pb_login.Size = New System.Drawing.Size(102, 25)
        Me.pb_login.TabIndex = 11
        Me.pb_login.TabStop = False
        Me.pb_login.Text = "Prijava"
        '
        'Servers
        '
        Me.Servers.Location = New System.Drawing.Point(80, 9)
        Me.Servers.Name = "Servers"
        Me.Servers.Properties.AllowFocused = False
        Me.Servers.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Servers.Properties.Appearance.ForeColor = System.Drawing.Color.DarkGray
        Me.Servers.Properties.Appearance.Options.UseBackColor = True
        Me.Servers.Properties.Appearance.Options.UseForeColor = True
        Me.Servers.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.Servers.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Plus, "", -1, True, True, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject5, SerializableAppearanceObject6, SerializableAppearanceObject7, SerializableAppearanceObject8, "Dodavanje novog servera", "SERVER", Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.Servers.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("name", "Server", 300, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.Ascending, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.Servers.Properties.DisplayMember = "name"
        Me.Servers.Properties.NullText = "Odaberite server na koji vršite prijavu"
        Me.Servers.Properties.ShowFooter = False
        Me.Servers.Properties.ShowHeader = False
        Me.Servers.Properties.ValueMember = "guid"
        Me.Servers.Size = New System.Drawing.Size(245, 18)
        Me.Servers.TabIndex = 140
        '
        'password
        '
        Me.password.Location = New System.Drawing.Point(80, 103)
        Me.password.Name = "password"
        Me.password.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.password.Properties.Appearance.Options.UseFont = True
        Me.password.Properties.MaxLength = 30
        Me.password.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(9679)
        Me.password.Size = New System.Drawing.Size(245, 26)
        Me.password.TabIndex = 5
        '
        'username
        '
        Me.username.EnterMoveNextControl = True
        Me.username.Location = New System.Drawing.Point(80, 52)
        Me.username.Name = "username"
        Me.username.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.username.Properties.Appearance.Options.UseFont = True
        Me.username.Properties.MaxLength = 30
        Me.username.Size = New System.Drawing.Size(245, 26)
        Me.username.TabIndex = 4
        '
        'LoginPanel
        '
        Me.LoginPanel.Appearance.BackColor = System.Drawing.Color.White
        Me.LoginPanel.Appearance.Options.UseBackColor = True
        Me.LoginPanel.Controls.Add(Me.ElreVexPanelControl1)
        Me.LoginPanel.Location = New System.Drawing.Point(12, 246)
        Me.LoginPanel.Name = "LoginPanel"
        Me.LoginPanel.Size = New System.Drawing.Size(394, 245)
        Me.LoginPanel.TabIndex = 26
        Me.LoginPanel.Text = "Prijava na sustav"
        '
        'ElreVexPanelControl1
        '
        Me.ElreVexPanelControl1.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ElreVexPanelControl1.Appearance.Options.UseBackColor = True
        Me.ElreVexPanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ElreVexPanelControl1.Controls.Add(Me.LoginWaitLabel)
        Me.ElreVexPanelControl1.Controls.Add(Me.LoginInsidePanel)
        Me.ElreVexPanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ElreVexPanelControl1.Location = New System.Drawing.Point(2, 23)
        Me.ElreVexPanelControl1.Name = "ElreVexPanelControl1"
        Me.ElreVexPanelControl1.Size = New System.Drawing.Size(390, 220)
        Me.ElreVexPanelControl1.TabIndex = 0
        '
        'LoginWaitLabel
        '
        Me.LoginWaitLabel.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LoginWaitLabel.Appearance.Options.UseFont = True
        Me.LoginWaitLabel.Location = New System.Drawing.Point(102, 3)
        Me.LoginWaitLabel.Name = "LoginWaitLabel"
        Me.LoginWaitLabel.Size = New System.Drawing.Size(192, 19)
        Me.LoginWaitLabel.TabIndex = 148
        Me.LoginWaitLabel.Text = "Prijava na sustav u tijeku..."
        Me.LoginWaitLabel.Visible = False
        '
        'LoginInsidePanel
        '
        Me.LoginInsidePanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LoginInsidePanel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LoginInsidePanel.Appearance.Options.UseBackColor = True
        Me.LoginInsidePanel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.LoginInsidePanel.Controls.Add(Me.lblVersion)
        Me.LoginInsidePanel.Controls.Add(Me.pb_help)
        Me.LoginInsidePanel.Controls.Add(Me.Servers)
        Me.LoginInsidePanel.Controls.Add(Me.ElreVexPictureEdit1)
        Me.LoginInsidePanel.Controls.Add(Me.pb_exit)
        Me.LoginInsidePanel.Controls.Add(Me.password)
        Me.LoginInsidePanel.Controls.Add(Me.pb_login)
        Me.LoginInsidePanel.Controls.Add(Me.username)
        Me.LoginInsidePanel.Controls.Add(Me.ElreVexLabelControl2)
        Me.LoginInsidePanel.Controls.Add(Me.ElreVexLabelControl1)
        Me.LoginInsidePanel.Location = New System.Drawing.Point(3, 28)
        Me.LoginInsidePanel.Name = "LoginInsidePanel"
        Me.LoginInsidePanel.Size = New System.Drawing.Size(384, 189)
        Me.LoginInsidePanel.TabIndex = 31
        '
        'pb_help
        '
        Me.pb_help.AllowFocus = False
        Me.pb_help.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_help.DropDownArrowStyle = DevExpress.XtraEditors.DropDownArrowStyle.Show
        Me.pb_help.DropDownControl = Me.LoginHelpPopUp
        Me.pb_help.Location = New System.Drawing.Point(359, 8)
        Me.pb_help.MenuManager = Me.BM
        Me.pb_help.Name = "pb_help"
        Me.pb_help.Size = New System.Drawing.Size(22, 22)
        Me.pb_help.TabIndex = 148
        Me.pb_help.Text = "?"
        '
        'ElreVexPictureEdit1
        '
        Me.ElreVexPictureEdit1.EditValue = My.Resources.Resources.console_login_48
        Me.ElreVexPictureEdit1.Location = New System.Drawing.Point(14, 8)
        Me.ElreVexPictureEdit1.Name = "ElreVexPictureEdit1"
        Me.ElreVexPictureEdit1.Properties.AllowFocused = False
        Me.ElreVexPictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ElreVexPictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.ElreVexPictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ElreVexPictureEdit1.Size = New System.Drawing.Size(58, 42)
        Me.ElreVexPictureEdit1.TabIndex = 146
        '
        'ElreVexLabelControl2
        '
        Me.ElreVexLabelControl2.Location = New System.Drawing.Point(81, 84)
        Me.ElreVexLabelControl2.Name = "ElreVexLabelControl2"
        Me.ElreVexLabelControl2.Size = New System.Drawing.Size(35, 13)
        Me.ElreVexLabelControl2.TabIndex = 142
        Me.ElreVexLabelControl2.Text = "Lozinka"
        '
        'ElreVexLabelControl1
        '
        Me.ElreVexLabelControl1.Location = New System.Drawing.Point(80, 33)
        Me.ElreVexLabelControl1.Name = "ElreVexLabelControl1"
        Me.ElreVexLabelControl1.Size = New System.Drawing.Size(36, 13)
        Me.ElreVexLabelControl1.TabIndex = 142
        Me.ElreVexLabelControl1.Text = "Korisnik"
        '
        'LastErrorPanel
        '
        Me.LastErrorPanel.Appearance.BackColor = System.Drawing.Color.White
        Me.LastErrorPanel.Appearance.Options.UseBackColor = True
        Me.LastErrorPanel.Controls.Add(Me.lblLoginError)
        Me.LastErrorPanel.Location = New System.Drawing.Point(445, 177)
        Me.LastErrorPanel.Name = "LastErrorPanel"
        Me.LastErrorPanel.Size = New System.Drawing.Size(222, 235)
        Me.LastErrorPanel.TabIndex = 31
        Me.LastErrorPanel.Text = "Last error"
        Me.LastErrorPanel.Visible = False
        '
        'picBackground
        '
        Me.picBackground.Cursor = System.Windows.Forms.Cursors.Default
        Me.picBackground.EditValue = CType(resources.GetObject("picBackground.EditValue"), Object)
        Me.picBackground.Location = New System.Drawing.Point(12, 60)
        Me.picBackground.Name = "picBackground"
        Me.picBackground.Properties.AllowFocused = False
        Me.picBackground.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.picBackground.Properties.Appearance.Options.UseBackColor = True
        Me.picBackground.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.picBackground.Properties.ShowMenu = False
        Me.picBackground.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch
        Me.picBackground.Size = New System.Drawing.Size(224, 180)
        Me.picBackground.TabIndex = 54
        Me.picBackground.Visible = False
        '
        'pictureBoxCentry
        '
        Me.pictureBoxCentry.BackColor = System.Drawing.Color.Transparent
        Me.pictureBoxCentry.Image = CType(resources.GetObject("pictureBoxCentry.Image"), System.Drawing.Image)
        Me.pictureBoxCentry.InitialImage = CType(resources.GetObject("pictureBoxCentry.InitialImage"), System.Drawing.Image)
        Me.pictureBoxCentry.Location = New System.Drawing.Point(445, 418)
        Me.pictureBoxCentry.Name = "pictureBoxCentry"
        Me.pictureBoxCentry.Size = New System.Drawing.Size(345, 111)
        Me.pictureBoxCentry.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pictureBoxCentry.TabIndex = 59
        Me.pictureBoxCentry.TabStop = False
        '
        'SSReminder
        '
        Me.SSReminder.Appointments.CommitIdToDataSource = True
        '
        'ReminderTimer
        '
        Me.ReminderTimer.Enabled = True
        Me.ReminderTimer.Interval = 180000
        '
        'lblVersion
        '
        Me.lblVersion.Appearance.ForeColor = System.Drawing.Color.DarkGray
        Me.lblVersion.Appearance.Options.UseForeColor = True
        Me.lblVersion.Location = New System.Drawing.Point(14, 170)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(35, 13)
        Me.lblVersion.TabIndex = 149
        Me.lblVersion.Text = "Version"
        '
        'frmMain
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1281, 659)
        Me.Controls.Add(Me.LastErrorPanel)
        Me.Controls.Add(Me.picBackground)
        Me.Controls.Add(Me.pictureBoxCentry)
        Me.Controls.Add(Me.LoginHelpPopUp)
        Me.Controls.Add(Me.LoginPanel)
        Me.Controls.Add(Me.panelContainer1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.IconOptions.Icon = CType(resources.GetObject("frmMain.IconOptions.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.Name = "frmMain"
        Me.Text = "GardaLix Centry"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.BM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GalleryPopUpMenu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DM, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelContainer1.ResumeLayout(False)
        Me.VoIPPanel.ResumeLayout(False)
        Me.ControlContainer1.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.VoIPMediaPanel.ResumeLayout(False)
        Me.ControlContainer2.ResumeLayout(False)
        CType(Me.VoIPPopUpMenu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LoginHelpPopUp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LoginHelpPopUp.ResumeLayout(False)
        CType(Me.MDI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Servers.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.password.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.username.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LoginPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LoginPanel.ResumeLayout(False)
        CType(Me.ElreVexPanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexPanelControl1.ResumeLayout(False)
        Me.ElreVexPanelControl1.PerformLayout()
        CType(Me.LoginInsidePanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LoginInsidePanel.ResumeLayout(False)
        Me.LoginInsidePanel.PerformLayout()
        CType(Me.ElreVexPictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LastErrorPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LastErrorPanel.ResumeLayout(False)
        CType(Me.picBackground.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBoxCentry, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SSReminder, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
