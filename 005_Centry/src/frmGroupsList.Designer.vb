<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGroupsList
    Inherits DevExpress.XtraEditors.XtraForm

    'Form je zamijenio Dispose za čišćenje liste komponenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Potrebno za Dizajner Windows Obrazaca
    Private components As System.ComponentModel.IContainer

    'NAPOMENA: slijedeća procedura je potrebna za Dizajner Windows Obrazaca
    'Može se izmijeniti koristeći Dizajner Windows Obrazaca.  
    'Nemojte mijenjati kod prikazan u uređivaču koda.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ElreVexFilterField1 As ObdaBex.Workspace.Classes.ElreVexFilterField = New ObdaBex.Workspace.Classes.ElreVexFilterField()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGroupsList))
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.barBtnClose = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_new = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_edit = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_delete = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_app_function = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_print = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.contextMenuNewGroup = New DevExpress.XtraBars.BarButtonItem()
        Me.contextMenuUpdateGroup = New DevExpress.XtraBars.BarButtonItem()
        Me.contextMenuGroupPrint = New DevExpress.XtraBars.BarButtonItem()
        Me.Grid = New DevExpress.XtraGrid.GridControl()
        Me.View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ElreVexGroupControl1 = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.SearchFilter = New ObdaBex.Workspace.ElreVexFilterControl()
        Me.viewPopUpMenu = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.ElreVexLabelControl4 = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.ElreVexPanelControl1 = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ElreVexGridSupportControl1 = New Centry.GridSupportControl()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexGroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexGroupControl1.SuspendLayout()
        CType(Me.viewPopUpMenu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexPanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexPanelControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.pb_new, Me.pb_edit, Me.pb_delete, Me.pb_print, Me.contextMenuNewGroup, Me.contextMenuUpdateGroup, Me.contextMenuGroupPrint, Me.barBtnClose, Me.pb_app_function})
        Me.BarManager1.MaxItemId = 9
        '
        'Bar1
        '
        Me.Bar1.BarName = "Tools"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.FloatLocation = New System.Drawing.Point(56, 136)
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.barBtnClose, DevExpress.XtraBars.BarItemPaintStyle.CaptionInMenu), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_new, True), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_edit), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_delete), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_app_function), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_print, True)})
        Me.Bar1.OptionsBar.AllowQuickCustomization = False
        Me.Bar1.OptionsBar.DisableCustomization = True
        Me.Bar1.OptionsBar.DrawDragBorder = False
        Me.Bar1.OptionsBar.MultiLine = True
        Me.Bar1.OptionsBar.UseWholeRow = True
        Me.Bar1.Text = "Tools"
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
        Me.pb_new.Caption = "Nova grupa"
        Me.pb_new.Glyph = My.Resources.Resources.group_add_32
        Me.pb_new.Id = 0
        Me.pb_new.Name = "pb_new"
        Me.pb_new.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionInMenu
        '
        'pb_edit
        '
        Me.pb_edit.Caption = "Ažuriraj grupu"
        Me.pb_edit.Glyph = My.Resources.Resources.group_edit_32
        Me.pb_edit.Id = 1
        Me.pb_edit.Name = "pb_edit"
        Me.pb_edit.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionInMenu
        '
        'pb_delete
        '
        Me.pb_delete.Caption = "Obriši grupu"
        Me.pb_delete.Glyph = My.Resources.Resources.group_remove_32
        Me.pb_delete.Id = 2
        Me.pb_delete.Name = "pb_delete"
        Me.pb_delete.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionInMenu
        '
        'pb_app_function
        '
        Me.pb_app_function.Caption = "Aplikativne funkcije"
        Me.pb_app_function.Glyph = My.Resources.Resources.branch_element_32
        Me.pb_app_function.Id = 8
        Me.pb_app_function.Name = "pb_app_function"
        Me.pb_app_function.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionInMenu
        '
        'pb_print
        '
        Me.pb_print.Caption = "Ispis"
        Me.pb_print.Glyph = My.Resources.Resources.printer_32
        Me.pb_print.Id = 3
        Me.pb_print.Name = "pb_print"
        Me.pb_print.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionInMenu
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(5, 5)
        Me.barDockControlTop.Size = New System.Drawing.Size(981, 47)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(5, 592)
        Me.barDockControlBottom.Size = New System.Drawing.Size(981, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(5, 52)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 540)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(986, 52)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 540)
        '
        'contextMenuNewGroup
        '
        Me.contextMenuNewGroup.Caption = "Nova grupa"
        Me.contextMenuNewGroup.Glyph = My.Resources.Resources.group_add_16
        Me.contextMenuNewGroup.Id = 4
        Me.contextMenuNewGroup.Name = "contextMenuNewGroup"
        '
        'contextMenuUpdateGroup
        '
        Me.contextMenuUpdateGroup.Caption = "Ažuriraj grupu"
        Me.contextMenuUpdateGroup.Glyph = My.Resources.Resources.group_edit_16
        Me.contextMenuUpdateGroup.Id = 5
        Me.contextMenuUpdateGroup.Name = "contextMenuUpdateGroup"
        '
        'contextMenuGroupPrint
        '
        Me.contextMenuGroupPrint.Caption = "Ispis"
        Me.contextMenuGroupPrint.Glyph = My.Resources.Resources.printer_16
        Me.contextMenuGroupPrint.Id = 6
        Me.contextMenuGroupPrint.Name = "contextMenuGroupPrint"
        '
        'Grid
        '
        Me.Grid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Grid.Location = New System.Drawing.Point(5, 195)
        Me.Grid.MainView = Me.View
        Me.Grid.MenuManager = Me.BarManager1
        Me.Grid.Name = "Grid"
        Me.Grid.Size = New System.Drawing.Size(981, 397)
        Me.Grid.TabIndex = 5
        Me.Grid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.View})
        '
        'View
        '
        Me.View.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn3, Me.GridColumn1})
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
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Naziv"
        Me.GridColumn1.FieldName = "name"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 759
        '
        'ElreVexGroupControl1
        '
        Me.ElreVexGroupControl1.Controls.Add(Me.ElreVexGridSupportControl1)
        Me.ElreVexGroupControl1.Controls.Add(Me.SearchFilter)
        Me.ElreVexGroupControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.ElreVexGroupControl1.Location = New System.Drawing.Point(5, 98)
        Me.ElreVexGroupControl1.Name = "ElreVexGroupControl1"
        Me.ElreVexGroupControl1.Padding = New System.Windows.Forms.Padding(5)
        Me.ElreVexGroupControl1.Size = New System.Drawing.Size(981, 92)
        Me.ElreVexGroupControl1.TabIndex = 24
        Me.ElreVexGroupControl1.Text = "Pretraga"
        '
        'SearchFilter
        '
        Me.SearchFilter.ElreVexDatabaseLayer = Nothing
        Me.SearchFilter.ElreVexFilterColumns = CType(1, Byte)
        ElreVexFilterField1.Caption = "Naziv"
        ElreVexFilterField1.ChooserCustomDisplayField = ""
        ElreVexFilterField1.ChooserCustomPrimaryKey = ""
        ElreVexFilterField1.ChooserCustomQuery = Nothing
        ElreVexFilterField1.ChooserCustomTableName = ""
        ElreVexFilterField1.ChooserDataTable = ObdaBex.Workspace.Enumerators.ElreVexDataTableType.Custom
        ElreVexFilterField1.ChooserDropDownSize = New System.Drawing.Size(0, 0)
        ElreVexFilterField1.ChooserShowGridHeader = False
        ElreVexFilterField1.ColumnType = ObdaBex.Database.Types.DatabaseLayerDBType.String
        ElreVexFilterField1.Compare1 = ObdaBex.Workspace.Enumerators.ElreVexFilterCompareType.LikeX
        ElreVexFilterField1.Compare2 = ObdaBex.Workspace.Enumerators.ElreVexFilterCompareType.Equal
        ElreVexFilterField1.FieldName = "name"
        ElreVexFilterField1.FilterType = ObdaBex.Workspace.Enumerators.ElreVexFilterColumnType.Text
        ElreVexFilterField1.Format = Nothing
        ElreVexFilterField1.Level = ObdaBex.Workspace.Enumerators.ElreVexFilterLevelType.Level0
        ElreVexFilterField1.NumberDecimals = 0
        ElreVexFilterField1.Visible = True
        ElreVexFilterField1.Width = 200
        Me.SearchFilter.ElreVexFilterFields.Add(ElreVexFilterField1)
        Me.SearchFilter.ElreVexSearchPanelBorderVisible = False
        Me.SearchFilter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SearchFilter.Location = New System.Drawing.Point(7, 25)
        Me.SearchFilter.Name = "SearchFilter"
        Me.SearchFilter.Size = New System.Drawing.Size(967, 60)
        Me.SearchFilter.TabIndex = 0
        '
        'viewPopUpMenu
        '
        Me.viewPopUpMenu.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.contextMenuNewGroup), New DevExpress.XtraBars.LinkPersistInfo(Me.contextMenuUpdateGroup), New DevExpress.XtraBars.LinkPersistInfo(Me.contextMenuGroupPrint, True)})
        Me.viewPopUpMenu.Manager = Me.BarManager1
        Me.viewPopUpMenu.Name = "viewPopUpMenu"
        '
        'ElreVexLabelControl4
        '
        Me.ElreVexLabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ElreVexLabelControl4.Location = New System.Drawing.Point(7, 6)
        Me.ElreVexLabelControl4.Name = "ElreVexLabelControl4"
        Me.ElreVexLabelControl4.Size = New System.Drawing.Size(72, 33)
        Me.ElreVexLabelControl4.TabIndex = 209
        Me.ElreVexLabelControl4.Text = "Grupe"
        '
        'ElreVexPanelControl1
        '
        Me.ElreVexPanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ElreVexPanelControl1.Controls.Add(Me.ElreVexLabelControl4)
        Me.ElreVexPanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.ElreVexPanelControl1.Location = New System.Drawing.Point(5, 52)
        Me.ElreVexPanelControl1.Name = "ElreVexPanelControl1"
        Me.ElreVexPanelControl1.Size = New System.Drawing.Size(981, 46)
        Me.ElreVexPanelControl1.TabIndex = 210
        '
        'Panel1
        '
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(5, 190)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(981, 5)
        Me.Panel1.TabIndex = 211
        '
        'ElreVexGridSupportControl1
        '
        Me.ElreVexGridSupportControl1.AllowFocus = False
        Me.ElreVexGridSupportControl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ElreVexGridSupportControl1.ElreVexGridSource = Me.Grid
        Me.ElreVexGridSupportControl1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ElreVexGridSupportControl1.Image = CType(resources.GetObject("ElreVexGridSupportControl1.Image"), System.Drawing.Image)
        Me.ElreVexGridSupportControl1.Location = New System.Drawing.Point(909, 63)
        Me.ElreVexGridSupportControl1.Name = "ElreVexGridSupportControl1"
        Me.ElreVexGridSupportControl1.Size = New System.Drawing.Size(62, 23)
        Me.ElreVexGridSupportControl1.TabIndex = 12
        '
        'frmGroupsList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(991, 597)
        Me.Controls.Add(Me.Grid)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ElreVexGroupControl1)
        Me.Controls.Add(Me.ElreVexPanelControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "frmGroupsList"
        Me.Padding = New System.Windows.Forms.Padding(5)
        Me.Text = "Grupe"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexGroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexGroupControl1.ResumeLayout(False)
        CType(Me.viewPopUpMenu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexPanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexPanelControl1.ResumeLayout(False)
        Me.ElreVexPanelControl1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents pb_new As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_edit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_delete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_print As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents Grid As DevExpress.XtraGrid.GridControl
    Friend WithEvents View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ElreVexGroupControl1 As ObdaBex.Workspace.ElreVexGroupControl
    Friend WithEvents SearchFilter As ObdaBex.Workspace.ElreVexFilterControl
    Friend WithEvents contextMenuNewGroup As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents contextMenuUpdateGroup As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents contextMenuGroupPrint As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents viewPopUpMenu As DevExpress.XtraBars.PopupMenu
    Friend WithEvents barBtnClose As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ElreVexPanelControl1 As ObdaBex.Workspace.ElreVexPanelControl
    Friend WithEvents ElreVexLabelControl4 As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents Panel1 As Panel
    Friend WithEvents pb_app_function As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ElreVexGridSupportControl1 As GridSupportControl
End Class
