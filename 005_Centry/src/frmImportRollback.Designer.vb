<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImportRollback
    Inherits DevExpress.XtraEditors.XtraForm

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla con l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ElreVexFilterField1 As ObdaBex.Workspace.Classes.ElreVexFilterField = New ObdaBex.Workspace.Classes.ElreVexFilterField()
        Dim ElreVexFilterField2 As ObdaBex.Workspace.Classes.ElreVexFilterField = New ObdaBex.Workspace.Classes.ElreVexFilterField()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmImportRollback))
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.barBtnClose = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnRollback = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_print = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.contextMenuNewStatus = New DevExpress.XtraBars.BarButtonItem()
        Me.contextMenuUpdateStatus = New DevExpress.XtraBars.BarButtonItem()
        Me.contextMenuStatusPrint = New DevExpress.XtraBars.BarButtonItem()
        Me.contextBarBtnRollback = New DevExpress.XtraBars.BarButtonItem()
        Me.contextBarBtnPrint = New DevExpress.XtraBars.BarButtonItem()
        Me.ElreVexPanelControl1 = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.ElreVexLabelControl4 = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.ElreVexGroupControl1 = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.SearchFilter = New ObdaBex.Workspace.ElreVexFilterControl()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Grid = New DevExpress.XtraGrid.GridControl()
        Me.View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.popUpMenu = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.progressBarDelete = New DevExpress.XtraEditors.ProgressBarControl()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.ElreVexGridSupportControl1 = New Centry.GridSupportControl()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexPanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexPanelControl1.SuspendLayout()
        CType(Me.ElreVexGroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexGroupControl1.SuspendLayout()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.popUpMenu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.progressBarDelete.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar2})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.pb_print, Me.contextMenuNewStatus, Me.contextMenuUpdateStatus, Me.contextMenuStatusPrint, Me.barBtnClose, Me.barBtnRollback, Me.contextBarBtnRollback, Me.contextBarBtnPrint})
        Me.BarManager1.MaxItemId = 11
        '
        'Bar2
        '
        Me.Bar2.BarName = "Tools"
        Me.Bar2.DockCol = 0
        Me.Bar2.DockRow = 0
        Me.Bar2.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar2.FloatLocation = New System.Drawing.Point(56, 136)
        Me.Bar2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.barBtnClose, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.barBtnRollback, "", True, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_print, True)})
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
        'barBtnRollback
        '
        Me.barBtnRollback.Caption = "Obriši"
        Me.barBtnRollback.Glyph = My.Resources.Resources.rollback_32
        Me.barBtnRollback.Id = 8
        Me.barBtnRollback.Name = "barBtnRollback"
        '
        'pb_print
        '
        Me.pb_print.Caption = "Ispis"
        Me.pb_print.Glyph = My.Resources.Resources.printer_32
        Me.pb_print.Id = 3
        Me.pb_print.Name = "pb_print"
        Me.pb_print.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(955, 47)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 610)
        Me.barDockControlBottom.Size = New System.Drawing.Size(955, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 47)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 563)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(955, 47)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 563)
        '
        'contextMenuNewStatus
        '
        Me.contextMenuNewStatus.Caption = "Novi status"
        Me.contextMenuNewStatus.Glyph = My.Resources.Resources.star_yellow_add_16
        Me.contextMenuNewStatus.Id = 4
        Me.contextMenuNewStatus.Name = "contextMenuNewStatus"
        '
        'contextMenuUpdateStatus
        '
        Me.contextMenuUpdateStatus.Caption = "Ažuriraj status"
        Me.contextMenuUpdateStatus.Glyph = My.Resources.Resources.star_yellow_edit_16
        Me.contextMenuUpdateStatus.Id = 5
        Me.contextMenuUpdateStatus.Name = "contextMenuUpdateStatus"
        '
        'contextMenuStatusPrint
        '
        Me.contextMenuStatusPrint.Caption = "Ispis"
        Me.contextMenuStatusPrint.Glyph = My.Resources.Resources.printer_16
        Me.contextMenuStatusPrint.Id = 6
        Me.contextMenuStatusPrint.Name = "contextMenuStatusPrint"
        '
        'contextBarBtnRollback
        '
        Me.contextBarBtnRollback.Caption = "Obriši"
        Me.contextBarBtnRollback.Glyph = My.Resources.Resources.rollback_16
        Me.contextBarBtnRollback.Id = 9
        Me.contextBarBtnRollback.Name = "contextBarBtnRollback"
        '
        'contextBarBtnPrint
        '
        Me.contextBarBtnPrint.Caption = "Ispis"
        Me.contextBarBtnPrint.Glyph = My.Resources.Resources.printer_16
        Me.contextBarBtnPrint.Id = 10
        Me.contextBarBtnPrint.Name = "contextBarBtnPrint"
        '
        'ElreVexPanelControl1
        '
        Me.ElreVexPanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ElreVexPanelControl1.Controls.Add(Me.ElreVexLabelControl4)
        Me.ElreVexPanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.ElreVexPanelControl1.Location = New System.Drawing.Point(0, 47)
        Me.ElreVexPanelControl1.Name = "ElreVexPanelControl1"
        Me.ElreVexPanelControl1.Size = New System.Drawing.Size(955, 46)
        Me.ElreVexPanelControl1.TabIndex = 212
        '
        'ElreVexLabelControl4
        '
        Me.ElreVexLabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ElreVexLabelControl4.Location = New System.Drawing.Point(7, 6)
        Me.ElreVexLabelControl4.Name = "ElreVexLabelControl4"
        Me.ElreVexLabelControl4.Size = New System.Drawing.Size(80, 33)
        Me.ElreVexLabelControl4.TabIndex = 209
        Me.ElreVexLabelControl4.Text = "Statusi"
        '
        'ElreVexGroupControl1
        '
        Me.ElreVexGroupControl1.Controls.Add(Me.ElreVexGridSupportControl1)
        Me.ElreVexGroupControl1.Controls.Add(Me.SearchFilter)
        Me.ElreVexGroupControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.ElreVexGroupControl1.Location = New System.Drawing.Point(0, 93)
        Me.ElreVexGroupControl1.Name = "ElreVexGroupControl1"
        Me.ElreVexGroupControl1.Padding = New System.Windows.Forms.Padding(5)
        Me.ElreVexGroupControl1.Size = New System.Drawing.Size(955, 94)
        Me.ElreVexGroupControl1.TabIndex = 213
        Me.ElreVexGroupControl1.Text = "Pretraga"
        '
        'SearchFilter
        '
        Me.SearchFilter.ElreVexDatabaseLayer = Nothing
        Me.SearchFilter.ElreVexFilterColumns = CType(1, Byte)
        ElreVexFilterField1.Caption = "Opis"
        ElreVexFilterField1.ChooserCustomDisplayField = ""
        ElreVexFilterField1.ChooserCustomPrimaryKey = ""
        ElreVexFilterField1.ChooserCustomQuery = Nothing
        ElreVexFilterField1.ChooserCustomTableName = ""
        ElreVexFilterField1.ChooserDataTable = ObdaBex.Workspace.Enumerators.ElreVexDataTableType.Custom
        ElreVexFilterField1.ChooserDropDownSize = New System.Drawing.Size(0, 0)
        ElreVexFilterField1.ChooserShowGridHeader = False
        ElreVexFilterField1.ColumnType = ObdaBex.Database.Types.DatabaseLayerDBType.Number
        ElreVexFilterField1.Compare1 = ObdaBex.Workspace.Enumerators.ElreVexFilterCompareType.XLikeX
        ElreVexFilterField1.Compare2 = ObdaBex.Workspace.Enumerators.ElreVexFilterCompareType.Equal
        ElreVexFilterField1.FieldName = "description"
        ElreVexFilterField1.FilterType = ObdaBex.Workspace.Enumerators.ElreVexFilterColumnType.Text
        ElreVexFilterField1.Format = Nothing
        ElreVexFilterField1.Level = ObdaBex.Workspace.Enumerators.ElreVexFilterLevelType.Level1
        ElreVexFilterField1.NumberDecimals = CType(0, Byte)
        ElreVexFilterField1.Visible = True
        ElreVexFilterField1.Width = 200
        ElreVexFilterField2.Caption = "Projekt"
        ElreVexFilterField2.ChooserCustomDisplayField = Nothing
        ElreVexFilterField2.ChooserCustomPrimaryKey = Nothing
        ElreVexFilterField2.ChooserCustomQuery = Nothing
        ElreVexFilterField2.ChooserCustomTableName = Nothing
        ElreVexFilterField2.ChooserDataTable = ObdaBex.Workspace.Enumerators.ElreVexDataTableType.Custom
        ElreVexFilterField2.ChooserDropDownSize = New System.Drawing.Size(0, 0)
        ElreVexFilterField2.ChooserShowGridHeader = False
        ElreVexFilterField2.ColumnType = ObdaBex.Database.Types.DatabaseLayerDBType.Number
        ElreVexFilterField2.Compare1 = ObdaBex.Workspace.Enumerators.ElreVexFilterCompareType.XLikeX
        ElreVexFilterField2.Compare2 = ObdaBex.Workspace.Enumerators.ElreVexFilterCompareType.Equal
        ElreVexFilterField2.FieldName = "name"
        ElreVexFilterField2.FilterType = ObdaBex.Workspace.Enumerators.ElreVexFilterColumnType.Text
        ElreVexFilterField2.Format = Nothing
        ElreVexFilterField2.Level = ObdaBex.Workspace.Enumerators.ElreVexFilterLevelType.Level1
        ElreVexFilterField2.NumberDecimals = CType(0, Byte)
        ElreVexFilterField2.Visible = True
        ElreVexFilterField2.Width = 200
        Me.SearchFilter.ElreVexFilterFields.Add(ElreVexFilterField1)
        Me.SearchFilter.ElreVexFilterFields.Add(ElreVexFilterField2)
        Me.SearchFilter.ElreVexSearchPanelBorderVisible = False
        Me.SearchFilter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SearchFilter.Location = New System.Drawing.Point(7, 25)
        Me.SearchFilter.Name = "SearchFilter"
        Me.SearchFilter.Size = New System.Drawing.Size(941, 62)
        Me.SearchFilter.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 187)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(955, 5)
        Me.Panel1.TabIndex = 214
        '
        'Grid
        '
        Me.Grid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Grid.Location = New System.Drawing.Point(0, 222)
        Me.Grid.MainView = Me.View
        Me.Grid.Name = "Grid"
        Me.Grid.Size = New System.Drawing.Size(955, 388)
        Me.Grid.TabIndex = 215
        Me.Grid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.View})
        '
        'View
        '
        Me.View.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn3, Me.GridColumn1, Me.GridColumn2, Me.GridColumn4, Me.GridColumn5})
        Me.View.DetailTabHeaderLocation = DevExpress.XtraTab.TabHeaderLocation.Bottom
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
        Me.GridColumn1.Caption = "Projekt"
        Me.GridColumn1.FieldName = "name"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 2
        Me.GridColumn1.Width = 300
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Opis"
        Me.GridColumn2.FieldName = "description"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 0
        Me.GridColumn2.Width = 378
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Broj dokumenata"
        Me.GridColumn4.FieldName = "document_count"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 1
        Me.GridColumn4.Width = 103
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Datum importa"
        Me.GridColumn5.FieldName = "date"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 3
        Me.GridColumn5.Width = 102
        '
        'popUpMenu
        '
        Me.popUpMenu.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.contextBarBtnRollback), New DevExpress.XtraBars.LinkPersistInfo(Me.contextBarBtnPrint, True)})
        Me.popUpMenu.Manager = Me.BarManager1
        Me.popUpMenu.Name = "popUpMenu"
        '
        'progressBarDelete
        '
        Me.progressBarDelete.Dock = System.Windows.Forms.DockStyle.Top
        Me.progressBarDelete.Location = New System.Drawing.Point(0, 192)
        Me.progressBarDelete.Name = "progressBarDelete"
        Me.progressBarDelete.Size = New System.Drawing.Size(955, 25)
        Me.progressBarDelete.TabIndex = 226
        '
        'Panel2
        '
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 217)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(955, 5)
        Me.Panel2.TabIndex = 227
        '
        'ElreVexGridSupportControl1
        '
        Me.ElreVexGridSupportControl1.AllowFocus = False
        Me.ElreVexGridSupportControl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ElreVexGridSupportControl1.ElreVexGridSource = Me.Grid
        Me.ElreVexGridSupportControl1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ElreVexGridSupportControl1.Image = CType(resources.GetObject("ElreVexGridSupportControl1.Image"), System.Drawing.Image)
        Me.ElreVexGridSupportControl1.Location = New System.Drawing.Point(881, 64)
        Me.ElreVexGridSupportControl1.Name = "ElreVexGridSupportControl1"
        Me.ElreVexGridSupportControl1.Size = New System.Drawing.Size(62, 23)
        Me.ElreVexGridSupportControl1.TabIndex = 12
        '
        'frmImportRollback
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(955, 610)
        Me.Controls.Add(Me.Grid)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.progressBarDelete)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ElreVexGroupControl1)
        Me.Controls.Add(Me.ElreVexPanelControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "frmImportRollback"
        Me.Text = "Brisanje importa"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexPanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexPanelControl1.ResumeLayout(False)
        Me.ElreVexPanelControl1.PerformLayout()
        CType(Me.ElreVexGroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexGroupControl1.ResumeLayout(False)
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.popUpMenu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.progressBarDelete.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents barBtnClose As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_print As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents contextMenuNewStatus As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents contextMenuUpdateStatus As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents contextMenuStatusPrint As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ElreVexPanelControl1 As ObdaBex.Workspace.ElreVexPanelControl
    Friend WithEvents ElreVexLabelControl4 As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents ElreVexGroupControl1 As ObdaBex.Workspace.ElreVexGroupControl
    Friend WithEvents SearchFilter As ObdaBex.Workspace.ElreVexFilterControl
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Grid As DevExpress.XtraGrid.GridControl
    Friend WithEvents View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents barBtnRollback As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents popUpMenu As DevExpress.XtraBars.PopupMenu
    Friend WithEvents contextBarBtnRollback As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents contextBarBtnPrint As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents progressBarDelete As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ElreVexGridSupportControl1 As Centry.GridSupportControl
End Class
