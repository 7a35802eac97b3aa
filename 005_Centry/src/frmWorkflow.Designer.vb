<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWorkflow
    Inherits ObdaBex.Workspace.ElreVexEditForm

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmWorkflow))
        Me.TM = New ObdaBex.Database.TransactionManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl2 = New DevExpress.XtraBars.BarDockControl()
        Me.NC = New DevExpress.XtraNavBar.NavBarControl()
        Me.MainOptions = New DevExpress.XtraNavBar.NavBarGroup()
        Me.NavBarGroupControlContainer1 = New DevExpress.XtraNavBar.NavBarGroupControlContainer()
        Me.WorkflowDescription = New ObdaBex.Workspace.ElreVexMemoEdit()
        Me.ElreVexLabelControl1 = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.ElreVexLabelControl2 = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.WorkflowActive = New ObdaBex.Workspace.ElreVexCheckEdit()
        Me.WorkflowName = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.GroupOptions = New DevExpress.XtraNavBar.NavBarGroup()
        Me.ItemMain = New DevExpress.XtraNavBar.NavBarItem()
        Me.ItemImportProc = New DevExpress.XtraNavBar.NavBarItem()
        Me.ItemAction = New DevExpress.XtraNavBar.NavBarItem()
        Me.ItemAccess = New DevExpress.XtraNavBar.NavBarItem()
        Me.ItemStatus = New DevExpress.XtraNavBar.NavBarItem()
        Me.ItemExtendedFields = New DevExpress.XtraNavBar.NavBarItem()
        Me.ItemSurvey = New DevExpress.XtraNavBar.NavBarItem()
        Me.BM = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar5 = New DevExpress.XtraBars.Bar()
        Me.barBtnClose = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnSave = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnSaveAndContinue = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_add_item = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_print = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnTreePrint = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_survey_properties = New DevExpress.XtraBars.BarButtonItem()
        Me.WorkflowMainDataPopUp = New DevExpress.XtraBars.PopupControlContainer(Me.components)
        Me.ElreVexSpaceLabel3 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel4 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.pb_main_data_close = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.BarDockControl33 = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl34 = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl32 = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl25 = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl24 = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl31 = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl28 = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl23 = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl27 = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl30 = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl29 = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl26 = New DevExpress.XtraBars.BarDockControl()
        Me.MainPanel = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.TC = New ObdaBex.Workspace.ElreVexXtraTabControl()
        Me.PageMain = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelMainData = New ObdaBex.Workspace.ElreVexScrollableControl()
        Me.PageDesigner = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelDesign = New ObdaBex.Workspace.ElreVexScrollableControl()
        Me.PageDropDowns = New DevExpress.XtraTab.XtraTabPage()
        Me.ElreVexPanelControl1 = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.lblDescription = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.lblCaption = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.BarDockControl22 = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl8 = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl21 = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl17 = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl18 = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl16 = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl10 = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl20 = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl19 = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl15 = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl9 = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl14 = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl1 = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl13 = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl11 = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl12 = New DevExpress.XtraBars.BarDockControl()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        CType(Me.NC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NC.SuspendLayout()
        Me.NavBarGroupControlContainer1.SuspendLayout()
        CType(Me.WorkflowDescription.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WorkflowActive.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WorkflowName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WorkflowMainDataPopUp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.WorkflowMainDataPopUp.SuspendLayout()
        CType(Me.MainPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainPanel.SuspendLayout()
        CType(Me.TC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TC.SuspendLayout()
        Me.PageMain.SuspendLayout()
        Me.PageDesigner.SuspendLayout()
        Me.PageDropDowns.SuspendLayout()
        CType(Me.ElreVexPanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexPanelControl1.SuspendLayout()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.TM.TableViewName = "workflow"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(1321, 47)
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
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 666)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1321, 0)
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
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 619)
        Me.TM.SettmBindableProperty(Me.barDockControlLeft, "")
        Me.TM.SettmColumnName(Me.barDockControlLeft, "")
        Me.TM.SettmDataFormatString(Me.barDockControlLeft, "")
        Me.TM.SettmDefaultValue(Me.barDockControlLeft, "")
        Me.TM.SettmGroupBy(Me.barDockControlLeft, "")
        Me.TM.SettmHaving(Me.barDockControlLeft, "")
        Me.TM.SettmNullValue(Me.barDockControlLeft, "")
        Me.TM.SettmSelectExpression(Me.barDockControlLeft, "")
        '
        'BarDockControl2
        '
        Me.BarDockControl2.CausesValidation = False
        Me.BarDockControl2.Dock = System.Windows.Forms.DockStyle.Right
        Me.BarDockControl2.Location = New System.Drawing.Point(1321, 47)
        Me.BarDockControl2.Size = New System.Drawing.Size(0, 619)
        Me.TM.SettmBindableProperty(Me.BarDockControl2, "")
        Me.TM.SettmColumnName(Me.BarDockControl2, "")
        Me.TM.SettmDataFormatString(Me.BarDockControl2, "")
        Me.TM.SettmDefaultValue(Me.BarDockControl2, "")
        Me.TM.SettmGroupBy(Me.BarDockControl2, "")
        Me.TM.SettmHaving(Me.BarDockControl2, "")
        Me.TM.SettmNullValue(Me.BarDockControl2, "")
        Me.TM.SettmSelectExpression(Me.BarDockControl2, "")
        '
        'NC
        '
        Me.NC.ActiveGroup = Me.MainOptions
        Me.NC.Controls.Add(Me.NavBarGroupControlContainer1)
        Me.NC.Dock = System.Windows.Forms.DockStyle.Left
        Me.NC.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.GroupOptions, Me.MainOptions})
        Me.NC.HideGroupCaptions = True
        Me.NC.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.ItemMain, Me.ItemImportProc, Me.ItemAction, Me.ItemAccess, Me.ItemStatus, Me.ItemExtendedFields, Me.ItemSurvey})
        Me.NC.LinkSelectionMode = DevExpress.XtraNavBar.LinkSelectionModeType.OneInGroup
        Me.NC.Location = New System.Drawing.Point(0, 111)
        Me.NC.MenuManager = Me.BM
        Me.NC.Name = "NC"
        Me.NC.OptionsNavPane.AllowOptionsMenuItem = True
        Me.NC.OptionsNavPane.ExpandedWidth = 246
        Me.NC.OptionsNavPane.ShowExpandButton = False
        Me.NC.OptionsNavPane.ShowOverflowButton = False
        Me.NC.OptionsNavPane.ShowOverflowPanel = False
        Me.NC.OptionsNavPane.ShowSplitter = False
        Me.NC.Size = New System.Drawing.Size(246, 555)
        Me.NC.TabIndex = 358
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
        'MainOptions
        '
        Me.MainOptions.Caption = "Osnovni podaci"
        Me.MainOptions.ControlContainer = Me.NavBarGroupControlContainer1
        Me.MainOptions.Expanded = True
        Me.MainOptions.GroupClientHeight = 80
        Me.MainOptions.GroupStyle = DevExpress.XtraNavBar.NavBarGroupStyle.ControlContainer
        Me.MainOptions.Name = "MainOptions"
        '
        'NavBarGroupControlContainer1
        '
        Me.NavBarGroupControlContainer1.Controls.Add(Me.WorkflowDescription)
        Me.NavBarGroupControlContainer1.Controls.Add(Me.ElreVexLabelControl1)
        Me.NavBarGroupControlContainer1.Controls.Add(Me.ElreVexLabelControl2)
        Me.NavBarGroupControlContainer1.Controls.Add(Me.WorkflowActive)
        Me.NavBarGroupControlContainer1.Controls.Add(Me.WorkflowName)
        Me.NavBarGroupControlContainer1.Name = "NavBarGroupControlContainer1"
        Me.NavBarGroupControlContainer1.Size = New System.Drawing.Size(246, 466)
        Me.NavBarGroupControlContainer1.TabIndex = 0
        Me.TM.SettmBindableProperty(Me.NavBarGroupControlContainer1, "")
        Me.TM.SettmColumnName(Me.NavBarGroupControlContainer1, "")
        Me.TM.SettmDataFormatString(Me.NavBarGroupControlContainer1, "")
        Me.TM.SettmDefaultValue(Me.NavBarGroupControlContainer1, "")
        Me.TM.SettmGroupBy(Me.NavBarGroupControlContainer1, "")
        Me.TM.SettmHaving(Me.NavBarGroupControlContainer1, "")
        Me.TM.SettmNullValue(Me.NavBarGroupControlContainer1, "")
        Me.TM.SettmSelectExpression(Me.NavBarGroupControlContainer1, "")
        '
        'WorkflowDescription
        '
        Me.WorkflowDescription.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WorkflowDescription.Location = New System.Drawing.Point(3, 71)
        Me.WorkflowDescription.Name = "WorkflowDescription"
        Me.WorkflowDescription.Properties.MaxLength = 4000
        Me.WorkflowDescription.Size = New System.Drawing.Size(237, 146)
        Me.WorkflowDescription.TabIndex = 311
        Me.TM.SettmBindableProperty(Me.WorkflowDescription, "EditValue")
        Me.TM.SettmColumnName(Me.WorkflowDescription, "description")
        Me.TM.SettmDataFormatString(Me.WorkflowDescription, "")
        Me.TM.SettmDefaultValue(Me.WorkflowDescription, "")
        Me.TM.SettmGroupBy(Me.WorkflowDescription, "")
        Me.TM.SettmHaving(Me.WorkflowDescription, "")
        Me.TM.SettmNullValue(Me.WorkflowDescription, "")
        Me.TM.SettmSelectExpression(Me.WorkflowDescription, "")
        Me.TM.SettmUseInInsert(Me.WorkflowDescription, True)
        Me.TM.SettmUseInSelect(Me.WorkflowDescription, True)
        Me.TM.SettmUseInUpdate(Me.WorkflowDescription, True)
        '
        'ElreVexLabelControl1
        '
        Me.ElreVexLabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ElreVexLabelControl1.Location = New System.Drawing.Point(3, 48)
        Me.ElreVexLabelControl1.Name = "ElreVexLabelControl1"
        Me.ElreVexLabelControl1.Size = New System.Drawing.Size(24, 13)
        Me.ElreVexLabelControl1.TabIndex = 3
        Me.ElreVexLabelControl1.Text = "Opis"
        Me.TM.SettmBindableProperty(Me.ElreVexLabelControl1, "")
        Me.TM.SettmColumnName(Me.ElreVexLabelControl1, "")
        Me.TM.SettmDataFormatString(Me.ElreVexLabelControl1, "")
        Me.TM.SettmDefaultValue(Me.ElreVexLabelControl1, "")
        Me.TM.SettmGroupBy(Me.ElreVexLabelControl1, "")
        Me.TM.SettmHaving(Me.ElreVexLabelControl1, "")
        Me.TM.SettmNullValue(Me.ElreVexLabelControl1, "")
        Me.TM.SettmSelectExpression(Me.ElreVexLabelControl1, "")
        '
        'ElreVexLabelControl2
        '
        Me.ElreVexLabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ElreVexLabelControl2.Location = New System.Drawing.Point(3, 3)
        Me.ElreVexLabelControl2.Name = "ElreVexLabelControl2"
        Me.ElreVexLabelControl2.Size = New System.Drawing.Size(91, 13)
        Me.ElreVexLabelControl2.TabIndex = 3
        Me.ElreVexLabelControl2.Text = "Naziv dijagrama"
        Me.TM.SettmBindableProperty(Me.ElreVexLabelControl2, "")
        Me.TM.SettmColumnName(Me.ElreVexLabelControl2, "")
        Me.TM.SettmDataFormatString(Me.ElreVexLabelControl2, "")
        Me.TM.SettmDefaultValue(Me.ElreVexLabelControl2, "")
        Me.TM.SettmGroupBy(Me.ElreVexLabelControl2, "")
        Me.TM.SettmHaving(Me.ElreVexLabelControl2, "")
        Me.TM.SettmNullValue(Me.ElreVexLabelControl2, "")
        Me.TM.SettmSelectExpression(Me.ElreVexLabelControl2, "")
        '
        'WorkflowActive
        '
        Me.WorkflowActive.EnterMoveNextControl = True
        Me.WorkflowActive.Location = New System.Drawing.Point(3, 230)
        Me.WorkflowActive.Name = "WorkflowActive"
        Me.WorkflowActive.Properties.Caption = "Aktivan dijagram"
        Me.WorkflowActive.Size = New System.Drawing.Size(218, 19)
        Me.WorkflowActive.TabIndex = 312
        Me.TM.SettmBindableProperty(Me.WorkflowActive, "Checked")
        Me.TM.SettmColumnName(Me.WorkflowActive, "active")
        Me.TM.SettmDataFormatString(Me.WorkflowActive, "")
        Me.TM.SettmDataFormatting(Me.WorkflowActive, ObdaBex.Database.TransactionManager.DataFormatting.[boolean])
        Me.TM.SettmDefaultValue(Me.WorkflowActive, "1")
        Me.TM.SettmGroupBy(Me.WorkflowActive, "")
        Me.TM.SettmHaving(Me.WorkflowActive, "")
        Me.TM.SettmNullValue(Me.WorkflowActive, "")
        Me.TM.SettmSelectExpression(Me.WorkflowActive, "")
        Me.TM.SettmUseInInsert(Me.WorkflowActive, True)
        Me.TM.SettmUseInSelect(Me.WorkflowActive, True)
        Me.TM.SettmUseInUpdate(Me.WorkflowActive, True)
        '
        'WorkflowName
        '
        Me.WorkflowName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WorkflowName.EnterMoveNextControl = True
        Me.WorkflowName.Location = New System.Drawing.Point(3, 22)
        Me.WorkflowName.Name = "WorkflowName"
        Me.WorkflowName.Properties.MaxLength = 100
        Me.WorkflowName.Size = New System.Drawing.Size(237, 20)
        Me.WorkflowName.TabIndex = 310
        Me.TM.SettmBindableProperty(Me.WorkflowName, "EditValue")
        Me.TM.SettmColumnName(Me.WorkflowName, "name")
        Me.TM.SettmDataFormatString(Me.WorkflowName, "")
        Me.TM.SettmDefaultValue(Me.WorkflowName, "")
        Me.TM.SettmGroupBy(Me.WorkflowName, "")
        Me.TM.SettmHaving(Me.WorkflowName, "")
        Me.TM.SettmNullValue(Me.WorkflowName, "")
        Me.TM.SettmSelectExpression(Me.WorkflowName, "")
        Me.TM.SettmUseInInsert(Me.WorkflowName, True)
        Me.TM.SettmUseInSelect(Me.WorkflowName, True)
        Me.TM.SettmUseInUpdate(Me.WorkflowName, True)
        '
        'GroupOptions
        '
        Me.GroupOptions.Caption = "Opcije"
        Me.GroupOptions.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.ItemMain), New DevExpress.XtraNavBar.NavBarItemLink(Me.ItemImportProc), New DevExpress.XtraNavBar.NavBarItemLink(Me.ItemAction), New DevExpress.XtraNavBar.NavBarItemLink(Me.ItemAccess), New DevExpress.XtraNavBar.NavBarItemLink(Me.ItemStatus), New DevExpress.XtraNavBar.NavBarItemLink(Me.ItemExtendedFields), New DevExpress.XtraNavBar.NavBarItemLink(Me.ItemSurvey)})
        Me.GroupOptions.Name = "GroupOptions"
        '
        'ItemMain
        '
        Me.ItemMain.Caption = "Osnovno"
        Me.ItemMain.Name = "ItemMain"
        '
        'ItemImportProc
        '
        Me.ItemImportProc.Caption = "Importne procedure"
        Me.ItemImportProc.Name = "ItemImportProc"
        '
        'ItemAction
        '
        Me.ItemAction.Caption = "Radnje"
        Me.ItemAction.Name = "ItemAction"
        '
        'ItemAccess
        '
        Me.ItemAccess.Caption = "Kontrola pristupa"
        Me.ItemAccess.Name = "ItemAccess"
        '
        'ItemStatus
        '
        Me.ItemStatus.Caption = "Statusi"
        Me.ItemStatus.Name = "ItemStatus"
        '
        'ItemExtendedFields
        '
        Me.ItemExtendedFields.Caption = "Dodatna polja"
        Me.ItemExtendedFields.Name = "ItemExtendedFields"
        '
        'ItemSurvey
        '
        Me.ItemSurvey.Caption = "Upitnik"
        Me.ItemSurvey.Name = "ItemSurvey"
        '
        'BM
        '
        Me.BM.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar5})
        Me.BM.DockControls.Add(Me.barDockControlTop)
        Me.BM.DockControls.Add(Me.barDockControlBottom)
        Me.BM.DockControls.Add(Me.barDockControlLeft)
        Me.BM.DockControls.Add(Me.BarDockControl2)
        Me.BM.Form = Me
        Me.BM.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.barBtnClose, Me.barBtnSave, Me.barBtnSaveAndContinue, Me.barBtnTreePrint, Me.pb_survey_properties, Me.pb_menu_add_item, Me.pb_menu_print})
        Me.BM.MaxItemId = 99
        '
        'Bar5
        '
        Me.Bar5.BarName = "Custom 7"
        Me.Bar5.DockCol = 0
        Me.Bar5.DockRow = 0
        Me.Bar5.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar5.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.barBtnClose, "", True, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.barBtnSave, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.barBtnSaveAndContinue, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_add_item, True), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_print, True)})
        Me.Bar5.OptionsBar.AllowQuickCustomization = False
        Me.Bar5.OptionsBar.DisableClose = True
        Me.Bar5.OptionsBar.DisableCustomization = True
        Me.Bar5.OptionsBar.DrawDragBorder = False
        Me.Bar5.OptionsBar.MultiLine = True
        Me.Bar5.OptionsBar.UseWholeRow = True
        Me.Bar5.Text = "Custom 7"
        '
        'barBtnClose
        '
        Me.barBtnClose.Caption = "Zatvori"
        Me.barBtnClose.Glyph = My.Resources.Resources.exit_32
        Me.barBtnClose.Id = 85
        Me.barBtnClose.Name = "barBtnClose"
        '
        'barBtnSave
        '
        Me.barBtnSave.Caption = "Spremi"
        Me.barBtnSave.Glyph = CType(resources.GetObject("barBtnSave.Glyph"), System.Drawing.Image)
        Me.barBtnSave.Id = 86
        Me.barBtnSave.Name = "barBtnSave"
        '
        'barBtnSaveAndContinue
        '
        Me.barBtnSaveAndContinue.Caption = "Spremi i nastavi"
        Me.barBtnSaveAndContinue.Glyph = CType(resources.GetObject("barBtnSaveAndContinue.Glyph"), System.Drawing.Image)
        Me.barBtnSaveAndContinue.Id = 87
        Me.barBtnSaveAndContinue.Name = "barBtnSaveAndContinue"
        '
        'pb_menu_add_item
        '
        Me.pb_menu_add_item.Caption = "Dodaj stavku"
        Me.pb_menu_add_item.Glyph = My.Resources.Resources.add_32
        Me.pb_menu_add_item.Id = 95
        Me.pb_menu_add_item.Name = "pb_menu_add_item"
        Me.pb_menu_add_item.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'pb_menu_print
        '
        Me.pb_menu_print.Caption = "Ispis"
        Me.pb_menu_print.Glyph = My.Resources.Resources.printer_32
        Me.pb_menu_print.Id = 96
        Me.pb_menu_print.Name = "pb_menu_print"
        Me.pb_menu_print.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'barBtnTreePrint
        '
        Me.barBtnTreePrint.Caption = "Ispis"
        Me.barBtnTreePrint.Glyph = My.Resources.Resources.printer_32
        Me.barBtnTreePrint.Id = 89
        Me.barBtnTreePrint.Name = "barBtnTreePrint"
        '
        'pb_survey_properties
        '
        Me.pb_survey_properties.ActAsDropDown = True
        Me.pb_survey_properties.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.pb_survey_properties.Caption = "Postavke"
        Me.pb_survey_properties.Id = 93
        Me.pb_survey_properties.Name = "pb_survey_properties"
        '
        'WorkflowMainDataPopUp
        '
        Me.WorkflowMainDataPopUp.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.WorkflowMainDataPopUp.Controls.Add(Me.ElreVexSpaceLabel3)
        Me.WorkflowMainDataPopUp.Controls.Add(Me.ElreVexSpaceLabel4)
        Me.WorkflowMainDataPopUp.Controls.Add(Me.pb_main_data_close)
        Me.WorkflowMainDataPopUp.Location = New System.Drawing.Point(15, 19)
        Me.WorkflowMainDataPopUp.Name = "WorkflowMainDataPopUp"
        Me.WorkflowMainDataPopUp.Size = New System.Drawing.Size(530, 247)
        Me.WorkflowMainDataPopUp.TabIndex = 2
        Me.TM.SettmBindableProperty(Me.WorkflowMainDataPopUp, "")
        Me.TM.SettmColumnName(Me.WorkflowMainDataPopUp, "")
        Me.TM.SettmDataFormatString(Me.WorkflowMainDataPopUp, "")
        Me.TM.SettmDefaultValue(Me.WorkflowMainDataPopUp, "")
        Me.TM.SettmGroupBy(Me.WorkflowMainDataPopUp, "")
        Me.TM.SettmHaving(Me.WorkflowMainDataPopUp, "")
        Me.TM.SettmNullValue(Me.WorkflowMainDataPopUp, "")
        Me.TM.SettmSelectExpression(Me.WorkflowMainDataPopUp, "")
        Me.WorkflowMainDataPopUp.Visible = False
        '
        'ElreVexSpaceLabel3
        '
        Me.ElreVexSpaceLabel3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel3.FillEmptySpace = True
        Me.ElreVexSpaceLabel3.Location = New System.Drawing.Point(13, 41)
        Me.ElreVexSpaceLabel3.Name = "ElreVexSpaceLabel3"
        Me.ElreVexSpaceLabel3.Size = New System.Drawing.Size(107, 13)
        Me.ElreVexSpaceLabel3.TabIndex = 314
        Me.ElreVexSpaceLabel3.Text = "Opis"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel3, "")
        '
        'ElreVexSpaceLabel4
        '
        Me.ElreVexSpaceLabel4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel4.FillEmptySpace = True
        Me.ElreVexSpaceLabel4.Location = New System.Drawing.Point(13, 15)
        Me.ElreVexSpaceLabel4.Name = "ElreVexSpaceLabel4"
        Me.ElreVexSpaceLabel4.Size = New System.Drawing.Size(107, 13)
        Me.ElreVexSpaceLabel4.TabIndex = 313
        Me.ElreVexSpaceLabel4.Text = "Naziv"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel4, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel4, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel4, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel4, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel4, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel4, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel4, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel4, "")
        '
        'pb_main_data_close
        '
        Me.pb_main_data_close.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_main_data_close.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_main_data_close.Image = My.Resources.Resources.save_16
        Me.pb_main_data_close.Location = New System.Drawing.Point(443, 217)
        Me.pb_main_data_close.Name = "pb_main_data_close"
        Me.pb_main_data_close.Size = New System.Drawing.Size(75, 23)
        Me.pb_main_data_close.TabIndex = 196
        Me.pb_main_data_close.Text = "Potvrdi"
        Me.TM.SettmBindableProperty(Me.pb_main_data_close, "")
        Me.TM.SettmColumnName(Me.pb_main_data_close, "")
        Me.TM.SettmDataFormatString(Me.pb_main_data_close, "")
        Me.TM.SettmDefaultValue(Me.pb_main_data_close, "")
        Me.TM.SettmGroupBy(Me.pb_main_data_close, "")
        Me.TM.SettmHaving(Me.pb_main_data_close, "")
        Me.TM.SettmNullValue(Me.pb_main_data_close, "")
        Me.TM.SettmSelectExpression(Me.pb_main_data_close, "")
        '
        'BarDockControl33
        '
        Me.BarDockControl33.CausesValidation = False
        Me.BarDockControl33.Dock = System.Windows.Forms.DockStyle.Left
        Me.BarDockControl33.Location = New System.Drawing.Point(0, 47)
        Me.BarDockControl33.Size = New System.Drawing.Size(0, 619)
        Me.TM.SettmBindableProperty(Me.BarDockControl33, "")
        Me.TM.SettmColumnName(Me.BarDockControl33, "")
        Me.TM.SettmDataFormatString(Me.BarDockControl33, "")
        Me.TM.SettmDefaultValue(Me.BarDockControl33, "")
        Me.TM.SettmGroupBy(Me.BarDockControl33, "")
        Me.TM.SettmHaving(Me.BarDockControl33, "")
        Me.TM.SettmNullValue(Me.BarDockControl33, "")
        Me.TM.SettmSelectExpression(Me.BarDockControl33, "")
        '
        'BarDockControl34
        '
        Me.BarDockControl34.CausesValidation = False
        Me.BarDockControl34.Dock = System.Windows.Forms.DockStyle.Right
        Me.BarDockControl34.Location = New System.Drawing.Point(1321, 47)
        Me.BarDockControl34.Size = New System.Drawing.Size(0, 619)
        Me.TM.SettmBindableProperty(Me.BarDockControl34, "")
        Me.TM.SettmColumnName(Me.BarDockControl34, "")
        Me.TM.SettmDataFormatString(Me.BarDockControl34, "")
        Me.TM.SettmDefaultValue(Me.BarDockControl34, "")
        Me.TM.SettmGroupBy(Me.BarDockControl34, "")
        Me.TM.SettmHaving(Me.BarDockControl34, "")
        Me.TM.SettmNullValue(Me.BarDockControl34, "")
        Me.TM.SettmSelectExpression(Me.BarDockControl34, "")
        '
        'BarDockControl32
        '
        Me.BarDockControl32.CausesValidation = False
        Me.BarDockControl32.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BarDockControl32.Location = New System.Drawing.Point(0, 666)
        Me.BarDockControl32.Size = New System.Drawing.Size(1321, 0)
        Me.TM.SettmBindableProperty(Me.BarDockControl32, "")
        Me.TM.SettmColumnName(Me.BarDockControl32, "")
        Me.TM.SettmDataFormatString(Me.BarDockControl32, "")
        Me.TM.SettmDefaultValue(Me.BarDockControl32, "")
        Me.TM.SettmGroupBy(Me.BarDockControl32, "")
        Me.TM.SettmHaving(Me.BarDockControl32, "")
        Me.TM.SettmNullValue(Me.BarDockControl32, "")
        Me.TM.SettmSelectExpression(Me.BarDockControl32, "")
        '
        'BarDockControl25
        '
        Me.BarDockControl25.CausesValidation = False
        Me.BarDockControl25.Dock = System.Windows.Forms.DockStyle.Top
        Me.BarDockControl25.Location = New System.Drawing.Point(0, 47)
        Me.BarDockControl25.Size = New System.Drawing.Size(1321, 0)
        Me.TM.SettmBindableProperty(Me.BarDockControl25, "")
        Me.TM.SettmColumnName(Me.BarDockControl25, "")
        Me.TM.SettmDataFormatString(Me.BarDockControl25, "")
        Me.TM.SettmDefaultValue(Me.BarDockControl25, "")
        Me.TM.SettmGroupBy(Me.BarDockControl25, "")
        Me.TM.SettmHaving(Me.BarDockControl25, "")
        Me.TM.SettmNullValue(Me.BarDockControl25, "")
        Me.TM.SettmSelectExpression(Me.BarDockControl25, "")
        '
        'BarDockControl24
        '
        Me.BarDockControl24.CausesValidation = False
        Me.BarDockControl24.Dock = System.Windows.Forms.DockStyle.Right
        Me.BarDockControl24.Location = New System.Drawing.Point(1321, 47)
        Me.BarDockControl24.Size = New System.Drawing.Size(0, 619)
        Me.TM.SettmBindableProperty(Me.BarDockControl24, "")
        Me.TM.SettmColumnName(Me.BarDockControl24, "")
        Me.TM.SettmDataFormatString(Me.BarDockControl24, "")
        Me.TM.SettmDefaultValue(Me.BarDockControl24, "")
        Me.TM.SettmGroupBy(Me.BarDockControl24, "")
        Me.TM.SettmHaving(Me.BarDockControl24, "")
        Me.TM.SettmNullValue(Me.BarDockControl24, "")
        Me.TM.SettmSelectExpression(Me.BarDockControl24, "")
        '
        'BarDockControl31
        '
        Me.BarDockControl31.CausesValidation = False
        Me.BarDockControl31.Dock = System.Windows.Forms.DockStyle.Right
        Me.BarDockControl31.Location = New System.Drawing.Point(1321, 47)
        Me.BarDockControl31.Size = New System.Drawing.Size(0, 619)
        Me.TM.SettmBindableProperty(Me.BarDockControl31, "")
        Me.TM.SettmColumnName(Me.BarDockControl31, "")
        Me.TM.SettmDataFormatString(Me.BarDockControl31, "")
        Me.TM.SettmDefaultValue(Me.BarDockControl31, "")
        Me.TM.SettmGroupBy(Me.BarDockControl31, "")
        Me.TM.SettmHaving(Me.BarDockControl31, "")
        Me.TM.SettmNullValue(Me.BarDockControl31, "")
        Me.TM.SettmSelectExpression(Me.BarDockControl31, "")
        '
        'BarDockControl28
        '
        Me.BarDockControl28.CausesValidation = False
        Me.BarDockControl28.Dock = System.Windows.Forms.DockStyle.Right
        Me.BarDockControl28.Location = New System.Drawing.Point(1321, 47)
        Me.BarDockControl28.Size = New System.Drawing.Size(0, 619)
        Me.TM.SettmBindableProperty(Me.BarDockControl28, "")
        Me.TM.SettmColumnName(Me.BarDockControl28, "")
        Me.TM.SettmDataFormatString(Me.BarDockControl28, "")
        Me.TM.SettmDefaultValue(Me.BarDockControl28, "")
        Me.TM.SettmGroupBy(Me.BarDockControl28, "")
        Me.TM.SettmHaving(Me.BarDockControl28, "")
        Me.TM.SettmNullValue(Me.BarDockControl28, "")
        Me.TM.SettmSelectExpression(Me.BarDockControl28, "")
        '
        'BarDockControl23
        '
        Me.BarDockControl23.CausesValidation = False
        Me.BarDockControl23.Dock = System.Windows.Forms.DockStyle.Left
        Me.BarDockControl23.Location = New System.Drawing.Point(0, 47)
        Me.BarDockControl23.Size = New System.Drawing.Size(0, 619)
        Me.TM.SettmBindableProperty(Me.BarDockControl23, "")
        Me.TM.SettmColumnName(Me.BarDockControl23, "")
        Me.TM.SettmDataFormatString(Me.BarDockControl23, "")
        Me.TM.SettmDefaultValue(Me.BarDockControl23, "")
        Me.TM.SettmGroupBy(Me.BarDockControl23, "")
        Me.TM.SettmHaving(Me.BarDockControl23, "")
        Me.TM.SettmNullValue(Me.BarDockControl23, "")
        Me.TM.SettmSelectExpression(Me.BarDockControl23, "")
        '
        'BarDockControl27
        '
        Me.BarDockControl27.CausesValidation = False
        Me.BarDockControl27.Dock = System.Windows.Forms.DockStyle.Left
        Me.BarDockControl27.Location = New System.Drawing.Point(0, 47)
        Me.BarDockControl27.Size = New System.Drawing.Size(0, 619)
        Me.TM.SettmBindableProperty(Me.BarDockControl27, "")
        Me.TM.SettmColumnName(Me.BarDockControl27, "")
        Me.TM.SettmDataFormatString(Me.BarDockControl27, "")
        Me.TM.SettmDefaultValue(Me.BarDockControl27, "")
        Me.TM.SettmGroupBy(Me.BarDockControl27, "")
        Me.TM.SettmHaving(Me.BarDockControl27, "")
        Me.TM.SettmNullValue(Me.BarDockControl27, "")
        Me.TM.SettmSelectExpression(Me.BarDockControl27, "")
        '
        'BarDockControl30
        '
        Me.BarDockControl30.CausesValidation = False
        Me.BarDockControl30.Dock = System.Windows.Forms.DockStyle.Left
        Me.BarDockControl30.Location = New System.Drawing.Point(0, 47)
        Me.BarDockControl30.Size = New System.Drawing.Size(0, 619)
        Me.TM.SettmBindableProperty(Me.BarDockControl30, "")
        Me.TM.SettmColumnName(Me.BarDockControl30, "")
        Me.TM.SettmDataFormatString(Me.BarDockControl30, "")
        Me.TM.SettmDefaultValue(Me.BarDockControl30, "")
        Me.TM.SettmGroupBy(Me.BarDockControl30, "")
        Me.TM.SettmHaving(Me.BarDockControl30, "")
        Me.TM.SettmNullValue(Me.BarDockControl30, "")
        Me.TM.SettmSelectExpression(Me.BarDockControl30, "")
        '
        'BarDockControl29
        '
        Me.BarDockControl29.CausesValidation = False
        Me.BarDockControl29.Dock = System.Windows.Forms.DockStyle.Right
        Me.BarDockControl29.Location = New System.Drawing.Point(1321, 47)
        Me.BarDockControl29.Size = New System.Drawing.Size(0, 619)
        Me.TM.SettmBindableProperty(Me.BarDockControl29, "")
        Me.TM.SettmColumnName(Me.BarDockControl29, "")
        Me.TM.SettmDataFormatString(Me.BarDockControl29, "")
        Me.TM.SettmDefaultValue(Me.BarDockControl29, "")
        Me.TM.SettmGroupBy(Me.BarDockControl29, "")
        Me.TM.SettmHaving(Me.BarDockControl29, "")
        Me.TM.SettmNullValue(Me.BarDockControl29, "")
        Me.TM.SettmSelectExpression(Me.BarDockControl29, "")
        '
        'BarDockControl26
        '
        Me.BarDockControl26.CausesValidation = False
        Me.BarDockControl26.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BarDockControl26.Location = New System.Drawing.Point(0, 666)
        Me.BarDockControl26.Size = New System.Drawing.Size(1321, 0)
        Me.TM.SettmBindableProperty(Me.BarDockControl26, "")
        Me.TM.SettmColumnName(Me.BarDockControl26, "")
        Me.TM.SettmDataFormatString(Me.BarDockControl26, "")
        Me.TM.SettmDefaultValue(Me.BarDockControl26, "")
        Me.TM.SettmGroupBy(Me.BarDockControl26, "")
        Me.TM.SettmHaving(Me.BarDockControl26, "")
        Me.TM.SettmNullValue(Me.BarDockControl26, "")
        Me.TM.SettmSelectExpression(Me.BarDockControl26, "")
        '
        'MainPanel
        '
        Me.MainPanel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.MainPanel.Controls.Add(Me.TC)
        Me.MainPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainPanel.Location = New System.Drawing.Point(246, 111)
        Me.MainPanel.Name = "MainPanel"
        Me.MainPanel.Size = New System.Drawing.Size(1075, 555)
        Me.MainPanel.TabIndex = 366
        Me.TM.SettmBindableProperty(Me.MainPanel, "")
        Me.TM.SettmColumnName(Me.MainPanel, "")
        Me.TM.SettmDataFormatString(Me.MainPanel, "")
        Me.TM.SettmDefaultValue(Me.MainPanel, "")
        Me.TM.SettmGroupBy(Me.MainPanel, "")
        Me.TM.SettmHaving(Me.MainPanel, "")
        Me.TM.SettmNullValue(Me.MainPanel, "")
        Me.TM.SettmSelectExpression(Me.MainPanel, "")
        '
        'TC
        '
        Me.TC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TC.Location = New System.Drawing.Point(0, 0)
        Me.TC.Name = "TC"
        Me.TC.SelectedTabPage = Me.PageMain
        Me.TC.Size = New System.Drawing.Size(1075, 555)
        Me.TC.TabIndex = 0
        Me.TC.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.PageMain, Me.PageDesigner, Me.PageDropDowns})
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
        Me.PageMain.Controls.Add(Me.PanelMainData)
        Me.PageMain.Name = "PageMain"
        Me.PageMain.Size = New System.Drawing.Size(1069, 527)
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
        Me.PanelMainData.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelMainData.Location = New System.Drawing.Point(0, 0)
        Me.PanelMainData.Name = "PanelMainData"
        Me.PanelMainData.Size = New System.Drawing.Size(1069, 527)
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
        'PageDesigner
        '
        Me.PageDesigner.Controls.Add(Me.PanelDesign)
        Me.PageDesigner.Name = "PageDesigner"
        Me.PageDesigner.Size = New System.Drawing.Size(1069, 527)
        Me.PageDesigner.Text = "Dizajner"
        Me.TM.SettmBindableProperty(Me.PageDesigner, "")
        Me.TM.SettmColumnName(Me.PageDesigner, "")
        Me.TM.SettmDataFormatString(Me.PageDesigner, "")
        Me.TM.SettmDefaultValue(Me.PageDesigner, "")
        Me.TM.SettmGroupBy(Me.PageDesigner, "")
        Me.TM.SettmHaving(Me.PageDesigner, "")
        Me.TM.SettmNullValue(Me.PageDesigner, "")
        Me.TM.SettmSelectExpression(Me.PageDesigner, "")
        '
        'PanelDesign
        '
        Me.PanelDesign.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelDesign.Location = New System.Drawing.Point(0, 0)
        Me.PanelDesign.Name = "PanelDesign"
        Me.PanelDesign.Size = New System.Drawing.Size(1069, 527)
        Me.PanelDesign.TabIndex = 0
        Me.TM.SettmBindableProperty(Me.PanelDesign, "")
        Me.TM.SettmColumnName(Me.PanelDesign, "")
        Me.TM.SettmDataFormatString(Me.PanelDesign, "")
        Me.TM.SettmDefaultValue(Me.PanelDesign, "")
        Me.TM.SettmGroupBy(Me.PanelDesign, "")
        Me.TM.SettmHaving(Me.PanelDesign, "")
        Me.TM.SettmNullValue(Me.PanelDesign, "")
        Me.TM.SettmSelectExpression(Me.PanelDesign, "")
        '
        'PageDropDowns
        '
        Me.PageDropDowns.Controls.Add(Me.WorkflowMainDataPopUp)
        Me.PageDropDowns.Name = "PageDropDowns"
        Me.PageDropDowns.Size = New System.Drawing.Size(1069, 527)
        Me.PageDropDowns.Text = "Editori"
        Me.TM.SettmBindableProperty(Me.PageDropDowns, "")
        Me.TM.SettmColumnName(Me.PageDropDowns, "")
        Me.TM.SettmDataFormatString(Me.PageDropDowns, "")
        Me.TM.SettmDefaultValue(Me.PageDropDowns, "")
        Me.TM.SettmGroupBy(Me.PageDropDowns, "")
        Me.TM.SettmHaving(Me.PageDropDowns, "")
        Me.TM.SettmNullValue(Me.PageDropDowns, "")
        Me.TM.SettmSelectExpression(Me.PageDropDowns, "")
        '
        'ElreVexPanelControl1
        '
        Me.ElreVexPanelControl1.Controls.Add(Me.PictureEdit1)
        Me.ElreVexPanelControl1.Controls.Add(Me.lblDescription)
        Me.ElreVexPanelControl1.Controls.Add(Me.lblCaption)
        Me.ElreVexPanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.ElreVexPanelControl1.Location = New System.Drawing.Point(0, 47)
        Me.ElreVexPanelControl1.Name = "ElreVexPanelControl1"
        Me.ElreVexPanelControl1.Size = New System.Drawing.Size(1321, 64)
        Me.ElreVexPanelControl1.TabIndex = 2
        Me.TM.SettmBindableProperty(Me.ElreVexPanelControl1, "")
        Me.TM.SettmColumnName(Me.ElreVexPanelControl1, "")
        Me.TM.SettmDataFormatString(Me.ElreVexPanelControl1, "")
        Me.TM.SettmDefaultValue(Me.ElreVexPanelControl1, "")
        Me.TM.SettmGroupBy(Me.ElreVexPanelControl1, "")
        Me.TM.SettmHaving(Me.ElreVexPanelControl1, "")
        Me.TM.SettmNullValue(Me.ElreVexPanelControl1, "")
        Me.TM.SettmSelectExpression(Me.ElreVexPanelControl1, "")
        '
        'PictureEdit1
        '
        Me.PictureEdit1.EditValue = My.Resources.Resources.workflow_48
        Me.PictureEdit1.Location = New System.Drawing.Point(6, 6)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.AllowFocused = False
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ReadOnly = True
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Size = New System.Drawing.Size(49, 52)
        Me.PictureEdit1.TabIndex = 261
        Me.TM.SettmBindableProperty(Me.PictureEdit1, "")
        Me.TM.SettmColumnName(Me.PictureEdit1, "")
        Me.TM.SettmDataFormatString(Me.PictureEdit1, "")
        Me.TM.SettmDefaultValue(Me.PictureEdit1, "")
        Me.TM.SettmGroupBy(Me.PictureEdit1, "")
        Me.TM.SettmHaving(Me.PictureEdit1, "")
        Me.TM.SettmNullValue(Me.PictureEdit1, "")
        Me.TM.SettmSelectExpression(Me.PictureEdit1, "")
        '
        'lblDescription
        '
        Me.lblDescription.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblDescription.ElreVexCopyMenuVisible = True
        Me.lblDescription.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDescription.Location = New System.Drawing.Point(73, 42)
        Me.lblDescription.Name = "lblDescription"
        Me.lblDescription.Size = New System.Drawing.Size(24, 13)
        Me.lblDescription.TabIndex = 1
        Me.lblDescription.Text = "......"
        Me.TM.SettmBindableProperty(Me.lblDescription, "")
        Me.TM.SettmColumnName(Me.lblDescription, "description")
        Me.TM.SettmDataFormatString(Me.lblDescription, "")
        Me.TM.SettmDefaultValue(Me.lblDescription, "")
        Me.TM.SettmGroupBy(Me.lblDescription, "")
        Me.TM.SettmHaving(Me.lblDescription, "")
        Me.TM.SettmNullValue(Me.lblDescription, "")
        Me.TM.SettmSelectExpression(Me.lblDescription, "")
        Me.TM.SettmUseInSelect(Me.lblDescription, True)
        '
        'lblCaption
        '
        Me.lblCaption.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblCaption.ElreVexCopyMenuVisible = True
        Me.lblCaption.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCaption.Location = New System.Drawing.Point(73, 22)
        Me.lblCaption.Name = "lblCaption"
        Me.lblCaption.Size = New System.Drawing.Size(183, 16)
        Me.lblCaption.TabIndex = 1
        Me.lblCaption.Text = "<odredite naziv dijagrama>"
        Me.TM.SettmBindableProperty(Me.lblCaption, "")
        Me.TM.SettmColumnName(Me.lblCaption, "name")
        Me.TM.SettmDataFormatString(Me.lblCaption, "")
        Me.TM.SettmDefaultValue(Me.lblCaption, "")
        Me.TM.SettmGroupBy(Me.lblCaption, "")
        Me.TM.SettmHaving(Me.lblCaption, "")
        Me.TM.SettmNullValue(Me.lblCaption, "")
        Me.TM.SettmSelectExpression(Me.lblCaption, "")
        Me.TM.SettmUseInSelect(Me.lblCaption, True)
        '
        'BarDockControl22
        '
        Me.BarDockControl22.CausesValidation = False
        Me.BarDockControl22.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BarDockControl22.Location = New System.Drawing.Point(0, 666)
        Me.BarDockControl22.Size = New System.Drawing.Size(1321, 0)
        Me.TM.SettmBindableProperty(Me.BarDockControl22, "")
        Me.TM.SettmColumnName(Me.BarDockControl22, "")
        Me.TM.SettmDataFormatString(Me.BarDockControl22, "")
        Me.TM.SettmDefaultValue(Me.BarDockControl22, "")
        Me.TM.SettmGroupBy(Me.BarDockControl22, "")
        Me.TM.SettmHaving(Me.BarDockControl22, "")
        Me.TM.SettmNullValue(Me.BarDockControl22, "")
        Me.TM.SettmSelectExpression(Me.BarDockControl22, "")
        '
        'BarDockControl8
        '
        Me.BarDockControl8.CausesValidation = False
        Me.BarDockControl8.Dock = System.Windows.Forms.DockStyle.Top
        Me.BarDockControl8.Location = New System.Drawing.Point(0, 47)
        Me.BarDockControl8.Size = New System.Drawing.Size(1321, 0)
        Me.TM.SettmBindableProperty(Me.BarDockControl8, "")
        Me.TM.SettmColumnName(Me.BarDockControl8, "")
        Me.TM.SettmDataFormatString(Me.BarDockControl8, "")
        Me.TM.SettmDefaultValue(Me.BarDockControl8, "")
        Me.TM.SettmGroupBy(Me.BarDockControl8, "")
        Me.TM.SettmHaving(Me.BarDockControl8, "")
        Me.TM.SettmNullValue(Me.BarDockControl8, "")
        Me.TM.SettmSelectExpression(Me.BarDockControl8, "")
        '
        'BarDockControl21
        '
        Me.BarDockControl21.CausesValidation = False
        Me.BarDockControl21.Dock = System.Windows.Forms.DockStyle.Right
        Me.BarDockControl21.Location = New System.Drawing.Point(1321, 47)
        Me.BarDockControl21.Size = New System.Drawing.Size(0, 619)
        Me.TM.SettmBindableProperty(Me.BarDockControl21, "")
        Me.TM.SettmColumnName(Me.BarDockControl21, "")
        Me.TM.SettmDataFormatString(Me.BarDockControl21, "")
        Me.TM.SettmDefaultValue(Me.BarDockControl21, "")
        Me.TM.SettmGroupBy(Me.BarDockControl21, "")
        Me.TM.SettmHaving(Me.BarDockControl21, "")
        Me.TM.SettmNullValue(Me.BarDockControl21, "")
        Me.TM.SettmSelectExpression(Me.BarDockControl21, "")
        '
        'BarDockControl17
        '
        Me.BarDockControl17.CausesValidation = False
        Me.BarDockControl17.Dock = System.Windows.Forms.DockStyle.Right
        Me.BarDockControl17.Location = New System.Drawing.Point(1321, 47)
        Me.BarDockControl17.Size = New System.Drawing.Size(0, 619)
        Me.TM.SettmBindableProperty(Me.BarDockControl17, "")
        Me.TM.SettmColumnName(Me.BarDockControl17, "")
        Me.TM.SettmDataFormatString(Me.BarDockControl17, "")
        Me.TM.SettmDefaultValue(Me.BarDockControl17, "")
        Me.TM.SettmGroupBy(Me.BarDockControl17, "")
        Me.TM.SettmHaving(Me.BarDockControl17, "")
        Me.TM.SettmNullValue(Me.BarDockControl17, "")
        Me.TM.SettmSelectExpression(Me.BarDockControl17, "")
        '
        'BarDockControl18
        '
        Me.BarDockControl18.CausesValidation = False
        Me.BarDockControl18.Dock = System.Windows.Forms.DockStyle.Right
        Me.BarDockControl18.Location = New System.Drawing.Point(1321, 47)
        Me.BarDockControl18.Size = New System.Drawing.Size(0, 619)
        Me.TM.SettmBindableProperty(Me.BarDockControl18, "")
        Me.TM.SettmColumnName(Me.BarDockControl18, "")
        Me.TM.SettmDataFormatString(Me.BarDockControl18, "")
        Me.TM.SettmDefaultValue(Me.BarDockControl18, "")
        Me.TM.SettmGroupBy(Me.BarDockControl18, "")
        Me.TM.SettmHaving(Me.BarDockControl18, "")
        Me.TM.SettmNullValue(Me.BarDockControl18, "")
        Me.TM.SettmSelectExpression(Me.BarDockControl18, "")
        '
        'BarDockControl16
        '
        Me.BarDockControl16.CausesValidation = False
        Me.BarDockControl16.Dock = System.Windows.Forms.DockStyle.Left
        Me.BarDockControl16.Location = New System.Drawing.Point(0, 47)
        Me.BarDockControl16.Size = New System.Drawing.Size(0, 619)
        Me.TM.SettmBindableProperty(Me.BarDockControl16, "")
        Me.TM.SettmColumnName(Me.BarDockControl16, "")
        Me.TM.SettmDataFormatString(Me.BarDockControl16, "")
        Me.TM.SettmDefaultValue(Me.BarDockControl16, "")
        Me.TM.SettmGroupBy(Me.BarDockControl16, "")
        Me.TM.SettmHaving(Me.BarDockControl16, "")
        Me.TM.SettmNullValue(Me.BarDockControl16, "")
        Me.TM.SettmSelectExpression(Me.BarDockControl16, "")
        '
        'BarDockControl10
        '
        Me.BarDockControl10.CausesValidation = False
        Me.BarDockControl10.Dock = System.Windows.Forms.DockStyle.Left
        Me.BarDockControl10.Location = New System.Drawing.Point(0, 47)
        Me.BarDockControl10.Size = New System.Drawing.Size(0, 619)
        Me.TM.SettmBindableProperty(Me.BarDockControl10, "")
        Me.TM.SettmColumnName(Me.BarDockControl10, "")
        Me.TM.SettmDataFormatString(Me.BarDockControl10, "")
        Me.TM.SettmDefaultValue(Me.BarDockControl10, "")
        Me.TM.SettmGroupBy(Me.BarDockControl10, "")
        Me.TM.SettmHaving(Me.BarDockControl10, "")
        Me.TM.SettmNullValue(Me.BarDockControl10, "")
        Me.TM.SettmSelectExpression(Me.BarDockControl10, "")
        '
        'BarDockControl20
        '
        Me.BarDockControl20.CausesValidation = False
        Me.BarDockControl20.Dock = System.Windows.Forms.DockStyle.Left
        Me.BarDockControl20.Location = New System.Drawing.Point(0, 47)
        Me.BarDockControl20.Size = New System.Drawing.Size(0, 619)
        Me.TM.SettmBindableProperty(Me.BarDockControl20, "")
        Me.TM.SettmColumnName(Me.BarDockControl20, "")
        Me.TM.SettmDataFormatString(Me.BarDockControl20, "")
        Me.TM.SettmDefaultValue(Me.BarDockControl20, "")
        Me.TM.SettmGroupBy(Me.BarDockControl20, "")
        Me.TM.SettmHaving(Me.BarDockControl20, "")
        Me.TM.SettmNullValue(Me.BarDockControl20, "")
        Me.TM.SettmSelectExpression(Me.BarDockControl20, "")
        '
        'BarDockControl19
        '
        Me.BarDockControl19.CausesValidation = False
        Me.BarDockControl19.Dock = System.Windows.Forms.DockStyle.Right
        Me.BarDockControl19.Location = New System.Drawing.Point(1321, 47)
        Me.BarDockControl19.Size = New System.Drawing.Size(0, 619)
        Me.TM.SettmBindableProperty(Me.BarDockControl19, "")
        Me.TM.SettmColumnName(Me.BarDockControl19, "")
        Me.TM.SettmDataFormatString(Me.BarDockControl19, "")
        Me.TM.SettmDefaultValue(Me.BarDockControl19, "")
        Me.TM.SettmGroupBy(Me.BarDockControl19, "")
        Me.TM.SettmHaving(Me.BarDockControl19, "")
        Me.TM.SettmNullValue(Me.BarDockControl19, "")
        Me.TM.SettmSelectExpression(Me.BarDockControl19, "")
        '
        'BarDockControl15
        '
        Me.BarDockControl15.CausesValidation = False
        Me.BarDockControl15.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BarDockControl15.Location = New System.Drawing.Point(0, 666)
        Me.BarDockControl15.Size = New System.Drawing.Size(1321, 0)
        Me.TM.SettmBindableProperty(Me.BarDockControl15, "")
        Me.TM.SettmColumnName(Me.BarDockControl15, "")
        Me.TM.SettmDataFormatString(Me.BarDockControl15, "")
        Me.TM.SettmDefaultValue(Me.BarDockControl15, "")
        Me.TM.SettmGroupBy(Me.BarDockControl15, "")
        Me.TM.SettmHaving(Me.BarDockControl15, "")
        Me.TM.SettmNullValue(Me.BarDockControl15, "")
        Me.TM.SettmSelectExpression(Me.BarDockControl15, "")
        '
        'BarDockControl9
        '
        Me.BarDockControl9.CausesValidation = False
        Me.BarDockControl9.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BarDockControl9.Location = New System.Drawing.Point(0, 666)
        Me.BarDockControl9.Size = New System.Drawing.Size(1321, 0)
        Me.TM.SettmBindableProperty(Me.BarDockControl9, "")
        Me.TM.SettmColumnName(Me.BarDockControl9, "")
        Me.TM.SettmDataFormatString(Me.BarDockControl9, "")
        Me.TM.SettmDefaultValue(Me.BarDockControl9, "")
        Me.TM.SettmGroupBy(Me.BarDockControl9, "")
        Me.TM.SettmHaving(Me.BarDockControl9, "")
        Me.TM.SettmNullValue(Me.BarDockControl9, "")
        Me.TM.SettmSelectExpression(Me.BarDockControl9, "")
        '
        'BarDockControl14
        '
        Me.BarDockControl14.CausesValidation = False
        Me.BarDockControl14.Dock = System.Windows.Forms.DockStyle.Right
        Me.BarDockControl14.Location = New System.Drawing.Point(1321, 47)
        Me.BarDockControl14.Size = New System.Drawing.Size(0, 619)
        Me.TM.SettmBindableProperty(Me.BarDockControl14, "")
        Me.TM.SettmColumnName(Me.BarDockControl14, "")
        Me.TM.SettmDataFormatString(Me.BarDockControl14, "")
        Me.TM.SettmDefaultValue(Me.BarDockControl14, "")
        Me.TM.SettmGroupBy(Me.BarDockControl14, "")
        Me.TM.SettmHaving(Me.BarDockControl14, "")
        Me.TM.SettmNullValue(Me.BarDockControl14, "")
        Me.TM.SettmSelectExpression(Me.BarDockControl14, "")
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1321, 47)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 619)
        Me.TM.SettmBindableProperty(Me.barDockControlRight, "")
        Me.TM.SettmColumnName(Me.barDockControlRight, "")
        Me.TM.SettmDataFormatString(Me.barDockControlRight, "")
        Me.TM.SettmDefaultValue(Me.barDockControlRight, "")
        Me.TM.SettmGroupBy(Me.barDockControlRight, "")
        Me.TM.SettmHaving(Me.barDockControlRight, "")
        Me.TM.SettmNullValue(Me.barDockControlRight, "")
        Me.TM.SettmSelectExpression(Me.barDockControlRight, "")
        '
        'BarDockControl1
        '
        Me.BarDockControl1.CausesValidation = False
        Me.BarDockControl1.Dock = System.Windows.Forms.DockStyle.Right
        Me.BarDockControl1.Location = New System.Drawing.Point(1321, 47)
        Me.BarDockControl1.Size = New System.Drawing.Size(0, 619)
        Me.TM.SettmBindableProperty(Me.BarDockControl1, "")
        Me.TM.SettmColumnName(Me.BarDockControl1, "")
        Me.TM.SettmDataFormatString(Me.BarDockControl1, "")
        Me.TM.SettmDefaultValue(Me.BarDockControl1, "")
        Me.TM.SettmGroupBy(Me.BarDockControl1, "")
        Me.TM.SettmHaving(Me.BarDockControl1, "")
        Me.TM.SettmNullValue(Me.BarDockControl1, "")
        Me.TM.SettmSelectExpression(Me.BarDockControl1, "")
        '
        'BarDockControl13
        '
        Me.BarDockControl13.CausesValidation = False
        Me.BarDockControl13.Dock = System.Windows.Forms.DockStyle.Left
        Me.BarDockControl13.Location = New System.Drawing.Point(0, 47)
        Me.BarDockControl13.Size = New System.Drawing.Size(0, 619)
        Me.TM.SettmBindableProperty(Me.BarDockControl13, "")
        Me.TM.SettmColumnName(Me.BarDockControl13, "")
        Me.TM.SettmDataFormatString(Me.BarDockControl13, "")
        Me.TM.SettmDefaultValue(Me.BarDockControl13, "")
        Me.TM.SettmGroupBy(Me.BarDockControl13, "")
        Me.TM.SettmHaving(Me.BarDockControl13, "")
        Me.TM.SettmNullValue(Me.BarDockControl13, "")
        Me.TM.SettmSelectExpression(Me.BarDockControl13, "")
        '
        'BarDockControl11
        '
        Me.BarDockControl11.CausesValidation = False
        Me.BarDockControl11.Dock = System.Windows.Forms.DockStyle.Right
        Me.BarDockControl11.Location = New System.Drawing.Point(1321, 47)
        Me.BarDockControl11.Size = New System.Drawing.Size(0, 619)
        Me.TM.SettmBindableProperty(Me.BarDockControl11, "")
        Me.TM.SettmColumnName(Me.BarDockControl11, "")
        Me.TM.SettmDataFormatString(Me.BarDockControl11, "")
        Me.TM.SettmDefaultValue(Me.BarDockControl11, "")
        Me.TM.SettmGroupBy(Me.BarDockControl11, "")
        Me.TM.SettmHaving(Me.BarDockControl11, "")
        Me.TM.SettmNullValue(Me.BarDockControl11, "")
        Me.TM.SettmSelectExpression(Me.BarDockControl11, "")
        '
        'BarDockControl12
        '
        Me.BarDockControl12.CausesValidation = False
        Me.BarDockControl12.Dock = System.Windows.Forms.DockStyle.Right
        Me.BarDockControl12.Location = New System.Drawing.Point(1321, 47)
        Me.BarDockControl12.Size = New System.Drawing.Size(0, 619)
        Me.TM.SettmBindableProperty(Me.BarDockControl12, "")
        Me.TM.SettmColumnName(Me.BarDockControl12, "")
        Me.TM.SettmDataFormatString(Me.BarDockControl12, "")
        Me.TM.SettmDefaultValue(Me.BarDockControl12, "")
        Me.TM.SettmGroupBy(Me.BarDockControl12, "")
        Me.TM.SettmHaving(Me.BarDockControl12, "")
        Me.TM.SettmNullValue(Me.BarDockControl12, "")
        Me.TM.SettmSelectExpression(Me.BarDockControl12, "")
        '
        'BarButtonItem6
        '
        Me.BarButtonItem6.Caption = "Ažuriraj proceduru"
        Me.BarButtonItem6.Id = 1
        Me.BarButtonItem6.Name = "BarButtonItem6"
        Me.BarButtonItem6.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'BarButtonItem7
        '
        Me.BarButtonItem7.Caption = "Obriši proceduru"
        Me.BarButtonItem7.Id = 2
        Me.BarButtonItem7.Name = "BarButtonItem7"
        Me.BarButtonItem7.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'BarButtonItem5
        '
        Me.BarButtonItem5.Caption = "Nova procedura"
        Me.BarButtonItem5.Id = 0
        Me.BarButtonItem5.Name = "BarButtonItem5"
        Me.BarButtonItem5.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'BarButtonItem8
        '
        Me.BarButtonItem8.Caption = "Ispis"
        Me.BarButtonItem8.Glyph = My.Resources.Resources.printer_32
        Me.BarButtonItem8.Id = 3
        Me.BarButtonItem8.Name = "BarButtonItem8"
        Me.BarButtonItem8.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "Ispis"
        Me.BarButtonItem4.Glyph = CType(resources.GetObject("BarButtonItem4.Glyph"), System.Drawing.Image)
        Me.BarButtonItem4.Id = 3
        Me.BarButtonItem4.Name = "BarButtonItem4"
        Me.BarButtonItem4.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "Obriši proceduru"
        Me.BarButtonItem3.Id = 2
        Me.BarButtonItem3.Name = "BarButtonItem3"
        Me.BarButtonItem3.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "Ažuriraj proceduru"
        Me.BarButtonItem2.Id = 1
        Me.BarButtonItem2.Name = "BarButtonItem2"
        Me.BarButtonItem2.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Nova procedura"
        Me.BarButtonItem1.Id = 0
        Me.BarButtonItem1.Name = "BarButtonItem1"
        Me.BarButtonItem1.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'frmWorkflow
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ElreVexTransactionManager = Me.TM
        Me.ClientSize = New System.Drawing.Size(1321, 666)
        Me.Controls.Add(Me.MainPanel)
        Me.Controls.Add(Me.NC)
        Me.Controls.Add(Me.ElreVexPanelControl1)
        Me.Controls.Add(Me.BarDockControl33)
        Me.Controls.Add(Me.BarDockControl34)
        Me.Controls.Add(Me.BarDockControl32)
        Me.Controls.Add(Me.BarDockControl25)
        Me.Controls.Add(Me.BarDockControl24)
        Me.Controls.Add(Me.BarDockControl31)
        Me.Controls.Add(Me.BarDockControl28)
        Me.Controls.Add(Me.BarDockControl23)
        Me.Controls.Add(Me.BarDockControl27)
        Me.Controls.Add(Me.BarDockControl30)
        Me.Controls.Add(Me.BarDockControl29)
        Me.Controls.Add(Me.BarDockControl26)
        Me.Controls.Add(Me.BarDockControl22)
        Me.Controls.Add(Me.BarDockControl8)
        Me.Controls.Add(Me.BarDockControl21)
        Me.Controls.Add(Me.BarDockControl17)
        Me.Controls.Add(Me.BarDockControl18)
        Me.Controls.Add(Me.BarDockControl16)
        Me.Controls.Add(Me.BarDockControl10)
        Me.Controls.Add(Me.BarDockControl20)
        Me.Controls.Add(Me.BarDockControl19)
        Me.Controls.Add(Me.BarDockControl15)
        Me.Controls.Add(Me.BarDockControl9)
        Me.Controls.Add(Me.BarDockControl14)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.BarDockControl1)
        Me.Controls.Add(Me.BarDockControl13)
        Me.Controls.Add(Me.BarDockControl11)
        Me.Controls.Add(Me.BarDockControl12)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.BarDockControl2)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.DataID = Nothing
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmWorkflow"
        Me.Text = "Dijagram rada"
        Me.TM.SettmBindableProperty(Me, "")
        Me.TM.SettmColumnName(Me, "")
        Me.TM.SettmDataFormatString(Me, "")
        Me.TM.SettmDefaultValue(Me, "")
        Me.TM.SettmGroupBy(Me, "")
        Me.TM.SettmHaving(Me, "")
        Me.TM.SettmNullValue(Me, "")
        Me.TM.SettmSelectExpression(Me, "")
        CType(Me.NC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NC.ResumeLayout(False)
        Me.NavBarGroupControlContainer1.ResumeLayout(False)
        Me.NavBarGroupControlContainer1.PerformLayout()
        CType(Me.WorkflowDescription.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WorkflowActive.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WorkflowName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WorkflowMainDataPopUp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.WorkflowMainDataPopUp.ResumeLayout(False)
        CType(Me.MainPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainPanel.ResumeLayout(False)
        CType(Me.TC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TC.ResumeLayout(False)
        Me.PageMain.ResumeLayout(False)
        Me.PageDesigner.ResumeLayout(False)
        Me.PageDropDowns.ResumeLayout(False)
        CType(Me.ElreVexPanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexPanelControl1.ResumeLayout(False)
        Me.ElreVexPanelControl1.PerformLayout()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents TM As ObdaBex.Database.TransactionManager
    Friend WithEvents BM As DevExpress.XtraBars.BarManager
    Friend WithEvents barBtnTreePrint As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_survey_properties As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Bar5 As DevExpress.XtraBars.Bar
    Friend WithEvents barBtnClose As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barBtnSave As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barBtnSaveAndContinue As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockControl2 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents NC As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents GroupOptions As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents ItemMain As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents ItemImportProc As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents ItemAction As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents ItemAccess As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents ItemStatus As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents ItemExtendedFields As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents ItemSurvey As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents MainPanel As ObdaBex.Workspace.ElreVexPanelControl
    Friend WithEvents TC As ObdaBex.Workspace.ElreVexXtraTabControl
    Friend WithEvents PageMain As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents PanelMainData As ObdaBex.Workspace.ElreVexScrollableControl
    Friend WithEvents PageDesigner As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents BarDockControl33 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockControl34 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockControl32 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockControl25 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockControl24 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockControl31 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockControl28 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockControl23 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockControl27 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockControl30 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockControl29 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockControl26 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockControl22 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockControl8 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockControl21 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockControl17 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockControl18 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockControl16 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockControl10 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockControl20 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockControl19 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockControl15 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockControl9 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockControl14 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockControl1 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockControl13 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockControl11 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockControl12 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem8 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_menu_add_item As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PanelDesign As ObdaBex.Workspace.ElreVexScrollableControl
    Friend WithEvents ElreVexPanelControl1 As ObdaBex.Workspace.ElreVexPanelControl
    Friend WithEvents lblCaption As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents PageDropDowns As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents WorkflowMainDataPopUp As DevExpress.XtraBars.PopupControlContainer
    Friend WithEvents pb_main_data_close As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents WorkflowDescription As ObdaBex.Workspace.ElreVexMemoEdit
    Friend WithEvents ElreVexSpaceLabel3 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents WorkflowName As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents ElreVexSpaceLabel4 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents WorkflowActive As ObdaBex.Workspace.ElreVexCheckEdit
    Friend WithEvents pb_menu_print As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents lblDescription As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents MainOptions As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavBarGroupControlContainer1 As DevExpress.XtraNavBar.NavBarGroupControlContainer
    Friend WithEvents ElreVexLabelControl2 As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents ElreVexLabelControl1 As ObdaBex.Workspace.ElreVexLabelControl
End Class
