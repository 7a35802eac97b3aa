<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBrowser
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ElreVexGridColumn1 As ObdaBex.Workspace.Classes.ElreVexGridColumn = New ObdaBex.Workspace.Classes.ElreVexGridColumn()
        Dim ElreVexGridColumn2 As ObdaBex.Workspace.Classes.ElreVexGridColumn = New ObdaBex.Workspace.Classes.ElreVexGridColumn()
        Me.gvDocumentContact = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gcDocument = New DevExpress.XtraGrid.GridControl()
        Me.gvDocument = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.StandaloneBarDockControl1 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.WB = New System.Windows.Forms.WebBrowser()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.barBtnImenikHrBack = New DevExpress.XtraBars.BarButtonItem()
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem()
        Me.txtUrlImenikHr = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemTextEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.barBtnImenikHrGo = New DevExpress.XtraBars.BarButtonItem()
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.barBtnImenikTPortalBack = New DevExpress.XtraBars.BarButtonItem()
        Me.BarStaticItem2 = New DevExpress.XtraBars.BarStaticItem()
        Me.BarEditItem1 = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemTextEdit5 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.StandaloneBarDockControl2 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.barBtnClose = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarLargeButtonItem1 = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarCheckItem1 = New DevExpress.XtraBars.BarCheckItem()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RepositoryItemTextEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RepositoryItemTextEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.groupDocument = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.chooserProjekt = New ObdaBex.Workspace.ElreVexChooserControl()
        Me.ProjectGroup = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.groupBrowser = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.xtcImenik = New ObdaBex.Workspace.ElreVexXtraTabControl()
        Me.xtpImenikTPortal = New DevExpress.XtraTab.XtraTabPage()
        Me.WB2 = New System.Windows.Forms.WebBrowser()
        Me.xtpImenikHr = New DevExpress.XtraTab.XtraTabPage()
        Me.gcFoundContacts = New ObdaBex.Workspace.ElreVexGridControl()
        Me.gvFoundContacts = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.repItemMemoEdit = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.groupFound = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.ElreVexPanelControl1 = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.ElreVexLabelControl4 = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.panelLeft = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.panelLeftMid = New System.Windows.Forms.Panel()
        Me.panelLeftTop = New System.Windows.Forms.Panel()
        Me.panelMid = New System.Windows.Forms.Panel()
        Me.ElreVexPanelControl2 = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.splitter = New DevExpress.XtraEditors.SplitterControl()
        CType(Me.gvDocumentContact, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcDocument, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvDocument, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.groupDocument, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupDocument.SuspendLayout()
        CType(Me.ProjectGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ProjectGroup.SuspendLayout()
        CType(Me.groupBrowser, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupBrowser.SuspendLayout()
        CType(Me.xtcImenik, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xtcImenik.SuspendLayout()
        Me.xtpImenikTPortal.SuspendLayout()
        Me.xtpImenikHr.SuspendLayout()
        CType(Me.gcFoundContacts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvFoundContacts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.repItemMemoEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.groupFound, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupFound.SuspendLayout()
        CType(Me.ElreVexPanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexPanelControl1.SuspendLayout()
        CType(Me.panelLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelLeft.SuspendLayout()
        CType(Me.ElreVexPanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexPanelControl2.SuspendLayout()
        Me.SuspendLayout()
        '
        'gvDocumentContact
        '
        Me.gvDocumentContact.GridControl = Me.gcDocument
        Me.gvDocumentContact.Name = "gvDocumentContact"
        Me.gvDocumentContact.OptionsView.ShowGroupPanel = False
        '
        'gcDocument
        '
        Me.gcDocument.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcDocument.Location = New System.Drawing.Point(2, 21)
        Me.gcDocument.MainView = Me.gvDocument
        Me.gcDocument.Name = "gcDocument"
        Me.gcDocument.Size = New System.Drawing.Size(491, 329)
        Me.gcDocument.TabIndex = 20
        Me.gcDocument.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvDocument, Me.gvDocumentContact})
        '
        'gvDocument
        '
        Me.gvDocument.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn7, Me.GridColumn1, Me.GridColumn2})
        Me.gvDocument.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.gvDocument.GridControl = Me.gcDocument
        Me.gvDocument.Name = "gvDocument"
        Me.gvDocument.OptionsBehavior.Editable = False
        Me.gvDocument.OptionsBehavior.ReadOnly = True
        Me.gvDocument.OptionsCustomization.AllowFilter = False
        Me.gvDocument.OptionsFilter.AllowColumnMRUFilterList = False
        Me.gvDocument.OptionsFilter.AllowFilterEditor = False
        Me.gvDocument.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.gvDocument.OptionsFilter.AllowMRUFilterList = False
        Me.gvDocument.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.gvDocument.OptionsView.ColumnAutoWidth = False
        Me.gvDocument.OptionsView.EnableAppearanceEvenRow = True
        Me.gvDocument.OptionsView.EnableAppearanceOddRow = True
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "id"
        Me.GridColumn7.FieldName = "id"
        Me.GridColumn7.Name = "GridColumn7"
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Naziv"
        Me.GridColumn1.FieldName = "Naziv"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Adresa"
        Me.GridColumn2.FieldName = "Adresa"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        '
        'StandaloneBarDockControl1
        '
        Me.StandaloneBarDockControl1.CausesValidation = False
        Me.StandaloneBarDockControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl1.Location = New System.Drawing.Point(0, 0)
        Me.StandaloneBarDockControl1.Name = "StandaloneBarDockControl1"
        Me.StandaloneBarDockControl1.Size = New System.Drawing.Size(592, 29)
        Me.StandaloneBarDockControl1.Text = "StandaloneBarDockControl1"
        '
        'WB
        '
        Me.WB.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WB.Location = New System.Drawing.Point(-1, 23)
        Me.WB.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WB.Name = "WB"
        Me.WB.Size = New System.Drawing.Size(595, 694)
        Me.WB.TabIndex = 0
        Me.WB.Url = New System.Uri("http://imenik.hr", System.UriKind.Absolute)
        '
        'BarManager1
        '
        Me.BarManager1.AllowMoveBarOnToolbar = False
        Me.BarManager1.AllowQuickCustomization = False
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1, Me.Bar2, Me.Bar3})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.DockControls.Add(Me.StandaloneBarDockControl1)
        Me.BarManager1.DockControls.Add(Me.StandaloneBarDockControl2)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarStaticItem1, Me.BarButtonItem1, Me.BarLargeButtonItem1, Me.barBtnImenikHrGo, Me.BarButtonItem2, Me.txtUrlImenikHr, Me.barBtnImenikHrBack, Me.BarCheckItem1, Me.barBtnImenikTPortalBack, Me.BarStaticItem2, Me.BarEditItem1, Me.BarButtonItem5, Me.barBtnClose})
        Me.BarManager1.MaxItemId = 15
        Me.BarManager1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemTextEdit1, Me.RepositoryItemTextEdit2, Me.RepositoryItemTextEdit3, Me.RepositoryItemTextEdit4, Me.RepositoryItemTextEdit5})
        '
        'Bar1
        '
        Me.Bar1.BarName = "Tools"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnImenikHrBack), New DevExpress.XtraBars.LinkPersistInfo(Me.BarStaticItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.txtUrlImenikHr), New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnImenikHrGo)})
        Me.Bar1.OptionsBar.AllowQuickCustomization = False
        Me.Bar1.OptionsBar.DisableCustomization = True
        Me.Bar1.OptionsBar.DrawBorder = False
        Me.Bar1.OptionsBar.DrawDragBorder = False
        Me.Bar1.StandaloneBarDockControl = Me.StandaloneBarDockControl1
        Me.Bar1.Text = "Tools"
        '
        'barBtnImenikHrBack
        '
        Me.barBtnImenikHrBack.Caption = "Back"
        Me.barBtnImenikHrBack.Id = 8
        Me.barBtnImenikHrBack.Name = "barBtnImenikHrBack"
        '
        'BarStaticItem1
        '
        Me.BarStaticItem1.Caption = "URL: "
        Me.BarStaticItem1.Id = 0
        Me.BarStaticItem1.Name = "BarStaticItem1"
        Me.BarStaticItem1.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'txtUrlImenikHr
        '
        Me.txtUrlImenikHr.Caption = "BarEditItem1"
        Me.txtUrlImenikHr.Edit = Me.RepositoryItemTextEdit3
        Me.txtUrlImenikHr.Id = 7
        Me.txtUrlImenikHr.Name = "txtUrlImenikHr"
        Me.txtUrlImenikHr.Width = 457
        '
        'RepositoryItemTextEdit3
        '
        Me.RepositoryItemTextEdit3.AutoHeight = False
        Me.RepositoryItemTextEdit3.Name = "RepositoryItemTextEdit3"
        '
        'barBtnImenikHrGo
        '
        Me.barBtnImenikHrGo.Caption = "Go"
        Me.barBtnImenikHrGo.Id = 4
        Me.barBtnImenikHrGo.Name = "barBtnImenikHrGo"
        '
        'Bar2
        '
        Me.Bar2.BarName = "tportal"
        Me.Bar2.DockCol = 0
        Me.Bar2.DockRow = 0
        Me.Bar2.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.Bar2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnImenikTPortalBack), New DevExpress.XtraBars.LinkPersistInfo(Me.BarStaticItem2), New DevExpress.XtraBars.LinkPersistInfo(Me.BarEditItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem5)})
        Me.Bar2.OptionsBar.AllowQuickCustomization = False
        Me.Bar2.OptionsBar.DisableCustomization = True
        Me.Bar2.OptionsBar.DrawBorder = False
        Me.Bar2.OptionsBar.DrawDragBorder = False
        Me.Bar2.StandaloneBarDockControl = Me.StandaloneBarDockControl2
        Me.Bar2.Text = "tportal"
        '
        'barBtnImenikTPortalBack
        '
        Me.barBtnImenikTPortalBack.Caption = "Back"
        Me.barBtnImenikTPortalBack.Id = 10
        Me.barBtnImenikTPortalBack.Name = "barBtnImenikTPortalBack"
        '
        'BarStaticItem2
        '
        Me.BarStaticItem2.Caption = "URL:"
        Me.BarStaticItem2.Id = 11
        Me.BarStaticItem2.Name = "BarStaticItem2"
        Me.BarStaticItem2.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'BarEditItem1
        '
        Me.BarEditItem1.Edit = Me.RepositoryItemTextEdit5
        Me.BarEditItem1.Id = 12
        Me.BarEditItem1.Name = "BarEditItem1"
        Me.BarEditItem1.Width = 459
        '
        'RepositoryItemTextEdit5
        '
        Me.RepositoryItemTextEdit5.AutoHeight = False
        Me.RepositoryItemTextEdit5.Name = "RepositoryItemTextEdit5"
        '
        'BarButtonItem5
        '
        Me.BarButtonItem5.Caption = "Go"
        Me.BarButtonItem5.Id = 13
        Me.BarButtonItem5.Name = "BarButtonItem5"
        '
        'StandaloneBarDockControl2
        '
        Me.StandaloneBarDockControl2.CausesValidation = False
        Me.StandaloneBarDockControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl2.Location = New System.Drawing.Point(0, 0)
        Me.StandaloneBarDockControl2.Name = "StandaloneBarDockControl2"
        Me.StandaloneBarDockControl2.Size = New System.Drawing.Size(592, 27)
        Me.StandaloneBarDockControl2.Text = "StandaloneBarDockControl2"
        '
        'Bar3
        '
        Me.Bar3.BarName = "Custom 4"
        Me.Bar3.DockCol = 0
        Me.Bar3.DockRow = 0
        Me.Bar3.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.barBtnClose, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.DisableClose = True
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.MultiLine = True
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.Text = "Custom 4"
        '
        'barBtnClose
        '
        Me.barBtnClose.Caption = "Zatvori"
        Me.barBtnClose.Glyph = My.Resources.Resources.exit_32
        Me.barBtnClose.Id = 14
        Me.barBtnClose.Name = "barBtnClose"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(5, 5)
        Me.barDockControlTop.Size = New System.Drawing.Size(1299, 47)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(5, 804)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1299, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(5, 52)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 752)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1304, 52)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 752)
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Go"
        Me.BarButtonItem1.Id = 2
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'BarLargeButtonItem1
        '
        Me.BarLargeButtonItem1.Caption = "BarLargeButtonItem1"
        Me.BarLargeButtonItem1.Id = 3
        Me.BarLargeButtonItem1.Name = "BarLargeButtonItem1"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "Trazi"
        Me.BarButtonItem2.Id = 5
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'BarCheckItem1
        '
        Me.BarCheckItem1.Caption = "BarCheckItem1"
        Me.BarCheckItem1.Id = 9
        Me.BarCheckItem1.Name = "BarCheckItem1"
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'RepositoryItemTextEdit2
        '
        Me.RepositoryItemTextEdit2.AutoHeight = False
        Me.RepositoryItemTextEdit2.Name = "RepositoryItemTextEdit2"
        '
        'RepositoryItemTextEdit4
        '
        Me.RepositoryItemTextEdit4.AutoHeight = False
        Me.RepositoryItemTextEdit4.Name = "RepositoryItemTextEdit4"
        '
        'groupDocument
        '
        Me.groupDocument.Controls.Add(Me.gcDocument)
        Me.groupDocument.Dock = System.Windows.Forms.DockStyle.Top
        Me.groupDocument.Location = New System.Drawing.Point(2, 68)
        Me.groupDocument.Name = "groupDocument"
        Me.groupDocument.Size = New System.Drawing.Size(495, 352)
        Me.groupDocument.TabIndex = 25
        Me.groupDocument.Text = "Podaci za obradu"
        '
        'chooserProjekt
        '
        Me.chooserProjekt.ElreVexCustomDisplayField = "name"
        Me.chooserProjekt.ElreVexCustomPrimaryKey = "id"
        Me.chooserProjekt.ElreVexCustomQuery = Nothing
        Me.chooserProjekt.ElreVexCustomTableName = "project"
        Me.chooserProjekt.ElreVexDatabaseLayer = Nothing
        Me.chooserProjekt.ElreVexDataTable = ObdaBex.Workspace.Enumerators.ElreVexDataTableType.Custom
        Me.chooserProjekt.ElreVexDropDownSize = New System.Drawing.Size(0, 0)
        Me.chooserProjekt.ElreVexFetchDataOnPopup = True
        ElreVexGridColumn1.Align = ObdaBex.Workspace.Enumerators.ElreVexAlignType.Left
        ElreVexGridColumn1.Caption = "Naziv"
        ElreVexGridColumn1.ColumnType = ObdaBex.Workspace.Enumerators.ElreVexDataColumnType.Text
        ElreVexGridColumn1.FieldName = "name"
        ElreVexGridColumn1.Format = Nothing
        ElreVexGridColumn1.SortMode = ObdaBex.Workspace.Enumerators.ElreVexDataSortType.None
        ElreVexGridColumn1.Visible = True
        ElreVexGridColumn1.Width = 80
        ElreVexGridColumn2.Align = ObdaBex.Workspace.Enumerators.ElreVexAlignType.Left
        ElreVexGridColumn2.Caption = "Opis"
        ElreVexGridColumn2.ColumnType = ObdaBex.Workspace.Enumerators.ElreVexDataColumnType.Text
        ElreVexGridColumn2.FieldName = "description"
        ElreVexGridColumn2.Format = Nothing
        ElreVexGridColumn2.SortMode = ObdaBex.Workspace.Enumerators.ElreVexDataSortType.None
        ElreVexGridColumn2.Visible = True
        ElreVexGridColumn2.Width = 50
        Me.chooserProjekt.ElreVexGridColumns.Add(ElreVexGridColumn1)
        Me.chooserProjekt.ElreVexGridColumns.Add(ElreVexGridColumn2)
        Me.chooserProjekt.ElreVexShowGridHeader = False
        Me.chooserProjekt.ElreVexWherePart = Nothing
        Me.chooserProjekt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chooserProjekt.EditValue = Nothing
        Me.chooserProjekt.ID = Nothing
        Me.chooserProjekt.Location = New System.Drawing.Point(12, 31)
        Me.chooserProjekt.Name = "chooserProjekt"
        Me.chooserProjekt.Size = New System.Drawing.Size(465, 20)
        Me.chooserProjekt.TabIndex = 1
        '
        'ProjectGroup
        '
        Me.ProjectGroup.Controls.Add(Me.chooserProjekt)
        Me.ProjectGroup.Dock = System.Windows.Forms.DockStyle.Top
        Me.ProjectGroup.Location = New System.Drawing.Point(2, 2)
        Me.ProjectGroup.Name = "ProjectGroup"
        Me.ProjectGroup.Size = New System.Drawing.Size(495, 61)
        Me.ProjectGroup.TabIndex = 25
        Me.ProjectGroup.Text = "Projekt"
        '
        'groupBrowser
        '
        Me.groupBrowser.Controls.Add(Me.xtcImenik)
        Me.groupBrowser.Dock = System.Windows.Forms.DockStyle.Fill
        Me.groupBrowser.Location = New System.Drawing.Point(191, 2)
        Me.groupBrowser.Name = "groupBrowser"
        Me.groupBrowser.Size = New System.Drawing.Size(602, 702)
        Me.groupBrowser.TabIndex = 25
        Me.groupBrowser.Text = "Pretraga podataka"
        '
        'xtcImenik
        '
        Me.xtcImenik.Dock = System.Windows.Forms.DockStyle.Fill
        Me.xtcImenik.Location = New System.Drawing.Point(2, 21)
        Me.xtcImenik.Name = "xtcImenik"
        Me.xtcImenik.SelectedTabPage = Me.xtpImenikTPortal
        Me.xtcImenik.Size = New System.Drawing.Size(598, 679)
        Me.xtcImenik.TabIndex = 2
        Me.xtcImenik.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.xtpImenikTPortal, Me.xtpImenikHr})
        '
        'xtpImenikTPortal
        '
        Me.xtpImenikTPortal.Controls.Add(Me.StandaloneBarDockControl2)
        Me.xtpImenikTPortal.Controls.Add(Me.WB2)
        Me.xtpImenikTPortal.Name = "xtpImenikTPortal"
        Me.xtpImenikTPortal.Size = New System.Drawing.Size(592, 651)
        Me.xtpImenikTPortal.Text = "imenik.tportal.hr"
        '
        'WB2
        '
        Me.WB2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WB2.Location = New System.Drawing.Point(0, 26)
        Me.WB2.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WB2.Name = "WB2"
        Me.WB2.Size = New System.Drawing.Size(592, 625)
        Me.WB2.TabIndex = 1
        Me.WB2.Url = New System.Uri("http://imenik.tportal.hr/", System.UriKind.Absolute)
        '
        'xtpImenikHr
        '
        Me.xtpImenikHr.Controls.Add(Me.StandaloneBarDockControl1)
        Me.xtpImenikHr.Controls.Add(Me.WB)
        Me.xtpImenikHr.Name = "xtpImenikHr"
        Me.xtpImenikHr.Size = New System.Drawing.Size(592, 651)
        Me.xtpImenikHr.Text = "Imenik.hr"
        '
        'gcFoundContacts
        '
        Me.gcFoundContacts.Cursor = System.Windows.Forms.Cursors.Default
        Me.gcFoundContacts.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcFoundContacts.Location = New System.Drawing.Point(2, 21)
        Me.gcFoundContacts.MainView = Me.gvFoundContacts
        Me.gcFoundContacts.MenuManager = Me.BarManager1
        Me.gcFoundContacts.Name = "gcFoundContacts"
        Me.gcFoundContacts.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.repItemMemoEdit})
        Me.gcFoundContacts.Size = New System.Drawing.Size(180, 679)
        Me.gcFoundContacts.TabIndex = 35
        Me.gcFoundContacts.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvFoundContacts})
        '
        'gvFoundContacts
        '
        Me.gvFoundContacts.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn8})
        Me.gvFoundContacts.GridControl = Me.gcFoundContacts
        Me.gvFoundContacts.Name = "gvFoundContacts"
        Me.gvFoundContacts.OptionsCustomization.AllowFilter = False
        Me.gvFoundContacts.OptionsFilter.AllowColumnMRUFilterList = False
        Me.gvFoundContacts.OptionsFilter.AllowFilterEditor = False
        Me.gvFoundContacts.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.gvFoundContacts.OptionsFilter.AllowMRUFilterList = False
        Me.gvFoundContacts.OptionsView.RowAutoHeight = True
        Me.gvFoundContacts.OptionsView.ShowColumnHeaders = False
        Me.gvFoundContacts.OptionsView.ShowGroupPanel = False
        Me.gvFoundContacts.OptionsView.ShowIndicator = False
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Opis"
        Me.GridColumn3.ColumnEdit = Me.repItemMemoEdit
        Me.GridColumn3.FieldName = "desc"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.GridColumn3.OptionsColumn.ReadOnly = True
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 0
        '
        'repItemMemoEdit
        '
        Me.repItemMemoEdit.Name = "repItemMemoEdit"
        Me.repItemMemoEdit.ReadOnly = True
        Me.repItemMemoEdit.ScrollBars = System.Windows.Forms.ScrollBars.None
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Telefon"
        Me.GridColumn4.FieldName = "contact_phone"
        Me.GridColumn4.Name = "GridColumn4"
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Adresa"
        Me.GridColumn5.FieldName = "contact_address"
        Me.GridColumn5.Name = "GridColumn5"
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Kontakt"
        Me.GridColumn6.FieldName = "contact_contact"
        Me.GridColumn6.Name = "GridColumn6"
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "DocumentId"
        Me.GridColumn8.FieldName = "document_id"
        Me.GridColumn8.Name = "GridColumn8"
        '
        'groupFound
        '
        Me.groupFound.Controls.Add(Me.gcFoundContacts)
        Me.groupFound.Dock = System.Windows.Forms.DockStyle.Left
        Me.groupFound.Location = New System.Drawing.Point(2, 2)
        Me.groupFound.Name = "groupFound"
        Me.groupFound.Size = New System.Drawing.Size(184, 702)
        Me.groupFound.TabIndex = 40
        Me.groupFound.Text = "Pronađeni kontakti"
        '
        'ElreVexPanelControl1
        '
        Me.ElreVexPanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ElreVexPanelControl1.Controls.Add(Me.ElreVexLabelControl4)
        Me.ElreVexPanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.ElreVexPanelControl1.Location = New System.Drawing.Point(5, 52)
        Me.ElreVexPanelControl1.Name = "ElreVexPanelControl1"
        Me.ElreVexPanelControl1.Size = New System.Drawing.Size(1299, 46)
        Me.ElreVexPanelControl1.TabIndex = 211
        '
        'ElreVexLabelControl4
        '
        Me.ElreVexLabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ElreVexLabelControl4.Location = New System.Drawing.Point(7, 6)
        Me.ElreVexLabelControl4.Name = "ElreVexLabelControl4"
        Me.ElreVexLabelControl4.Size = New System.Drawing.Size(204, 33)
        Me.ElreVexLabelControl4.TabIndex = 209
        Me.ElreVexLabelControl4.Text = "Obrada podataka"
        '
        'panelLeft
        '
        Me.panelLeft.Controls.Add(Me.panelLeftMid)
        Me.panelLeft.Controls.Add(Me.groupDocument)
        Me.panelLeft.Controls.Add(Me.panelLeftTop)
        Me.panelLeft.Controls.Add(Me.ProjectGroup)
        Me.panelLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.panelLeft.Location = New System.Drawing.Point(5, 98)
        Me.panelLeft.Name = "panelLeft"
        Me.panelLeft.Size = New System.Drawing.Size(499, 706)
        Me.panelLeft.TabIndex = 212
        '
        'panelLeftMid
        '
        Me.panelLeftMid.Dock = System.Windows.Forms.DockStyle.Top
        Me.panelLeftMid.Location = New System.Drawing.Point(2, 420)
        Me.panelLeftMid.Name = "panelLeftMid"
        Me.panelLeftMid.Size = New System.Drawing.Size(495, 5)
        Me.panelLeftMid.TabIndex = 213
        '
        'panelLeftTop
        '
        Me.panelLeftTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.panelLeftTop.Location = New System.Drawing.Point(2, 63)
        Me.panelLeftTop.Name = "panelLeftTop"
        Me.panelLeftTop.Size = New System.Drawing.Size(495, 5)
        Me.panelLeftTop.TabIndex = 212
        '
        'panelMid
        '
        Me.panelMid.Dock = System.Windows.Forms.DockStyle.Left
        Me.panelMid.Location = New System.Drawing.Point(504, 98)
        Me.panelMid.Name = "panelMid"
        Me.panelMid.Size = New System.Drawing.Size(5, 706)
        Me.panelMid.TabIndex = 213
        '
        'ElreVexPanelControl2
        '
        Me.ElreVexPanelControl2.Controls.Add(Me.groupBrowser)
        Me.ElreVexPanelControl2.Controls.Add(Me.splitter)
        Me.ElreVexPanelControl2.Controls.Add(Me.groupFound)
        Me.ElreVexPanelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ElreVexPanelControl2.Location = New System.Drawing.Point(509, 98)
        Me.ElreVexPanelControl2.Name = "ElreVexPanelControl2"
        Me.ElreVexPanelControl2.Size = New System.Drawing.Size(795, 706)
        Me.ElreVexPanelControl2.TabIndex = 214
        '
        'splitter
        '
        Me.splitter.Location = New System.Drawing.Point(186, 2)
        Me.splitter.Name = "splitter"
        Me.splitter.Size = New System.Drawing.Size(5, 702)
        Me.splitter.TabIndex = 41
        Me.splitter.TabStop = False
        '
        'frmBrowser
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1309, 809)
        Me.Controls.Add(Me.ElreVexPanelControl2)
        Me.Controls.Add(Me.panelMid)
        Me.Controls.Add(Me.panelLeft)
        Me.Controls.Add(Me.ElreVexPanelControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.Name = "frmBrowser"
        Me.Padding = New System.Windows.Forms.Padding(5)
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Obrada podataka"
        CType(Me.gvDocumentContact, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcDocument, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvDocument, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.groupDocument, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupDocument.ResumeLayout(False)
        CType(Me.ProjectGroup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ProjectGroup.ResumeLayout(False)
        CType(Me.groupBrowser, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupBrowser.ResumeLayout(False)
        CType(Me.xtcImenik, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xtcImenik.ResumeLayout(False)
        Me.xtpImenikTPortal.ResumeLayout(False)
        Me.xtpImenikHr.ResumeLayout(False)
        CType(Me.gcFoundContacts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvFoundContacts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.repItemMemoEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.groupFound, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupFound.ResumeLayout(False)
        CType(Me.ElreVexPanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexPanelControl1.ResumeLayout(False)
        Me.ElreVexPanelControl1.PerformLayout()
        CType(Me.panelLeft, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelLeft.ResumeLayout(False)
        CType(Me.ElreVexPanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexPanelControl2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents WB As System.Windows.Forms.WebBrowser
    Friend WithEvents StandaloneBarDockControl1 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents BarStaticItem1 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents barBtnImenikHrGo As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarLargeButtonItem1 As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents txtUrlImenikHr As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemTextEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents RepositoryItemTextEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents RepositoryItemTextEdit4 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents barBtnImenikHrBack As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents gcDocument As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvDocumentContact As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents gvDocument As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents groupDocument As ObdaBex.Workspace.ElreVexGroupControl
    Friend WithEvents chooserProjekt As ObdaBex.Workspace.ElreVexChooserControl
    Friend WithEvents groupBrowser As ObdaBex.Workspace.ElreVexGroupControl
    Friend WithEvents ProjectGroup As ObdaBex.Workspace.ElreVexGroupControl
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents xtcImenik As ObdaBex.Workspace.ElreVexXtraTabControl
    Friend WithEvents xtpImenikTPortal As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents WB2 As System.Windows.Forms.WebBrowser
    Friend WithEvents xtpImenikHr As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents StandaloneBarDockControl2 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents barBtnImenikTPortalBack As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarStaticItem2 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarEditItem1 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemTextEdit5 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarCheckItem1 As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents gcFoundContacts As ObdaBex.Workspace.ElreVexGridControl
    Friend WithEvents gvFoundContacts As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents groupFound As ObdaBex.Workspace.ElreVexGroupControl
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents repItemMemoEdit As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents barBtnClose As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents panelLeft As ObdaBex.Workspace.ElreVexPanelControl
    Friend WithEvents ElreVexPanelControl1 As ObdaBex.Workspace.ElreVexPanelControl
    Friend WithEvents ElreVexLabelControl4 As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents ElreVexPanelControl2 As ObdaBex.Workspace.ElreVexPanelControl
    Friend WithEvents splitter As DevExpress.XtraEditors.SplitterControl
    Friend WithEvents panelMid As System.Windows.Forms.Panel
    Friend WithEvents panelLeftMid As System.Windows.Forms.Panel
    Friend WithEvents panelLeftTop As System.Windows.Forms.Panel
End Class
