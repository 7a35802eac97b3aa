<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ContactResultControl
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
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.pb_result_new = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_result_edit = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_result_delete = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_result_refresh = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_result_print = New DevExpress.XtraBars.BarButtonItem()
        Me.StandaloneBarDockControl1 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.ResultGrid = New DevExpress.XtraGrid.GridControl()
        Me.ResultView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn52 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn53 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn54 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridView13 = New DevExpress.XtraGrid.Views.Grid.GridView()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResultGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResultView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.DockControls.Add(Me.StandaloneBarDockControl1)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.pb_result_new, Me.pb_result_edit, Me.pb_result_delete, Me.pb_result_refresh, Me.pb_result_print})
        Me.BarManager1.MaxItemId = 5
        '
        'Bar1
        '
        Me.Bar1.BarName = "Tools"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.Bar1.FloatLocation = New System.Drawing.Point(357, 164)
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.pb_result_new), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_result_edit), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_result_delete), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_result_refresh), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_result_print)})
        Me.Bar1.OptionsBar.AllowQuickCustomization = False
        Me.Bar1.OptionsBar.DisableClose = True
        Me.Bar1.OptionsBar.DisableCustomization = True
        Me.Bar1.OptionsBar.DrawDragBorder = False
        Me.Bar1.OptionsBar.UseWholeRow = True
        Me.Bar1.StandaloneBarDockControl = Me.StandaloneBarDockControl1
        Me.Bar1.Text = "Tools"
        '
        'pb_result_new
        '
        Me.pb_result_new.Caption = "Novi rezultat"
        Me.pb_result_new.Glyph = Global.Centry.My.Resources.Resources.document_add_16
        Me.pb_result_new.Id = 0
        Me.pb_result_new.Name = "pb_result_new"
        Me.pb_result_new.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'pb_result_edit
        '
        Me.pb_result_edit.Caption = "Izmjeni rezultat"
        Me.pb_result_edit.Glyph = Global.Centry.My.Resources.Resources.document_edit_16
        Me.pb_result_edit.Id = 1
        Me.pb_result_edit.Name = "pb_result_edit"
        Me.pb_result_edit.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'pb_result_delete
        '
        Me.pb_result_delete.Caption = "Obriši rezultat"
        Me.pb_result_delete.Glyph = Global.Centry.My.Resources.Resources.document_delete_16
        Me.pb_result_delete.Id = 2
        Me.pb_result_delete.Name = "pb_result_delete"
        Me.pb_result_delete.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'pb_result_refresh
        '
        Me.pb_result_refresh.Caption = "Osvježi"
        Me.pb_result_refresh.Glyph = Global.Centry.My.Resources.Resources.refresh_16
        Me.pb_result_refresh.Id = 3
        Me.pb_result_refresh.Name = "pb_result_refresh"
        Me.pb_result_refresh.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'pb_result_print
        '
        Me.pb_result_print.Caption = "Ispis"
        Me.pb_result_print.Glyph = Global.Centry.My.Resources.Resources.printer_16
        Me.pb_result_print.Id = 4
        Me.pb_result_print.Name = "pb_result_print"
        Me.pb_result_print.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'StandaloneBarDockControl1
        '
        Me.StandaloneBarDockControl1.AutoSize = True
        Me.StandaloneBarDockControl1.CausesValidation = False
        Me.StandaloneBarDockControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl1.Location = New System.Drawing.Point(0, 0)
        Me.StandaloneBarDockControl1.Name = "StandaloneBarDockControl1"
        Me.StandaloneBarDockControl1.Size = New System.Drawing.Size(532, 31)
        Me.StandaloneBarDockControl1.Text = "StandaloneBarDockControl1"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(532, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 340)
        Me.barDockControlBottom.Size = New System.Drawing.Size(532, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 340)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(532, 0)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 340)
        '
        'ResultGrid
        '
        Me.ResultGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ResultGrid.Location = New System.Drawing.Point(0, 31)
        Me.ResultGrid.MainView = Me.ResultView
        Me.ResultGrid.Name = "ResultGrid"
        Me.ResultGrid.Size = New System.Drawing.Size(532, 309)
        Me.ResultGrid.TabIndex = 16
        Me.ResultGrid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.ResultView, Me.GridView13})
        '
        'ResultView
        '
        Me.ResultView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn52, Me.GridColumn53, Me.GridColumn1, Me.GridColumn2, Me.GridColumn54})
        Me.ResultView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.ResultView.GridControl = Me.ResultGrid
        Me.ResultView.Name = "ResultView"
        Me.ResultView.OptionsBehavior.Editable = False
        Me.ResultView.OptionsBehavior.ReadOnly = True
        Me.ResultView.OptionsCustomization.AllowFilter = False
        Me.ResultView.OptionsFilter.AllowColumnMRUFilterList = False
        Me.ResultView.OptionsFilter.AllowFilterEditor = False
        Me.ResultView.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.ResultView.OptionsFilter.AllowMRUFilterList = False
        Me.ResultView.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.ResultView.OptionsView.EnableAppearanceEvenRow = True
        Me.ResultView.OptionsView.EnableAppearanceOddRow = True
        Me.ResultView.OptionsView.ShowGroupPanel = False
        Me.ResultView.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumn52, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'GridColumn52
        '
        Me.GridColumn52.Caption = "Datum"
        Me.GridColumn52.DisplayFormat.FormatString = "dd.MM.yyyy"
        Me.GridColumn52.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn52.FieldName = "contact_date"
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
        Me.GridColumn53.Caption = "Rezultat"
        Me.GridColumn53.FieldName = "contact_result_name"
        Me.GridColumn53.Name = "GridColumn53"
        Me.GridColumn53.OptionsColumn.AllowEdit = False
        Me.GridColumn53.OptionsColumn.ReadOnly = True
        Me.GridColumn53.Visible = True
        Me.GridColumn53.VisibleIndex = 1
        Me.GridColumn53.Width = 169
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Ishod"
        Me.GridColumn1.FieldName = "outcome"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn1.OptionsFilter.AllowFilter = False
        Me.GridColumn1.OptionsFilter.ImmediateUpdateAutoFilter = False
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 2
        Me.GridColumn1.Width = 177
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Komentar"
        Me.GridColumn2.FieldName = "comment"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn2.OptionsFilter.AllowFilter = False
        Me.GridColumn2.OptionsFilter.ImmediateUpdateAutoFilter = False
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 3
        '
        'GridColumn54
        '
        Me.GridColumn54.Caption = "Djelatnik"
        Me.GridColumn54.FieldName = "user_display_name"
        Me.GridColumn54.Name = "GridColumn54"
        Me.GridColumn54.Visible = True
        Me.GridColumn54.VisibleIndex = 4
        Me.GridColumn54.Width = 88
        '
        'GridView13
        '
        Me.GridView13.GridControl = Me.ResultGrid
        Me.GridView13.Name = "GridView13"
        '
        'ContactResultControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.ResultGrid)
        Me.Controls.Add(Me.StandaloneBarDockControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "ContactResultControl"
        Me.Size = New System.Drawing.Size(532, 340)
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResultGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResultView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents StandaloneBarDockControl1 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents ResultGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents ResultView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn52 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn53 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn54 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridView13 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents pb_result_new As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_result_edit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_result_delete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_result_refresh As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_result_print As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn

End Class
