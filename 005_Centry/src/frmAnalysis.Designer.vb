<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAnalysis
    Inherits ObdaBex.Workspace.ElreVexSearchForm

    'Overrides za brisanje na nivou Dispose-a
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Objekt komponenti forma je potreban za Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NAPOMENA: slijedeća procedura je potrebna za Windows Form Designer
    'Možete je mijenjati koristeći Windows Form Designer.  
    'Nemojte to mijenjati koristeći editor koda.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAnalysis))
        Me.xtraTabAnalysis = New ObdaBex.Workspace.ElreVexXtraTabControl()
        Me.xtpAnalysisProject = New DevExpress.XtraTab.XtraTabPage()
        Me.splitContainerAnalysis = New DevExpress.XtraEditors.SplitContainerControl()
        Me.groupBIProject = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.treeList = New ObdaBex.Workspace.ElreVexTreeList()
        Me.TreeListColumn1 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.TreeListColumn2 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.tlColType = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.TreeListColumn3 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.TreeListColumn4 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.repItemImageCombo = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.ImageCollection1 = New DevExpress.Utils.ImageCollection(Me.components)
        Me.standAloneBarControlBIProject = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.groupLayout = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.gridProjectStatLayout = New DevExpress.XtraGrid.GridControl()
        Me.viewProjectStatLayout = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.standaloneBarLayout = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.panelSplit = New DevExpress.XtraEditors.PanelControl()
        Me.xtpAnalysisSurvey = New DevExpress.XtraTab.XtraTabPage()
        Me.splitAnalysisSurvey = New DevExpress.XtraEditors.SplitterControl()
        Me.ElreVexGroupControl6 = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.panelGrid = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.gridSurveyStatistics = New DevExpress.XtraGrid.GridControl()
        Me.viewSurveyStatistics = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.panelInfo = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.groupSurveyInfo = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.lblSurveyCount = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.lblSurveyCountlbl = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.splitSurveyTop = New DevExpress.XtraEditors.SplitContainerControl()
        Me.groupSurveyProject = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.ProjectList = New ObdaBex.Workspace.ElreVexListBoxControl()
        Me.cbProjectActive = New ObdaBex.Workspace.ElreVexCheckEdit()
        Me.groupSurveyLayout = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.gridSurveyStatLayout = New DevExpress.XtraGrid.GridControl()
        Me.viewSurveyStatLayout = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.standAloneSurveyLayout = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.barBtnRootFolder = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnChildFolder = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnNewProject = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnProjectUpdate = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnProjectDelete = New DevExpress.XtraBars.BarButtonItem()
        Me.BarStaticItem2 = New DevExpress.XtraBars.BarStaticItem()
        Me.barBtnProjectPrint = New DevExpress.XtraBars.BarButtonItem()
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.barBtnNewLayout = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnLoadLayout = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnDeleteLayout = New DevExpress.XtraBars.BarButtonItem()
        Me.BarStaticItem3 = New DevExpress.XtraBars.BarStaticItem()
        Me.barBtnPrintLayout = New DevExpress.XtraBars.BarButtonItem()
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.barBtnSurveyNewLayout = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnSurveyLoadLayout = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnSurveyDeleteLayout = New DevExpress.XtraBars.BarButtonItem()
        Me.BarStaticItem4 = New DevExpress.XtraBars.BarStaticItem()
        Me.barBtnSurveyLayoutPrint = New DevExpress.XtraBars.BarButtonItem()
        Me.Bar4 = New DevExpress.XtraBars.Bar()
        Me.barBtnClose = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.barBtnContextRootFolder = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnContextSubFolder = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnContextProject = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnContextUpdate = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnContextDelete = New DevExpress.XtraBars.BarButtonItem()
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem()
        Me.barBtnContextExpand = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnContextCollapse = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnContextExpandAll = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnContextCollapseAll = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnContextProjectNewLayout = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnContextProjectLoadLayout = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnContextProjectDeleteLayout = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnContextSurveyNewLayout = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnContextSurveyUpdateLayout = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnContextSurveyDeleteLayout = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnContextProjectLayoutPrint = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnContextSurveyLayoutPrint = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnContextNewLayout = New DevExpress.XtraBars.BarButtonItem()
        Me.popUpMenuContextTreeList = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.popUpContextProjectLayout = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.popUpContextSurveyLayout = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.ElreVexPanelControl1 = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.ElreVexLabelControl4 = New ObdaBex.Workspace.ElreVexLabelControl()
        CType(Me.xtraTabAnalysis, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xtraTabAnalysis.SuspendLayout()
        Me.xtpAnalysisProject.SuspendLayout()
        CType(Me.splitContainerAnalysis, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.splitContainerAnalysis.SuspendLayout()
        CType(Me.groupBIProject, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupBIProject.SuspendLayout()
        CType(Me.treeList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.repItemImageCombo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.groupLayout, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupLayout.SuspendLayout()
        CType(Me.gridProjectStatLayout, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.viewProjectStatLayout, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.panelSplit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xtpAnalysisSurvey.SuspendLayout()
        CType(Me.ElreVexGroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexGroupControl6.SuspendLayout()
        CType(Me.panelGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelGrid.SuspendLayout()
        CType(Me.gridSurveyStatistics, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.viewSurveyStatistics, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.panelInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelInfo.SuspendLayout()
        CType(Me.groupSurveyInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupSurveyInfo.SuspendLayout()
        CType(Me.splitSurveyTop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.splitSurveyTop.SuspendLayout()
        CType(Me.groupSurveyProject, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupSurveyProject.SuspendLayout()
        CType(Me.ProjectList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbProjectActive.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.groupSurveyLayout, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupSurveyLayout.SuspendLayout()
        CType(Me.gridSurveyStatLayout, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.viewSurveyStatLayout, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.popUpMenuContextTreeList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.popUpContextProjectLayout, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.popUpContextSurveyLayout, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexPanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexPanelControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'xtraTabAnalysis
        '
        Me.xtraTabAnalysis.Dock = System.Windows.Forms.DockStyle.Fill
        Me.xtraTabAnalysis.Location = New System.Drawing.Point(5, 98)
        Me.xtraTabAnalysis.Name = "xtraTabAnalysis"
        Me.xtraTabAnalysis.Padding = New System.Windows.Forms.Padding(10)
        Me.xtraTabAnalysis.SelectedTabPage = Me.xtpAnalysisProject
        Me.xtraTabAnalysis.Size = New System.Drawing.Size(1051, 593)
        Me.xtraTabAnalysis.TabIndex = 0
        Me.xtraTabAnalysis.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.xtpAnalysisProject, Me.xtpAnalysisSurvey})
        '
        'xtpAnalysisProject
        '
        Me.xtpAnalysisProject.Controls.Add(Me.splitContainerAnalysis)
        Me.xtpAnalysisProject.Controls.Add(Me.panelSplit)
        Me.xtpAnalysisProject.Name = "xtpAnalysisProject"
        Me.xtpAnalysisProject.Padding = New System.Windows.Forms.Padding(4)
        Me.xtpAnalysisProject.Size = New System.Drawing.Size(1045, 565)
        Me.xtpAnalysisProject.Text = "Analiza projekata"
        '
        'splitContainerAnalysis
        '
        Me.splitContainerAnalysis.Dock = System.Windows.Forms.DockStyle.Fill
        Me.splitContainerAnalysis.Location = New System.Drawing.Point(6, 4)
        Me.splitContainerAnalysis.Name = "splitContainerAnalysis"
        '
        'splitContainerAnalysis.Panel1
        '
        Me.splitContainerAnalysis.Panel1.Controls.Add(Me.groupBIProject)
        Me.splitContainerAnalysis.Panel1.Text = "Panel1"
        '
        'splitContainerAnalysis.Panel2
        '
        Me.splitContainerAnalysis.Panel2.Controls.Add(Me.groupLayout)
        Me.splitContainerAnalysis.Panel2.Text = "Panel2"
        Me.splitContainerAnalysis.Size = New System.Drawing.Size(1035, 557)
        Me.splitContainerAnalysis.SplitterPosition = 556
        Me.splitContainerAnalysis.TabIndex = 3
        Me.splitContainerAnalysis.Text = "SplitContainerControl1"
        '
        'groupBIProject
        '
        Me.groupBIProject.Controls.Add(Me.treeList)
        Me.groupBIProject.Controls.Add(Me.standAloneBarControlBIProject)
        Me.groupBIProject.Dock = System.Windows.Forms.DockStyle.Fill
        Me.groupBIProject.Location = New System.Drawing.Point(0, 0)
        Me.groupBIProject.Name = "groupBIProject"
        Me.groupBIProject.Size = New System.Drawing.Size(556, 557)
        Me.groupBIProject.TabIndex = 0
        Me.groupBIProject.Text = "BI projekti"
        '
        'treeList
        '
        Me.treeList.Columns.AddRange(New DevExpress.XtraTreeList.Columns.TreeListColumn() {Me.TreeListColumn1, Me.TreeListColumn2, Me.tlColType, Me.TreeListColumn3, Me.TreeListColumn4})
        Me.treeList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.treeList.ImageIndexFieldName = "image"
        Me.treeList.KeyFieldName = "id"
        Me.treeList.Location = New System.Drawing.Point(2, 70)
        Me.treeList.Name = "treeList"
        Me.treeList.OptionsBehavior.Editable = False
        Me.treeList.OptionsFilter.AllowColumnMRUFilterList = False
        Me.treeList.OptionsFilter.AllowFilterEditor = False
        Me.treeList.OptionsFilter.AllowMRUFilterList = False
        Me.treeList.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.treeList.OptionsView.ShowHorzLines = False
        Me.treeList.OptionsView.ShowIndicator = False
        Me.treeList.OptionsView.ShowVertLines = False
        Me.treeList.ParentFieldName = "parent_id"
        Me.treeList.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.repItemImageCombo})
        Me.treeList.SelectImageList = Me.ImageCollection1
        Me.treeList.Size = New System.Drawing.Size(552, 485)
        Me.treeList.StateImageList = Me.ImageCollection1
        Me.treeList.TabIndex = 0
        '
        'TreeListColumn1
        '
        Me.TreeListColumn1.Caption = "id"
        Me.TreeListColumn1.FieldName = "id"
        Me.TreeListColumn1.Name = "TreeListColumn1"
        Me.TreeListColumn1.Width = 74
        '
        'TreeListColumn2
        '
        Me.TreeListColumn2.Caption = "parent_id"
        Me.TreeListColumn2.FieldName = "parent_id"
        Me.TreeListColumn2.Name = "TreeListColumn2"
        '
        'tlColType
        '
        Me.tlColType.Caption = "type"
        Me.tlColType.FieldName = "type"
        Me.tlColType.Name = "tlColType"
        '
        'TreeListColumn3
        '
        Me.TreeListColumn3.Caption = "Naziv"
        Me.TreeListColumn3.FieldName = "name"
        Me.TreeListColumn3.MinWidth = 49
        Me.TreeListColumn3.Name = "TreeListColumn3"
        Me.TreeListColumn3.Visible = True
        Me.TreeListColumn3.VisibleIndex = 0
        Me.TreeListColumn3.Width = 505
        '
        'TreeListColumn4
        '
        Me.TreeListColumn4.Caption = "sql_query"
        Me.TreeListColumn4.FieldName = "sql_query"
        Me.TreeListColumn4.Name = "TreeListColumn4"
        '
        'repItemImageCombo
        '
        Me.repItemImageCombo.AutoHeight = False
        Me.repItemImageCombo.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.repItemImageCombo.Name = "repItemImageCombo"
        '
        'ImageCollection1
        '
        Me.ImageCollection1.ImageStream = CType(resources.GetObject("ImageCollection1.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.ImageCollection1.Images.SetKeyName(0, "folder.ico")
        Me.ImageCollection1.Images.SetKeyName(1, "Arrioch-Office-Dock-Color-MS-Excel.ico")
        '
        'standAloneBarControlBIProject
        '
        Me.standAloneBarControlBIProject.CausesValidation = False
        Me.standAloneBarControlBIProject.Dock = System.Windows.Forms.DockStyle.Top
        Me.standAloneBarControlBIProject.Location = New System.Drawing.Point(2, 21)
        Me.standAloneBarControlBIProject.Name = "standAloneBarControlBIProject"
        Me.standAloneBarControlBIProject.Size = New System.Drawing.Size(552, 49)
        Me.standAloneBarControlBIProject.Text = "StandaloneBarDockControl1"
        '
        'groupLayout
        '
        Me.groupLayout.Controls.Add(Me.gridProjectStatLayout)
        Me.groupLayout.Controls.Add(Me.standaloneBarLayout)
        Me.groupLayout.Dock = System.Windows.Forms.DockStyle.Fill
        Me.groupLayout.Location = New System.Drawing.Point(0, 0)
        Me.groupLayout.Name = "groupLayout"
        Me.groupLayout.Size = New System.Drawing.Size(474, 557)
        Me.groupLayout.TabIndex = 1
        Me.groupLayout.Text = "Layout"
        '
        'gridProjectStatLayout
        '
        Me.gridProjectStatLayout.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gridProjectStatLayout.Location = New System.Drawing.Point(2, 70)
        Me.gridProjectStatLayout.MainView = Me.viewProjectStatLayout
        Me.gridProjectStatLayout.Name = "gridProjectStatLayout"
        Me.gridProjectStatLayout.Size = New System.Drawing.Size(470, 485)
        Me.gridProjectStatLayout.TabIndex = 19
        Me.gridProjectStatLayout.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.viewProjectStatLayout})
        '
        'viewProjectStatLayout
        '
        Me.viewProjectStatLayout.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn4, Me.GridColumn5})
        Me.viewProjectStatLayout.DetailTabHeaderLocation = DevExpress.XtraTab.TabHeaderLocation.Bottom
        Me.viewProjectStatLayout.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.viewProjectStatLayout.GridControl = Me.gridProjectStatLayout
        Me.viewProjectStatLayout.Name = "viewProjectStatLayout"
        Me.viewProjectStatLayout.OptionsBehavior.Editable = False
        Me.viewProjectStatLayout.OptionsBehavior.ReadOnly = True
        Me.viewProjectStatLayout.OptionsCustomization.AllowFilter = False
        Me.viewProjectStatLayout.OptionsFilter.AllowColumnMRUFilterList = False
        Me.viewProjectStatLayout.OptionsFilter.AllowFilterEditor = False
        Me.viewProjectStatLayout.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.viewProjectStatLayout.OptionsFilter.AllowMRUFilterList = False
        Me.viewProjectStatLayout.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.viewProjectStatLayout.OptionsSelection.MultiSelect = True
        Me.viewProjectStatLayout.OptionsView.ShowGroupPanel = False
        Me.viewProjectStatLayout.OptionsView.ShowIndicator = False
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "id"
        Me.GridColumn4.FieldName = "id"
        Me.GridColumn4.Name = "GridColumn4"
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Naziv"
        Me.GridColumn5.FieldName = "name"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 0
        '
        'standaloneBarLayout
        '
        Me.standaloneBarLayout.CausesValidation = False
        Me.standaloneBarLayout.Dock = System.Windows.Forms.DockStyle.Top
        Me.standaloneBarLayout.Location = New System.Drawing.Point(2, 21)
        Me.standaloneBarLayout.Name = "standaloneBarLayout"
        Me.standaloneBarLayout.Size = New System.Drawing.Size(470, 49)
        Me.standaloneBarLayout.Text = "StandaloneBarDockControl1"
        '
        'panelSplit
        '
        Me.panelSplit.Dock = System.Windows.Forms.DockStyle.Left
        Me.panelSplit.Location = New System.Drawing.Point(4, 4)
        Me.panelSplit.Name = "panelSplit"
        Me.panelSplit.Size = New System.Drawing.Size(2, 557)
        Me.panelSplit.TabIndex = 2
        '
        'xtpAnalysisSurvey
        '
        Me.xtpAnalysisSurvey.Controls.Add(Me.splitAnalysisSurvey)
        Me.xtpAnalysisSurvey.Controls.Add(Me.ElreVexGroupControl6)
        Me.xtpAnalysisSurvey.Controls.Add(Me.splitSurveyTop)
        Me.xtpAnalysisSurvey.Name = "xtpAnalysisSurvey"
        Me.xtpAnalysisSurvey.Size = New System.Drawing.Size(1045, 565)
        Me.xtpAnalysisSurvey.Text = "Analiza upitnika"
        '
        'splitAnalysisSurvey
        '
        Me.splitAnalysisSurvey.Dock = System.Windows.Forms.DockStyle.Top
        Me.splitAnalysisSurvey.Location = New System.Drawing.Point(0, 353)
        Me.splitAnalysisSurvey.Name = "splitAnalysisSurvey"
        Me.splitAnalysisSurvey.Size = New System.Drawing.Size(1045, 5)
        Me.splitAnalysisSurvey.TabIndex = 6
        Me.splitAnalysisSurvey.TabStop = False
        '
        'ElreVexGroupControl6
        '
        Me.ElreVexGroupControl6.Controls.Add(Me.panelGrid)
        Me.ElreVexGroupControl6.Controls.Add(Me.panelInfo)
        Me.ElreVexGroupControl6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ElreVexGroupControl6.Location = New System.Drawing.Point(0, 353)
        Me.ElreVexGroupControl6.Name = "ElreVexGroupControl6"
        Me.ElreVexGroupControl6.Size = New System.Drawing.Size(1045, 212)
        Me.ElreVexGroupControl6.TabIndex = 5
        Me.ElreVexGroupControl6.Text = "Statistika upitnika"
        '
        'panelGrid
        '
        Me.panelGrid.Controls.Add(Me.gridSurveyStatistics)
        Me.panelGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panelGrid.Location = New System.Drawing.Point(2, 21)
        Me.panelGrid.Name = "panelGrid"
        Me.panelGrid.Size = New System.Drawing.Size(843, 189)
        Me.panelGrid.TabIndex = 18
        '
        'gridSurveyStatistics
        '
        Me.gridSurveyStatistics.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gridSurveyStatistics.Location = New System.Drawing.Point(2, 2)
        Me.gridSurveyStatistics.MainView = Me.viewSurveyStatistics
        Me.gridSurveyStatistics.Name = "gridSurveyStatistics"
        Me.gridSurveyStatistics.Size = New System.Drawing.Size(839, 185)
        Me.gridSurveyStatistics.TabIndex = 17
        Me.gridSurveyStatistics.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.viewSurveyStatistics})
        '
        'viewSurveyStatistics
        '
        Me.viewSurveyStatistics.DetailTabHeaderLocation = DevExpress.XtraTab.TabHeaderLocation.Bottom
        Me.viewSurveyStatistics.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.viewSurveyStatistics.GridControl = Me.gridSurveyStatistics
        Me.viewSurveyStatistics.Name = "viewSurveyStatistics"
        Me.viewSurveyStatistics.OptionsBehavior.Editable = False
        Me.viewSurveyStatistics.OptionsBehavior.ReadOnly = True
        Me.viewSurveyStatistics.OptionsCustomization.AllowFilter = False
        Me.viewSurveyStatistics.OptionsFilter.AllowColumnMRUFilterList = False
        Me.viewSurveyStatistics.OptionsFilter.AllowFilterEditor = False
        Me.viewSurveyStatistics.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.viewSurveyStatistics.OptionsFilter.AllowMRUFilterList = False
        Me.viewSurveyStatistics.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.viewSurveyStatistics.OptionsSelection.MultiSelect = True
        Me.viewSurveyStatistics.OptionsView.EnableAppearanceEvenRow = True
        Me.viewSurveyStatistics.OptionsView.EnableAppearanceOddRow = True
        Me.viewSurveyStatistics.OptionsView.ShowGroupPanel = False
        Me.viewSurveyStatistics.OptionsView.ShowIndicator = False
        '
        'panelInfo
        '
        Me.panelInfo.Controls.Add(Me.groupSurveyInfo)
        Me.panelInfo.Dock = System.Windows.Forms.DockStyle.Right
        Me.panelInfo.Location = New System.Drawing.Point(845, 21)
        Me.panelInfo.Name = "panelInfo"
        Me.panelInfo.Size = New System.Drawing.Size(198, 189)
        Me.panelInfo.TabIndex = 216
        '
        'groupSurveyInfo
        '
        Me.groupSurveyInfo.Controls.Add(Me.lblSurveyCount)
        Me.groupSurveyInfo.Controls.Add(Me.lblSurveyCountlbl)
        Me.groupSurveyInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.groupSurveyInfo.Location = New System.Drawing.Point(2, 2)
        Me.groupSurveyInfo.Name = "groupSurveyInfo"
        Me.groupSurveyInfo.Size = New System.Drawing.Size(194, 185)
        Me.groupSurveyInfo.TabIndex = 14
        Me.groupSurveyInfo.Text = "Informacije"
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
        'lblSurveyCountlbl
        '
        Me.lblSurveyCountlbl.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblSurveyCountlbl.FillEmptySpace = True
        Me.lblSurveyCountlbl.Location = New System.Drawing.Point(5, 30)
        Me.lblSurveyCountlbl.Name = "lblSurveyCountlbl"
        Me.lblSurveyCountlbl.Size = New System.Drawing.Size(135, 13)
        Me.lblSurveyCountlbl.TabIndex = 115
        Me.lblSurveyCountlbl.Text = "Broj upitnika"
        '
        'splitSurveyTop
        '
        Me.splitSurveyTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.splitSurveyTop.Location = New System.Drawing.Point(0, 0)
        Me.splitSurveyTop.Name = "splitSurveyTop"
        '
        'splitSurveyTop.Panel1
        '
        Me.splitSurveyTop.Panel1.Controls.Add(Me.groupSurveyProject)
        Me.splitSurveyTop.Panel1.Text = "Panel1"
        '
        'splitSurveyTop.Panel2
        '
        Me.splitSurveyTop.Panel2.Controls.Add(Me.groupSurveyLayout)
        Me.splitSurveyTop.Panel2.Text = "Panel2"
        Me.splitSurveyTop.Size = New System.Drawing.Size(1045, 353)
        Me.splitSurveyTop.SplitterPosition = 463
        Me.splitSurveyTop.TabIndex = 4
        Me.splitSurveyTop.Text = "SplitContainerControl1"
        '
        'groupSurveyProject
        '
        Me.groupSurveyProject.Controls.Add(Me.ProjectList)
        Me.groupSurveyProject.Controls.Add(Me.cbProjectActive)
        Me.groupSurveyProject.Dock = System.Windows.Forms.DockStyle.Fill
        Me.groupSurveyProject.Location = New System.Drawing.Point(0, 0)
        Me.groupSurveyProject.Name = "groupSurveyProject"
        Me.groupSurveyProject.Size = New System.Drawing.Size(463, 353)
        Me.groupSurveyProject.TabIndex = 2
        Me.groupSurveyProject.Text = "Projekt"
        '
        'ProjectList
        '
        Me.ProjectList.DisplayMember = "name"
        Me.ProjectList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ProjectList.Location = New System.Drawing.Point(2, 21)
        Me.ProjectList.Name = "ProjectList"
        Me.ProjectList.Size = New System.Drawing.Size(459, 311)
        Me.ProjectList.TabIndex = 2
        Me.ProjectList.ValueMember = "id"
        '
        'cbProjectActive
        '
        Me.cbProjectActive.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.cbProjectActive.Location = New System.Drawing.Point(2, 332)
        Me.cbProjectActive.Name = "cbProjectActive"
        Me.cbProjectActive.Properties.Caption = "Samo aktivni"
        Me.cbProjectActive.Size = New System.Drawing.Size(459, 19)
        Me.cbProjectActive.TabIndex = 1
        '
        'groupSurveyLayout
        '
        Me.groupSurveyLayout.Controls.Add(Me.gridSurveyStatLayout)
        Me.groupSurveyLayout.Controls.Add(Me.standAloneSurveyLayout)
        Me.groupSurveyLayout.Dock = System.Windows.Forms.DockStyle.Fill
        Me.groupSurveyLayout.Location = New System.Drawing.Point(0, 0)
        Me.groupSurveyLayout.Name = "groupSurveyLayout"
        Me.groupSurveyLayout.Size = New System.Drawing.Size(577, 353)
        Me.groupSurveyLayout.TabIndex = 3
        Me.groupSurveyLayout.Text = "Layout"
        '
        'gridSurveyStatLayout
        '
        Me.gridSurveyStatLayout.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gridSurveyStatLayout.Location = New System.Drawing.Point(2, 68)
        Me.gridSurveyStatLayout.MainView = Me.viewSurveyStatLayout
        Me.gridSurveyStatLayout.Name = "gridSurveyStatLayout"
        Me.gridSurveyStatLayout.Size = New System.Drawing.Size(573, 283)
        Me.gridSurveyStatLayout.TabIndex = 18
        Me.gridSurveyStatLayout.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.viewSurveyStatLayout})
        '
        'viewSurveyStatLayout
        '
        Me.viewSurveyStatLayout.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2})
        Me.viewSurveyStatLayout.DetailTabHeaderLocation = DevExpress.XtraTab.TabHeaderLocation.Bottom
        Me.viewSurveyStatLayout.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.viewSurveyStatLayout.GridControl = Me.gridSurveyStatLayout
        Me.viewSurveyStatLayout.Name = "viewSurveyStatLayout"
        Me.viewSurveyStatLayout.OptionsBehavior.Editable = False
        Me.viewSurveyStatLayout.OptionsBehavior.ReadOnly = True
        Me.viewSurveyStatLayout.OptionsCustomization.AllowFilter = False
        Me.viewSurveyStatLayout.OptionsFilter.AllowColumnMRUFilterList = False
        Me.viewSurveyStatLayout.OptionsFilter.AllowFilterEditor = False
        Me.viewSurveyStatLayout.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.viewSurveyStatLayout.OptionsFilter.AllowMRUFilterList = False
        Me.viewSurveyStatLayout.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.viewSurveyStatLayout.OptionsSelection.MultiSelect = True
        Me.viewSurveyStatLayout.OptionsView.EnableAppearanceEvenRow = True
        Me.viewSurveyStatLayout.OptionsView.EnableAppearanceOddRow = True
        Me.viewSurveyStatLayout.OptionsView.ShowGroupPanel = False
        Me.viewSurveyStatLayout.OptionsView.ShowIndicator = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "id"
        Me.GridColumn1.FieldName = "id"
        Me.GridColumn1.Name = "GridColumn1"
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Naziv"
        Me.GridColumn2.FieldName = "name"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 0
        '
        'standAloneSurveyLayout
        '
        Me.standAloneSurveyLayout.CausesValidation = False
        Me.standAloneSurveyLayout.Dock = System.Windows.Forms.DockStyle.Top
        Me.standAloneSurveyLayout.Location = New System.Drawing.Point(2, 21)
        Me.standAloneSurveyLayout.Name = "standAloneSurveyLayout"
        Me.standAloneSurveyLayout.Size = New System.Drawing.Size(573, 47)
        Me.standAloneSurveyLayout.Text = "StandaloneBarDockControl1"
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1, Me.Bar2, Me.Bar3, Me.Bar4})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.DockControls.Add(Me.standAloneBarControlBIProject)
        Me.BarManager1.DockControls.Add(Me.standaloneBarLayout)
        Me.BarManager1.DockControls.Add(Me.standAloneSurveyLayout)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.barBtnNewProject, Me.barBtnRootFolder, Me.barBtnChildFolder, Me.barBtnProjectDelete, Me.barBtnProjectUpdate, Me.barBtnNewLayout, Me.barBtnLoadLayout, Me.barBtnSurveyNewLayout, Me.barBtnSurveyLoadLayout, Me.barBtnDeleteLayout, Me.barBtnSurveyDeleteLayout, Me.barBtnContextRootFolder, Me.barBtnContextSubFolder, Me.barBtnContextProject, Me.barBtnContextUpdate, Me.barBtnContextDelete, Me.BarStaticItem1, Me.barBtnContextExpand, Me.barBtnContextCollapse, Me.barBtnContextExpandAll, Me.barBtnContextCollapseAll, Me.barBtnContextProjectNewLayout, Me.barBtnContextProjectLoadLayout, Me.barBtnContextProjectDeleteLayout, Me.barBtnContextSurveyNewLayout, Me.barBtnContextSurveyUpdateLayout, Me.barBtnContextSurveyDeleteLayout, Me.barBtnProjectPrint, Me.BarStaticItem2, Me.BarStaticItem3, Me.barBtnPrintLayout, Me.barBtnContextProjectLayoutPrint, Me.barBtnSurveyLayoutPrint, Me.BarStaticItem4, Me.barBtnContextSurveyLayoutPrint, Me.barBtnContextNewLayout, Me.barBtnClose})
        Me.BarManager1.MaxItemId = 40
        '
        'Bar1
        '
        Me.Bar1.BarName = "Custom 2"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.barBtnRootFolder, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.barBtnChildFolder, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.barBtnNewProject, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.barBtnProjectUpdate, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.barBtnProjectDelete, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(Me.BarStaticItem2), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.barBtnProjectPrint, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
        Me.Bar1.OptionsBar.AllowQuickCustomization = False
        Me.Bar1.OptionsBar.DisableCustomization = True
        Me.Bar1.OptionsBar.DrawDragBorder = False
        Me.Bar1.OptionsBar.UseWholeRow = True
        Me.Bar1.StandaloneBarDockControl = Me.standAloneBarControlBIProject
        Me.Bar1.Text = "Custom 2"
        '
        'barBtnRootFolder
        '
        Me.barBtnRootFolder.Caption = "Početni folder"
        Me.barBtnRootFolder.Glyph = My.Resources.Resources.add_folder_32
        Me.barBtnRootFolder.Id = 3
        Me.barBtnRootFolder.Name = "barBtnRootFolder"
        '
        'barBtnChildFolder
        '
        Me.barBtnChildFolder.Caption = "Folder"
        Me.barBtnChildFolder.Glyph = My.Resources.Resources.add_folder_32
        Me.barBtnChildFolder.Id = 4
        Me.barBtnChildFolder.Name = "barBtnChildFolder"
        '
        'barBtnNewProject
        '
        Me.barBtnNewProject.Caption = "Projekt"
        Me.barBtnNewProject.Glyph = My.Resources.Resources.project_32
        Me.barBtnNewProject.Id = 2
        Me.barBtnNewProject.Name = "barBtnNewProject"
        '
        'barBtnProjectUpdate
        '
        Me.barBtnProjectUpdate.Caption = "Ažuriraj"
        Me.barBtnProjectUpdate.Glyph = My.Resources.Resources.note_edit_32
        Me.barBtnProjectUpdate.Id = 6
        Me.barBtnProjectUpdate.Name = "barBtnProjectUpdate"
        '
        'barBtnProjectDelete
        '
        Me.barBtnProjectDelete.Caption = "Obriši"
        Me.barBtnProjectDelete.Glyph = My.Resources.Resources.note_delete_32
        Me.barBtnProjectDelete.Id = 5
        Me.barBtnProjectDelete.Name = "barBtnProjectDelete"
        '
        'BarStaticItem2
        '
        Me.BarStaticItem2.Id = 31
        Me.BarStaticItem2.Name = "BarStaticItem2"
        Me.BarStaticItem2.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'barBtnProjectPrint
        '
        Me.barBtnProjectPrint.Caption = "Ispis"
        Me.barBtnProjectPrint.Glyph = My.Resources.Resources.printer_32
        Me.barBtnProjectPrint.Id = 30
        Me.barBtnProjectPrint.Name = "barBtnProjectPrint"
        '
        'Bar2
        '
        Me.Bar2.BarName = "Custom 3"
        Me.Bar2.DockCol = 0
        Me.Bar2.DockRow = 0
        Me.Bar2.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.Bar2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.barBtnNewLayout, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.barBtnLoadLayout, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.barBtnDeleteLayout, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(Me.BarStaticItem3), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.barBtnPrintLayout, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
        Me.Bar2.OptionsBar.AllowQuickCustomization = False
        Me.Bar2.OptionsBar.DisableCustomization = True
        Me.Bar2.OptionsBar.DrawDragBorder = False
        Me.Bar2.OptionsBar.UseWholeRow = True
        Me.Bar2.StandaloneBarDockControl = Me.standaloneBarLayout
        Me.Bar2.Text = "Custom 3"
        '
        'barBtnNewLayout
        '
        Me.barBtnNewLayout.Caption = "Novi izvještaj"
        Me.barBtnNewLayout.Glyph = My.Resources.Resources.chart_add_32
        Me.barBtnNewLayout.Id = 7
        Me.barBtnNewLayout.Name = "barBtnNewLayout"
        '
        'barBtnLoadLayout
        '
        Me.barBtnLoadLayout.Caption = "Učitaj izvještaj"
        Me.barBtnLoadLayout.Glyph = My.Resources.Resources.chart_edit_32
        Me.barBtnLoadLayout.Id = 8
        Me.barBtnLoadLayout.Name = "barBtnLoadLayout"
        '
        'barBtnDeleteLayout
        '
        Me.barBtnDeleteLayout.Caption = "Obriši izvještaj"
        Me.barBtnDeleteLayout.Glyph = My.Resources.Resources.chart_remove_32
        Me.barBtnDeleteLayout.Id = 12
        Me.barBtnDeleteLayout.Name = "barBtnDeleteLayout"
        '
        'BarStaticItem3
        '
        Me.BarStaticItem3.Id = 32
        Me.BarStaticItem3.Name = "BarStaticItem3"
        Me.BarStaticItem3.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'barBtnPrintLayout
        '
        Me.barBtnPrintLayout.Caption = "Ispis"
        Me.barBtnPrintLayout.Glyph = My.Resources.Resources.printer_32
        Me.barBtnPrintLayout.Id = 33
        Me.barBtnPrintLayout.Name = "barBtnPrintLayout"
        '
        'Bar3
        '
        Me.Bar3.BarName = "Custom 4"
        Me.Bar3.DockCol = 0
        Me.Bar3.DockRow = 0
        Me.Bar3.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.barBtnSurveyNewLayout, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.barBtnSurveyLoadLayout, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.barBtnSurveyDeleteLayout, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(Me.BarStaticItem4), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.barBtnSurveyLayoutPrint, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.DisableClose = True
        Me.Bar3.OptionsBar.DisableCustomization = True
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.StandaloneBarDockControl = Me.standAloneSurveyLayout
        Me.Bar3.Text = "Custom 4"
        '
        'barBtnSurveyNewLayout
        '
        Me.barBtnSurveyNewLayout.Caption = "Novi izvještaj"
        Me.barBtnSurveyNewLayout.Glyph = My.Resources.Resources.chart_add_32
        Me.barBtnSurveyNewLayout.Id = 10
        Me.barBtnSurveyNewLayout.Name = "barBtnSurveyNewLayout"
        '
        'barBtnSurveyLoadLayout
        '
        Me.barBtnSurveyLoadLayout.Caption = "Učitaj izvještaj"
        Me.barBtnSurveyLoadLayout.Glyph = My.Resources.Resources.chart_edit_32
        Me.barBtnSurveyLoadLayout.Id = 11
        Me.barBtnSurveyLoadLayout.Name = "barBtnSurveyLoadLayout"
        '
        'barBtnSurveyDeleteLayout
        '
        Me.barBtnSurveyDeleteLayout.Caption = "Obriši izvještaj"
        Me.barBtnSurveyDeleteLayout.Glyph = My.Resources.Resources.chart_remove_32
        Me.barBtnSurveyDeleteLayout.Id = 13
        Me.barBtnSurveyDeleteLayout.Name = "barBtnSurveyDeleteLayout"
        '
        'BarStaticItem4
        '
        Me.BarStaticItem4.Id = 36
        Me.BarStaticItem4.Name = "BarStaticItem4"
        Me.BarStaticItem4.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'barBtnSurveyLayoutPrint
        '
        Me.barBtnSurveyLayoutPrint.Caption = "Ispis"
        Me.barBtnSurveyLayoutPrint.Glyph = My.Resources.Resources.printer_32
        Me.barBtnSurveyLayoutPrint.Id = 35
        Me.barBtnSurveyLayoutPrint.Name = "barBtnSurveyLayoutPrint"
        '
        'Bar4
        '
        Me.Bar4.BarName = "Custom 5"
        Me.Bar4.DockCol = 0
        Me.Bar4.DockRow = 0
        Me.Bar4.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar4.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.barBtnClose, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
        Me.Bar4.OptionsBar.AllowQuickCustomization = False
        Me.Bar4.OptionsBar.DisableClose = True
        Me.Bar4.OptionsBar.DisableCustomization = True
        Me.Bar4.OptionsBar.DrawDragBorder = False
        Me.Bar4.OptionsBar.MultiLine = True
        Me.Bar4.OptionsBar.UseWholeRow = True
        Me.Bar4.Text = "Custom 5"
        '
        'barBtnClose
        '
        Me.barBtnClose.Caption = "Zatvori"
        Me.barBtnClose.Glyph = My.Resources.Resources.exit_32
        Me.barBtnClose.Id = 39
        Me.barBtnClose.Name = "barBtnClose"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(5, 5)
        Me.barDockControlTop.Size = New System.Drawing.Size(1051, 47)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(5, 691)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1051, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(5, 52)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 639)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1056, 52)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 639)
        '
        'barBtnContextRootFolder
        '
        Me.barBtnContextRootFolder.Caption = "Početni folder"
        Me.barBtnContextRootFolder.Glyph = My.Resources.Resources.add_folder_16
        Me.barBtnContextRootFolder.Id = 14
        Me.barBtnContextRootFolder.Name = "barBtnContextRootFolder"
        '
        'barBtnContextSubFolder
        '
        Me.barBtnContextSubFolder.Caption = "Folder"
        Me.barBtnContextSubFolder.Glyph = My.Resources.Resources.add_folder_16
        Me.barBtnContextSubFolder.Id = 15
        Me.barBtnContextSubFolder.Name = "barBtnContextSubFolder"
        '
        'barBtnContextProject
        '
        Me.barBtnContextProject.Caption = "Projekt"
        Me.barBtnContextProject.Glyph = My.Resources.Resources.project_16
        Me.barBtnContextProject.Id = 16
        Me.barBtnContextProject.Name = "barBtnContextProject"
        '
        'barBtnContextUpdate
        '
        Me.barBtnContextUpdate.Caption = "Ažuriraj"
        Me.barBtnContextUpdate.Glyph = My.Resources.Resources.note_edit_16
        Me.barBtnContextUpdate.Id = 17
        Me.barBtnContextUpdate.Name = "barBtnContextUpdate"
        '
        'barBtnContextDelete
        '
        Me.barBtnContextDelete.Caption = "Obriši"
        Me.barBtnContextDelete.Glyph = My.Resources.Resources.note_delete_16
        Me.barBtnContextDelete.Id = 18
        Me.barBtnContextDelete.Name = "barBtnContextDelete"
        '
        'BarStaticItem1
        '
        Me.BarStaticItem1.Id = 19
        Me.BarStaticItem1.Name = "BarStaticItem1"
        Me.BarStaticItem1.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'barBtnContextExpand
        '
        Me.barBtnContextExpand.Caption = "Raširi element"
        Me.barBtnContextExpand.Glyph = My.Resources.Resources.add_16
        Me.barBtnContextExpand.Id = 20
        Me.barBtnContextExpand.Name = "barBtnContextExpand"
        '
        'barBtnContextCollapse
        '
        Me.barBtnContextCollapse.Caption = "Skupi element"
        Me.barBtnContextCollapse.Glyph = My.Resources.Resources.remove_16
        Me.barBtnContextCollapse.Id = 21
        Me.barBtnContextCollapse.Name = "barBtnContextCollapse"
        '
        'barBtnContextExpandAll
        '
        Me.barBtnContextExpandAll.Caption = "Raširi sve elemente"
        Me.barBtnContextExpandAll.Glyph = My.Resources.Resources.add_multi_16
        Me.barBtnContextExpandAll.Id = 22
        Me.barBtnContextExpandAll.Name = "barBtnContextExpandAll"
        '
        'barBtnContextCollapseAll
        '
        Me.barBtnContextCollapseAll.Caption = "Skupi sve elemente"
        Me.barBtnContextCollapseAll.Glyph = My.Resources.Resources.remove_multi_16
        Me.barBtnContextCollapseAll.Id = 23
        Me.barBtnContextCollapseAll.Name = "barBtnContextCollapseAll"
        '
        'barBtnContextProjectNewLayout
        '
        Me.barBtnContextProjectNewLayout.Caption = "Novi izvještaj"
        Me.barBtnContextProjectNewLayout.Glyph = CType(resources.GetObject("barBtnContextProjectNewLayout.Glyph"), System.Drawing.Image)
        Me.barBtnContextProjectNewLayout.Id = 24
        Me.barBtnContextProjectNewLayout.Name = "barBtnContextProjectNewLayout"
        '
        'barBtnContextProjectLoadLayout
        '
        Me.barBtnContextProjectLoadLayout.Caption = "Učitaj izvještaj"
        Me.barBtnContextProjectLoadLayout.Glyph = My.Resources.Resources.chart_edit_16
        Me.barBtnContextProjectLoadLayout.Id = 25
        Me.barBtnContextProjectLoadLayout.Name = "barBtnContextProjectLoadLayout"
        '
        'barBtnContextProjectDeleteLayout
        '
        Me.barBtnContextProjectDeleteLayout.Caption = "Obriši izvještaj"
        Me.barBtnContextProjectDeleteLayout.Glyph = My.Resources.Resources.chart_remove_16
        Me.barBtnContextProjectDeleteLayout.Id = 26
        Me.barBtnContextProjectDeleteLayout.Name = "barBtnContextProjectDeleteLayout"
        '
        'barBtnContextSurveyNewLayout
        '
        Me.barBtnContextSurveyNewLayout.Caption = "Novi izvještaj"
        Me.barBtnContextSurveyNewLayout.Glyph = My.Resources.Resources.chart_add_16
        Me.barBtnContextSurveyNewLayout.Id = 27
        Me.barBtnContextSurveyNewLayout.Name = "barBtnContextSurveyNewLayout"
        '
        'barBtnContextSurveyUpdateLayout
        '
        Me.barBtnContextSurveyUpdateLayout.Caption = "Učitaj izvještaj"
        Me.barBtnContextSurveyUpdateLayout.Glyph = My.Resources.Resources.chart_edit_16
        Me.barBtnContextSurveyUpdateLayout.Id = 28
        Me.barBtnContextSurveyUpdateLayout.Name = "barBtnContextSurveyUpdateLayout"
        '
        'barBtnContextSurveyDeleteLayout
        '
        Me.barBtnContextSurveyDeleteLayout.Caption = "Obriši izvještaj"
        Me.barBtnContextSurveyDeleteLayout.Glyph = My.Resources.Resources.chart_remove_16
        Me.barBtnContextSurveyDeleteLayout.Id = 29
        Me.barBtnContextSurveyDeleteLayout.Name = "barBtnContextSurveyDeleteLayout"
        '
        'barBtnContextProjectLayoutPrint
        '
        Me.barBtnContextProjectLayoutPrint.Caption = "Ispis"
        Me.barBtnContextProjectLayoutPrint.Glyph = My.Resources.Resources.printer_16
        Me.barBtnContextProjectLayoutPrint.Id = 34
        Me.barBtnContextProjectLayoutPrint.Name = "barBtnContextProjectLayoutPrint"
        '
        'barBtnContextSurveyLayoutPrint
        '
        Me.barBtnContextSurveyLayoutPrint.Caption = "Ispis"
        Me.barBtnContextSurveyLayoutPrint.Glyph = My.Resources.Resources.printer_16
        Me.barBtnContextSurveyLayoutPrint.Id = 37
        Me.barBtnContextSurveyLayoutPrint.Name = "barBtnContextSurveyLayoutPrint"
        '
        'barBtnContextNewLayout
        '
        Me.barBtnContextNewLayout.Caption = "Novi izvještaj"
        Me.barBtnContextNewLayout.Glyph = My.Resources.Resources.chart_add_16
        Me.barBtnContextNewLayout.Id = 38
        Me.barBtnContextNewLayout.Name = "barBtnContextNewLayout"
        '
        'popUpMenuContextTreeList
        '
        Me.popUpMenuContextTreeList.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnContextRootFolder), New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnContextSubFolder), New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnContextProject), New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnContextUpdate, True), New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnContextDelete), New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnContextNewLayout, True), New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnContextExpand, True), New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnContextCollapse), New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnContextExpandAll, True), New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnContextCollapseAll)})
        Me.popUpMenuContextTreeList.Manager = Me.BarManager1
        Me.popUpMenuContextTreeList.Name = "popUpMenuContextTreeList"
        '
        'popUpContextProjectLayout
        '
        Me.popUpContextProjectLayout.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnContextProjectNewLayout), New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnContextProjectLoadLayout), New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnContextProjectDeleteLayout), New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnContextProjectLayoutPrint, True)})
        Me.popUpContextProjectLayout.Manager = Me.BarManager1
        Me.popUpContextProjectLayout.Name = "popUpContextProjectLayout"
        '
        'popUpContextSurveyLayout
        '
        Me.popUpContextSurveyLayout.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnContextSurveyNewLayout), New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnContextSurveyUpdateLayout), New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnContextSurveyDeleteLayout), New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnContextSurveyLayoutPrint, True)})
        Me.popUpContextSurveyLayout.Manager = Me.BarManager1
        Me.popUpContextSurveyLayout.Name = "popUpContextSurveyLayout"
        '
        'ElreVexPanelControl1
        '
        Me.ElreVexPanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ElreVexPanelControl1.Controls.Add(Me.ElreVexLabelControl4)
        Me.ElreVexPanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.ElreVexPanelControl1.Location = New System.Drawing.Point(5, 52)
        Me.ElreVexPanelControl1.Name = "ElreVexPanelControl1"
        Me.ElreVexPanelControl1.Size = New System.Drawing.Size(1051, 46)
        Me.ElreVexPanelControl1.TabIndex = 211
        '
        'ElreVexLabelControl4
        '
        Me.ElreVexLabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ElreVexLabelControl4.Location = New System.Drawing.Point(7, 6)
        Me.ElreVexLabelControl4.Name = "ElreVexLabelControl4"
        Me.ElreVexLabelControl4.Size = New System.Drawing.Size(83, 33)
        Me.ElreVexLabelControl4.TabIndex = 209
        Me.ElreVexLabelControl4.Text = "Analiza"
        '
        'frmAnalysis
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1061, 696)
        Me.Controls.Add(Me.xtraTabAnalysis)
        Me.Controls.Add(Me.ElreVexPanelControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.KeyPreview = True
        Me.Name = "frmAnalysis"
        Me.Padding = New System.Windows.Forms.Padding(5)
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "Analiza"
        CType(Me.xtraTabAnalysis, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xtraTabAnalysis.ResumeLayout(False)
        Me.xtpAnalysisProject.ResumeLayout(False)
        CType(Me.splitContainerAnalysis, System.ComponentModel.ISupportInitialize).EndInit()
        Me.splitContainerAnalysis.ResumeLayout(False)
        CType(Me.groupBIProject, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupBIProject.ResumeLayout(False)
        CType(Me.treeList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.repItemImageCombo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.groupLayout, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupLayout.ResumeLayout(False)
        CType(Me.gridProjectStatLayout, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.viewProjectStatLayout, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.panelSplit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xtpAnalysisSurvey.ResumeLayout(False)
        CType(Me.ElreVexGroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexGroupControl6.ResumeLayout(False)
        CType(Me.panelGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelGrid.ResumeLayout(False)
        CType(Me.gridSurveyStatistics, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.viewSurveyStatistics, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.panelInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelInfo.ResumeLayout(False)
        CType(Me.groupSurveyInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupSurveyInfo.ResumeLayout(False)
        Me.groupSurveyInfo.PerformLayout()
        CType(Me.splitSurveyTop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.splitSurveyTop.ResumeLayout(False)
        CType(Me.groupSurveyProject, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupSurveyProject.ResumeLayout(False)
        CType(Me.ProjectList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbProjectActive.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.groupSurveyLayout, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupSurveyLayout.ResumeLayout(False)
        CType(Me.gridSurveyStatLayout, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.viewSurveyStatLayout, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.popUpMenuContextTreeList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.popUpContextProjectLayout, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.popUpContextSurveyLayout, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexPanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexPanelControl1.ResumeLayout(False)
        Me.ElreVexPanelControl1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents xtraTabAnalysis As ObdaBex.Workspace.ElreVexXtraTabControl
    Friend WithEvents xtpAnalysisProject As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents xtpAnalysisSurvey As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents groupBIProject As ObdaBex.Workspace.ElreVexGroupControl
    Friend WithEvents groupLayout As ObdaBex.Workspace.ElreVexGroupControl
    Friend WithEvents treeList As ObdaBex.Workspace.ElreVexTreeList
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents standAloneBarControlBIProject As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents barBtnNewProject As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barBtnRootFolder As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents groupSurveyLayout As ObdaBex.Workspace.ElreVexGroupControl
    Friend WithEvents groupSurveyProject As ObdaBex.Workspace.ElreVexGroupControl
    Friend WithEvents ProjectList As ObdaBex.Workspace.ElreVexListBoxControl
    Friend WithEvents cbProjectActive As ObdaBex.Workspace.ElreVexCheckEdit
    Friend WithEvents barBtnChildFolder As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents tlColType As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents barBtnProjectDelete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barBtnProjectUpdate As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents TreeListColumn1 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents TreeListColumn2 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents standaloneBarLayout As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents barBtnNewLayout As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barBtnLoadLayout As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents TreeListColumn3 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents panelSplit As DevExpress.XtraEditors.PanelControl
    Friend WithEvents splitContainerAnalysis As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents splitSurveyTop As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents standAloneSurveyLayout As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents barBtnSurveyNewLayout As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barBtnSurveyLoadLayout As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ElreVexGroupControl6 As ObdaBex.Workspace.ElreVexGroupControl
    Friend WithEvents panelInfo As ObdaBex.Workspace.ElreVexPanelControl
    Friend WithEvents groupSurveyInfo As ObdaBex.Workspace.ElreVexGroupControl
    Friend WithEvents lblSurveyCount As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents lblSurveyCountlbl As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents panelGrid As ObdaBex.Workspace.ElreVexPanelControl
    Friend WithEvents gridSurveyStatistics As DevExpress.XtraGrid.GridControl
    Friend WithEvents viewSurveyStatistics As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents splitAnalysisSurvey As DevExpress.XtraEditors.SplitterControl
    Friend WithEvents gridSurveyStatLayout As DevExpress.XtraGrid.GridControl
    Friend WithEvents viewSurveyStatLayout As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents gridProjectStatLayout As DevExpress.XtraGrid.GridControl
    Friend WithEvents viewProjectStatLayout As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TreeListColumn4 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents barBtnDeleteLayout As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barBtnSurveyDeleteLayout As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barBtnContextRootFolder As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barBtnContextSubFolder As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barBtnContextProject As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barBtnContextUpdate As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barBtnContextDelete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarStaticItem1 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents barBtnContextExpand As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barBtnContextCollapse As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barBtnContextExpandAll As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barBtnContextCollapseAll As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents popUpMenuContextTreeList As DevExpress.XtraBars.PopupMenu
    Friend WithEvents popUpContextProjectLayout As DevExpress.XtraBars.PopupMenu
    Friend WithEvents barBtnContextProjectNewLayout As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barBtnContextProjectLoadLayout As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barBtnContextProjectDeleteLayout As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents popUpContextSurveyLayout As DevExpress.XtraBars.PopupMenu
    Friend WithEvents barBtnContextSurveyNewLayout As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barBtnContextSurveyUpdateLayout As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barBtnContextSurveyDeleteLayout As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarStaticItem2 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents barBtnProjectPrint As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarStaticItem3 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents barBtnPrintLayout As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barBtnContextProjectLayoutPrint As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarStaticItem4 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents barBtnSurveyLayoutPrint As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barBtnContextSurveyLayoutPrint As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barBtnContextNewLayout As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents repItemImageCombo As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents ImageCollection1 As DevExpress.Utils.ImageCollection
    Friend WithEvents Bar4 As DevExpress.XtraBars.Bar
    Friend WithEvents barBtnClose As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ElreVexPanelControl1 As ObdaBex.Workspace.ElreVexPanelControl
    Friend WithEvents ElreVexLabelControl4 As ObdaBex.Workspace.ElreVexLabelControl
End Class
