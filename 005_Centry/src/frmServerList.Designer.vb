<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmServerList
  Inherits DevExpress.XtraEditors.XtraForm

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
    Me.Grid = New DevExpress.XtraGrid.GridControl()
    Me.View = New DevExpress.XtraGrid.Views.Grid.GridView()
    Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.RepositoryItemPictureEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit()
    Me.SFD = New System.Windows.Forms.SaveFileDialog()
    Me.OFD = New System.Windows.Forms.OpenFileDialog()
    Me.StandaloneBarDockControl1 = New DevExpress.XtraBars.StandaloneBarDockControl()
    Me.BM = New DevExpress.XtraBars.BarManager(Me.components)
    Me.Bar1 = New DevExpress.XtraBars.Bar()
    Me.barBtnClose = New DevExpress.XtraBars.BarButtonItem()
    Me.menu_new = New DevExpress.XtraBars.BarButtonItem()
    Me.menu_edit = New DevExpress.XtraBars.BarButtonItem()
    Me.menu_delete = New DevExpress.XtraBars.BarButtonItem()
    Me.menu_test = New DevExpress.XtraBars.BarButtonItem()
    Me.menu_export = New DevExpress.XtraBars.BarButtonItem()
    Me.menu_import = New DevExpress.XtraBars.BarButtonItem()
    Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
    Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
    Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
    Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
    Me.contextMenuNewServer = New DevExpress.XtraBars.BarButtonItem()
    Me.contextMenuUpdateServer = New DevExpress.XtraBars.BarButtonItem()
    Me.contextMenuTestServer = New DevExpress.XtraBars.BarButtonItem()
    Me.contextMenuExportServer = New DevExpress.XtraBars.BarButtonItem()
    Me.contextMenuImportServer = New DevExpress.XtraBars.BarButtonItem()
    Me.viewPopUpMenu = New DevExpress.XtraBars.PopupMenu(Me.components)
    CType(Me.Grid, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.View, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.BM, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.viewPopUpMenu, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'Grid
    '
    Me.Grid.Dock = System.Windows.Forms.DockStyle.Fill
    Me.Grid.EmbeddedNavigator.TextStringFormat = "Stavka {0} od {1}"
    Me.Grid.Location = New System.Drawing.Point(5, 52)
    Me.Grid.MainView = Me.View
    Me.Grid.Name = "Grid"
    Me.Grid.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemPictureEdit1})
    Me.Grid.Size = New System.Drawing.Size(607, 316)
    Me.Grid.TabIndex = 122
    Me.Grid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.View})
    '
    'View
    '
    Me.View.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2})
    Me.View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
    Me.View.GridControl = Me.Grid
    Me.View.GroupPanelText = "Povucite kolonu ovdje da grupirate po toj koloni"
    Me.View.Name = "View"
    Me.View.OptionsCustomization.AllowFilter = False
    Me.View.OptionsSelection.EnableAppearanceFocusedCell = False
    Me.View.OptionsSelection.MultiSelect = True
    Me.View.OptionsView.EnableAppearanceEvenRow = True
    Me.View.OptionsView.EnableAppearanceOddRow = True
    Me.View.OptionsView.ShowGroupPanel = False
    Me.View.OptionsView.ShowIndicator = False
    '
    'GridColumn1
    '
    Me.GridColumn1.Caption = "guid"
    Me.GridColumn1.FieldName = "guid"
    Me.GridColumn1.Name = "GridColumn1"
    Me.GridColumn1.OptionsColumn.AllowEdit = False
    Me.GridColumn1.OptionsColumn.ReadOnly = True
    Me.GridColumn1.OptionsFilter.AllowAutoFilter = False
    Me.GridColumn1.OptionsFilter.AllowFilter = False
    Me.GridColumn1.OptionsFilter.ImmediateUpdateAutoFilter = False
    '
    'GridColumn2
    '
    Me.GridColumn2.Caption = "Server"
    Me.GridColumn2.FieldName = "name"
    Me.GridColumn2.Name = "GridColumn2"
    Me.GridColumn2.OptionsColumn.AllowEdit = False
    Me.GridColumn2.OptionsColumn.ReadOnly = True
    Me.GridColumn2.OptionsFilter.AllowAutoFilter = False
    Me.GridColumn2.OptionsFilter.AllowFilter = False
    Me.GridColumn2.OptionsFilter.ImmediateUpdateAutoFilter = False
    Me.GridColumn2.Visible = True
    Me.GridColumn2.VisibleIndex = 0
    Me.GridColumn2.Width = 356
    '
    'RepositoryItemPictureEdit1
    '
    Me.RepositoryItemPictureEdit1.Name = "RepositoryItemPictureEdit1"
    '
    'SFD
    '
    Me.SFD.Filter = "Centry connection|*.cec"
    '
    'OFD
    '
    Me.OFD.Filter = "Centry connection|*.cec"
    Me.OFD.ShowReadOnly = True
    '
    'StandaloneBarDockControl1
    '
    Me.StandaloneBarDockControl1.AutoSize = True
    Me.StandaloneBarDockControl1.CausesValidation = False
    Me.StandaloneBarDockControl1.Dock = System.Windows.Forms.DockStyle.Top
    Me.StandaloneBarDockControl1.Location = New System.Drawing.Point(5, 5)
    Me.StandaloneBarDockControl1.Name = "StandaloneBarDockControl1"
    Me.StandaloneBarDockControl1.Size = New System.Drawing.Size(607, 47)
    Me.StandaloneBarDockControl1.Text = "StandaloneBarDockControl1"
    '
    'BM
    '
    Me.BM.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1})
    Me.BM.DockControls.Add(Me.barDockControlTop)
    Me.BM.DockControls.Add(Me.barDockControlBottom)
    Me.BM.DockControls.Add(Me.barDockControlLeft)
    Me.BM.DockControls.Add(Me.barDockControlRight)
    Me.BM.DockControls.Add(Me.StandaloneBarDockControl1)
    Me.BM.Form = Me
    Me.BM.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.menu_new, Me.menu_edit, Me.menu_delete, Me.menu_test, Me.menu_export, Me.menu_import, Me.contextMenuNewServer, Me.contextMenuUpdateServer, Me.contextMenuTestServer, Me.contextMenuExportServer, Me.contextMenuImportServer, Me.barBtnClose})
    Me.BM.MaxItemId = 12
    '
    'Bar1
    '
    Me.Bar1.BarName = "Tools"
    Me.Bar1.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Standalone
    Me.Bar1.DockCol = 0
    Me.Bar1.DockRow = 0
    Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
    Me.Bar1.FloatLocation = New System.Drawing.Point(166, 189)
    Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.barBtnClose, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(Me.menu_new, True), New DevExpress.XtraBars.LinkPersistInfo(Me.menu_edit), New DevExpress.XtraBars.LinkPersistInfo(Me.menu_delete), New DevExpress.XtraBars.LinkPersistInfo(Me.menu_test, True), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.menu_export, "", True, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(Me.menu_import)})
    Me.Bar1.OptionsBar.AllowQuickCustomization = False
    Me.Bar1.OptionsBar.DisableClose = True
    Me.Bar1.OptionsBar.DisableCustomization = True
    Me.Bar1.OptionsBar.DrawDragBorder = False
    Me.Bar1.OptionsBar.UseWholeRow = True
    Me.Bar1.StandaloneBarDockControl = Me.StandaloneBarDockControl1
    Me.Bar1.Text = "Tools"
    '
    'barBtnClose
    '
    Me.barBtnClose.Caption = "Zatvori"
    Me.barBtnClose.Glyph = My.Resources.Resources.exit_32
    Me.barBtnClose.Id = 11
    Me.barBtnClose.Name = "barBtnClose"
    '
    'menu_new
    '
    Me.menu_new.Caption = "Novi"
    Me.menu_new.Glyph = My.Resources.Resources.note_add_32
    Me.menu_new.Id = 0
    Me.menu_new.Name = "menu_new"
    Me.menu_new.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
    '
    'menu_edit
    '
    Me.menu_edit.Caption = "Izmjeni"
    Me.menu_edit.Glyph = My.Resources.Resources.note_edit_32
    Me.menu_edit.Id = 1
    Me.menu_edit.Name = "menu_edit"
    Me.menu_edit.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
    '
    'menu_delete
    '
    Me.menu_delete.Caption = "Obriši"
    Me.menu_delete.Glyph = My.Resources.Resources.note_delete_32
    Me.menu_delete.Id = 2
    Me.menu_delete.Name = "menu_delete"
    Me.menu_delete.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
    '
    'menu_test
    '
    Me.menu_test.Caption = "Test..."
    Me.menu_test.Glyph = My.Resources.Resources.data_con_test_32
    Me.menu_test.Id = 3
    Me.menu_test.Name = "menu_test"
    Me.menu_test.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
    '
    'menu_export
    '
    Me.menu_export.Caption = "Export..."
    Me.menu_export.Glyph = My.Resources.Resources.export_32
    Me.menu_export.Id = 4
    Me.menu_export.Name = "menu_export"
    Me.menu_export.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
    '
    'menu_import
    '
    Me.menu_import.Caption = "Import..."
    Me.menu_import.Glyph = My.Resources.Resources.import_32
    Me.menu_import.Id = 5
    Me.menu_import.Name = "menu_import"
    Me.menu_import.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
    '
    'barDockControlTop
    '
    Me.barDockControlTop.CausesValidation = False
    Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
    Me.barDockControlTop.Location = New System.Drawing.Point(5, 5)
    Me.barDockControlTop.Size = New System.Drawing.Size(607, 0)
    '
    'barDockControlBottom
    '
    Me.barDockControlBottom.CausesValidation = False
    Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
    Me.barDockControlBottom.Location = New System.Drawing.Point(5, 368)
    Me.barDockControlBottom.Size = New System.Drawing.Size(607, 0)
    '
    'barDockControlLeft
    '
    Me.barDockControlLeft.CausesValidation = False
    Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
    Me.barDockControlLeft.Location = New System.Drawing.Point(5, 5)
    Me.barDockControlLeft.Size = New System.Drawing.Size(0, 363)
    '
    'barDockControlRight
    '
    Me.barDockControlRight.CausesValidation = False
    Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
    Me.barDockControlRight.Location = New System.Drawing.Point(612, 5)
    Me.barDockControlRight.Size = New System.Drawing.Size(0, 363)
    '
    'contextMenuNewServer
    '
    Me.contextMenuNewServer.Caption = "Novi server"
    Me.contextMenuNewServer.Glyph = My.Resources.Resources.note_add_16
    Me.contextMenuNewServer.Id = 6
    Me.contextMenuNewServer.Name = "contextMenuNewServer"
    '
    'contextMenuUpdateServer
    '
    Me.contextMenuUpdateServer.Caption = "Izmjeni server"
    Me.contextMenuUpdateServer.Glyph = My.Resources.Resources.note_edit_16
    Me.contextMenuUpdateServer.Id = 7
    Me.contextMenuUpdateServer.Name = "contextMenuUpdateServer"
    '
    'contextMenuTestServer
    '
    Me.contextMenuTestServer.Caption = "Test..."
    Me.contextMenuTestServer.Glyph = My.Resources.Resources.data_con_test_16
    Me.contextMenuTestServer.Id = 8
    Me.contextMenuTestServer.Name = "contextMenuTestServer"
    '
    'contextMenuExportServer
    '
    Me.contextMenuExportServer.Caption = "Export..."
    Me.contextMenuExportServer.Glyph = My.Resources.Resources.export_16
    Me.contextMenuExportServer.Id = 9
    Me.contextMenuExportServer.Name = "contextMenuExportServer"
    '
    'contextMenuImportServer
    '
    Me.contextMenuImportServer.Caption = "Import..."
    Me.contextMenuImportServer.Glyph = My.Resources.Resources.import_16
    Me.contextMenuImportServer.Id = 10
    Me.contextMenuImportServer.Name = "contextMenuImportServer"
    '
    'viewPopUpMenu
    '
    Me.viewPopUpMenu.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.contextMenuNewServer, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.contextMenuUpdateServer, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(Me.contextMenuTestServer, True), New DevExpress.XtraBars.LinkPersistInfo(Me.contextMenuExportServer, True), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.contextMenuImportServer, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
    Me.viewPopUpMenu.Manager = Me.BM
    Me.viewPopUpMenu.Name = "viewPopUpMenu"
    '
    'frmServerList
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(617, 373)
    Me.Controls.Add(Me.Grid)
    Me.Controls.Add(Me.StandaloneBarDockControl1)
    Me.Controls.Add(Me.barDockControlLeft)
    Me.Controls.Add(Me.barDockControlRight)
    Me.Controls.Add(Me.barDockControlBottom)
    Me.Controls.Add(Me.barDockControlTop)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
    Me.KeyPreview = True
    Me.MaximizeBox = False
    Me.MinimizeBox = False
    Me.Name = "frmServerList"
    Me.Padding = New System.Windows.Forms.Padding(5)
    Me.ShowIcon = False
    Me.ShowInTaskbar = False
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "Serveri"
    CType(Me.Grid, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.View, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.BM, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.viewPopUpMenu, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Friend WithEvents Grid As DevExpress.XtraGrid.GridControl
  Friend WithEvents View As DevExpress.XtraGrid.Views.Grid.GridView
  Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents RepositoryItemPictureEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
  Friend WithEvents SFD As System.Windows.Forms.SaveFileDialog
  Friend WithEvents OFD As System.Windows.Forms.OpenFileDialog
  Friend WithEvents StandaloneBarDockControl1 As DevExpress.XtraBars.StandaloneBarDockControl
  Friend WithEvents BM As DevExpress.XtraBars.BarManager
  Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
  Friend WithEvents menu_new As DevExpress.XtraBars.BarButtonItem
  Friend WithEvents menu_edit As DevExpress.XtraBars.BarButtonItem
  Friend WithEvents menu_delete As DevExpress.XtraBars.BarButtonItem
  Friend WithEvents menu_test As DevExpress.XtraBars.BarButtonItem
  Friend WithEvents menu_export As DevExpress.XtraBars.BarButtonItem
  Friend WithEvents menu_import As DevExpress.XtraBars.BarButtonItem
  Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
  Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
  Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
  Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
  Friend WithEvents viewPopUpMenu As DevExpress.XtraBars.PopupMenu
  Friend WithEvents contextMenuNewServer As DevExpress.XtraBars.BarButtonItem
  Friend WithEvents contextMenuUpdateServer As DevExpress.XtraBars.BarButtonItem
  Friend WithEvents contextMenuTestServer As DevExpress.XtraBars.BarButtonItem
  Friend WithEvents contextMenuExportServer As DevExpress.XtraBars.BarButtonItem
  Friend WithEvents contextMenuImportServer As DevExpress.XtraBars.BarButtonItem
  Friend WithEvents barBtnClose As DevExpress.XtraBars.BarButtonItem
End Class
