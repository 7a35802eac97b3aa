<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReportAdministration
    Inherits DevExpress.XtraEditors.XtraForm

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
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

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmReportAdministration))
        Me.BM = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.barBtnClose = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_new = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_edit = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_delete = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_preview = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_refresh = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_print = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.standAloneBarSelected = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.contextMenuNew = New DevExpress.XtraBars.BarButtonItem()
        Me.contextMenuEdit = New DevExpress.XtraBars.BarButtonItem()
        Me.contextMenuStatusPrint = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnOpenReport = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnPreviewReport = New DevExpress.XtraBars.BarButtonItem()
        Me.splitReport = New DevExpress.XtraEditors.SplitContainerControl()
        Me.NC = New DevExpress.XtraNavBar.NavBarControl()
        Me.GroupOptions = New DevExpress.XtraNavBar.NavBarGroup()
        Me.ItemSurvey = New DevExpress.XtraNavBar.NavBarItem()
        Me.Grid = New DevExpress.XtraGrid.GridControl()
        Me.View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarDockControl4 = New DevExpress.XtraBars.BarDockControl()
        Me.ViewPopUpMenu = New DevExpress.XtraBars.PopupMenu(Me.components)
        CType(Me.BM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.splitReport, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.splitReport.SuspendLayout()
        CType(Me.NC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewPopUpMenu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BM
        '
        Me.BM.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar2})
        Me.BM.DockControls.Add(Me.barDockControlTop)
        Me.BM.DockControls.Add(Me.barDockControlBottom)
        Me.BM.DockControls.Add(Me.barDockControlLeft)
        Me.BM.DockControls.Add(Me.barDockControlRight)
        Me.BM.DockControls.Add(Me.standAloneBarSelected)
        Me.BM.Form = Me
        Me.BM.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.pb_new, Me.pb_edit, Me.pb_delete, Me.pb_print, Me.contextMenuNew, Me.contextMenuEdit, Me.contextMenuStatusPrint, Me.barBtnClose, Me.pb_refresh, Me.pb_preview, Me.barBtnOpenReport, Me.barBtnPreviewReport})
        Me.BM.MaxItemId = 12
        '
        'Bar2
        '
        Me.Bar2.BarName = "Tools"
        Me.Bar2.DockCol = 0
        Me.Bar2.DockRow = 0
        Me.Bar2.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar2.FloatLocation = New System.Drawing.Point(56, 136)
        Me.Bar2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.barBtnClose, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_new, True), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_edit), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_delete), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_preview), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_refresh, True), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_print)})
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
        Me.pb_new.Caption = "Novi izvještaj"
        Me.pb_new.Glyph = My.Resources.Resources.star_yellow_add_32
        Me.pb_new.Id = 0
        Me.pb_new.Name = "pb_new"
        Me.pb_new.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'pb_edit
        '
        Me.pb_edit.Caption = "Ažuriraj izvještaj"
        Me.pb_edit.Glyph = My.Resources.Resources.star_yellow_edit_32
        Me.pb_edit.Id = 1
        Me.pb_edit.Name = "pb_edit"
        Me.pb_edit.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'pb_delete
        '
        Me.pb_delete.Caption = "Obriši izvještaj"
        Me.pb_delete.Glyph = My.Resources.Resources.star_yellow_delete_32
        Me.pb_delete.Id = 2
        Me.pb_delete.Name = "pb_delete"
        Me.pb_delete.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'pb_preview
        '
        Me.pb_preview.Caption = "Pregled izvještaja"
        Me.pb_preview.Glyph = My.Resources.Resources.star_yellow_32
        Me.pb_preview.Id = 9
        Me.pb_preview.Name = "pb_preview"
        Me.pb_preview.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'pb_refresh
        '
        Me.pb_refresh.Caption = "Osvježi"
        Me.pb_refresh.Glyph = My.Resources.Resources.refresh_24
        Me.pb_refresh.Id = 8
        Me.pb_refresh.Name = "pb_refresh"
        Me.pb_refresh.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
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
        Me.barDockControlTop.Size = New System.Drawing.Size(1110, 47)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 627)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1110, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 47)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 580)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1110, 47)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 580)
        '
        'standAloneBarSelected
        '
        Me.standAloneBarSelected.AutoSize = True
        Me.standAloneBarSelected.CausesValidation = False
        Me.standAloneBarSelected.Dock = System.Windows.Forms.DockStyle.Top
        Me.standAloneBarSelected.Location = New System.Drawing.Point(0, 0)
        Me.standAloneBarSelected.Name = "standAloneBarSelected"
        Me.standAloneBarSelected.Size = New System.Drawing.Size(901, 47)
        Me.standAloneBarSelected.Text = "StandaloneBarDockControl1"
        '
        'contextMenuNew
        '
        Me.contextMenuNew.Caption = "Novi"
        Me.contextMenuNew.Glyph = My.Resources.Resources.star_yellow_add_16
        Me.contextMenuNew.Id = 4
        Me.contextMenuNew.Name = "contextMenuNew"
        '
        'contextMenuEdit
        '
        Me.contextMenuEdit.Caption = "Ažuriraj "
        Me.contextMenuEdit.Glyph = My.Resources.Resources.star_yellow_edit_16
        Me.contextMenuEdit.Id = 5
        Me.contextMenuEdit.Name = "contextMenuEdit"
        '
        'contextMenuStatusPrint
        '
        Me.contextMenuStatusPrint.Caption = "Ispis"
        Me.contextMenuStatusPrint.Glyph = My.Resources.Resources.printer_32
        Me.contextMenuStatusPrint.Id = 6
        Me.contextMenuStatusPrint.Name = "contextMenuStatusPrint"
        '
        'barBtnOpenReport
        '
        Me.barBtnOpenReport.Caption = "Ažuriraj izvještaj"
        Me.barBtnOpenReport.Id = 10
        Me.barBtnOpenReport.Name = "barBtnOpenReport"
        '
        'barBtnPreviewReport
        '
        Me.barBtnPreviewReport.Caption = "Pregled izvještaja"
        Me.barBtnPreviewReport.Id = 11
        Me.barBtnPreviewReport.Name = "barBtnPreviewReport"
        '
        'splitReport
        '
        Me.splitReport.Dock = System.Windows.Forms.DockStyle.Fill
        Me.splitReport.Location = New System.Drawing.Point(0, 47)
        Me.splitReport.Name = "splitReport"
        '
        'splitReport.Panel1
        '
        Me.splitReport.Panel1.Controls.Add(Me.NC)
        Me.splitReport.Panel1.Text = "Panel1"
        '
        'splitReport.Panel2
        '
        Me.splitReport.Panel2.Controls.Add(Me.Grid)
        Me.splitReport.Panel2.Text = "Panel2"
        Me.splitReport.Size = New System.Drawing.Size(1110, 580)
        Me.splitReport.SplitterPosition = 204
        Me.splitReport.TabIndex = 4
        Me.splitReport.Text = "SplitContainerControl1"
        '
        'NC
        '
        Me.NC.ActiveGroup = Me.GroupOptions
        Me.NC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NC.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.GroupOptions})
        Me.NC.HideGroupCaptions = True
        Me.NC.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.ItemSurvey})
        Me.NC.LinkSelectionMode = DevExpress.XtraNavBar.LinkSelectionModeType.OneInGroup
        Me.NC.Location = New System.Drawing.Point(0, 0)
        Me.NC.MenuManager = Me.BM
        Me.NC.Name = "NC"
        Me.NC.OptionsNavPane.AllowOptionsMenuItem = True
        Me.NC.OptionsNavPane.ExpandedWidth = 204
        Me.NC.OptionsNavPane.ShowExpandButton = False
        Me.NC.OptionsNavPane.ShowOverflowButton = False
        Me.NC.OptionsNavPane.ShowOverflowPanel = False
        Me.NC.OptionsNavPane.ShowSplitter = False
        Me.NC.Size = New System.Drawing.Size(204, 580)
        Me.NC.TabIndex = 325
        Me.NC.Text = "NavBarControl1"
        Me.NC.View = New DevExpress.XtraNavBar.ViewInfo.SkinNavigationPaneViewInfoRegistrator()
        '
        'GroupOptions
        '
        Me.GroupOptions.Caption = "Grupe izvještaja"
        Me.GroupOptions.Expanded = True
        Me.GroupOptions.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.ItemSurvey)})
        Me.GroupOptions.Name = "GroupOptions"
        Me.GroupOptions.SelectedLinkIndex = 6
        '
        'ItemSurvey
        '
        Me.ItemSurvey.Caption = "Upitnici"
        Me.ItemSurvey.Name = "ItemSurvey"
        '
        'Grid
        '
        Me.Grid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Grid.Location = New System.Drawing.Point(0, 0)
        Me.Grid.MainView = Me.View
        Me.Grid.Name = "Grid"
        Me.Grid.Size = New System.Drawing.Size(901, 580)
        Me.Grid.TabIndex = 13
        Me.Grid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.View})
        '
        'View
        '
        Me.View.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2})
        Me.View.DetailTabHeaderLocation = DevExpress.XtraTab.TabHeaderLocation.Left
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
        Me.View.OptionsView.ShowGroupPanel = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Izvještaj"
        Me.GridColumn1.FieldName = "Name"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 300
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Datum izrade"
        Me.GridColumn2.FieldName = "CreatedDate"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        Me.GridColumn2.Width = 555
        '
        'BarDockControl4
        '
        Me.BarDockControl4.CausesValidation = False
        Me.BarDockControl4.Dock = System.Windows.Forms.DockStyle.Right
        Me.BarDockControl4.Location = New System.Drawing.Point(1110, 47)
        Me.BarDockControl4.Size = New System.Drawing.Size(0, 580)
        '
        'ViewPopUpMenu
        '
        Me.ViewPopUpMenu.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnOpenReport), New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnPreviewReport)})
        Me.ViewPopUpMenu.Manager = Me.BM
        Me.ViewPopUpMenu.Name = "ViewPopUpMenu"
        '
        'frmReportAdministration
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1110, 627)
        Me.Controls.Add(Me.splitReport)
        Me.Controls.Add(Me.BarDockControl4)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "frmReportAdministration"
        Me.Text = "Podešavanje izvještaja"
        CType(Me.BM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.splitReport, System.ComponentModel.ISupportInitialize).EndInit()
        Me.splitReport.ResumeLayout(False)
        CType(Me.NC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewPopUpMenu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BM As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents barBtnClose As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_new As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_edit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_delete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_print As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents contextMenuNew As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents contextMenuEdit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents contextMenuStatusPrint As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_refresh As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents splitReport As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents NC As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents GroupOptions As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents ItemSurvey As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents Grid As DevExpress.XtraGrid.GridControl
    Friend WithEvents View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents pb_preview As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents standAloneBarSelected As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents BarDockControl4 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barBtnOpenReport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barBtnPreviewReport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ViewPopUpMenu As DevExpress.XtraBars.PopupMenu
End Class
