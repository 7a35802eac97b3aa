<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ActionControl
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
        Me.pb_action_new = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_action_edit = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_action_delete = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_action_refresh = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_action_print = New DevExpress.XtraBars.BarButtonItem()
        Me.StandaloneBarDockControl1 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.ActionGrid = New DevExpress.XtraGrid.GridControl()
        Me.ActionView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn52 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn53 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn54 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridView13 = New DevExpress.XtraGrid.Views.Grid.GridView()
        CType(Me.BM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ActionGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ActionView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView13, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.BM.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.pb_action_new, Me.pb_action_edit, Me.pb_action_delete, Me.pb_action_refresh, Me.pb_action_print})
        Me.BM.MaxItemId = 5
        '
        'MainMenu
        '
        Me.MainMenu.BarName = "MainMenu"
        Me.MainMenu.DockCol = 0
        Me.MainMenu.DockRow = 0
        Me.MainMenu.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.MainMenu.FloatLocation = New System.Drawing.Point(74, 143)
        Me.MainMenu.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.pb_action_new), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_action_edit), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_action_delete), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_action_refresh), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_action_print)})
        Me.MainMenu.OptionsBar.AllowQuickCustomization = False
        Me.MainMenu.OptionsBar.DisableClose = True
        Me.MainMenu.OptionsBar.DisableCustomization = True
        Me.MainMenu.OptionsBar.DrawDragBorder = False
        Me.MainMenu.OptionsBar.UseWholeRow = True
        Me.MainMenu.StandaloneBarDockControl = Me.StandaloneBarDockControl1
        Me.MainMenu.Text = "MainMenu"
        '
        'pb_action_new
        '
        Me.pb_action_new.Caption = "Nova radnja"
        Me.pb_action_new.Enabled = False
        Me.pb_action_new.Glyph = My.Resources.Resources.document_add_16
        Me.pb_action_new.Id = 0
        Me.pb_action_new.Name = "pb_action_new"
        Me.pb_action_new.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'pb_action_edit
        '
        Me.pb_action_edit.Caption = "Izmjeni radnju"
        Me.pb_action_edit.Enabled = False
        Me.pb_action_edit.Glyph = My.Resources.Resources.document_edit_16
        Me.pb_action_edit.Id = 1
        Me.pb_action_edit.Name = "pb_action_edit"
        Me.pb_action_edit.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'pb_action_delete
        '
        Me.pb_action_delete.Caption = "Obriši radnju"
        Me.pb_action_delete.Enabled = False
        Me.pb_action_delete.Glyph = My.Resources.Resources.document_delete_16
        Me.pb_action_delete.Id = 2
        Me.pb_action_delete.Name = "pb_action_delete"
        Me.pb_action_delete.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'pb_action_refresh
        '
        Me.pb_action_refresh.Caption = "Osvježi"
        Me.pb_action_refresh.Enabled = False
        Me.pb_action_refresh.Glyph = My.Resources.Resources.refresh_16
        Me.pb_action_refresh.Id = 3
        Me.pb_action_refresh.Name = "pb_action_refresh"
        Me.pb_action_refresh.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'pb_action_print
        '
        Me.pb_action_print.Caption = "Ispis"
        Me.pb_action_print.Glyph = My.Resources.Resources.printer_16
        Me.pb_action_print.Id = 4
        Me.pb_action_print.Name = "pb_action_print"
        Me.pb_action_print.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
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
        'ActionGrid
        '
        Me.ActionGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ActionGrid.Location = New System.Drawing.Point(0, 31)
        Me.ActionGrid.MainView = Me.ActionView
        Me.ActionGrid.Name = "ActionGrid"
        Me.ActionGrid.Size = New System.Drawing.Size(900, 447)
        Me.ActionGrid.TabIndex = 15
        Me.ActionGrid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.ActionView, Me.GridView13})
        '
        'ActionView
        '
        Me.ActionView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn52, Me.GridColumn53, Me.GridColumn54, Me.GridColumn1})
        Me.ActionView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.ActionView.GridControl = Me.ActionGrid
        Me.ActionView.Name = "ActionView"
        Me.ActionView.OptionsBehavior.Editable = False
        Me.ActionView.OptionsBehavior.ReadOnly = True
        Me.ActionView.OptionsCustomization.AllowFilter = False
        Me.ActionView.OptionsFilter.AllowColumnMRUFilterList = False
        Me.ActionView.OptionsFilter.AllowFilterEditor = False
        Me.ActionView.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.ActionView.OptionsFilter.AllowMRUFilterList = False
        Me.ActionView.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.ActionView.OptionsView.EnableAppearanceEvenRow = True
        Me.ActionView.OptionsView.EnableAppearanceOddRow = True
        Me.ActionView.OptionsView.ShowGroupPanel = False
        Me.ActionView.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumn52, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'GridColumn52
        '
        Me.GridColumn52.Caption = "Datum"
        Me.GridColumn52.DisplayFormat.FormatString = "dd.MM.yyyy"
        Me.GridColumn52.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn52.FieldName = "action_date"
        Me.GridColumn52.Name = "GridColumn52"
        Me.GridColumn52.OptionsColumn.AllowEdit = False
        Me.GridColumn52.OptionsColumn.FixedWidth = True
        Me.GridColumn52.OptionsColumn.ReadOnly = True
        Me.GridColumn52.Visible = True
        Me.GridColumn52.VisibleIndex = 0
        Me.GridColumn52.Width = 80
        '
        'GridColumn53
        '
        Me.GridColumn53.Caption = "Radnja"
        Me.GridColumn53.FieldName = "action_full_name"
        Me.GridColumn53.Name = "GridColumn53"
        Me.GridColumn53.OptionsColumn.AllowEdit = False
        Me.GridColumn53.OptionsColumn.ReadOnly = True
        Me.GridColumn53.Visible = True
        Me.GridColumn53.VisibleIndex = 1
        Me.GridColumn53.Width = 170
        '
        'GridColumn54
        '
        Me.GridColumn54.Caption = "Djelatnik"
        Me.GridColumn54.FieldName = "user_display_name"
        Me.GridColumn54.Name = "GridColumn54"
        Me.GridColumn54.OptionsColumn.AllowEdit = False
        Me.GridColumn54.OptionsColumn.FixedWidth = True
        Me.GridColumn54.OptionsColumn.ReadOnly = True
        Me.GridColumn54.Visible = True
        Me.GridColumn54.VisibleIndex = 3
        Me.GridColumn54.Width = 120
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Opis radnje"
        Me.GridColumn1.FieldName = "description"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.OptionsColumn.ReadOnly = True
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 2
        Me.GridColumn1.Width = 512
        '
        'GridView13
        '
        Me.GridView13.GridControl = Me.ActionGrid
        Me.GridView13.Name = "GridView13"
        '
        'ActionControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.ActionGrid)
        Me.Controls.Add(Me.StandaloneBarDockControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "ActionControl"
        Me.Size = New System.Drawing.Size(900, 478)
        CType(Me.BM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ActionGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ActionView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents BM As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents StandaloneBarDockControl1 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents pb_action_new As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_action_edit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_action_delete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_action_refresh As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents MainMenu As DevExpress.XtraBars.Bar
    Friend WithEvents ActionGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents ActionView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn52 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn53 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn54 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridView13 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents pb_action_print As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
End Class
