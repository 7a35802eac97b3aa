<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class DocumentCalendarControl
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.BM = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem()
        Me.pb_calendar_add = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_calendar_edit = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_calendar_delete = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_calendar_refresh = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.Grid = New DevExpress.XtraGrid.GridControl()
        Me.menuDropDown = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.pb_popup_open = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.pb_popup_delete = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
        Me.pb_popup_status_solved = New System.Windows.Forms.ToolStripMenuItem()
        Me.pb_popup_status_unsolved = New System.Windows.Forms.ToolStripMenuItem()
        Me.View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PictureEdit = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit()
        Me.GridColumn78 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn79 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn81 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn84 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridView18 = New DevExpress.XtraGrid.Views.Grid.GridView()
        CType(Me.BM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.menuDropDown.SuspendLayout()
        CType(Me.View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BM
        '
        Me.BM.AllowCustomization = False
        Me.BM.AllowQuickCustomization = False
        Me.BM.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1})
        Me.BM.DockControls.Add(Me.barDockControlTop)
        Me.BM.DockControls.Add(Me.barDockControlBottom)
        Me.BM.DockControls.Add(Me.barDockControlLeft)
        Me.BM.DockControls.Add(Me.barDockControlRight)
        Me.BM.Form = Me
        Me.BM.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.pb_calendar_add, Me.pb_calendar_edit, Me.pb_calendar_delete, Me.pb_calendar_refresh, Me.BarStaticItem1})
        Me.BM.MaxItemId = 5
        '
        'Bar1
        '
        Me.Bar1.BarName = "Tools"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarStaticItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_calendar_add), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_calendar_edit), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_calendar_delete), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_calendar_refresh)})
        Me.Bar1.OptionsBar.AllowQuickCustomization = False
        Me.Bar1.OptionsBar.DisableClose = True
        Me.Bar1.OptionsBar.DisableCustomization = True
        Me.Bar1.OptionsBar.DrawDragBorder = False
        Me.Bar1.OptionsBar.UseWholeRow = True
        Me.Bar1.Text = "Tools"
        '
        'BarStaticItem1
        '
        Me.BarStaticItem1.Glyph = My.Resources.Resources.calendar_16
        Me.BarStaticItem1.Id = 4
        Me.BarStaticItem1.Name = "BarStaticItem1"
        Me.BarStaticItem1.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        Me.BarStaticItem1.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'pb_calendar_add
        '
        Me.pb_calendar_add.Caption = "Dodaj"
        Me.pb_calendar_add.Glyph = My.Resources.Resources.document_add_16
        Me.pb_calendar_add.Id = 0
        Me.pb_calendar_add.Name = "pb_calendar_add"
        Me.pb_calendar_add.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'pb_calendar_edit
        '
        Me.pb_calendar_edit.Caption = "Otvori"
        Me.pb_calendar_edit.Glyph = My.Resources.Resources.document_edit_16
        Me.pb_calendar_edit.Id = 1
        Me.pb_calendar_edit.Name = "pb_calendar_edit"
        Me.pb_calendar_edit.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'pb_calendar_delete
        '
        Me.pb_calendar_delete.Caption = "Obriši"
        Me.pb_calendar_delete.Glyph = My.Resources.Resources.document_delete_16
        Me.pb_calendar_delete.Id = 2
        Me.pb_calendar_delete.Name = "pb_calendar_delete"
        Me.pb_calendar_delete.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'pb_calendar_refresh
        '
        Me.pb_calendar_refresh.Caption = "Osvježi"
        Me.pb_calendar_refresh.Glyph = My.Resources.Resources.refresh_16
        Me.pb_calendar_refresh.Id = 3
        Me.pb_calendar_refresh.Name = "pb_calendar_refresh"
        Me.pb_calendar_refresh.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(694, 31)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 401)
        Me.barDockControlBottom.Size = New System.Drawing.Size(694, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 31)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 370)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(694, 31)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 370)
        '
        'Grid
        '
        Me.Grid.ContextMenuStrip = Me.menuDropDown
        Me.Grid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Grid.Location = New System.Drawing.Point(0, 31)
        Me.Grid.MainView = Me.View
        Me.Grid.MenuManager = Me.BM
        Me.Grid.Name = "Grid"
        Me.Grid.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.PictureEdit})
        Me.Grid.Size = New System.Drawing.Size(694, 370)
        Me.Grid.TabIndex = 13
        Me.Grid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.View, Me.GridView18})
        '
        'menuDropDown
        '
        Me.menuDropDown.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.pb_popup_open, Me.ToolStripMenuItem1, Me.pb_popup_delete, Me.ToolStripMenuItem2, Me.pb_popup_status_solved, Me.pb_popup_status_unsolved})
        Me.menuDropDown.Name = "menuDropDown"
        Me.menuDropDown.Size = New System.Drawing.Size(162, 104)
        '
        'pb_popup_open
        '
        Me.pb_popup_open.Image = My.Resources.Resources.document_edit_16
        Me.pb_popup_open.Name = "pb_popup_open"
        Me.pb_popup_open.Size = New System.Drawing.Size(161, 22)
        Me.pb_popup_open.Text = "Otvori"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(158, 6)
        '
        'pb_popup_delete
        '
        Me.pb_popup_delete.Image = My.Resources.Resources.delete_16
        Me.pb_popup_delete.Name = "pb_popup_delete"
        Me.pb_popup_delete.Size = New System.Drawing.Size(161, 22)
        Me.pb_popup_delete.Text = "Obriši"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(158, 6)
        '
        'pb_popup_status_solved
        '
        Me.pb_popup_status_solved.Name = "pb_popup_status_solved"
        Me.pb_popup_status_solved.Size = New System.Drawing.Size(161, 22)
        Me.pb_popup_status_solved.Text = "Status nezavršen"
        '
        'pb_popup_status_unsolved
        '
        Me.pb_popup_status_unsolved.Image = My.Resources.Resources.check_16
        Me.pb_popup_status_unsolved.Name = "pb_popup_status_unsolved"
        Me.pb_popup_status_unsolved.Size = New System.Drawing.Size(161, 22)
        Me.pb_popup_status_unsolved.Text = "Status završen"
        '
        'View
        '
        Me.View.ActiveFilterEnabled = False
        Me.View.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn78, Me.GridColumn79, Me.GridColumn4, Me.GridColumn3, Me.GridColumn81, Me.GridColumn84})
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
        Me.View.OptionsView.EnableAppearanceEvenRow = True
        Me.View.OptionsView.EnableAppearanceOddRow = True
        Me.View.OptionsView.ShowGroupPanel = False
        Me.View.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {(New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumn78, DevExpress.Data.ColumnSortOrder.Descending))})
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "GridColumn1"
        Me.GridColumn1.ColumnEdit = Me.PictureEdit
        Me.GridColumn1.FieldName = "image"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.OptionsColumn.AllowMove = False
        Me.GridColumn1.OptionsColumn.AllowSize = False
        Me.GridColumn1.OptionsColumn.ReadOnly = True
        Me.GridColumn1.OptionsColumn.ShowCaption = False
        Me.GridColumn1.OptionsColumn.ShowInCustomizationForm = False
        Me.GridColumn1.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn1.OptionsFilter.AllowFilter = False
        Me.GridColumn1.OptionsFilter.ImmediateUpdateAutoFilter = False
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 20
        '
        'PictureEdit
        '
        Me.PictureEdit.Name = "PictureEdit"
        Me.PictureEdit.NullText = " "
        Me.PictureEdit.PictureStoreMode = DevExpress.XtraEditors.Controls.PictureStoreMode.ByteArray
        Me.PictureEdit.ShowMenu = False
        '
        'GridColumn78
        '
        Me.GridColumn78.Caption = "Datum"
        Me.GridColumn78.DisplayFormat.FormatString = "dd.MM.yyyy HH:mm:ss"
        Me.GridColumn78.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn78.FieldName = "calendar_date"
        Me.GridColumn78.Name = "GridColumn78"
        Me.GridColumn78.OptionsColumn.AllowEdit = False
        Me.GridColumn78.OptionsColumn.FixedWidth = True
        Me.GridColumn78.OptionsColumn.ReadOnly = True
        Me.GridColumn78.Visible = True
        Me.GridColumn78.VisibleIndex = 1
        Me.GridColumn78.Width = 120
        '
        'GridColumn79
        '
        Me.GridColumn79.Caption = "Predmet"
        Me.GridColumn79.FieldName = "case_number"
        Me.GridColumn79.Name = "GridColumn79"
        Me.GridColumn79.OptionsColumn.AllowEdit = False
        Me.GridColumn79.OptionsColumn.ReadOnly = True
        Me.GridColumn79.Visible = True
        Me.GridColumn79.VisibleIndex = 2
        Me.GridColumn79.Width = 78
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Osoba"
        Me.GridColumn4.FieldName = "person_name"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowEdit = False
        Me.GridColumn4.OptionsColumn.ReadOnly = True
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 3
        Me.GridColumn4.Width = 77
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Radnja"
        Me.GridColumn3.FieldName = "calendar_action_name"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.GridColumn3.OptionsColumn.ReadOnly = True
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 4
        Me.GridColumn3.Width = 77
        '
        'GridColumn81
        '
        Me.GridColumn81.Caption = "Opis"
        Me.GridColumn81.FieldName = "description"
        Me.GridColumn81.Name = "GridColumn81"
        Me.GridColumn81.OptionsColumn.AllowEdit = False
        Me.GridColumn81.OptionsColumn.ReadOnly = True
        Me.GridColumn81.Visible = True
        Me.GridColumn81.VisibleIndex = 5
        Me.GridColumn81.Width = 154
        '
        'GridColumn84
        '
        Me.GridColumn84.Caption = "Rješavatelj"
        Me.GridColumn84.FieldName = "charge_preview"
        Me.GridColumn84.Name = "GridColumn84"
        Me.GridColumn84.OptionsColumn.AllowEdit = False
        Me.GridColumn84.OptionsColumn.ReadOnly = True
        Me.GridColumn84.Visible = True
        Me.GridColumn84.VisibleIndex = 6
        Me.GridColumn84.Width = 100
        '
        'GridView18
        '
        Me.GridView18.GridControl = Me.Grid
        Me.GridView18.Name = "GridView18"
        '
        'DocumentCalendarControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Grid)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "DocumentCalendarControl"
        Me.Size = New System.Drawing.Size(694, 401)
        CType(Me.BM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.menuDropDown.ResumeLayout(False)
        CType(Me.View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BM As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents pb_calendar_add As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_calendar_edit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_calendar_delete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_calendar_refresh As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Grid As DevExpress.XtraGrid.GridControl
    Friend WithEvents View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn78 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn79 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn81 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn84 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridView18 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarStaticItem1 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents menuDropDown As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents pb_popup_open As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents pb_popup_delete As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents pb_popup_status_solved As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents pb_popup_status_unsolved As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PictureEdit As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
End Class
