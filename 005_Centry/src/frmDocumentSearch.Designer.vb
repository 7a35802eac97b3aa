<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDocumentSearch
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDocumentSearch))
        Me.ElreVexSpaceLabel8 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.lblName = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel7 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.SearchMidfielderNumber = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.ElreVexSpaceLabel6 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.SearchCaseNumber = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.ElreVexSpaceLabel4 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.pb_izlaz = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_trazi = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.groupSelected = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.SearchNonResponisible = New DevExpress.XtraEditors.CheckEdit()
        Me.SearchMyDocuments = New DevExpress.XtraEditors.CheckEdit()
        Me.SearchUserBefore = New ChooserControl()
        Me.ElreVexSpaceLabel1 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.SearchUser = New ChooserControl()
        Me.ElreVexGroupControl1 = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.ElreVexSpaceLabel2 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.SearchStatus = New ChooserControl()
        Me.SearchWorkflowItem = New ChooserControl()
        Me.SearchProject = New ChooserControl()
        Me.TP = New DevExpress.XtraBars.Navigation.TabPane()
        Me.PageMain = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.ElreVexGroupControl5 = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.SearchPersonImportanceStatus = New ChooserControl()
        Me.SearchPersonBehaviour = New ChooserControl()
        Me.SearchPersonDebtorStatus = New ChooserControl()
        Me.SearchPersonCity = New ChooserControl()
        Me.SearchPersonResidenceCity = New ChooserControl()
        Me.SearchPersonContact = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.SearchPersonOIB = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.SearchPersonMBG = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.SearchPersonName = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.ElreVexSpaceLabel19 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel20 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel21 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel12 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel14 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel15 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel16 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel17 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel18 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexGroupControl3 = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.SearchSurveyContactResult = New ChooserControl()
        Me.SearchSurveyCanceled = New DevExpress.XtraEditors.CheckEdit()
        Me.ElreVexSpaceLabel10 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.SearchSurveyFinished = New DevExpress.XtraEditors.CheckEdit()
        Me.PageAdvanced = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.ElreVexGroupControl4 = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.SearchActionDateTo = New ObdaBex.Workspace.ElreVexDateEdit()
        Me.ElreVexSpaceLabel9 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.SearchActionDateFrom = New ObdaBex.Workspace.ElreVexDateEdit()
        Me.ElreVexSpaceLabel11 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexGroupControl2 = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.SearchMultilineTextRows = New DevExpress.XtraEditors.LabelControl()
        Me.SearchMultilineText = New DevExpress.XtraEditors.MemoEdit()
        Me.SearchMultilineField = New DevExpress.XtraEditors.LookUpEdit()
        Me.ElreVexSpaceLabel3 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel13 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.pb_clear = New ObdaBex.Workspace.ElreVexSimpleButton()
        CType(Me.SearchMidfielderNumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchCaseNumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.groupSelected, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupSelected.SuspendLayout()
        CType(Me.SearchNonResponisible.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchMyDocuments.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexGroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexGroupControl1.SuspendLayout()
        Me.TP.SuspendLayout()
        Me.PageMain.SuspendLayout()
        CType(Me.ElreVexGroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexGroupControl5.SuspendLayout()
        CType(Me.SearchPersonContact.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchPersonOIB.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchPersonMBG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchPersonName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexGroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexGroupControl3.SuspendLayout()
        CType(Me.SearchSurveyCanceled.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchSurveyFinished.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PageAdvanced.SuspendLayout()
        CType(Me.ElreVexGroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexGroupControl4.SuspendLayout()
        CType(Me.SearchActionDateTo.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchActionDateTo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchActionDateFrom.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchActionDateFrom.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexGroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexGroupControl2.SuspendLayout()
        CType(Me.SearchMultilineText.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchMultilineField.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ElreVexSpaceLabel8
        '
        Me.ElreVexSpaceLabel8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel8.FillEmptySpace = True
        Me.ElreVexSpaceLabel8.Location = New System.Drawing.Point(12, 57)
        Me.ElreVexSpaceLabel8.Name = "ElreVexSpaceLabel8"
        Me.ElreVexSpaceLabel8.Size = New System.Drawing.Size(122, 13)
        Me.ElreVexSpaceLabel8.TabIndex = 12
        Me.ElreVexSpaceLabel8.Text = "Vezni broj"
        '
        'lblName
        '
        Me.lblName.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblName.FillEmptySpace = True
        Me.lblName.Location = New System.Drawing.Point(12, 109)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(122, 13)
        Me.lblName.TabIndex = 14
        Me.lblName.Text = "Predmet"
        '
        'ElreVexSpaceLabel7
        '
        Me.ElreVexSpaceLabel7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel7.FillEmptySpace = True
        Me.ElreVexSpaceLabel7.Location = New System.Drawing.Point(11, 31)
        Me.ElreVexSpaceLabel7.Name = "ElreVexSpaceLabel7"
        Me.ElreVexSpaceLabel7.Size = New System.Drawing.Size(122, 13)
        Me.ElreVexSpaceLabel7.TabIndex = 17
        Me.ElreVexSpaceLabel7.Text = "Rješavatelj"
        '
        'SearchMidfielderNumber
        '
        Me.SearchMidfielderNumber.EditValue = ""
        Me.SearchMidfielderNumber.EnterMoveNextControl = True
        Me.SearchMidfielderNumber.Location = New System.Drawing.Point(142, 54)
        Me.SearchMidfielderNumber.Name = "SearchMidfielderNumber"
        Me.SearchMidfielderNumber.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SearchMidfielderNumber.Properties.Appearance.Options.UseFont = True
        Me.SearchMidfielderNumber.Properties.MaxLength = 200
        Me.SearchMidfielderNumber.Size = New System.Drawing.Size(165, 20)
        Me.SearchMidfielderNumber.TabIndex = 3
        '
        'ElreVexSpaceLabel6
        '
        Me.ElreVexSpaceLabel6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel6.FillEmptySpace = True
        Me.ElreVexSpaceLabel6.Location = New System.Drawing.Point(12, 83)
        Me.ElreVexSpaceLabel6.Name = "ElreVexSpaceLabel6"
        Me.ElreVexSpaceLabel6.Size = New System.Drawing.Size(122, 13)
        Me.ElreVexSpaceLabel6.TabIndex = 18
        Me.ElreVexSpaceLabel6.Text = "Točka dijagrama"
        '
        'SearchCaseNumber
        '
        Me.SearchCaseNumber.EnterMoveNextControl = True
        Me.SearchCaseNumber.Location = New System.Drawing.Point(142, 106)
        Me.SearchCaseNumber.Name = "SearchCaseNumber"
        Me.SearchCaseNumber.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SearchCaseNumber.Properties.Appearance.Options.UseFont = True
        Me.SearchCaseNumber.Properties.MaxLength = 200
        Me.SearchCaseNumber.Size = New System.Drawing.Size(165, 20)
        Me.SearchCaseNumber.TabIndex = 5
        '
        'ElreVexSpaceLabel4
        '
        Me.ElreVexSpaceLabel4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel4.FillEmptySpace = True
        Me.ElreVexSpaceLabel4.Location = New System.Drawing.Point(12, 31)
        Me.ElreVexSpaceLabel4.Name = "ElreVexSpaceLabel4"
        Me.ElreVexSpaceLabel4.Size = New System.Drawing.Size(122, 13)
        Me.ElreVexSpaceLabel4.TabIndex = 19
        Me.ElreVexSpaceLabel4.Text = "Projekt"
        '
        'pb_izlaz
        '
        Me.pb_izlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_izlaz.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_izlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.pb_izlaz.Image = My.Resources.Resources.exit_16
        Me.pb_izlaz.Location = New System.Drawing.Point(877, 345)
        Me.pb_izlaz.Name = "pb_izlaz"
        Me.pb_izlaz.Size = New System.Drawing.Size(75, 23)
        Me.pb_izlaz.TabIndex = 103
        Me.pb_izlaz.Text = "Izlaz"
        '
        'pb_trazi
        '
        Me.pb_trazi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_trazi.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_trazi.Image = My.Resources.Resources.search_16
        Me.pb_trazi.Location = New System.Drawing.Point(796, 345)
        Me.pb_trazi.Name = "pb_trazi"
        Me.pb_trazi.Size = New System.Drawing.Size(75, 23)
        Me.pb_trazi.TabIndex = 102
        Me.pb_trazi.Text = "Traži"
        '
        'groupSelected
        '
        Me.groupSelected.Controls.Add(Me.SearchNonResponisible)
        Me.groupSelected.Controls.Add(Me.SearchMyDocuments)
        Me.groupSelected.Controls.Add(Me.SearchUserBefore)
        Me.groupSelected.Controls.Add(Me.ElreVexSpaceLabel1)
        Me.groupSelected.Controls.Add(Me.SearchUser)
        Me.groupSelected.Controls.Add(Me.ElreVexSpaceLabel7)
        Me.groupSelected.Location = New System.Drawing.Point(625, 3)
        Me.groupSelected.Name = "groupSelected"
        Me.groupSelected.Size = New System.Drawing.Size(317, 126)
        Me.groupSelected.TabIndex = 20
        Me.groupSelected.Text = "Rješavatelj"
        '
        'SearchNonResponisible
        '
        Me.SearchNonResponisible.Location = New System.Drawing.Point(11, 100)
        Me.SearchNonResponisible.Name = "SearchNonResponisible"
        Me.SearchNonResponisible.Properties.Caption = "Predmeti bez rješavatelja"
        Me.SearchNonResponisible.Size = New System.Drawing.Size(162, 19)
        Me.SearchNonResponisible.TabIndex = 24
        '
        'SearchMyDocuments
        '
        Me.SearchMyDocuments.Location = New System.Drawing.Point(11, 51)
        Me.SearchMyDocuments.Name = "SearchMyDocuments"
        Me.SearchMyDocuments.Properties.Caption = "Samo moji predmeti"
        Me.SearchMyDocuments.Size = New System.Drawing.Size(162, 19)
        Me.SearchMyDocuments.TabIndex = 22
        '
        'SearchUserBefore
        '
        Me.SearchUserBefore.CentryAddNewAllowed = False
        Me.SearchUserBefore.CentryAutoFetchDataOnPopup = True
        Me.SearchUserBefore.CentryDataObjectType = mdlEnumerators.DataObjectType.User
        Me.SearchUserBefore.CentryEnabledEntry = True
        Me.SearchUserBefore.CentryEnabledFinder = True
        Me.SearchUserBefore.CentryReadOnly = False
        Me.SearchUserBefore.CentryReadOnlyShowLabel = False
        Me.SearchUserBefore.CentryRemoveAllowed = True
        Me.SearchUserBefore.CentryShowOnlyButton = False
        Me.SearchUserBefore.CentryWhere = ""
        Me.SearchUserBefore.ID = Nothing
        Me.SearchUserBefore.IDArray = CType(resources.GetObject("SearchUserBefore.IDArray"), System.Collections.Generic.List(Of Long))
        Me.SearchUserBefore.Location = New System.Drawing.Point(139, 74)
        Me.SearchUserBefore.MultiSelect = False
        Me.SearchUserBefore.Name = "SearchUserBefore"
        Me.SearchUserBefore.Size = New System.Drawing.Size(165, 20)
        Me.SearchUserBefore.TabIndex = 23
        '
        'ElreVexSpaceLabel1
        '
        Me.ElreVexSpaceLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel1.FillEmptySpace = True
        Me.ElreVexSpaceLabel1.Location = New System.Drawing.Point(11, 77)
        Me.ElreVexSpaceLabel1.Name = "ElreVexSpaceLabel1"
        Me.ElreVexSpaceLabel1.Size = New System.Drawing.Size(122, 13)
        Me.ElreVexSpaceLabel1.TabIndex = 17
        Me.ElreVexSpaceLabel1.Text = "Bio je rješavatelj"
        '
        'SearchUser
        '
        Me.SearchUser.CentryAddNewAllowed = False
        Me.SearchUser.CentryAutoFetchDataOnPopup = True
        Me.SearchUser.CentryDataObjectType = mdlEnumerators.DataObjectType.User
        Me.SearchUser.CentryEnabledEntry = True
        Me.SearchUser.CentryEnabledFinder = True
        Me.SearchUser.CentryReadOnly = False
        Me.SearchUser.CentryReadOnlyShowLabel = False
        Me.SearchUser.CentryRemoveAllowed = True
        Me.SearchUser.CentryShowOnlyButton = False
        Me.SearchUser.CentryWhere = ""
        Me.SearchUser.ID = Nothing
        Me.SearchUser.IDArray = CType(resources.GetObject("SearchUser.IDArray"), System.Collections.Generic.List(Of Long))
        Me.SearchUser.Location = New System.Drawing.Point(139, 28)
        Me.SearchUser.MultiSelect = False
        Me.SearchUser.Name = "SearchUser"
        Me.SearchUser.Size = New System.Drawing.Size(165, 20)
        Me.SearchUser.TabIndex = 21
        '
        'ElreVexGroupControl1
        '
        Me.ElreVexGroupControl1.Controls.Add(Me.ElreVexSpaceLabel4)
        Me.ElreVexGroupControl1.Controls.Add(Me.SearchCaseNumber)
        Me.ElreVexGroupControl1.Controls.Add(Me.ElreVexSpaceLabel2)
        Me.ElreVexGroupControl1.Controls.Add(Me.ElreVexSpaceLabel6)
        Me.ElreVexGroupControl1.Controls.Add(Me.SearchMidfielderNumber)
        Me.ElreVexGroupControl1.Controls.Add(Me.SearchStatus)
        Me.ElreVexGroupControl1.Controls.Add(Me.SearchWorkflowItem)
        Me.ElreVexGroupControl1.Controls.Add(Me.SearchProject)
        Me.ElreVexGroupControl1.Controls.Add(Me.lblName)
        Me.ElreVexGroupControl1.Controls.Add(Me.ElreVexSpaceLabel8)
        Me.ElreVexGroupControl1.Location = New System.Drawing.Point(3, 3)
        Me.ElreVexGroupControl1.Name = "ElreVexGroupControl1"
        Me.ElreVexGroupControl1.Size = New System.Drawing.Size(323, 278)
        Me.ElreVexGroupControl1.TabIndex = 0
        Me.ElreVexGroupControl1.Text = "Osnovno"
        '
        'ElreVexSpaceLabel2
        '
        Me.ElreVexSpaceLabel2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel2.FillEmptySpace = True
        Me.ElreVexSpaceLabel2.Location = New System.Drawing.Point(12, 135)
        Me.ElreVexSpaceLabel2.Name = "ElreVexSpaceLabel2"
        Me.ElreVexSpaceLabel2.Size = New System.Drawing.Size(122, 13)
        Me.ElreVexSpaceLabel2.TabIndex = 18
        Me.ElreVexSpaceLabel2.Text = "Status"
        '
        'SearchStatus
        '
        Me.SearchStatus.CentryAddNewAllowed = False
        Me.SearchStatus.CentryAutoFetchDataOnPopup = True
        Me.SearchStatus.CentryDataObjectType = mdlEnumerators.DataObjectType.Status
        Me.SearchStatus.CentryEnabledEntry = True
        Me.SearchStatus.CentryEnabledFinder = True
        Me.SearchStatus.CentryReadOnly = False
        Me.SearchStatus.CentryReadOnlyShowLabel = False
        Me.SearchStatus.CentryRemoveAllowed = True
        Me.SearchStatus.CentryShowOnlyButton = False
        Me.SearchStatus.CentryWhere = ""
        Me.SearchStatus.ID = Nothing
        Me.SearchStatus.IDArray = CType(resources.GetObject("SearchStatus.IDArray"), System.Collections.Generic.List(Of Long))
        Me.SearchStatus.Location = New System.Drawing.Point(142, 132)
        Me.SearchStatus.MultiSelect = False
        Me.SearchStatus.Name = "SearchStatus"
        Me.SearchStatus.Size = New System.Drawing.Size(165, 20)
        Me.SearchStatus.TabIndex = 6
        '
        'SearchWorkflowItem
        '
        Me.SearchWorkflowItem.CentryAddNewAllowed = False
        Me.SearchWorkflowItem.CentryAutoFetchDataOnPopup = True
        Me.SearchWorkflowItem.CentryDataObjectType = mdlEnumerators.DataObjectType.WorkflowItem
        Me.SearchWorkflowItem.CentryEnabledEntry = True
        Me.SearchWorkflowItem.CentryEnabledFinder = True
        Me.SearchWorkflowItem.CentryReadOnly = False
        Me.SearchWorkflowItem.CentryReadOnlyShowLabel = False
        Me.SearchWorkflowItem.CentryRemoveAllowed = True
        Me.SearchWorkflowItem.CentryShowOnlyButton = False
        Me.SearchWorkflowItem.CentryWhere = ""
        Me.SearchWorkflowItem.ID = Nothing
        Me.SearchWorkflowItem.IDArray = CType(resources.GetObject("SearchWorkflowItem.IDArray"), System.Collections.Generic.List(Of Long))
        Me.SearchWorkflowItem.Location = New System.Drawing.Point(142, 80)
        Me.SearchWorkflowItem.MultiSelect = False
        Me.SearchWorkflowItem.Name = "SearchWorkflowItem"
        Me.SearchWorkflowItem.Size = New System.Drawing.Size(165, 20)
        Me.SearchWorkflowItem.TabIndex = 4
        '
        'SearchProject
        '
        Me.SearchProject.CentryAddNewAllowed = False
        Me.SearchProject.CentryAutoFetchDataOnPopup = True
        Me.SearchProject.CentryDataObjectType = mdlEnumerators.DataObjectType.Project
        Me.SearchProject.CentryEnabledEntry = True
        Me.SearchProject.CentryEnabledFinder = True
        Me.SearchProject.CentryReadOnly = False
        Me.SearchProject.CentryReadOnlyShowLabel = False
        Me.SearchProject.CentryRemoveAllowed = True
        Me.SearchProject.CentryShowOnlyButton = False
        Me.SearchProject.CentryWhere = ""
        Me.SearchProject.ID = Nothing
        Me.SearchProject.IDArray = CType(resources.GetObject("SearchProject.IDArray"), System.Collections.Generic.List(Of Long))
        Me.SearchProject.Location = New System.Drawing.Point(142, 28)
        Me.SearchProject.MultiSelect = True
        Me.SearchProject.Name = "SearchProject"
        Me.SearchProject.Size = New System.Drawing.Size(165, 20)
        Me.SearchProject.TabIndex = 1
        '
        'TP
        '
        Me.TP.Controls.Add(Me.PageMain)
        Me.TP.Controls.Add(Me.PageAdvanced)
        Me.TP.Dock = System.Windows.Forms.DockStyle.Top
        Me.TP.Location = New System.Drawing.Point(0, 10)
        Me.TP.Name = "TP"
        Me.TP.Pages.AddRange(New DevExpress.XtraBars.Navigation.NavigationPageBase() {Me.PageMain, Me.PageAdvanced})
        Me.TP.RegularSize = New System.Drawing.Size(963, 329)
        Me.TP.SelectedPage = Me.PageMain
        Me.TP.SelectedPageIndex = 0
        Me.TP.Size = New System.Drawing.Size(963, 329)
        Me.TP.TabIndex = 104
        Me.TP.Text = "TabPane1"
        '
        'PageMain
        '
        Me.PageMain.Caption = "Osnovna pretraga"
        Me.PageMain.Controls.Add(Me.ElreVexGroupControl5)
        Me.PageMain.Controls.Add(Me.ElreVexGroupControl1)
        Me.PageMain.Controls.Add(Me.ElreVexGroupControl3)
        Me.PageMain.Controls.Add(Me.groupSelected)
        Me.PageMain.Name = "PageMain"
        Me.PageMain.Size = New System.Drawing.Size(945, 284)
        '
        'ElreVexGroupControl5
        '
        Me.ElreVexGroupControl5.Controls.Add(Me.SearchPersonImportanceStatus)
        Me.ElreVexGroupControl5.Controls.Add(Me.SearchPersonBehaviour)
        Me.ElreVexGroupControl5.Controls.Add(Me.SearchPersonDebtorStatus)
        Me.ElreVexGroupControl5.Controls.Add(Me.SearchPersonCity)
        Me.ElreVexGroupControl5.Controls.Add(Me.SearchPersonResidenceCity)
        Me.ElreVexGroupControl5.Controls.Add(Me.SearchPersonContact)
        Me.ElreVexGroupControl5.Controls.Add(Me.SearchPersonOIB)
        Me.ElreVexGroupControl5.Controls.Add(Me.SearchPersonMBG)
        Me.ElreVexGroupControl5.Controls.Add(Me.SearchPersonName)
        Me.ElreVexGroupControl5.Controls.Add(Me.ElreVexSpaceLabel19)
        Me.ElreVexGroupControl5.Controls.Add(Me.ElreVexSpaceLabel20)
        Me.ElreVexGroupControl5.Controls.Add(Me.ElreVexSpaceLabel21)
        Me.ElreVexGroupControl5.Controls.Add(Me.ElreVexSpaceLabel12)
        Me.ElreVexGroupControl5.Controls.Add(Me.ElreVexSpaceLabel14)
        Me.ElreVexGroupControl5.Controls.Add(Me.ElreVexSpaceLabel15)
        Me.ElreVexGroupControl5.Controls.Add(Me.ElreVexSpaceLabel16)
        Me.ElreVexGroupControl5.Controls.Add(Me.ElreVexSpaceLabel17)
        Me.ElreVexGroupControl5.Controls.Add(Me.ElreVexSpaceLabel18)
        Me.ElreVexGroupControl5.Location = New System.Drawing.Point(332, 3)
        Me.ElreVexGroupControl5.Name = "ElreVexGroupControl5"
        Me.ElreVexGroupControl5.Size = New System.Drawing.Size(287, 278)
        Me.ElreVexGroupControl5.TabIndex = 21
        Me.ElreVexGroupControl5.Text = "Osoba"
        '
        'SearchPersonImportanceStatus
        '
        Me.SearchPersonImportanceStatus.CentryAddNewAllowed = False
        Me.SearchPersonImportanceStatus.CentryAutoFetchDataOnPopup = True
        Me.SearchPersonImportanceStatus.CentryDataObjectType = mdlEnumerators.DataObjectType.ImportanceStatus
        Me.SearchPersonImportanceStatus.CentryEnabledEntry = True
        Me.SearchPersonImportanceStatus.CentryEnabledFinder = True
        Me.SearchPersonImportanceStatus.CentryReadOnly = False
        Me.SearchPersonImportanceStatus.CentryReadOnlyShowLabel = False
        Me.SearchPersonImportanceStatus.CentryRemoveAllowed = True
        Me.SearchPersonImportanceStatus.CentryShowOnlyButton = False
        Me.SearchPersonImportanceStatus.CentryWhere = ""
        Me.SearchPersonImportanceStatus.ID = Nothing
        Me.SearchPersonImportanceStatus.IDArray = CType(resources.GetObject("SearchPersonImportanceStatus.IDArray"), System.Collections.Generic.List(Of Long))
        Me.SearchPersonImportanceStatus.Location = New System.Drawing.Point(136, 239)
        Me.SearchPersonImportanceStatus.MultiSelect = False
        Me.SearchPersonImportanceStatus.Name = "SearchPersonImportanceStatus"
        Me.SearchPersonImportanceStatus.Size = New System.Drawing.Size(139, 20)
        Me.SearchPersonImportanceStatus.TabIndex = 15
        '
        'SearchPersonBehaviour
        '
        Me.SearchPersonBehaviour.CentryAddNewAllowed = False
        Me.SearchPersonBehaviour.CentryAutoFetchDataOnPopup = True
        Me.SearchPersonBehaviour.CentryDataObjectType = mdlEnumerators.DataObjectType.PersonBehavior
        Me.SearchPersonBehaviour.CentryEnabledEntry = True
        Me.SearchPersonBehaviour.CentryEnabledFinder = True
        Me.SearchPersonBehaviour.CentryReadOnly = False
        Me.SearchPersonBehaviour.CentryReadOnlyShowLabel = False
        Me.SearchPersonBehaviour.CentryRemoveAllowed = True
        Me.SearchPersonBehaviour.CentryShowOnlyButton = False
        Me.SearchPersonBehaviour.CentryWhere = ""
        Me.SearchPersonBehaviour.ID = Nothing
        Me.SearchPersonBehaviour.IDArray = CType(resources.GetObject("SearchPersonBehaviour.IDArray"), System.Collections.Generic.List(Of Long))
        Me.SearchPersonBehaviour.Location = New System.Drawing.Point(136, 213)
        Me.SearchPersonBehaviour.MultiSelect = False
        Me.SearchPersonBehaviour.Name = "SearchPersonBehaviour"
        Me.SearchPersonBehaviour.Size = New System.Drawing.Size(139, 20)
        Me.SearchPersonBehaviour.TabIndex = 14
        '
        'SearchPersonDebtorStatus
        '
        Me.SearchPersonDebtorStatus.CentryAddNewAllowed = False
        Me.SearchPersonDebtorStatus.CentryAutoFetchDataOnPopup = True
        Me.SearchPersonDebtorStatus.CentryDataObjectType = mdlEnumerators.DataObjectType.DebtorStatus
        Me.SearchPersonDebtorStatus.CentryEnabledEntry = True
        Me.SearchPersonDebtorStatus.CentryEnabledFinder = True
        Me.SearchPersonDebtorStatus.CentryReadOnly = False
        Me.SearchPersonDebtorStatus.CentryReadOnlyShowLabel = False
        Me.SearchPersonDebtorStatus.CentryRemoveAllowed = True
        Me.SearchPersonDebtorStatus.CentryShowOnlyButton = False
        Me.SearchPersonDebtorStatus.CentryWhere = ""
        Me.SearchPersonDebtorStatus.ID = Nothing
        Me.SearchPersonDebtorStatus.IDArray = CType(resources.GetObject("SearchPersonDebtorStatus.IDArray"), System.Collections.Generic.List(Of Long))
        Me.SearchPersonDebtorStatus.Location = New System.Drawing.Point(136, 187)
        Me.SearchPersonDebtorStatus.MultiSelect = False
        Me.SearchPersonDebtorStatus.Name = "SearchPersonDebtorStatus"
        Me.SearchPersonDebtorStatus.Size = New System.Drawing.Size(139, 20)
        Me.SearchPersonDebtorStatus.TabIndex = 13
        '
        'SearchPersonCity
        '
        Me.SearchPersonCity.CentryAddNewAllowed = False
        Me.SearchPersonCity.CentryAutoFetchDataOnPopup = True
        Me.SearchPersonCity.CentryDataObjectType = mdlEnumerators.DataObjectType.City
        Me.SearchPersonCity.CentryEnabledEntry = True
        Me.SearchPersonCity.CentryEnabledFinder = True
        Me.SearchPersonCity.CentryReadOnly = False
        Me.SearchPersonCity.CentryReadOnlyShowLabel = False
        Me.SearchPersonCity.CentryRemoveAllowed = True
        Me.SearchPersonCity.CentryShowOnlyButton = False
        Me.SearchPersonCity.CentryWhere = ""
        Me.SearchPersonCity.ID = Nothing
        Me.SearchPersonCity.IDArray = CType(resources.GetObject("SearchPersonCity.IDArray"), System.Collections.Generic.List(Of Long))
        Me.SearchPersonCity.Location = New System.Drawing.Point(136, 132)
        Me.SearchPersonCity.MultiSelect = False
        Me.SearchPersonCity.Name = "SearchPersonCity"
        Me.SearchPersonCity.Size = New System.Drawing.Size(139, 20)
        Me.SearchPersonCity.TabIndex = 11
        '
        'SearchPersonResidenceCity
        '
        Me.SearchPersonResidenceCity.CentryAddNewAllowed = False
        Me.SearchPersonResidenceCity.CentryAutoFetchDataOnPopup = True
        Me.SearchPersonResidenceCity.CentryDataObjectType = mdlEnumerators.DataObjectType.City
        Me.SearchPersonResidenceCity.CentryEnabledEntry = True
        Me.SearchPersonResidenceCity.CentryEnabledFinder = True
        Me.SearchPersonResidenceCity.CentryReadOnly = False
        Me.SearchPersonResidenceCity.CentryReadOnlyShowLabel = False
        Me.SearchPersonResidenceCity.CentryRemoveAllowed = True
        Me.SearchPersonResidenceCity.CentryShowOnlyButton = False
        Me.SearchPersonResidenceCity.CentryWhere = ""
        Me.SearchPersonResidenceCity.ID = Nothing
        Me.SearchPersonResidenceCity.IDArray = CType(resources.GetObject("SearchPersonResidenceCity.IDArray"), System.Collections.Generic.List(Of Long))
        Me.SearchPersonResidenceCity.Location = New System.Drawing.Point(136, 106)
        Me.SearchPersonResidenceCity.MultiSelect = False
        Me.SearchPersonResidenceCity.Name = "SearchPersonResidenceCity"
        Me.SearchPersonResidenceCity.Size = New System.Drawing.Size(139, 20)
        Me.SearchPersonResidenceCity.TabIndex = 10
        '
        'SearchPersonContact
        '
        Me.SearchPersonContact.EditValue = ""
        Me.SearchPersonContact.EnterMoveNextControl = True
        Me.SearchPersonContact.Location = New System.Drawing.Point(136, 159)
        Me.SearchPersonContact.Name = "SearchPersonContact"
        Me.SearchPersonContact.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SearchPersonContact.Properties.Appearance.Options.UseFont = True
        Me.SearchPersonContact.Properties.MaxLength = 200
        Me.SearchPersonContact.Size = New System.Drawing.Size(139, 20)
        Me.SearchPersonContact.TabIndex = 12
        '
        'SearchPersonOIB
        '
        Me.SearchPersonOIB.EditValue = ""
        Me.SearchPersonOIB.EnterMoveNextControl = True
        Me.SearchPersonOIB.Location = New System.Drawing.Point(136, 80)
        Me.SearchPersonOIB.Name = "SearchPersonOIB"
        Me.SearchPersonOIB.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SearchPersonOIB.Properties.Appearance.Options.UseFont = True
        Me.SearchPersonOIB.Properties.MaxLength = 200
        Me.SearchPersonOIB.Size = New System.Drawing.Size(139, 20)
        Me.SearchPersonOIB.TabIndex = 9
        '
        'SearchPersonMBG
        '
        Me.SearchPersonMBG.EditValue = ""
        Me.SearchPersonMBG.EnterMoveNextControl = True
        Me.SearchPersonMBG.Location = New System.Drawing.Point(136, 54)
        Me.SearchPersonMBG.Name = "SearchPersonMBG"
        Me.SearchPersonMBG.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SearchPersonMBG.Properties.Appearance.Options.UseFont = True
        Me.SearchPersonMBG.Properties.MaxLength = 200
        Me.SearchPersonMBG.Size = New System.Drawing.Size(139, 20)
        Me.SearchPersonMBG.TabIndex = 8
        '
        'SearchPersonName
        '
        Me.SearchPersonName.EditValue = ""
        Me.SearchPersonName.EnterMoveNextControl = True
        Me.SearchPersonName.Location = New System.Drawing.Point(136, 28)
        Me.SearchPersonName.Name = "SearchPersonName"
        Me.SearchPersonName.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SearchPersonName.Properties.Appearance.Options.UseFont = True
        Me.SearchPersonName.Properties.MaxLength = 200
        Me.SearchPersonName.Size = New System.Drawing.Size(139, 20)
        Me.SearchPersonName.TabIndex = 7
        '
        'ElreVexSpaceLabel19
        '
        Me.ElreVexSpaceLabel19.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel19.FillEmptySpace = True
        Me.ElreVexSpaceLabel19.Location = New System.Drawing.Point(12, 239)
        Me.ElreVexSpaceLabel19.Name = "ElreVexSpaceLabel19"
        Me.ElreVexSpaceLabel19.Size = New System.Drawing.Size(118, 13)
        Me.ElreVexSpaceLabel19.TabIndex = 22
        Me.ElreVexSpaceLabel19.Text = "Važnost"
        '
        'ElreVexSpaceLabel20
        '
        Me.ElreVexSpaceLabel20.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel20.FillEmptySpace = True
        Me.ElreVexSpaceLabel20.Location = New System.Drawing.Point(12, 187)
        Me.ElreVexSpaceLabel20.Name = "ElreVexSpaceLabel20"
        Me.ElreVexSpaceLabel20.Size = New System.Drawing.Size(118, 13)
        Me.ElreVexSpaceLabel20.TabIndex = 21
        Me.ElreVexSpaceLabel20.Text = "Status"
        '
        'ElreVexSpaceLabel21
        '
        Me.ElreVexSpaceLabel21.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel21.FillEmptySpace = True
        Me.ElreVexSpaceLabel21.Location = New System.Drawing.Point(12, 213)
        Me.ElreVexSpaceLabel21.Name = "ElreVexSpaceLabel21"
        Me.ElreVexSpaceLabel21.Size = New System.Drawing.Size(118, 13)
        Me.ElreVexSpaceLabel21.TabIndex = 20
        Me.ElreVexSpaceLabel21.Text = "Ponašanje"
        '
        'ElreVexSpaceLabel12
        '
        Me.ElreVexSpaceLabel12.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel12.FillEmptySpace = True
        Me.ElreVexSpaceLabel12.Location = New System.Drawing.Point(12, 31)
        Me.ElreVexSpaceLabel12.Name = "ElreVexSpaceLabel12"
        Me.ElreVexSpaceLabel12.Size = New System.Drawing.Size(118, 13)
        Me.ElreVexSpaceLabel12.TabIndex = 19
        Me.ElreVexSpaceLabel12.Text = "Naziv"
        '
        'ElreVexSpaceLabel14
        '
        Me.ElreVexSpaceLabel14.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel14.FillEmptySpace = True
        Me.ElreVexSpaceLabel14.Location = New System.Drawing.Point(12, 161)
        Me.ElreVexSpaceLabel14.Name = "ElreVexSpaceLabel14"
        Me.ElreVexSpaceLabel14.Size = New System.Drawing.Size(118, 13)
        Me.ElreVexSpaceLabel14.TabIndex = 18
        Me.ElreVexSpaceLabel14.Text = "Kontakt"
        '
        'ElreVexSpaceLabel15
        '
        Me.ElreVexSpaceLabel15.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel15.FillEmptySpace = True
        Me.ElreVexSpaceLabel15.Location = New System.Drawing.Point(12, 109)
        Me.ElreVexSpaceLabel15.Name = "ElreVexSpaceLabel15"
        Me.ElreVexSpaceLabel15.Size = New System.Drawing.Size(118, 13)
        Me.ElreVexSpaceLabel15.TabIndex = 18
        Me.ElreVexSpaceLabel15.Text = "Mjesto prebivališta"
        '
        'ElreVexSpaceLabel16
        '
        Me.ElreVexSpaceLabel16.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel16.FillEmptySpace = True
        Me.ElreVexSpaceLabel16.Location = New System.Drawing.Point(12, 135)
        Me.ElreVexSpaceLabel16.Name = "ElreVexSpaceLabel16"
        Me.ElreVexSpaceLabel16.Size = New System.Drawing.Size(118, 13)
        Me.ElreVexSpaceLabel16.TabIndex = 14
        Me.ElreVexSpaceLabel16.Text = "Mjesto stanovanja"
        '
        'ElreVexSpaceLabel17
        '
        Me.ElreVexSpaceLabel17.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel17.FillEmptySpace = True
        Me.ElreVexSpaceLabel17.Location = New System.Drawing.Point(12, 83)
        Me.ElreVexSpaceLabel17.Name = "ElreVexSpaceLabel17"
        Me.ElreVexSpaceLabel17.Size = New System.Drawing.Size(118, 13)
        Me.ElreVexSpaceLabel17.TabIndex = 12
        Me.ElreVexSpaceLabel17.Text = "OIB"
        '
        'ElreVexSpaceLabel18
        '
        Me.ElreVexSpaceLabel18.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel18.FillEmptySpace = True
        Me.ElreVexSpaceLabel18.Location = New System.Drawing.Point(12, 57)
        Me.ElreVexSpaceLabel18.Name = "ElreVexSpaceLabel18"
        Me.ElreVexSpaceLabel18.Size = New System.Drawing.Size(118, 13)
        Me.ElreVexSpaceLabel18.TabIndex = 13
        Me.ElreVexSpaceLabel18.Text = "MBG"
        '
        'ElreVexGroupControl3
        '
        Me.ElreVexGroupControl3.Controls.Add(Me.SearchSurveyContactResult)
        Me.ElreVexGroupControl3.Controls.Add(Me.SearchSurveyCanceled)
        Me.ElreVexGroupControl3.Controls.Add(Me.ElreVexSpaceLabel10)
        Me.ElreVexGroupControl3.Controls.Add(Me.SearchSurveyFinished)
        Me.ElreVexGroupControl3.Location = New System.Drawing.Point(625, 135)
        Me.ElreVexGroupControl3.Name = "ElreVexGroupControl3"
        Me.ElreVexGroupControl3.Size = New System.Drawing.Size(317, 146)
        Me.ElreVexGroupControl3.TabIndex = 20
        Me.ElreVexGroupControl3.Text = "Anketa"
        '
        'SearchSurveyContactResult
        '
        Me.SearchSurveyContactResult.CentryAddNewAllowed = False
        Me.SearchSurveyContactResult.CentryAutoFetchDataOnPopup = True
        Me.SearchSurveyContactResult.CentryDataObjectType = mdlEnumerators.DataObjectType.SurveyContactResult
        Me.SearchSurveyContactResult.CentryEnabledEntry = True
        Me.SearchSurveyContactResult.CentryEnabledFinder = True
        Me.SearchSurveyContactResult.CentryReadOnly = False
        Me.SearchSurveyContactResult.CentryReadOnlyShowLabel = False
        Me.SearchSurveyContactResult.CentryRemoveAllowed = True
        Me.SearchSurveyContactResult.CentryShowOnlyButton = False
        Me.SearchSurveyContactResult.CentryWhere = ""
        Me.SearchSurveyContactResult.ID = Nothing
        Me.SearchSurveyContactResult.IDArray = CType(resources.GetObject("SearchSurveyContactResult.IDArray"), System.Collections.Generic.List(Of Long))
        Me.SearchSurveyContactResult.Location = New System.Drawing.Point(139, 77)
        Me.SearchSurveyContactResult.MultiSelect = False
        Me.SearchSurveyContactResult.Name = "SearchSurveyContactResult"
        Me.SearchSurveyContactResult.Size = New System.Drawing.Size(165, 20)
        Me.SearchSurveyContactResult.TabIndex = 27
        '
        'SearchSurveyCanceled
        '
        Me.SearchSurveyCanceled.Location = New System.Drawing.Point(11, 52)
        Me.SearchSurveyCanceled.Name = "SearchSurveyCanceled"
        Me.SearchSurveyCanceled.Properties.Caption = "Otkazane ankete"
        Me.SearchSurveyCanceled.Size = New System.Drawing.Size(162, 19)
        Me.SearchSurveyCanceled.TabIndex = 26
        '
        'ElreVexSpaceLabel10
        '
        Me.ElreVexSpaceLabel10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel10.FillEmptySpace = True
        Me.ElreVexSpaceLabel10.Location = New System.Drawing.Point(11, 80)
        Me.ElreVexSpaceLabel10.Name = "ElreVexSpaceLabel10"
        Me.ElreVexSpaceLabel10.Size = New System.Drawing.Size(122, 13)
        Me.ElreVexSpaceLabel10.TabIndex = 17
        Me.ElreVexSpaceLabel10.Text = "Razlog otkaza"
        '
        'SearchSurveyFinished
        '
        Me.SearchSurveyFinished.Location = New System.Drawing.Point(11, 27)
        Me.SearchSurveyFinished.Name = "SearchSurveyFinished"
        Me.SearchSurveyFinished.Properties.Caption = "Završene ankete"
        Me.SearchSurveyFinished.Size = New System.Drawing.Size(162, 19)
        Me.SearchSurveyFinished.TabIndex = 25
        '
        'PageAdvanced
        '
        Me.PageAdvanced.Caption = "Napredno"
        Me.PageAdvanced.Controls.Add(Me.ElreVexGroupControl4)
        Me.PageAdvanced.Controls.Add(Me.ElreVexGroupControl2)
        Me.PageAdvanced.Name = "PageAdvanced"
        Me.PageAdvanced.Size = New System.Drawing.Size(945, 284)
        '
        'ElreVexGroupControl4
        '
        Me.ElreVexGroupControl4.Controls.Add(Me.SearchActionDateTo)
        Me.ElreVexGroupControl4.Controls.Add(Me.ElreVexSpaceLabel9)
        Me.ElreVexGroupControl4.Controls.Add(Me.SearchActionDateFrom)
        Me.ElreVexGroupControl4.Controls.Add(Me.ElreVexSpaceLabel11)
        Me.ElreVexGroupControl4.Location = New System.Drawing.Point(484, 3)
        Me.ElreVexGroupControl4.Name = "ElreVexGroupControl4"
        Me.ElreVexGroupControl4.Size = New System.Drawing.Size(459, 187)
        Me.ElreVexGroupControl4.TabIndex = 21
        Me.ElreVexGroupControl4.Text = "Radnja"
        '
        'SearchActionDateTo
        '
        Me.SearchActionDateTo.EditValue = Nothing
        Me.SearchActionDateTo.EnterMoveNextControl = True
        Me.SearchActionDateTo.Location = New System.Drawing.Point(139, 50)
        Me.SearchActionDateTo.Name = "SearchActionDateTo"
        Me.SearchActionDateTo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SearchActionDateTo.Properties.Appearance.Options.UseFont = True
        Me.SearchActionDateTo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.SearchActionDateTo.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.SearchActionDateTo.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.SearchActionDateTo.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.SearchActionDateTo.Size = New System.Drawing.Size(100, 20)
        Me.SearchActionDateTo.TabIndex = 18
        '
        'ElreVexSpaceLabel9
        '
        Me.ElreVexSpaceLabel9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel9.FillEmptySpace = True
        Me.ElreVexSpaceLabel9.Location = New System.Drawing.Point(11, 53)
        Me.ElreVexSpaceLabel9.Name = "ElreVexSpaceLabel9"
        Me.ElreVexSpaceLabel9.Size = New System.Drawing.Size(122, 13)
        Me.ElreVexSpaceLabel9.TabIndex = 17
        Me.ElreVexSpaceLabel9.Text = "Datum radnje do"
        '
        'SearchActionDateFrom
        '
        Me.SearchActionDateFrom.EditValue = Nothing
        Me.SearchActionDateFrom.EnterMoveNextControl = True
        Me.SearchActionDateFrom.Location = New System.Drawing.Point(139, 28)
        Me.SearchActionDateFrom.Name = "SearchActionDateFrom"
        Me.SearchActionDateFrom.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SearchActionDateFrom.Properties.Appearance.Options.UseFont = True
        Me.SearchActionDateFrom.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.SearchActionDateFrom.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.SearchActionDateFrom.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.SearchActionDateFrom.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.SearchActionDateFrom.Size = New System.Drawing.Size(100, 20)
        Me.SearchActionDateFrom.TabIndex = 18
        '
        'ElreVexSpaceLabel11
        '
        Me.ElreVexSpaceLabel11.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel11.FillEmptySpace = True
        Me.ElreVexSpaceLabel11.Location = New System.Drawing.Point(11, 31)
        Me.ElreVexSpaceLabel11.Name = "ElreVexSpaceLabel11"
        Me.ElreVexSpaceLabel11.Size = New System.Drawing.Size(122, 13)
        Me.ElreVexSpaceLabel11.TabIndex = 17
        Me.ElreVexSpaceLabel11.Text = "Datum radnje od"
        '
        'ElreVexGroupControl2
        '
        Me.ElreVexGroupControl2.Controls.Add(Me.SearchMultilineTextRows)
        Me.ElreVexGroupControl2.Controls.Add(Me.SearchMultilineText)
        Me.ElreVexGroupControl2.Controls.Add(Me.SearchMultilineField)
        Me.ElreVexGroupControl2.Controls.Add(Me.ElreVexSpaceLabel3)
        Me.ElreVexGroupControl2.Controls.Add(Me.ElreVexSpaceLabel13)
        Me.ElreVexGroupControl2.Location = New System.Drawing.Point(3, 3)
        Me.ElreVexGroupControl2.Name = "ElreVexGroupControl2"
        Me.ElreVexGroupControl2.Size = New System.Drawing.Size(475, 187)
        Me.ElreVexGroupControl2.TabIndex = 1
        Me.ElreVexGroupControl2.Text = "Višestruka pretraga"
        '
        'SearchMultilineTextRows
        '
        Me.SearchMultilineTextRows.Location = New System.Drawing.Point(140, 156)
        Me.SearchMultilineTextRows.Name = "SearchMultilineTextRows"
        Me.SearchMultilineTextRows.Size = New System.Drawing.Size(4, 13)
        Me.SearchMultilineTextRows.TabIndex = 22
        Me.SearchMultilineTextRows.Text = "-"
        '
        'SearchMultilineText
        '
        Me.SearchMultilineText.Location = New System.Drawing.Point(140, 56)
        Me.SearchMultilineText.Name = "SearchMultilineText"
        Me.SearchMultilineText.Size = New System.Drawing.Size(185, 94)
        Me.SearchMultilineText.TabIndex = 21
        '
        'SearchMultilineField
        '
        Me.SearchMultilineField.Location = New System.Drawing.Point(140, 28)
        Me.SearchMultilineField.Name = "SearchMultilineField"
        Me.SearchMultilineField.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.SearchMultilineField.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("name", 200, "name")})
        Me.SearchMultilineField.Properties.DisplayMember = "name"
        Me.SearchMultilineField.Properties.NullText = ""
        Me.SearchMultilineField.Properties.ShowFooter = False
        Me.SearchMultilineField.Properties.ShowHeader = False
        Me.SearchMultilineField.Properties.ValueMember = "id"
        Me.SearchMultilineField.Size = New System.Drawing.Size(185, 20)
        Me.SearchMultilineField.TabIndex = 20
        '
        'ElreVexSpaceLabel3
        '
        Me.ElreVexSpaceLabel3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel3.FillEmptySpace = True
        Me.ElreVexSpaceLabel3.Location = New System.Drawing.Point(12, 31)
        Me.ElreVexSpaceLabel3.Name = "ElreVexSpaceLabel3"
        Me.ElreVexSpaceLabel3.Size = New System.Drawing.Size(122, 13)
        Me.ElreVexSpaceLabel3.TabIndex = 19
        Me.ElreVexSpaceLabel3.Text = "Vrsta podatka"
        '
        'ElreVexSpaceLabel13
        '
        Me.ElreVexSpaceLabel13.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel13.FillEmptySpace = True
        Me.ElreVexSpaceLabel13.Location = New System.Drawing.Point(12, 57)
        Me.ElreVexSpaceLabel13.Name = "ElreVexSpaceLabel13"
        Me.ElreVexSpaceLabel13.Size = New System.Drawing.Size(122, 13)
        Me.ElreVexSpaceLabel13.TabIndex = 13
        Me.ElreVexSpaceLabel13.Text = "Popis"
        '
        'pb_clear
        '
        Me.pb_clear.AllowFocus = False
        Me.pb_clear.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_clear.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_clear.Image = My.Resources.Resources.remove_16
        Me.pb_clear.Location = New System.Drawing.Point(19, 345)
        Me.pb_clear.Name = "pb_clear"
        Me.pb_clear.Size = New System.Drawing.Size(103, 23)
        Me.pb_clear.TabIndex = 101
        Me.pb_clear.Text = "Očisti uvjete"
        '
        'frmDocumentSearch
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.pb_izlaz
        Me.ClientSize = New System.Drawing.Size(963, 380)
        Me.Controls.Add(Me.TP)
        Me.Controls.Add(Me.pb_izlaz)
        Me.Controls.Add(Me.pb_clear)
        Me.Controls.Add(Me.pb_trazi)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDocumentSearch"
        Me.Padding = New System.Windows.Forms.Padding(0, 10, 0, 0)
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Pretraga predmeta"
        CType(Me.SearchMidfielderNumber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchCaseNumber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.groupSelected, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupSelected.ResumeLayout(False)
        CType(Me.SearchNonResponisible.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchMyDocuments.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexGroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexGroupControl1.ResumeLayout(False)
        Me.TP.ResumeLayout(False)
        Me.PageMain.ResumeLayout(False)
        CType(Me.ElreVexGroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexGroupControl5.ResumeLayout(False)
        CType(Me.SearchPersonContact.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchPersonOIB.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchPersonMBG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchPersonName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexGroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexGroupControl3.ResumeLayout(False)
        CType(Me.SearchSurveyCanceled.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchSurveyFinished.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PageAdvanced.ResumeLayout(False)
        CType(Me.ElreVexGroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexGroupControl4.ResumeLayout(False)
        CType(Me.SearchActionDateTo.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchActionDateTo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchActionDateFrom.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchActionDateFrom.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexGroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexGroupControl2.ResumeLayout(False)
        Me.ElreVexGroupControl2.PerformLayout()
        CType(Me.SearchMultilineText.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchMultilineField.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SearchUser As ChooserControl
    Friend WithEvents SearchWorkflowItem As ChooserControl
    Friend WithEvents SearchProject As ChooserControl
    Friend WithEvents ElreVexSpaceLabel8 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents lblName As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel7 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents SearchMidfielderNumber As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents ElreVexSpaceLabel6 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents SearchCaseNumber As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents ElreVexSpaceLabel4 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents pb_izlaz As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_trazi As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents groupSelected As ObdaBex.Workspace.ElreVexGroupControl
    Friend WithEvents ElreVexGroupControl1 As ObdaBex.Workspace.ElreVexGroupControl
    Friend WithEvents SearchMyDocuments As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents SearchUserBefore As ChooserControl
    Friend WithEvents ElreVexSpaceLabel1 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel2 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents SearchStatus As ChooserControl
    Friend WithEvents SearchNonResponisible As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents TP As DevExpress.XtraBars.Navigation.TabPane
    Friend WithEvents PageMain As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents PageAdvanced As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents ElreVexGroupControl2 As ObdaBex.Workspace.ElreVexGroupControl
    Friend WithEvents ElreVexSpaceLabel3 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel13 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents SearchMultilineField As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents SearchMultilineTextRows As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SearchMultilineText As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents ElreVexGroupControl3 As ObdaBex.Workspace.ElreVexGroupControl
    Friend WithEvents SearchSurveyContactResult As ChooserControl
    Friend WithEvents SearchSurveyCanceled As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ElreVexSpaceLabel10 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents SearchSurveyFinished As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents pb_clear As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents ElreVexGroupControl4 As ObdaBex.Workspace.ElreVexGroupControl
    Friend WithEvents ElreVexSpaceLabel11 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents SearchActionDateTo As ObdaBex.Workspace.ElreVexDateEdit
    Friend WithEvents ElreVexSpaceLabel9 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents SearchActionDateFrom As ObdaBex.Workspace.ElreVexDateEdit
    Friend WithEvents ElreVexGroupControl5 As ObdaBex.Workspace.ElreVexGroupControl
    Friend WithEvents ElreVexSpaceLabel19 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel20 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel21 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel12 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel14 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel15 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel16 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel17 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel18 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents SearchPersonName As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents SearchPersonOIB As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents SearchPersonMBG As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents SearchPersonBehaviour As ChooserControl
    Friend WithEvents SearchPersonDebtorStatus As ChooserControl
    Friend WithEvents SearchPersonCity As ChooserControl
    Friend WithEvents SearchPersonResidenceCity As ChooserControl
    Friend WithEvents SearchPersonContact As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents SearchPersonImportanceStatus As ChooserControl
End Class
