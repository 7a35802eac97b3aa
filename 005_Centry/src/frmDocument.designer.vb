Partial Class frmDocument
    Inherits ObdaBex.Workspace.ElreVexEditForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDocument))
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem2 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip3 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem3 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem3 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.TM = New ObdaBex.Database.TransactionManager(Me.components)
        Me.StandaloneBarDockControl1 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.StandaloneBarDockControl2 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.StandaloneBarDockControl6 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.InternalNumber = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.MidfielderNumber = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.LegalCaseNumber = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.PanelExtFields = New ObdaBex.Workspace.ElreVexScrollableControl()
        Me.TC = New ObdaBex.Workspace.ElreVexXtraTabControl()
        Me.PageMain = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelMain = New ObdaBex.Workspace.ElreVexScrollableControl()
        Me.DPC = New Centry.DocumentPersonControl()
        Me.PanelNewCaseSave = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.pb_save_new_case = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.PanelMainData = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.ElreVexSpaceLabel16 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.pb_info_status_add = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.TakeoverDate = New ObdaBex.Workspace.ElreVexDateEdit()
        Me.InfoStatus = New DevExpress.XtraEditors.PopupContainerEdit()
        Me.PopUpStatus = New DevExpress.XtraEditors.PopupContainerControl()
        Me.ElreVexGroupControl4 = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.StatusGrid = New DevExpress.XtraGrid.GridControl()
        Me.StatusView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn27 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn37 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridView7 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.ElreVexSpaceLabel41 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.DocumentType = New Centry.ChooserControl()
        Me.ImplementationActivity = New Centry.ChooserControl()
        Me.LabelDocumentType = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ContactStrategy = New Centry.ChooserControl()
        Me.LabelImplementationActivity = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.FirstStatus = New Centry.ChooserControl()
        Me.LabelContactStrategy = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.LabelInternalNumber = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.LabelMidfielderNumber = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.LabelLegalCaseNumber = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.LabelMinimumPayment = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.MinimumPayment = New ObdaBex.Workspace.ElreVexCalcEdit()
        Me.PanelNewCaseProject = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.FirstProject = New Centry.ChooserControl()
        Me.ElreVexSpaceLabel1 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.lblFirstResponsiblePerson = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.FirstResponsiblePerson = New Centry.ChooserControl()
        Me.PanelNewCaseSplitter1 = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.NewCaseInfoCtrl = New Centry.InformationControl()
        Me.PageOstalo = New DevExpress.XtraTab.XtraTabPage()
        Me.PageFinance = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelFinance = New ObdaBex.Workspace.ElreVexScrollableControl()
        Me.ElreVexSplitContainerControl2 = New ObdaBex.Workspace.ElreVexSplitContainerControl()
        Me.ElreVexGroupControl2 = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.FinanceDebtGrid = New DevExpress.XtraGrid.GridControl()
        Me.FinanceDebtView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn21 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.ElreVexPanelControl2 = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.ElreVexGroupControl3 = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.FinancePaymentGrid = New DevExpress.XtraGrid.GridControl()
        Me.FinancePaymentView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridView6 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.ElreVexGroupControl5 = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.CaseInterest = New Centry.CaseInterestListControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.ElreVexXtraTabControl1 = New ObdaBex.Workspace.ElreVexXtraTabControl()
        Me.XtraTabPage5 = New DevExpress.XtraTab.XtraTabPage()
        Me.PageTariff = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelTariff = New DevExpress.XtraEditors.PanelControl()
        Me.DTC = New Centry.DocumentTariffControl()
        Me.ElreVexPanelControl1 = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.ElreVexPanelControl5 = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.pb_responsible_list = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_responsible_change = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.ResponsiblePreview = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.WorkflowItem = New Centry.WorkflowDocumentItem()
        Me.TakeoverDateLabel = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.CaseNumberLabel = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.Project = New Centry.ChooserControl()
        Me.MainPanel = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.NC = New DevExpress.XtraNavBar.NavBarControl()
        Me.GroupOptions = New DevExpress.XtraNavBar.NavBarGroup()
        Me.ItemMain = New DevExpress.XtraNavBar.NavBarItem()
        Me.ItemExtFields = New DevExpress.XtraNavBar.NavBarItem()
        Me.ItemFinance = New DevExpress.XtraNavBar.NavBarItem()
        Me.ItemTariff = New DevExpress.XtraNavBar.NavBarItem()
        Me.BM = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.barBtnClose = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnSave = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnSaveAndContinue = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnPrint = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnOptions = New DevExpress.XtraBars.BarSubItem()
        Me.barBtnOptions_CaseNumber = New DevExpress.XtraBars.BarButtonItem()
        Me.Bar4 = New DevExpress.XtraBars.Bar()
        Me.menu_finance_debt_add = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_finance_debt_edit = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_finance_debt_delete = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_finance_debt_copy = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_finance_debt_refresh = New DevExpress.XtraBars.BarButtonItem()
        Me.Bar5 = New DevExpress.XtraBars.Bar()
        Me.menu_finance_payment_add = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_finance_payment_edit = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_finance_payment_delete = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_finance_payment_refresh = New DevExpress.XtraBars.BarButtonItem()
        Me.Bar8 = New DevExpress.XtraBars.Bar()
        Me.menu_status_new = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_status_edit = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_status_delete = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnAddStatus = New DevExpress.XtraBars.BarButtonItem()
        Me.popUpMenuStatus = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.barBtnStatusDelete = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnActionAdd = New DevExpress.XtraBars.BarButtonItem()
        Me.popUpMenuAction = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.barBtnActionDelete = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnDocPos1 = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnDocPos2 = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnDocPos3 = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnDocPos4 = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_employer_new = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_employer_edit = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_employer_delete = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_substatus_new = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_substatus_edit = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_substatus_delete = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_AdEarnings_new = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_AdEarnings_edit = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_AdEarnings_delete = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_RealEstate_new = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_RealEstate_edit = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_RealEstate_delete = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_MovableProperty_new = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_MovableProperty_edit = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_MovableProperty_delete = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_action_new = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_action_edit = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_action_delete = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_action_refresh = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_action_print = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_Leadership_new = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_Leadership_edit = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_Leadership_delete = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_Assets_new = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_Assets_edit = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_Assets_delete = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_Account_new = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_Account_edit = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_Account_delete = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_Data_new = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_Data_edit = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_Data_delete = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_communication_email_new = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_communication_sms_new = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_communication_voice_new = New DevExpress.XtraBars.BarButtonItem()
        Me.BarToolbarsListItem1 = New DevExpress.XtraBars.BarToolbarsListItem()
        Me.menu_communication_resend = New DevExpress.XtraBars.BarButtonItem()
        Me.NavBarGroup1 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.popUpMenuPosition = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.popUpMenuCommunication = New DevExpress.XtraBars.PopupMenu(Me.components)
        CType(Me.InternalNumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MidfielderNumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LegalCaseNumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TC.SuspendLayout()
        Me.PageMain.SuspendLayout()
        Me.PanelMain.SuspendLayout()
        CType(Me.PanelNewCaseSave, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelNewCaseSave.SuspendLayout()
        CType(Me.PanelMainData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelMainData.SuspendLayout()
        CType(Me.TakeoverDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TakeoverDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InfoStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopUpStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PopUpStatus.SuspendLayout()
        CType(Me.ElreVexGroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexGroupControl4.SuspendLayout()
        CType(Me.StatusGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MinimumPayment.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelNewCaseProject, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelNewCaseProject.SuspendLayout()
        CType(Me.PanelNewCaseSplitter1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PageOstalo.SuspendLayout()
        Me.PageFinance.SuspendLayout()
        Me.PanelFinance.SuspendLayout()
        CType(Me.ElreVexSplitContainerControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexSplitContainerControl2.SuspendLayout()
        CType(Me.ElreVexGroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexGroupControl2.SuspendLayout()
        CType(Me.FinanceDebtGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FinanceDebtView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexPanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexGroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexGroupControl3.SuspendLayout()
        CType(Me.FinancePaymentGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FinancePaymentView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexGroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexGroupControl5.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.ElreVexXtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexXtraTabControl1.SuspendLayout()
        Me.XtraTabPage5.SuspendLayout()
        Me.PageTariff.SuspendLayout()
        CType(Me.PanelTariff, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelTariff.SuspendLayout()
        CType(Me.ElreVexPanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexPanelControl1.SuspendLayout()
        CType(Me.ElreVexPanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexPanelControl5.SuspendLayout()
        CType(Me.MainPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainPanel.SuspendLayout()
        CType(Me.NC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.popUpMenuStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.popUpMenuAction, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.popUpMenuPosition, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.popUpMenuCommunication, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.TM.TableViewName = "document"
        '
        'StandaloneBarDockControl1
        '
        Me.StandaloneBarDockControl1.AutoSize = True
        Me.StandaloneBarDockControl1.CausesValidation = False
        Me.StandaloneBarDockControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl1.Location = New System.Drawing.Point(2, 20)
        Me.StandaloneBarDockControl1.Name = "StandaloneBarDockControl1"
        Me.StandaloneBarDockControl1.Size = New System.Drawing.Size(535, 31)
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
        'StandaloneBarDockControl2
        '
        Me.StandaloneBarDockControl2.AutoSize = True
        Me.StandaloneBarDockControl2.CausesValidation = False
        Me.StandaloneBarDockControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl2.Location = New System.Drawing.Point(2, 20)
        Me.StandaloneBarDockControl2.Name = "StandaloneBarDockControl2"
        Me.StandaloneBarDockControl2.Size = New System.Drawing.Size(357, 31)
        Me.StandaloneBarDockControl2.Text = "StandaloneBarDockControl2"
        Me.TM.SettmBindableProperty(Me.StandaloneBarDockControl2, "")
        Me.TM.SettmColumnName(Me.StandaloneBarDockControl2, "")
        Me.TM.SettmDataFormatString(Me.StandaloneBarDockControl2, "")
        Me.TM.SettmDefaultValue(Me.StandaloneBarDockControl2, "")
        Me.TM.SettmGroupBy(Me.StandaloneBarDockControl2, "")
        Me.TM.SettmHaving(Me.StandaloneBarDockControl2, "")
        Me.TM.SettmNullValue(Me.StandaloneBarDockControl2, "")
        Me.TM.SettmSelectExpression(Me.StandaloneBarDockControl2, "")
        '
        'StandaloneBarDockControl6
        '
        Me.StandaloneBarDockControl6.AutoSize = True
        Me.StandaloneBarDockControl6.CausesValidation = False
        Me.StandaloneBarDockControl6.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl6.Location = New System.Drawing.Point(2, 20)
        Me.StandaloneBarDockControl6.Name = "StandaloneBarDockControl6"
        Me.StandaloneBarDockControl6.Size = New System.Drawing.Size(537, 31)
        Me.StandaloneBarDockControl6.Text = "StandaloneBarDockControl6"
        Me.TM.SettmBindableProperty(Me.StandaloneBarDockControl6, "")
        Me.TM.SettmColumnName(Me.StandaloneBarDockControl6, "")
        Me.TM.SettmDataFormatString(Me.StandaloneBarDockControl6, "")
        Me.TM.SettmDefaultValue(Me.StandaloneBarDockControl6, "")
        Me.TM.SettmGroupBy(Me.StandaloneBarDockControl6, "")
        Me.TM.SettmHaving(Me.StandaloneBarDockControl6, "")
        Me.TM.SettmNullValue(Me.StandaloneBarDockControl6, "")
        Me.TM.SettmSelectExpression(Me.StandaloneBarDockControl6, "")
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(1071, 47)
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
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 561)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1071, 0)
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
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 47)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 514)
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
        Me.barDockControlRight.Location = New System.Drawing.Point(1071, 47)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 514)
        Me.TM.SettmBindableProperty(Me.barDockControlRight, "")
        Me.TM.SettmColumnName(Me.barDockControlRight, "")
        Me.TM.SettmDataFormatString(Me.barDockControlRight, "")
        Me.TM.SettmDefaultValue(Me.barDockControlRight, "")
        Me.TM.SettmGroupBy(Me.barDockControlRight, "")
        Me.TM.SettmHaving(Me.barDockControlRight, "")
        Me.TM.SettmNullValue(Me.barDockControlRight, "")
        Me.TM.SettmSelectExpression(Me.barDockControlRight, "")
        '
        'InternalNumber
        '
        Me.InternalNumber.EnterMoveNextControl = True
        Me.InternalNumber.Location = New System.Drawing.Point(498, 49)
        Me.InternalNumber.Name = "InternalNumber"
        Me.InternalNumber.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.InternalNumber.Properties.Appearance.Options.UseFont = True
        Me.InternalNumber.Properties.MaxLength = 100
        Me.InternalNumber.Size = New System.Drawing.Size(200, 20)
        Me.InternalNumber.TabIndex = 19
        Me.TM.SettmBindableProperty(Me.InternalNumber, "")
        Me.TM.SettmColumnName(Me.InternalNumber, "internal_number")
        Me.TM.SettmDataFormatString(Me.InternalNumber, "")
        Me.TM.SettmDefaultValue(Me.InternalNumber, "")
        Me.TM.SettmGroupBy(Me.InternalNumber, "")
        Me.TM.SettmHaving(Me.InternalNumber, "")
        Me.TM.SettmNullValue(Me.InternalNumber, "")
        Me.TM.SettmSelectExpression(Me.InternalNumber, "")
        Me.TM.SettmUseInInsert(Me.InternalNumber, True)
        Me.TM.SettmUseInSelect(Me.InternalNumber, True)
        Me.TM.SettmUseInUpdate(Me.InternalNumber, True)
        Me.InternalNumber.Visible = False
        '
        'MidfielderNumber
        '
        Me.MidfielderNumber.EnterMoveNextControl = True
        Me.MidfielderNumber.Location = New System.Drawing.Point(498, 72)
        Me.MidfielderNumber.Name = "MidfielderNumber"
        Me.MidfielderNumber.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MidfielderNumber.Properties.Appearance.Options.UseFont = True
        Me.MidfielderNumber.Properties.MaxLength = 100
        Me.MidfielderNumber.Size = New System.Drawing.Size(200, 20)
        Me.MidfielderNumber.TabIndex = 20
        Me.TM.SettmBindableProperty(Me.MidfielderNumber, "")
        Me.TM.SettmColumnName(Me.MidfielderNumber, "midfielder_number")
        Me.TM.SettmDataFormatString(Me.MidfielderNumber, "")
        Me.TM.SettmDefaultValue(Me.MidfielderNumber, "")
        Me.TM.SettmGroupBy(Me.MidfielderNumber, "")
        Me.TM.SettmHaving(Me.MidfielderNumber, "")
        Me.TM.SettmNullValue(Me.MidfielderNumber, "")
        Me.TM.SettmSelectExpression(Me.MidfielderNumber, "")
        Me.TM.SettmUseInInsert(Me.MidfielderNumber, True)
        Me.TM.SettmUseInSelect(Me.MidfielderNumber, True)
        Me.TM.SettmUseInUpdate(Me.MidfielderNumber, True)
        Me.MidfielderNumber.Visible = False
        '
        'LegalCaseNumber
        '
        Me.LegalCaseNumber.EnterMoveNextControl = True
        Me.LegalCaseNumber.Location = New System.Drawing.Point(498, 94)
        Me.LegalCaseNumber.Name = "LegalCaseNumber"
        Me.LegalCaseNumber.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LegalCaseNumber.Properties.Appearance.Options.UseFont = True
        Me.LegalCaseNumber.Properties.MaxLength = 100
        Me.LegalCaseNumber.Size = New System.Drawing.Size(200, 20)
        Me.LegalCaseNumber.TabIndex = 21
        Me.TM.SettmBindableProperty(Me.LegalCaseNumber, "")
        Me.TM.SettmColumnName(Me.LegalCaseNumber, "legal_case_number")
        Me.TM.SettmDataFormatString(Me.LegalCaseNumber, "")
        Me.TM.SettmDefaultValue(Me.LegalCaseNumber, "")
        Me.TM.SettmGroupBy(Me.LegalCaseNumber, "")
        Me.TM.SettmHaving(Me.LegalCaseNumber, "")
        Me.TM.SettmNullValue(Me.LegalCaseNumber, "")
        Me.TM.SettmSelectExpression(Me.LegalCaseNumber, "")
        Me.TM.SettmUseInInsert(Me.LegalCaseNumber, True)
        Me.TM.SettmUseInSelect(Me.LegalCaseNumber, True)
        Me.TM.SettmUseInUpdate(Me.LegalCaseNumber, True)
        Me.LegalCaseNumber.Visible = False
        '
        'PanelExtFields
        '
        Me.PanelExtFields.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelExtFields.Location = New System.Drawing.Point(10, 10)
        Me.PanelExtFields.Name = "PanelExtFields"
        Me.PanelExtFields.Size = New System.Drawing.Size(886, 378)
        Me.PanelExtFields.TabIndex = 210
        Me.TM.SettmBindableProperty(Me.PanelExtFields, "")
        Me.TM.SettmColumnName(Me.PanelExtFields, "")
        Me.TM.SettmDataFormatString(Me.PanelExtFields, "")
        Me.TM.SettmDefaultValue(Me.PanelExtFields, "")
        Me.TM.SettmGroupBy(Me.PanelExtFields, "")
        Me.TM.SettmHaving(Me.PanelExtFields, "")
        Me.TM.SettmNullValue(Me.PanelExtFields, "")
        Me.TM.SettmSelectExpression(Me.PanelExtFields, "")
        '
        'TC
        '
        Me.TC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TC.Location = New System.Drawing.Point(5, 5)
        Me.TC.Name = "TC"
        Me.TC.SelectedTabPage = Me.PageMain
        Me.TC.Size = New System.Drawing.Size(912, 426)
        Me.TC.TabIndex = 309
        Me.TC.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.PageMain, Me.PageOstalo, Me.PageFinance, Me.XtraTabPage1, Me.PageTariff})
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
        'PageMain
        '
        Me.PageMain.Controls.Add(Me.PanelMain)
        Me.PageMain.Name = "PageMain"
        Me.PageMain.Padding = New System.Windows.Forms.Padding(10)
        Me.PageMain.Size = New System.Drawing.Size(906, 398)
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
        'PanelMain
        '
        Me.PanelMain.Controls.Add(Me.DPC)
        Me.PanelMain.Controls.Add(Me.PanelNewCaseSave)
        Me.PanelMain.Controls.Add(Me.PanelMainData)
        Me.PanelMain.Controls.Add(Me.PanelNewCaseProject)
        Me.PanelMain.Controls.Add(Me.PanelNewCaseSplitter1)
        Me.PanelMain.Controls.Add(Me.NewCaseInfoCtrl)
        Me.PanelMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelMain.Location = New System.Drawing.Point(10, 10)
        Me.PanelMain.Name = "PanelMain"
        Me.PanelMain.Size = New System.Drawing.Size(886, 378)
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
        'DPC
        '
        Me.DPC.AddPersonEnabled = True
        Me.DPC.CommissionFee = New Decimal(New Integer() {0, 0, 0, 0})
        Me.DPC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DPC.DocumentId = Nothing
        Me.DPC.Location = New System.Drawing.Point(0, 302)
        Me.DPC.MediaMailEnabled = False
        Me.DPC.MediaPhoneEnabled = False
        Me.DPC.MediaSMSEnabled = False
        Me.DPC.MenuVisible = True
        Me.DPC.Name = "DPC"
        Me.DPC.OriginalDebt = New Decimal(New Integer() {0, 0, 0, 0})
        Me.DPC.PaymentList = Nothing
        Me.DPC.PersonTabVisible = False
        Me.DPC.ProjectObjectProperty = Nothing
        Me.DPC.RemovePersonEnabled = True
        Me.DPC.Size = New System.Drawing.Size(886, 76)
        Me.DPC.StandAlone = False
        Me.DPC.TabIndex = 17
        Me.TM.SettmBindableProperty(Me.DPC, "")
        Me.TM.SettmColumnName(Me.DPC, "")
        Me.TM.SettmDataFormatString(Me.DPC, "")
        Me.TM.SettmDefaultValue(Me.DPC, "")
        Me.TM.SettmGroupBy(Me.DPC, "")
        Me.TM.SettmHaving(Me.DPC, "")
        Me.TM.SettmNullValue(Me.DPC, "")
        Me.TM.SettmSelectExpression(Me.DPC, "")
        '
        'PanelNewCaseSave
        '
        Me.PanelNewCaseSave.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PanelNewCaseSave.Appearance.Options.UseBackColor = True
        Me.PanelNewCaseSave.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelNewCaseSave.Controls.Add(Me.pb_save_new_case)
        Me.PanelNewCaseSave.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelNewCaseSave.Location = New System.Drawing.Point(0, 234)
        Me.PanelNewCaseSave.Name = "PanelNewCaseSave"
        Me.PanelNewCaseSave.Size = New System.Drawing.Size(886, 68)
        Me.PanelNewCaseSave.TabIndex = 13
        Me.TM.SettmBindableProperty(Me.PanelNewCaseSave, "")
        Me.TM.SettmColumnName(Me.PanelNewCaseSave, "")
        Me.TM.SettmDataFormatString(Me.PanelNewCaseSave, "")
        Me.TM.SettmDefaultValue(Me.PanelNewCaseSave, "")
        Me.TM.SettmGroupBy(Me.PanelNewCaseSave, "")
        Me.TM.SettmHaving(Me.PanelNewCaseSave, "")
        Me.TM.SettmNullValue(Me.PanelNewCaseSave, "")
        Me.TM.SettmSelectExpression(Me.PanelNewCaseSave, "")
        '
        'pb_save_new_case
        '
        Me.pb_save_new_case.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_save_new_case.Image = My.Resources.Resources.save_32
        Me.pb_save_new_case.Location = New System.Drawing.Point(3, 3)
        Me.pb_save_new_case.Name = "pb_save_new_case"
        Me.pb_save_new_case.Size = New System.Drawing.Size(200, 58)
        Me.pb_save_new_case.TabIndex = 101
        Me.pb_save_new_case.Text = "Potvrdi unos novog predmeta"
        Me.TM.SettmBindableProperty(Me.pb_save_new_case, "")
        Me.TM.SettmColumnName(Me.pb_save_new_case, "")
        Me.TM.SettmDataFormatString(Me.pb_save_new_case, "")
        Me.TM.SettmDefaultValue(Me.pb_save_new_case, "")
        Me.TM.SettmGroupBy(Me.pb_save_new_case, "")
        Me.TM.SettmHaving(Me.pb_save_new_case, "")
        Me.TM.SettmNullValue(Me.pb_save_new_case, "")
        Me.TM.SettmSelectExpression(Me.pb_save_new_case, "")
        '
        'PanelMainData
        '
        Me.PanelMainData.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PanelMainData.Appearance.Options.UseBackColor = True
        Me.PanelMainData.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelMainData.Controls.Add(Me.ElreVexSpaceLabel16)
        Me.PanelMainData.Controls.Add(Me.pb_info_status_add)
        Me.PanelMainData.Controls.Add(Me.TakeoverDate)
        Me.PanelMainData.Controls.Add(Me.InfoStatus)
        Me.PanelMainData.Controls.Add(Me.ElreVexSpaceLabel41)
        Me.PanelMainData.Controls.Add(Me.InternalNumber)
        Me.PanelMainData.Controls.Add(Me.DocumentType)
        Me.PanelMainData.Controls.Add(Me.ImplementationActivity)
        Me.PanelMainData.Controls.Add(Me.LabelDocumentType)
        Me.PanelMainData.Controls.Add(Me.ContactStrategy)
        Me.PanelMainData.Controls.Add(Me.LabelImplementationActivity)
        Me.PanelMainData.Controls.Add(Me.FirstStatus)
        Me.PanelMainData.Controls.Add(Me.LabelContactStrategy)
        Me.PanelMainData.Controls.Add(Me.LabelInternalNumber)
        Me.PanelMainData.Controls.Add(Me.MidfielderNumber)
        Me.PanelMainData.Controls.Add(Me.LabelMidfielderNumber)
        Me.PanelMainData.Controls.Add(Me.LegalCaseNumber)
        Me.PanelMainData.Controls.Add(Me.LabelLegalCaseNumber)
        Me.PanelMainData.Controls.Add(Me.LabelMinimumPayment)
        Me.PanelMainData.Controls.Add(Me.MinimumPayment)
        Me.PanelMainData.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelMainData.Location = New System.Drawing.Point(0, 107)
        Me.PanelMainData.Name = "PanelMainData"
        Me.PanelMainData.Size = New System.Drawing.Size(886, 127)
        Me.PanelMainData.TabIndex = 13
        Me.TM.SettmBindableProperty(Me.PanelMainData, "")
        Me.TM.SettmColumnName(Me.PanelMainData, "")
        Me.TM.SettmDataFormatString(Me.PanelMainData, "")
        Me.TM.SettmDefaultValue(Me.PanelMainData, "")
        Me.TM.SettmGroupBy(Me.PanelMainData, "")
        Me.TM.SettmHaving(Me.PanelMainData, "")
        Me.TM.SettmNullValue(Me.PanelMainData, "")
        Me.TM.SettmSelectExpression(Me.PanelMainData, "")
        '
        'ElreVexSpaceLabel16
        '
        Me.ElreVexSpaceLabel16.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel16.FillEmptySpace = True
        Me.ElreVexSpaceLabel16.Location = New System.Drawing.Point(3, 6)
        Me.ElreVexSpaceLabel16.Name = "ElreVexSpaceLabel16"
        Me.ElreVexSpaceLabel16.Size = New System.Drawing.Size(122, 13)
        Me.ElreVexSpaceLabel16.TabIndex = 355
        Me.ElreVexSpaceLabel16.Text = "Datum preuzimanja"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel16, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel16, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel16, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel16, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel16, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel16, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel16, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel16, "")
        '
        'pb_info_status_add
        '
        Me.pb_info_status_add.AllowFocus = False
        Me.pb_info_status_add.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_info_status_add.Image = My.Resources.Resources.add_16
        Me.pb_info_status_add.Location = New System.Drawing.Point(306, 25)
        Me.pb_info_status_add.Name = "pb_info_status_add"
        Me.pb_info_status_add.Size = New System.Drawing.Size(25, 23)
        ToolTipTitleItem1.Text = "Novi status"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "Klikom na ovu opciju dodajete novi status"
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.pb_info_status_add.SuperTip = SuperToolTip1
        Me.pb_info_status_add.TabIndex = 14
        Me.TM.SettmBindableProperty(Me.pb_info_status_add, "")
        Me.TM.SettmColumnName(Me.pb_info_status_add, "")
        Me.TM.SettmDataFormatString(Me.pb_info_status_add, "")
        Me.TM.SettmDefaultValue(Me.pb_info_status_add, "")
        Me.TM.SettmGroupBy(Me.pb_info_status_add, "")
        Me.TM.SettmHaving(Me.pb_info_status_add, "")
        Me.TM.SettmNullValue(Me.pb_info_status_add, "")
        Me.TM.SettmSelectExpression(Me.pb_info_status_add, "")
        '
        'TakeoverDate
        '
        Me.TakeoverDate.EditValue = Nothing
        Me.TakeoverDate.EnterMoveNextControl = True
        Me.TakeoverDate.Location = New System.Drawing.Point(131, 3)
        Me.TakeoverDate.Name = "TakeoverDate"
        Me.TakeoverDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.TakeoverDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.TakeoverDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.TakeoverDate.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.TakeoverDate.Size = New System.Drawing.Size(100, 20)
        Me.TakeoverDate.TabIndex = 11
        Me.TM.SettmBindableProperty(Me.TakeoverDate, "EditValue")
        Me.TM.SettmColumnName(Me.TakeoverDate, "takeover_date")
        Me.TM.SettmDataFormatString(Me.TakeoverDate, "")
        Me.TM.SettmDataFormatting(Me.TakeoverDate, ObdaBex.Database.TransactionManager.DataFormatting.DateTime)
        Me.TM.SettmDefaultValue(Me.TakeoverDate, "")
        Me.TM.SettmGroupBy(Me.TakeoverDate, "")
        Me.TM.SettmHaving(Me.TakeoverDate, "")
        Me.TM.SettmNullValue(Me.TakeoverDate, "")
        Me.TM.SettmSelectExpression(Me.TakeoverDate, "")
        Me.TM.SettmUseInInsert(Me.TakeoverDate, True)
        Me.TM.SettmUseInSelect(Me.TakeoverDate, True)
        Me.TM.SettmUseInUpdate(Me.TakeoverDate, True)
        '
        'InfoStatus
        '
        Me.InfoStatus.Location = New System.Drawing.Point(131, 26)
        Me.InfoStatus.Name = "InfoStatus"
        Me.InfoStatus.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.InfoStatus.Properties.Appearance.Options.UseFont = True
        Me.InfoStatus.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.InfoStatus.Properties.CloseOnLostFocus = False
        Me.InfoStatus.Properties.CloseOnOuterMouseClick = False
        Me.InfoStatus.Properties.PopupControl = Me.PopUpStatus
        Me.InfoStatus.Properties.ShowPopupCloseButton = False
        Me.InfoStatus.Size = New System.Drawing.Size(169, 20)
        Me.InfoStatus.TabIndex = 12
        Me.TM.SettmBindableProperty(Me.InfoStatus, "")
        Me.TM.SettmColumnName(Me.InfoStatus, "")
        Me.TM.SettmDataFormatString(Me.InfoStatus, "")
        Me.TM.SettmDefaultValue(Me.InfoStatus, "")
        Me.TM.SettmGroupBy(Me.InfoStatus, "")
        Me.TM.SettmHaving(Me.InfoStatus, "")
        Me.TM.SettmNullValue(Me.InfoStatus, "")
        Me.TM.SettmSelectExpression(Me.InfoStatus, "")
        '
        'PopUpStatus
        '
        Me.PopUpStatus.Controls.Add(Me.ElreVexGroupControl4)
        Me.PopUpStatus.Location = New System.Drawing.Point(16, 14)
        Me.PopUpStatus.Name = "PopUpStatus"
        Me.PopUpStatus.Size = New System.Drawing.Size(541, 232)
        Me.PopUpStatus.TabIndex = 18
        Me.TM.SettmBindableProperty(Me.PopUpStatus, "")
        Me.TM.SettmColumnName(Me.PopUpStatus, "")
        Me.TM.SettmDataFormatString(Me.PopUpStatus, "")
        Me.TM.SettmDefaultValue(Me.PopUpStatus, "")
        Me.TM.SettmGroupBy(Me.PopUpStatus, "")
        Me.TM.SettmHaving(Me.PopUpStatus, "")
        Me.TM.SettmNullValue(Me.PopUpStatus, "")
        Me.TM.SettmSelectExpression(Me.PopUpStatus, "")
        '
        'ElreVexGroupControl4
        '
        Me.ElreVexGroupControl4.Controls.Add(Me.StatusGrid)
        Me.ElreVexGroupControl4.Controls.Add(Me.StandaloneBarDockControl6)
        Me.ElreVexGroupControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ElreVexGroupControl4.Location = New System.Drawing.Point(0, 0)
        Me.ElreVexGroupControl4.Name = "ElreVexGroupControl4"
        Me.ElreVexGroupControl4.Size = New System.Drawing.Size(541, 232)
        Me.ElreVexGroupControl4.TabIndex = 0
        Me.ElreVexGroupControl4.Text = "Statusi"
        Me.TM.SettmBindableProperty(Me.ElreVexGroupControl4, "")
        Me.TM.SettmColumnName(Me.ElreVexGroupControl4, "")
        Me.TM.SettmDataFormatString(Me.ElreVexGroupControl4, "")
        Me.TM.SettmDefaultValue(Me.ElreVexGroupControl4, "")
        Me.TM.SettmGroupBy(Me.ElreVexGroupControl4, "")
        Me.TM.SettmHaving(Me.ElreVexGroupControl4, "")
        Me.TM.SettmNullValue(Me.ElreVexGroupControl4, "")
        Me.TM.SettmSelectExpression(Me.ElreVexGroupControl4, "")
        '
        'StatusGrid
        '
        Me.StatusGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StatusGrid.Location = New System.Drawing.Point(2, 51)
        Me.StatusGrid.MainView = Me.StatusView
        Me.StatusGrid.Name = "StatusGrid"
        Me.StatusGrid.Size = New System.Drawing.Size(537, 179)
        Me.StatusGrid.TabIndex = 10
        Me.TM.SettmBindableProperty(Me.StatusGrid, "")
        Me.TM.SettmColumnName(Me.StatusGrid, "")
        Me.TM.SettmDataFormatString(Me.StatusGrid, "")
        Me.TM.SettmDefaultValue(Me.StatusGrid, "")
        Me.TM.SettmGroupBy(Me.StatusGrid, "")
        Me.TM.SettmHaving(Me.StatusGrid, "")
        Me.TM.SettmNullValue(Me.StatusGrid, "")
        Me.TM.SettmSelectExpression(Me.StatusGrid, "")
        Me.StatusGrid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.StatusView, Me.GridView7})
        '
        'StatusView
        '
        Me.StatusView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn27, Me.GridColumn37})
        Me.StatusView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.StatusView.GridControl = Me.StatusGrid
        Me.StatusView.Name = "StatusView"
        Me.StatusView.OptionsBehavior.Editable = False
        Me.StatusView.OptionsBehavior.ReadOnly = True
        Me.StatusView.OptionsCustomization.AllowFilter = False
        Me.StatusView.OptionsFilter.AllowColumnMRUFilterList = False
        Me.StatusView.OptionsFilter.AllowFilterEditor = False
        Me.StatusView.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.StatusView.OptionsFilter.AllowMRUFilterList = False
        Me.StatusView.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.StatusView.OptionsView.EnableAppearanceEvenRow = True
        Me.StatusView.OptionsView.EnableAppearanceOddRow = True
        Me.StatusView.OptionsView.ShowGroupPanel = False
        Me.StatusView.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumn27, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'GridColumn27
        '
        Me.GridColumn27.Caption = "Datum"
        Me.GridColumn27.DisplayFormat.FormatString = "dd.MM.yyyy"
        Me.GridColumn27.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn27.FieldName = "datum"
        Me.GridColumn27.Name = "GridColumn27"
        Me.GridColumn27.OptionsColumn.AllowEdit = False
        Me.GridColumn27.OptionsColumn.FixedWidth = True
        Me.GridColumn27.OptionsColumn.ReadOnly = True
        Me.GridColumn27.Visible = True
        Me.GridColumn27.VisibleIndex = 0
        Me.GridColumn27.Width = 80
        '
        'GridColumn37
        '
        Me.GridColumn37.Caption = "Naziv"
        Me.GridColumn37.FieldName = "status_name"
        Me.GridColumn37.Name = "GridColumn37"
        Me.GridColumn37.OptionsColumn.AllowEdit = False
        Me.GridColumn37.OptionsColumn.ReadOnly = True
        Me.GridColumn37.Visible = True
        Me.GridColumn37.VisibleIndex = 1
        Me.GridColumn37.Width = 130
        '
        'GridView7
        '
        Me.GridView7.GridControl = Me.StatusGrid
        Me.GridView7.Name = "GridView7"
        '
        'ElreVexSpaceLabel41
        '
        Me.ElreVexSpaceLabel41.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel41.FillEmptySpace = True
        Me.ElreVexSpaceLabel41.Location = New System.Drawing.Point(3, 29)
        Me.ElreVexSpaceLabel41.Name = "ElreVexSpaceLabel41"
        Me.ElreVexSpaceLabel41.Size = New System.Drawing.Size(122, 13)
        Me.ElreVexSpaceLabel41.TabIndex = 0
        Me.ElreVexSpaceLabel41.Text = "Status predmeta"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel41, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel41, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel41, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel41, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel41, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel41, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel41, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel41, "")
        '
        'DocumentType
        '
        Me.DocumentType.CentryAddNewAllowed = False
        Me.DocumentType.CentryAutoFetchDataOnPopup = True
        Me.DocumentType.CentryDataObjectType = Centry.mdlEnumerators.DataObjectType.DocumentType
        Me.DocumentType.CentryEnabledEntry = True
        Me.DocumentType.CentryEnabledFinder = True
        Me.DocumentType.CentryReadOnly = False
        Me.DocumentType.CentryReadOnlyShowLabel = True
        Me.DocumentType.CentryRemoveAllowed = True
        Me.DocumentType.CentryShowOnlyButton = False
        Me.DocumentType.CentryWhere = ""
        Me.DocumentType.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DocumentType.ID = Nothing
        Me.DocumentType.IDArray = CType(resources.GetObject("DocumentType.IDArray"), System.Collections.Generic.List(Of Long))
        Me.DocumentType.Location = New System.Drawing.Point(131, 49)
        Me.DocumentType.MultiSelect = False
        Me.DocumentType.Name = "DocumentType"
        Me.DocumentType.Size = New System.Drawing.Size(169, 20)
        Me.DocumentType.TabIndex = 14
        Me.TM.SettmBindableProperty(Me.DocumentType, "ID")
        Me.TM.SettmColumnName(Me.DocumentType, "document_type_id")
        Me.TM.SettmDataFormatString(Me.DocumentType, "")
        Me.TM.SettmDefaultValue(Me.DocumentType, "")
        Me.TM.SettmGroupBy(Me.DocumentType, "")
        Me.TM.SettmHaving(Me.DocumentType, "")
        Me.TM.SettmNullValue(Me.DocumentType, "")
        Me.TM.SettmSelectExpression(Me.DocumentType, "")
        Me.TM.SettmUseInInsert(Me.DocumentType, True)
        Me.TM.SettmUseInSelect(Me.DocumentType, True)
        Me.TM.SettmUseInUpdate(Me.DocumentType, True)
        '
        'ImplementationActivity
        '
        Me.ImplementationActivity.CentryAddNewAllowed = False
        Me.ImplementationActivity.CentryAutoFetchDataOnPopup = True
        Me.ImplementationActivity.CentryDataObjectType = Centry.mdlEnumerators.DataObjectType.ImplementationActivity
        Me.ImplementationActivity.CentryEnabledEntry = True
        Me.ImplementationActivity.CentryEnabledFinder = True
        Me.ImplementationActivity.CentryReadOnly = False
        Me.ImplementationActivity.CentryReadOnlyShowLabel = True
        Me.ImplementationActivity.CentryRemoveAllowed = True
        Me.ImplementationActivity.CentryShowOnlyButton = False
        Me.ImplementationActivity.CentryWhere = ""
        Me.ImplementationActivity.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ImplementationActivity.ID = Nothing
        Me.ImplementationActivity.IDArray = CType(resources.GetObject("ImplementationActivity.IDArray"), System.Collections.Generic.List(Of Long))
        Me.ImplementationActivity.Location = New System.Drawing.Point(131, 95)
        Me.ImplementationActivity.MultiSelect = False
        Me.ImplementationActivity.Name = "ImplementationActivity"
        Me.ImplementationActivity.Size = New System.Drawing.Size(169, 20)
        Me.ImplementationActivity.TabIndex = 14
        Me.TM.SettmBindableProperty(Me.ImplementationActivity, "ID")
        Me.TM.SettmColumnName(Me.ImplementationActivity, "implementation_activity_id")
        Me.TM.SettmDataFormatString(Me.ImplementationActivity, "")
        Me.TM.SettmDefaultValue(Me.ImplementationActivity, "")
        Me.TM.SettmGroupBy(Me.ImplementationActivity, "")
        Me.TM.SettmHaving(Me.ImplementationActivity, "")
        Me.TM.SettmNullValue(Me.ImplementationActivity, "")
        Me.TM.SettmSelectExpression(Me.ImplementationActivity, "")
        Me.TM.SettmUseInInsert(Me.ImplementationActivity, True)
        Me.TM.SettmUseInSelect(Me.ImplementationActivity, True)
        Me.TM.SettmUseInUpdate(Me.ImplementationActivity, True)
        Me.ImplementationActivity.Visible = False
        '
        'LabelDocumentType
        '
        Me.LabelDocumentType.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelDocumentType.FillEmptySpace = True
        Me.LabelDocumentType.Location = New System.Drawing.Point(3, 52)
        Me.LabelDocumentType.Name = "LabelDocumentType"
        Me.LabelDocumentType.Size = New System.Drawing.Size(122, 13)
        Me.LabelDocumentType.TabIndex = 0
        Me.LabelDocumentType.Text = "Vrsta predmeta"
        Me.TM.SettmBindableProperty(Me.LabelDocumentType, "")
        Me.TM.SettmColumnName(Me.LabelDocumentType, "")
        Me.TM.SettmDataFormatString(Me.LabelDocumentType, "")
        Me.TM.SettmDefaultValue(Me.LabelDocumentType, "")
        Me.TM.SettmGroupBy(Me.LabelDocumentType, "")
        Me.TM.SettmHaving(Me.LabelDocumentType, "")
        Me.TM.SettmNullValue(Me.LabelDocumentType, "")
        Me.TM.SettmSelectExpression(Me.LabelDocumentType, "")
        '
        'ContactStrategy
        '
        Me.ContactStrategy.CentryAddNewAllowed = False
        Me.ContactStrategy.CentryAutoFetchDataOnPopup = True
        Me.ContactStrategy.CentryDataObjectType = Centry.mdlEnumerators.DataObjectType.ContactStrategy
        Me.ContactStrategy.CentryEnabledEntry = True
        Me.ContactStrategy.CentryEnabledFinder = True
        Me.ContactStrategy.CentryReadOnly = False
        Me.ContactStrategy.CentryReadOnlyShowLabel = True
        Me.ContactStrategy.CentryRemoveAllowed = True
        Me.ContactStrategy.CentryShowOnlyButton = False
        Me.ContactStrategy.CentryWhere = ""
        Me.ContactStrategy.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ContactStrategy.ID = Nothing
        Me.ContactStrategy.IDArray = CType(resources.GetObject("ContactStrategy.IDArray"), System.Collections.Generic.List(Of Long))
        Me.ContactStrategy.Location = New System.Drawing.Point(498, 26)
        Me.ContactStrategy.MultiSelect = False
        Me.ContactStrategy.Name = "ContactStrategy"
        Me.ContactStrategy.Size = New System.Drawing.Size(200, 20)
        Me.ContactStrategy.TabIndex = 14
        Me.TM.SettmBindableProperty(Me.ContactStrategy, "ID")
        Me.TM.SettmColumnName(Me.ContactStrategy, "contact_strategy_id")
        Me.TM.SettmDataFormatString(Me.ContactStrategy, "")
        Me.TM.SettmDefaultValue(Me.ContactStrategy, "")
        Me.TM.SettmGroupBy(Me.ContactStrategy, "")
        Me.TM.SettmHaving(Me.ContactStrategy, "")
        Me.TM.SettmNullValue(Me.ContactStrategy, "")
        Me.TM.SettmSelectExpression(Me.ContactStrategy, "")
        Me.TM.SettmUseInInsert(Me.ContactStrategy, True)
        Me.TM.SettmUseInSelect(Me.ContactStrategy, True)
        Me.TM.SettmUseInUpdate(Me.ContactStrategy, True)
        Me.ContactStrategy.Visible = False
        '
        'LabelImplementationActivity
        '
        Me.LabelImplementationActivity.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelImplementationActivity.FillEmptySpace = True
        Me.LabelImplementationActivity.Location = New System.Drawing.Point(3, 98)
        Me.LabelImplementationActivity.Name = "LabelImplementationActivity"
        Me.LabelImplementationActivity.Size = New System.Drawing.Size(122, 13)
        Me.LabelImplementationActivity.TabIndex = 0
        Me.LabelImplementationActivity.Text = "Realizacija aktivnosti"
        Me.TM.SettmBindableProperty(Me.LabelImplementationActivity, "")
        Me.TM.SettmColumnName(Me.LabelImplementationActivity, "")
        Me.TM.SettmDataFormatString(Me.LabelImplementationActivity, "")
        Me.TM.SettmDefaultValue(Me.LabelImplementationActivity, "")
        Me.TM.SettmGroupBy(Me.LabelImplementationActivity, "")
        Me.TM.SettmHaving(Me.LabelImplementationActivity, "")
        Me.TM.SettmNullValue(Me.LabelImplementationActivity, "")
        Me.TM.SettmSelectExpression(Me.LabelImplementationActivity, "")
        Me.LabelImplementationActivity.Visible = False
        '
        'FirstStatus
        '
        Me.FirstStatus.CentryAddNewAllowed = False
        Me.FirstStatus.CentryAutoFetchDataOnPopup = True
        Me.FirstStatus.CentryDataObjectType = Centry.mdlEnumerators.DataObjectType.Status
        Me.FirstStatus.CentryEnabledEntry = False
        Me.FirstStatus.CentryEnabledFinder = False
        Me.FirstStatus.CentryReadOnly = False
        Me.FirstStatus.CentryReadOnlyShowLabel = True
        Me.FirstStatus.CentryRemoveAllowed = False
        Me.FirstStatus.CentryShowOnlyButton = False
        Me.FirstStatus.CentryWhere = ""
        Me.FirstStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.FirstStatus.ID = Nothing
        Me.FirstStatus.IDArray = CType(resources.GetObject("FirstStatus.IDArray"), System.Collections.Generic.List(Of Long))
        Me.FirstStatus.Location = New System.Drawing.Point(699, 45)
        Me.FirstStatus.MultiSelect = False
        Me.FirstStatus.Name = "FirstStatus"
        Me.FirstStatus.Size = New System.Drawing.Size(169, 20)
        Me.FirstStatus.TabIndex = 14
        Me.TM.SettmBindableProperty(Me.FirstStatus, "")
        Me.TM.SettmColumnName(Me.FirstStatus, "")
        Me.TM.SettmDataFormatString(Me.FirstStatus, "")
        Me.TM.SettmDefaultValue(Me.FirstStatus, "")
        Me.TM.SettmGroupBy(Me.FirstStatus, "")
        Me.TM.SettmHaving(Me.FirstStatus, "")
        Me.TM.SettmNullValue(Me.FirstStatus, "")
        Me.TM.SettmSelectExpression(Me.FirstStatus, "")
        Me.FirstStatus.Visible = False
        '
        'LabelContactStrategy
        '
        Me.LabelContactStrategy.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelContactStrategy.FillEmptySpace = True
        Me.LabelContactStrategy.Location = New System.Drawing.Point(353, 29)
        Me.LabelContactStrategy.Name = "LabelContactStrategy"
        Me.LabelContactStrategy.Size = New System.Drawing.Size(139, 13)
        Me.LabelContactStrategy.TabIndex = 0
        Me.LabelContactStrategy.Text = "Strategija kontaktiranja"
        Me.TM.SettmBindableProperty(Me.LabelContactStrategy, "")
        Me.TM.SettmColumnName(Me.LabelContactStrategy, "")
        Me.TM.SettmDataFormatString(Me.LabelContactStrategy, "")
        Me.TM.SettmDefaultValue(Me.LabelContactStrategy, "")
        Me.TM.SettmGroupBy(Me.LabelContactStrategy, "")
        Me.TM.SettmHaving(Me.LabelContactStrategy, "")
        Me.TM.SettmNullValue(Me.LabelContactStrategy, "")
        Me.TM.SettmSelectExpression(Me.LabelContactStrategy, "")
        Me.LabelContactStrategy.Visible = False
        '
        'LabelInternalNumber
        '
        Me.LabelInternalNumber.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelInternalNumber.FillEmptySpace = True
        Me.LabelInternalNumber.Location = New System.Drawing.Point(353, 52)
        Me.LabelInternalNumber.Name = "LabelInternalNumber"
        Me.LabelInternalNumber.Size = New System.Drawing.Size(139, 13)
        Me.LabelInternalNumber.TabIndex = 0
        Me.LabelInternalNumber.Text = "Interni broj"
        Me.TM.SettmBindableProperty(Me.LabelInternalNumber, "")
        Me.TM.SettmColumnName(Me.LabelInternalNumber, "")
        Me.TM.SettmDataFormatString(Me.LabelInternalNumber, "")
        Me.TM.SettmDefaultValue(Me.LabelInternalNumber, "")
        Me.TM.SettmGroupBy(Me.LabelInternalNumber, "")
        Me.TM.SettmHaving(Me.LabelInternalNumber, "")
        Me.TM.SettmNullValue(Me.LabelInternalNumber, "")
        Me.TM.SettmSelectExpression(Me.LabelInternalNumber, "")
        Me.LabelInternalNumber.Visible = False
        '
        'LabelMidfielderNumber
        '
        Me.LabelMidfielderNumber.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelMidfielderNumber.FillEmptySpace = True
        Me.LabelMidfielderNumber.Location = New System.Drawing.Point(353, 75)
        Me.LabelMidfielderNumber.Name = "LabelMidfielderNumber"
        Me.LabelMidfielderNumber.Size = New System.Drawing.Size(139, 13)
        Me.LabelMidfielderNumber.TabIndex = 0
        Me.LabelMidfielderNumber.Text = "Vezni broj"
        Me.TM.SettmBindableProperty(Me.LabelMidfielderNumber, "")
        Me.TM.SettmColumnName(Me.LabelMidfielderNumber, "")
        Me.TM.SettmDataFormatString(Me.LabelMidfielderNumber, "")
        Me.TM.SettmDefaultValue(Me.LabelMidfielderNumber, "")
        Me.TM.SettmGroupBy(Me.LabelMidfielderNumber, "")
        Me.TM.SettmHaving(Me.LabelMidfielderNumber, "")
        Me.TM.SettmNullValue(Me.LabelMidfielderNumber, "")
        Me.TM.SettmSelectExpression(Me.LabelMidfielderNumber, "")
        Me.LabelMidfielderNumber.Visible = False
        '
        'LabelLegalCaseNumber
        '
        Me.LabelLegalCaseNumber.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelLegalCaseNumber.FillEmptySpace = True
        Me.LabelLegalCaseNumber.Location = New System.Drawing.Point(353, 97)
        Me.LabelLegalCaseNumber.Name = "LabelLegalCaseNumber"
        Me.LabelLegalCaseNumber.Size = New System.Drawing.Size(139, 13)
        Me.LabelLegalCaseNumber.TabIndex = 0
        Me.LabelLegalCaseNumber.Text = "Spis kod odvjetnika"
        Me.TM.SettmBindableProperty(Me.LabelLegalCaseNumber, "")
        Me.TM.SettmColumnName(Me.LabelLegalCaseNumber, "")
        Me.TM.SettmDataFormatString(Me.LabelLegalCaseNumber, "")
        Me.TM.SettmDefaultValue(Me.LabelLegalCaseNumber, "")
        Me.TM.SettmGroupBy(Me.LabelLegalCaseNumber, "")
        Me.TM.SettmHaving(Me.LabelLegalCaseNumber, "")
        Me.TM.SettmNullValue(Me.LabelLegalCaseNumber, "")
        Me.TM.SettmSelectExpression(Me.LabelLegalCaseNumber, "")
        Me.LabelLegalCaseNumber.Visible = False
        '
        'LabelMinimumPayment
        '
        Me.LabelMinimumPayment.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelMinimumPayment.FillEmptySpace = True
        Me.LabelMinimumPayment.Location = New System.Drawing.Point(3, 75)
        Me.LabelMinimumPayment.Name = "LabelMinimumPayment"
        Me.LabelMinimumPayment.Size = New System.Drawing.Size(122, 13)
        Me.LabelMinimumPayment.TabIndex = 0
        Me.LabelMinimumPayment.Text = "Minimalna naplata"
        Me.TM.SettmBindableProperty(Me.LabelMinimumPayment, "")
        Me.TM.SettmColumnName(Me.LabelMinimumPayment, "")
        Me.TM.SettmDataFormatString(Me.LabelMinimumPayment, "")
        Me.TM.SettmDefaultValue(Me.LabelMinimumPayment, "")
        Me.TM.SettmGroupBy(Me.LabelMinimumPayment, "")
        Me.TM.SettmHaving(Me.LabelMinimumPayment, "")
        Me.TM.SettmNullValue(Me.LabelMinimumPayment, "")
        Me.TM.SettmSelectExpression(Me.LabelMinimumPayment, "")
        Me.LabelMinimumPayment.Visible = False
        '
        'MinimumPayment
        '
        Me.MinimumPayment.EnterMoveNextControl = True
        Me.MinimumPayment.Location = New System.Drawing.Point(131, 72)
        Me.MinimumPayment.Name = "MinimumPayment"
        Me.MinimumPayment.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MinimumPayment.Properties.Appearance.Options.UseFont = True
        Me.MinimumPayment.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.MinimumPayment.Properties.DisplayFormat.FormatString = "n2"
        Me.MinimumPayment.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.MinimumPayment.Properties.EditFormat.FormatString = "n2"
        Me.MinimumPayment.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.MinimumPayment.Properties.Mask.EditMask = "n2"
        Me.MinimumPayment.Properties.Precision = 2
        Me.MinimumPayment.Size = New System.Drawing.Size(169, 20)
        Me.MinimumPayment.TabIndex = 15
        Me.TM.SettmBindableProperty(Me.MinimumPayment, "EditValue")
        Me.TM.SettmColumnName(Me.MinimumPayment, "minimum_payment")
        Me.TM.SettmDataFormatString(Me.MinimumPayment, "")
        Me.TM.SettmDataFormatting(Me.MinimumPayment, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        Me.TM.SettmDefaultValue(Me.MinimumPayment, "")
        Me.TM.SettmGroupBy(Me.MinimumPayment, "")
        Me.TM.SettmHaving(Me.MinimumPayment, "")
        Me.TM.SettmNullValue(Me.MinimumPayment, "")
        Me.TM.SettmSelectExpression(Me.MinimumPayment, "")
        Me.TM.SettmUseInInsert(Me.MinimumPayment, True)
        Me.TM.SettmUseInSelect(Me.MinimumPayment, True)
        Me.TM.SettmUseInUpdate(Me.MinimumPayment, True)
        Me.MinimumPayment.Visible = False
        '
        'PanelNewCaseProject
        '
        Me.PanelNewCaseProject.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PanelNewCaseProject.Appearance.Options.UseBackColor = True
        Me.PanelNewCaseProject.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelNewCaseProject.Controls.Add(Me.FirstProject)
        Me.PanelNewCaseProject.Controls.Add(Me.ElreVexSpaceLabel1)
        Me.PanelNewCaseProject.Controls.Add(Me.lblFirstResponsiblePerson)
        Me.PanelNewCaseProject.Controls.Add(Me.FirstResponsiblePerson)
        Me.PanelNewCaseProject.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelNewCaseProject.Location = New System.Drawing.Point(0, 54)
        Me.PanelNewCaseProject.Name = "PanelNewCaseProject"
        Me.PanelNewCaseProject.Size = New System.Drawing.Size(886, 53)
        Me.PanelNewCaseProject.TabIndex = 13
        Me.TM.SettmBindableProperty(Me.PanelNewCaseProject, "")
        Me.TM.SettmColumnName(Me.PanelNewCaseProject, "")
        Me.TM.SettmDataFormatString(Me.PanelNewCaseProject, "")
        Me.TM.SettmDefaultValue(Me.PanelNewCaseProject, "")
        Me.TM.SettmGroupBy(Me.PanelNewCaseProject, "")
        Me.TM.SettmHaving(Me.PanelNewCaseProject, "")
        Me.TM.SettmNullValue(Me.PanelNewCaseProject, "")
        Me.TM.SettmSelectExpression(Me.PanelNewCaseProject, "")
        '
        'FirstProject
        '
        Me.FirstProject.CentryAddNewAllowed = False
        Me.FirstProject.CentryAutoFetchDataOnPopup = True
        Me.FirstProject.CentryDataObjectType = Centry.mdlEnumerators.DataObjectType.Project
        Me.FirstProject.CentryEnabledEntry = True
        Me.FirstProject.CentryEnabledFinder = True
        Me.FirstProject.CentryReadOnly = False
        Me.FirstProject.CentryReadOnlyShowLabel = False
        Me.FirstProject.CentryRemoveAllowed = False
        Me.FirstProject.CentryShowOnlyButton = False
        Me.FirstProject.CentryWhere = ""
        Me.FirstProject.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.FirstProject.ID = Nothing
        Me.FirstProject.IDArray = CType(resources.GetObject("FirstProject.IDArray"), System.Collections.Generic.List(Of Long))
        Me.FirstProject.Location = New System.Drawing.Point(131, 3)
        Me.FirstProject.MultiSelect = False
        Me.FirstProject.Name = "FirstProject"
        Me.FirstProject.Size = New System.Drawing.Size(343, 20)
        Me.FirstProject.TabIndex = 14
        Me.TM.SettmBindableProperty(Me.FirstProject, "")
        Me.TM.SettmColumnName(Me.FirstProject, "")
        Me.TM.SettmDataFormatString(Me.FirstProject, "")
        Me.TM.SettmDefaultValue(Me.FirstProject, "")
        Me.TM.SettmGroupBy(Me.FirstProject, "")
        Me.TM.SettmHaving(Me.FirstProject, "")
        Me.TM.SettmNullValue(Me.FirstProject, "")
        Me.TM.SettmSelectExpression(Me.FirstProject, "")
        '
        'ElreVexSpaceLabel1
        '
        Me.ElreVexSpaceLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel1.FillEmptySpace = True
        Me.ElreVexSpaceLabel1.Location = New System.Drawing.Point(3, 6)
        Me.ElreVexSpaceLabel1.Name = "ElreVexSpaceLabel1"
        Me.ElreVexSpaceLabel1.Size = New System.Drawing.Size(122, 13)
        Me.ElreVexSpaceLabel1.TabIndex = 0
        Me.ElreVexSpaceLabel1.Text = "Projekt"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel1, "")
        '
        'lblFirstResponsiblePerson
        '
        Me.lblFirstResponsiblePerson.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblFirstResponsiblePerson.FillEmptySpace = True
        Me.lblFirstResponsiblePerson.Location = New System.Drawing.Point(3, 29)
        Me.lblFirstResponsiblePerson.Name = "lblFirstResponsiblePerson"
        Me.lblFirstResponsiblePerson.Size = New System.Drawing.Size(122, 13)
        Me.lblFirstResponsiblePerson.TabIndex = 0
        Me.lblFirstResponsiblePerson.Text = "Rješavatelj"
        Me.TM.SettmBindableProperty(Me.lblFirstResponsiblePerson, "")
        Me.TM.SettmColumnName(Me.lblFirstResponsiblePerson, "")
        Me.TM.SettmDataFormatString(Me.lblFirstResponsiblePerson, "")
        Me.TM.SettmDefaultValue(Me.lblFirstResponsiblePerson, "")
        Me.TM.SettmGroupBy(Me.lblFirstResponsiblePerson, "")
        Me.TM.SettmHaving(Me.lblFirstResponsiblePerson, "")
        Me.TM.SettmNullValue(Me.lblFirstResponsiblePerson, "")
        Me.TM.SettmSelectExpression(Me.lblFirstResponsiblePerson, "")
        '
        'FirstResponsiblePerson
        '
        Me.FirstResponsiblePerson.CentryAddNewAllowed = False
        Me.FirstResponsiblePerson.CentryAutoFetchDataOnPopup = True
        Me.FirstResponsiblePerson.CentryDataObjectType = Centry.mdlEnumerators.DataObjectType.User
        Me.FirstResponsiblePerson.CentryEnabledEntry = False
        Me.FirstResponsiblePerson.CentryEnabledFinder = False
        Me.FirstResponsiblePerson.CentryReadOnly = False
        Me.FirstResponsiblePerson.CentryReadOnlyShowLabel = True
        Me.FirstResponsiblePerson.CentryRemoveAllowed = True
        Me.FirstResponsiblePerson.CentryShowOnlyButton = False
        Me.FirstResponsiblePerson.CentryWhere = ""
        Me.FirstResponsiblePerson.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.FirstResponsiblePerson.ID = Nothing
        Me.FirstResponsiblePerson.IDArray = CType(resources.GetObject("FirstResponsiblePerson.IDArray"), System.Collections.Generic.List(Of Long))
        Me.FirstResponsiblePerson.Location = New System.Drawing.Point(131, 25)
        Me.FirstResponsiblePerson.MultiSelect = False
        Me.FirstResponsiblePerson.Name = "FirstResponsiblePerson"
        Me.FirstResponsiblePerson.Size = New System.Drawing.Size(343, 20)
        Me.FirstResponsiblePerson.TabIndex = 14
        Me.TM.SettmBindableProperty(Me.FirstResponsiblePerson, "")
        Me.TM.SettmColumnName(Me.FirstResponsiblePerson, "")
        Me.TM.SettmDataFormatString(Me.FirstResponsiblePerson, "")
        Me.TM.SettmDefaultValue(Me.FirstResponsiblePerson, "")
        Me.TM.SettmGroupBy(Me.FirstResponsiblePerson, "")
        Me.TM.SettmHaving(Me.FirstResponsiblePerson, "")
        Me.TM.SettmNullValue(Me.FirstResponsiblePerson, "")
        Me.TM.SettmSelectExpression(Me.FirstResponsiblePerson, "")
        '
        'PanelNewCaseSplitter1
        '
        Me.PanelNewCaseSplitter1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PanelNewCaseSplitter1.Appearance.Options.UseBackColor = True
        Me.PanelNewCaseSplitter1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelNewCaseSplitter1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelNewCaseSplitter1.Location = New System.Drawing.Point(0, 44)
        Me.PanelNewCaseSplitter1.Name = "PanelNewCaseSplitter1"
        Me.PanelNewCaseSplitter1.Size = New System.Drawing.Size(886, 10)
        Me.PanelNewCaseSplitter1.TabIndex = 13
        Me.TM.SettmBindableProperty(Me.PanelNewCaseSplitter1, "")
        Me.TM.SettmColumnName(Me.PanelNewCaseSplitter1, "")
        Me.TM.SettmDataFormatString(Me.PanelNewCaseSplitter1, "")
        Me.TM.SettmDefaultValue(Me.PanelNewCaseSplitter1, "")
        Me.TM.SettmGroupBy(Me.PanelNewCaseSplitter1, "")
        Me.TM.SettmHaving(Me.PanelNewCaseSplitter1, "")
        Me.TM.SettmNullValue(Me.PanelNewCaseSplitter1, "")
        Me.TM.SettmSelectExpression(Me.PanelNewCaseSplitter1, "")
        '
        'NewCaseInfoCtrl
        '
        Me.NewCaseInfoCtrl.Dock = System.Windows.Forms.DockStyle.Top
        Me.NewCaseInfoCtrl.InformationText = "Prilikom izrade novog predmeta odredite projekt, ispunite sve potrebne podatke i " &
    "kliknite na ""Potvrdi unos novog predmeta"". Dodavanje osobe će slijediti nakon potvrd" &
    "e."
        Me.NewCaseInfoCtrl.Location = New System.Drawing.Point(0, 0)
        Me.NewCaseInfoCtrl.Name = "NewCaseInfoCtrl"
        Me.NewCaseInfoCtrl.Size = New System.Drawing.Size(886, 44)
        Me.NewCaseInfoCtrl.TabIndex = 18
        Me.NewCaseInfoCtrl.Title = ""
        Me.TM.SettmBindableProperty(Me.NewCaseInfoCtrl, "")
        Me.TM.SettmColumnName(Me.NewCaseInfoCtrl, "")
        Me.TM.SettmDataFormatString(Me.NewCaseInfoCtrl, "")
        Me.TM.SettmDefaultValue(Me.NewCaseInfoCtrl, "")
        Me.TM.SettmGroupBy(Me.NewCaseInfoCtrl, "")
        Me.TM.SettmHaving(Me.NewCaseInfoCtrl, "")
        Me.TM.SettmNullValue(Me.NewCaseInfoCtrl, "")
        Me.TM.SettmSelectExpression(Me.NewCaseInfoCtrl, "")
        '
        'PageOstalo
        '
        Me.PageOstalo.Controls.Add(Me.PanelExtFields)
        Me.PageOstalo.Name = "PageOstalo"
        Me.PageOstalo.Padding = New System.Windows.Forms.Padding(10)
        Me.PageOstalo.Size = New System.Drawing.Size(906, 398)
        Me.PageOstalo.Text = "Ostali podaci"
        Me.TM.SettmBindableProperty(Me.PageOstalo, "")
        Me.TM.SettmColumnName(Me.PageOstalo, "")
        Me.TM.SettmDataFormatString(Me.PageOstalo, "")
        Me.TM.SettmDefaultValue(Me.PageOstalo, "")
        Me.TM.SettmGroupBy(Me.PageOstalo, "")
        Me.TM.SettmHaving(Me.PageOstalo, "")
        Me.TM.SettmNullValue(Me.PageOstalo, "")
        Me.TM.SettmSelectExpression(Me.PageOstalo, "")
        '
        'PageFinance
        '
        Me.PageFinance.Controls.Add(Me.PanelFinance)
        Me.PageFinance.Name = "PageFinance"
        Me.PageFinance.Size = New System.Drawing.Size(906, 398)
        Me.PageFinance.Text = "Financije"
        Me.TM.SettmBindableProperty(Me.PageFinance, "")
        Me.TM.SettmColumnName(Me.PageFinance, "")
        Me.TM.SettmDataFormatString(Me.PageFinance, "")
        Me.TM.SettmDefaultValue(Me.PageFinance, "")
        Me.TM.SettmGroupBy(Me.PageFinance, "")
        Me.TM.SettmHaving(Me.PageFinance, "")
        Me.TM.SettmNullValue(Me.PageFinance, "")
        Me.TM.SettmSelectExpression(Me.PageFinance, "")
        '
        'PanelFinance
        '
        Me.PanelFinance.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PanelFinance.Appearance.Options.UseBackColor = True
        Me.PanelFinance.Controls.Add(Me.ElreVexSplitContainerControl2)
        Me.PanelFinance.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelFinance.Location = New System.Drawing.Point(0, 0)
        Me.PanelFinance.Name = "PanelFinance"
        Me.PanelFinance.Size = New System.Drawing.Size(906, 398)
        Me.PanelFinance.TabIndex = 344
        Me.TM.SettmBindableProperty(Me.PanelFinance, "")
        Me.TM.SettmColumnName(Me.PanelFinance, "")
        Me.TM.SettmDataFormatString(Me.PanelFinance, "")
        Me.TM.SettmDefaultValue(Me.PanelFinance, "")
        Me.TM.SettmGroupBy(Me.PanelFinance, "")
        Me.TM.SettmHaving(Me.PanelFinance, "")
        Me.TM.SettmNullValue(Me.PanelFinance, "")
        Me.TM.SettmSelectExpression(Me.PanelFinance, "")
        '
        'ElreVexSplitContainerControl2
        '
        Me.ElreVexSplitContainerControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ElreVexSplitContainerControl2.Horizontal = False
        Me.ElreVexSplitContainerControl2.Location = New System.Drawing.Point(0, 0)
        Me.ElreVexSplitContainerControl2.Name = "ElreVexSplitContainerControl2"
        '
        'ElreVexSplitContainerControl2.Panel1
        '
        Me.ElreVexSplitContainerControl2.Panel1.Controls.Add(Me.ElreVexGroupControl2)
        Me.ElreVexSplitContainerControl2.Panel1.Controls.Add(Me.ElreVexPanelControl2)
        Me.ElreVexSplitContainerControl2.Panel1.Controls.Add(Me.ElreVexGroupControl3)
        Me.ElreVexSplitContainerControl2.Panel1.Text = "Panel1"
        '
        'ElreVexSplitContainerControl2.Panel2
        '
        Me.ElreVexSplitContainerControl2.Panel2.Controls.Add(Me.ElreVexGroupControl5)
        Me.ElreVexSplitContainerControl2.Panel2.Text = "Panel2"
        Me.ElreVexSplitContainerControl2.Size = New System.Drawing.Size(906, 398)
        Me.ElreVexSplitContainerControl2.SplitterPosition = 287
        Me.ElreVexSplitContainerControl2.TabIndex = 3
        Me.ElreVexSplitContainerControl2.Text = "ElreVexSplitContainerControl2"
        Me.TM.SettmBindableProperty(Me.ElreVexSplitContainerControl2, "")
        Me.TM.SettmColumnName(Me.ElreVexSplitContainerControl2, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSplitContainerControl2, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSplitContainerControl2, "")
        Me.TM.SettmGroupBy(Me.ElreVexSplitContainerControl2, "")
        Me.TM.SettmHaving(Me.ElreVexSplitContainerControl2, "")
        Me.TM.SettmNullValue(Me.ElreVexSplitContainerControl2, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSplitContainerControl2, "")
        '
        'ElreVexGroupControl2
        '
        Me.ElreVexGroupControl2.Controls.Add(Me.FinanceDebtGrid)
        Me.ElreVexGroupControl2.Controls.Add(Me.StandaloneBarDockControl1)
        Me.ElreVexGroupControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ElreVexGroupControl2.Location = New System.Drawing.Point(0, 0)
        Me.ElreVexGroupControl2.Name = "ElreVexGroupControl2"
        Me.ElreVexGroupControl2.Size = New System.Drawing.Size(539, 287)
        Me.ElreVexGroupControl2.TabIndex = 1
        Me.ElreVexGroupControl2.Text = "Osnovni dug"
        Me.TM.SettmBindableProperty(Me.ElreVexGroupControl2, "")
        Me.TM.SettmColumnName(Me.ElreVexGroupControl2, "")
        Me.TM.SettmDataFormatString(Me.ElreVexGroupControl2, "")
        Me.TM.SettmDefaultValue(Me.ElreVexGroupControl2, "")
        Me.TM.SettmGroupBy(Me.ElreVexGroupControl2, "")
        Me.TM.SettmHaving(Me.ElreVexGroupControl2, "")
        Me.TM.SettmNullValue(Me.ElreVexGroupControl2, "")
        Me.TM.SettmSelectExpression(Me.ElreVexGroupControl2, "")
        '
        'FinanceDebtGrid
        '
        Me.FinanceDebtGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FinanceDebtGrid.Location = New System.Drawing.Point(2, 51)
        Me.FinanceDebtGrid.MainView = Me.FinanceDebtView
        Me.FinanceDebtGrid.Name = "FinanceDebtGrid"
        Me.FinanceDebtGrid.Size = New System.Drawing.Size(535, 234)
        Me.FinanceDebtGrid.TabIndex = 9
        Me.TM.SettmBindableProperty(Me.FinanceDebtGrid, "")
        Me.TM.SettmColumnName(Me.FinanceDebtGrid, "")
        Me.TM.SettmDataFormatString(Me.FinanceDebtGrid, "")
        Me.TM.SettmDefaultValue(Me.FinanceDebtGrid, "")
        Me.TM.SettmGroupBy(Me.FinanceDebtGrid, "")
        Me.TM.SettmHaving(Me.FinanceDebtGrid, "")
        Me.TM.SettmNullValue(Me.FinanceDebtGrid, "")
        Me.TM.SettmSelectExpression(Me.FinanceDebtGrid, "")
        Me.FinanceDebtGrid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.FinanceDebtView, Me.GridView4})
        '
        'FinanceDebtView
        '
        Me.FinanceDebtView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn9, Me.GridColumn11, Me.GridColumn21, Me.GridColumn1, Me.GridColumn10, Me.GridColumn12, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5})
        Me.FinanceDebtView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.FinanceDebtView.GridControl = Me.FinanceDebtGrid
        Me.FinanceDebtView.Name = "FinanceDebtView"
        Me.FinanceDebtView.OptionsBehavior.Editable = False
        Me.FinanceDebtView.OptionsBehavior.ReadOnly = True
        Me.FinanceDebtView.OptionsCustomization.AllowFilter = False
        Me.FinanceDebtView.OptionsFilter.AllowColumnMRUFilterList = False
        Me.FinanceDebtView.OptionsFilter.AllowFilterEditor = False
        Me.FinanceDebtView.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.FinanceDebtView.OptionsFilter.AllowMRUFilterList = False
        Me.FinanceDebtView.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.FinanceDebtView.OptionsView.EnableAppearanceEvenRow = True
        Me.FinanceDebtView.OptionsView.EnableAppearanceOddRow = True
        Me.FinanceDebtView.OptionsView.ShowGroupPanel = False
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "id"
        Me.GridColumn9.FieldName = "id"
        Me.GridColumn9.Name = "GridColumn9"
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "Vrsta"
        Me.GridColumn11.FieldName = "transaction_type"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.OptionsColumn.FixedWidth = True
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 0
        Me.GridColumn11.Width = 53
        '
        'GridColumn21
        '
        Me.GridColumn21.Caption = "Glavnica / trošak"
        Me.GridColumn21.FieldName = "name"
        Me.GridColumn21.Name = "GridColumn21"
        Me.GridColumn21.Visible = True
        Me.GridColumn21.VisibleIndex = 1
        Me.GridColumn21.Width = 73
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Oznaka duga"
        Me.GridColumn1.FieldName = "debt_identification"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 2
        Me.GridColumn1.Width = 32
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "Datum kamate"
        Me.GridColumn10.DisplayFormat.FormatString = "dd.MM.yyyy"
        Me.GridColumn10.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn10.FieldName = "interest_date"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.OptionsColumn.FixedWidth = True
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 3
        Me.GridColumn10.Width = 90
        '
        'GridColumn12
        '
        Me.GridColumn12.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn12.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn12.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn12.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn12.Caption = "Iznos"
        Me.GridColumn12.DisplayFormat.FormatString = "n2"
        Me.GridColumn12.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn12.FieldName = "amount"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.OptionsColumn.FixedWidth = True
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 4
        Me.GridColumn12.Width = 100
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Kategorizacija"
        Me.GridColumn2.FieldName = "categorization"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 5
        Me.GridColumn2.Width = 41
        '
        'GridColumn3
        '
        Me.GridColumn3.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn3.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn3.Caption = "Min.naplata%"
        Me.GridColumn3.FieldName = "minimum_charge_percent"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 6
        Me.GridColumn3.Width = 41
        '
        'GridColumn4
        '
        Me.GridColumn4.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn4.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn4.Caption = "Min.iznos"
        Me.GridColumn4.FieldName = "minimum_charge_amount"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 7
        Me.GridColumn4.Width = 41
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Opis"
        Me.GridColumn5.FieldName = "description"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 8
        Me.GridColumn5.Width = 48
        '
        'GridView4
        '
        Me.GridView4.GridControl = Me.FinanceDebtGrid
        Me.GridView4.Name = "GridView4"
        '
        'ElreVexPanelControl2
        '
        Me.ElreVexPanelControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ElreVexPanelControl2.Dock = System.Windows.Forms.DockStyle.Right
        Me.ElreVexPanelControl2.Location = New System.Drawing.Point(539, 0)
        Me.ElreVexPanelControl2.Name = "ElreVexPanelControl2"
        Me.ElreVexPanelControl2.Size = New System.Drawing.Size(6, 287)
        Me.ElreVexPanelControl2.TabIndex = 2
        Me.TM.SettmBindableProperty(Me.ElreVexPanelControl2, "")
        Me.TM.SettmColumnName(Me.ElreVexPanelControl2, "")
        Me.TM.SettmDataFormatString(Me.ElreVexPanelControl2, "")
        Me.TM.SettmDefaultValue(Me.ElreVexPanelControl2, "")
        Me.TM.SettmGroupBy(Me.ElreVexPanelControl2, "")
        Me.TM.SettmHaving(Me.ElreVexPanelControl2, "")
        Me.TM.SettmNullValue(Me.ElreVexPanelControl2, "")
        Me.TM.SettmSelectExpression(Me.ElreVexPanelControl2, "")
        '
        'ElreVexGroupControl3
        '
        Me.ElreVexGroupControl3.Controls.Add(Me.FinancePaymentGrid)
        Me.ElreVexGroupControl3.Controls.Add(Me.StandaloneBarDockControl2)
        Me.ElreVexGroupControl3.Dock = System.Windows.Forms.DockStyle.Right
        Me.ElreVexGroupControl3.Location = New System.Drawing.Point(545, 0)
        Me.ElreVexGroupControl3.Name = "ElreVexGroupControl3"
        Me.ElreVexGroupControl3.Size = New System.Drawing.Size(361, 287)
        Me.ElreVexGroupControl3.TabIndex = 1
        Me.ElreVexGroupControl3.Text = "Uplate"
        Me.TM.SettmBindableProperty(Me.ElreVexGroupControl3, "")
        Me.TM.SettmColumnName(Me.ElreVexGroupControl3, "")
        Me.TM.SettmDataFormatString(Me.ElreVexGroupControl3, "")
        Me.TM.SettmDefaultValue(Me.ElreVexGroupControl3, "")
        Me.TM.SettmGroupBy(Me.ElreVexGroupControl3, "")
        Me.TM.SettmHaving(Me.ElreVexGroupControl3, "")
        Me.TM.SettmNullValue(Me.ElreVexGroupControl3, "")
        Me.TM.SettmSelectExpression(Me.ElreVexGroupControl3, "")
        '
        'FinancePaymentGrid
        '
        Me.FinancePaymentGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FinancePaymentGrid.Location = New System.Drawing.Point(2, 51)
        Me.FinancePaymentGrid.MainView = Me.FinancePaymentView
        Me.FinancePaymentGrid.Name = "FinancePaymentGrid"
        Me.FinancePaymentGrid.Size = New System.Drawing.Size(357, 234)
        Me.FinancePaymentGrid.TabIndex = 10
        Me.TM.SettmBindableProperty(Me.FinancePaymentGrid, "")
        Me.TM.SettmColumnName(Me.FinancePaymentGrid, "")
        Me.TM.SettmDataFormatString(Me.FinancePaymentGrid, "")
        Me.TM.SettmDefaultValue(Me.FinancePaymentGrid, "")
        Me.TM.SettmGroupBy(Me.FinancePaymentGrid, "")
        Me.TM.SettmHaving(Me.FinancePaymentGrid, "")
        Me.TM.SettmNullValue(Me.FinancePaymentGrid, "")
        Me.TM.SettmSelectExpression(Me.FinancePaymentGrid, "")
        Me.FinancePaymentGrid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.FinancePaymentView, Me.GridView6})
        '
        'FinancePaymentView
        '
        Me.FinancePaymentView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn13, Me.GridColumn14, Me.GridColumn16, Me.GridColumn15})
        Me.FinancePaymentView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.FinancePaymentView.GridControl = Me.FinancePaymentGrid
        Me.FinancePaymentView.Name = "FinancePaymentView"
        Me.FinancePaymentView.OptionsBehavior.Editable = False
        Me.FinancePaymentView.OptionsBehavior.ReadOnly = True
        Me.FinancePaymentView.OptionsCustomization.AllowFilter = False
        Me.FinancePaymentView.OptionsFilter.AllowColumnMRUFilterList = False
        Me.FinancePaymentView.OptionsFilter.AllowFilterEditor = False
        Me.FinancePaymentView.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.FinancePaymentView.OptionsFilter.AllowMRUFilterList = False
        Me.FinancePaymentView.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.FinancePaymentView.OptionsView.EnableAppearanceEvenRow = True
        Me.FinancePaymentView.OptionsView.EnableAppearanceOddRow = True
        Me.FinancePaymentView.OptionsView.ShowGroupPanel = False
        '
        'GridColumn13
        '
        Me.GridColumn13.Caption = "id"
        Me.GridColumn13.FieldName = "id"
        Me.GridColumn13.Name = "GridColumn13"
        '
        'GridColumn14
        '
        Me.GridColumn14.Caption = "Datum uplate"
        Me.GridColumn14.DisplayFormat.FormatString = "dd.MM.yyyy"
        Me.GridColumn14.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn14.FieldName = "payment_date"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.OptionsColumn.AllowEdit = False
        Me.GridColumn14.OptionsColumn.FixedWidth = True
        Me.GridColumn14.OptionsColumn.ReadOnly = True
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 0
        Me.GridColumn14.Width = 90
        '
        'GridColumn16
        '
        Me.GridColumn16.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn16.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn16.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn16.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn16.Caption = "Iznos"
        Me.GridColumn16.DisplayFormat.FormatString = "n2"
        Me.GridColumn16.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn16.FieldName = "amount"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.OptionsColumn.AllowEdit = False
        Me.GridColumn16.OptionsColumn.FixedWidth = True
        Me.GridColumn16.OptionsColumn.ReadOnly = True
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 1
        Me.GridColumn16.Width = 110
        '
        'GridColumn15
        '
        Me.GridColumn15.Caption = "Osoba"
        Me.GridColumn15.FieldName = "person_name"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.OptionsColumn.AllowEdit = False
        Me.GridColumn15.OptionsColumn.ReadOnly = True
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 2
        Me.GridColumn15.Width = 141
        '
        'GridView6
        '
        Me.GridView6.GridControl = Me.FinancePaymentGrid
        Me.GridView6.Name = "GridView6"
        '
        'ElreVexGroupControl5
        '
        Me.ElreVexGroupControl5.Controls.Add(Me.CaseInterest)
        Me.ElreVexGroupControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ElreVexGroupControl5.Location = New System.Drawing.Point(0, 0)
        Me.ElreVexGroupControl5.Name = "ElreVexGroupControl5"
        Me.ElreVexGroupControl5.Size = New System.Drawing.Size(906, 106)
        Me.ElreVexGroupControl5.TabIndex = 2
        Me.ElreVexGroupControl5.Text = "Obračun"
        Me.TM.SettmBindableProperty(Me.ElreVexGroupControl5, "")
        Me.TM.SettmColumnName(Me.ElreVexGroupControl5, "")
        Me.TM.SettmDataFormatString(Me.ElreVexGroupControl5, "")
        Me.TM.SettmDefaultValue(Me.ElreVexGroupControl5, "")
        Me.TM.SettmGroupBy(Me.ElreVexGroupControl5, "")
        Me.TM.SettmHaving(Me.ElreVexGroupControl5, "")
        Me.TM.SettmNullValue(Me.ElreVexGroupControl5, "")
        Me.TM.SettmSelectExpression(Me.ElreVexGroupControl5, "")
        '
        'CaseInterest
        '
        Me.CaseInterest.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CaseInterest.InterestTable = Nothing
        Me.CaseInterest.Location = New System.Drawing.Point(2, 20)
        Me.CaseInterest.Name = "CaseInterest"
        Me.CaseInterest.Size = New System.Drawing.Size(902, 84)
        Me.CaseInterest.TabIndex = 0
        Me.TM.SettmBindableProperty(Me.CaseInterest, "")
        Me.TM.SettmColumnName(Me.CaseInterest, "")
        Me.TM.SettmDataFormatString(Me.CaseInterest, "")
        Me.TM.SettmDefaultValue(Me.CaseInterest, "")
        Me.TM.SettmGroupBy(Me.CaseInterest, "")
        Me.TM.SettmHaving(Me.CaseInterest, "")
        Me.TM.SettmNullValue(Me.CaseInterest, "")
        Me.TM.SettmSelectExpression(Me.CaseInterest, "")
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.ElreVexXtraTabControl1)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(906, 398)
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
        Me.ElreVexXtraTabControl1.Location = New System.Drawing.Point(21, 111)
        Me.ElreVexXtraTabControl1.Name = "ElreVexXtraTabControl1"
        Me.ElreVexXtraTabControl1.SelectedTabPage = Me.XtraTabPage5
        Me.ElreVexXtraTabControl1.Size = New System.Drawing.Size(1025, 327)
        Me.ElreVexXtraTabControl1.TabIndex = 15
        Me.ElreVexXtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage5})
        Me.TM.SettmBindableProperty(Me.ElreVexXtraTabControl1, "")
        Me.TM.SettmColumnName(Me.ElreVexXtraTabControl1, "")
        Me.TM.SettmDataFormatString(Me.ElreVexXtraTabControl1, "")
        Me.TM.SettmDefaultValue(Me.ElreVexXtraTabControl1, "")
        Me.TM.SettmGroupBy(Me.ElreVexXtraTabControl1, "")
        Me.TM.SettmHaving(Me.ElreVexXtraTabControl1, "")
        Me.TM.SettmNullValue(Me.ElreVexXtraTabControl1, "")
        Me.TM.SettmSelectExpression(Me.ElreVexXtraTabControl1, "")
        '
        'XtraTabPage5
        '
        Me.XtraTabPage5.Controls.Add(Me.PopUpStatus)
        Me.XtraTabPage5.Name = "XtraTabPage5"
        Me.XtraTabPage5.Size = New System.Drawing.Size(1019, 299)
        Me.XtraTabPage5.Text = "Statusi"
        Me.TM.SettmBindableProperty(Me.XtraTabPage5, "")
        Me.TM.SettmColumnName(Me.XtraTabPage5, "")
        Me.TM.SettmDataFormatString(Me.XtraTabPage5, "")
        Me.TM.SettmDefaultValue(Me.XtraTabPage5, "")
        Me.TM.SettmGroupBy(Me.XtraTabPage5, "")
        Me.TM.SettmHaving(Me.XtraTabPage5, "")
        Me.TM.SettmNullValue(Me.XtraTabPage5, "")
        Me.TM.SettmSelectExpression(Me.XtraTabPage5, "")
        '
        'PageTariff
        '
        Me.PageTariff.Controls.Add(Me.PanelTariff)
        Me.PageTariff.Name = "PageTariff"
        Me.PageTariff.Size = New System.Drawing.Size(906, 398)
        Me.PageTariff.Text = "Trošak"
        Me.TM.SettmBindableProperty(Me.PageTariff, "")
        Me.TM.SettmColumnName(Me.PageTariff, "")
        Me.TM.SettmDataFormatString(Me.PageTariff, "")
        Me.TM.SettmDefaultValue(Me.PageTariff, "")
        Me.TM.SettmGroupBy(Me.PageTariff, "")
        Me.TM.SettmHaving(Me.PageTariff, "")
        Me.TM.SettmNullValue(Me.PageTariff, "")
        Me.TM.SettmSelectExpression(Me.PageTariff, "")
        '
        'PanelTariff
        '
        Me.PanelTariff.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelTariff.Controls.Add(Me.DTC)
        Me.PanelTariff.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelTariff.Location = New System.Drawing.Point(0, 0)
        Me.PanelTariff.Name = "PanelTariff"
        Me.PanelTariff.Size = New System.Drawing.Size(906, 398)
        Me.PanelTariff.TabIndex = 1
        Me.TM.SettmBindableProperty(Me.PanelTariff, "")
        Me.TM.SettmColumnName(Me.PanelTariff, "")
        Me.TM.SettmDataFormatString(Me.PanelTariff, "")
        Me.TM.SettmDefaultValue(Me.PanelTariff, "")
        Me.TM.SettmGroupBy(Me.PanelTariff, "")
        Me.TM.SettmHaving(Me.PanelTariff, "")
        Me.TM.SettmNullValue(Me.PanelTariff, "")
        Me.TM.SettmSelectExpression(Me.PanelTariff, "")
        '
        'DTC
        '
        Me.DTC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DTC.DocumentId = Nothing
        Me.DTC.Location = New System.Drawing.Point(0, 0)
        Me.DTC.Name = "DTC"
        Me.DTC.Size = New System.Drawing.Size(906, 398)
        Me.DTC.TabIndex = 0
        Me.TM.SettmBindableProperty(Me.DTC, "")
        Me.TM.SettmColumnName(Me.DTC, "")
        Me.TM.SettmDataFormatString(Me.DTC, "")
        Me.TM.SettmDefaultValue(Me.DTC, "")
        Me.TM.SettmGroupBy(Me.DTC, "")
        Me.TM.SettmHaving(Me.DTC, "")
        Me.TM.SettmNullValue(Me.DTC, "")
        Me.TM.SettmSelectExpression(Me.DTC, "")
        '
        'ElreVexPanelControl1
        '
        Me.ElreVexPanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ElreVexPanelControl1.Controls.Add(Me.ElreVexPanelControl5)
        Me.ElreVexPanelControl1.Controls.Add(Me.TakeoverDateLabel)
        Me.ElreVexPanelControl1.Controls.Add(Me.CaseNumberLabel)
        Me.ElreVexPanelControl1.Controls.Add(Me.Project)
        Me.ElreVexPanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.ElreVexPanelControl1.Location = New System.Drawing.Point(149, 47)
        Me.ElreVexPanelControl1.Name = "ElreVexPanelControl1"
        Me.ElreVexPanelControl1.Padding = New System.Windows.Forms.Padding(0, 0, 10, 0)
        Me.ElreVexPanelControl1.Size = New System.Drawing.Size(922, 78)
        Me.ElreVexPanelControl1.TabIndex = 314
        Me.TM.SettmBindableProperty(Me.ElreVexPanelControl1, "")
        Me.TM.SettmColumnName(Me.ElreVexPanelControl1, "")
        Me.TM.SettmDataFormatString(Me.ElreVexPanelControl1, "")
        Me.TM.SettmDefaultValue(Me.ElreVexPanelControl1, "")
        Me.TM.SettmGroupBy(Me.ElreVexPanelControl1, "")
        Me.TM.SettmHaving(Me.ElreVexPanelControl1, "")
        Me.TM.SettmNullValue(Me.ElreVexPanelControl1, "")
        Me.TM.SettmSelectExpression(Me.ElreVexPanelControl1, "")
        '
        'ElreVexPanelControl5
        '
        Me.ElreVexPanelControl5.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ElreVexPanelControl5.Appearance.Options.UseBackColor = True
        Me.ElreVexPanelControl5.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ElreVexPanelControl5.Controls.Add(Me.pb_responsible_list)
        Me.ElreVexPanelControl5.Controls.Add(Me.pb_responsible_change)
        Me.ElreVexPanelControl5.Controls.Add(Me.ResponsiblePreview)
        Me.ElreVexPanelControl5.Controls.Add(Me.WorkflowItem)
        Me.ElreVexPanelControl5.Dock = System.Windows.Forms.DockStyle.Right
        Me.ElreVexPanelControl5.Location = New System.Drawing.Point(585, 0)
        Me.ElreVexPanelControl5.Name = "ElreVexPanelControl5"
        Me.ElreVexPanelControl5.Padding = New System.Windows.Forms.Padding(0, 10, 0, 0)
        Me.ElreVexPanelControl5.Size = New System.Drawing.Size(327, 78)
        Me.ElreVexPanelControl5.TabIndex = 13
        Me.TM.SettmBindableProperty(Me.ElreVexPanelControl5, "")
        Me.TM.SettmColumnName(Me.ElreVexPanelControl5, "")
        Me.TM.SettmDataFormatString(Me.ElreVexPanelControl5, "")
        Me.TM.SettmDefaultValue(Me.ElreVexPanelControl5, "")
        Me.TM.SettmGroupBy(Me.ElreVexPanelControl5, "")
        Me.TM.SettmHaving(Me.ElreVexPanelControl5, "")
        Me.TM.SettmNullValue(Me.ElreVexPanelControl5, "")
        Me.TM.SettmSelectExpression(Me.ElreVexPanelControl5, "")
        '
        'pb_responsible_list
        '
        Me.pb_responsible_list.AllowFocus = False
        Me.pb_responsible_list.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_responsible_list.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_responsible_list.Image = My.Resources.Resources.user_16
        Me.pb_responsible_list.Location = New System.Drawing.Point(302, 3)
        Me.pb_responsible_list.Name = "pb_responsible_list"
        Me.pb_responsible_list.Size = New System.Drawing.Size(25, 23)
        ToolTipTitleItem2.Text = "Popis rješavatelja"
        ToolTipItem2.LeftIndent = 6
        ToolTipItem2.Text = "Opcijom možete pogledati popis rješavatelja"
        SuperToolTip2.Items.Add(ToolTipTitleItem2)
        SuperToolTip2.Items.Add(ToolTipItem2)
        Me.pb_responsible_list.SuperTip = SuperToolTip2
        Me.pb_responsible_list.TabIndex = 14
        Me.TM.SettmBindableProperty(Me.pb_responsible_list, "")
        Me.TM.SettmColumnName(Me.pb_responsible_list, "")
        Me.TM.SettmDataFormatString(Me.pb_responsible_list, "")
        Me.TM.SettmDefaultValue(Me.pb_responsible_list, "")
        Me.TM.SettmGroupBy(Me.pb_responsible_list, "")
        Me.TM.SettmHaving(Me.pb_responsible_list, "")
        Me.TM.SettmNullValue(Me.pb_responsible_list, "")
        Me.TM.SettmSelectExpression(Me.pb_responsible_list, "")
        '
        'pb_responsible_change
        '
        Me.pb_responsible_change.AllowFocus = False
        Me.pb_responsible_change.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_responsible_change.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_responsible_change.Image = My.Resources.Resources.add_16
        Me.pb_responsible_change.Location = New System.Drawing.Point(274, 3)
        Me.pb_responsible_change.Name = "pb_responsible_change"
        Me.pb_responsible_change.Size = New System.Drawing.Size(25, 23)
        ToolTipTitleItem3.Text = "Dodjela rješavatelja"
        ToolTipItem3.LeftIndent = 6
        ToolTipItem3.Text = "Klikom na ovu opciju dodajete rješavatelja"
        SuperToolTip3.Items.Add(ToolTipTitleItem3)
        SuperToolTip3.Items.Add(ToolTipItem3)
        Me.pb_responsible_change.SuperTip = SuperToolTip3
        Me.pb_responsible_change.TabIndex = 14
        Me.TM.SettmBindableProperty(Me.pb_responsible_change, "")
        Me.TM.SettmColumnName(Me.pb_responsible_change, "")
        Me.TM.SettmDataFormatString(Me.pb_responsible_change, "")
        Me.TM.SettmDefaultValue(Me.pb_responsible_change, "")
        Me.TM.SettmGroupBy(Me.pb_responsible_change, "")
        Me.TM.SettmHaving(Me.pb_responsible_change, "")
        Me.TM.SettmNullValue(Me.pb_responsible_change, "")
        Me.TM.SettmSelectExpression(Me.pb_responsible_change, "")
        '
        'ResponsiblePreview
        '
        Me.ResponsiblePreview.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ResponsiblePreview.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ResponsiblePreview.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ResponsiblePreview.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ResponsiblePreview.Location = New System.Drawing.Point(3, 6)
        Me.ResponsiblePreview.Name = "ResponsiblePreview"
        Me.ResponsiblePreview.Size = New System.Drawing.Size(265, 16)
        Me.ResponsiblePreview.TabIndex = 209
        Me.ResponsiblePreview.Text = "Responsible person"
        Me.TM.SettmBindableProperty(Me.ResponsiblePreview, "")
        Me.TM.SettmColumnName(Me.ResponsiblePreview, "responsible_preview")
        Me.TM.SettmDataFormatString(Me.ResponsiblePreview, "")
        Me.TM.SettmDefaultValue(Me.ResponsiblePreview, "")
        Me.TM.SettmGroupBy(Me.ResponsiblePreview, "")
        Me.TM.SettmHaving(Me.ResponsiblePreview, "")
        Me.TM.SettmNullValue(Me.ResponsiblePreview, "")
        Me.TM.SettmSelectExpression(Me.ResponsiblePreview, "")
        Me.TM.SettmUseInSelect(Me.ResponsiblePreview, True)
        '
        'WorkflowItem
        '
        Me.WorkflowItem.BackColor = System.Drawing.Color.Transparent
        Me.WorkflowItem.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.WorkflowItem.DocumentId = Nothing
        Me.WorkflowItem.Location = New System.Drawing.Point(0, 45)
        Me.WorkflowItem.Name = "WorkflowItem"
        Me.WorkflowItem.Size = New System.Drawing.Size(327, 33)
        Me.WorkflowItem.TabIndex = 210
        Me.TM.SettmBindableProperty(Me.WorkflowItem, "")
        Me.TM.SettmColumnName(Me.WorkflowItem, "")
        Me.TM.SettmDataFormatString(Me.WorkflowItem, "")
        Me.TM.SettmDefaultValue(Me.WorkflowItem, "")
        Me.TM.SettmGroupBy(Me.WorkflowItem, "")
        Me.TM.SettmHaving(Me.WorkflowItem, "")
        Me.TM.SettmNullValue(Me.WorkflowItem, "")
        Me.TM.SettmSelectExpression(Me.WorkflowItem, "")
        '
        'TakeoverDateLabel
        '
        Me.TakeoverDateLabel.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TakeoverDateLabel.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TakeoverDateLabel.Location = New System.Drawing.Point(6, 37)
        Me.TakeoverDateLabel.Name = "TakeoverDateLabel"
        Me.TakeoverDateLabel.Size = New System.Drawing.Size(83, 16)
        Me.TakeoverDateLabel.TabIndex = 209
        Me.TakeoverDateLabel.Text = "Takeover Date"
        Me.TM.SettmBindableProperty(Me.TakeoverDateLabel, "")
        Me.TM.SettmColumnName(Me.TakeoverDateLabel, "")
        Me.TM.SettmDataFormatString(Me.TakeoverDateLabel, "")
        Me.TM.SettmDefaultValue(Me.TakeoverDateLabel, "")
        Me.TM.SettmGroupBy(Me.TakeoverDateLabel, "")
        Me.TM.SettmHaving(Me.TakeoverDateLabel, "")
        Me.TM.SettmNullValue(Me.TakeoverDateLabel, "")
        Me.TM.SettmSelectExpression(Me.TakeoverDateLabel, "")
        Me.TakeoverDateLabel.Visible = False
        '
        'CaseNumberLabel
        '
        Me.CaseNumberLabel.Appearance.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CaseNumberLabel.Location = New System.Drawing.Point(6, 6)
        Me.CaseNumberLabel.Name = "CaseNumberLabel"
        Me.CaseNumberLabel.Size = New System.Drawing.Size(160, 33)
        Me.CaseNumberLabel.TabIndex = 209
        Me.CaseNumberLabel.Text = "Novi predmet"
        Me.TM.SettmBindableProperty(Me.CaseNumberLabel, "")
        Me.TM.SettmColumnName(Me.CaseNumberLabel, "case_number")
        Me.TM.SettmDataFormatString(Me.CaseNumberLabel, "")
        Me.TM.SettmDefaultValue(Me.CaseNumberLabel, "")
        Me.TM.SettmGroupBy(Me.CaseNumberLabel, "")
        Me.TM.SettmHaving(Me.CaseNumberLabel, "")
        Me.TM.SettmNullValue(Me.CaseNumberLabel, "")
        Me.TM.SettmSelectExpression(Me.CaseNumberLabel, "")
        '
        'Project
        '
        Me.Project.CentryAddNewAllowed = False
        Me.Project.CentryAutoFetchDataOnPopup = True
        Me.Project.CentryDataObjectType = Centry.mdlEnumerators.DataObjectType.Project
        Me.Project.CentryEnabledEntry = False
        Me.Project.CentryEnabledFinder = False
        Me.Project.CentryReadOnly = True
        Me.Project.CentryReadOnlyShowLabel = True
        Me.Project.CentryRemoveAllowed = False
        Me.Project.CentryShowOnlyButton = False
        Me.Project.CentryWhere = ""
        Me.Project.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Project.ID = Nothing
        Me.Project.IDArray = CType(resources.GetObject("Project.IDArray"), System.Collections.Generic.List(Of Long))
        Me.Project.Location = New System.Drawing.Point(6, 55)
        Me.Project.MultiSelect = False
        Me.Project.Name = "Project"
        Me.Project.Size = New System.Drawing.Size(362, 20)
        Me.Project.TabIndex = 14
        Me.TM.SettmBindableProperty(Me.Project, "ID")
        Me.TM.SettmColumnName(Me.Project, "project_id")
        Me.TM.SettmDataFormatString(Me.Project, "")
        Me.TM.SettmDataFormatting(Me.Project, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        Me.TM.SettmDefaultValue(Me.Project, "")
        Me.TM.SettmGroupBy(Me.Project, "")
        Me.TM.SettmHaving(Me.Project, "")
        Me.TM.SettmNullValue(Me.Project, "")
        Me.TM.SettmSelectExpression(Me.Project, "")
        Me.TM.SettmUseInInsert(Me.Project, True)
        Me.TM.SettmUseInSelect(Me.Project, True)
        Me.TM.SettmUseInUpdate(Me.Project, True)
        '
        'MainPanel
        '
        Me.MainPanel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.MainPanel.Controls.Add(Me.TC)
        Me.MainPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainPanel.Location = New System.Drawing.Point(149, 125)
        Me.MainPanel.Name = "MainPanel"
        Me.MainPanel.Padding = New System.Windows.Forms.Padding(5)
        Me.MainPanel.Size = New System.Drawing.Size(922, 436)
        Me.MainPanel.TabIndex = 319
        Me.TM.SettmBindableProperty(Me.MainPanel, "")
        Me.TM.SettmColumnName(Me.MainPanel, "")
        Me.TM.SettmDataFormatString(Me.MainPanel, "")
        Me.TM.SettmDefaultValue(Me.MainPanel, "")
        Me.TM.SettmGroupBy(Me.MainPanel, "")
        Me.TM.SettmHaving(Me.MainPanel, "")
        Me.TM.SettmNullValue(Me.MainPanel, "")
        Me.TM.SettmSelectExpression(Me.MainPanel, "")
        '
        'NC
        '
        Me.NC.ActiveGroup = Me.GroupOptions
        Me.NC.Dock = System.Windows.Forms.DockStyle.Left
        Me.NC.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.GroupOptions})
        Me.NC.HideGroupCaptions = True
        Me.NC.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.ItemMain, Me.ItemExtFields, Me.ItemFinance, Me.ItemTariff})
        Me.NC.LinkSelectionMode = DevExpress.XtraNavBar.LinkSelectionModeType.OneInGroup
        Me.NC.Location = New System.Drawing.Point(0, 47)
        Me.NC.Name = "NC"
        Me.NC.OptionsNavPane.AllowOptionsMenuItem = True
        Me.NC.OptionsNavPane.ExpandedWidth = 149
        Me.NC.OptionsNavPane.ShowExpandButton = False
        Me.NC.OptionsNavPane.ShowOverflowButton = False
        Me.NC.OptionsNavPane.ShowOverflowPanel = False
        Me.NC.OptionsNavPane.ShowSplitter = False
        Me.NC.Size = New System.Drawing.Size(149, 514)
        Me.NC.TabIndex = 325
        Me.NC.Text = "NavBarControl1"
        Me.TM.SettmBindableProperty(Me.NC, "")
        Me.TM.SettmColumnName(Me.NC, "")
        Me.TM.SettmDataFormatString(Me.NC, "")
        Me.TM.SettmDefaultValue(Me.NC, "")
        Me.TM.SettmGroupBy(Me.NC, "")
        Me.TM.SettmHaving(Me.NC, "")
        Me.TM.SettmNullValue(Me.NC, "")
        Me.TM.SettmSelectExpression(Me.NC, "")
        Me.NC.View = New DevExpress.XtraNavBar.ViewInfo.SkinNavigationPaneViewInfoRegistrator()
        '
        'GroupOptions
        '
        Me.GroupOptions.Caption = "Opcije"
        Me.GroupOptions.Expanded = True
        Me.GroupOptions.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.ItemMain), New DevExpress.XtraNavBar.NavBarItemLink(Me.ItemExtFields), New DevExpress.XtraNavBar.NavBarItemLink(Me.ItemFinance), New DevExpress.XtraNavBar.NavBarItemLink(Me.ItemTariff)})
        Me.GroupOptions.Name = "GroupOptions"
        Me.GroupOptions.SelectedLinkIndex = 3
        '
        'ItemMain
        '
        Me.ItemMain.Caption = "Osnovno"
        Me.ItemMain.Name = "ItemMain"
        '
        'ItemExtFields
        '
        Me.ItemExtFields.Caption = "Ostali podaci"
        Me.ItemExtFields.Name = "ItemExtFields"
        '
        'ItemFinance
        '
        Me.ItemFinance.Caption = "Financije"
        Me.ItemFinance.Name = "ItemFinance"
        '
        'ItemTariff
        '
        Me.ItemTariff.Caption = "Troškovi"
        Me.ItemTariff.Name = "ItemTariff"
        '
        'BM
        '
        Me.BM.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar3, Me.Bar4, Me.Bar5, Me.Bar8})
        Me.BM.DockControls.Add(Me.barDockControlTop)
        Me.BM.DockControls.Add(Me.barDockControlBottom)
        Me.BM.DockControls.Add(Me.barDockControlLeft)
        Me.BM.DockControls.Add(Me.barDockControlRight)
        Me.BM.DockControls.Add(Me.StandaloneBarDockControl1)
        Me.BM.DockControls.Add(Me.StandaloneBarDockControl2)
        Me.BM.DockControls.Add(Me.StandaloneBarDockControl6)
        Me.BM.Form = Me
        Me.BM.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.barBtnAddStatus, Me.barBtnStatusDelete, Me.barBtnActionAdd, Me.barBtnActionDelete, Me.barBtnDocPos1, Me.barBtnDocPos2, Me.barBtnDocPos3, Me.barBtnDocPos4, Me.barBtnClose, Me.barBtnSave, Me.barBtnSaveAndContinue, Me.menu_finance_debt_add, Me.menu_finance_debt_edit, Me.menu_finance_debt_delete, Me.menu_finance_payment_add, Me.menu_finance_payment_edit, Me.menu_finance_payment_delete, Me.menu_employer_new, Me.menu_employer_edit, Me.menu_employer_delete, Me.menu_status_new, Me.menu_status_edit, Me.menu_status_delete, Me.menu_substatus_new, Me.menu_substatus_edit, Me.menu_substatus_delete, Me.menu_AdEarnings_new, Me.menu_AdEarnings_edit, Me.menu_AdEarnings_delete, Me.menu_RealEstate_new, Me.menu_RealEstate_edit, Me.menu_RealEstate_delete, Me.menu_MovableProperty_new, Me.menu_MovableProperty_edit, Me.menu_MovableProperty_delete, Me.menu_action_new, Me.menu_action_edit, Me.menu_action_delete, Me.menu_action_refresh, Me.menu_action_print, Me.menu_Leadership_new, Me.menu_Leadership_edit, Me.menu_Leadership_delete, Me.menu_Assets_new, Me.menu_Assets_edit, Me.menu_Assets_delete, Me.menu_Account_new, Me.menu_Account_edit, Me.menu_Account_delete, Me.menu_Data_new, Me.menu_Data_edit, Me.menu_Data_delete, Me.barBtnPrint, Me.menu_communication_email_new, Me.menu_communication_sms_new, Me.menu_communication_voice_new, Me.BarToolbarsListItem1, Me.menu_communication_resend, Me.menu_finance_debt_refresh, Me.menu_finance_payment_refresh, Me.barBtnOptions, Me.barBtnOptions_CaseNumber, Me.menu_finance_debt_copy})
        Me.BM.MaxItemId = 71
        '
        'Bar3
        '
        Me.Bar3.BarName = "Custom 4"
        Me.Bar3.DockCol = 0
        Me.Bar3.DockRow = 0
        Me.Bar3.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.barBtnClose, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.barBtnSave, "", True, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.barBtnSaveAndContinue, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnPrint, True), New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnOptions, True)})
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.DisableClose = True
        Me.Bar3.OptionsBar.DisableCustomization = True
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.MultiLine = True
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.Text = "Custom 4"
        '
        'barBtnClose
        '
        Me.barBtnClose.Caption = "Zatvori"
        Me.barBtnClose.Glyph = My.Resources.Resources.exit_32
        Me.barBtnClose.Id = 8
        Me.barBtnClose.Name = "barBtnClose"
        '
        'barBtnSave
        '
        Me.barBtnSave.Caption = "Spremi"
        Me.barBtnSave.Glyph = CType(resources.GetObject("barBtnSave.Glyph"), System.Drawing.Image)
        Me.barBtnSave.Id = 9
        Me.barBtnSave.Name = "barBtnSave"
        '
        'barBtnSaveAndContinue
        '
        Me.barBtnSaveAndContinue.Caption = "Spremi i nastavi"
        Me.barBtnSaveAndContinue.Glyph = CType(resources.GetObject("barBtnSaveAndContinue.Glyph"), System.Drawing.Image)
        Me.barBtnSaveAndContinue.Id = 10
        Me.barBtnSaveAndContinue.Name = "barBtnSaveAndContinue"
        '
        'barBtnPrint
        '
        Me.barBtnPrint.Caption = "Ispis"
        Me.barBtnPrint.Glyph = My.Resources.Resources.printer_32
        Me.barBtnPrint.Id = 53
        Me.barBtnPrint.Name = "barBtnPrint"
        Me.barBtnPrint.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'barBtnOptions
        '
        Me.barBtnOptions.Caption = "Opcije"
        Me.barBtnOptions.Glyph = My.Resources.Resources.gear_32
        Me.barBtnOptions.Id = 68
        Me.barBtnOptions.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnOptions_CaseNumber)})
        Me.barBtnOptions.Name = "barBtnOptions"
        Me.barBtnOptions.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'barBtnOptions_CaseNumber
        '
        Me.barBtnOptions_CaseNumber.Caption = "Izmjena broja predmeta"
        Me.barBtnOptions_CaseNumber.Id = 69
        Me.barBtnOptions_CaseNumber.Name = "barBtnOptions_CaseNumber"
        '
        'Bar4
        '
        Me.Bar4.BarName = "Custom 5"
        Me.Bar4.DockCol = 0
        Me.Bar4.DockRow = 0
        Me.Bar4.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.Bar4.FloatLocation = New System.Drawing.Point(202, 362)
        Me.Bar4.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.menu_finance_debt_add), New DevExpress.XtraBars.LinkPersistInfo(Me.menu_finance_debt_edit), New DevExpress.XtraBars.LinkPersistInfo(Me.menu_finance_debt_delete), New DevExpress.XtraBars.LinkPersistInfo(Me.menu_finance_debt_copy), New DevExpress.XtraBars.LinkPersistInfo(Me.menu_finance_debt_refresh)})
        Me.Bar4.OptionsBar.AllowQuickCustomization = False
        Me.Bar4.OptionsBar.DisableClose = True
        Me.Bar4.OptionsBar.DisableCustomization = True
        Me.Bar4.OptionsBar.DrawDragBorder = False
        Me.Bar4.OptionsBar.UseWholeRow = True
        Me.Bar4.StandaloneBarDockControl = Me.StandaloneBarDockControl1
        Me.Bar4.Text = "Custom 5"
        '
        'menu_finance_debt_add
        '
        Me.menu_finance_debt_add.Caption = "Dodaj glavnicu"
        Me.menu_finance_debt_add.Glyph = My.Resources.Resources.document_add_16
        Me.menu_finance_debt_add.Id = 11
        Me.menu_finance_debt_add.Name = "menu_finance_debt_add"
        Me.menu_finance_debt_add.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_finance_debt_edit
        '
        Me.menu_finance_debt_edit.Caption = "Izmjeni glavnicu"
        Me.menu_finance_debt_edit.Glyph = My.Resources.Resources.document_edit_16
        Me.menu_finance_debt_edit.Id = 12
        Me.menu_finance_debt_edit.Name = "menu_finance_debt_edit"
        Me.menu_finance_debt_edit.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_finance_debt_delete
        '
        Me.menu_finance_debt_delete.Caption = "Obriši glavnicu"
        Me.menu_finance_debt_delete.Glyph = My.Resources.Resources.document_delete_16
        Me.menu_finance_debt_delete.Id = 13
        Me.menu_finance_debt_delete.Name = "menu_finance_debt_delete"
        Me.menu_finance_debt_delete.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_finance_debt_copy
        '
        Me.menu_finance_debt_copy.Caption = "Kopiraj glavnicu"
        Me.menu_finance_debt_copy.Glyph = My.Resources.Resources.copy_16
        Me.menu_finance_debt_copy.Id = 70
        Me.menu_finance_debt_copy.Name = "menu_finance_debt_copy"
        Me.menu_finance_debt_copy.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_finance_debt_refresh
        '
        Me.menu_finance_debt_refresh.Caption = "Osvježi"
        Me.menu_finance_debt_refresh.Glyph = My.Resources.Resources.refresh_16
        Me.menu_finance_debt_refresh.Id = 65
        Me.menu_finance_debt_refresh.Name = "menu_finance_debt_refresh"
        Me.menu_finance_debt_refresh.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'Bar5
        '
        Me.Bar5.BarName = "Custom 6"
        Me.Bar5.DockCol = 0
        Me.Bar5.DockRow = 0
        Me.Bar5.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.Bar5.FloatLocation = New System.Drawing.Point(803, 322)
        Me.Bar5.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.menu_finance_payment_add), New DevExpress.XtraBars.LinkPersistInfo(Me.menu_finance_payment_edit), New DevExpress.XtraBars.LinkPersistInfo(Me.menu_finance_payment_delete), New DevExpress.XtraBars.LinkPersistInfo(Me.menu_finance_payment_refresh)})
        Me.Bar5.OptionsBar.AllowQuickCustomization = False
        Me.Bar5.OptionsBar.DisableClose = True
        Me.Bar5.OptionsBar.DisableCustomization = True
        Me.Bar5.OptionsBar.DrawDragBorder = False
        Me.Bar5.OptionsBar.UseWholeRow = True
        Me.Bar5.StandaloneBarDockControl = Me.StandaloneBarDockControl2
        Me.Bar5.Text = "Custom 6"
        '
        'menu_finance_payment_add
        '
        Me.menu_finance_payment_add.Caption = "Dodaj"
        Me.menu_finance_payment_add.Glyph = My.Resources.Resources.document_add_16
        Me.menu_finance_payment_add.Id = 14
        Me.menu_finance_payment_add.Name = "menu_finance_payment_add"
        Me.menu_finance_payment_add.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_finance_payment_edit
        '
        Me.menu_finance_payment_edit.Caption = "Izmjeni"
        Me.menu_finance_payment_edit.Glyph = My.Resources.Resources.document_edit_16
        Me.menu_finance_payment_edit.Id = 15
        Me.menu_finance_payment_edit.Name = "menu_finance_payment_edit"
        Me.menu_finance_payment_edit.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_finance_payment_delete
        '
        Me.menu_finance_payment_delete.Caption = "Obriši"
        Me.menu_finance_payment_delete.Glyph = My.Resources.Resources.document_delete_16
        Me.menu_finance_payment_delete.Id = 16
        Me.menu_finance_payment_delete.Name = "menu_finance_payment_delete"
        Me.menu_finance_payment_delete.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_finance_payment_refresh
        '
        Me.menu_finance_payment_refresh.Caption = "Osvježi"
        Me.menu_finance_payment_refresh.Glyph = My.Resources.Resources.refresh_16
        Me.menu_finance_payment_refresh.Id = 66
        Me.menu_finance_payment_refresh.Name = "menu_finance_payment_refresh"
        Me.menu_finance_payment_refresh.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'Bar8
        '
        Me.Bar8.BarName = "Custom 9"
        Me.Bar8.DockCol = 0
        Me.Bar8.DockRow = 0
        Me.Bar8.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.Bar8.FloatLocation = New System.Drawing.Point(218, 337)
        Me.Bar8.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.menu_status_new), New DevExpress.XtraBars.LinkPersistInfo(Me.menu_status_edit), New DevExpress.XtraBars.LinkPersistInfo(Me.menu_status_delete)})
        Me.Bar8.OptionsBar.AllowQuickCustomization = False
        Me.Bar8.OptionsBar.DisableClose = True
        Me.Bar8.OptionsBar.DisableCustomization = True
        Me.Bar8.OptionsBar.DrawDragBorder = False
        Me.Bar8.OptionsBar.UseWholeRow = True
        Me.Bar8.StandaloneBarDockControl = Me.StandaloneBarDockControl6
        Me.Bar8.Text = "Custom 9"
        '
        'menu_status_new
        '
        Me.menu_status_new.Caption = "Novi status"
        Me.menu_status_new.Glyph = My.Resources.Resources.document_add_16
        Me.menu_status_new.Id = 21
        Me.menu_status_new.Name = "menu_status_new"
        Me.menu_status_new.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_status_edit
        '
        Me.menu_status_edit.Caption = "Izmjeni"
        Me.menu_status_edit.Glyph = My.Resources.Resources.document_edit_16
        Me.menu_status_edit.Id = 22
        Me.menu_status_edit.Name = "menu_status_edit"
        Me.menu_status_edit.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_status_delete
        '
        Me.menu_status_delete.Caption = "Obriši"
        Me.menu_status_delete.Glyph = My.Resources.Resources.document_delete_16
        Me.menu_status_delete.Id = 23
        Me.menu_status_delete.Name = "menu_status_delete"
        Me.menu_status_delete.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'barBtnAddStatus
        '
        Me.barBtnAddStatus.ActAsDropDown = True
        Me.barBtnAddStatus.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.barBtnAddStatus.Caption = "Dodaj status"
        Me.barBtnAddStatus.DropDownControl = Me.popUpMenuStatus
        Me.barBtnAddStatus.Glyph = My.Resources.Resources.star_yellow_add_16
        Me.barBtnAddStatus.Id = 0
        Me.barBtnAddStatus.Name = "barBtnAddStatus"
        '
        'popUpMenuStatus
        '
        Me.popUpMenuStatus.Manager = Me.BM
        Me.popUpMenuStatus.Name = "popUpMenuStatus"
        '
        'barBtnStatusDelete
        '
        Me.barBtnStatusDelete.Caption = "Obriši status"
        Me.barBtnStatusDelete.Glyph = My.Resources.Resources.star_yellow_delete_16
        Me.barBtnStatusDelete.Id = 1
        Me.barBtnStatusDelete.Name = "barBtnStatusDelete"
        '
        'barBtnActionAdd
        '
        Me.barBtnActionAdd.ActAsDropDown = True
        Me.barBtnActionAdd.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.barBtnActionAdd.Caption = "Dodaj radnju"
        Me.barBtnActionAdd.DropDownControl = Me.popUpMenuAction
        Me.barBtnActionAdd.Glyph = My.Resources.Resources.transform_add_16
        Me.barBtnActionAdd.Id = 2
        Me.barBtnActionAdd.Name = "barBtnActionAdd"
        '
        'popUpMenuAction
        '
        Me.popUpMenuAction.Manager = Me.BM
        Me.popUpMenuAction.Name = "popUpMenuAction"
        '
        'barBtnActionDelete
        '
        Me.barBtnActionDelete.Caption = "Obriši radnju"
        Me.barBtnActionDelete.Glyph = My.Resources.Resources.transform_remove_16
        Me.barBtnActionDelete.Id = 3
        Me.barBtnActionDelete.Name = "barBtnActionDelete"
        '
        'barBtnDocPos1
        '
        Me.barBtnDocPos1.Caption = "Na obradi"
        Me.barBtnDocPos1.Id = 4
        Me.barBtnDocPos1.Name = "barBtnDocPos1"
        '
        'barBtnDocPos2
        '
        Me.barBtnDocPos2.Caption = "Treba potvrdu"
        Me.barBtnDocPos2.Id = 5
        Me.barBtnDocPos2.Name = "barBtnDocPos2"
        '
        'barBtnDocPos3
        '
        Me.barBtnDocPos3.Caption = "U realizaciji"
        Me.barBtnDocPos3.Id = 6
        Me.barBtnDocPos3.Name = "barBtnDocPos3"
        '
        'barBtnDocPos4
        '
        Me.barBtnDocPos4.Caption = "Obrađen"
        Me.barBtnDocPos4.Id = 7
        Me.barBtnDocPos4.Name = "barBtnDocPos4"
        '
        'menu_employer_new
        '
        Me.menu_employer_new.Caption = "Dodaj poslodavca"
        Me.menu_employer_new.Glyph = My.Resources.Resources.document_add_24
        Me.menu_employer_new.Id = 18
        Me.menu_employer_new.Name = "menu_employer_new"
        Me.menu_employer_new.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_employer_edit
        '
        Me.menu_employer_edit.Caption = "Izmjeni"
        Me.menu_employer_edit.Glyph = My.Resources.Resources.document_edit_24
        Me.menu_employer_edit.Id = 19
        Me.menu_employer_edit.Name = "menu_employer_edit"
        Me.menu_employer_edit.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_employer_delete
        '
        Me.menu_employer_delete.Caption = "Obriši"
        Me.menu_employer_delete.Glyph = My.Resources.Resources.document_delete_24
        Me.menu_employer_delete.Id = 20
        Me.menu_employer_delete.Name = "menu_employer_delete"
        Me.menu_employer_delete.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_substatus_new
        '
        Me.menu_substatus_new.Caption = "Novi status"
        Me.menu_substatus_new.Glyph = My.Resources.Resources.document_add_16
        Me.menu_substatus_new.Id = 24
        Me.menu_substatus_new.Name = "menu_substatus_new"
        Me.menu_substatus_new.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_substatus_edit
        '
        Me.menu_substatus_edit.Caption = "Izmjeni"
        Me.menu_substatus_edit.Glyph = My.Resources.Resources.document_edit_16
        Me.menu_substatus_edit.Id = 25
        Me.menu_substatus_edit.Name = "menu_substatus_edit"
        Me.menu_substatus_edit.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_substatus_delete
        '
        Me.menu_substatus_delete.Caption = "Obriši"
        Me.menu_substatus_delete.Glyph = My.Resources.Resources.document_delete_16
        Me.menu_substatus_delete.Id = 26
        Me.menu_substatus_delete.Name = "menu_substatus_delete"
        Me.menu_substatus_delete.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_AdEarnings_new
        '
        Me.menu_AdEarnings_new.Caption = "Novo primanje"
        Me.menu_AdEarnings_new.Glyph = My.Resources.Resources.document_add_24
        Me.menu_AdEarnings_new.Id = 27
        Me.menu_AdEarnings_new.Name = "menu_AdEarnings_new"
        Me.menu_AdEarnings_new.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_AdEarnings_edit
        '
        Me.menu_AdEarnings_edit.Caption = "Izmjeni"
        Me.menu_AdEarnings_edit.Glyph = My.Resources.Resources.document_edit_24
        Me.menu_AdEarnings_edit.Id = 28
        Me.menu_AdEarnings_edit.Name = "menu_AdEarnings_edit"
        Me.menu_AdEarnings_edit.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_AdEarnings_delete
        '
        Me.menu_AdEarnings_delete.Caption = "Obriši"
        Me.menu_AdEarnings_delete.Glyph = My.Resources.Resources.document_delete_24
        Me.menu_AdEarnings_delete.Id = 29
        Me.menu_AdEarnings_delete.Name = "menu_AdEarnings_delete"
        Me.menu_AdEarnings_delete.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_RealEstate_new
        '
        Me.menu_RealEstate_new.Caption = "Dodaj nekretninu"
        Me.menu_RealEstate_new.Glyph = My.Resources.Resources.document_add_24
        Me.menu_RealEstate_new.Id = 30
        Me.menu_RealEstate_new.Name = "menu_RealEstate_new"
        Me.menu_RealEstate_new.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_RealEstate_edit
        '
        Me.menu_RealEstate_edit.Caption = "Izmjeni"
        Me.menu_RealEstate_edit.Glyph = My.Resources.Resources.document_edit_24
        Me.menu_RealEstate_edit.Id = 31
        Me.menu_RealEstate_edit.Name = "menu_RealEstate_edit"
        Me.menu_RealEstate_edit.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_RealEstate_delete
        '
        Me.menu_RealEstate_delete.Caption = "Obriši"
        Me.menu_RealEstate_delete.Glyph = My.Resources.Resources.document_delete_24
        Me.menu_RealEstate_delete.Id = 32
        Me.menu_RealEstate_delete.Name = "menu_RealEstate_delete"
        Me.menu_RealEstate_delete.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_MovableProperty_new
        '
        Me.menu_MovableProperty_new.Caption = "Novo vozilo"
        Me.menu_MovableProperty_new.Glyph = My.Resources.Resources.document_add_24
        Me.menu_MovableProperty_new.Id = 33
        Me.menu_MovableProperty_new.Name = "menu_MovableProperty_new"
        Me.menu_MovableProperty_new.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_MovableProperty_edit
        '
        Me.menu_MovableProperty_edit.Caption = "Izmjeni"
        Me.menu_MovableProperty_edit.Glyph = My.Resources.Resources.document_edit_24
        Me.menu_MovableProperty_edit.Id = 34
        Me.menu_MovableProperty_edit.Name = "menu_MovableProperty_edit"
        Me.menu_MovableProperty_edit.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_MovableProperty_delete
        '
        Me.menu_MovableProperty_delete.Caption = "Obriši"
        Me.menu_MovableProperty_delete.Glyph = My.Resources.Resources.document_delete_24
        Me.menu_MovableProperty_delete.Id = 35
        Me.menu_MovableProperty_delete.Name = "menu_MovableProperty_delete"
        Me.menu_MovableProperty_delete.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_action_new
        '
        Me.menu_action_new.Caption = "Dodaj radnju"
        Me.menu_action_new.Glyph = My.Resources.Resources.document_add_16
        Me.menu_action_new.Id = 36
        Me.menu_action_new.Name = "menu_action_new"
        Me.menu_action_new.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_action_edit
        '
        Me.menu_action_edit.Caption = "Izmjeni"
        Me.menu_action_edit.Glyph = My.Resources.Resources.document_edit_16
        Me.menu_action_edit.Id = 37
        Me.menu_action_edit.Name = "menu_action_edit"
        Me.menu_action_edit.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_action_delete
        '
        Me.menu_action_delete.Caption = "Obriši"
        Me.menu_action_delete.Glyph = My.Resources.Resources.document_delete_16
        Me.menu_action_delete.Id = 38
        Me.menu_action_delete.Name = "menu_action_delete"
        Me.menu_action_delete.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_action_refresh
        '
        Me.menu_action_refresh.Caption = "Osvježi"
        Me.menu_action_refresh.Glyph = My.Resources.Resources.refresh_16
        Me.menu_action_refresh.Id = 39
        Me.menu_action_refresh.Name = "menu_action_refresh"
        Me.menu_action_refresh.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_action_print
        '
        Me.menu_action_print.Caption = "Ispis"
        Me.menu_action_print.Glyph = My.Resources.Resources.printer_16
        Me.menu_action_print.Id = 40
        Me.menu_action_print.Name = "menu_action_print"
        Me.menu_action_print.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_Leadership_new
        '
        Me.menu_Leadership_new.Caption = "Dodaj vodstvo"
        Me.menu_Leadership_new.Glyph = My.Resources.Resources.document_add_24
        Me.menu_Leadership_new.Id = 41
        Me.menu_Leadership_new.Name = "menu_Leadership_new"
        Me.menu_Leadership_new.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_Leadership_edit
        '
        Me.menu_Leadership_edit.Caption = "Izmjeni"
        Me.menu_Leadership_edit.Glyph = My.Resources.Resources.document_edit_24
        Me.menu_Leadership_edit.Id = 42
        Me.menu_Leadership_edit.Name = "menu_Leadership_edit"
        Me.menu_Leadership_edit.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_Leadership_delete
        '
        Me.menu_Leadership_delete.Caption = "Obriši"
        Me.menu_Leadership_delete.Glyph = My.Resources.Resources.document_delete_24
        Me.menu_Leadership_delete.Id = 43
        Me.menu_Leadership_delete.Name = "menu_Leadership_delete"
        Me.menu_Leadership_delete.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_Assets_new
        '
        Me.menu_Assets_new.Caption = "Dodaj imovinu"
        Me.menu_Assets_new.Glyph = My.Resources.Resources.document_add_24
        Me.menu_Assets_new.Id = 44
        Me.menu_Assets_new.Name = "menu_Assets_new"
        Me.menu_Assets_new.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_Assets_edit
        '
        Me.menu_Assets_edit.Caption = "Izmjeni"
        Me.menu_Assets_edit.Glyph = My.Resources.Resources.document_edit_24
        Me.menu_Assets_edit.Id = 45
        Me.menu_Assets_edit.Name = "menu_Assets_edit"
        Me.menu_Assets_edit.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_Assets_delete
        '
        Me.menu_Assets_delete.Caption = "Obriši"
        Me.menu_Assets_delete.Glyph = My.Resources.Resources.document_delete_24
        Me.menu_Assets_delete.Id = 46
        Me.menu_Assets_delete.Name = "menu_Assets_delete"
        Me.menu_Assets_delete.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_Account_new
        '
        Me.menu_Account_new.Caption = "Dodaj račun"
        Me.menu_Account_new.Glyph = My.Resources.Resources.document_add_24
        Me.menu_Account_new.Id = 47
        Me.menu_Account_new.Name = "menu_Account_new"
        Me.menu_Account_new.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_Account_edit
        '
        Me.menu_Account_edit.Caption = "Izmjeni"
        Me.menu_Account_edit.Glyph = My.Resources.Resources.document_edit_24
        Me.menu_Account_edit.Id = 48
        Me.menu_Account_edit.Name = "menu_Account_edit"
        Me.menu_Account_edit.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_Account_delete
        '
        Me.menu_Account_delete.Caption = "Obriši"
        Me.menu_Account_delete.Glyph = My.Resources.Resources.document_delete_24
        Me.menu_Account_delete.Id = 49
        Me.menu_Account_delete.Name = "menu_Account_delete"
        Me.menu_Account_delete.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_Data_new
        '
        Me.menu_Data_new.Caption = "Novi podatak"
        Me.menu_Data_new.Glyph = My.Resources.Resources.document_add_24
        Me.menu_Data_new.Id = 50
        Me.menu_Data_new.Name = "menu_Data_new"
        Me.menu_Data_new.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_Data_edit
        '
        Me.menu_Data_edit.Caption = "Izmjeni"
        Me.menu_Data_edit.Glyph = My.Resources.Resources.document_edit_24
        Me.menu_Data_edit.Id = 51
        Me.menu_Data_edit.Name = "menu_Data_edit"
        Me.menu_Data_edit.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_Data_delete
        '
        Me.menu_Data_delete.Caption = "Obriši"
        Me.menu_Data_delete.Glyph = My.Resources.Resources.document_delete_24
        Me.menu_Data_delete.Id = 52
        Me.menu_Data_delete.Name = "menu_Data_delete"
        Me.menu_Data_delete.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_communication_email_new
        '
        Me.menu_communication_email_new.Caption = "E-mail"
        Me.menu_communication_email_new.Glyph = My.Resources.Resources.ios_mail_16
        Me.menu_communication_email_new.Id = 55
        Me.menu_communication_email_new.Name = "menu_communication_email_new"
        Me.menu_communication_email_new.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_communication_sms_new
        '
        Me.menu_communication_sms_new.Caption = "SMS"
        Me.menu_communication_sms_new.Glyph = My.Resources.Resources.ios_sms_16
        Me.menu_communication_sms_new.Id = 56
        Me.menu_communication_sms_new.Name = "menu_communication_sms_new"
        Me.menu_communication_sms_new.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_communication_voice_new
        '
        Me.menu_communication_voice_new.Caption = "Glasovna poruka"
        Me.menu_communication_voice_new.Glyph = My.Resources.Resources.ios_voice_16
        Me.menu_communication_voice_new.Id = 57
        Me.menu_communication_voice_new.Name = "menu_communication_voice_new"
        Me.menu_communication_voice_new.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'BarToolbarsListItem1
        '
        Me.BarToolbarsListItem1.Caption = "BarToolbarsListItem1"
        Me.BarToolbarsListItem1.Id = 59
        Me.BarToolbarsListItem1.Name = "BarToolbarsListItem1"
        '
        'menu_communication_resend
        '
        Me.menu_communication_resend.Caption = "Pošalji ponovo"
        Me.menu_communication_resend.Id = 60
        Me.menu_communication_resend.Name = "menu_communication_resend"
        '
        'NavBarGroup1
        '
        Me.NavBarGroup1.Caption = "Osobe u predmetu"
        Me.NavBarGroup1.Name = "NavBarGroup1"
        Me.NavBarGroup1.NavigationPaneVisible = False
        Me.NavBarGroup1.SelectedLinkIndex = 7
        '
        'popUpMenuPosition
        '
        Me.popUpMenuPosition.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnDocPos1), New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnDocPos2), New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnDocPos3), New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnDocPos4)})
        Me.popUpMenuPosition.Manager = Me.BM
        Me.popUpMenuPosition.Name = "popUpMenuPosition"
        '
        'popUpMenuCommunication
        '
        Me.popUpMenuCommunication.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.menu_communication_resend)})
        Me.popUpMenuCommunication.Manager = Me.BM
        Me.popUpMenuCommunication.Name = "popUpMenuCommunication"
        '
        'frmDocument
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ElreVexTransactionManager = Me.TM
        Me.ClientSize = New System.Drawing.Size(1071, 561)
        Me.Controls.Add(Me.MainPanel)
        Me.Controls.Add(Me.ElreVexPanelControl1)
        Me.Controls.Add(Me.NC)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.DataID = Nothing
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDocument"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "Predmet"
        Me.TM.SettmBindableProperty(Me, "")
        Me.TM.SettmColumnName(Me, "")
        Me.TM.SettmDataFormatString(Me, "")
        Me.TM.SettmDefaultValue(Me, "")
        Me.TM.SettmGroupBy(Me, "")
        Me.TM.SettmHaving(Me, "")
        Me.TM.SettmNullValue(Me, "")
        Me.TM.SettmSelectExpression(Me, "")
        CType(Me.InternalNumber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MidfielderNumber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LegalCaseNumber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TC.ResumeLayout(False)
        Me.PageMain.ResumeLayout(False)
        Me.PanelMain.ResumeLayout(False)
        CType(Me.PanelNewCaseSave, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelNewCaseSave.ResumeLayout(False)
        CType(Me.PanelMainData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelMainData.ResumeLayout(False)
        CType(Me.TakeoverDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TakeoverDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InfoStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopUpStatus, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PopUpStatus.ResumeLayout(False)
        CType(Me.ElreVexGroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexGroupControl4.ResumeLayout(False)
        Me.ElreVexGroupControl4.PerformLayout()
        CType(Me.StatusGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MinimumPayment.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelNewCaseProject, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelNewCaseProject.ResumeLayout(False)
        CType(Me.PanelNewCaseSplitter1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PageOstalo.ResumeLayout(False)
        Me.PageFinance.ResumeLayout(False)
        Me.PanelFinance.ResumeLayout(False)
        CType(Me.ElreVexSplitContainerControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexSplitContainerControl2.ResumeLayout(False)
        CType(Me.ElreVexGroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexGroupControl2.ResumeLayout(False)
        Me.ElreVexGroupControl2.PerformLayout()
        CType(Me.FinanceDebtGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FinanceDebtView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexPanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexGroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexGroupControl3.ResumeLayout(False)
        Me.ElreVexGroupControl3.PerformLayout()
        CType(Me.FinancePaymentGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FinancePaymentView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexGroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexGroupControl5.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.ElreVexXtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexXtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage5.ResumeLayout(False)
        Me.PageTariff.ResumeLayout(False)
        CType(Me.PanelTariff, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelTariff.ResumeLayout(False)
        CType(Me.ElreVexPanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexPanelControl1.ResumeLayout(False)
        Me.ElreVexPanelControl1.PerformLayout()
        CType(Me.ElreVexPanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexPanelControl5.ResumeLayout(False)
        CType(Me.MainPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainPanel.ResumeLayout(False)
        CType(Me.NC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.popUpMenuStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.popUpMenuAction, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.popUpMenuPosition, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.popUpMenuCommunication, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
