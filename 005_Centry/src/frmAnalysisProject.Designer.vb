Partial Class frmAnalysisProject
    Inherits ObdaBex.Workspace.ElreVexEditForm

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAnalysisProject))
        Me.splitContainerFields = New DevExpress.XtraEditors.SplitContainerControl()
        Me.groupProjectBasic = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.btnDataPreview = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.btnRefresh = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.chkActive = New ObdaBex.Workspace.ElreVexCheckEdit()
        Me.memoEditQuery = New ObdaBex.Workspace.ElreVexMemoEdit()
        Me.memoEditDescription = New ObdaBex.Workspace.ElreVexMemoEdit()
        Me.txtName = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.lblQuery = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.lblDescription = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.lblName = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.groupProjectFields = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.gridProjectFields = New ObdaBex.Workspace.ElreVexGridControl()
        Me.viewProjectFields = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gcField = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.lookupField = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.gcNaziv = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.repItemField = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.standAloneBarFields = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.groupProjectFilter = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.gridProjectFilter = New ObdaBex.Workspace.ElreVexGridControl()
        Me.viewProjectFilter = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.lookUpEditFieldFilter = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.lookUpEditFilterType = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.lookUpEditFilterChooserType = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.checkEditRanged = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.standAloneBarFilter = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.TM = New ObdaBex.Database.TransactionManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.splitControlFilter = New DevExpress.XtraEditors.SplitterControl()
        Me.ElreVexPanelControl1 = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.ElreVexLabelControl4 = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barFields = New DevExpress.XtraBars.Bar()
        Me.barBtnFieldNewRow = New DevExpress.XtraBars.BarButtonItem()
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem()
        Me.barBtnFieldFillAll = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnFieldDelete = New DevExpress.XtraBars.BarButtonItem()
        Me.popUpMenuFieldDelete = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.barBtnFieldMenuDelete = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnFieldMenuDeleteAll = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnFieldCopyFilter = New DevExpress.XtraBars.BarButtonItem()
        Me.popUpMenuFieldCopy = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.barBtnFieldMenuCopyFilter = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnFieldMenuCopyFilterAll = New DevExpress.XtraBars.BarButtonItem()
        Me.barFilter = New DevExpress.XtraBars.Bar()
        Me.barBtnFilterNewRow = New DevExpress.XtraBars.BarButtonItem()
        Me.BarStaticItem2 = New DevExpress.XtraBars.BarStaticItem()
        Me.barBtnFilterFillAll = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnFilterDelete = New DevExpress.XtraBars.BarButtonItem()
        Me.popUpMenuFilterDelete = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.barBtnFilterMenuDelete = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnFilterMenuDeleteAll = New DevExpress.XtraBars.BarButtonItem()
        Me.BarStaticItem3 = New DevExpress.XtraBars.BarStaticItem()
        Me.barBtnFilterCopyField = New DevExpress.XtraBars.BarButtonItem()
        Me.popUpMenuFilterCopy = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.barBtnFilterMenuCopyField = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnFilterMenuCopyFileldAll = New DevExpress.XtraBars.BarButtonItem()
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.barBtnClose = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnSave = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnFilterCopyFieldAll = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnFieldCopyFilterAll = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnContextFileldNewRow = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnContextFieldFillAll = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnContextFieldDelete = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnContextFieldCopyFilterAll = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnContextFieldCopyFilterSelected = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem10 = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnFieldDeleteAll = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnFilterDeleteAll = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnContextFieldDeleteAll = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnContextFilterNewRow = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnContextFilterFillAll = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnContextFilterDelete = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnContextFilterDeleteAll = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnContextFilterCopyFieldAll = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnContextFilterCopyFieldSelected = New DevExpress.XtraBars.BarButtonItem()
        Me.popUpContextFields = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.popUpContextFilter = New DevExpress.XtraBars.PopupMenu(Me.components)
        CType(Me.splitContainerFields, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.splitContainerFields.SuspendLayout()
        CType(Me.groupProjectBasic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupProjectBasic.SuspendLayout()
        CType(Me.chkActive.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.memoEditQuery.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.memoEditDescription.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.groupProjectFields, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupProjectFields.SuspendLayout()
        CType(Me.gridProjectFields, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.viewProjectFields, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lookupField, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.repItemField, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.groupProjectFilter, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupProjectFilter.SuspendLayout()
        CType(Me.gridProjectFilter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.viewProjectFilter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lookUpEditFieldFilter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lookUpEditFilterType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lookUpEditFilterChooserType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.checkEditRanged, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexPanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexPanelControl1.SuspendLayout()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.popUpMenuFieldDelete, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.popUpMenuFieldCopy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.popUpMenuFilterDelete, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.popUpMenuFilterCopy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.popUpContextFields, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.popUpContextFilter, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'splitContainerFields
        '
        resources.ApplyResources(Me.splitContainerFields, "splitContainerFields")
        Me.splitContainerFields.Name = "splitContainerFields"
        Me.splitContainerFields.Panel1.Controls.Add(Me.groupProjectBasic)
        resources.ApplyResources(Me.splitContainerFields.Panel1, "splitContainerFields.Panel1")
        Me.splitContainerFields.Panel2.Controls.Add(Me.groupProjectFields)
        resources.ApplyResources(Me.splitContainerFields.Panel2, "splitContainerFields.Panel2")
        Me.splitContainerFields.SplitterPosition = 504
        Me.TM.SettmBindableProperty(Me.splitContainerFields, "")
        Me.TM.SettmColumnName(Me.splitContainerFields, "")
        Me.TM.SettmDataFormatString(Me.splitContainerFields, "")
        Me.TM.SettmDataFormatting(Me.splitContainerFields, ObdaBex.Database.TransactionManager.DataFormatting.None)
        Me.TM.SettmDefaultValue(Me.splitContainerFields, "")
        Me.TM.SettmGroupBy(Me.splitContainerFields, "")
        Me.TM.SettmHaving(Me.splitContainerFields, "")
        Me.TM.SettmNullValue(Me.splitContainerFields, "")
        Me.TM.SettmSelectExpression(Me.splitContainerFields, "")
        '
        'groupProjectBasic
        '
        resources.ApplyResources(Me.groupProjectBasic, "groupProjectBasic")
        Me.groupProjectBasic.Controls.Add(Me.btnDataPreview)
        Me.groupProjectBasic.Controls.Add(Me.btnRefresh)
        Me.groupProjectBasic.Controls.Add(Me.chkActive)
        Me.groupProjectBasic.Controls.Add(Me.memoEditQuery)
        Me.groupProjectBasic.Controls.Add(Me.memoEditDescription)
        Me.groupProjectBasic.Controls.Add(Me.txtName)
        Me.groupProjectBasic.Controls.Add(Me.lblQuery)
        Me.groupProjectBasic.Controls.Add(Me.lblDescription)
        Me.groupProjectBasic.Controls.Add(Me.lblName)
        Me.groupProjectBasic.Name = "groupProjectBasic"
        Me.TM.SettmBindableProperty(Me.groupProjectBasic, "")
        Me.TM.SettmColumnName(Me.groupProjectBasic, "")
        Me.TM.SettmDataFormatString(Me.groupProjectBasic, "")
        Me.TM.SettmDataFormatting(Me.groupProjectBasic, ObdaBex.Database.TransactionManager.DataFormatting.None)
        Me.TM.SettmDefaultValue(Me.groupProjectBasic, "")
        Me.TM.SettmGroupBy(Me.groupProjectBasic, "")
        Me.TM.SettmHaving(Me.groupProjectBasic, "")
        Me.TM.SettmNullValue(Me.groupProjectBasic, "")
        Me.TM.SettmSelectExpression(Me.groupProjectBasic, "")
        '
        'btnDataPreview
        '
        resources.ApplyResources(Me.btnDataPreview, "btnDataPreview")
        Me.btnDataPreview.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDataPreview.Image = My.Resources.Resources.preview_data_24
        Me.btnDataPreview.Name = "btnDataPreview"
        Me.TM.SettmBindableProperty(Me.btnDataPreview, "")
        Me.TM.SettmColumnName(Me.btnDataPreview, "")
        Me.TM.SettmDataFormatString(Me.btnDataPreview, "")
        Me.TM.SettmDataFormatting(Me.btnDataPreview, ObdaBex.Database.TransactionManager.DataFormatting.None)
        Me.TM.SettmDefaultValue(Me.btnDataPreview, "")
        Me.TM.SettmGroupBy(Me.btnDataPreview, "")
        Me.TM.SettmHaving(Me.btnDataPreview, "")
        Me.TM.SettmNullValue(Me.btnDataPreview, "")
        Me.TM.SettmSelectExpression(Me.btnDataPreview, "")
        '
        'btnRefresh
        '
        resources.ApplyResources(Me.btnRefresh, "btnRefresh")
        Me.btnRefresh.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnRefresh.Image = My.Resources.Resources.refresh_24
        Me.btnRefresh.Name = "btnRefresh"
        Me.TM.SettmBindableProperty(Me.btnRefresh, "")
        Me.TM.SettmColumnName(Me.btnRefresh, "")
        Me.TM.SettmDataFormatString(Me.btnRefresh, "")
        Me.TM.SettmDataFormatting(Me.btnRefresh, ObdaBex.Database.TransactionManager.DataFormatting.None)
        Me.TM.SettmDefaultValue(Me.btnRefresh, "")
        Me.TM.SettmGroupBy(Me.btnRefresh, "")
        Me.TM.SettmHaving(Me.btnRefresh, "")
        Me.TM.SettmNullValue(Me.btnRefresh, "")
        Me.TM.SettmSelectExpression(Me.btnRefresh, "")
        '
        'chkActive
        '
        resources.ApplyResources(Me.chkActive, "chkActive")
        Me.chkActive.Name = "chkActive"
        Me.chkActive.Properties.Caption = resources.GetString("chkActive.Properties.Caption")
        Me.TM.SettmBindableProperty(Me.chkActive, "EditValue")
        Me.TM.SettmColumnName(Me.chkActive, "active")
        Me.TM.SettmDataFormatString(Me.chkActive, "")
        Me.TM.SettmDataFormatting(Me.chkActive, ObdaBex.Database.TransactionManager.DataFormatting.None)
        Me.TM.SettmDefaultValue(Me.chkActive, "")
        Me.TM.SettmGroupBy(Me.chkActive, "")
        Me.TM.SettmHaving(Me.chkActive, "")
        Me.TM.SettmNullValue(Me.chkActive, "")
        Me.TM.SettmSelectExpression(Me.chkActive, "")
        '
        'memoEditQuery
        '
        resources.ApplyResources(Me.memoEditQuery, "memoEditQuery")
        Me.memoEditQuery.Name = "memoEditQuery"
        Me.memoEditQuery.Properties.MaxLength = 8000
        Me.TM.SettmBindableProperty(Me.memoEditQuery, "EditValue")
        Me.TM.SettmColumnName(Me.memoEditQuery, "sql_query")
        Me.TM.SettmDataFormatString(Me.memoEditQuery, "")
        Me.TM.SettmDataFormatting(Me.memoEditQuery, ObdaBex.Database.TransactionManager.DataFormatting.None)
        Me.TM.SettmDefaultValue(Me.memoEditQuery, "")
        Me.TM.SettmGroupBy(Me.memoEditQuery, "")
        Me.TM.SettmHaving(Me.memoEditQuery, "")
        Me.TM.SettmNullValue(Me.memoEditQuery, "")
        Me.TM.SettmSelectExpression(Me.memoEditQuery, "")
        Me.TM.SettmUseInInsert(Me.memoEditQuery, True)
        Me.TM.SettmUseInSelect(Me.memoEditQuery, True)
        Me.TM.SettmUseInUpdate(Me.memoEditQuery, True)
        '
        'memoEditDescription
        '
        resources.ApplyResources(Me.memoEditDescription, "memoEditDescription")
        Me.memoEditDescription.Name = "memoEditDescription"
        Me.memoEditDescription.Properties.MaxLength = 1000
        Me.TM.SettmBindableProperty(Me.memoEditDescription, "EditValue")
        Me.TM.SettmColumnName(Me.memoEditDescription, "description")
        Me.TM.SettmDataFormatString(Me.memoEditDescription, "")
        Me.TM.SettmDataFormatting(Me.memoEditDescription, ObdaBex.Database.TransactionManager.DataFormatting.None)
        Me.TM.SettmDefaultValue(Me.memoEditDescription, "")
        Me.TM.SettmGroupBy(Me.memoEditDescription, "")
        Me.TM.SettmHaving(Me.memoEditDescription, "")
        Me.TM.SettmNullValue(Me.memoEditDescription, "")
        Me.TM.SettmSelectExpression(Me.memoEditDescription, "")
        Me.TM.SettmUseInInsert(Me.memoEditDescription, True)
        Me.TM.SettmUseInSelect(Me.memoEditDescription, True)
        Me.TM.SettmUseInUpdate(Me.memoEditDescription, True)
        '
        'txtName
        '
        resources.ApplyResources(Me.txtName, "txtName")
        Me.txtName.Name = "txtName"
        Me.txtName.Properties.MaxLength = 200
        Me.TM.SettmBindableProperty(Me.txtName, "EditValue")
        Me.TM.SettmColumnName(Me.txtName, "name")
        Me.TM.SettmDataFormatString(Me.txtName, "")
        Me.TM.SettmDataFormatting(Me.txtName, ObdaBex.Database.TransactionManager.DataFormatting.None)
        Me.TM.SettmDefaultValue(Me.txtName, "")
        Me.TM.SettmGroupBy(Me.txtName, "")
        Me.TM.SettmHaving(Me.txtName, "")
        Me.TM.SettmNullValue(Me.txtName, "")
        Me.TM.SettmSelectExpression(Me.txtName, "")
        Me.TM.SettmUseInInsert(Me.txtName, True)
        Me.TM.SettmUseInSelect(Me.txtName, True)
        Me.TM.SettmUseInUpdate(Me.txtName, True)
        '
        'lblQuery
        '
        resources.ApplyResources(Me.lblQuery, "lblQuery")
        Me.lblQuery.FillEmptySpace = True
        Me.lblQuery.Name = "lblQuery"
        Me.TM.SettmBindableProperty(Me.lblQuery, "")
        Me.TM.SettmColumnName(Me.lblQuery, "")
        Me.TM.SettmDataFormatString(Me.lblQuery, "")
        Me.TM.SettmDataFormatting(Me.lblQuery, ObdaBex.Database.TransactionManager.DataFormatting.None)
        Me.TM.SettmDefaultValue(Me.lblQuery, "")
        Me.TM.SettmGroupBy(Me.lblQuery, "")
        Me.TM.SettmHaving(Me.lblQuery, "")
        Me.TM.SettmNullValue(Me.lblQuery, "")
        Me.TM.SettmSelectExpression(Me.lblQuery, "")
        '
        'lblDescription
        '
        resources.ApplyResources(Me.lblDescription, "lblDescription")
        Me.lblDescription.FillEmptySpace = True
        Me.lblDescription.Name = "lblDescription"
        Me.TM.SettmBindableProperty(Me.lblDescription, "")
        Me.TM.SettmColumnName(Me.lblDescription, "")
        Me.TM.SettmDataFormatString(Me.lblDescription, "")
        Me.TM.SettmDataFormatting(Me.lblDescription, ObdaBex.Database.TransactionManager.DataFormatting.None)
        Me.TM.SettmDefaultValue(Me.lblDescription, "")
        Me.TM.SettmGroupBy(Me.lblDescription, "")
        Me.TM.SettmHaving(Me.lblDescription, "")
        Me.TM.SettmNullValue(Me.lblDescription, "")
        Me.TM.SettmSelectExpression(Me.lblDescription, "")
        '
        'lblName
        '
        resources.ApplyResources(Me.lblName, "lblName")
        Me.lblName.FillEmptySpace = True
        Me.lblName.Name = "lblName"
        Me.TM.SettmBindableProperty(Me.lblName, "")
        Me.TM.SettmColumnName(Me.lblName, "")
        Me.TM.SettmDataFormatString(Me.lblName, "")
        Me.TM.SettmDataFormatting(Me.lblName, ObdaBex.Database.TransactionManager.DataFormatting.None)
        Me.TM.SettmDefaultValue(Me.lblName, "")
        Me.TM.SettmGroupBy(Me.lblName, "")
        Me.TM.SettmHaving(Me.lblName, "")
        Me.TM.SettmNullValue(Me.lblName, "")
        Me.TM.SettmSelectExpression(Me.lblName, "")
        '
        'groupProjectFields
        '
        Me.groupProjectFields.Controls.Add(Me.gridProjectFields)
        Me.groupProjectFields.Controls.Add(Me.standAloneBarFields)
        resources.ApplyResources(Me.groupProjectFields, "groupProjectFields")
        Me.groupProjectFields.Name = "groupProjectFields"
        Me.TM.SettmBindableProperty(Me.groupProjectFields, "")
        Me.TM.SettmColumnName(Me.groupProjectFields, "")
        Me.TM.SettmDataFormatString(Me.groupProjectFields, "")
        Me.TM.SettmDataFormatting(Me.groupProjectFields, ObdaBex.Database.TransactionManager.DataFormatting.None)
        Me.TM.SettmDefaultValue(Me.groupProjectFields, "")
        Me.TM.SettmGroupBy(Me.groupProjectFields, "")
        Me.TM.SettmHaving(Me.groupProjectFields, "")
        Me.TM.SettmNullValue(Me.groupProjectFields, "")
        Me.TM.SettmSelectExpression(Me.groupProjectFields, "")
        '
        'gridProjectFields
        '
        resources.ApplyResources(Me.gridProjectFields, "gridProjectFields")
        Me.gridProjectFields.MainView = Me.viewProjectFields
        Me.gridProjectFields.Name = "gridProjectFields"
        Me.gridProjectFields.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.lookupField, Me.repItemField})
        Me.TM.SettmBindableProperty(Me.gridProjectFields, "")
        Me.TM.SettmColumnName(Me.gridProjectFields, "")
        Me.TM.SettmDataFormatString(Me.gridProjectFields, "")
        Me.TM.SettmDataFormatting(Me.gridProjectFields, ObdaBex.Database.TransactionManager.DataFormatting.None)
        Me.TM.SettmDefaultValue(Me.gridProjectFields, "")
        Me.TM.SettmGroupBy(Me.gridProjectFields, "")
        Me.TM.SettmHaving(Me.gridProjectFields, "")
        Me.TM.SettmNullValue(Me.gridProjectFields, "")
        Me.TM.SettmSelectExpression(Me.gridProjectFields, "")
        Me.gridProjectFields.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.viewProjectFields})
        '
        'viewProjectFields
        '
        Me.viewProjectFields.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn15, Me.gcField, Me.gcNaziv, Me.GridColumn8})
        Me.viewProjectFields.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.viewProjectFields.GridControl = Me.gridProjectFields
        Me.viewProjectFields.Name = "viewProjectFields"
        Me.viewProjectFields.OptionsCustomization.AllowFilter = False
        Me.viewProjectFields.OptionsFilter.AllowColumnMRUFilterList = False
        Me.viewProjectFields.OptionsFilter.AllowFilterEditor = False
        Me.viewProjectFields.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.viewProjectFields.OptionsFilter.AllowMRUFilterList = False
        Me.viewProjectFields.OptionsSelection.MultiSelect = True
        Me.viewProjectFields.OptionsView.EnableAppearanceEvenRow = True
        Me.viewProjectFields.OptionsView.EnableAppearanceOddRow = True
        Me.viewProjectFields.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Bottom
        Me.viewProjectFields.OptionsView.ShowGroupPanel = False
        '
        'GridColumn15
        '
        resources.ApplyResources(Me.GridColumn15, "GridColumn15")
        Me.GridColumn15.FieldName = "id"
        Me.GridColumn15.Name = "GridColumn15"
        '
        'gcField
        '
        resources.ApplyResources(Me.gcField, "gcField")
        Me.gcField.ColumnEdit = Me.lookupField
        Me.gcField.FieldName = "field_name"
        Me.gcField.Name = "gcField"
        '
        'lookupField
        '
        resources.ApplyResources(Me.lookupField, "lookupField")
        Me.lookupField.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("lookupField.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.lookupField.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo(resources.GetString("lookupField.Columns"), resources.GetString("lookupField.Columns1"))})
        Me.lookupField.DisplayMember = "field_name"
        Me.lookupField.DropDownRows = 10
        Me.lookupField.Name = "lookupField"
        Me.lookupField.ShowFooter = False
        Me.lookupField.ShowHeader = False
        Me.lookupField.ValueMember = "field_name"
        '
        'gcNaziv
        '
        resources.ApplyResources(Me.gcNaziv, "gcNaziv")
        Me.gcNaziv.FieldName = "caption"
        Me.gcNaziv.Name = "gcNaziv"
        '
        'GridColumn8
        '
        resources.ApplyResources(Me.GridColumn8, "GridColumn8")
        Me.GridColumn8.FieldName = "bi_project_id"
        Me.GridColumn8.Name = "GridColumn8"
        '
        'repItemField
        '
        resources.ApplyResources(Me.repItemField, "repItemField")
        Me.repItemField.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("repItemField.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.repItemField.Items.AddRange(New Object() {resources.GetString("repItemField.Items")})
        Me.repItemField.Name = "repItemField"
        '
        'standAloneBarFields
        '
        Me.standAloneBarFields.CausesValidation = False
        resources.ApplyResources(Me.standAloneBarFields, "standAloneBarFields")
        Me.standAloneBarFields.Name = "standAloneBarFields"
        Me.TM.SettmBindableProperty(Me.standAloneBarFields, "")
        Me.TM.SettmColumnName(Me.standAloneBarFields, "")
        Me.TM.SettmDataFormatString(Me.standAloneBarFields, "")
        Me.TM.SettmDataFormatting(Me.standAloneBarFields, ObdaBex.Database.TransactionManager.DataFormatting.None)
        Me.TM.SettmDefaultValue(Me.standAloneBarFields, "")
        Me.TM.SettmGroupBy(Me.standAloneBarFields, "")
        Me.TM.SettmHaving(Me.standAloneBarFields, "")
        Me.TM.SettmNullValue(Me.standAloneBarFields, "")
        Me.TM.SettmSelectExpression(Me.standAloneBarFields, "")
        '
        'groupProjectFilter
        '
        Me.groupProjectFilter.Controls.Add(Me.gridProjectFilter)
        Me.groupProjectFilter.Controls.Add(Me.standAloneBarFilter)
        resources.ApplyResources(Me.groupProjectFilter, "groupProjectFilter")
        Me.groupProjectFilter.Name = "groupProjectFilter"
        Me.TM.SettmBindableProperty(Me.groupProjectFilter, "")
        Me.TM.SettmColumnName(Me.groupProjectFilter, "")
        Me.TM.SettmDataFormatString(Me.groupProjectFilter, "")
        Me.TM.SettmDataFormatting(Me.groupProjectFilter, ObdaBex.Database.TransactionManager.DataFormatting.None)
        Me.TM.SettmDefaultValue(Me.groupProjectFilter, "")
        Me.TM.SettmGroupBy(Me.groupProjectFilter, "")
        Me.TM.SettmHaving(Me.groupProjectFilter, "")
        Me.TM.SettmNullValue(Me.groupProjectFilter, "")
        Me.TM.SettmSelectExpression(Me.groupProjectFilter, "")
        '
        'gridProjectFilter
        '
        resources.ApplyResources(Me.gridProjectFilter, "gridProjectFilter")
        Me.gridProjectFilter.MainView = Me.viewProjectFilter
        Me.gridProjectFilter.Name = "gridProjectFilter"
        Me.gridProjectFilter.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.lookUpEditFieldFilter, Me.lookUpEditFilterType, Me.lookUpEditFilterChooserType, Me.checkEditRanged})
        Me.TM.SettmBindableProperty(Me.gridProjectFilter, "")
        Me.TM.SettmColumnName(Me.gridProjectFilter, "")
        Me.TM.SettmDataFormatString(Me.gridProjectFilter, "")
        Me.TM.SettmDataFormatting(Me.gridProjectFilter, ObdaBex.Database.TransactionManager.DataFormatting.None)
        Me.TM.SettmDefaultValue(Me.gridProjectFilter, "")
        Me.TM.SettmGroupBy(Me.gridProjectFilter, "")
        Me.TM.SettmHaving(Me.gridProjectFilter, "")
        Me.TM.SettmNullValue(Me.gridProjectFilter, "")
        Me.TM.SettmSelectExpression(Me.gridProjectFilter, "")
        Me.gridProjectFilter.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.viewProjectFilter})
        '
        'viewProjectFilter
        '
        Me.viewProjectFilter.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn3, Me.GridColumn2, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7})
        Me.viewProjectFilter.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.viewProjectFilter.GridControl = Me.gridProjectFilter
        Me.viewProjectFilter.Name = "viewProjectFilter"
        Me.viewProjectFilter.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.viewProjectFilter.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.viewProjectFilter.OptionsCustomization.AllowFilter = False
        Me.viewProjectFilter.OptionsFilter.AllowColumnMRUFilterList = False
        Me.viewProjectFilter.OptionsFilter.AllowFilterEditor = False
        Me.viewProjectFilter.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.viewProjectFilter.OptionsFilter.AllowMRUFilterList = False
        Me.viewProjectFilter.OptionsSelection.MultiSelect = True
        Me.viewProjectFilter.OptionsView.EnableAppearanceEvenRow = True
        Me.viewProjectFilter.OptionsView.EnableAppearanceOddRow = True
        Me.viewProjectFilter.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Bottom
        Me.viewProjectFilter.OptionsView.ShowGroupPanel = False
        '
        'GridColumn1
        '
        resources.ApplyResources(Me.GridColumn1, "GridColumn1")
        Me.GridColumn1.FieldName = "id"
        Me.GridColumn1.Name = "GridColumn1"
        '
        'GridColumn3
        '
        resources.ApplyResources(Me.GridColumn3, "GridColumn3")
        Me.GridColumn3.ColumnEdit = Me.lookUpEditFieldFilter
        Me.GridColumn3.FieldName = "field_name"
        Me.GridColumn3.Name = "GridColumn3"
        '
        'lookUpEditFieldFilter
        '
        resources.ApplyResources(Me.lookUpEditFieldFilter, "lookUpEditFieldFilter")
        Me.lookUpEditFieldFilter.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("lookUpEditFieldFilter.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.lookUpEditFieldFilter.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo(resources.GetString("lookUpEditFieldFilter.Columns"), resources.GetString("lookUpEditFieldFilter.Columns1"))})
        Me.lookUpEditFieldFilter.DisplayMember = "field_name"
        Me.lookUpEditFieldFilter.DropDownRows = 10
        Me.lookUpEditFieldFilter.Name = "lookUpEditFieldFilter"
        Me.lookUpEditFieldFilter.ShowFooter = False
        Me.lookUpEditFieldFilter.ShowHeader = False
        Me.lookUpEditFieldFilter.ValueMember = "field_name"
        '
        'GridColumn2
        '
        resources.ApplyResources(Me.GridColumn2, "GridColumn2")
        Me.GridColumn2.FieldName = "caption"
        Me.GridColumn2.Name = "GridColumn2"
        '
        'GridColumn4
        '
        resources.ApplyResources(Me.GridColumn4, "GridColumn4")
        Me.GridColumn4.ColumnEdit = Me.lookUpEditFilterType
        Me.GridColumn4.FieldName = "type"
        Me.GridColumn4.Name = "GridColumn4"
        '
        'lookUpEditFilterType
        '
        resources.ApplyResources(Me.lookUpEditFilterType, "lookUpEditFilterType")
        Me.lookUpEditFilterType.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("lookUpEditFilterType.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.lookUpEditFilterType.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo(resources.GetString("lookUpEditFilterType.Columns"), resources.GetString("lookUpEditFilterType.Columns1"), CType(resources.GetObject("lookUpEditFilterType.Columns2"), Integer), CType(resources.GetObject("lookUpEditFilterType.Columns3"), DevExpress.Utils.FormatType), resources.GetString("lookUpEditFilterType.Columns4"), CType(resources.GetObject("lookUpEditFilterType.Columns5"), Boolean), CType(resources.GetObject("lookUpEditFilterType.Columns6"), DevExpress.Utils.HorzAlignment)), New DevExpress.XtraEditors.Controls.LookUpColumnInfo(resources.GetString("lookUpEditFilterType.Columns7"), resources.GetString("lookUpEditFilterType.Columns8"))})
        Me.lookUpEditFilterType.DisplayMember = "type"
        Me.lookUpEditFilterType.DropDownRows = 4
        Me.lookUpEditFilterType.Name = "lookUpEditFilterType"
        Me.lookUpEditFilterType.ShowFooter = False
        Me.lookUpEditFilterType.ShowHeader = False
        Me.lookUpEditFilterType.ShowLines = False
        Me.lookUpEditFilterType.ValueMember = "id"
        '
        'GridColumn5
        '
        resources.ApplyResources(Me.GridColumn5, "GridColumn5")
        Me.GridColumn5.ColumnEdit = Me.lookUpEditFilterChooserType
        Me.GridColumn5.FieldName = "chooser_type"
        Me.GridColumn5.Name = "GridColumn5"
        '
        'lookUpEditFilterChooserType
        '
        resources.ApplyResources(Me.lookUpEditFilterChooserType, "lookUpEditFilterChooserType")
        Me.lookUpEditFilterChooserType.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("lookUpEditFilterChooserType.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.lookUpEditFilterChooserType.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo(resources.GetString("lookUpEditFilterChooserType.Columns"), resources.GetString("lookUpEditFilterChooserType.Columns1"), CType(resources.GetObject("lookUpEditFilterChooserType.Columns2"), Integer), CType(resources.GetObject("lookUpEditFilterChooserType.Columns3"), DevExpress.Utils.FormatType), resources.GetString("lookUpEditFilterChooserType.Columns4"), CType(resources.GetObject("lookUpEditFilterChooserType.Columns5"), Boolean), CType(resources.GetObject("lookUpEditFilterChooserType.Columns6"), DevExpress.Utils.HorzAlignment)), New DevExpress.XtraEditors.Controls.LookUpColumnInfo(resources.GetString("lookUpEditFilterChooserType.Columns7"), resources.GetString("lookUpEditFilterChooserType.Columns8"))})
        Me.lookUpEditFilterChooserType.DisplayMember = "type"
        Me.lookUpEditFilterChooserType.DropDownRows = 2
        Me.lookUpEditFilterChooserType.Name = "lookUpEditFilterChooserType"
        Me.lookUpEditFilterChooserType.ShowFooter = False
        Me.lookUpEditFilterChooserType.ShowHeader = False
        Me.lookUpEditFilterChooserType.ShowLines = False
        Me.lookUpEditFilterChooserType.ValueMember = "id"
        '
        'GridColumn6
        '
        resources.ApplyResources(Me.GridColumn6, "GridColumn6")
        Me.GridColumn6.ColumnEdit = Me.checkEditRanged
        Me.GridColumn6.FieldName = "ranged_value"
        Me.GridColumn6.Name = "GridColumn6"
        '
        'checkEditRanged
        '
        resources.ApplyResources(Me.checkEditRanged, "checkEditRanged")
        Me.checkEditRanged.Name = "checkEditRanged"
        '
        'GridColumn7
        '
        resources.ApplyResources(Me.GridColumn7, "GridColumn7")
        Me.GridColumn7.FieldName = "bi_project_id"
        Me.GridColumn7.Name = "GridColumn7"
        '
        'standAloneBarFilter
        '
        Me.standAloneBarFilter.CausesValidation = False
        resources.ApplyResources(Me.standAloneBarFilter, "standAloneBarFilter")
        Me.standAloneBarFilter.Name = "standAloneBarFilter"
        Me.TM.SettmBindableProperty(Me.standAloneBarFilter, "")
        Me.TM.SettmColumnName(Me.standAloneBarFilter, "")
        Me.TM.SettmDataFormatString(Me.standAloneBarFilter, "")
        Me.TM.SettmDataFormatting(Me.standAloneBarFilter, ObdaBex.Database.TransactionManager.DataFormatting.None)
        Me.TM.SettmDefaultValue(Me.standAloneBarFilter, "")
        Me.TM.SettmGroupBy(Me.standAloneBarFilter, "")
        Me.TM.SettmHaving(Me.standAloneBarFilter, "")
        Me.TM.SettmNullValue(Me.standAloneBarFilter, "")
        Me.TM.SettmSelectExpression(Me.standAloneBarFilter, "")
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
        Me.TM.TableViewName = "Bi_project"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        resources.ApplyResources(Me.barDockControlTop, "barDockControlTop")
        Me.TM.SettmBindableProperty(Me.barDockControlTop, "")
        Me.TM.SettmColumnName(Me.barDockControlTop, "")
        Me.TM.SettmDataFormatString(Me.barDockControlTop, "")
        Me.TM.SettmDataFormatting(Me.barDockControlTop, ObdaBex.Database.TransactionManager.DataFormatting.None)
        Me.TM.SettmDefaultValue(Me.barDockControlTop, "")
        Me.TM.SettmGroupBy(Me.barDockControlTop, "")
        Me.TM.SettmHaving(Me.barDockControlTop, "")
        Me.TM.SettmNullValue(Me.barDockControlTop, "")
        Me.TM.SettmSelectExpression(Me.barDockControlTop, "")
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        resources.ApplyResources(Me.barDockControlBottom, "barDockControlBottom")
        Me.TM.SettmBindableProperty(Me.barDockControlBottom, "")
        Me.TM.SettmColumnName(Me.barDockControlBottom, "")
        Me.TM.SettmDataFormatString(Me.barDockControlBottom, "")
        Me.TM.SettmDataFormatting(Me.barDockControlBottom, ObdaBex.Database.TransactionManager.DataFormatting.None)
        Me.TM.SettmDefaultValue(Me.barDockControlBottom, "")
        Me.TM.SettmGroupBy(Me.barDockControlBottom, "")
        Me.TM.SettmHaving(Me.barDockControlBottom, "")
        Me.TM.SettmNullValue(Me.barDockControlBottom, "")
        Me.TM.SettmSelectExpression(Me.barDockControlBottom, "")
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        resources.ApplyResources(Me.barDockControlLeft, "barDockControlLeft")
        Me.TM.SettmBindableProperty(Me.barDockControlLeft, "")
        Me.TM.SettmColumnName(Me.barDockControlLeft, "")
        Me.TM.SettmDataFormatString(Me.barDockControlLeft, "")
        Me.TM.SettmDataFormatting(Me.barDockControlLeft, ObdaBex.Database.TransactionManager.DataFormatting.None)
        Me.TM.SettmDefaultValue(Me.barDockControlLeft, "")
        Me.TM.SettmGroupBy(Me.barDockControlLeft, "")
        Me.TM.SettmHaving(Me.barDockControlLeft, "")
        Me.TM.SettmNullValue(Me.barDockControlLeft, "")
        Me.TM.SettmSelectExpression(Me.barDockControlLeft, "")
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        resources.ApplyResources(Me.barDockControlRight, "barDockControlRight")
        Me.TM.SettmBindableProperty(Me.barDockControlRight, "")
        Me.TM.SettmColumnName(Me.barDockControlRight, "")
        Me.TM.SettmDataFormatString(Me.barDockControlRight, "")
        Me.TM.SettmDataFormatting(Me.barDockControlRight, ObdaBex.Database.TransactionManager.DataFormatting.None)
        Me.TM.SettmDefaultValue(Me.barDockControlRight, "")
        Me.TM.SettmGroupBy(Me.barDockControlRight, "")
        Me.TM.SettmHaving(Me.barDockControlRight, "")
        Me.TM.SettmNullValue(Me.barDockControlRight, "")
        Me.TM.SettmSelectExpression(Me.barDockControlRight, "")
        '
        'splitControlFilter
        '
        resources.ApplyResources(Me.splitControlFilter, "splitControlFilter")
        Me.splitControlFilter.Name = "splitControlFilter"
        Me.splitControlFilter.TabStop = False
        Me.TM.SettmBindableProperty(Me.splitControlFilter, "")
        Me.TM.SettmColumnName(Me.splitControlFilter, "")
        Me.TM.SettmDataFormatString(Me.splitControlFilter, "")
        Me.TM.SettmDataFormatting(Me.splitControlFilter, ObdaBex.Database.TransactionManager.DataFormatting.None)
        Me.TM.SettmDefaultValue(Me.splitControlFilter, "")
        Me.TM.SettmGroupBy(Me.splitControlFilter, "")
        Me.TM.SettmHaving(Me.splitControlFilter, "")
        Me.TM.SettmNullValue(Me.splitControlFilter, "")
        Me.TM.SettmSelectExpression(Me.splitControlFilter, "")
        '
        'ElreVexPanelControl1
        '
        Me.ElreVexPanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ElreVexPanelControl1.Controls.Add(Me.ElreVexLabelControl4)
        resources.ApplyResources(Me.ElreVexPanelControl1, "ElreVexPanelControl1")
        Me.ElreVexPanelControl1.Name = "ElreVexPanelControl1"
        Me.TM.SettmBindableProperty(Me.ElreVexPanelControl1, "")
        Me.TM.SettmColumnName(Me.ElreVexPanelControl1, "")
        Me.TM.SettmDataFormatString(Me.ElreVexPanelControl1, "")
        Me.TM.SettmDataFormatting(Me.ElreVexPanelControl1, ObdaBex.Database.TransactionManager.DataFormatting.None)
        Me.TM.SettmDefaultValue(Me.ElreVexPanelControl1, "")
        Me.TM.SettmGroupBy(Me.ElreVexPanelControl1, "")
        Me.TM.SettmHaving(Me.ElreVexPanelControl1, "")
        Me.TM.SettmNullValue(Me.ElreVexPanelControl1, "")
        Me.TM.SettmSelectExpression(Me.ElreVexPanelControl1, "")
        '
        'ElreVexLabelControl4
        '
        Me.ElreVexLabelControl4.Appearance.Font = CType(resources.GetObject("ElreVexLabelControl4.Appearance.Font"), System.Drawing.Font)
        resources.ApplyResources(Me.ElreVexLabelControl4, "ElreVexLabelControl4")
        Me.ElreVexLabelControl4.Name = "ElreVexLabelControl4"
        Me.TM.SettmBindableProperty(Me.ElreVexLabelControl4, "")
        Me.TM.SettmColumnName(Me.ElreVexLabelControl4, "")
        Me.TM.SettmDataFormatString(Me.ElreVexLabelControl4, "")
        Me.TM.SettmDataFormatting(Me.ElreVexLabelControl4, ObdaBex.Database.TransactionManager.DataFormatting.None)
        Me.TM.SettmDefaultValue(Me.ElreVexLabelControl4, "")
        Me.TM.SettmGroupBy(Me.ElreVexLabelControl4, "")
        Me.TM.SettmHaving(Me.ElreVexLabelControl4, "")
        Me.TM.SettmNullValue(Me.ElreVexLabelControl4, "")
        Me.TM.SettmSelectExpression(Me.ElreVexLabelControl4, "")
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.barFields, Me.barFilter, Me.Bar1})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.DockControls.Add(Me.standAloneBarFields)
        Me.BarManager1.DockControls.Add(Me.standAloneBarFilter)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.barBtnFieldFillAll, Me.barBtnFieldDelete, Me.barBtnFieldNewRow, Me.BarStaticItem1, Me.barBtnFilterNewRow, Me.BarStaticItem2, Me.barBtnFilterFillAll, Me.barBtnFilterDelete, Me.barBtnFilterCopyFieldAll, Me.barBtnFieldCopyFilterAll, Me.BarStaticItem3, Me.barBtnFilterCopyField, Me.barBtnFieldCopyFilter, Me.barBtnContextFileldNewRow, Me.barBtnContextFieldFillAll, Me.barBtnContextFieldDelete, Me.barBtnContextFieldCopyFilterAll, Me.barBtnContextFieldCopyFilterSelected, Me.BarButtonItem6, Me.BarButtonItem7, Me.BarButtonItem8, Me.BarButtonItem9, Me.BarButtonItem10, Me.barBtnFieldDeleteAll, Me.barBtnFilterDeleteAll, Me.barBtnContextFieldDeleteAll, Me.barBtnContextFilterNewRow, Me.barBtnContextFilterFillAll, Me.barBtnContextFilterDelete, Me.barBtnContextFilterDeleteAll, Me.barBtnContextFilterCopyFieldAll, Me.barBtnContextFilterCopyFieldSelected, Me.barBtnFieldMenuDelete, Me.barBtnFieldMenuDeleteAll, Me.barBtnFieldMenuCopyFilter, Me.barBtnFieldMenuCopyFilterAll, Me.barBtnFilterMenuDelete, Me.barBtnFilterMenuDeleteAll, Me.barBtnFilterMenuCopyField, Me.barBtnFilterMenuCopyFileldAll, Me.barBtnClose, Me.barBtnSave})
        Me.BarManager1.MaxItemId = 45
        '
        'barFields
        '
        Me.barFields.BarName = "barFields"
        Me.barFields.DockCol = 0
        Me.barFields.DockRow = 0
        Me.barFields.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.barFields.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.barBtnFieldNewRow, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(Me.BarStaticItem1), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.barBtnFieldFillAll, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(Me.BarStaticItem1), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.barBtnFieldDelete, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(Me.BarStaticItem1), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.barBtnFieldCopyFilter, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
        Me.barFields.OptionsBar.AllowQuickCustomization = False
        Me.barFields.OptionsBar.DisableClose = True
        Me.barFields.OptionsBar.DisableCustomization = True
        Me.barFields.OptionsBar.DrawDragBorder = False
        Me.barFields.OptionsBar.UseWholeRow = True
        Me.barFields.StandaloneBarDockControl = Me.standAloneBarFields
        resources.ApplyResources(Me.barFields, "barFields")
        '
        'barBtnFieldNewRow
        '
        resources.ApplyResources(Me.barBtnFieldNewRow, "barBtnFieldNewRow")
        Me.barBtnFieldNewRow.Glyph = My.Resources.Resources.row_add_16
        Me.barBtnFieldNewRow.Id = 3
        Me.barBtnFieldNewRow.Name = "barBtnFieldNewRow"
        '
        'BarStaticItem1
        '
        Me.BarStaticItem1.Id = 5
        Me.BarStaticItem1.Name = "BarStaticItem1"
        Me.BarStaticItem1.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'barBtnFieldFillAll
        '
        resources.ApplyResources(Me.barBtnFieldFillAll, "barBtnFieldFillAll")
        Me.barBtnFieldFillAll.Glyph = CType(resources.GetObject("barBtnFieldFillAll.Glyph"), System.Drawing.Image)
        Me.barBtnFieldFillAll.Id = 0
        Me.barBtnFieldFillAll.Name = "barBtnFieldFillAll"
        '
        'barBtnFieldDelete
        '
        Me.barBtnFieldDelete.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        resources.ApplyResources(Me.barBtnFieldDelete, "barBtnFieldDelete")
        Me.barBtnFieldDelete.DropDownControl = Me.popUpMenuFieldDelete
        Me.barBtnFieldDelete.Glyph = My.Resources.Resources.context_delete_16
        Me.barBtnFieldDelete.Id = 1
        Me.barBtnFieldDelete.Name = "barBtnFieldDelete"
        '
        'popUpMenuFieldDelete
        '
        Me.popUpMenuFieldDelete.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.barBtnFieldMenuDelete, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.barBtnFieldMenuDeleteAll, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
        Me.popUpMenuFieldDelete.Manager = Me.BarManager1
        Me.popUpMenuFieldDelete.Name = "popUpMenuFieldDelete"
        '
        'barBtnFieldMenuDelete
        '
        resources.ApplyResources(Me.barBtnFieldMenuDelete, "barBtnFieldMenuDelete")
        Me.barBtnFieldMenuDelete.Id = 35
        Me.barBtnFieldMenuDelete.Name = "barBtnFieldMenuDelete"
        '
        'barBtnFieldMenuDeleteAll
        '
        resources.ApplyResources(Me.barBtnFieldMenuDeleteAll, "barBtnFieldMenuDeleteAll")
        Me.barBtnFieldMenuDeleteAll.Id = 36
        Me.barBtnFieldMenuDeleteAll.Name = "barBtnFieldMenuDeleteAll"
        '
        'barBtnFieldCopyFilter
        '
        Me.barBtnFieldCopyFilter.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        resources.ApplyResources(Me.barBtnFieldCopyFilter, "barBtnFieldCopyFilter")
        Me.barBtnFieldCopyFilter.DropDownControl = Me.popUpMenuFieldCopy
        Me.barBtnFieldCopyFilter.Glyph = My.Resources.Resources.exchange_16
        Me.barBtnFieldCopyFilter.Id = 15
        Me.barBtnFieldCopyFilter.Name = "barBtnFieldCopyFilter"
        '
        'popUpMenuFieldCopy
        '
        Me.popUpMenuFieldCopy.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnFieldMenuCopyFilter), New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnFieldMenuCopyFilterAll)})
        Me.popUpMenuFieldCopy.Manager = Me.BarManager1
        Me.popUpMenuFieldCopy.Name = "popUpMenuFieldCopy"
        '
        'barBtnFieldMenuCopyFilter
        '
        resources.ApplyResources(Me.barBtnFieldMenuCopyFilter, "barBtnFieldMenuCopyFilter")
        Me.barBtnFieldMenuCopyFilter.Id = 37
        Me.barBtnFieldMenuCopyFilter.Name = "barBtnFieldMenuCopyFilter"
        '
        'barBtnFieldMenuCopyFilterAll
        '
        resources.ApplyResources(Me.barBtnFieldMenuCopyFilterAll, "barBtnFieldMenuCopyFilterAll")
        Me.barBtnFieldMenuCopyFilterAll.Id = 38
        Me.barBtnFieldMenuCopyFilterAll.Name = "barBtnFieldMenuCopyFilterAll"
        '
        'barFilter
        '
        Me.barFilter.BarName = "barFilter"
        Me.barFilter.DockCol = 0
        Me.barFilter.DockRow = 0
        Me.barFilter.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.barFilter.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.barBtnFilterNewRow, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(Me.BarStaticItem2), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.barBtnFilterFillAll, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(Me.BarStaticItem2), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.barBtnFilterDelete, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(Me.BarStaticItem3), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.barBtnFilterCopyField, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
        Me.barFilter.OptionsBar.AllowQuickCustomization = False
        Me.barFilter.OptionsBar.DisableClose = True
        Me.barFilter.OptionsBar.DisableCustomization = True
        Me.barFilter.OptionsBar.DrawDragBorder = False
        Me.barFilter.OptionsBar.UseWholeRow = True
        Me.barFilter.StandaloneBarDockControl = Me.standAloneBarFilter
        resources.ApplyResources(Me.barFilter, "barFilter")
        '
        'barBtnFilterNewRow
        '
        resources.ApplyResources(Me.barBtnFilterNewRow, "barBtnFilterNewRow")
        Me.barBtnFilterNewRow.Glyph = My.Resources.Resources.row_add_16
        Me.barBtnFilterNewRow.Id = 6
        Me.barBtnFilterNewRow.Name = "barBtnFilterNewRow"
        '
        'BarStaticItem2
        '
        Me.BarStaticItem2.Id = 8
        Me.BarStaticItem2.Name = "BarStaticItem2"
        Me.BarStaticItem2.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'barBtnFilterFillAll
        '
        resources.ApplyResources(Me.barBtnFilterFillAll, "barBtnFilterFillAll")
        Me.barBtnFilterFillAll.Glyph = CType(resources.GetObject("barBtnFilterFillAll.Glyph"), System.Drawing.Image)
        Me.barBtnFilterFillAll.Id = 9
        Me.barBtnFilterFillAll.Name = "barBtnFilterFillAll"
        '
        'barBtnFilterDelete
        '
        Me.barBtnFilterDelete.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        resources.ApplyResources(Me.barBtnFilterDelete, "barBtnFilterDelete")
        Me.barBtnFilterDelete.DropDownControl = Me.popUpMenuFilterDelete
        Me.barBtnFilterDelete.Glyph = My.Resources.Resources.context_delete_16
        Me.barBtnFilterDelete.Id = 10
        Me.barBtnFilterDelete.Name = "barBtnFilterDelete"
        '
        'popUpMenuFilterDelete
        '
        Me.popUpMenuFilterDelete.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.barBtnFilterMenuDelete, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.barBtnFilterMenuDeleteAll, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
        Me.popUpMenuFilterDelete.Manager = Me.BarManager1
        Me.popUpMenuFilterDelete.Name = "popUpMenuFilterDelete"
        '
        'barBtnFilterMenuDelete
        '
        resources.ApplyResources(Me.barBtnFilterMenuDelete, "barBtnFilterMenuDelete")
        Me.barBtnFilterMenuDelete.Id = 39
        Me.barBtnFilterMenuDelete.Name = "barBtnFilterMenuDelete"
        '
        'barBtnFilterMenuDeleteAll
        '
        resources.ApplyResources(Me.barBtnFilterMenuDeleteAll, "barBtnFilterMenuDeleteAll")
        Me.barBtnFilterMenuDeleteAll.Id = 40
        Me.barBtnFilterMenuDeleteAll.Name = "barBtnFilterMenuDeleteAll"
        '
        'BarStaticItem3
        '
        Me.BarStaticItem3.Id = 13
        Me.BarStaticItem3.Name = "BarStaticItem3"
        Me.BarStaticItem3.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'barBtnFilterCopyField
        '
        Me.barBtnFilterCopyField.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        resources.ApplyResources(Me.barBtnFilterCopyField, "barBtnFilterCopyField")
        Me.barBtnFilterCopyField.DropDownControl = Me.popUpMenuFilterCopy
        Me.barBtnFilterCopyField.Glyph = My.Resources.Resources.exchange_16
        Me.barBtnFilterCopyField.Id = 14
        Me.barBtnFilterCopyField.Name = "barBtnFilterCopyField"
        '
        'popUpMenuFilterCopy
        '
        Me.popUpMenuFilterCopy.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnFilterMenuCopyField), New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnFilterMenuCopyFileldAll)})
        Me.popUpMenuFilterCopy.Manager = Me.BarManager1
        Me.popUpMenuFilterCopy.Name = "popUpMenuFilterCopy"
        '
        'barBtnFilterMenuCopyField
        '
        resources.ApplyResources(Me.barBtnFilterMenuCopyField, "barBtnFilterMenuCopyField")
        Me.barBtnFilterMenuCopyField.Id = 41
        Me.barBtnFilterMenuCopyField.Name = "barBtnFilterMenuCopyField"
        '
        'barBtnFilterMenuCopyFileldAll
        '
        resources.ApplyResources(Me.barBtnFilterMenuCopyFileldAll, "barBtnFilterMenuCopyFileldAll")
        Me.barBtnFilterMenuCopyFileldAll.Id = 42
        Me.barBtnFilterMenuCopyFileldAll.Name = "barBtnFilterMenuCopyFileldAll"
        '
        'Bar1
        '
        Me.Bar1.BarName = "Custom 4"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.barBtnClose, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.barBtnSave, "", True, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
        Me.Bar1.OptionsBar.AllowQuickCustomization = False
        Me.Bar1.OptionsBar.DisableClose = True
        Me.Bar1.OptionsBar.DisableCustomization = True
        Me.Bar1.OptionsBar.DrawDragBorder = False
        Me.Bar1.OptionsBar.MultiLine = True
        Me.Bar1.OptionsBar.UseWholeRow = True
        resources.ApplyResources(Me.Bar1, "Bar1")
        '
        'barBtnClose
        '
        resources.ApplyResources(Me.barBtnClose, "barBtnClose")
        Me.barBtnClose.Glyph = My.Resources.Resources.exit_32
        Me.barBtnClose.Id = 43
        Me.barBtnClose.Name = "barBtnClose"
        '
        'barBtnSave
        '
        resources.ApplyResources(Me.barBtnSave, "barBtnSave")
        Me.barBtnSave.Glyph = My.Resources.Resources.save_32
        Me.barBtnSave.Id = 44
        Me.barBtnSave.Name = "barBtnSave"
        '
        'barBtnFilterCopyFieldAll
        '
        resources.ApplyResources(Me.barBtnFilterCopyFieldAll, "barBtnFilterCopyFieldAll")
        Me.barBtnFilterCopyFieldAll.Id = 11
        Me.barBtnFilterCopyFieldAll.Name = "barBtnFilterCopyFieldAll"
        '
        'barBtnFieldCopyFilterAll
        '
        resources.ApplyResources(Me.barBtnFieldCopyFilterAll, "barBtnFieldCopyFilterAll")
        Me.barBtnFieldCopyFilterAll.Id = 12
        Me.barBtnFieldCopyFilterAll.Name = "barBtnFieldCopyFilterAll"
        '
        'barBtnContextFileldNewRow
        '
        resources.ApplyResources(Me.barBtnContextFileldNewRow, "barBtnContextFileldNewRow")
        Me.barBtnContextFileldNewRow.Id = 16
        Me.barBtnContextFileldNewRow.Name = "barBtnContextFileldNewRow"
        '
        'barBtnContextFieldFillAll
        '
        resources.ApplyResources(Me.barBtnContextFieldFillAll, "barBtnContextFieldFillAll")
        Me.barBtnContextFieldFillAll.Id = 17
        Me.barBtnContextFieldFillAll.Name = "barBtnContextFieldFillAll"
        '
        'barBtnContextFieldDelete
        '
        resources.ApplyResources(Me.barBtnContextFieldDelete, "barBtnContextFieldDelete")
        Me.barBtnContextFieldDelete.Id = 18
        Me.barBtnContextFieldDelete.Name = "barBtnContextFieldDelete"
        '
        'barBtnContextFieldCopyFilterAll
        '
        resources.ApplyResources(Me.barBtnContextFieldCopyFilterAll, "barBtnContextFieldCopyFilterAll")
        Me.barBtnContextFieldCopyFilterAll.Id = 19
        Me.barBtnContextFieldCopyFilterAll.Name = "barBtnContextFieldCopyFilterAll"
        '
        'barBtnContextFieldCopyFilterSelected
        '
        resources.ApplyResources(Me.barBtnContextFieldCopyFilterSelected, "barBtnContextFieldCopyFilterSelected")
        Me.barBtnContextFieldCopyFilterSelected.Id = 20
        Me.barBtnContextFieldCopyFilterSelected.Name = "barBtnContextFieldCopyFilterSelected"
        '
        'BarButtonItem6
        '
        resources.ApplyResources(Me.BarButtonItem6, "BarButtonItem6")
        Me.BarButtonItem6.Id = 21
        Me.BarButtonItem6.Name = "BarButtonItem6"
        '
        'BarButtonItem7
        '
        resources.ApplyResources(Me.BarButtonItem7, "BarButtonItem7")
        Me.BarButtonItem7.Id = 22
        Me.BarButtonItem7.Name = "BarButtonItem7"
        '
        'BarButtonItem8
        '
        resources.ApplyResources(Me.BarButtonItem8, "BarButtonItem8")
        Me.BarButtonItem8.Id = 23
        Me.BarButtonItem8.Name = "BarButtonItem8"
        '
        'BarButtonItem9
        '
        resources.ApplyResources(Me.BarButtonItem9, "BarButtonItem9")
        Me.BarButtonItem9.Id = 24
        Me.BarButtonItem9.Name = "BarButtonItem9"
        '
        'BarButtonItem10
        '
        resources.ApplyResources(Me.BarButtonItem10, "BarButtonItem10")
        Me.BarButtonItem10.Id = 25
        Me.BarButtonItem10.Name = "BarButtonItem10"
        '
        'barBtnFieldDeleteAll
        '
        resources.ApplyResources(Me.barBtnFieldDeleteAll, "barBtnFieldDeleteAll")
        Me.barBtnFieldDeleteAll.Id = 26
        Me.barBtnFieldDeleteAll.Name = "barBtnFieldDeleteAll"
        '
        'barBtnFilterDeleteAll
        '
        resources.ApplyResources(Me.barBtnFilterDeleteAll, "barBtnFilterDeleteAll")
        Me.barBtnFilterDeleteAll.Id = 27
        Me.barBtnFilterDeleteAll.Name = "barBtnFilterDeleteAll"
        '
        'barBtnContextFieldDeleteAll
        '
        resources.ApplyResources(Me.barBtnContextFieldDeleteAll, "barBtnContextFieldDeleteAll")
        Me.barBtnContextFieldDeleteAll.Id = 28
        Me.barBtnContextFieldDeleteAll.Name = "barBtnContextFieldDeleteAll"
        '
        'barBtnContextFilterNewRow
        '
        resources.ApplyResources(Me.barBtnContextFilterNewRow, "barBtnContextFilterNewRow")
        Me.barBtnContextFilterNewRow.Id = 29
        Me.barBtnContextFilterNewRow.Name = "barBtnContextFilterNewRow"
        '
        'barBtnContextFilterFillAll
        '
        resources.ApplyResources(Me.barBtnContextFilterFillAll, "barBtnContextFilterFillAll")
        Me.barBtnContextFilterFillAll.Id = 30
        Me.barBtnContextFilterFillAll.Name = "barBtnContextFilterFillAll"
        '
        'barBtnContextFilterDelete
        '
        resources.ApplyResources(Me.barBtnContextFilterDelete, "barBtnContextFilterDelete")
        Me.barBtnContextFilterDelete.Id = 31
        Me.barBtnContextFilterDelete.Name = "barBtnContextFilterDelete"
        '
        'barBtnContextFilterDeleteAll
        '
        resources.ApplyResources(Me.barBtnContextFilterDeleteAll, "barBtnContextFilterDeleteAll")
        Me.barBtnContextFilterDeleteAll.Id = 32
        Me.barBtnContextFilterDeleteAll.Name = "barBtnContextFilterDeleteAll"
        '
        'barBtnContextFilterCopyFieldAll
        '
        resources.ApplyResources(Me.barBtnContextFilterCopyFieldAll, "barBtnContextFilterCopyFieldAll")
        Me.barBtnContextFilterCopyFieldAll.Id = 33
        Me.barBtnContextFilterCopyFieldAll.Name = "barBtnContextFilterCopyFieldAll"
        '
        'barBtnContextFilterCopyFieldSelected
        '
        resources.ApplyResources(Me.barBtnContextFilterCopyFieldSelected, "barBtnContextFilterCopyFieldSelected")
        Me.barBtnContextFilterCopyFieldSelected.Id = 34
        Me.barBtnContextFilterCopyFieldSelected.Name = "barBtnContextFilterCopyFieldSelected"
        '
        'popUpContextFields
        '
        Me.popUpContextFields.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnContextFileldNewRow), New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnContextFieldFillAll), New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnContextFieldDelete), New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnContextFieldDeleteAll), New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnContextFieldCopyFilterAll), New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnContextFieldCopyFilterSelected)})
        Me.popUpContextFields.Manager = Me.BarManager1
        Me.popUpContextFields.Name = "popUpContextFields"
        '
        'popUpContextFilter
        '
        Me.popUpContextFilter.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnContextFilterNewRow), New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnContextFilterFillAll), New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnContextFilterDelete), New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnContextFilterDeleteAll), New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnContextFilterCopyFieldAll), New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnContextFilterCopyFieldSelected)})
        Me.popUpContextFilter.Manager = Me.BarManager1
        Me.popUpContextFilter.Name = "popUpContextFilter"
        '
        'frmAnalysisProject
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ElreVexTransactionManager = Me.TM
        Me.Controls.Add(Me.groupProjectFilter)
        Me.Controls.Add(Me.splitControlFilter)
        Me.Controls.Add(Me.splitContainerFields)
        Me.Controls.Add(Me.ElreVexPanelControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.DataID = Nothing
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAnalysisProject"
        Me.TM.SettmBindableProperty(Me, "")
        Me.TM.SettmColumnName(Me, "")
        Me.TM.SettmDataFormatString(Me, "")
        Me.TM.SettmDataFormatting(Me, ObdaBex.Database.TransactionManager.DataFormatting.None)
        Me.TM.SettmDefaultValue(Me, "")
        Me.TM.SettmGroupBy(Me, "")
        Me.TM.SettmHaving(Me, "")
        Me.TM.SettmNullValue(Me, "")
        Me.TM.SettmSelectExpression(Me, "")
        CType(Me.splitContainerFields, System.ComponentModel.ISupportInitialize).EndInit()
        Me.splitContainerFields.ResumeLayout(False)
        CType(Me.groupProjectBasic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupProjectBasic.ResumeLayout(False)
        CType(Me.chkActive.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.memoEditQuery.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.memoEditDescription.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.groupProjectFields, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupProjectFields.ResumeLayout(False)
        CType(Me.gridProjectFields, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.viewProjectFields, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lookupField, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.repItemField, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.groupProjectFilter, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupProjectFilter.ResumeLayout(False)
        CType(Me.gridProjectFilter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.viewProjectFilter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lookUpEditFieldFilter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lookUpEditFilterType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lookUpEditFilterChooserType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.checkEditRanged, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexPanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexPanelControl1.ResumeLayout(False)
        Me.ElreVexPanelControl1.PerformLayout()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.popUpMenuFieldDelete, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.popUpMenuFieldCopy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.popUpMenuFilterDelete, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.popUpMenuFilterCopy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.popUpContextFields, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.popUpContextFilter, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
