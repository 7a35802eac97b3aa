<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DocumentPersonEditControl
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
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem4 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem4 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem5 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem5 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DocumentPersonEditControl))
        Dim SuperToolTip3 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem6 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem6 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip4 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem7 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem7 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.PanelMainMiddle = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.lblFinantialCalculator = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.FinanceDebtCalculator = New Centry.DebtCalculator()
        Me.PanelMainTopRight = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.pb_calendar_new = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.LabelPersonCheck = New DevExpress.XtraEditors.LabelControl()
        Me.pb_person_check = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_person_cases = New ObdaBex.Workspace.ElreVexDropDownButton()
        Me.popupContainerPersonCases = New DevExpress.XtraBars.PopupControlContainer()
        Me.PersonCase = New Centry.PersonCaseControl()
        Me.components = New System.ComponentModel.Container()
        Me.BM = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.CommControl = New Centry.DocumentPhoneMailControl()
        Me.TC = New DevExpress.XtraTab.XtraTabControl()
        Me.PagePerson = New DevExpress.XtraTab.XtraTabPage()
        Me.PersonCtrl = New Centry.PersonControl()
        Me.PageDebt = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelDebtCalculator = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.ElreVexPanelControl2 = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.PanelKomentar = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.Comment = New DevExpress.XtraEditors.MemoEdit()
        Me.PanelDebtSettings = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.ElreVexLabelControl1 = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.SettlementDate = New ObdaBex.Workspace.ElreVexDateEdit()
        Me.BidRejectionStrategy = New Centry.ChooserControl()
        Me.PaymentDeadline = New ObdaBex.Workspace.ElreVexDateEdit()
        Me.BidRejectionReason = New Centry.ChooserControl()
        Me.lblCurrency = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.SettlementType = New Centry.ChooserControl()
        Me.ElreVexLabelControl2 = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.ElreVexLabelControl3 = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.ElreVexSpaceLabel2 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexLabelControl5 = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.CommissionFee = New ObdaBex.Workspace.ElreVexCalcEdit()
        Me.ElreVexSpaceLabel26 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.PaymentDiscount = New ObdaBex.Workspace.ElreVexCalcEdit()
        Me.PanelAnnuity = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.ElreVexSpaceLabel4 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel3 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.pb_annuity_calc = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.AnnuityRateAmount = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.AnnuityRateCount = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.ElreVexSpaceLabel1 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.lblPaymentDiscount = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel44 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel8 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.pb_locked_debt = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.Currency = New Centry.ChooserControl()
        Me.SettlementAmount = New ObdaBex.Workspace.ElreVexCalcEdit()
        Me.ElreVexSpaceLabel7 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.MaximumPayment = New ObdaBex.Workspace.ElreVexCalcEdit()
        Me.opt_payment_type = New DevExpress.XtraEditors.RadioGroup()
        Me.ElreVexSpaceLabel5 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel6 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.PageAction = New DevExpress.XtraTab.XtraTabPage()
        Me.ActionCtrl = New Centry.ActionControl()
        Me.PageContactResult = New DevExpress.XtraTab.XtraTabPage()
        Me.ResultCtrl = New Centry.ContactResultControl()
        Me.PageCommunication = New DevExpress.XtraTab.XtraTabPage()
        Me.CC = New Centry.CommunicationContol()
        Me.PageDocument = New DevExpress.XtraTab.XtraTabPage()
        Me.BC = New Centry.BrowserControl()
        Me.PageDropDown = New DevExpress.XtraTab.XtraTabPage()
        Me.PageCalendar = New DevExpress.XtraTab.XtraTabPage()
        Me.Calendar = New Centry.DocumentCalendarControl()
        Me.PageDocumentation = New DevExpress.XtraTab.XtraTabPage()
        Me.DocumentationCtrl = New Centry.DocumentationControl()
        Me.pb_active_person = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_person_edit = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.PersonNameCaption = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.ElreVexLabelControl7 = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.DebtorPosition = New Centry.ChooserControl()
        CType(Me.PanelMainMiddle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelMainMiddle.SuspendLayout()
        CType(Me.PanelMainTopRight, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelMainTopRight.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.popupContainerPersonCases, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.popupContainerPersonCases.SuspendLayout()
        CType(Me.BM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TC.SuspendLayout()
        Me.PagePerson.SuspendLayout()
        Me.PageDebt.SuspendLayout()
        CType(Me.PanelDebtCalculator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelDebtCalculator.SuspendLayout()
        CType(Me.ElreVexPanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexPanelControl2.SuspendLayout()
        CType(Me.Comment.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelDebtSettings, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelDebtSettings.SuspendLayout()
        CType(Me.SettlementDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SettlementDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaymentDeadline.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaymentDeadline.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommissionFee.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaymentDiscount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelAnnuity, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelAnnuity.SuspendLayout()
        CType(Me.SettlementAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MaximumPayment.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.opt_payment_type.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PageAction.SuspendLayout()
        Me.PageContactResult.SuspendLayout()
        Me.PageCommunication.SuspendLayout()
        Me.PageDocument.SuspendLayout()
        Me.PageDropDown.SuspendLayout()
        Me.PageCalendar.SuspendLayout()
        Me.PageDocumentation.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelMainMiddle
        '
        Me.PanelMainMiddle.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PanelMainMiddle.Appearance.Options.UseBackColor = True
        Me.PanelMainMiddle.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelMainMiddle.Controls.Add(Me.lblFinantialCalculator)
        Me.PanelMainMiddle.Controls.Add(Me.FinanceDebtCalculator)
        Me.PanelMainMiddle.Location = New System.Drawing.Point(14, 0)
        Me.PanelMainMiddle.Name = "PanelMainMiddle"
        Me.PanelMainMiddle.Size = New System.Drawing.Size(464, 257)
        Me.PanelMainMiddle.TabIndex = 18
        '
        'lblFinantialCalculator
        '
        Me.lblFinantialCalculator.Anchor = ((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right)
        Me.lblFinantialCalculator.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblFinantialCalculator.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblFinantialCalculator.LineColor = System.Drawing.Color.Silver
        Me.lblFinantialCalculator.LineLocation = DevExpress.XtraEditors.LineLocation.Bottom
        Me.lblFinantialCalculator.LineVisible = True
        Me.lblFinantialCalculator.Location = New System.Drawing.Point(6, 3)
        Me.lblFinantialCalculator.Name = "lblFinantialCalculator"
        Me.lblFinantialCalculator.Size = New System.Drawing.Size(455, 22)
        Me.lblFinantialCalculator.TabIndex = 12
        Me.lblFinantialCalculator.Text = "Kalkulator duga"
        '
        'FinanceDebtCalculator
        '
        Me.FinanceDebtCalculator.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FinanceDebtCalculator.CommissionFee = New Decimal(CType({0, 0, 0, 0}, Integer()))
        Me.FinanceDebtCalculator.DocumentId = New Long?(CType(0, Long))
        Me.FinanceDebtCalculator.Location = New System.Drawing.Point(3, 22)
        Me.FinanceDebtCalculator.LockedDebt = False
        Me.FinanceDebtCalculator.MaximumPayment = Nothing
        Me.FinanceDebtCalculator.Name = "FinanceDebtCalculator"
        Me.FinanceDebtCalculator.OriginalDebt = New Decimal(CType({0, 0, 0, 0}, Integer()))
        Me.FinanceDebtCalculator.PaymentDiscount = Nothing
        Me.FinanceDebtCalculator.PaymentList = Nothing
        Me.FinanceDebtCalculator.SettlementAmount = Nothing
        Me.FinanceDebtCalculator.SettlementDate = Nothing
        Me.FinanceDebtCalculator.Size = New System.Drawing.Size(458, 232)
        Me.FinanceDebtCalculator.TabIndex = 16
        '
        'PanelMainTopRight
        '
        Me.PanelMainTopRight.Appearance.BackColor = System.Drawing.Color.White
        Me.PanelMainTopRight.Appearance.Options.UseBackColor = True
        Me.PanelMainTopRight.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelMainTopRight.Controls.Add(Me.PanelControl1)
        Me.PanelMainTopRight.Controls.Add(Me.pb_person_cases)
        Me.PanelMainTopRight.Controls.Add(Me.CommControl)
        Me.PanelMainTopRight.Controls.Add(Me.TC)
        Me.PanelMainTopRight.Controls.Add(Me.pb_active_person)
        Me.PanelMainTopRight.Controls.Add(Me.pb_person_edit)
        Me.PanelMainTopRight.Controls.Add(Me.PersonNameCaption)
        Me.PanelMainTopRight.Controls.Add(Me.ElreVexLabelControl7)
        Me.PanelMainTopRight.Controls.Add(Me.DebtorPosition)
        Me.PanelMainTopRight.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelMainTopRight.Location = New System.Drawing.Point(0, 0)
        Me.PanelMainTopRight.Name = "PanelMainTopRight"
        Me.PanelMainTopRight.Size = New System.Drawing.Size(1157, 701)
        Me.PanelMainTopRight.TabIndex = 17
        '
        'PanelControl1
        '
        Me.PanelControl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.LabelControl2)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.pb_calendar_new)
        Me.PanelControl1.Controls.Add(Me.LabelPersonCheck)
        Me.PanelControl1.Controls.Add(Me.pb_person_check)
        Me.PanelControl1.Location = New System.Drawing.Point(898, 37)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(247, 118)
        Me.PanelControl1.TabIndex = 337
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl2.LineLocation = DevExpress.XtraEditors.LineLocation.Top
        Me.LabelControl2.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Horizontal
        Me.LabelControl2.LineVisible = True
        Me.LabelControl2.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(247, 18)
        Me.LabelControl2.TabIndex = 328
        Me.LabelControl2.Text = "Akcije"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(35, 52)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(77, 13)
        Me.LabelControl1.TabIndex = 52
        Me.LabelControl1.Text = "Kalendiraj akciju"
        '
        'pb_calendar_new
        '
        Me.pb_calendar_new.AllowFocus = False
        Me.pb_calendar_new.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_calendar_new.Image = My.Resources.Resources.calendar_16
        Me.pb_calendar_new.Location = New System.Drawing.Point(3, 47)
        Me.pb_calendar_new.Name = "pb_calendar_new"
        Me.pb_calendar_new.Size = New System.Drawing.Size(25, 23)
        ToolTipTitleItem4.Text = "Kalendar"
        ToolTipItem4.LeftIndent = 6
        ToolTipItem4.Text = "Opcija dodaje radnju u kalendar"
        SuperToolTip1.Items.Add(ToolTipTitleItem4)
        SuperToolTip1.Items.Add(ToolTipItem4)
        Me.pb_calendar_new.SuperTip = SuperToolTip1
        Me.pb_calendar_new.TabIndex = 51
        '
        'LabelPersonCheck
        '
        Me.LabelPersonCheck.Location = New System.Drawing.Point(35, 25)
        Me.LabelPersonCheck.Name = "LabelPersonCheck"
        Me.LabelPersonCheck.Size = New System.Drawing.Size(170, 13)
        Me.LabelPersonCheck.TabIndex = 52
        Me.LabelPersonCheck.Text = "Označi osobu za provjeru podataka"
        '
        'pb_person_check
        '
        Me.pb_person_check.AllowFocus = False
        Me.pb_person_check.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_person_check.Image = My.Resources.Resources.user_data_check_16
        Me.pb_person_check.Location = New System.Drawing.Point(3, 20)
        Me.pb_person_check.Name = "pb_person_check"
        Me.pb_person_check.Size = New System.Drawing.Size(25, 23)
        ToolTipTitleItem5.Text = "Provjera podataka"
        ToolTipItem5.LeftIndent = 6
        ToolTipItem5.Text = "Opcijom se označava osoba za dodatnu provjeru podataka"
        SuperToolTip2.Items.Add(ToolTipTitleItem5)
        SuperToolTip2.Items.Add(ToolTipItem5)
        Me.pb_person_check.SuperTip = SuperToolTip2
        Me.pb_person_check.TabIndex = 51
        '
        'pb_person_cases
        '
        Me.pb_person_cases.AllowFocus = False
        Me.pb_person_cases.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_person_cases.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.pb_person_cases.Appearance.Options.UseFont = True
        Me.pb_person_cases.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_person_cases.DropDownArrowStyle = DevExpress.XtraEditors.DropDownArrowStyle.Hide
        Me.pb_person_cases.DropDownControl = Me.popupContainerPersonCases
        Me.pb_person_cases.Image = My.Resources.Resources.star_yellow_16
        Me.pb_person_cases.Location = New System.Drawing.Point(1090, 8)
        Me.pb_person_cases.Name = "pb_person_cases"
        Me.pb_person_cases.Size = New System.Drawing.Size(55, 23)
        Me.pb_person_cases.TabIndex = 336
        '
        'popupContainerPersonCases
        '
        Me.popupContainerPersonCases.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.popupContainerPersonCases.Controls.Add(Me.PersonCase)
        Me.popupContainerPersonCases.Cursor = System.Windows.Forms.Cursors.Default
        Me.popupContainerPersonCases.FormMinimumSize = New System.Drawing.Size(429, 50)
        Me.popupContainerPersonCases.Location = New System.Drawing.Point(57, 31)
        Me.popupContainerPersonCases.Manager = Me.BM
        Me.popupContainerPersonCases.Name = "popupContainerPersonCases"
        Me.popupContainerPersonCases.ShowSizeGrip = True
        Me.popupContainerPersonCases.Size = New System.Drawing.Size(715, 265)
        Me.popupContainerPersonCases.TabIndex = 123
        Me.popupContainerPersonCases.Visible = False
        '
        'PersonCase
        '
        Me.PersonCase.CanCheckData = False
        Me.PersonCase.CanRemoveProject = False
        Me.PersonCase.CaseEditToEvent = False
        Me.PersonCase.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PersonCase.GridType = Centry.PersonCaseControl.PersonCaseGridType.[Default]
        Me.PersonCase.Location = New System.Drawing.Point(0, 0)
        Me.PersonCase.MustChooseProject = False
        Me.PersonCase.Name = "PersonCase"
        Me.PersonCase.PersonId = Nothing
        Me.PersonCase.ProjectChooseVisible = False
        Me.PersonCase.ProjectId = Nothing
        Me.PersonCase.Size = New System.Drawing.Size(715, 265)
        Me.PersonCase.TabIndex = 0
        '
        'BM
        '
        Me.BM.DockControls.Add(Me.barDockControlTop)
        Me.BM.DockControls.Add(Me.barDockControlBottom)
        Me.BM.DockControls.Add(Me.barDockControlLeft)
        Me.BM.DockControls.Add(Me.barDockControlRight)
        Me.BM.Form = Me
        Me.BM.MaxItemId = 0
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(1157, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 701)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1157, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 701)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1157, 0)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 701)
        '
        'CommControl
        '
        Me.CommControl.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CommControl.DocumentId = New Long?(CType(0, Long))
        Me.CommControl.Location = New System.Drawing.Point(898, 161)
        Me.CommControl.Name = "CommControl"
        Me.CommControl.PersonId = Nothing
        Me.CommControl.Size = New System.Drawing.Size(247, 532)
        Me.CommControl.TabIndex = 335
        Me.CommControl.ValidOnly = True
        '
        'TC
        '
        Me.TC.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TC.Location = New System.Drawing.Point(7, 57)
        Me.TC.Name = "TC"
        Me.TC.SelectedTabPage = Me.PagePerson
        Me.TC.Size = New System.Drawing.Size(885, 641)
        Me.TC.TabIndex = 53
        Me.TC.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.PagePerson, Me.PageDebt, Me.PageAction, Me.PageContactResult, Me.PageCommunication, Me.PageDocument, Me.PageDropDown, Me.PageCalendar, Me.PageDocumentation})
        '
        'PagePerson
        '
        Me.PagePerson.Controls.Add(Me.PersonCtrl)
        Me.PagePerson.Name = "PagePerson"
        Me.PagePerson.Size = New System.Drawing.Size(879, 613)
        Me.PagePerson.Text = "Osobni podaci"
        '
        'PersonCtrl
        '
        Me.PersonCtrl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PersonCtrl.Location = New System.Drawing.Point(0, 0)
        Me.PersonCtrl.Name = "PersonCtrl"
        Me.PersonCtrl.PersonId = Nothing
        Me.PersonCtrl.Size = New System.Drawing.Size(879, 613)
        Me.PersonCtrl.TabIndex = 0
        '
        'PageDebt
        '
        Me.PageDebt.Controls.Add(Me.PanelDebtCalculator)
        Me.PageDebt.Controls.Add(Me.PanelDebtSettings)
        Me.PageDebt.Name = "PageDebt"
        Me.PageDebt.Size = New System.Drawing.Size(879, 613)
        Me.PageDebt.Text = "Otplata duga"
        '
        'PanelDebtCalculator
        '
        Me.PanelDebtCalculator.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelDebtCalculator.Controls.Add(Me.PanelMainMiddle)
        Me.PanelDebtCalculator.Controls.Add(Me.ElreVexPanelControl2)
        Me.PanelDebtCalculator.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelDebtCalculator.Location = New System.Drawing.Point(357, 0)
        Me.PanelDebtCalculator.Name = "PanelDebtCalculator"
        Me.PanelDebtCalculator.Size = New System.Drawing.Size(488, 613)
        Me.PanelDebtCalculator.TabIndex = 50
        '
        'ElreVexPanelControl2
        '
        Me.ElreVexPanelControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ElreVexPanelControl2.Controls.Add(Me.PanelKomentar)
        Me.ElreVexPanelControl2.Controls.Add(Me.Comment)
        Me.ElreVexPanelControl2.Location = New System.Drawing.Point(14, 263)
        Me.ElreVexPanelControl2.Name = "ElreVexPanelControl2"
        Me.ElreVexPanelControl2.Size = New System.Drawing.Size(464, 102)
        Me.ElreVexPanelControl2.TabIndex = 50
        '
        'PanelKomentar
        '
        Me.PanelKomentar.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PanelKomentar.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.PanelKomentar.LineColor = System.Drawing.Color.Silver
        Me.PanelKomentar.LineLocation = DevExpress.XtraEditors.LineLocation.Bottom
        Me.PanelKomentar.LineVisible = True
        Me.PanelKomentar.Location = New System.Drawing.Point(0, 0)
        Me.PanelKomentar.Name = "PanelKomentar"
        Me.PanelKomentar.Size = New System.Drawing.Size(464, 26)
        Me.PanelKomentar.TabIndex = 12
        Me.PanelKomentar.Text = "Komentar"
        '
        'Comment
        '
        Me.Comment.Location = New System.Drawing.Point(0, 27)
        Me.Comment.MenuManager = Me.BM
        Me.Comment.Name = "Comment"
        Me.Comment.Properties.MaxLength = 4000
        Me.Comment.Size = New System.Drawing.Size(464, 63)
        Me.Comment.TabIndex = 54
        '
        'PanelDebtSettings
        '
        Me.PanelDebtSettings.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelDebtSettings.Controls.Add(Me.ElreVexLabelControl1)
        Me.PanelDebtSettings.Controls.Add(Me.SettlementDate)
        Me.PanelDebtSettings.Controls.Add(Me.BidRejectionStrategy)
        Me.PanelDebtSettings.Controls.Add(Me.PaymentDeadline)
        Me.PanelDebtSettings.Controls.Add(Me.BidRejectionReason)
        Me.PanelDebtSettings.Controls.Add(Me.lblCurrency)
        Me.PanelDebtSettings.Controls.Add(Me.SettlementType)
        Me.PanelDebtSettings.Controls.Add(Me.ElreVexLabelControl2)
        Me.PanelDebtSettings.Controls.Add(Me.ElreVexLabelControl3)
        Me.PanelDebtSettings.Controls.Add(Me.ElreVexSpaceLabel2)
        Me.PanelDebtSettings.Controls.Add(Me.ElreVexLabelControl5)
        Me.PanelDebtSettings.Controls.Add(Me.CommissionFee)
        Me.PanelDebtSettings.Controls.Add(Me.ElreVexSpaceLabel26)
        Me.PanelDebtSettings.Controls.Add(Me.PaymentDiscount)
        Me.PanelDebtSettings.Controls.Add(Me.PanelAnnuity)
        Me.PanelDebtSettings.Controls.Add(Me.ElreVexSpaceLabel1)
        Me.PanelDebtSettings.Controls.Add(Me.lblPaymentDiscount)
        Me.PanelDebtSettings.Controls.Add(Me.ElreVexSpaceLabel44)
        Me.PanelDebtSettings.Controls.Add(Me.ElreVexSpaceLabel8)
        Me.PanelDebtSettings.Controls.Add(Me.pb_locked_debt)
        Me.PanelDebtSettings.Controls.Add(Me.Currency)
        Me.PanelDebtSettings.Controls.Add(Me.SettlementAmount)
        Me.PanelDebtSettings.Controls.Add(Me.ElreVexSpaceLabel7)
        Me.PanelDebtSettings.Controls.Add(Me.MaximumPayment)
        Me.PanelDebtSettings.Controls.Add(Me.opt_payment_type)
        Me.PanelDebtSettings.Controls.Add(Me.ElreVexSpaceLabel5)
        Me.PanelDebtSettings.Controls.Add(Me.ElreVexSpaceLabel6)
        Me.PanelDebtSettings.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelDebtSettings.Location = New System.Drawing.Point(0, 0)
        Me.PanelDebtSettings.Name = "PanelDebtSettings"
        Me.PanelDebtSettings.Size = New System.Drawing.Size(357, 613)
        Me.PanelDebtSettings.TabIndex = 0
        '
        'ElreVexLabelControl1
        '
        Me.ElreVexLabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ElreVexLabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexLabelControl1.LineColor = System.Drawing.Color.Silver
        Me.ElreVexLabelControl1.LineLocation = DevExpress.XtraEditors.LineLocation.Bottom
        Me.ElreVexLabelControl1.LineVisible = True
        Me.ElreVexLabelControl1.Location = New System.Drawing.Point(13, 3)
        Me.ElreVexLabelControl1.Name = "ElreVexLabelControl1"
        Me.ElreVexLabelControl1.Size = New System.Drawing.Size(340, 22)
        Me.ElreVexLabelControl1.TabIndex = 12
        Me.ElreVexLabelControl1.Text = "Podešavanje otplate duga"
        '
        'SettlementDate
        '
        Me.SettlementDate.EditValue = Nothing
        Me.SettlementDate.EnterMoveNextControl = True
        Me.SettlementDate.Location = New System.Drawing.Point(185, 116)
        Me.SettlementDate.Name = "SettlementDate"
        Me.SettlementDate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SettlementDate.Properties.Appearance.Options.UseFont = True
        Me.SettlementDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.SettlementDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.SettlementDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.SettlementDate.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.SettlementDate.Size = New System.Drawing.Size(100, 20)
        Me.SettlementDate.TabIndex = 2
        '
        'BidRejectionStrategy
        '
        Me.BidRejectionStrategy.CentryAddNewAllowed = False
        Me.BidRejectionStrategy.CentryAutoFetchDataOnPopup = True
        Me.BidRejectionStrategy.CentryDataObjectType = Centry.mdlEnumerators.DataObjectType.BidRejectionStrategy
        Me.BidRejectionStrategy.CentryEnabledEntry = True
        Me.BidRejectionStrategy.CentryEnabledFinder = True
        Me.BidRejectionStrategy.CentryReadOnly = False
        Me.BidRejectionStrategy.CentryReadOnlyShowLabel = False
        Me.BidRejectionStrategy.CentryRemoveAllowed = True
        Me.BidRejectionStrategy.CentryShowOnlyButton = False
        Me.BidRejectionStrategy.CentryWhere = ""
        Me.BidRejectionStrategy.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.BidRejectionStrategy.ID = Nothing
        Me.BidRejectionStrategy.IDArray = CType(resources.GetObject("BidRejectionStrategy.IDArray"), System.Collections.Generic.List(Of Long))
        Me.BidRejectionStrategy.Location = New System.Drawing.Point(185, 226)
        Me.BidRejectionStrategy.MultiSelect = False
        Me.BidRejectionStrategy.Name = "BidRejectionStrategy"
        Me.BidRejectionStrategy.Size = New System.Drawing.Size(169, 20)
        Me.BidRejectionStrategy.TabIndex = 53
        '
        'PaymentDeadline
        '
        Me.PaymentDeadline.EditValue = Nothing
        Me.PaymentDeadline.EnterMoveNextControl = True
        Me.PaymentDeadline.Location = New System.Drawing.Point(185, 138)
        Me.PaymentDeadline.Name = "PaymentDeadline"
        Me.PaymentDeadline.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PaymentDeadline.Properties.Appearance.Options.UseFont = True
        Me.PaymentDeadline.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.PaymentDeadline.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.PaymentDeadline.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.PaymentDeadline.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.PaymentDeadline.Size = New System.Drawing.Size(100, 20)
        Me.PaymentDeadline.TabIndex = 3
        '
        'BidRejectionReason
        '
        Me.BidRejectionReason.CentryAddNewAllowed = False
        Me.BidRejectionReason.CentryAutoFetchDataOnPopup = True
        Me.BidRejectionReason.CentryDataObjectType = Centry.mdlEnumerators.DataObjectType.BidRejectionReason
        Me.BidRejectionReason.CentryEnabledEntry = True
        Me.BidRejectionReason.CentryEnabledFinder = True
        Me.BidRejectionReason.CentryReadOnly = False
        Me.BidRejectionReason.CentryReadOnlyShowLabel = False
        Me.BidRejectionReason.CentryRemoveAllowed = True
        Me.BidRejectionReason.CentryShowOnlyButton = False
        Me.BidRejectionReason.CentryWhere = ""
        Me.BidRejectionReason.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.BidRejectionReason.ID = Nothing
        Me.BidRejectionReason.IDArray = CType(resources.GetObject("BidRejectionReason.IDArray"), System.Collections.Generic.List(Of Long))
        Me.BidRejectionReason.Location = New System.Drawing.Point(185, 204)
        Me.BidRejectionReason.MultiSelect = False
        Me.BidRejectionReason.Name = "BidRejectionReason"
        Me.BidRejectionReason.Size = New System.Drawing.Size(169, 20)
        Me.BidRejectionReason.TabIndex = 53
        '
        'lblCurrency
        '
        Me.lblCurrency.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblCurrency.FillEmptySpace = True
        Me.lblCurrency.Location = New System.Drawing.Point(12, 163)
        Me.lblCurrency.Name = "lblCurrency"
        Me.lblCurrency.Size = New System.Drawing.Size(166, 13)
        Me.lblCurrency.TabIndex = 0
        Me.lblCurrency.Text = "Valuta"
        '
        'SettlementType
        '
        Me.SettlementType.CentryAddNewAllowed = False
        Me.SettlementType.CentryAutoFetchDataOnPopup = True
        Me.SettlementType.CentryDataObjectType = Centry.mdlEnumerators.DataObjectType.SettlementType
        Me.SettlementType.CentryEnabledEntry = True
        Me.SettlementType.CentryEnabledFinder = True
        Me.SettlementType.CentryReadOnly = False
        Me.SettlementType.CentryReadOnlyShowLabel = False
        Me.SettlementType.CentryRemoveAllowed = True
        Me.SettlementType.CentryShowOnlyButton = False
        Me.SettlementType.CentryWhere = ""
        Me.SettlementType.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SettlementType.ID = Nothing
        Me.SettlementType.IDArray = CType(resources.GetObject("SettlementType.IDArray"), System.Collections.Generic.List(Of Long))
        Me.SettlementType.Location = New System.Drawing.Point(185, 94)
        Me.SettlementType.MultiSelect = False
        Me.SettlementType.Name = "SettlementType"
        Me.SettlementType.Size = New System.Drawing.Size(169, 20)
        Me.SettlementType.TabIndex = 53
        '
        'ElreVexLabelControl2
        '
        Me.ElreVexLabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ElreVexLabelControl2.Location = New System.Drawing.Point(271, 53)
        Me.ElreVexLabelControl2.Name = "ElreVexLabelControl2"
        Me.ElreVexLabelControl2.Size = New System.Drawing.Size(11, 13)
        Me.ElreVexLabelControl2.TabIndex = 12
        Me.ElreVexLabelControl2.Text = "%"
        '
        'ElreVexLabelControl3
        '
        Me.ElreVexLabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ElreVexLabelControl3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexLabelControl3.LineColor = System.Drawing.Color.Silver
        Me.ElreVexLabelControl3.LineLocation = DevExpress.XtraEditors.LineLocation.Bottom
        Me.ElreVexLabelControl3.LineVisible = True
        Me.ElreVexLabelControl3.Location = New System.Drawing.Point(14, 243)
        Me.ElreVexLabelControl3.Name = "ElreVexLabelControl3"
        Me.ElreVexLabelControl3.Size = New System.Drawing.Size(340, 26)
        Me.ElreVexLabelControl3.TabIndex = 12
        Me.ElreVexLabelControl3.Text = "Način otplate duga"
        '
        'ElreVexSpaceLabel2
        '
        Me.ElreVexSpaceLabel2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel2.FillEmptySpace = True
        Me.ElreVexSpaceLabel2.Location = New System.Drawing.Point(12, 119)
        Me.ElreVexSpaceLabel2.Name = "ElreVexSpaceLabel2"
        Me.ElreVexSpaceLabel2.Size = New System.Drawing.Size(166, 13)
        Me.ElreVexSpaceLabel2.TabIndex = 0
        Me.ElreVexSpaceLabel2.Text = "Datum potpisane nagodbe"
        '
        'ElreVexLabelControl5
        '
        Me.ElreVexLabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ElreVexLabelControl5.Location = New System.Drawing.Point(303, 186)
        Me.ElreVexLabelControl5.Name = "ElreVexLabelControl5"
        Me.ElreVexLabelControl5.Size = New System.Drawing.Size(11, 13)
        Me.ElreVexLabelControl5.TabIndex = 12
        Me.ElreVexLabelControl5.Text = "%"
        '
        'CommissionFee
        '
        Me.CommissionFee.EnterMoveNextControl = True
        Me.CommissionFee.Location = New System.Drawing.Point(185, 182)
        Me.CommissionFee.Name = "CommissionFee"
        Me.CommissionFee.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CommissionFee.Properties.Appearance.Options.UseFont = True
        Me.CommissionFee.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.CommissionFee.Properties.DisplayFormat.FormatString = "n6"
        Me.CommissionFee.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CommissionFee.Properties.EditFormat.FormatString = "n6"
        Me.CommissionFee.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CommissionFee.Properties.Mask.EditMask = "n6"
        Me.CommissionFee.Size = New System.Drawing.Size(112, 20)
        Me.CommissionFee.TabIndex = 5
        '
        'ElreVexSpaceLabel26
        '
        Me.ElreVexSpaceLabel26.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel26.FillEmptySpace = True
        Me.ElreVexSpaceLabel26.Location = New System.Drawing.Point(12, 31)
        Me.ElreVexSpaceLabel26.Name = "ElreVexSpaceLabel26"
        Me.ElreVexSpaceLabel26.Size = New System.Drawing.Size(166, 13)
        Me.ElreVexSpaceLabel26.TabIndex = 52
        Me.ElreVexSpaceLabel26.Text = "Maksimalna naplata"
        '
        'PaymentDiscount
        '
        Me.PaymentDiscount.EnterMoveNextControl = True
        Me.PaymentDiscount.Location = New System.Drawing.Point(185, 50)
        Me.PaymentDiscount.Name = "PaymentDiscount"
        Me.PaymentDiscount.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PaymentDiscount.Properties.Appearance.Options.UseFont = True
        Me.PaymentDiscount.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.PaymentDiscount.Properties.DisplayFormat.FormatString = "n2"
        Me.PaymentDiscount.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PaymentDiscount.Properties.EditFormat.FormatString = "n2"
        Me.PaymentDiscount.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PaymentDiscount.Properties.Mask.EditMask = "n2"
        Me.PaymentDiscount.Properties.Precision = 2
        Me.PaymentDiscount.Size = New System.Drawing.Size(82, 20)
        Me.PaymentDiscount.TabIndex = 5
        '
        'PanelAnnuity
        '
        Me.PanelAnnuity.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PanelAnnuity.Appearance.Options.UseBackColor = True
        Me.PanelAnnuity.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelAnnuity.Controls.Add(Me.ElreVexSpaceLabel4)
        Me.PanelAnnuity.Controls.Add(Me.ElreVexSpaceLabel3)
        Me.PanelAnnuity.Controls.Add(Me.pb_annuity_calc)
        Me.PanelAnnuity.Controls.Add(Me.AnnuityRateAmount)
        Me.PanelAnnuity.Controls.Add(Me.AnnuityRateCount)
        Me.PanelAnnuity.Location = New System.Drawing.Point(11, 295)
        Me.PanelAnnuity.Name = "PanelAnnuity"
        Me.PanelAnnuity.Size = New System.Drawing.Size(343, 58)
        Me.PanelAnnuity.TabIndex = 18
        '
        'ElreVexSpaceLabel4
        '
        Me.ElreVexSpaceLabel4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel4.FillEmptySpace = True
        Me.ElreVexSpaceLabel4.Location = New System.Drawing.Point(6, 27)
        Me.ElreVexSpaceLabel4.Name = "ElreVexSpaceLabel4"
        Me.ElreVexSpaceLabel4.Size = New System.Drawing.Size(120, 13)
        Me.ElreVexSpaceLabel4.TabIndex = 0
        Me.ElreVexSpaceLabel4.Text = "Visina rate"
        '
        'ElreVexSpaceLabel3
        '
        Me.ElreVexSpaceLabel3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel3.FillEmptySpace = True
        Me.ElreVexSpaceLabel3.Location = New System.Drawing.Point(6, 8)
        Me.ElreVexSpaceLabel3.Name = "ElreVexSpaceLabel3"
        Me.ElreVexSpaceLabel3.Size = New System.Drawing.Size(120, 13)
        Me.ElreVexSpaceLabel3.TabIndex = 0
        Me.ElreVexSpaceLabel3.Text = "Broj rata"
        '
        'pb_annuity_calc
        '
        Me.pb_annuity_calc.AllowFocus = False
        Me.pb_annuity_calc.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_annuity_calc.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_annuity_calc.Image = My.Resources.Resources.document_edit_16
        Me.pb_annuity_calc.Location = New System.Drawing.Point(242, 5)
        Me.pb_annuity_calc.Name = "pb_annuity_calc"
        Me.pb_annuity_calc.Size = New System.Drawing.Size(96, 23)
        ToolTipTitleItem6.Text = "Popis rješavatelja"
        ToolTipItem6.LeftIndent = 6
        ToolTipItem6.Text = "Opcijom možete pogledati popis rješavatelja"
        SuperToolTip3.Items.Add(ToolTipTitleItem6)
        SuperToolTip3.Items.Add(ToolTipItem6)
        Me.pb_annuity_calc.SuperTip = SuperToolTip3
        Me.pb_annuity_calc.TabIndex = 51
        Me.pb_annuity_calc.Text = "Izračun rata"
        '
        'AnnuityRateAmount
        '
        Me.AnnuityRateAmount.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.AnnuityRateAmount.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.AnnuityRateAmount.Location = New System.Drawing.Point(132, 27)
        Me.AnnuityRateAmount.Name = "AnnuityRateAmount"
        Me.AnnuityRateAmount.Size = New System.Drawing.Size(105, 13)
        Me.AnnuityRateAmount.TabIndex = 12
        Me.AnnuityRateAmount.Text = "0,00"
        '
        'AnnuityRateCount
        '
        Me.AnnuityRateCount.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.AnnuityRateCount.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.AnnuityRateCount.Location = New System.Drawing.Point(132, 8)
        Me.AnnuityRateCount.Name = "AnnuityRateCount"
        Me.AnnuityRateCount.Size = New System.Drawing.Size(86, 13)
        Me.AnnuityRateCount.TabIndex = 12
        Me.AnnuityRateCount.Text = "0"
        '
        'ElreVexSpaceLabel1
        '
        Me.ElreVexSpaceLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel1.FillEmptySpace = True
        Me.ElreVexSpaceLabel1.Location = New System.Drawing.Point(12, 141)
        Me.ElreVexSpaceLabel1.Name = "ElreVexSpaceLabel1"
        Me.ElreVexSpaceLabel1.Size = New System.Drawing.Size(166, 13)
        Me.ElreVexSpaceLabel1.TabIndex = 0
        Me.ElreVexSpaceLabel1.Text = "Rok plaćanja"
        '
        'lblPaymentDiscount
        '
        Me.lblPaymentDiscount.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblPaymentDiscount.FillEmptySpace = True
        Me.lblPaymentDiscount.Location = New System.Drawing.Point(12, 53)
        Me.lblPaymentDiscount.Name = "lblPaymentDiscount"
        Me.lblPaymentDiscount.Size = New System.Drawing.Size(166, 13)
        Me.lblPaymentDiscount.TabIndex = 0
        Me.lblPaymentDiscount.Text = "Otpust duga"
        '
        'ElreVexSpaceLabel44
        '
        Me.ElreVexSpaceLabel44.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel44.FillEmptySpace = True
        Me.ElreVexSpaceLabel44.Location = New System.Drawing.Point(12, 75)
        Me.ElreVexSpaceLabel44.Name = "ElreVexSpaceLabel44"
        Me.ElreVexSpaceLabel44.Size = New System.Drawing.Size(166, 13)
        Me.ElreVexSpaceLabel44.TabIndex = 0
        Me.ElreVexSpaceLabel44.Text = "Nagodbeni iznos"
        '
        'ElreVexSpaceLabel8
        '
        Me.ElreVexSpaceLabel8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel8.FillEmptySpace = True
        Me.ElreVexSpaceLabel8.Location = New System.Drawing.Point(12, 229)
        Me.ElreVexSpaceLabel8.Name = "ElreVexSpaceLabel8"
        Me.ElreVexSpaceLabel8.Size = New System.Drawing.Size(166, 13)
        Me.ElreVexSpaceLabel8.TabIndex = 0
        Me.ElreVexSpaceLabel8.Text = "Strategija odbijene ponude"
        '
        'pb_locked_debt
        '
        Me.pb_locked_debt.AllowFocus = False
        Me.pb_locked_debt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_locked_debt.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.pb_locked_debt.Location = New System.Drawing.Point(293, 116)
        Me.pb_locked_debt.Name = "pb_locked_debt"
        Me.pb_locked_debt.Size = New System.Drawing.Size(61, 42)
        Me.pb_locked_debt.TabIndex = 51
        '
        'Currency
        '
        Me.Currency.CentryAddNewAllowed = False
        Me.Currency.CentryAutoFetchDataOnPopup = True
        Me.Currency.CentryDataObjectType = Centry.mdlEnumerators.DataObjectType.Currency
        Me.Currency.CentryEnabledEntry = True
        Me.Currency.CentryEnabledFinder = True
        Me.Currency.CentryReadOnly = False
        Me.Currency.CentryReadOnlyShowLabel = False
        Me.Currency.CentryRemoveAllowed = True
        Me.Currency.CentryShowOnlyButton = False
        Me.Currency.CentryWhere = ""
        Me.Currency.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Currency.ID = Nothing
        Me.Currency.IDArray = CType(resources.GetObject("Currency.IDArray"), System.Collections.Generic.List(Of Long))
        Me.Currency.Location = New System.Drawing.Point(185, 160)
        Me.Currency.MultiSelect = False
        Me.Currency.Name = "Currency"
        Me.Currency.Size = New System.Drawing.Size(169, 20)
        Me.Currency.TabIndex = 4
        '
        'SettlementAmount
        '
        Me.SettlementAmount.EnterMoveNextControl = True
        Me.SettlementAmount.Location = New System.Drawing.Point(185, 72)
        Me.SettlementAmount.Name = "SettlementAmount"
        Me.SettlementAmount.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SettlementAmount.Properties.Appearance.Options.UseFont = True
        Me.SettlementAmount.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.SettlementAmount.Properties.DisplayFormat.FormatString = "n2"
        Me.SettlementAmount.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SettlementAmount.Properties.EditFormat.FormatString = "n2"
        Me.SettlementAmount.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SettlementAmount.Properties.Mask.EditMask = "n2"
        Me.SettlementAmount.Properties.Precision = 2
        Me.SettlementAmount.Size = New System.Drawing.Size(169, 20)
        Me.SettlementAmount.TabIndex = 1
        '
        'ElreVexSpaceLabel7
        '
        Me.ElreVexSpaceLabel7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel7.FillEmptySpace = True
        Me.ElreVexSpaceLabel7.Location = New System.Drawing.Point(12, 207)
        Me.ElreVexSpaceLabel7.Name = "ElreVexSpaceLabel7"
        Me.ElreVexSpaceLabel7.Size = New System.Drawing.Size(166, 13)
        Me.ElreVexSpaceLabel7.TabIndex = 0
        Me.ElreVexSpaceLabel7.Text = "Razlog odbijanja ponude"
        '
        'MaximumPayment
        '
        Me.MaximumPayment.EnterMoveNextControl = True
        Me.MaximumPayment.Location = New System.Drawing.Point(185, 28)
        Me.MaximumPayment.Name = "MaximumPayment"
        Me.MaximumPayment.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MaximumPayment.Properties.Appearance.Options.UseFont = True
        Me.MaximumPayment.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.MaximumPayment.Properties.DisplayFormat.FormatString = "n2"
        Me.MaximumPayment.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.MaximumPayment.Properties.EditFormat.FormatString = "n2"
        Me.MaximumPayment.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.MaximumPayment.Properties.Mask.EditMask = "n2"
        Me.MaximumPayment.Properties.Precision = 2
        Me.MaximumPayment.Size = New System.Drawing.Size(169, 20)
        Me.MaximumPayment.TabIndex = 0
        '
        'opt_payment_type
        '
        Me.opt_payment_type.EditValue = "O"
        Me.opt_payment_type.Location = New System.Drawing.Point(11, 272)
        Me.opt_payment_type.Name = "opt_payment_type"
        Me.opt_payment_type.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.opt_payment_type.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("O", "Plaćanje odjednom"), New DevExpress.XtraEditors.Controls.RadioGroupItem("A", "Na rate")})
        Me.opt_payment_type.Size = New System.Drawing.Size(345, 21)
        Me.opt_payment_type.TabIndex = 6
        '
        'ElreVexSpaceLabel5
        '
        Me.ElreVexSpaceLabel5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel5.FillEmptySpace = True
        Me.ElreVexSpaceLabel5.Location = New System.Drawing.Point(12, 185)
        Me.ElreVexSpaceLabel5.Name = "ElreVexSpaceLabel5"
        Me.ElreVexSpaceLabel5.Size = New System.Drawing.Size(166, 13)
        Me.ElreVexSpaceLabel5.TabIndex = 0
        Me.ElreVexSpaceLabel5.Text = "Provizija"
        '
        'ElreVexSpaceLabel6
        '
        Me.ElreVexSpaceLabel6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel6.FillEmptySpace = True
        Me.ElreVexSpaceLabel6.Location = New System.Drawing.Point(12, 97)
        Me.ElreVexSpaceLabel6.Name = "ElreVexSpaceLabel6"
        Me.ElreVexSpaceLabel6.Size = New System.Drawing.Size(166, 13)
        Me.ElreVexSpaceLabel6.TabIndex = 0
        Me.ElreVexSpaceLabel6.Text = "Vrsta nagodbe"
        '
        'PageAction
        '
        Me.PageAction.Controls.Add(Me.ActionCtrl)
        Me.PageAction.Name = "PageAction"
        Me.PageAction.Size = New System.Drawing.Size(879, 613)
        Me.PageAction.Text = "Radnje"
        '
        'ActionCtrl
        '
        Me.ActionCtrl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ActionCtrl.DocumentId = Nothing
        Me.ActionCtrl.DocumentPersonId = Nothing
        Me.ActionCtrl.Location = New System.Drawing.Point(0, 0)
        Me.ActionCtrl.Name = "ActionCtrl"
        Me.ActionCtrl.Size = New System.Drawing.Size(879, 613)
        Me.ActionCtrl.TabIndex = 0
        '
        'PageContactResult
        '
        Me.PageContactResult.Controls.Add(Me.ResultCtrl)
        Me.PageContactResult.Name = "PageContactResult"
        Me.PageContactResult.Size = New System.Drawing.Size(879, 613)
        Me.PageContactResult.Text = "Rezultati kontakta"
        '
        'ResultCtrl
        '
        Me.ResultCtrl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ResultCtrl.DocumentPersonId = Nothing
        Me.ResultCtrl.Location = New System.Drawing.Point(0, 0)
        Me.ResultCtrl.Name = "ResultCtrl"
        Me.ResultCtrl.Size = New System.Drawing.Size(879, 613)
        Me.ResultCtrl.TabIndex = 0
        '
        'PageCommunication
        '
        Me.PageCommunication.Controls.Add(Me.CC)
        Me.PageCommunication.Name = "PageCommunication"
        Me.PageCommunication.Size = New System.Drawing.Size(879, 613)
        Me.PageCommunication.Text = "Komunikacija"
        '
        'CC
        '
        Me.CC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CC.DocumentId = New Long?(CType(0, Long))
        Me.CC.Location = New System.Drawing.Point(0, 0)
        Me.CC.Name = "CC"
        Me.CC.PersonId = Nothing
        Me.CC.Size = New System.Drawing.Size(879, 613)
        Me.CC.TabIndex = 0
        '
        'PageDocument
        '
        Me.PageDocument.Controls.Add(Me.BC)
        Me.PageDocument.Name = "PageDocument"
        Me.PageDocument.Size = New System.Drawing.Size(879, 613)
        Me.PageDocument.Text = "Dokumenti"
        '
        'BC
        '
        Me.BC.AllowAction = True
        Me.BC.CurrentStatus = Nothing
        Me.BC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BC.ExecuteEventOnDoubleClick = False
        Me.BC.Location = New System.Drawing.Point(0, 0)
        Me.BC.Name = "BC"
        Me.BC.NewDocumentType = Centry.BrowserControl.eNewDocumentType.[ALL]
        Me.BC.ShowOnlyFolders = False
        Me.BC.Size = New System.Drawing.Size(879, 613)
        Me.BC.TabIndex = 18
        '
        'PageDropDown
        '
        Me.PageDropDown.Controls.Add(Me.popupContainerPersonCases)
        Me.PageDropDown.Name = "PageDropDown"
        Me.PageDropDown.PageVisible = False
        Me.PageDropDown.Size = New System.Drawing.Size(879, 613)
        Me.PageDropDown.Text = "Drop Down"
        '
        'PageCalendar
        '
        Me.PageCalendar.Controls.Add(Me.Calendar)
        Me.PageCalendar.Name = "PageCalendar"
        Me.PageCalendar.Size = New System.Drawing.Size(879, 613)
        Me.PageCalendar.Text = "Kalendar"
        '
        'Calendar
        '
        Me.Calendar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Calendar.DocumentId = Nothing
        Me.Calendar.DocumentPersonId = Nothing
        Me.Calendar.Location = New System.Drawing.Point(0, 0)
        Me.Calendar.Name = "Calendar"
        Me.Calendar.Size = New System.Drawing.Size(879, 613)
        Me.Calendar.TabIndex = 337
        '
        'PageDocumentation
        '
        Me.PageDocumentation.Controls.Add(Me.DocumentationCtrl)
        Me.PageDocumentation.Name = "PageDocumentation"
        Me.PageDocumentation.Size = New System.Drawing.Size(879, 613)
        Me.PageDocumentation.Text = "Prikupljanje dokumentacije"
        '
        'DocumentationCtrl
        '
        Me.DocumentationCtrl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DocumentationCtrl.DocumentId = New Long?(CType(0, Long))
        Me.DocumentationCtrl.Location = New System.Drawing.Point(0, 0)
        Me.DocumentationCtrl.Name = "DocumentationCtrl"
        Me.DocumentationCtrl.Size = New System.Drawing.Size(879, 613)
        Me.DocumentationCtrl.TabIndex = 0
        '
        'pb_active_person
        '
        Me.pb_active_person.AllowFocus = False
        Me.pb_active_person.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_active_person.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_active_person.Image = My.Resources.Resources.check_16
        Me.pb_active_person.Location = New System.Drawing.Point(1059, 8)
        Me.pb_active_person.Name = "pb_active_person"
        Me.pb_active_person.Size = New System.Drawing.Size(25, 23)
        Me.pb_active_person.TabIndex = 51
        '
        'pb_person_edit
        '
        Me.pb_person_edit.AllowFocus = False
        Me.pb_person_edit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_person_edit.Image = My.Resources.Resources.user_16
        Me.pb_person_edit.Location = New System.Drawing.Point(7, 8)
        Me.pb_person_edit.Name = "pb_person_edit"
        Me.pb_person_edit.Size = New System.Drawing.Size(25, 23)
        ToolTipTitleItem7.Text = "Izmjena podataka o osobi"
        ToolTipItem7.LeftIndent = 6
        ToolTipItem7.Text = "Opcijom možete izmjeniti osobne podatke."
        SuperToolTip4.Items.Add(ToolTipTitleItem7)
        SuperToolTip4.Items.Add(ToolTipItem7)
        Me.pb_person_edit.SuperTip = SuperToolTip4
        Me.pb_person_edit.TabIndex = 51
        '
        'PersonNameCaption
        '
        Me.PersonNameCaption.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PersonNameCaption.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PersonNameCaption.AutoEllipsis = True
        Me.PersonNameCaption.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.PersonNameCaption.LineColor = System.Drawing.Color.Silver
        Me.PersonNameCaption.LineLocation = DevExpress.XtraEditors.LineLocation.Bottom
        Me.PersonNameCaption.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Horizontal
        Me.PersonNameCaption.LineVisible = True
        Me.PersonNameCaption.Location = New System.Drawing.Point(38, 7)
        Me.PersonNameCaption.Name = "PersonNameCaption"
        Me.PersonNameCaption.Size = New System.Drawing.Size(1015, 24)
        Me.PersonNameCaption.TabIndex = 12
        Me.PersonNameCaption.Text = "Person Name"
        '
        'ElreVexLabelControl7
        '
        Me.ElreVexLabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ElreVexLabelControl7.Location = New System.Drawing.Point(5, 292)
        Me.ElreVexLabelControl7.Name = "ElreVexLabelControl7"
        Me.ElreVexLabelControl7.Size = New System.Drawing.Size(0, 13)
        Me.ElreVexLabelControl7.TabIndex = 12
        '
        'DebtorPosition
        '
        Me.DebtorPosition.CentryAddNewAllowed = False
        Me.DebtorPosition.CentryAutoFetchDataOnPopup = True
        Me.DebtorPosition.CentryDataObjectType = Centry.mdlEnumerators.DataObjectType.DebtorPosition
        Me.DebtorPosition.CentryEnabledEntry = True
        Me.DebtorPosition.CentryEnabledFinder = True
        Me.DebtorPosition.CentryReadOnly = False
        Me.DebtorPosition.CentryReadOnlyShowLabel = False
        Me.DebtorPosition.CentryRemoveAllowed = True
        Me.DebtorPosition.CentryShowOnlyButton = False
        Me.DebtorPosition.CentryWhere = ""
        Me.DebtorPosition.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DebtorPosition.ID = Nothing
        Me.DebtorPosition.IDArray = CType(resources.GetObject("DebtorPosition.IDArray"), System.Collections.Generic.List(Of Long))
        Me.DebtorPosition.Location = New System.Drawing.Point(38, 31)
        Me.DebtorPosition.MultiSelect = False
        Me.DebtorPosition.Name = "DebtorPosition"
        Me.DebtorPosition.Size = New System.Drawing.Size(290, 20)
        Me.DebtorPosition.TabIndex = 4
        '
        'DocumentPersonEditControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.PanelMainTopRight)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "DocumentPersonEditControl"
        Me.Size = New System.Drawing.Size(1157, 701)
        CType(Me.PanelMainMiddle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelMainMiddle.ResumeLayout(False)
        CType(Me.PanelMainTopRight, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelMainTopRight.ResumeLayout(False)
        Me.PanelMainTopRight.PerformLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.popupContainerPersonCases, System.ComponentModel.ISupportInitialize).EndInit()
        Me.popupContainerPersonCases.ResumeLayout(False)
        CType(Me.BM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TC.ResumeLayout(False)
        Me.PagePerson.ResumeLayout(False)
        Me.PageDebt.ResumeLayout(False)
        CType(Me.PanelDebtCalculator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelDebtCalculator.ResumeLayout(False)
        CType(Me.ElreVexPanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexPanelControl2.ResumeLayout(False)
        CType(Me.Comment.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelDebtSettings, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelDebtSettings.ResumeLayout(False)
        Me.PanelDebtSettings.PerformLayout()
        CType(Me.SettlementDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SettlementDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaymentDeadline.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaymentDeadline.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommissionFee.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaymentDiscount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelAnnuity, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelAnnuity.ResumeLayout(False)
        CType(Me.SettlementAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MaximumPayment.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.opt_payment_type.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PageAction.ResumeLayout(False)
        Me.PageContactResult.ResumeLayout(False)
        Me.PageCommunication.ResumeLayout(False)
        Me.PageDocument.ResumeLayout(False)
        Me.PageDropDown.ResumeLayout(False)
        Me.PageCalendar.ResumeLayout(False)
        Me.PageDocumentation.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PanelMainTopRight As ObdaBex.Workspace.ElreVexPanelControl
    Friend WithEvents ElreVexLabelControl7 As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents PaymentDeadline As ObdaBex.Workspace.ElreVexDateEdit
    Friend WithEvents lblCurrency As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents PaymentDiscount As ObdaBex.Workspace.ElreVexCalcEdit
    Friend WithEvents ElreVexSpaceLabel44 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents SettlementAmount As ObdaBex.Workspace.ElreVexCalcEdit
    Friend WithEvents Currency As Centry.ChooserControl
    Friend WithEvents lblPaymentDiscount As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents PanelMainMiddle As ObdaBex.Workspace.ElreVexPanelControl
    Friend WithEvents lblFinantialCalculator As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents FinanceDebtCalculator As Centry.DebtCalculator
    Friend WithEvents PersonNameCaption As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents pb_person_edit As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents ElreVexSpaceLabel26 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents MaximumPayment As ObdaBex.Workspace.ElreVexCalcEdit
    Friend WithEvents ElreVexSpaceLabel1 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents SettlementDate As ObdaBex.Workspace.ElreVexDateEdit
    Friend WithEvents ElreVexSpaceLabel2 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents opt_payment_type As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents PanelAnnuity As ObdaBex.Workspace.ElreVexPanelControl
    Friend WithEvents ElreVexLabelControl2 As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents ElreVexSpaceLabel3 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents pb_annuity_calc As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents ElreVexSpaceLabel4 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents AnnuityRateAmount As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents AnnuityRateCount As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents ElreVexLabelControl5 As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents CommissionFee As ObdaBex.Workspace.ElreVexCalcEdit
    Friend WithEvents ElreVexSpaceLabel5 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents pb_active_person As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents DebtorPosition As Centry.ChooserControl
    Friend WithEvents TC As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents PageDebt As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents PageAction As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents pb_locked_debt As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents PageCommunication As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents PageDocument As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents ElreVexLabelControl1 As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents ElreVexLabelControl3 As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents CC As Centry.CommunicationContol
    Friend WithEvents BC As Centry.BrowserControl
    Friend WithEvents CommControl As Centry.DocumentPhoneMailControl
    Friend WithEvents ActionCtrl As Centry.ActionControl
    Friend WithEvents PagePerson As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents pb_person_cases As ObdaBex.Workspace.ElreVexDropDownButton
    Friend WithEvents PageDropDown As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents popupContainerPersonCases As DevExpress.XtraBars.PopupControlContainer
    Friend WithEvents BM As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents PersonCase As Centry.PersonCaseControl
    Friend WithEvents Calendar As Centry.DocumentCalendarControl
    Friend WithEvents PageCalendar As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pb_person_check As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents LabelPersonCheck As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents pb_calendar_new As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PersonCtrl As Centry.PersonControl
    Friend WithEvents BidRejectionStrategy As Centry.ChooserControl
    Friend WithEvents BidRejectionReason As Centry.ChooserControl
    Friend WithEvents SettlementType As Centry.ChooserControl
    Friend WithEvents ElreVexSpaceLabel8 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel7 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel6 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents PanelKomentar As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents Comment As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents PageContactResult As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents ResultCtrl As Centry.ContactResultControl
    Friend WithEvents PageDocumentation As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents DocumentationCtrl As Centry.DocumentationControl
    Friend WithEvents ElreVexPanelControl2 As ObdaBex.Workspace.ElreVexPanelControl
    Friend WithEvents PanelDebtSettings As ObdaBex.Workspace.ElreVexPanelControl
    Friend WithEvents PanelDebtCalculator As ObdaBex.Workspace.ElreVexPanelControl
End Class
