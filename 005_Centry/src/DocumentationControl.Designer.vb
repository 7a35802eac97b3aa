<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DocumentationControl
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.BM = New DevExpress.XtraBars.BarManager(Me.components)
        Me.MainMenu = New DevExpress.XtraBars.Bar()
        Me.pb_documentation_new = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_documentation_edit = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_documentation_delete = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_documentation_refresh = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_documentation_print = New DevExpress.XtraBars.BarButtonItem()
        Me.StandaloneBarDockControl1 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.pb_menu_open = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_delete = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_accept = New DevExpress.XtraBars.BarButtonItem()
        Me.DocumentationGrid = New DevExpress.XtraGrid.GridControl()
        Me.DocumentationView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn53 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn52 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.popupOptions = New DevExpress.XtraBars.PopupMenu(Me.components)
        CType(Me.BM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DocumentationGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DocumentationView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.popupOptions, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BM
        '
        Me.BM.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.MainMenu})
        Me.BM.DockControls.Add(Me.barDockControlTop)
        Me.BM.DockControls.Add(Me.barDockControlBottom)
        Me.BM.DockControls.Add(Me.barDockControlLeft)
        Me.BM.DockControls.Add(Me.barDockControlRight)
        Me.BM.DockControls.Add(Me.StandaloneBarDockControl1)
        Me.BM.Form = Me
        Me.BM.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.pb_documentation_new, Me.pb_documentation_edit, Me.pb_documentation_delete, Me.pb_documentation_refresh, Me.pb_documentation_print, Me.pb_menu_open, Me.pb_menu_delete, Me.pb_menu_accept})
        Me.BM.MaxItemId = 8
        '
        'MainMenu
        '
        Me.MainMenu.BarName = "MainMenu"
        Me.MainMenu.DockCol = 0
        Me.MainMenu.DockRow = 0
        Me.MainMenu.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.MainMenu.FloatLocation = New System.Drawing.Point(74, 143)
        Me.MainMenu.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.pb_documentation_new), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_documentation_edit), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_documentation_delete), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_documentation_refresh), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_documentation_print)})
        Me.MainMenu.OptionsBar.AllowQuickCustomization = False
        Me.MainMenu.OptionsBar.DisableClose = True
        Me.MainMenu.OptionsBar.DisableCustomization = True
        Me.MainMenu.OptionsBar.DrawDragBorder = False
        Me.MainMenu.OptionsBar.UseWholeRow = True
        Me.MainMenu.StandaloneBarDockControl = Me.StandaloneBarDockControl1
        Me.MainMenu.Text = "MainMenu"
        '
        'pb_documentation_new
        '
        Me.pb_documentation_new.Caption = "Nova dokumentacija"
        Me.pb_documentation_new.Enabled = False
        Me.pb_documentation_new.Glyph = Global.Centry.My.Resources.Resources.document_add_16
        Me.pb_documentation_new.Id = 0
        Me.pb_documentation_new.Name = "pb_documentation_new"
        Me.pb_documentation_new.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'pb_documentation_edit
        '
        Me.pb_documentation_edit.Caption = "Izmjeni dokumentaciju"
        Me.pb_documentation_edit.Enabled = False
        Me.pb_documentation_edit.Glyph = Global.Centry.My.Resources.Resources.document_edit_16
        Me.pb_documentation_edit.Id = 1
        Me.pb_documentation_edit.Name = "pb_documentation_edit"
        Me.pb_documentation_edit.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'pb_documentation_delete
        '
        Me.pb_documentation_delete.Caption = "Obriši dokumentaciju"
        Me.pb_documentation_delete.Enabled = False
        Me.pb_documentation_delete.Glyph = Global.Centry.My.Resources.Resources.document_delete_16
        Me.pb_documentation_delete.Id = 2
        Me.pb_documentation_delete.Name = "pb_documentation_delete"
        Me.pb_documentation_delete.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'pb_documentation_refresh
        '
        Me.pb_documentation_refresh.Caption = "Osvježi"
        Me.pb_documentation_refresh.Enabled = False
        Me.pb_documentation_refresh.Glyph = Global.Centry.My.Resources.Resources.refresh_16
        Me.pb_documentation_refresh.Id = 3
        Me.pb_documentation_refresh.Name = "pb_documentation_refresh"
        Me.pb_documentation_refresh.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'pb_documentation_print
        '
        Me.pb_documentation_print.Caption = "Ispis"
        Me.pb_documentation_print.Glyph = Global.Centry.My.Resources.Resources.printer_16
        Me.pb_documentation_print.Id = 4
        Me.pb_documentation_print.Name = "pb_documentation_print"
        Me.pb_documentation_print.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'StandaloneBarDockControl1
        '
        Me.StandaloneBarDockControl1.AutoSize = True
        Me.StandaloneBarDockControl1.CausesValidation = False
        Me.StandaloneBarDockControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl1.Location = New System.Drawing.Point(0, 0)
        Me.StandaloneBarDockControl1.Name = "StandaloneBarDockControl1"
        Me.StandaloneBarDockControl1.Size = New System.Drawing.Size(900, 31)
        Me.StandaloneBarDockControl1.Text = "StandaloneBarDockControl1"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(900, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 478)
        Me.barDockControlBottom.Size = New System.Drawing.Size(900, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 478)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(900, 0)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 478)
        '
        'pb_menu_open
        '
        Me.pb_menu_open.Caption = "Otvori"
        Me.pb_menu_open.Id = 5
        Me.pb_menu_open.Name = "pb_menu_open"
        '
        'pb_menu_delete
        '
        Me.pb_menu_delete.Caption = "Obriši"
        Me.pb_menu_delete.Id = 6
        Me.pb_menu_delete.Name = "pb_menu_delete"
        '
        'pb_menu_accept
        '
        Me.pb_menu_accept.Caption = "Prihvati"
        Me.pb_menu_accept.Id = 7
        Me.pb_menu_accept.Name = "pb_menu_accept"
        '
        'DocumentationGrid
        '
        Me.DocumentationGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DocumentationGrid.Location = New System.Drawing.Point(0, 31)
        Me.DocumentationGrid.MainView = Me.DocumentationView
        Me.DocumentationGrid.Name = "DocumentationGrid"
        Me.DocumentationGrid.Size = New System.Drawing.Size(900, 447)
        Me.DocumentationGrid.TabIndex = 15
        Me.DocumentationGrid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.DocumentationView})
        '
        'DocumentationView
        '
        Me.DocumentationView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn53, Me.GridColumn52})
        Me.DocumentationView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.DocumentationView.GridControl = Me.DocumentationGrid
        Me.DocumentationView.Name = "DocumentationView"
        Me.DocumentationView.OptionsBehavior.Editable = False
        Me.DocumentationView.OptionsBehavior.ReadOnly = True
        Me.DocumentationView.OptionsCustomization.AllowFilter = False
        Me.DocumentationView.OptionsFilter.AllowColumnMRUFilterList = False
        Me.DocumentationView.OptionsFilter.AllowFilterEditor = False
        Me.DocumentationView.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.DocumentationView.OptionsFilter.AllowMRUFilterList = False
        Me.DocumentationView.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.DocumentationView.OptionsView.EnableAppearanceEvenRow = True
        Me.DocumentationView.OptionsView.EnableAppearanceOddRow = True
        Me.DocumentationView.OptionsView.ShowGroupPanel = False
        Me.DocumentationView.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumn52, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Vrsta dokumenta"
        Me.GridColumn1.FieldName = "documentation_type_name"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.OptionsColumn.ReadOnly = True
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 584
        '
        'GridColumn53
        '
        Me.GridColumn53.Caption = "Prihvaćeno"
        Me.GridColumn53.FieldName = "accepted"
        Me.GridColumn53.Name = "GridColumn53"
        Me.GridColumn53.OptionsColumn.AllowEdit = False
        Me.GridColumn53.OptionsColumn.ReadOnly = True
        Me.GridColumn53.Visible = True
        Me.GridColumn53.VisibleIndex = 1
        Me.GridColumn53.Width = 200
        '
        'GridColumn52
        '
        Me.GridColumn52.Caption = "Datum prihvaćanja"
        Me.GridColumn52.DisplayFormat.FormatString = "dd.MM.yyyy"
        Me.GridColumn52.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn52.FieldName = "accepted_date"
        Me.GridColumn52.Name = "GridColumn52"
        Me.GridColumn52.OptionsColumn.AllowEdit = False
        Me.GridColumn52.OptionsColumn.FixedWidth = True
        Me.GridColumn52.OptionsColumn.ReadOnly = True
        Me.GridColumn52.Visible = True
        Me.GridColumn52.VisibleIndex = 2
        Me.GridColumn52.Width = 200
        '
        'popupOptions
        '
        Me.popupOptions.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_open), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_delete), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_accept)})
        Me.popupOptions.Manager = Me.BM
        Me.popupOptions.Name = "popupOptions"
        '
        'DocumentationControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.DocumentationGrid)
        Me.Controls.Add(Me.StandaloneBarDockControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "DocumentationControl"
        Me.Size = New System.Drawing.Size(900, 478)
        CType(Me.BM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DocumentationGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DocumentationView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.popupOptions, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BM As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents StandaloneBarDockControl1 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents pb_documentation_new As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_documentation_edit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_documentation_delete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_documentation_refresh As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents MainMenu As DevExpress.XtraBars.Bar
    Friend WithEvents DocumentationGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents DocumentationView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn52 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn53 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents pb_documentation_print As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents pb_menu_open As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_menu_delete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_menu_accept As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents popupOptions As DevExpress.XtraBars.PopupMenu

End Class
