<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImportList
    Inherits ObdaBex.Workspace.ElreVexSearchForm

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
        Dim ElreVexFilterField1 As ObdaBex.Workspace.Classes.ElreVexFilterField = New ObdaBex.Workspace.Classes.ElreVexFilterField()
        Dim ElreVexFilterField2 As ObdaBex.Workspace.Classes.ElreVexFilterField = New ObdaBex.Workspace.Classes.ElreVexFilterField()
        Dim ElreVexFilterField3 As ObdaBex.Workspace.Classes.ElreVexFilterField = New ObdaBex.Workspace.Classes.ElreVexFilterField()
        Dim ElreVexFilterField4 As ObdaBex.Workspace.Classes.ElreVexFilterField = New ObdaBex.Workspace.Classes.ElreVexFilterField()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmImportList))
        Me.ElreVexLabelControl4 = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.ElreVexPanelControl1 = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.SearchFilter = New ObdaBex.Workspace.ElreVexFilterControl()
        Me.ElreVexGroupControl1 = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.ElreVexGridSupportControl1 = New Centry.GridSupportControl()
        Me.Grid = New DevExpress.XtraGrid.GridControl()
        Me.View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.BM = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.barBtnClose = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_new = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_edit = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_delete = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnImport = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_print = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.contextMenuNewProc = New DevExpress.XtraBars.BarButtonItem()
        Me.contextMenuUpdateProc = New DevExpress.XtraBars.BarButtonItem()
        Me.contextMenuProcPrint = New DevExpress.XtraBars.BarButtonItem()
        Me.contextMenuProcImport = New DevExpress.XtraBars.BarButtonItem()
        CType(Me.ElreVexPanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexPanelControl1.SuspendLayout()
        CType(Me.ElreVexGroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexGroupControl1.SuspendLayout()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BM, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ElreVexLabelControl4
        '
        Me.ElreVexLabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ElreVexLabelControl4.Location = New System.Drawing.Point(7, 6)
        Me.ElreVexLabelControl4.Name = "ElreVexLabelControl4"
        Me.ElreVexLabelControl4.Size = New System.Drawing.Size(182, 33)
        Me.ElreVexLabelControl4.TabIndex = 209
        Me.ElreVexLabelControl4.Text = "Lista importova"
        '
        'ElreVexPanelControl1
        '
        Me.ElreVexPanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ElreVexPanelControl1.Controls.Add(Me.ElreVexLabelControl4)
        Me.ElreVexPanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.ElreVexPanelControl1.Location = New System.Drawing.Point(0, 47)
        Me.ElreVexPanelControl1.Name = "ElreVexPanelControl1"
        Me.ElreVexPanelControl1.Size = New System.Drawing.Size(1259, 46)
        Me.ElreVexPanelControl1.TabIndex = 212
        '
        'SearchFilter
        '
        Me.SearchFilter.ElreVexDatabaseLayer = Nothing
        Me.SearchFilter.ElreVexFilterColumns = 1
        ElreVexFilterField1.Caption = "Opis"
        ElreVexFilterField1.ChooserCustomDisplayField = ""
        ElreVexFilterField1.ChooserCustomPrimaryKey = ""
        ElreVexFilterField1.ChooserCustomQuery = Nothing
        ElreVexFilterField1.ChooserCustomTableName = ""
        ElreVexFilterField1.ChooserDataTable = ObdaBex.Workspace.Enumerators.ElreVexDataTableType.Custom
        ElreVexFilterField1.ChooserDropDownSize = New System.Drawing.Size(0, 0)
        ElreVexFilterField1.ChooserShowGridHeader = False
        ElreVexFilterField1.ColumnType = ObdaBex.Database.Types.DatabaseLayerDBType.String
        ElreVexFilterField1.Compare1 = ObdaBex.Workspace.Enumerators.ElreVexFilterCompareType.XLikeX
        ElreVexFilterField1.Compare2 = ObdaBex.Workspace.Enumerators.ElreVexFilterCompareType.Equal
        ElreVexFilterField1.FieldName = "di.description"
        ElreVexFilterField1.FilterType = ObdaBex.Workspace.Enumerators.ElreVexFilterColumnType.Text
        ElreVexFilterField1.Format = Nothing
        ElreVexFilterField1.Level = ObdaBex.Workspace.Enumerators.ElreVexFilterLevelType.Level0
        ElreVexFilterField1.NumberDecimals = 0
        ElreVexFilterField1.Visible = True
        ElreVexFilterField1.Width = 200
        ElreVexFilterField2.Caption = "Datum"
        ElreVexFilterField2.ChooserCustomDisplayField = ""
        ElreVexFilterField2.ChooserCustomPrimaryKey = ""
        ElreVexFilterField2.ChooserCustomQuery = Nothing
        ElreVexFilterField2.ChooserCustomTableName = ""
        ElreVexFilterField2.ChooserDataTable = ObdaBex.Workspace.Enumerators.ElreVexDataTableType.Custom
        ElreVexFilterField2.ChooserDropDownSize = New System.Drawing.Size(0, 0)
        ElreVexFilterField2.ChooserShowGridHeader = False
        ElreVexFilterField2.ColumnType = ObdaBex.Database.Types.DatabaseLayerDBType.DateTime
        ElreVexFilterField2.Compare1 = ObdaBex.Workspace.Enumerators.ElreVexFilterCompareType.Greater
        ElreVexFilterField2.Compare2 = ObdaBex.Workspace.Enumerators.ElreVexFilterCompareType.Less
        ElreVexFilterField2.FieldName = "di.time_stamp"
        ElreVexFilterField2.FilterType = ObdaBex.Workspace.Enumerators.ElreVexFilterColumnType.Date
        ElreVexFilterField2.Format = Nothing
        ElreVexFilterField2.Level = ObdaBex.Workspace.Enumerators.ElreVexFilterLevelType.Level0
        ElreVexFilterField2.NumberDecimals = 0
        ElreVexFilterField2.RangedValue = True
        ElreVexFilterField2.Visible = True
        ElreVexFilterField2.Width = 100
        ElreVexFilterField3.Caption = "Importna procedura"
        ElreVexFilterField3.ChooserCustomDisplayField = ""
        ElreVexFilterField3.ChooserCustomPrimaryKey = ""
        ElreVexFilterField3.ChooserCustomQuery = Nothing
        ElreVexFilterField3.ChooserCustomTableName = ""
        ElreVexFilterField3.ChooserDataTable = ObdaBex.Workspace.Enumerators.ElreVexDataTableType.Custom
        ElreVexFilterField3.ChooserDropDownSize = New System.Drawing.Size(0, 0)
        ElreVexFilterField3.ChooserShowGridHeader = False
        ElreVexFilterField3.ColumnType = ObdaBex.Database.Types.DatabaseLayerDBType.String
        ElreVexFilterField3.Compare1 = ObdaBex.Workspace.Enumerators.ElreVexFilterCompareType.XLikeX
        ElreVexFilterField3.Compare2 = ObdaBex.Workspace.Enumerators.ElreVexFilterCompareType.Equal
        ElreVexFilterField3.FieldName = "id.name"
        ElreVexFilterField3.FilterType = ObdaBex.Workspace.Enumerators.ElreVexFilterColumnType.Text
        ElreVexFilterField3.Format = Nothing
        ElreVexFilterField3.Level = ObdaBex.Workspace.Enumerators.ElreVexFilterLevelType.Level0
        ElreVexFilterField3.NumberDecimals = 0
        ElreVexFilterField3.Visible = True
        ElreVexFilterField3.Width = 200
        ElreVexFilterField4.Caption = "Login"
        ElreVexFilterField4.ChooserCustomDisplayField = Nothing
        ElreVexFilterField4.ChooserCustomPrimaryKey = Nothing
        ElreVexFilterField4.ChooserCustomQuery = Nothing
        ElreVexFilterField4.ChooserCustomTableName = Nothing
        ElreVexFilterField4.ChooserDataTable = ObdaBex.Workspace.Enumerators.ElreVexDataTableType.Custom
        ElreVexFilterField4.ChooserDropDownSize = New System.Drawing.Size(0, 0)
        ElreVexFilterField4.ChooserShowGridHeader = False
        ElreVexFilterField4.ColumnType = ObdaBex.Database.Types.DatabaseLayerDBType.String
        ElreVexFilterField4.Compare1 = ObdaBex.Workspace.Enumerators.ElreVexFilterCompareType.XLikeX
        ElreVexFilterField4.Compare2 = ObdaBex.Workspace.Enumerators.ElreVexFilterCompareType.Equal
        ElreVexFilterField4.FieldName = "us.display_name"
        ElreVexFilterField4.FilterType = ObdaBex.Workspace.Enumerators.ElreVexFilterColumnType.Text
        ElreVexFilterField4.Format = Nothing
        ElreVexFilterField4.Level = ObdaBex.Workspace.Enumerators.ElreVexFilterLevelType.Level0
        ElreVexFilterField4.NumberDecimals = 0
        ElreVexFilterField4.Visible = True
        ElreVexFilterField4.Width = 100
        Me.SearchFilter.ElreVexFilterFields.Add(ElreVexFilterField1)
        Me.SearchFilter.ElreVexFilterFields.Add(ElreVexFilterField2)
        Me.SearchFilter.ElreVexFilterFields.Add(ElreVexFilterField3)
        Me.SearchFilter.ElreVexFilterFields.Add(ElreVexFilterField4)
        Me.SearchFilter.ElreVexSearchPanelBorderVisible = False
        Me.SearchFilter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SearchFilter.Location = New System.Drawing.Point(7, 25)
        Me.SearchFilter.Name = "SearchFilter"
        Me.SearchFilter.Size = New System.Drawing.Size(1245, 92)
        Me.SearchFilter.TabIndex = 0
        '
        'ElreVexGroupControl1
        '
        Me.ElreVexGroupControl1.Controls.Add(Me.ElreVexGridSupportControl1)
        Me.ElreVexGroupControl1.Controls.Add(Me.SearchFilter)
        Me.ElreVexGroupControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.ElreVexGroupControl1.Location = New System.Drawing.Point(0, 93)
        Me.ElreVexGroupControl1.Name = "ElreVexGroupControl1"
        Me.ElreVexGroupControl1.Padding = New System.Windows.Forms.Padding(5)
        Me.ElreVexGroupControl1.Size = New System.Drawing.Size(1259, 124)
        Me.ElreVexGroupControl1.TabIndex = 213
        Me.ElreVexGroupControl1.Text = "Pretraga"
        '
        'ElreVexGridSupportControl1
        '
        Me.ElreVexGridSupportControl1.AllowFocus = False
        Me.ElreVexGridSupportControl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ElreVexGridSupportControl1.ElreVexGridSource = Me.Grid
        Me.ElreVexGridSupportControl1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ElreVexGridSupportControl1.Image = CType(resources.GetObject("ElreVexGridSupportControl1.Image"), System.Drawing.Image)
        Me.ElreVexGridSupportControl1.Location = New System.Drawing.Point(1185, 94)
        Me.ElreVexGridSupportControl1.MenuManager = Me.BM
        Me.ElreVexGridSupportControl1.Name = "ElreVexGridSupportControl1"
        Me.ElreVexGridSupportControl1.Size = New System.Drawing.Size(62, 23)
        Me.ElreVexGridSupportControl1.TabIndex = 12
        '
        'Grid
        '
        Me.Grid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Grid.Location = New System.Drawing.Point(0, 217)
        Me.Grid.MainView = Me.View
        Me.Grid.Name = "Grid"
        Me.Grid.Size = New System.Drawing.Size(1259, 361)
        Me.Grid.TabIndex = 214
        Me.Grid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.View, Me.GridView1})
        '
        'View
        '
        Me.View.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn3, Me.GridColumn5, Me.GridColumn2, Me.GridColumn1, Me.GridColumn4})
        Me.View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.View.GridControl = Me.Grid
        Me.View.Name = "View"
        Me.View.OptionsBehavior.Editable = False
        Me.View.OptionsBehavior.ReadOnly = True
        Me.View.OptionsCustomization.AllowFilter = False
        Me.View.OptionsFilter.AllowColumnMRUFilterList = False
        Me.View.OptionsFilter.AllowFilterEditor = False
        Me.View.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.View.OptionsFilter.AllowMRUFilterList = False
        Me.View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.View.OptionsView.ColumnAutoWidth = False
        Me.View.OptionsView.EnableAppearanceEvenRow = True
        Me.View.OptionsView.EnableAppearanceOddRow = True
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "id"
        Me.GridColumn3.FieldName = "id"
        Me.GridColumn3.Name = "GridColumn3"
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Login"
        Me.GridColumn5.FieldName = "display_name"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 0
        Me.GridColumn5.Width = 159
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Datum"
        Me.GridColumn2.DisplayFormat.FormatString = "d"
        Me.GridColumn2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn2.FieldName = "import_datetime"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        Me.GridColumn2.Width = 259
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Opis"
        Me.GridColumn1.FieldName = "import_description"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 2
        Me.GridColumn1.Width = 276
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Importna procedura"
        Me.GridColumn4.FieldName = "procedure_name"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 3
        Me.GridColumn4.Width = 274
        '
        'GridView1
        '
        Me.GridView1.GridControl = Me.Grid
        Me.GridView1.Name = "GridView1"
        '
        'BM
        '
        Me.BM.AllowCustomization = False
        Me.BM.AllowMoveBarOnToolbar = False
        Me.BM.AllowQuickCustomization = False
        Me.BM.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar2})
        Me.BM.DockControls.Add(Me.barDockControlTop)
        Me.BM.DockControls.Add(Me.barDockControlBottom)
        Me.BM.DockControls.Add(Me.barDockControlLeft)
        Me.BM.DockControls.Add(Me.barDockControlRight)
        Me.BM.Form = Me
        Me.BM.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.pb_new, Me.pb_edit, Me.pb_delete, Me.pb_print, Me.contextMenuNewProc, Me.contextMenuUpdateProc, Me.contextMenuProcPrint, Me.barBtnClose, Me.contextMenuProcImport, Me.barBtnImport, Me.BarButtonItem1})
        Me.BM.MaxItemId = 11
        '
        'Bar2
        '
        Me.Bar2.BarName = "Tools"
        Me.Bar2.DockCol = 0
        Me.Bar2.DockRow = 0
        Me.Bar2.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar2.FloatLocation = New System.Drawing.Point(56, 136)
        Me.Bar2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.barBtnClose, DevExpress.XtraBars.BarItemPaintStyle.CaptionInMenu), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.None, False, Me.pb_new, True), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.None, False, Me.pb_edit, False), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.None, False, Me.pb_delete, False), New DevExpress.XtraBars.LinkPersistInfo(CType((DevExpress.XtraBars.BarLinkUserDefines.Caption Or DevExpress.XtraBars.BarLinkUserDefines.PaintStyle), DevExpress.XtraBars.BarLinkUserDefines), Me.barBtnImport, "Import", True, True, False, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.CaptionInMenu), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_print, True), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem1)})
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
        Me.barBtnClose.Glyph = My.Resources.Resources.exit_32
        Me.barBtnClose.Id = 7
        Me.barBtnClose.Name = "barBtnClose"
        '
        'pb_new
        '
        Me.pb_new.Caption = "Nova procedura"
        Me.pb_new.Glyph = My.Resources.Resources.folder_into_add_32
        Me.pb_new.Id = 0
        Me.pb_new.Name = "pb_new"
        Me.pb_new.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionInMenu
        '
        'pb_edit
        '
        Me.pb_edit.Caption = "Ažuriraj proceduru"
        Me.pb_edit.Glyph = My.Resources.Resources.folder_into_edit_321
        Me.pb_edit.Id = 1
        Me.pb_edit.Name = "pb_edit"
        Me.pb_edit.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionInMenu
        '
        'pb_delete
        '
        Me.pb_delete.Caption = "Obriši proceduru"
        Me.pb_delete.Glyph = My.Resources.Resources.folder_into_remove_321
        Me.pb_delete.Id = 2
        Me.pb_delete.Name = "pb_delete"
        Me.pb_delete.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionInMenu
        '
        'barBtnImport
        '
        Me.barBtnImport.Caption = "Import"
        Me.barBtnImport.Glyph = My.Resources.Resources.import_32
        Me.barBtnImport.Id = 9
        Me.barBtnImport.Name = "barBtnImport"
        '
        'pb_print
        '
        Me.pb_print.Caption = "Ispis"
        Me.pb_print.Glyph = My.Resources.Resources.printer_32
        Me.pb_print.Id = 3
        Me.pb_print.Name = "pb_print"
        Me.pb_print.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionInMenu
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Obriši importirane podatke"
        Me.BarButtonItem1.Id = 10
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(1259, 47)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 578)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1259, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 47)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 531)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1259, 47)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 531)
        '
        'contextMenuNewProc
        '
        Me.contextMenuNewProc.Caption = "Nova procedura"
        Me.contextMenuNewProc.Glyph = My.Resources.Resources.folder_into_add_16
        Me.contextMenuNewProc.Id = 4
        Me.contextMenuNewProc.Name = "contextMenuNewProc"
        '
        'contextMenuUpdateProc
        '
        Me.contextMenuUpdateProc.Caption = "Ažuriraj proceduru"
        Me.contextMenuUpdateProc.Glyph = My.Resources.Resources.folder_into_edit_16
        Me.contextMenuUpdateProc.Id = 5
        Me.contextMenuUpdateProc.Name = "contextMenuUpdateProc"
        '
        'contextMenuProcPrint
        '
        Me.contextMenuProcPrint.Caption = "Ispis"
        Me.contextMenuProcPrint.Glyph = My.Resources.Resources.printer_16
        Me.contextMenuProcPrint.Id = 6
        Me.contextMenuProcPrint.Name = "contextMenuProcPrint"
        '
        'contextMenuProcImport
        '
        Me.contextMenuProcImport.Caption = "Import"
        Me.contextMenuProcImport.Glyph = My.Resources.Resources.import_16
        Me.contextMenuProcImport.Id = 8
        Me.contextMenuProcImport.Name = "contextMenuProcImport"
        '
        'frmImportList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1259, 578)
        Me.Controls.Add(Me.Grid)
        Me.Controls.Add(Me.ElreVexGroupControl1)
        Me.Controls.Add(Me.ElreVexPanelControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "frmImportList"
        Me.Text = "frmImportList"
        CType(Me.ElreVexPanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexPanelControl1.ResumeLayout(False)
        Me.ElreVexPanelControl1.PerformLayout()
        CType(Me.ElreVexGroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexGroupControl1.ResumeLayout(False)
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BM, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ElreVexLabelControl4 As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents ElreVexPanelControl1 As ObdaBex.Workspace.ElreVexPanelControl
    Friend WithEvents SearchFilter As ObdaBex.Workspace.ElreVexFilterControl
    Friend WithEvents ElreVexGroupControl1 As ObdaBex.Workspace.ElreVexGroupControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents Grid As DevExpress.XtraGrid.GridControl
    Friend WithEvents View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BM As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents barBtnClose As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_new As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_edit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_delete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barBtnImport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_print As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents contextMenuNewProc As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents contextMenuUpdateProc As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents contextMenuProcPrint As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents contextMenuProcImport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ElreVexGridSupportControl1 As GridSupportControl
End Class
