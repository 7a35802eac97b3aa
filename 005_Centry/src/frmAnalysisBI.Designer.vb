<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAnalysisBI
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAnalysisBI))
        Me.pivGridAnalysisBI = New DevExpress.XtraPivotGrid.PivotGridControl()
        Me.chartAnalysisBI = New DevExpress.XtraCharts.ChartControl()
        Me.tabControlLayouts = New DevExpress.XtraTab.XtraTabControl()
        Me.tabEditableLayouts = New DevExpress.XtraTab.XtraTabPage()
        Me.grdEditableLayouts = New DevExpress.XtraGrid.GridControl()
        Me.gridEditableLayouts = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.NameColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.FilterPopupContainer = New DevExpress.XtraBars.PopupControlContainer(Me.components)
        Me.Filter = New ObdaBex.Workspace.ElreVexFilterControl()
        Me.BM = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.barBtnClose = New DevExpress.XtraBars.BarButtonItem()
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.pb_layout_add = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_layout_edit = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_layout_delete = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_layout_show = New DevExpress.XtraBars.BarButtonItem()
        Me.StandaloneBarDockControl1 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.Bar4 = New DevExpress.XtraBars.Bar()
        Me.lbl_LayoutName = New DevExpress.XtraBars.BarStaticItem()
        Me.pb_save_as = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_save_layout = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_chart_wizard = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_Export = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_print = New DevExpress.XtraBars.BarButtonItem()
        Me.v = New DevExpress.XtraBars.BarButtonItem()
        Me.check_table_visible = New DevExpress.XtraBars.BarCheckItem()
        Me.check_pivotgrid_visible = New DevExpress.XtraBars.BarCheckItem()
        Me.check_chart_visible = New DevExpress.XtraBars.BarCheckItem()
        Me.check_orientation = New DevExpress.XtraBars.BarCheckItem()
        Me.check_chart_selection = New DevExpress.XtraBars.BarCheckItem()
        Me.StandaloneBarDockControl2 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.dockPanelLayouts = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.popupmenuProjectNew = New DevExpress.XtraBars.BarButtonItem()
        Me.popupmenuProjectEdit = New DevExpress.XtraBars.BarButtonItem()
        Me.popupmenuProjectPrint = New DevExpress.XtraBars.BarButtonItem()
        Me.popupmenuProjectActivate = New DevExpress.XtraBars.BarButtonItem()
        Me.popupmenuProjectDeactivate = New DevExpress.XtraBars.BarButtonItem()
        Me.popupmenuProjectCopy = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_documents = New DevExpress.XtraBars.BarButtonItem()
        Me.popupmenuProjectDocs = New DevExpress.XtraBars.BarButtonItem()
        Me.BarCheckItem1 = New DevExpress.XtraBars.BarCheckItem()
        Me.BarCheckItem2 = New DevExpress.XtraBars.BarCheckItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.tabFixedLayouts = New DevExpress.XtraTab.XtraTabPage()
        Me.grdFixedLayouts = New DevExpress.XtraGrid.GridControl()
        Me.gridFixedLayouts = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.NameColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.splitContainerAnalysisBI = New DevExpress.XtraEditors.SplitContainerControl()
        Me.tabCtrl = New DevExpress.XtraTab.XtraTabControl()
        Me.tabPivot = New DevExpress.XtraTab.XtraTabPage()
        Me.tabTable = New DevExpress.XtraTab.XtraTabPage()
        Me.gridTable = New DevExpress.XtraGrid.GridControl()
        Me.viewTable = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        CType(Me.pivGridAnalysisBI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chartAnalysisBI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tabControlLayouts, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabControlLayouts.SuspendLayout()
        Me.tabEditableLayouts.SuspendLayout()
        CType(Me.grdEditableLayouts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridEditableLayouts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FilterPopupContainer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FilterPopupContainer.SuspendLayout()
        CType(Me.BM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.dockPanelLayouts.SuspendLayout()
        Me.DockPanel1_Container.SuspendLayout()
        Me.tabFixedLayouts.SuspendLayout()
        CType(Me.grdFixedLayouts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridFixedLayouts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.splitContainerAnalysisBI, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.splitContainerAnalysisBI.SuspendLayout()
        CType(Me.tabCtrl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabCtrl.SuspendLayout()
        Me.tabPivot.SuspendLayout()
        Me.tabTable.SuspendLayout()
        CType(Me.gridTable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.viewTable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'pivGridAnalysisBI
        '
        Me.pivGridAnalysisBI.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pivGridAnalysisBI.Location = New System.Drawing.Point(0, 0)
        Me.pivGridAnalysisBI.Name = "pivGridAnalysisBI"
        Me.pivGridAnalysisBI.OptionsPrint.PrintColumnHeaders = DevExpress.Utils.DefaultBoolean.True
        Me.pivGridAnalysisBI.Size = New System.Drawing.Size(813, 301)
        Me.pivGridAnalysisBI.TabIndex = 0
        Me.pivGridAnalysisBI.Visible = False
        '
        'chartAnalysisBI
        '
        Me.chartAnalysisBI.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chartAnalysisBI.Location = New System.Drawing.Point(0, 0)
        Me.chartAnalysisBI.Name = "chartAnalysisBI"
        Me.chartAnalysisBI.SeriesSerializable = New DevExpress.XtraCharts.Series(-1) {}
        Me.chartAnalysisBI.Size = New System.Drawing.Size(819, 284)
        Me.chartAnalysisBI.TabIndex = 0
        Me.chartAnalysisBI.Visible = False
        '
        'tabControlLayouts
        '
        Me.tabControlLayouts.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.tabControlLayouts.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabControlLayouts.Location = New System.Drawing.Point(0, 32)
        Me.tabControlLayouts.Name = "tabControlLayouts"
        Me.tabControlLayouts.SelectedTabPage = Me.tabEditableLayouts
        Me.tabControlLayouts.Size = New System.Drawing.Size(235, 606)
        Me.tabControlLayouts.TabIndex = 0
        Me.tabControlLayouts.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabEditableLayouts, Me.tabFixedLayouts})
        '
        'tabEditableLayouts
        '
        Me.tabEditableLayouts.Controls.Add(Me.grdEditableLayouts)
        Me.tabEditableLayouts.Controls.Add(Me.FilterPopupContainer)
        Me.tabEditableLayouts.Name = "tabEditableLayouts"
        Me.tabEditableLayouts.Size = New System.Drawing.Size(229, 578)
        Me.tabEditableLayouts.Text = "Predlošci"
        '
        'grdEditableLayouts
        '
        Me.grdEditableLayouts.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdEditableLayouts.Location = New System.Drawing.Point(0, 0)
        Me.grdEditableLayouts.MainView = Me.gridEditableLayouts
        Me.grdEditableLayouts.Name = "grdEditableLayouts"
        Me.grdEditableLayouts.Size = New System.Drawing.Size(229, 578)
        Me.grdEditableLayouts.TabIndex = 0
        Me.grdEditableLayouts.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gridEditableLayouts})
        '
        'gridEditableLayouts
        '
        Me.gridEditableLayouts.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.NameColumn})
        Me.gridEditableLayouts.GridControl = Me.grdEditableLayouts
        Me.gridEditableLayouts.Name = "gridEditableLayouts"
        Me.gridEditableLayouts.OptionsBehavior.Editable = False
        Me.gridEditableLayouts.OptionsBehavior.ReadOnly = True
        Me.gridEditableLayouts.OptionsCustomization.AllowFilter = False
        Me.gridEditableLayouts.OptionsFilter.AllowColumnMRUFilterList = False
        Me.gridEditableLayouts.OptionsFilter.AllowFilterEditor = False
        Me.gridEditableLayouts.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.gridEditableLayouts.OptionsFilter.AllowMRUFilterList = False
        Me.gridEditableLayouts.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.gridEditableLayouts.OptionsView.EnableAppearanceEvenRow = True
        Me.gridEditableLayouts.OptionsView.EnableAppearanceOddRow = True
        Me.gridEditableLayouts.OptionsView.ShowGroupPanel = False
        Me.gridEditableLayouts.OptionsView.ShowIndicator = False
        '
        'NameColumn
        '
        Me.NameColumn.Caption = "Naziv"
        Me.NameColumn.FieldName = "name"
        Me.NameColumn.Name = "NameColumn"
        Me.NameColumn.OptionsColumn.AllowEdit = False
        Me.NameColumn.OptionsColumn.AllowFocus = False
        Me.NameColumn.OptionsFilter.AllowFilter = False
        Me.NameColumn.Visible = True
        Me.NameColumn.VisibleIndex = 0
        '
        'FilterPopupContainer
        '
        Me.FilterPopupContainer.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.FilterPopupContainer.Controls.Add(Me.Filter)
        Me.FilterPopupContainer.Location = New System.Drawing.Point(74, 113)
        Me.FilterPopupContainer.Manager = Me.BM
        Me.FilterPopupContainer.Name = "FilterPopupContainer"
        Me.FilterPopupContainer.Size = New System.Drawing.Size(600, 200)
        Me.FilterPopupContainer.TabIndex = 240
        Me.FilterPopupContainer.Visible = False
        '
        'Filter
        '
        Me.Filter._FlowPanelSize = New System.Drawing.Size(0, 0)
        Me.Filter.AutoSize = True
        Me.Filter.ElreVexDatabaseLayer = Nothing
        Me.Filter.ElreVexFilterColumns = 1
        Me.Filter.ElreVexSearchPanelBorderVisible = False
        Me.Filter.Location = New System.Drawing.Point(0, 0)
        Me.Filter.Name = "Filter"
        Me.Filter.Size = New System.Drawing.Size(600, 200)
        Me.Filter.TabIndex = 227
        '
        'BM
        '
        Me.BM.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar2, Me.Bar1, Me.Bar4})
        Me.BM.DockControls.Add(Me.barDockControlTop)
        Me.BM.DockControls.Add(Me.barDockControlBottom)
        Me.BM.DockControls.Add(Me.barDockControlLeft)
        Me.BM.DockControls.Add(Me.barDockControlRight)
        Me.BM.DockControls.Add(Me.StandaloneBarDockControl1)
        Me.BM.DockControls.Add(Me.StandaloneBarDockControl2)
        Me.BM.DockManager = Me.DockManager1
        Me.BM.Form = Me
        Me.BM.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.pb_save_as, Me.pb_save_layout, Me.pb_chart_wizard, Me.pb_print, Me.popupmenuProjectNew, Me.popupmenuProjectEdit, Me.popupmenuProjectPrint, Me.popupmenuProjectActivate, Me.popupmenuProjectDeactivate, Me.popupmenuProjectCopy, Me.pb_Export, Me.pb_documents, Me.popupmenuProjectDocs, Me.barBtnClose, Me.pb_layout_add, Me.pb_layout_delete, Me.pb_layout_show, Me.v, Me.BarCheckItem1, Me.BarCheckItem2, Me.check_pivotgrid_visible, Me.check_chart_visible, Me.check_orientation, Me.check_chart_selection, Me.BarButtonItem2, Me.pb_layout_edit, Me.lbl_LayoutName, Me.check_table_visible})
        Me.BM.MaxItemId = 32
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
        Me.Bar2.OptionsBar.DisableCustomization = True
        Me.Bar2.OptionsBar.DrawDragBorder = False
        Me.Bar2.OptionsBar.MultiLine = True
        Me.Bar2.OptionsBar.UseWholeRow = True
        Me.Bar2.Text = "Tools"
        '
        'barBtnClose
        '
        Me.barBtnClose.Caption = "Zatvori"
        Me.barBtnClose.Glyph = CType(resources.GetObject("barBtnClose.Glyph"), System.Drawing.Image)
        Me.barBtnClose.Id = 13
        Me.barBtnClose.Name = "barBtnClose"
        '
        'Bar1
        '
        Me.Bar1.BarName = "Custom 3"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.Bar1.FloatLocation = New System.Drawing.Point(419, 172)
        Me.Bar1.FloatSize = New System.Drawing.Size(282, 31)
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.pb_layout_add), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_layout_edit), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_layout_delete), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_layout_show)})
        Me.Bar1.OptionsBar.AllowQuickCustomization = False
        Me.Bar1.OptionsBar.DisableCustomization = True
        Me.Bar1.OptionsBar.DrawDragBorder = False
        Me.Bar1.OptionsBar.UseWholeRow = True
        Me.Bar1.StandaloneBarDockControl = Me.StandaloneBarDockControl1
        Me.Bar1.Text = "Custom 3"
        '
        'pb_layout_add
        '
        Me.pb_layout_add.Caption = "Dodaj"
        Me.pb_layout_add.Glyph = CType(resources.GetObject("pb_layout_add.Glyph"), System.Drawing.Image)
        Me.pb_layout_add.Id = 14
        Me.pb_layout_add.Name = "pb_layout_add"
        Me.pb_layout_add.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'pb_layout_edit
        '
        Me.pb_layout_edit.Caption = "Izmjeni"
        Me.pb_layout_edit.Glyph = CType(resources.GetObject("pb_layout_edit.Glyph"), System.Drawing.Image)
        Me.pb_layout_edit.Id = 29
        Me.pb_layout_edit.Name = "pb_layout_edit"
        Me.pb_layout_edit.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'pb_layout_delete
        '
        Me.pb_layout_delete.Caption = "Obriši"
        Me.pb_layout_delete.Glyph = CType(resources.GetObject("pb_layout_delete.Glyph"), System.Drawing.Image)
        Me.pb_layout_delete.Id = 16
        Me.pb_layout_delete.Name = "pb_layout_delete"
        Me.pb_layout_delete.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'pb_layout_show
        '
        Me.pb_layout_show.Caption = "Prikaži"
        Me.pb_layout_show.Glyph = CType(resources.GetObject("pb_layout_show.Glyph"), System.Drawing.Image)
        Me.pb_layout_show.Id = 17
        Me.pb_layout_show.Name = "pb_layout_show"
        Me.pb_layout_show.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'StandaloneBarDockControl1
        '
        Me.StandaloneBarDockControl1.CausesValidation = False
        Me.StandaloneBarDockControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl1.Location = New System.Drawing.Point(0, 0)
        Me.StandaloneBarDockControl1.Name = "StandaloneBarDockControl1"
        Me.StandaloneBarDockControl1.Size = New System.Drawing.Size(235, 32)
        Me.StandaloneBarDockControl1.Text = "StandaloneBarDockControl1"
        '
        'Bar4
        '
        Me.Bar4.BarName = "Custom 4"
        Me.Bar4.DockCol = 0
        Me.Bar4.DockRow = 0
        Me.Bar4.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.Bar4.FloatLocation = New System.Drawing.Point(264, 220)
        Me.Bar4.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.lbl_LayoutName, True), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_save_as), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_save_layout), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_chart_wizard, True), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_Export), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_print), New DevExpress.XtraBars.LinkPersistInfo(Me.v), New DevExpress.XtraBars.LinkPersistInfo(Me.check_table_visible, True), New DevExpress.XtraBars.LinkPersistInfo(Me.check_pivotgrid_visible), New DevExpress.XtraBars.LinkPersistInfo(Me.check_chart_visible), New DevExpress.XtraBars.LinkPersistInfo(Me.check_orientation), New DevExpress.XtraBars.LinkPersistInfo(Me.check_chart_selection)})
        Me.Bar4.OptionsBar.AllowQuickCustomization = False
        Me.Bar4.OptionsBar.DisableClose = True
        Me.Bar4.OptionsBar.DisableCustomization = True
        Me.Bar4.OptionsBar.DrawDragBorder = False
        Me.Bar4.OptionsBar.UseWholeRow = True
        Me.Bar4.StandaloneBarDockControl = Me.StandaloneBarDockControl2
        Me.Bar4.Text = "Custom 4"
        '
        'lbl_LayoutName
        '
        Me.lbl_LayoutName.Enabled = False
        Me.lbl_LayoutName.Id = 30
        Me.lbl_LayoutName.Name = "lbl_LayoutName"
        Me.lbl_LayoutName.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'pb_save_as
        '
        Me.pb_save_as.Caption = "Spremi kao..."
        Me.pb_save_as.Enabled = False
        Me.pb_save_as.Glyph = CType(resources.GetObject("pb_save_as.Glyph"), System.Drawing.Image)
        Me.pb_save_as.Id = 0
        Me.pb_save_as.Name = "pb_save_as"
        Me.pb_save_as.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'pb_save_layout
        '
        Me.pb_save_layout.Caption = "Spremi"
        Me.pb_save_layout.Enabled = False
        Me.pb_save_layout.Glyph = CType(resources.GetObject("pb_save_layout.Glyph"), System.Drawing.Image)
        Me.pb_save_layout.Id = 1
        Me.pb_save_layout.Name = "pb_save_layout"
        Me.pb_save_layout.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'pb_chart_wizard
        '
        Me.pb_chart_wizard.Caption = "Grafikon"
        Me.pb_chart_wizard.Enabled = False
        Me.pb_chart_wizard.Glyph = CType(resources.GetObject("pb_chart_wizard.Glyph"), System.Drawing.Image)
        Me.pb_chart_wizard.Id = 2
        Me.pb_chart_wizard.Name = "pb_chart_wizard"
        Me.pb_chart_wizard.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'pb_Export
        '
        Me.pb_Export.Caption = "Export"
        Me.pb_Export.Enabled = False
        Me.pb_Export.Glyph = CType(resources.GetObject("pb_Export.Glyph"), System.Drawing.Image)
        Me.pb_Export.Id = 10
        Me.pb_Export.Name = "pb_Export"
        Me.pb_Export.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'pb_print
        '
        Me.pb_print.Caption = "Ispis"
        Me.pb_print.Enabled = False
        Me.pb_print.Glyph = CType(resources.GetObject("pb_print.Glyph"), System.Drawing.Image)
        Me.pb_print.Id = 3
        Me.pb_print.Name = "pb_print"
        Me.pb_print.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'v
        '
        Me.v.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.v.Caption = "Filter"
        Me.v.DropDownControl = Me.FilterPopupContainer
        Me.v.Enabled = False
        Me.v.Glyph = CType(resources.GetObject("v.Glyph"), System.Drawing.Image)
        Me.v.Id = 18
        Me.v.Name = "v"
        '
        'check_table_visible
        '
        Me.check_table_visible.Caption = "Tablica"
        Me.check_table_visible.Enabled = False
        Me.check_table_visible.Id = 31
        Me.check_table_visible.Name = "check_table_visible"
        '
        'check_pivotgrid_visible
        '
        Me.check_pivotgrid_visible.BindableChecked = True
        Me.check_pivotgrid_visible.Caption = "Pivot"
        Me.check_pivotgrid_visible.Checked = True
        Me.check_pivotgrid_visible.Enabled = False
        Me.check_pivotgrid_visible.Id = 23
        Me.check_pivotgrid_visible.Name = "check_pivotgrid_visible"
        '
        'check_chart_visible
        '
        Me.check_chart_visible.BindableChecked = True
        Me.check_chart_visible.Caption = "Grafikon"
        Me.check_chart_visible.Checked = True
        Me.check_chart_visible.Enabled = False
        Me.check_chart_visible.Id = 24
        Me.check_chart_visible.Name = "check_chart_visible"
        '
        'check_orientation
        '
        Me.check_orientation.BindableChecked = True
        Me.check_orientation.Caption = "Vertikalno"
        Me.check_orientation.Checked = True
        Me.check_orientation.Enabled = False
        Me.check_orientation.Id = 25
        Me.check_orientation.Name = "check_orientation"
        '
        'check_chart_selection
        '
        Me.check_chart_selection.BindableChecked = True
        Me.check_chart_selection.Caption = "Selektirani"
        Me.check_chart_selection.Checked = True
        Me.check_chart_selection.Enabled = False
        Me.check_chart_selection.Id = 26
        Me.check_chart_selection.Name = "check_chart_selection"
        '
        'StandaloneBarDockControl2
        '
        Me.StandaloneBarDockControl2.AutoSize = True
        Me.StandaloneBarDockControl2.CausesValidation = False
        Me.StandaloneBarDockControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl2.Location = New System.Drawing.Point(0, 0)
        Me.StandaloneBarDockControl2.Name = "StandaloneBarDockControl2"
        Me.StandaloneBarDockControl2.Size = New System.Drawing.Size(819, 47)
        Me.StandaloneBarDockControl2.Text = "StandaloneBarDockControl2"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(1062, 47)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 712)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1062, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 47)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 665)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1062, 47)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 665)
        '
        'DockManager1
        '
        Me.DockManager1.Form = Me
        Me.DockManager1.MenuManager = Me.BM
        Me.DockManager1.RootPanels.AddRange(New DevExpress.XtraBars.Docking.DockPanel() {Me.dockPanelLayouts})
        Me.DockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "DevExpress.XtraBars.StandaloneBarDockControl", "System.StatusBar", "System.MenuStrip", "System.StatusStrip", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl", "DevExpress.XtraBars.Navigation.OfficeNavigationBar", "DevExpress.XtraBars.Navigation.TileNavPane"})
        '
        'dockPanelLayouts
        '
        Me.dockPanelLayouts.Controls.Add(Me.DockPanel1_Container)
        Me.dockPanelLayouts.Dock = DevExpress.XtraBars.Docking.DockingStyle.Left
        Me.dockPanelLayouts.ID = New System.Guid("2466fba6-45dd-4533-83a5-ac07d297e462")
        Me.dockPanelLayouts.Location = New System.Drawing.Point(0, 47)
        Me.dockPanelLayouts.Name = "dockPanelLayouts"
        Me.dockPanelLayouts.Options.ShowCloseButton = False
        Me.dockPanelLayouts.OriginalSize = New System.Drawing.Size(243, 200)
        Me.dockPanelLayouts.Size = New System.Drawing.Size(243, 665)
        Me.dockPanelLayouts.Text = "Pregledi"
        '
        'DockPanel1_Container
        '
        Me.DockPanel1_Container.Controls.Add(Me.tabControlLayouts)
        Me.DockPanel1_Container.Controls.Add(Me.StandaloneBarDockControl1)
        Me.DockPanel1_Container.Location = New System.Drawing.Point(4, 23)
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        Me.DockPanel1_Container.Size = New System.Drawing.Size(235, 638)
        Me.DockPanel1_Container.TabIndex = 0
        '
        'popupmenuProjectNew
        '
        Me.popupmenuProjectNew.Caption = "Novi projekt"
        Me.popupmenuProjectNew.Glyph = CType(resources.GetObject("popupmenuProjectNew.Glyph"), System.Drawing.Image)
        Me.popupmenuProjectNew.Id = 4
        Me.popupmenuProjectNew.Name = "popupmenuProjectNew"
        '
        'popupmenuProjectEdit
        '
        Me.popupmenuProjectEdit.Caption = "Ažuriraj projekt"
        Me.popupmenuProjectEdit.Glyph = CType(resources.GetObject("popupmenuProjectEdit.Glyph"), System.Drawing.Image)
        Me.popupmenuProjectEdit.Id = 5
        Me.popupmenuProjectEdit.Name = "popupmenuProjectEdit"
        '
        'popupmenuProjectPrint
        '
        Me.popupmenuProjectPrint.Caption = "Ispis"
        Me.popupmenuProjectPrint.Glyph = CType(resources.GetObject("popupmenuProjectPrint.Glyph"), System.Drawing.Image)
        Me.popupmenuProjectPrint.Id = 6
        Me.popupmenuProjectPrint.Name = "popupmenuProjectPrint"
        '
        'popupmenuProjectActivate
        '
        Me.popupmenuProjectActivate.Caption = "Aktiviraj projekt"
        Me.popupmenuProjectActivate.Glyph = CType(resources.GetObject("popupmenuProjectActivate.Glyph"), System.Drawing.Image)
        Me.popupmenuProjectActivate.Id = 7
        Me.popupmenuProjectActivate.Name = "popupmenuProjectActivate"
        '
        'popupmenuProjectDeactivate
        '
        Me.popupmenuProjectDeactivate.Caption = "Deaktiviraj projekt"
        Me.popupmenuProjectDeactivate.Glyph = CType(resources.GetObject("popupmenuProjectDeactivate.Glyph"), System.Drawing.Image)
        Me.popupmenuProjectDeactivate.Id = 8
        Me.popupmenuProjectDeactivate.Name = "popupmenuProjectDeactivate"
        '
        'popupmenuProjectCopy
        '
        Me.popupmenuProjectCopy.Caption = "Kopiraj projekt"
        Me.popupmenuProjectCopy.Glyph = CType(resources.GetObject("popupmenuProjectCopy.Glyph"), System.Drawing.Image)
        Me.popupmenuProjectCopy.Id = 9
        Me.popupmenuProjectCopy.Name = "popupmenuProjectCopy"
        '
        'pb_documents
        '
        Me.pb_documents.Caption = "Predmeti"
        Me.pb_documents.Glyph = CType(resources.GetObject("pb_documents.Glyph"), System.Drawing.Image)
        Me.pb_documents.Id = 11
        Me.pb_documents.Name = "pb_documents"
        '
        'popupmenuProjectDocs
        '
        Me.popupmenuProjectDocs.Caption = "Predmeti"
        Me.popupmenuProjectDocs.Glyph = CType(resources.GetObject("popupmenuProjectDocs.Glyph"), System.Drawing.Image)
        Me.popupmenuProjectDocs.Id = 12
        Me.popupmenuProjectDocs.Name = "popupmenuProjectDocs"
        '
        'BarCheckItem1
        '
        Me.BarCheckItem1.Caption = "BarCheckItem1"
        Me.BarCheckItem1.Id = 21
        Me.BarCheckItem1.Name = "BarCheckItem1"
        '
        'BarCheckItem2
        '
        Me.BarCheckItem2.Caption = "Chart"
        Me.BarCheckItem2.Id = 22
        Me.BarCheckItem2.Name = "BarCheckItem2"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "BarButtonItem2"
        Me.BarButtonItem2.Id = 28
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'tabFixedLayouts
        '
        Me.tabFixedLayouts.Controls.Add(Me.grdFixedLayouts)
        Me.tabFixedLayouts.Name = "tabFixedLayouts"
        Me.tabFixedLayouts.Size = New System.Drawing.Size(229, 578)
        Me.tabFixedLayouts.Text = "Spremljeni"
        '
        'grdFixedLayouts
        '
        Me.grdFixedLayouts.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdFixedLayouts.Location = New System.Drawing.Point(0, 0)
        Me.grdFixedLayouts.MainView = Me.gridFixedLayouts
        Me.grdFixedLayouts.Name = "grdFixedLayouts"
        Me.grdFixedLayouts.Size = New System.Drawing.Size(229, 578)
        Me.grdFixedLayouts.TabIndex = 0
        Me.grdFixedLayouts.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gridFixedLayouts})
        '
        'gridFixedLayouts
        '
        Me.gridFixedLayouts.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.NameColumn2})
        Me.gridFixedLayouts.GridControl = Me.grdFixedLayouts
        Me.gridFixedLayouts.Name = "gridFixedLayouts"
        Me.gridFixedLayouts.OptionsBehavior.Editable = False
        Me.gridFixedLayouts.OptionsBehavior.ReadOnly = True
        Me.gridFixedLayouts.OptionsFilter.AllowColumnMRUFilterList = False
        Me.gridFixedLayouts.OptionsFilter.AllowFilterEditor = False
        Me.gridFixedLayouts.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.gridFixedLayouts.OptionsFilter.AllowMRUFilterList = False
        Me.gridFixedLayouts.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.gridFixedLayouts.OptionsView.EnableAppearanceEvenRow = True
        Me.gridFixedLayouts.OptionsView.EnableAppearanceOddRow = True
        Me.gridFixedLayouts.OptionsView.ShowGroupPanel = False
        Me.gridFixedLayouts.OptionsView.ShowIndicator = False
        '
        'NameColumn2
        '
        Me.NameColumn2.Caption = "Naziv"
        Me.NameColumn2.FieldName = "name"
        Me.NameColumn2.Name = "NameColumn2"
        Me.NameColumn2.OptionsColumn.AllowEdit = False
        Me.NameColumn2.OptionsColumn.AllowFocus = False
        Me.NameColumn2.OptionsFilter.AllowFilter = False
        Me.NameColumn2.Visible = True
        Me.NameColumn2.VisibleIndex = 0
        '
        'splitContainerAnalysisBI
        '
        Me.splitContainerAnalysisBI.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Default
        Me.splitContainerAnalysisBI.Dock = System.Windows.Forms.DockStyle.Fill
        Me.splitContainerAnalysisBI.Horizontal = False
        Me.splitContainerAnalysisBI.Location = New System.Drawing.Point(0, 47)
        Me.splitContainerAnalysisBI.Name = "splitContainerAnalysisBI"
        Me.splitContainerAnalysisBI.Panel1.Controls.Add(Me.tabCtrl)
        Me.splitContainerAnalysisBI.Panel1.Text = "Panel1"
        Me.splitContainerAnalysisBI.Panel2.Controls.Add(Me.chartAnalysisBI)
        Me.splitContainerAnalysisBI.Panel2.Text = "Panel2"
        Me.splitContainerAnalysisBI.Size = New System.Drawing.Size(819, 618)
        Me.splitContainerAnalysisBI.SplitterPosition = 329
        Me.splitContainerAnalysisBI.TabIndex = 235
        Me.splitContainerAnalysisBI.Text = "Pregled"
        '
        'tabCtrl
        '
        Me.tabCtrl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabCtrl.Location = New System.Drawing.Point(0, 0)
        Me.tabCtrl.Name = "tabCtrl"
        Me.tabCtrl.SelectedTabPage = Me.tabPivot
        Me.tabCtrl.Size = New System.Drawing.Size(819, 329)
        Me.tabCtrl.TabIndex = 1
        Me.tabCtrl.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabPivot, Me.tabTable})
        '
        'tabPivot
        '
        Me.tabPivot.Controls.Add(Me.pivGridAnalysisBI)
        Me.tabPivot.Name = "tabPivot"
        Me.tabPivot.Size = New System.Drawing.Size(813, 301)
        Me.tabPivot.Text = "pivot"
        '
        'tabTable
        '
        Me.tabTable.Controls.Add(Me.gridTable)
        Me.tabTable.Name = "tabTable"
        Me.tabTable.Size = New System.Drawing.Size(813, 301)
        Me.tabTable.Text = "table"
        '
        'gridTable
        '
        Me.gridTable.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gridTable.Location = New System.Drawing.Point(0, 0)
        Me.gridTable.MainView = Me.viewTable
        Me.gridTable.MenuManager = Me.BM
        Me.gridTable.Name = "gridTable"
        Me.gridTable.Size = New System.Drawing.Size(813, 301)
        Me.gridTable.TabIndex = 0
        Me.gridTable.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.viewTable})
        '
        'viewTable
        '
        Me.viewTable.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
        Me.viewTable.GridControl = Me.gridTable
        Me.viewTable.GroupPanelText = "Povucite kolonu ovdje da grupirate po toj koloni"
        Me.viewTable.Name = "viewTable"
        Me.viewTable.OptionsBehavior.Editable = False
        Me.viewTable.OptionsBehavior.ReadOnly = True
        Me.viewTable.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.viewTable.OptionsView.ColumnAutoWidth = False
        Me.viewTable.OptionsView.ShowIndicator = False
        '
        'Bar3
        '
        Me.Bar3.BarName = "Tools"
        Me.Bar3.DockCol = 0
        Me.Bar3.DockRow = 0
        Me.Bar3.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar3.FloatLocation = New System.Drawing.Point(56, 136)
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.barBtnClose, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_save_as, True), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_save_layout), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_chart_wizard, True), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_Export), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_print), New DevExpress.XtraBars.LinkPersistInfo(Me.v), New DevExpress.XtraBars.LinkPersistInfo(Me.check_pivotgrid_visible, True), New DevExpress.XtraBars.LinkPersistInfo(Me.check_chart_visible), New DevExpress.XtraBars.LinkPersistInfo(Me.check_orientation), New DevExpress.XtraBars.LinkPersistInfo(Me.check_chart_selection)})
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.DisableCustomization = True
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.MultiLine = True
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.Text = "Tools"
        '
        'PanelControl1
        '
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.splitContainerAnalysisBI)
        Me.PanelControl1.Controls.Add(Me.StandaloneBarDockControl2)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(243, 47)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(819, 665)
        Me.PanelControl1.TabIndex = 242
        '
        'frmAnalysisBI
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1062, 712)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.dockPanelLayouts)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmAnalysisBI"
        Me.Text = "Analiza podataka i izvještaji"
        CType(Me.pivGridAnalysisBI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chartAnalysisBI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tabControlLayouts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabControlLayouts.ResumeLayout(False)
        Me.tabEditableLayouts.ResumeLayout(False)
        CType(Me.grdEditableLayouts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridEditableLayouts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FilterPopupContainer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FilterPopupContainer.ResumeLayout(False)
        Me.FilterPopupContainer.PerformLayout()
        CType(Me.BM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.dockPanelLayouts.ResumeLayout(False)
        Me.DockPanel1_Container.ResumeLayout(False)
        Me.tabFixedLayouts.ResumeLayout(False)
        CType(Me.grdFixedLayouts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridFixedLayouts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.splitContainerAnalysisBI, System.ComponentModel.ISupportInitialize).EndInit()
        Me.splitContainerAnalysisBI.ResumeLayout(False)
        CType(Me.tabCtrl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabCtrl.ResumeLayout(False)
        Me.tabPivot.ResumeLayout(False)
        Me.tabTable.ResumeLayout(False)
        CType(Me.gridTable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.viewTable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tabControlLayouts As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tabEditableLayouts As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabFixedLayouts As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents grdEditableLayouts As DevExpress.XtraGrid.GridControl
    Friend WithEvents gridEditableLayouts As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents grdFixedLayouts As DevExpress.XtraGrid.GridControl
    Friend WithEvents gridFixedLayouts As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents pivGridAnalysisBI As DevExpress.XtraPivotGrid.PivotGridControl
    Friend WithEvents chartAnalysisBI As DevExpress.XtraCharts.ChartControl
    Friend WithEvents NameColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents NameColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents barBtnClose As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_save_as As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_save_layout As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_chart_wizard As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_print As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_Export As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_documents As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BM As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents pb_layout_add As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_layout_delete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_layout_show As DevExpress.XtraBars.BarButtonItem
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
    Friend WithEvents splitContainerAnalysisBI As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents v As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents FilterPopupContainer As DevExpress.XtraBars.PopupControlContainer
    Friend WithEvents Filter As ObdaBex.Workspace.ElreVexFilterControl
    Friend WithEvents BarCheckItem1 As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents BarCheckItem2 As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents check_pivotgrid_visible As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents check_chart_visible As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents check_orientation As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents check_chart_selection As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents pb_layout_edit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents StandaloneBarDockControl1 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents dockPanelLayouts As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents Bar4 As DevExpress.XtraBars.Bar
    Friend WithEvents StandaloneBarDockControl2 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents lbl_LayoutName As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents check_table_visible As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents tabCtrl As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tabPivot As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabTable As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents gridTable As DevExpress.XtraGrid.GridControl
    Friend WithEvents viewTable As DevExpress.XtraGrid.Views.Grid.GridView
End Class
