<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStatisticsSurvey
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmStatisticsSurvey))
        Me.ElreVexGroupControl6 = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.panelGrid = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.SurveyStatisticsGrid = New DevExpress.XtraGrid.GridControl()
        Me.SurveyStatisticsView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.ProjectHyperlinkEdit = New DevExpress.XtraEditors.Repository.RepositoryItemHyperLinkEdit()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.panelInfo = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.ElreVexGroupControl3 = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.btnPrint = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ElreVexGroupControl2 = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.lblColumnCount = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.lblCountSelected = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.lblSurveyCount = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.ElreVexSpaceLabel1 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.lblCountSelectedlbl = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.lblSurveyCountlbl = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.FilterControl = New ObdaBex.Workspace.ElreVexFilterControl()
        Me.groupProjekt = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.memoEditDescription = New ObdaBex.Workspace.ElreVexMemoEdit()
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
        Me.lblProjectName = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.lblChooseProject = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.lookupProject = New ObdaBex.Workspace.ElreVexLookUpEdit()
        Me.cbProjectActive = New ObdaBex.Workspace.ElreVexCheckEdit()
        Me.ElreVexPanelControl1 = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.ElreVexLabelControl4 = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.splitContainerMain = New DevExpress.XtraEditors.SplitContainerControl()
        Me.groupFilter = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.SplitterControl2 = New DevExpress.XtraEditors.SplitterControl()
        CType(Me.ElreVexGroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexGroupControl6.SuspendLayout()
        CType(Me.panelGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelGrid.SuspendLayout()
        CType(Me.SurveyStatisticsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SurveyStatisticsView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProjectHyperlinkEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.panelInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelInfo.SuspendLayout()
        CType(Me.ElreVexGroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexGroupControl3.SuspendLayout()
        CType(Me.ElreVexGroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexGroupControl2.SuspendLayout()
        CType(Me.groupProjekt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupProjekt.SuspendLayout()
        CType(Me.memoEditDescription.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lookupProject.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbProjectActive.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexPanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexPanelControl1.SuspendLayout()
        CType(Me.splitContainerMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.splitContainerMain.SuspendLayout()
        CType(Me.groupFilter, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupFilter.SuspendLayout()
        Me.SuspendLayout()
        '
        'ElreVexGroupControl6
        '
        Me.ElreVexGroupControl6.Controls.Add(Me.panelGrid)
        Me.ElreVexGroupControl6.Controls.Add(Me.Panel2)
        Me.ElreVexGroupControl6.Controls.Add(Me.panelInfo)
        Me.ElreVexGroupControl6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ElreVexGroupControl6.Location = New System.Drawing.Point(5, 279)
        Me.ElreVexGroupControl6.Name = "ElreVexGroupControl6"
        Me.ElreVexGroupControl6.Padding = New System.Windows.Forms.Padding(2)
        Me.ElreVexGroupControl6.Size = New System.Drawing.Size(1126, 529)
        Me.ElreVexGroupControl6.TabIndex = 3
        Me.ElreVexGroupControl6.Text = "Statistika upitnika"
        '
        'panelGrid
        '
        Me.panelGrid.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.panelGrid.Controls.Add(Me.SurveyStatisticsGrid)
        Me.panelGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panelGrid.Location = New System.Drawing.Point(4, 22)
        Me.panelGrid.Name = "panelGrid"
        Me.panelGrid.Size = New System.Drawing.Size(893, 503)
        Me.panelGrid.TabIndex = 18
        '
        'SurveyStatisticsGrid
        '
        Me.SurveyStatisticsGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SurveyStatisticsGrid.Location = New System.Drawing.Point(0, 0)
        Me.SurveyStatisticsGrid.MainView = Me.SurveyStatisticsView
        Me.SurveyStatisticsGrid.Name = "SurveyStatisticsGrid"
        Me.SurveyStatisticsGrid.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ProjectHyperlinkEdit})
        Me.SurveyStatisticsGrid.Size = New System.Drawing.Size(893, 503)
        Me.SurveyStatisticsGrid.TabIndex = 17
        Me.SurveyStatisticsGrid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.SurveyStatisticsView})
        '
        'SurveyStatisticsView
        '
        Me.SurveyStatisticsView.DetailTabHeaderLocation = DevExpress.XtraTab.TabHeaderLocation.Left
        Me.SurveyStatisticsView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
        Me.SurveyStatisticsView.GridControl = Me.SurveyStatisticsGrid
        Me.SurveyStatisticsView.Name = "SurveyStatisticsView"
        Me.SurveyStatisticsView.OptionsBehavior.ReadOnly = True
        Me.SurveyStatisticsView.OptionsCustomization.AllowFilter = False
        Me.SurveyStatisticsView.OptionsFilter.AllowColumnMRUFilterList = False
        Me.SurveyStatisticsView.OptionsFilter.AllowFilterEditor = False
        Me.SurveyStatisticsView.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.SurveyStatisticsView.OptionsFilter.AllowMRUFilterList = False
        Me.SurveyStatisticsView.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.SurveyStatisticsView.OptionsSelection.MultiSelect = True
        Me.SurveyStatisticsView.OptionsView.EnableAppearanceEvenRow = True
        Me.SurveyStatisticsView.OptionsView.EnableAppearanceOddRow = True
        Me.SurveyStatisticsView.OptionsView.ShowGroupPanel = False
        Me.SurveyStatisticsView.OptionsView.ShowIndicator = False
        '
        'ProjectHyperlinkEdit
        '
        Me.ProjectHyperlinkEdit.AllowFocused = False
        Me.ProjectHyperlinkEdit.AutoHeight = False
        Me.ProjectHyperlinkEdit.Name = "ProjectHyperlinkEdit"
        Me.ProjectHyperlinkEdit.SingleClick = True
        '
        'Panel2
        '
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel2.Location = New System.Drawing.Point(897, 22)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(5, 503)
        Me.Panel2.TabIndex = 217
        '
        'panelInfo
        '
        Me.panelInfo.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.panelInfo.Controls.Add(Me.ElreVexGroupControl3)
        Me.panelInfo.Controls.Add(Me.Panel1)
        Me.panelInfo.Controls.Add(Me.ElreVexGroupControl2)
        Me.panelInfo.Dock = System.Windows.Forms.DockStyle.Right
        Me.panelInfo.Location = New System.Drawing.Point(902, 22)
        Me.panelInfo.Name = "panelInfo"
        Me.panelInfo.Size = New System.Drawing.Size(220, 503)
        Me.panelInfo.TabIndex = 216
        '
        'ElreVexGroupControl3
        '
        Me.ElreVexGroupControl3.Controls.Add(Me.btnPrint)
        Me.ElreVexGroupControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ElreVexGroupControl3.Location = New System.Drawing.Point(0, 104)
        Me.ElreVexGroupControl3.Name = "ElreVexGroupControl3"
        Me.ElreVexGroupControl3.Size = New System.Drawing.Size(220, 399)
        Me.ElreVexGroupControl3.TabIndex = 16
        Me.ElreVexGroupControl3.Text = "Akcije"
        '
        'btnPrint
        '
        Me.btnPrint.AllowFocus = False
        Me.btnPrint.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPrint.Image = My.Resources.Resources.printer_24
        Me.btnPrint.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnPrint.Location = New System.Drawing.Point(3, 24)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(214, 43)
        Me.btnPrint.TabIndex = 3
        Me.btnPrint.Text = "Ispis"
        '
        'Panel1
        '
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 99)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(220, 5)
        Me.Panel1.TabIndex = 17
        '
        'ElreVexGroupControl2
        '
        Me.ElreVexGroupControl2.Controls.Add(Me.lblColumnCount)
        Me.ElreVexGroupControl2.Controls.Add(Me.lblCountSelected)
        Me.ElreVexGroupControl2.Controls.Add(Me.lblSurveyCount)
        Me.ElreVexGroupControl2.Controls.Add(Me.ElreVexSpaceLabel1)
        Me.ElreVexGroupControl2.Controls.Add(Me.lblCountSelectedlbl)
        Me.ElreVexGroupControl2.Controls.Add(Me.lblSurveyCountlbl)
        Me.ElreVexGroupControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.ElreVexGroupControl2.Location = New System.Drawing.Point(0, 0)
        Me.ElreVexGroupControl2.Name = "ElreVexGroupControl2"
        Me.ElreVexGroupControl2.Size = New System.Drawing.Size(220, 99)
        Me.ElreVexGroupControl2.TabIndex = 14
        Me.ElreVexGroupControl2.Text = "Informacije"
        '
        'lblColumnCount
        '
        Me.lblColumnCount.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblColumnCount.Location = New System.Drawing.Point(146, 68)
        Me.lblColumnCount.Name = "lblColumnCount"
        Me.lblColumnCount.Size = New System.Drawing.Size(5, 13)
        Me.lblColumnCount.TabIndex = 116
        Me.lblColumnCount.Text = "-"
        '
        'lblCountSelected
        '
        Me.lblCountSelected.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblCountSelected.Location = New System.Drawing.Point(146, 49)
        Me.lblCountSelected.Name = "lblCountSelected"
        Me.lblCountSelected.Size = New System.Drawing.Size(5, 13)
        Me.lblCountSelected.TabIndex = 116
        Me.lblCountSelected.Text = "-"
        '
        'lblSurveyCount
        '
        Me.lblSurveyCount.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSurveyCount.Location = New System.Drawing.Point(146, 30)
        Me.lblSurveyCount.Name = "lblSurveyCount"
        Me.lblSurveyCount.Size = New System.Drawing.Size(5, 13)
        Me.lblSurveyCount.TabIndex = 116
        Me.lblSurveyCount.Text = "-"
        '
        'ElreVexSpaceLabel1
        '
        Me.ElreVexSpaceLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel1.FillEmptySpace = True
        Me.ElreVexSpaceLabel1.Location = New System.Drawing.Point(5, 68)
        Me.ElreVexSpaceLabel1.Name = "ElreVexSpaceLabel1"
        Me.ElreVexSpaceLabel1.Size = New System.Drawing.Size(135, 13)
        Me.ElreVexSpaceLabel1.TabIndex = 115
        Me.ElreVexSpaceLabel1.Text = "Broj polja upitnika"
        '
        'lblCountSelectedlbl
        '
        Me.lblCountSelectedlbl.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblCountSelectedlbl.FillEmptySpace = True
        Me.lblCountSelectedlbl.Location = New System.Drawing.Point(5, 49)
        Me.lblCountSelectedlbl.Name = "lblCountSelectedlbl"
        Me.lblCountSelectedlbl.Size = New System.Drawing.Size(135, 13)
        Me.lblCountSelectedlbl.TabIndex = 115
        Me.lblCountSelectedlbl.Text = "Označeni upitnici"
        '
        'lblSurveyCountlbl
        '
        Me.lblSurveyCountlbl.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblSurveyCountlbl.FillEmptySpace = True
        Me.lblSurveyCountlbl.Location = New System.Drawing.Point(5, 30)
        Me.lblSurveyCountlbl.Name = "lblSurveyCountlbl"
        Me.lblSurveyCountlbl.Size = New System.Drawing.Size(135, 13)
        Me.lblSurveyCountlbl.TabIndex = 115
        Me.lblSurveyCountlbl.Text = "Broj upitnika"
        '
        'FilterControl
        '
        Me.FilterControl.ElreVexDatabaseLayer = Nothing
        Me.FilterControl.ElreVexFilterColumns = 1
        Me.FilterControl.ElreVexSearchPanelBorderVisible = False
        Me.FilterControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FilterControl.Location = New System.Drawing.Point(2, 20)
        Me.FilterControl.Name = "FilterControl"
        Me.FilterControl.Size = New System.Drawing.Size(761, 154)
        Me.FilterControl.TabIndex = 3
        '
        'groupProjekt
        '
        Me.groupProjekt.Controls.Add(Me.memoEditDescription)
        Me.groupProjekt.Controls.Add(Me.lblProjectName)
        Me.groupProjekt.Controls.Add(Me.lblChooseProject)
        Me.groupProjekt.Controls.Add(Me.lookupProject)
        Me.groupProjekt.Controls.Add(Me.cbProjectActive)
        Me.groupProjekt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.groupProjekt.Location = New System.Drawing.Point(0, 0)
        Me.groupProjekt.Name = "groupProjekt"
        Me.groupProjekt.Size = New System.Drawing.Size(356, 176)
        Me.groupProjekt.TabIndex = 1
        Me.groupProjekt.Text = "Projekt"
        '
        'memoEditDescription
        '
        Me.memoEditDescription.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.memoEditDescription.Enabled = False
        Me.memoEditDescription.Location = New System.Drawing.Point(6, 105)
        Me.memoEditDescription.MenuManager = Me.BM
        Me.memoEditDescription.Name = "memoEditDescription"
        Me.memoEditDescription.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.memoEditDescription.Properties.Appearance.Options.UseBackColor = True
        Me.memoEditDescription.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.memoEditDescription.Properties.ReadOnly = True
        Me.memoEditDescription.Properties.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.memoEditDescription.Size = New System.Drawing.Size(345, 40)
        Me.memoEditDescription.TabIndex = 6
        '
        'BM
        '
        Me.BM.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar2})
        Me.BM.DockControls.Add(Me.barDockControlTop)
        Me.BM.DockControls.Add(Me.barDockControlBottom)
        Me.BM.DockControls.Add(Me.barDockControlLeft)
        Me.BM.DockControls.Add(Me.barDockControlRight)
        Me.BM.Form = Me
        Me.BM.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.popupmenuProjectNew, Me.popupmenuProjectEdit, Me.popupmenuProjectPrint, Me.popupmenuProjectActivate, Me.popupmenuProjectDeactivate, Me.popupmenuProjectCopy, Me.popupmenuProjectDocs, Me.barBtnClose})
        Me.BM.MaxItemId = 16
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
        Me.barDockControlTop.Size = New System.Drawing.Size(1126, 47)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(5, 808)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1126, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(5, 52)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 756)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1131, 52)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 756)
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
        'lblProjectName
        '
        Me.lblProjectName.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblProjectName.Location = New System.Drawing.Point(7, 75)
        Me.lblProjectName.Name = "lblProjectName"
        Me.lblProjectName.Size = New System.Drawing.Size(7, 19)
        Me.lblProjectName.TabIndex = 5
        Me.lblProjectName.Text = "-"
        Me.lblProjectName.Visible = False
        '
        'lblChooseProject
        '
        Me.lblChooseProject.Location = New System.Drawing.Point(7, 25)
        Me.lblChooseProject.Name = "lblChooseProject"
        Me.lblChooseProject.Size = New System.Drawing.Size(89, 13)
        Me.lblChooseProject.TabIndex = 4
        Me.lblChooseProject.Text = "Odaberite projekt:"
        '
        'lookupProject
        '
        Me.lookupProject.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lookupProject.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lookupProject.Location = New System.Drawing.Point(3, 44)
        Me.lookupProject.MenuManager = Me.BM
        Me.lookupProject.Name = "lookupProject"
        Me.lookupProject.Properties.AllowFocused = False
        Me.lookupProject.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lookupProject.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("id", "id", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Default), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("name", "Projekt"), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("description", "Opis", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Default)})
        Me.lookupProject.Properties.DisplayMember = "name"
        Me.lookupProject.Properties.NullText = ""
        Me.lookupProject.Properties.ShowFooter = False
        Me.lookupProject.Properties.ShowHeader = False
        Me.lookupProject.Properties.ShowLines = False
        Me.lookupProject.Properties.ValueMember = "id"
        Me.lookupProject.Size = New System.Drawing.Size(348, 20)
        Me.lookupProject.TabIndex = 1
        '
        'cbProjectActive
        '
        Me.cbProjectActive.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cbProjectActive.Location = New System.Drawing.Point(5, 153)
        Me.cbProjectActive.Name = "cbProjectActive"
        Me.cbProjectActive.Properties.Caption = "Samo aktivni"
        Me.cbProjectActive.Size = New System.Drawing.Size(134, 19)
        Me.cbProjectActive.TabIndex = 2
        '
        'ElreVexPanelControl1
        '
        Me.ElreVexPanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ElreVexPanelControl1.Controls.Add(Me.ElreVexLabelControl4)
        Me.ElreVexPanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.ElreVexPanelControl1.Location = New System.Drawing.Point(5, 52)
        Me.ElreVexPanelControl1.Name = "ElreVexPanelControl1"
        Me.ElreVexPanelControl1.Size = New System.Drawing.Size(1126, 46)
        Me.ElreVexPanelControl1.TabIndex = 220
        '
        'ElreVexLabelControl4
        '
        Me.ElreVexLabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ElreVexLabelControl4.Location = New System.Drawing.Point(3, 6)
        Me.ElreVexLabelControl4.Name = "ElreVexLabelControl4"
        Me.ElreVexLabelControl4.Size = New System.Drawing.Size(208, 33)
        Me.ElreVexLabelControl4.TabIndex = 209
        Me.ElreVexLabelControl4.Text = "Statistika upitnika"
        '
        'splitContainerMain
        '
        Me.splitContainerMain.Dock = System.Windows.Forms.DockStyle.Top
        Me.splitContainerMain.Location = New System.Drawing.Point(5, 98)
        Me.splitContainerMain.Name = "splitContainerMain"
        '
        'splitContainerMain.Panel1
        '
        Me.splitContainerMain.Panel1.Controls.Add(Me.groupProjekt)
        Me.splitContainerMain.Panel1.Text = "Panel1"
        '
        'splitContainerMain.Panel2
        '
        Me.splitContainerMain.Panel2.Controls.Add(Me.groupFilter)
        Me.splitContainerMain.Panel2.Text = "Panel2"
        Me.splitContainerMain.Size = New System.Drawing.Size(1126, 176)
        Me.splitContainerMain.SplitterPosition = 356
        Me.splitContainerMain.TabIndex = 226
        Me.splitContainerMain.Text = "SplitContainerControl1"
        '
        'groupFilter
        '
        Me.groupFilter.Controls.Add(Me.FilterControl)
        Me.groupFilter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.groupFilter.Location = New System.Drawing.Point(0, 0)
        Me.groupFilter.Name = "groupFilter"
        Me.groupFilter.Size = New System.Drawing.Size(765, 176)
        Me.groupFilter.TabIndex = 4
        Me.groupFilter.Text = "Filter"
        '
        'SplitterControl2
        '
        Me.SplitterControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.SplitterControl2.Location = New System.Drawing.Point(5, 274)
        Me.SplitterControl2.Name = "SplitterControl2"
        Me.SplitterControl2.Size = New System.Drawing.Size(1126, 5)
        Me.SplitterControl2.TabIndex = 227
        Me.SplitterControl2.TabStop = False
        '
        'frmStatisticsSurvey
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1136, 813)
        Me.Controls.Add(Me.ElreVexGroupControl6)
        Me.Controls.Add(Me.SplitterControl2)
        Me.Controls.Add(Me.splitContainerMain)
        Me.Controls.Add(Me.ElreVexPanelControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "frmStatisticsSurvey"
        Me.Padding = New System.Windows.Forms.Padding(5)
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "Statistika upitnika"
        CType(Me.ElreVexGroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexGroupControl6.ResumeLayout(False)
        CType(Me.panelGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelGrid.ResumeLayout(False)
        CType(Me.SurveyStatisticsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SurveyStatisticsView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProjectHyperlinkEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.panelInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelInfo.ResumeLayout(False)
        CType(Me.ElreVexGroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexGroupControl3.ResumeLayout(False)
        CType(Me.ElreVexGroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexGroupControl2.ResumeLayout(False)
        Me.ElreVexGroupControl2.PerformLayout()
        CType(Me.groupProjekt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupProjekt.ResumeLayout(False)
        Me.groupProjekt.PerformLayout()
        CType(Me.memoEditDescription.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lookupProject.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbProjectActive.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexPanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexPanelControl1.ResumeLayout(False)
        Me.ElreVexPanelControl1.PerformLayout()
        CType(Me.splitContainerMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.splitContainerMain.ResumeLayout(False)
        CType(Me.groupFilter, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupFilter.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents groupProjekt As ObdaBex.Workspace.ElreVexGroupControl
    Friend WithEvents cbProjectActive As ObdaBex.Workspace.ElreVexCheckEdit
    Friend WithEvents ElreVexGroupControl6 As ObdaBex.Workspace.ElreVexGroupControl
    Friend WithEvents ElreVexGroupControl3 As ObdaBex.Workspace.ElreVexGroupControl
    Friend WithEvents ElreVexGroupControl2 As ObdaBex.Workspace.ElreVexGroupControl
    Friend WithEvents lblCountSelected As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents lblSurveyCount As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents lblCountSelectedlbl As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents lblSurveyCountlbl As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents SurveyStatisticsGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents SurveyStatisticsView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ProjectHyperlinkEdit As DevExpress.XtraEditors.Repository.RepositoryItemHyperLinkEdit
    Friend WithEvents panelInfo As ObdaBex.Workspace.ElreVexPanelControl
    Friend WithEvents panelGrid As ObdaBex.Workspace.ElreVexPanelControl
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents BM As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents barBtnClose As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents popupmenuProjectNew As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents popupmenuProjectEdit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents popupmenuProjectPrint As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents popupmenuProjectActivate As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents popupmenuProjectDeactivate As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents popupmenuProjectCopy As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents popupmenuProjectDocs As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ElreVexPanelControl1 As ObdaBex.Workspace.ElreVexPanelControl
    Friend WithEvents ElreVexLabelControl4 As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents FilterControl As ObdaBex.Workspace.ElreVexFilterControl
    Friend WithEvents SplitterControl2 As DevExpress.XtraEditors.SplitterControl
    Friend WithEvents splitContainerMain As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents btnPrint As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents groupFilter As ObdaBex.Workspace.ElreVexGroupControl
    Friend WithEvents lookupProject As ObdaBex.Workspace.ElreVexLookUpEdit
    Friend WithEvents lblChooseProject As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents lblColumnCount As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents ElreVexSpaceLabel1 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents lblProjectName As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents memoEditDescription As ObdaBex.Workspace.ElreVexMemoEdit
End Class
