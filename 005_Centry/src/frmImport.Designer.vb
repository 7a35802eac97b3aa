Partial Class frmImport
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim LevelNode1 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Dim LevelNode2 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Dim ElreVexGridColumn21 As ObdaBex.Workspace.Classes.ElreVexGridColumn = New ObdaBex.Workspace.Classes.ElreVexGridColumn()
        Dim ElreVexGridColumn22 As ObdaBex.Workspace.Classes.ElreVexGridColumn = New ObdaBex.Workspace.Classes.ElreVexGridColumn()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmImport))
        Me.gvDocumentContact = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.grid_data = New DevExpress.XtraGrid.GridControl()
        Me.view_data = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.grid_data_validation = New DevExpress.XtraGrid.GridControl()
        Me.view_data_validation = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryCheckNewValue = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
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
        Me.progressBarImportData = New DevExpress.XtraEditors.ProgressBarControl()
        Me.pb_prethodno = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_sljedeca = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.TM = New ObdaBex.Database.TransactionManager(Me.components)
        Me.mainPanel = New System.Windows.Forms.Panel()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.gNext1 = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.ImportProcInfo = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.chooserImportProc = New ObdaBex.Workspace.ElreVexChooserControl()
        Me.fileDialogDatoteka = New ObdaBex.Workspace.ElreVexFileDialogControl()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.gNext2 = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.ElreVexLabelControl3 = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.lblRowsCount = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.lblErrors = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.ElreVexLabelControl2 = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.lblFileName = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.gNext3 = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.labelValidationRows = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.ElreVexLabelControl7 = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.labelFileNameValidation = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.ElreVexLabelControl5 = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.gNext4 = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelImportStepNumber = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.lblRowNumber = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.lblColumnNumber = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.lblFileName3 = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.lblImportProcedure = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.pb_import = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.ElreVexLabelControl1 = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.meDescription = New ObdaBex.Workspace.ElreVexMemoEdit()
        Me.ElreVexSpaceLabel11 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.checkEditProvjereno = New ObdaBex.Workspace.ElreVexCheckEdit()
        Me.ElreVexSpaceLabel10 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel9 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel8 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.buttonPanel = New System.Windows.Forms.Panel()
        Me.btnStopImport = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.progressBarImport = New DevExpress.XtraEditors.MarqueeProgressBarControl()
        Me.ElreVexPanelControl3 = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.ElreVexLabelControl4 = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.ssmImport = New DevExpress.XtraSplashScreen.SplashScreenManager(Me, GetType(wfImport), True, True)
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chooserProjects = New Centry.ChooserControl()
        CType(Me.gvDocumentContact, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grid_data, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.view_data, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grid_data_validation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.view_data_validation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryCheckNewValue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.progressBarImportData.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.mainPanel.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.gNext1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gNext1.SuspendLayout()
        CType(Me.fileDialogDatoteka.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.gNext2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gNext2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.gNext3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gNext3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        CType(Me.gNext4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gNext4.SuspendLayout()
        CType(Me.meDescription.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.checkEditProvjereno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.buttonPanel.SuspendLayout()
        CType(Me.progressBarImport.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexPanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexPanelControl3.SuspendLayout()
        Me.SuspendLayout()
        '
        'gvDocumentContact
        '
        Me.gvDocumentContact.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5})
        Me.gvDocumentContact.GridControl = Me.grid_data
        Me.gvDocumentContact.Name = "gvDocumentContact"
        Me.gvDocumentContact.OptionsView.ShowGroupPanel = False
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Kontakt telefon"
        Me.GridColumn2.FieldName = "contact_phone"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 0
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Kontakt osoba"
        Me.GridColumn3.FieldName = "contact_contact"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 1
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Kontakt adresa"
        Me.GridColumn4.FieldName = "contact_address"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 2
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Opis"
        Me.GridColumn5.FieldName = "contact_description"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 3
        '
        'grid_data
        '
        Me.grid_data.Anchor = (((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right)
        LevelNode1.LevelTemplate = Me.gvDocumentContact
        LevelNode1.RelationName = "Level1"
        Me.grid_data.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {LevelNode1})
        Me.grid_data.Location = New System.Drawing.Point(76, 135)
        Me.grid_data.MainView = Me.view_data
        Me.grid_data.Name = "grid_data"
        Me.grid_data.Size = New System.Drawing.Size(1013, 421)
        Me.grid_data.TabIndex = 7
        Me.TM.SettmBindableProperty(Me.grid_data, "")
        Me.TM.SettmColumnName(Me.grid_data, "")
        Me.TM.SettmDataFormatString(Me.grid_data, "")
        Me.TM.SettmDefaultValue(Me.grid_data, "")
        Me.TM.SettmGroupBy(Me.grid_data, "")
        Me.TM.SettmHaving(Me.grid_data, "")
        Me.TM.SettmNullValue(Me.grid_data, "")
        Me.TM.SettmSelectExpression(Me.grid_data, "")
        Me.grid_data.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.view_data, Me.GridView1, Me.gvDocumentContact})
        '
        'view_data
        '
        Me.view_data.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.view_data.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn6})
        Me.view_data.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.view_data.GridControl = Me.grid_data
        Me.view_data.Name = "view_data"
        Me.view_data.OptionsBehavior.Editable = False
        Me.view_data.OptionsBehavior.ReadOnly = True
        Me.view_data.OptionsCustomization.AllowFilter = False
        Me.view_data.OptionsFilter.AllowColumnMRUFilterList = False
        Me.view_data.OptionsFilter.AllowFilterEditor = False
        Me.view_data.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.view_data.OptionsFilter.AllowMRUFilterList = False
        Me.view_data.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.view_data.OptionsView.ColumnAutoWidth = False
        Me.view_data.OptionsView.EnableAppearanceEvenRow = True
        Me.view_data.OptionsView.EnableAppearanceOddRow = True
        Me.view_data.OptionsView.ShowGroupPanel = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "GridColumn1"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 1
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "GridColumn6"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 0
        '
        'GridView1
        '
        Me.GridView1.GridControl = Me.grid_data
        Me.GridView1.Name = "GridView1"
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn13, Me.GridColumn14, Me.GridColumn15, Me.GridColumn16})
        Me.GridView2.GridControl = Me.grid_data_validation
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsView.ShowGroupPanel = False
        '
        'GridColumn13
        '
        Me.GridColumn13.Caption = "Kontakt telefon"
        Me.GridColumn13.FieldName = "contact_phone"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 0
        '
        'GridColumn14
        '
        Me.GridColumn14.Caption = "Kontakt osoba"
        Me.GridColumn14.FieldName = "contact_contact"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 1
        '
        'GridColumn15
        '
        Me.GridColumn15.Caption = "Kontakt adresa"
        Me.GridColumn15.FieldName = "contact_address"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 2
        '
        'GridColumn16
        '
        Me.GridColumn16.Caption = "Opis"
        Me.GridColumn16.FieldName = "contact_description"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 3
        '
        'grid_data_validation
        '
        Me.grid_data_validation.Anchor = (((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right)
        LevelNode2.LevelTemplate = Me.GridView2
        LevelNode2.RelationName = "Level1"
        Me.grid_data_validation.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {LevelNode2})
        Me.grid_data_validation.Location = New System.Drawing.Point(76, 135)
        Me.grid_data_validation.MainView = Me.view_data_validation
        Me.grid_data_validation.Name = "grid_data_validation"
        Me.grid_data_validation.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryCheckNewValue})
        Me.grid_data_validation.Size = New System.Drawing.Size(1013, 421)
        Me.grid_data_validation.TabIndex = 65
        Me.TM.SettmBindableProperty(Me.grid_data_validation, "")
        Me.TM.SettmColumnName(Me.grid_data_validation, "")
        Me.TM.SettmDataFormatString(Me.grid_data_validation, "")
        Me.TM.SettmDefaultValue(Me.grid_data_validation, "")
        Me.TM.SettmGroupBy(Me.grid_data_validation, "")
        Me.TM.SettmHaving(Me.grid_data_validation, "")
        Me.TM.SettmNullValue(Me.grid_data_validation, "")
        Me.TM.SettmSelectExpression(Me.grid_data_validation, "")
        Me.grid_data_validation.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.view_data_validation, Me.GridView2})
        '
        'view_data_validation
        '
        Me.view_data_validation.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.view_data_validation.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn17, Me.GridColumn18})
        Me.view_data_validation.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.view_data_validation.GridControl = Me.grid_data_validation
        Me.view_data_validation.Name = "view_data_validation"
        Me.view_data_validation.OptionsCustomization.AllowFilter = False
        Me.view_data_validation.OptionsFilter.AllowColumnMRUFilterList = False
        Me.view_data_validation.OptionsFilter.AllowFilterEditor = False
        Me.view_data_validation.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.view_data_validation.OptionsFilter.AllowMRUFilterList = False
        Me.view_data_validation.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.view_data_validation.OptionsView.ColumnAutoWidth = False
        Me.view_data_validation.OptionsView.EnableAppearanceEvenRow = True
        Me.view_data_validation.OptionsView.EnableAppearanceOddRow = True
        Me.view_data_validation.OptionsView.ShowGroupPanel = False
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "GridColumn1"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 1
        '
        'GridColumn18
        '
        Me.GridColumn18.Caption = "GridColumn6"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.Visible = True
        Me.GridColumn18.VisibleIndex = 0
        '
        'RepositoryCheckNewValue
        '
        Me.RepositoryCheckNewValue.AutoHeight = False
        Me.RepositoryCheckNewValue.Name = "RepositoryCheckNewValue"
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
        Me.Bar2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(CType((DevExpress.XtraBars.BarLinkUserDefines.Caption Or DevExpress.XtraBars.BarLinkUserDefines.PaintStyle), DevExpress.XtraBars.BarLinkUserDefines), Me.barBtnClose, "Zatvori", False, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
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
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(1117, 47)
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
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 758)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1117, 0)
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
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 711)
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
        Me.barDockControlRight.Location = New System.Drawing.Point(1117, 47)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 711)
        Me.TM.SettmBindableProperty(Me.barDockControlRight, "")
        Me.TM.SettmColumnName(Me.barDockControlRight, "")
        Me.TM.SettmDataFormatString(Me.barDockControlRight, "")
        Me.TM.SettmDefaultValue(Me.barDockControlRight, "")
        Me.TM.SettmGroupBy(Me.barDockControlRight, "")
        Me.TM.SettmHaving(Me.barDockControlRight, "")
        Me.TM.SettmNullValue(Me.barDockControlRight, "")
        Me.TM.SettmSelectExpression(Me.barDockControlRight, "")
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
        'progressBarImportData
        '
        Me.progressBarImportData.Location = New System.Drawing.Point(7, 41)
        Me.progressBarImportData.MenuManager = Me.BM
        Me.progressBarImportData.Name = "progressBarImportData"
        Me.progressBarImportData.Size = New System.Drawing.Size(1089, 22)
        Me.progressBarImportData.TabIndex = 60
        Me.TM.SettmBindableProperty(Me.progressBarImportData, "")
        Me.TM.SettmColumnName(Me.progressBarImportData, "")
        Me.TM.SettmDataFormatString(Me.progressBarImportData, "")
        Me.TM.SettmDefaultValue(Me.progressBarImportData, "")
        Me.TM.SettmGroupBy(Me.progressBarImportData, "")
        Me.TM.SettmHaving(Me.progressBarImportData, "")
        Me.TM.SettmNullValue(Me.progressBarImportData, "")
        Me.TM.SettmSelectExpression(Me.progressBarImportData, "")
        Me.progressBarImportData.Visible = False
        '
        'pb_prethodno
        '
        Me.pb_prethodno.AllowFocus = False
        Me.pb_prethodno.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_prethodno.Image = My.Resources.Resources.arrow_left_24
        Me.pb_prethodno.Location = New System.Drawing.Point(12, 12)
        Me.pb_prethodno.Name = "pb_prethodno"
        Me.pb_prethodno.Size = New System.Drawing.Size(100, 23)
        Me.pb_prethodno.TabIndex = 55
        Me.pb_prethodno.Text = "Vrati se"
        Me.TM.SettmBindableProperty(Me.pb_prethodno, "")
        Me.TM.SettmColumnName(Me.pb_prethodno, "")
        Me.TM.SettmDataFormatString(Me.pb_prethodno, "")
        Me.TM.SettmDefaultValue(Me.pb_prethodno, "")
        Me.TM.SettmGroupBy(Me.pb_prethodno, "")
        Me.TM.SettmHaving(Me.pb_prethodno, "")
        Me.TM.SettmNullValue(Me.pb_prethodno, "")
        Me.TM.SettmSelectExpression(Me.pb_prethodno, "")
        '
        'pb_sljedeca
        '
        Me.pb_sljedeca.AllowFocus = False
        Me.pb_sljedeca.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_sljedeca.Image = My.Resources.Resources.arrow_right_24
        Me.pb_sljedeca.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.pb_sljedeca.Location = New System.Drawing.Point(118, 12)
        Me.pb_sljedeca.Name = "pb_sljedeca"
        Me.pb_sljedeca.Size = New System.Drawing.Size(100, 23)
        Me.pb_sljedeca.TabIndex = 56
        Me.pb_sljedeca.Text = "Nastavi"
        Me.TM.SettmBindableProperty(Me.pb_sljedeca, "")
        Me.TM.SettmColumnName(Me.pb_sljedeca, "")
        Me.TM.SettmDataFormatString(Me.pb_sljedeca, "")
        Me.TM.SettmDefaultValue(Me.pb_sljedeca, "")
        Me.TM.SettmGroupBy(Me.pb_sljedeca, "")
        Me.TM.SettmHaving(Me.pb_sljedeca, "")
        Me.TM.SettmNullValue(Me.pb_sljedeca, "")
        Me.TM.SettmSelectExpression(Me.pb_sljedeca, "")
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
        'mainPanel
        '
        Me.mainPanel.Controls.Add(Me.TabControl1)
        Me.mainPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.mainPanel.Location = New System.Drawing.Point(0, 165)
        Me.mainPanel.Name = "mainPanel"
        Me.mainPanel.Size = New System.Drawing.Size(1117, 593)
        Me.mainPanel.TabIndex = 59
        Me.TM.SettmBindableProperty(Me.mainPanel, "")
        Me.TM.SettmColumnName(Me.mainPanel, "")
        Me.TM.SettmDataFormatString(Me.mainPanel, "")
        Me.TM.SettmDefaultValue(Me.mainPanel, "")
        Me.TM.SettmGroupBy(Me.mainPanel, "")
        Me.TM.SettmHaving(Me.mainPanel, "")
        Me.TM.SettmNullValue(Me.mainPanel, "")
        Me.TM.SettmSelectExpression(Me.mainPanel, "")
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1117, 593)
        Me.TabControl1.TabIndex = 58
        Me.TM.SettmBindableProperty(Me.TabControl1, "")
        Me.TM.SettmColumnName(Me.TabControl1, "")
        Me.TM.SettmDataFormatString(Me.TabControl1, "")
        Me.TM.SettmDefaultValue(Me.TabControl1, "")
        Me.TM.SettmGroupBy(Me.TabControl1, "")
        Me.TM.SettmHaving(Me.TabControl1, "")
        Me.TM.SettmNullValue(Me.TabControl1, "")
        Me.TM.SettmSelectExpression(Me.TabControl1, "")
        Me.TabControl1.Visible = False
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.gNext1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1109, 567)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "TabPage1"
        Me.TM.SettmBindableProperty(Me.TabPage1, "")
        Me.TM.SettmColumnName(Me.TabPage1, "")
        Me.TM.SettmDataFormatString(Me.TabPage1, "")
        Me.TM.SettmDefaultValue(Me.TabPage1, "")
        Me.TM.SettmGroupBy(Me.TabPage1, "")
        Me.TM.SettmHaving(Me.TabPage1, "")
        Me.TM.SettmNullValue(Me.TabPage1, "")
        Me.TM.SettmSelectExpression(Me.TabPage1, "")
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'gNext1
        '
        Me.gNext1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.gNext1.Controls.Add(Me.chooserProjects)
        Me.gNext1.Controls.Add(Me.ImportProcInfo)
        Me.gNext1.Controls.Add(Me.LabelControl7)
        Me.gNext1.Controls.Add(Me.LabelControl6)
        Me.gNext1.Controls.Add(Me.LabelControl5)
        Me.gNext1.Controls.Add(Me.LabelControl4)
        Me.gNext1.Controls.Add(Me.LabelControl3)
        Me.gNext1.Controls.Add(Me.LabelControl2)
        Me.gNext1.Controls.Add(Me.LabelControl1)
        Me.gNext1.Controls.Add(Me.chooserImportProc)
        Me.gNext1.Controls.Add(Me.fileDialogDatoteka)
        Me.gNext1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gNext1.Location = New System.Drawing.Point(3, 3)
        Me.gNext1.Name = "gNext1"
        Me.gNext1.ShowCaption = False
        Me.gNext1.Size = New System.Drawing.Size(1103, 561)
        Me.gNext1.TabIndex = 52
        Me.gNext1.Text = "Next1"
        Me.TM.SettmBindableProperty(Me.gNext1, "")
        Me.TM.SettmColumnName(Me.gNext1, "")
        Me.TM.SettmDataFormatString(Me.gNext1, "")
        Me.TM.SettmDefaultValue(Me.gNext1, "")
        Me.TM.SettmGroupBy(Me.gNext1, "")
        Me.TM.SettmHaving(Me.gNext1, "")
        Me.TM.SettmNullValue(Me.gNext1, "")
        Me.TM.SettmSelectExpression(Me.gNext1, "")
        '
        'ImportProcInfo
        '
        Me.ImportProcInfo.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ImportProcInfo.Location = New System.Drawing.Point(590, 132)
        Me.ImportProcInfo.Name = "ImportProcInfo"
        Me.ImportProcInfo.Size = New System.Drawing.Size(501, 13)
        Me.ImportProcInfo.TabIndex = 57
        Me.ImportProcInfo.Text = "Import proc info"
        Me.TM.SettmBindableProperty(Me.ImportProcInfo, "")
        Me.TM.SettmColumnName(Me.ImportProcInfo, "")
        Me.TM.SettmDataFormatString(Me.ImportProcInfo, "")
        Me.TM.SettmDefaultValue(Me.ImportProcInfo, "")
        Me.TM.SettmGroupBy(Me.ImportProcInfo, "")
        Me.TM.SettmHaving(Me.ImportProcInfo, "")
        Me.TM.SettmNullValue(Me.ImportProcInfo, "")
        Me.TM.SettmSelectExpression(Me.ImportProcInfo, "")
        Me.ImportProcInfo.Visible = False
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(76, 174)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(264, 13)
        Me.LabelControl7.TabIndex = 54
        Me.LabelControl7.Text = "Odaberite datoteku koja sadrži podatke za importiranje"
        Me.TM.SettmBindableProperty(Me.LabelControl7, "")
        Me.TM.SettmColumnName(Me.LabelControl7, "")
        Me.TM.SettmDataFormatString(Me.LabelControl7, "")
        Me.TM.SettmDefaultValue(Me.LabelControl7, "")
        Me.TM.SettmGroupBy(Me.LabelControl7, "")
        Me.TM.SettmHaving(Me.LabelControl7, "")
        Me.TM.SettmNullValue(Me.LabelControl7, "")
        Me.TM.SettmSelectExpression(Me.LabelControl7, "")
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelControl6.Location = New System.Drawing.Point(45, 169)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(15, 19)
        Me.LabelControl6.TabIndex = 54
        Me.LabelControl6.Text = "3."
        Me.TM.SettmBindableProperty(Me.LabelControl6, "")
        Me.TM.SettmColumnName(Me.LabelControl6, "")
        Me.TM.SettmDataFormatString(Me.LabelControl6, "")
        Me.TM.SettmDefaultValue(Me.LabelControl6, "")
        Me.TM.SettmGroupBy(Me.LabelControl6, "")
        Me.TM.SettmHaving(Me.LabelControl6, "")
        Me.TM.SettmNullValue(Me.LabelControl6, "")
        Me.TM.SettmSelectExpression(Me.LabelControl6, "")
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(76, 110)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(311, 13)
        Me.LabelControl5.TabIndex = 54
        Me.LabelControl5.Text = "Odaberite importnu proceduru sa kojom želite izvršiti importiranje"
        Me.TM.SettmBindableProperty(Me.LabelControl5, "")
        Me.TM.SettmColumnName(Me.LabelControl5, "")
        Me.TM.SettmDataFormatString(Me.LabelControl5, "")
        Me.TM.SettmDefaultValue(Me.LabelControl5, "")
        Me.TM.SettmGroupBy(Me.LabelControl5, "")
        Me.TM.SettmHaving(Me.LabelControl5, "")
        Me.TM.SettmNullValue(Me.LabelControl5, "")
        Me.TM.SettmSelectExpression(Me.LabelControl5, "")
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelControl4.Location = New System.Drawing.Point(45, 105)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(15, 19)
        Me.LabelControl4.TabIndex = 54
        Me.LabelControl4.Text = "2."
        Me.TM.SettmBindableProperty(Me.LabelControl4, "")
        Me.TM.SettmColumnName(Me.LabelControl4, "")
        Me.TM.SettmDataFormatString(Me.LabelControl4, "")
        Me.TM.SettmDefaultValue(Me.LabelControl4, "")
        Me.TM.SettmGroupBy(Me.LabelControl4, "")
        Me.TM.SettmHaving(Me.LabelControl4, "")
        Me.TM.SettmNullValue(Me.LabelControl4, "")
        Me.TM.SettmSelectExpression(Me.LabelControl4, "")
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(76, 49)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(241, 13)
        Me.LabelControl3.TabIndex = 54
        Me.LabelControl3.Text = "Odaberite projekt u koji želite importirati predmete"
        Me.TM.SettmBindableProperty(Me.LabelControl3, "")
        Me.TM.SettmColumnName(Me.LabelControl3, "")
        Me.TM.SettmDataFormatString(Me.LabelControl3, "")
        Me.TM.SettmDefaultValue(Me.LabelControl3, "")
        Me.TM.SettmGroupBy(Me.LabelControl3, "")
        Me.TM.SettmHaving(Me.LabelControl3, "")
        Me.TM.SettmNullValue(Me.LabelControl3, "")
        Me.TM.SettmSelectExpression(Me.LabelControl3, "")
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelControl2.Location = New System.Drawing.Point(45, 44)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(15, 19)
        Me.LabelControl2.TabIndex = 54
        Me.LabelControl2.Text = "1."
        Me.TM.SettmBindableProperty(Me.LabelControl2, "")
        Me.TM.SettmColumnName(Me.LabelControl2, "")
        Me.TM.SettmDataFormatString(Me.LabelControl2, "")
        Me.TM.SettmDefaultValue(Me.LabelControl2, "")
        Me.TM.SettmGroupBy(Me.LabelControl2, "")
        Me.TM.SettmHaving(Me.LabelControl2, "")
        Me.TM.SettmNullValue(Me.LabelControl2, "")
        Me.TM.SettmSelectExpression(Me.LabelControl2, "")
        '
        'LabelControl1
        '
        Me.LabelControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl1.LineLocation = DevExpress.XtraEditors.LineLocation.Bottom
        Me.LabelControl1.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Horizontal
        Me.LabelControl1.LineVisible = True
        Me.LabelControl1.Location = New System.Drawing.Point(39, 3)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(1034, 27)
        Me.LabelControl1.TabIndex = 54
        Me.LabelControl1.Text = "Započnite importiranje podataka slijedeći korake..."
        Me.TM.SettmBindableProperty(Me.LabelControl1, "")
        Me.TM.SettmColumnName(Me.LabelControl1, "")
        Me.TM.SettmDataFormatString(Me.LabelControl1, "")
        Me.TM.SettmDefaultValue(Me.LabelControl1, "")
        Me.TM.SettmGroupBy(Me.LabelControl1, "")
        Me.TM.SettmHaving(Me.LabelControl1, "")
        Me.TM.SettmNullValue(Me.LabelControl1, "")
        Me.TM.SettmSelectExpression(Me.LabelControl1, "")
        '
        'chooserImportProc
        '
        Me.chooserImportProc.ElreVexCustomDisplayField = "name"
        Me.chooserImportProc.ElreVexCustomOrderBy = Nothing
        Me.chooserImportProc.ElreVexCustomPrimaryKey = "id"
        Me.chooserImportProc.ElreVexCustomQuery = Nothing
        Me.chooserImportProc.ElreVexCustomTableName = "import_definition"
        Me.chooserImportProc.ElreVexDatabaseLayer = Nothing
        Me.chooserImportProc.ElreVexDataTable = ObdaBex.Workspace.Enumerators.ElreVexDataTableType.Custom
        Me.chooserImportProc.ElreVexDropDownSize = New System.Drawing.Size(0, 0)
        Me.chooserImportProc.ElreVexFetchDataOnPopup = True
        ElreVexGridColumn21.Align = ObdaBex.Workspace.Enumerators.ElreVexAlignType.Left
        ElreVexGridColumn21.Caption = "Naziv"
        ElreVexGridColumn21.ColumnType = ObdaBex.Workspace.Enumerators.ElreVexDataColumnType.Text
        ElreVexGridColumn21.FieldName = "name"
        ElreVexGridColumn21.Format = Nothing
        ElreVexGridColumn21.SortMode = ObdaBex.Workspace.Enumerators.ElreVexDataSortType.None
        ElreVexGridColumn21.Visible = True
        ElreVexGridColumn21.Width = 80
        ElreVexGridColumn22.Align = ObdaBex.Workspace.Enumerators.ElreVexAlignType.Left
        ElreVexGridColumn22.Caption = "Tip"
        ElreVexGridColumn22.ColumnType = ObdaBex.Workspace.Enumerators.ElreVexDataColumnType.Text
        ElreVexGridColumn22.FieldName = "import_type"
        ElreVexGridColumn22.Format = Nothing
        ElreVexGridColumn22.SortMode = ObdaBex.Workspace.Enumerators.ElreVexDataSortType.None
        ElreVexGridColumn22.Visible = True
        ElreVexGridColumn22.Width = 100
        Me.chooserImportProc.ElreVexGridColumns.Add(ElreVexGridColumn21)
        Me.chooserImportProc.ElreVexGridColumns.Add(ElreVexGridColumn22)
        Me.chooserImportProc.ElreVexShowGridHeader = False
        Me.chooserImportProc.ElreVexWherePart = Nothing
        Me.chooserImportProc.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chooserImportProc.EditValue = Nothing
        Me.chooserImportProc.Enabled = False
        Me.chooserImportProc.ID = Nothing
        Me.chooserImportProc.Location = New System.Drawing.Point(76, 129)
        Me.chooserImportProc.Name = "chooserImportProc"
        Me.chooserImportProc.Size = New System.Drawing.Size(508, 20)
        Me.chooserImportProc.TabIndex = 2
        Me.TM.SettmBindableProperty(Me.chooserImportProc, "id")
        Me.TM.SettmColumnName(Me.chooserImportProc, "import_definition_id")
        Me.TM.SettmDataFormatString(Me.chooserImportProc, "")
        Me.TM.SettmDefaultValue(Me.chooserImportProc, "")
        Me.TM.SettmGroupBy(Me.chooserImportProc, "")
        Me.TM.SettmHaving(Me.chooserImportProc, "")
        Me.TM.SettmNullValue(Me.chooserImportProc, "")
        Me.TM.SettmSelectExpression(Me.chooserImportProc, "")
        Me.TM.SettmUseInInsert(Me.chooserImportProc, True)
        Me.TM.SettmUseInSelect(Me.chooserImportProc, True)
        Me.TM.SettmUseInUpdate(Me.chooserImportProc, True)
        '
        'fileDialogDatoteka
        '
        Me.fileDialogDatoteka.ElreVexFileDialogStyle = ObdaBex.Workspace.Enumerators.ElreVexFileDialogStyleType.SystemStyle
        Me.fileDialogDatoteka.ElreVexFileFilter = ""
        Me.fileDialogDatoteka.ElreVexFileRootFolder = ""
        Me.fileDialogDatoteka.ElreVexShowFileRootFolder = False
        Me.fileDialogDatoteka.Cursor = System.Windows.Forms.Cursors.Hand
        Me.fileDialogDatoteka.Enabled = False
        Me.fileDialogDatoteka.Location = New System.Drawing.Point(76, 193)
        Me.fileDialogDatoteka.Name = "fileDialogDatoteka"
        Me.fileDialogDatoteka.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.fileDialogDatoteka.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.fileDialogDatoteka.Size = New System.Drawing.Size(508, 20)
        Me.fileDialogDatoteka.TabIndex = 3
        Me.TM.SettmBindableProperty(Me.fileDialogDatoteka, "")
        Me.TM.SettmColumnName(Me.fileDialogDatoteka, "")
        Me.TM.SettmDataFormatString(Me.fileDialogDatoteka, "")
        Me.TM.SettmDefaultValue(Me.fileDialogDatoteka, "")
        Me.TM.SettmGroupBy(Me.fileDialogDatoteka, "")
        Me.TM.SettmHaving(Me.fileDialogDatoteka, "")
        Me.TM.SettmNullValue(Me.fileDialogDatoteka, "")
        Me.TM.SettmSelectExpression(Me.fileDialogDatoteka, "")
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.gNext2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1109, 567)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "TabPage2"
        Me.TM.SettmBindableProperty(Me.TabPage2, "")
        Me.TM.SettmColumnName(Me.TabPage2, "")
        Me.TM.SettmDataFormatString(Me.TabPage2, "")
        Me.TM.SettmDefaultValue(Me.TabPage2, "")
        Me.TM.SettmGroupBy(Me.TabPage2, "")
        Me.TM.SettmHaving(Me.TabPage2, "")
        Me.TM.SettmNullValue(Me.TabPage2, "")
        Me.TM.SettmSelectExpression(Me.TabPage2, "")
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'gNext2
        '
        Me.gNext2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.gNext2.Controls.Add(Me.ElreVexLabelControl3)
        Me.gNext2.Controls.Add(Me.lblRowsCount)
        Me.gNext2.Controls.Add(Me.LabelControl8)
        Me.gNext2.Controls.Add(Me.LabelControl9)
        Me.gNext2.Controls.Add(Me.LabelControl10)
        Me.gNext2.Controls.Add(Me.grid_data)
        Me.gNext2.Controls.Add(Me.lblErrors)
        Me.gNext2.Controls.Add(Me.ElreVexLabelControl2)
        Me.gNext2.Controls.Add(Me.lblFileName)
        Me.gNext2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gNext2.Location = New System.Drawing.Point(3, 3)
        Me.gNext2.Name = "gNext2"
        Me.gNext2.Size = New System.Drawing.Size(1103, 561)
        Me.gNext2.TabIndex = 53
        Me.gNext2.Text = "Prikaz podataka"
        Me.TM.SettmBindableProperty(Me.gNext2, "")
        Me.TM.SettmColumnName(Me.gNext2, "")
        Me.TM.SettmDataFormatString(Me.gNext2, "")
        Me.TM.SettmDefaultValue(Me.gNext2, "")
        Me.TM.SettmGroupBy(Me.gNext2, "")
        Me.TM.SettmHaving(Me.gNext2, "")
        Me.TM.SettmNullValue(Me.gNext2, "")
        Me.TM.SettmSelectExpression(Me.gNext2, "")
        '
        'ElreVexLabelControl3
        '
        Me.ElreVexLabelControl3.Location = New System.Drawing.Point(76, 87)
        Me.ElreVexLabelControl3.Name = "ElreVexLabelControl3"
        Me.ElreVexLabelControl3.Size = New System.Drawing.Size(87, 13)
        Me.ElreVexLabelControl3.TabIndex = 59
        Me.ElreVexLabelControl3.Text = "Pročitanih redaka:"
        Me.TM.SettmBindableProperty(Me.ElreVexLabelControl3, "")
        Me.TM.SettmColumnName(Me.ElreVexLabelControl3, "")
        Me.TM.SettmDataFormatString(Me.ElreVexLabelControl3, "")
        Me.TM.SettmDefaultValue(Me.ElreVexLabelControl3, "")
        Me.TM.SettmGroupBy(Me.ElreVexLabelControl3, "")
        Me.TM.SettmHaving(Me.ElreVexLabelControl3, "")
        Me.TM.SettmNullValue(Me.ElreVexLabelControl3, "")
        Me.TM.SettmSelectExpression(Me.ElreVexLabelControl3, "")
        '
        'lblRowsCount
        '
        Me.lblRowsCount.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblRowsCount.Location = New System.Drawing.Point(169, 87)
        Me.lblRowsCount.Name = "lblRowsCount"
        Me.lblRowsCount.Size = New System.Drawing.Size(100, 13)
        Me.lblRowsCount.TabIndex = 58
        Me.lblRowsCount.Text = "ElreVexLabelControl5"
        Me.TM.SettmBindableProperty(Me.lblRowsCount, "")
        Me.TM.SettmColumnName(Me.lblRowsCount, "")
        Me.TM.SettmDataFormatString(Me.lblRowsCount, "")
        Me.TM.SettmDefaultValue(Me.lblRowsCount, "")
        Me.TM.SettmGroupBy(Me.lblRowsCount, "")
        Me.TM.SettmHaving(Me.lblRowsCount, "")
        Me.TM.SettmNullValue(Me.lblRowsCount, "")
        Me.TM.SettmSelectExpression(Me.lblRowsCount, "")
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(76, 49)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(135, 13)
        Me.LabelControl8.TabIndex = 55
        Me.LabelControl8.Text = "Pregledajte učitane podatke"
        Me.TM.SettmBindableProperty(Me.LabelControl8, "")
        Me.TM.SettmColumnName(Me.LabelControl8, "")
        Me.TM.SettmDataFormatString(Me.LabelControl8, "")
        Me.TM.SettmDefaultValue(Me.LabelControl8, "")
        Me.TM.SettmGroupBy(Me.LabelControl8, "")
        Me.TM.SettmHaving(Me.LabelControl8, "")
        Me.TM.SettmNullValue(Me.LabelControl8, "")
        Me.TM.SettmSelectExpression(Me.LabelControl8, "")
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelControl9.Location = New System.Drawing.Point(45, 44)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(15, 19)
        Me.LabelControl9.TabIndex = 56
        Me.LabelControl9.Text = "4."
        Me.TM.SettmBindableProperty(Me.LabelControl9, "")
        Me.TM.SettmColumnName(Me.LabelControl9, "")
        Me.TM.SettmDataFormatString(Me.LabelControl9, "")
        Me.TM.SettmDefaultValue(Me.LabelControl9, "")
        Me.TM.SettmGroupBy(Me.LabelControl9, "")
        Me.TM.SettmHaving(Me.LabelControl9, "")
        Me.TM.SettmNullValue(Me.LabelControl9, "")
        Me.TM.SettmSelectExpression(Me.LabelControl9, "")
        '
        'LabelControl10
        '
        Me.LabelControl10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl10.LineLocation = DevExpress.XtraEditors.LineLocation.Bottom
        Me.LabelControl10.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Horizontal
        Me.LabelControl10.LineVisible = True
        Me.LabelControl10.Location = New System.Drawing.Point(39, 3)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(1034, 27)
        Me.LabelControl10.TabIndex = 57
        Me.LabelControl10.Text = "Pregled učitanih podataka"
        Me.TM.SettmBindableProperty(Me.LabelControl10, "")
        Me.TM.SettmColumnName(Me.LabelControl10, "")
        Me.TM.SettmDataFormatString(Me.LabelControl10, "")
        Me.TM.SettmDefaultValue(Me.LabelControl10, "")
        Me.TM.SettmGroupBy(Me.LabelControl10, "")
        Me.TM.SettmHaving(Me.LabelControl10, "")
        Me.TM.SettmNullValue(Me.LabelControl10, "")
        Me.TM.SettmSelectExpression(Me.LabelControl10, "")
        '
        'lblErrors
        '
        Me.lblErrors.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblErrors.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblErrors.Location = New System.Drawing.Point(76, 106)
        Me.lblErrors.Name = "lblErrors"
        Me.lblErrors.Size = New System.Drawing.Size(28, 13)
        Me.lblErrors.TabIndex = 8
        Me.lblErrors.Text = "Error"
        Me.TM.SettmBindableProperty(Me.lblErrors, "")
        Me.TM.SettmColumnName(Me.lblErrors, "")
        Me.TM.SettmDataFormatString(Me.lblErrors, "")
        Me.TM.SettmDefaultValue(Me.lblErrors, "")
        Me.TM.SettmGroupBy(Me.lblErrors, "")
        Me.TM.SettmHaving(Me.lblErrors, "")
        Me.TM.SettmNullValue(Me.lblErrors, "")
        Me.TM.SettmSelectExpression(Me.lblErrors, "")
        '
        'ElreVexLabelControl2
        '
        Me.ElreVexLabelControl2.Location = New System.Drawing.Point(76, 68)
        Me.ElreVexLabelControl2.Name = "ElreVexLabelControl2"
        Me.ElreVexLabelControl2.Size = New System.Drawing.Size(48, 13)
        Me.ElreVexLabelControl2.TabIndex = 7
        Me.ElreVexLabelControl2.Text = "Datoteka:"
        Me.TM.SettmBindableProperty(Me.ElreVexLabelControl2, "")
        Me.TM.SettmColumnName(Me.ElreVexLabelControl2, "")
        Me.TM.SettmDataFormatString(Me.ElreVexLabelControl2, "")
        Me.TM.SettmDefaultValue(Me.ElreVexLabelControl2, "")
        Me.TM.SettmGroupBy(Me.ElreVexLabelControl2, "")
        Me.TM.SettmHaving(Me.ElreVexLabelControl2, "")
        Me.TM.SettmNullValue(Me.ElreVexLabelControl2, "")
        Me.TM.SettmSelectExpression(Me.ElreVexLabelControl2, "")
        '
        'lblFileName
        '
        Me.lblFileName.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblFileName.Location = New System.Drawing.Point(130, 68)
        Me.lblFileName.Name = "lblFileName"
        Me.lblFileName.Size = New System.Drawing.Size(100, 13)
        Me.lblFileName.TabIndex = 6
        Me.lblFileName.Text = "ElreVexLabelControl1"
        Me.TM.SettmBindableProperty(Me.lblFileName, "")
        Me.TM.SettmColumnName(Me.lblFileName, "")
        Me.TM.SettmDataFormatString(Me.lblFileName, "")
        Me.TM.SettmDefaultValue(Me.lblFileName, "")
        Me.TM.SettmGroupBy(Me.lblFileName, "")
        Me.TM.SettmHaving(Me.lblFileName, "")
        Me.TM.SettmNullValue(Me.lblFileName, "")
        Me.TM.SettmSelectExpression(Me.lblFileName, "")
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.gNext3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(1109, 567)
        Me.TabPage3.TabIndex = 3
        Me.TabPage3.Text = "TabPage3"
        Me.TM.SettmBindableProperty(Me.TabPage3, "")
        Me.TM.SettmColumnName(Me.TabPage3, "")
        Me.TM.SettmDataFormatString(Me.TabPage3, "")
        Me.TM.SettmDefaultValue(Me.TabPage3, "")
        Me.TM.SettmGroupBy(Me.TabPage3, "")
        Me.TM.SettmHaving(Me.TabPage3, "")
        Me.TM.SettmNullValue(Me.TabPage3, "")
        Me.TM.SettmSelectExpression(Me.TabPage3, "")
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'gNext3
        '
        Me.gNext3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.gNext3.Controls.Add(Me.labelValidationRows)
        Me.gNext3.Controls.Add(Me.LabelControl16)
        Me.gNext3.Controls.Add(Me.ElreVexLabelControl7)
        Me.gNext3.Controls.Add(Me.labelFileNameValidation)
        Me.gNext3.Controls.Add(Me.LabelControl15)
        Me.gNext3.Controls.Add(Me.LabelControl14)
        Me.gNext3.Controls.Add(Me.grid_data_validation)
        Me.gNext3.Controls.Add(Me.ElreVexLabelControl5)
        Me.gNext3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gNext3.Location = New System.Drawing.Point(3, 3)
        Me.gNext3.Name = "gNext3"
        Me.gNext3.Size = New System.Drawing.Size(1103, 561)
        Me.gNext3.TabIndex = 66
        Me.gNext3.Text = "Validacija podataka"
        Me.TM.SettmBindableProperty(Me.gNext3, "")
        Me.TM.SettmColumnName(Me.gNext3, "")
        Me.TM.SettmDataFormatString(Me.gNext3, "")
        Me.TM.SettmDefaultValue(Me.gNext3, "")
        Me.TM.SettmGroupBy(Me.gNext3, "")
        Me.TM.SettmHaving(Me.gNext3, "")
        Me.TM.SettmNullValue(Me.gNext3, "")
        Me.TM.SettmSelectExpression(Me.gNext3, "")
        '
        'labelValidationRows
        '
        Me.labelValidationRows.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.labelValidationRows.Location = New System.Drawing.Point(179, 87)
        Me.labelValidationRows.Name = "labelValidationRows"
        Me.labelValidationRows.Size = New System.Drawing.Size(100, 13)
        Me.labelValidationRows.TabIndex = 63
        Me.labelValidationRows.Text = "ElreVexLabelControl5"
        Me.TM.SettmBindableProperty(Me.labelValidationRows, "")
        Me.TM.SettmColumnName(Me.labelValidationRows, "")
        Me.TM.SettmDataFormatString(Me.labelValidationRows, "")
        Me.TM.SettmDefaultValue(Me.labelValidationRows, "")
        Me.TM.SettmGroupBy(Me.labelValidationRows, "")
        Me.TM.SettmHaving(Me.labelValidationRows, "")
        Me.TM.SettmNullValue(Me.labelValidationRows, "")
        Me.TM.SettmSelectExpression(Me.labelValidationRows, "")
        '
        'LabelControl16
        '
        Me.LabelControl16.Location = New System.Drawing.Point(76, 49)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(135, 13)
        Me.LabelControl16.TabIndex = 62
        Me.LabelControl16.Text = "Pregledajte učitane podatke"
        Me.TM.SettmBindableProperty(Me.LabelControl16, "")
        Me.TM.SettmColumnName(Me.LabelControl16, "")
        Me.TM.SettmDataFormatString(Me.LabelControl16, "")
        Me.TM.SettmDefaultValue(Me.LabelControl16, "")
        Me.TM.SettmGroupBy(Me.LabelControl16, "")
        Me.TM.SettmHaving(Me.LabelControl16, "")
        Me.TM.SettmNullValue(Me.LabelControl16, "")
        Me.TM.SettmSelectExpression(Me.LabelControl16, "")
        '
        'ElreVexLabelControl7
        '
        Me.ElreVexLabelControl7.Location = New System.Drawing.Point(76, 68)
        Me.ElreVexLabelControl7.Name = "ElreVexLabelControl7"
        Me.ElreVexLabelControl7.Size = New System.Drawing.Size(48, 13)
        Me.ElreVexLabelControl7.TabIndex = 61
        Me.ElreVexLabelControl7.Text = "Datoteka:"
        Me.TM.SettmBindableProperty(Me.ElreVexLabelControl7, "")
        Me.TM.SettmColumnName(Me.ElreVexLabelControl7, "")
        Me.TM.SettmDataFormatString(Me.ElreVexLabelControl7, "")
        Me.TM.SettmDefaultValue(Me.ElreVexLabelControl7, "")
        Me.TM.SettmGroupBy(Me.ElreVexLabelControl7, "")
        Me.TM.SettmHaving(Me.ElreVexLabelControl7, "")
        Me.TM.SettmNullValue(Me.ElreVexLabelControl7, "")
        Me.TM.SettmSelectExpression(Me.ElreVexLabelControl7, "")
        '
        'labelFileNameValidation
        '
        Me.labelFileNameValidation.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.labelFileNameValidation.Location = New System.Drawing.Point(130, 68)
        Me.labelFileNameValidation.Name = "labelFileNameValidation"
        Me.labelFileNameValidation.Size = New System.Drawing.Size(100, 13)
        Me.labelFileNameValidation.TabIndex = 60
        Me.labelFileNameValidation.Text = "ElreVexLabelControl1"
        Me.TM.SettmBindableProperty(Me.labelFileNameValidation, "")
        Me.TM.SettmColumnName(Me.labelFileNameValidation, "")
        Me.TM.SettmDataFormatString(Me.labelFileNameValidation, "")
        Me.TM.SettmDefaultValue(Me.labelFileNameValidation, "")
        Me.TM.SettmGroupBy(Me.labelFileNameValidation, "")
        Me.TM.SettmHaving(Me.labelFileNameValidation, "")
        Me.TM.SettmNullValue(Me.labelFileNameValidation, "")
        Me.TM.SettmSelectExpression(Me.labelFileNameValidation, "")
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelControl15.Location = New System.Drawing.Point(45, 43)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(15, 19)
        Me.LabelControl15.TabIndex = 59
        Me.LabelControl15.Text = "5."
        Me.TM.SettmBindableProperty(Me.LabelControl15, "")
        Me.TM.SettmColumnName(Me.LabelControl15, "")
        Me.TM.SettmDataFormatString(Me.LabelControl15, "")
        Me.TM.SettmDefaultValue(Me.LabelControl15, "")
        Me.TM.SettmGroupBy(Me.LabelControl15, "")
        Me.TM.SettmHaving(Me.LabelControl15, "")
        Me.TM.SettmNullValue(Me.LabelControl15, "")
        Me.TM.SettmSelectExpression(Me.LabelControl15, "")
        '
        'LabelControl14
        '
        Me.LabelControl14.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl14.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl14.LineLocation = DevExpress.XtraEditors.LineLocation.Bottom
        Me.LabelControl14.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Horizontal
        Me.LabelControl14.LineVisible = True
        Me.LabelControl14.Location = New System.Drawing.Point(37, 3)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(1028, 27)
        Me.LabelControl14.TabIndex = 58
        Me.LabelControl14.Text = "Validacija učitanih podataka"
        Me.TM.SettmBindableProperty(Me.LabelControl14, "")
        Me.TM.SettmColumnName(Me.LabelControl14, "")
        Me.TM.SettmDataFormatString(Me.LabelControl14, "")
        Me.TM.SettmDefaultValue(Me.LabelControl14, "")
        Me.TM.SettmGroupBy(Me.LabelControl14, "")
        Me.TM.SettmHaving(Me.LabelControl14, "")
        Me.TM.SettmNullValue(Me.LabelControl14, "")
        Me.TM.SettmSelectExpression(Me.LabelControl14, "")
        '
        'ElreVexLabelControl5
        '
        Me.ElreVexLabelControl5.Location = New System.Drawing.Point(76, 87)
        Me.ElreVexLabelControl5.Name = "ElreVexLabelControl5"
        Me.ElreVexLabelControl5.Size = New System.Drawing.Size(97, 13)
        Me.ElreVexLabelControl5.TabIndex = 64
        Me.ElreVexLabelControl5.Text = "Redaka za validirati:"
        Me.TM.SettmBindableProperty(Me.ElreVexLabelControl5, "")
        Me.TM.SettmColumnName(Me.ElreVexLabelControl5, "")
        Me.TM.SettmDataFormatString(Me.ElreVexLabelControl5, "")
        Me.TM.SettmDefaultValue(Me.ElreVexLabelControl5, "")
        Me.TM.SettmGroupBy(Me.ElreVexLabelControl5, "")
        Me.TM.SettmHaving(Me.ElreVexLabelControl5, "")
        Me.TM.SettmNullValue(Me.ElreVexLabelControl5, "")
        Me.TM.SettmSelectExpression(Me.ElreVexLabelControl5, "")
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.gNext4)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(1109, 567)
        Me.TabPage4.TabIndex = 2
        Me.TabPage4.Text = "TabPage4"
        Me.TM.SettmBindableProperty(Me.TabPage4, "")
        Me.TM.SettmColumnName(Me.TabPage4, "")
        Me.TM.SettmDataFormatString(Me.TabPage4, "")
        Me.TM.SettmDefaultValue(Me.TabPage4, "")
        Me.TM.SettmGroupBy(Me.TabPage4, "")
        Me.TM.SettmHaving(Me.TabPage4, "")
        Me.TM.SettmNullValue(Me.TabPage4, "")
        Me.TM.SettmSelectExpression(Me.TabPage4, "")
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'gNext4
        '
        Me.gNext4.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.gNext4.Controls.Add(Me.LabelControl11)
        Me.gNext4.Controls.Add(Me.LabelImportStepNumber)
        Me.gNext4.Controls.Add(Me.LabelControl13)
        Me.gNext4.Controls.Add(Me.lblRowNumber)
        Me.gNext4.Controls.Add(Me.lblColumnNumber)
        Me.gNext4.Controls.Add(Me.lblFileName3)
        Me.gNext4.Controls.Add(Me.lblImportProcedure)
        Me.gNext4.Controls.Add(Me.pb_import)
        Me.gNext4.Controls.Add(Me.ElreVexLabelControl1)
        Me.gNext4.Controls.Add(Me.meDescription)
        Me.gNext4.Controls.Add(Me.ElreVexSpaceLabel11)
        Me.gNext4.Controls.Add(Me.checkEditProvjereno)
        Me.gNext4.Controls.Add(Me.ElreVexSpaceLabel10)
        Me.gNext4.Controls.Add(Me.ElreVexSpaceLabel9)
        Me.gNext4.Controls.Add(Me.ElreVexSpaceLabel8)
        Me.gNext4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gNext4.Location = New System.Drawing.Point(3, 3)
        Me.gNext4.Name = "gNext4"
        Me.gNext4.Size = New System.Drawing.Size(1103, 561)
        Me.gNext4.TabIndex = 54
        Me.gNext4.Text = "Import podataka"
        Me.TM.SettmBindableProperty(Me.gNext4, "")
        Me.TM.SettmColumnName(Me.gNext4, "")
        Me.TM.SettmDataFormatString(Me.gNext4, "")
        Me.TM.SettmDefaultValue(Me.gNext4, "")
        Me.TM.SettmGroupBy(Me.gNext4, "")
        Me.TM.SettmHaving(Me.gNext4, "")
        Me.TM.SettmNullValue(Me.gNext4, "")
        Me.TM.SettmSelectExpression(Me.gNext4, "")
        '
        'LabelControl11
        '
        Me.LabelControl11.Location = New System.Drawing.Point(76, 49)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(161, 13)
        Me.LabelControl11.TabIndex = 58
        Me.LabelControl11.Text = "Završite import klikom na ""Import"""
        Me.TM.SettmBindableProperty(Me.LabelControl11, "")
        Me.TM.SettmColumnName(Me.LabelControl11, "")
        Me.TM.SettmDataFormatString(Me.LabelControl11, "")
        Me.TM.SettmDefaultValue(Me.LabelControl11, "")
        Me.TM.SettmGroupBy(Me.LabelControl11, "")
        Me.TM.SettmHaving(Me.LabelControl11, "")
        Me.TM.SettmNullValue(Me.LabelControl11, "")
        Me.TM.SettmSelectExpression(Me.LabelControl11, "")
        '
        'LabelImportStepNumber
        '
        Me.LabelImportStepNumber.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelImportStepNumber.Location = New System.Drawing.Point(45, 44)
        Me.LabelImportStepNumber.Name = "LabelImportStepNumber"
        Me.LabelImportStepNumber.Size = New System.Drawing.Size(15, 19)
        Me.LabelImportStepNumber.TabIndex = 59
        Me.LabelImportStepNumber.Text = "6."
        Me.TM.SettmBindableProperty(Me.LabelImportStepNumber, "")
        Me.TM.SettmColumnName(Me.LabelImportStepNumber, "")
        Me.TM.SettmDataFormatString(Me.LabelImportStepNumber, "")
        Me.TM.SettmDefaultValue(Me.LabelImportStepNumber, "")
        Me.TM.SettmGroupBy(Me.LabelImportStepNumber, "")
        Me.TM.SettmHaving(Me.LabelImportStepNumber, "")
        Me.TM.SettmNullValue(Me.LabelImportStepNumber, "")
        Me.TM.SettmSelectExpression(Me.LabelImportStepNumber, "")
        '
        'LabelControl13
        '
        Me.LabelControl13.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl13.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl13.LineLocation = DevExpress.XtraEditors.LineLocation.Bottom
        Me.LabelControl13.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Horizontal
        Me.LabelControl13.LineVisible = True
        Me.LabelControl13.Location = New System.Drawing.Point(39, 3)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(1034, 27)
        Me.LabelControl13.TabIndex = 60
        Me.LabelControl13.Text = "Završetak importa"
        Me.TM.SettmBindableProperty(Me.LabelControl13, "")
        Me.TM.SettmColumnName(Me.LabelControl13, "")
        Me.TM.SettmDataFormatString(Me.LabelControl13, "")
        Me.TM.SettmDefaultValue(Me.LabelControl13, "")
        Me.TM.SettmGroupBy(Me.LabelControl13, "")
        Me.TM.SettmHaving(Me.LabelControl13, "")
        Me.TM.SettmNullValue(Me.LabelControl13, "")
        Me.TM.SettmSelectExpression(Me.LabelControl13, "")
        '
        'lblRowNumber
        '
        Me.lblRowNumber.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblRowNumber.Location = New System.Drawing.Point(239, 143)
        Me.lblRowNumber.Name = "lblRowNumber"
        Me.lblRowNumber.Size = New System.Drawing.Size(35, 13)
        Me.lblRowNumber.TabIndex = 12
        Me.lblRowNumber.Text = "-------"
        Me.TM.SettmBindableProperty(Me.lblRowNumber, "")
        Me.TM.SettmColumnName(Me.lblRowNumber, "")
        Me.TM.SettmDataFormatString(Me.lblRowNumber, "")
        Me.TM.SettmDefaultValue(Me.lblRowNumber, "")
        Me.TM.SettmGroupBy(Me.lblRowNumber, "")
        Me.TM.SettmHaving(Me.lblRowNumber, "")
        Me.TM.SettmNullValue(Me.lblRowNumber, "")
        Me.TM.SettmSelectExpression(Me.lblRowNumber, "")
        '
        'lblColumnNumber
        '
        Me.lblColumnNumber.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblColumnNumber.Location = New System.Drawing.Point(239, 124)
        Me.lblColumnNumber.Name = "lblColumnNumber"
        Me.lblColumnNumber.Size = New System.Drawing.Size(35, 13)
        Me.lblColumnNumber.TabIndex = 12
        Me.lblColumnNumber.Text = "-------"
        Me.TM.SettmBindableProperty(Me.lblColumnNumber, "")
        Me.TM.SettmColumnName(Me.lblColumnNumber, "")
        Me.TM.SettmDataFormatString(Me.lblColumnNumber, "")
        Me.TM.SettmDefaultValue(Me.lblColumnNumber, "")
        Me.TM.SettmGroupBy(Me.lblColumnNumber, "")
        Me.TM.SettmHaving(Me.lblColumnNumber, "")
        Me.TM.SettmNullValue(Me.lblColumnNumber, "")
        Me.TM.SettmSelectExpression(Me.lblColumnNumber, "")
        '
        'lblFileName3
        '
        Me.lblFileName3.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblFileName3.Location = New System.Drawing.Point(239, 105)
        Me.lblFileName3.Name = "lblFileName3"
        Me.lblFileName3.Size = New System.Drawing.Size(35, 13)
        Me.lblFileName3.TabIndex = 12
        Me.lblFileName3.Text = "-------"
        Me.TM.SettmBindableProperty(Me.lblFileName3, "")
        Me.TM.SettmColumnName(Me.lblFileName3, "")
        Me.TM.SettmDataFormatString(Me.lblFileName3, "")
        Me.TM.SettmDefaultValue(Me.lblFileName3, "")
        Me.TM.SettmGroupBy(Me.lblFileName3, "")
        Me.TM.SettmHaving(Me.lblFileName3, "")
        Me.TM.SettmNullValue(Me.lblFileName3, "")
        Me.TM.SettmSelectExpression(Me.lblFileName3, "")
        '
        'lblImportProcedure
        '
        Me.lblImportProcedure.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblImportProcedure.Location = New System.Drawing.Point(239, 86)
        Me.lblImportProcedure.Name = "lblImportProcedure"
        Me.lblImportProcedure.Size = New System.Drawing.Size(35, 13)
        Me.lblImportProcedure.TabIndex = 12
        Me.lblImportProcedure.Text = "-------"
        Me.TM.SettmBindableProperty(Me.lblImportProcedure, "")
        Me.TM.SettmColumnName(Me.lblImportProcedure, "")
        Me.TM.SettmDataFormatString(Me.lblImportProcedure, "")
        Me.TM.SettmDefaultValue(Me.lblImportProcedure, "")
        Me.TM.SettmGroupBy(Me.lblImportProcedure, "")
        Me.TM.SettmHaving(Me.lblImportProcedure, "")
        Me.TM.SettmNullValue(Me.lblImportProcedure, "")
        Me.TM.SettmSelectExpression(Me.lblImportProcedure, "")
        '
        'pb_import
        '
        Me.pb_import.AllowFocus = False
        Me.pb_import.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_import.Enabled = False
        Me.pb_import.Image = My.Resources.Resources.import_32
        Me.pb_import.Location = New System.Drawing.Point(76, 337)
        Me.pb_import.Name = "pb_import"
        Me.pb_import.Size = New System.Drawing.Size(118, 42)
        Me.pb_import.TabIndex = 10
        Me.pb_import.Text = "Import"
        Me.TM.SettmBindableProperty(Me.pb_import, "")
        Me.TM.SettmColumnName(Me.pb_import, "")
        Me.TM.SettmDataFormatString(Me.pb_import, "")
        Me.TM.SettmDefaultValue(Me.pb_import, "")
        Me.TM.SettmGroupBy(Me.pb_import, "")
        Me.TM.SettmHaving(Me.pb_import, "")
        Me.TM.SettmNullValue(Me.pb_import, "")
        Me.TM.SettmSelectExpression(Me.pb_import, "")
        '
        'ElreVexLabelControl1
        '
        Me.ElreVexLabelControl1.Location = New System.Drawing.Point(76, 176)
        Me.ElreVexLabelControl1.Name = "ElreVexLabelControl1"
        Me.ElreVexLabelControl1.Size = New System.Drawing.Size(60, 13)
        Me.ElreVexLabelControl1.TabIndex = 9
        Me.ElreVexLabelControl1.Text = "Opis importa"
        Me.TM.SettmBindableProperty(Me.ElreVexLabelControl1, "")
        Me.TM.SettmColumnName(Me.ElreVexLabelControl1, "")
        Me.TM.SettmDataFormatString(Me.ElreVexLabelControl1, "")
        Me.TM.SettmDefaultValue(Me.ElreVexLabelControl1, "")
        Me.TM.SettmGroupBy(Me.ElreVexLabelControl1, "")
        Me.TM.SettmHaving(Me.ElreVexLabelControl1, "")
        Me.TM.SettmNullValue(Me.ElreVexLabelControl1, "")
        Me.TM.SettmSelectExpression(Me.ElreVexLabelControl1, "")
        '
        'meDescription
        '
        Me.meDescription.Location = New System.Drawing.Point(76, 195)
        Me.meDescription.Name = "meDescription"
        Me.meDescription.Properties.MaxLength = 4000
        Me.meDescription.Size = New System.Drawing.Size(328, 111)
        Me.meDescription.TabIndex = 8
        Me.TM.SettmBindableProperty(Me.meDescription, "")
        Me.TM.SettmColumnName(Me.meDescription, "")
        Me.TM.SettmDataFormatString(Me.meDescription, "")
        Me.TM.SettmDefaultValue(Me.meDescription, "")
        Me.TM.SettmGroupBy(Me.meDescription, "")
        Me.TM.SettmHaving(Me.meDescription, "")
        Me.TM.SettmNullValue(Me.meDescription, "")
        Me.TM.SettmSelectExpression(Me.meDescription, "")
        '
        'ElreVexSpaceLabel11
        '
        Me.ElreVexSpaceLabel11.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel11.FillEmptySpace = True
        Me.ElreVexSpaceLabel11.Location = New System.Drawing.Point(76, 143)
        Me.ElreVexSpaceLabel11.Name = "ElreVexSpaceLabel11"
        Me.ElreVexSpaceLabel11.Size = New System.Drawing.Size(157, 13)
        Me.ElreVexSpaceLabel11.TabIndex = 6
        Me.ElreVexSpaceLabel11.Text = "Broj redaka za import"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel11, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel11, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel11, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel11, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel11, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel11, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel11, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel11, "")
        '
        'checkEditProvjereno
        '
        Me.checkEditProvjereno.Location = New System.Drawing.Point(74, 312)
        Me.checkEditProvjereno.Name = "checkEditProvjereno"
        Me.checkEditProvjereno.Properties.Caption = "Podaci su provjereni i spremni za import"
        Me.checkEditProvjereno.Size = New System.Drawing.Size(221, 19)
        Me.checkEditProvjereno.TabIndex = 9
        Me.TM.SettmBindableProperty(Me.checkEditProvjereno, "")
        Me.TM.SettmColumnName(Me.checkEditProvjereno, "")
        Me.TM.SettmDataFormatString(Me.checkEditProvjereno, "")
        Me.TM.SettmDefaultValue(Me.checkEditProvjereno, "")
        Me.TM.SettmGroupBy(Me.checkEditProvjereno, "")
        Me.TM.SettmHaving(Me.checkEditProvjereno, "")
        Me.TM.SettmNullValue(Me.checkEditProvjereno, "")
        Me.TM.SettmSelectExpression(Me.checkEditProvjereno, "")
        '
        'ElreVexSpaceLabel10
        '
        Me.ElreVexSpaceLabel10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel10.FillEmptySpace = True
        Me.ElreVexSpaceLabel10.Location = New System.Drawing.Point(76, 124)
        Me.ElreVexSpaceLabel10.Name = "ElreVexSpaceLabel10"
        Me.ElreVexSpaceLabel10.Size = New System.Drawing.Size(157, 13)
        Me.ElreVexSpaceLabel10.TabIndex = 6
        Me.ElreVexSpaceLabel10.Text = "Broj stupaca za import"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel10, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel10, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel10, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel10, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel10, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel10, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel10, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel10, "")
        '
        'ElreVexSpaceLabel9
        '
        Me.ElreVexSpaceLabel9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel9.FillEmptySpace = True
        Me.ElreVexSpaceLabel9.Location = New System.Drawing.Point(76, 105)
        Me.ElreVexSpaceLabel9.Name = "ElreVexSpaceLabel9"
        Me.ElreVexSpaceLabel9.Size = New System.Drawing.Size(157, 13)
        Me.ElreVexSpaceLabel9.TabIndex = 5
        Me.ElreVexSpaceLabel9.Text = "Datoteka"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel9, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel9, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel9, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel9, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel9, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel9, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel9, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel9, "")
        '
        'ElreVexSpaceLabel8
        '
        Me.ElreVexSpaceLabel8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel8.FillEmptySpace = True
        Me.ElreVexSpaceLabel8.Location = New System.Drawing.Point(76, 86)
        Me.ElreVexSpaceLabel8.Name = "ElreVexSpaceLabel8"
        Me.ElreVexSpaceLabel8.Size = New System.Drawing.Size(157, 13)
        Me.ElreVexSpaceLabel8.TabIndex = 4
        Me.ElreVexSpaceLabel8.Text = "Importna procedura"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel8, "")
        '
        'buttonPanel
        '
        Me.buttonPanel.Controls.Add(Me.progressBarImportData)
        Me.buttonPanel.Controls.Add(Me.btnStopImport)
        Me.buttonPanel.Controls.Add(Me.progressBarImport)
        Me.buttonPanel.Controls.Add(Me.pb_prethodno)
        Me.buttonPanel.Controls.Add(Me.pb_sljedeca)
        Me.buttonPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.buttonPanel.Location = New System.Drawing.Point(0, 93)
        Me.buttonPanel.Name = "buttonPanel"
        Me.buttonPanel.Size = New System.Drawing.Size(1117, 72)
        Me.buttonPanel.TabIndex = 60
        Me.TM.SettmBindableProperty(Me.buttonPanel, "")
        Me.TM.SettmColumnName(Me.buttonPanel, "")
        Me.TM.SettmDataFormatString(Me.buttonPanel, "")
        Me.TM.SettmDefaultValue(Me.buttonPanel, "")
        Me.TM.SettmGroupBy(Me.buttonPanel, "")
        Me.TM.SettmHaving(Me.buttonPanel, "")
        Me.TM.SettmNullValue(Me.buttonPanel, "")
        Me.TM.SettmSelectExpression(Me.buttonPanel, "")
        '
        'btnStopImport
        '
        Me.btnStopImport.AllowFocus = False
        Me.btnStopImport.Location = New System.Drawing.Point(224, 12)
        Me.btnStopImport.Name = "btnStopImport"
        Me.btnStopImport.Size = New System.Drawing.Size(98, 23)
        Me.btnStopImport.TabIndex = 58
        Me.btnStopImport.Text = "Prekini učitavanje"
        Me.TM.SettmBindableProperty(Me.btnStopImport, "")
        Me.TM.SettmColumnName(Me.btnStopImport, "")
        Me.TM.SettmDataFormatString(Me.btnStopImport, "")
        Me.TM.SettmDefaultValue(Me.btnStopImport, "")
        Me.TM.SettmGroupBy(Me.btnStopImport, "")
        Me.TM.SettmHaving(Me.btnStopImport, "")
        Me.TM.SettmNullValue(Me.btnStopImport, "")
        Me.TM.SettmSelectExpression(Me.btnStopImport, "")
        Me.btnStopImport.Visible = False
        '
        'progressBarImport
        '
        Me.progressBarImport.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.progressBarImport.EditValue = 0
        Me.progressBarImport.Location = New System.Drawing.Point(0, 50)
        Me.progressBarImport.MenuManager = Me.BM
        Me.progressBarImport.Name = "progressBarImport"
        Me.progressBarImport.Size = New System.Drawing.Size(1117, 22)
        Me.progressBarImport.TabIndex = 57
        Me.TM.SettmBindableProperty(Me.progressBarImport, "")
        Me.TM.SettmColumnName(Me.progressBarImport, "")
        Me.TM.SettmDataFormatString(Me.progressBarImport, "")
        Me.TM.SettmDefaultValue(Me.progressBarImport, "")
        Me.TM.SettmGroupBy(Me.progressBarImport, "")
        Me.TM.SettmHaving(Me.progressBarImport, "")
        Me.TM.SettmNullValue(Me.progressBarImport, "")
        Me.TM.SettmSelectExpression(Me.progressBarImport, "")
        Me.progressBarImport.Visible = False
        '
        'ElreVexPanelControl3
        '
        Me.ElreVexPanelControl3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ElreVexPanelControl3.Controls.Add(Me.ElreVexLabelControl4)
        Me.ElreVexPanelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.ElreVexPanelControl3.Location = New System.Drawing.Point(0, 47)
        Me.ElreVexPanelControl3.Name = "ElreVexPanelControl3"
        Me.ElreVexPanelControl3.Size = New System.Drawing.Size(1117, 46)
        Me.ElreVexPanelControl3.TabIndex = 226
        Me.TM.SettmBindableProperty(Me.ElreVexPanelControl3, "")
        Me.TM.SettmColumnName(Me.ElreVexPanelControl3, "")
        Me.TM.SettmDataFormatString(Me.ElreVexPanelControl3, "")
        Me.TM.SettmDefaultValue(Me.ElreVexPanelControl3, "")
        Me.TM.SettmGroupBy(Me.ElreVexPanelControl3, "")
        Me.TM.SettmHaving(Me.ElreVexPanelControl3, "")
        Me.TM.SettmNullValue(Me.ElreVexPanelControl3, "")
        Me.TM.SettmSelectExpression(Me.ElreVexPanelControl3, "")
        '
        'ElreVexLabelControl4
        '
        Me.ElreVexLabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ElreVexLabelControl4.Location = New System.Drawing.Point(7, 6)
        Me.ElreVexLabelControl4.Name = "ElreVexLabelControl4"
        Me.ElreVexLabelControl4.Size = New System.Drawing.Size(199, 33)
        Me.ElreVexLabelControl4.TabIndex = 209
        Me.ElreVexLabelControl4.Text = "Import podataka"
        Me.TM.SettmBindableProperty(Me.ElreVexLabelControl4, "")
        Me.TM.SettmColumnName(Me.ElreVexLabelControl4, "")
        Me.TM.SettmDataFormatString(Me.ElreVexLabelControl4, "")
        Me.TM.SettmDefaultValue(Me.ElreVexLabelControl4, "")
        Me.TM.SettmGroupBy(Me.ElreVexLabelControl4, "")
        Me.TM.SettmHaving(Me.ElreVexLabelControl4, "")
        Me.TM.SettmNullValue(Me.ElreVexLabelControl4, "")
        Me.TM.SettmSelectExpression(Me.ElreVexLabelControl4, "")
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "Kontakt telefon"
        Me.GridColumn7.FieldName = "contact_phone"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 0
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "Kontakt osoba"
        Me.GridColumn8.FieldName = "contact_contact"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 1
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "Kontakt adresa"
        Me.GridColumn9.FieldName = "contact_address"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 2
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "Opis"
        Me.GridColumn10.FieldName = "contact_description"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 3
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "GridColumn1"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 1
        '
        'GridColumn12
        '
        Me.GridColumn12.Caption = "GridColumn6"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 0
        '
        'chooserProjects
        '
        Me.chooserProjects.CentryAddNewAllowed = False
        Me.chooserProjects.CentryAutoFetchDataOnPopup = True
        Me.chooserProjects.CentryDataObjectType = mdlEnumerators.DataObjectType.Project
        Me.chooserProjects.CentryEnabledEntry = True
        Me.chooserProjects.CentryEnabledFinder = True
        Me.chooserProjects.CentryReadOnly = False
        Me.chooserProjects.CentryReadOnlyShowLabel = False
        Me.chooserProjects.CentryRemoveAllowed = True
        Me.chooserProjects.CentryShowOnlyButton = False
        Me.chooserProjects.CentryWhere = ""
        Me.chooserProjects.ID = Nothing
        Me.chooserProjects.IDArray = CType(resources.GetObject("chooserProjects.IDArray"), System.Collections.Generic.List(Of Long))
        Me.chooserProjects.Location = New System.Drawing.Point(76, 69)
        Me.chooserProjects.MultiSelect = True
        Me.chooserProjects.Name = "chooserProjects"
        Me.chooserProjects.Size = New System.Drawing.Size(508, 20)
        Me.chooserProjects.TabIndex = 1
        Me.TM.SettmBindableProperty(Me.chooserProjects, "")
        Me.TM.SettmColumnName(Me.chooserProjects, "")
        Me.TM.SettmDataFormatString(Me.chooserProjects, "")
        Me.TM.SettmDefaultValue(Me.chooserProjects, "")
        Me.TM.SettmGroupBy(Me.chooserProjects, "")
        Me.TM.SettmHaving(Me.chooserProjects, "")
        Me.TM.SettmNullValue(Me.chooserProjects, "")
        Me.TM.SettmSelectExpression(Me.chooserProjects, "")
        '
        'frmImport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1117, 758)
        Me.Controls.Add(Me.mainPanel)
        Me.Controls.Add(Me.buttonPanel)
        Me.Controls.Add(Me.ElreVexPanelControl3)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "frmImport"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Import podataka"
        Me.TM.SettmBindableProperty(Me, "")
        Me.TM.SettmColumnName(Me, "")
        Me.TM.SettmDataFormatString(Me, "")
        Me.TM.SettmDefaultValue(Me, "")
        Me.TM.SettmGroupBy(Me, "")
        Me.TM.SettmHaving(Me, "")
        Me.TM.SettmNullValue(Me, "")
        Me.TM.SettmSelectExpression(Me, "")
        CType(Me.gvDocumentContact, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grid_data, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.view_data, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grid_data_validation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.view_data_validation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryCheckNewValue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.progressBarImportData.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.mainPanel.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.gNext1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gNext1.ResumeLayout(False)
        Me.gNext1.PerformLayout()
        CType(Me.fileDialogDatoteka.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.gNext2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gNext2.ResumeLayout(False)
        Me.gNext2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        CType(Me.gNext3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gNext3.ResumeLayout(False)
        Me.gNext3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        CType(Me.gNext4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gNext4.ResumeLayout(False)
        Me.gNext4.PerformLayout()
        CType(Me.meDescription.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.checkEditProvjereno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.buttonPanel.ResumeLayout(False)
        CType(Me.progressBarImport.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexPanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexPanelControl3.ResumeLayout(False)
        Me.ElreVexPanelControl3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
