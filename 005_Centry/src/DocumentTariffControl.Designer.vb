<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DocumentTariffControl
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
        Me.TariffGrid = New DevExpress.XtraGrid.GridControl()
        Me.TariffView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ImagePictureEdit = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn53 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.StandaloneBarDockControl1 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.BM = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.menu_add = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_edit = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_delete = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_refresh = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_print = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_create_invoice_all = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.pb_menu_delete = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_create_invoice = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_create_invoices_all = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_for_calculation = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_not_for_calculation = New DevExpress.XtraBars.BarButtonItem()
        Me.ViewPopupMenu = New DevExpress.XtraBars.PopupMenu(Me.components)
        CType(Me.TariffGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TariffView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImagePictureEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewPopupMenu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TariffGrid
        '
        Me.TariffGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TariffGrid.Location = New System.Drawing.Point(0, 31)
        Me.TariffGrid.MainView = Me.TariffView
        Me.TariffGrid.Name = "TariffGrid"
        Me.TariffGrid.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ImagePictureEdit})
        Me.TariffGrid.Size = New System.Drawing.Size(794, 423)
        Me.TariffGrid.TabIndex = 16
        Me.TariffGrid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.TariffView})
        '
        'TariffView
        '
        Me.TariffView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn11, Me.GridColumn1, Me.GridColumn53, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8, Me.GridColumn9, Me.GridColumn10})
        Me.TariffView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.TariffView.GridControl = Me.TariffGrid
        Me.TariffView.Name = "TariffView"
        Me.TariffView.OptionsBehavior.Editable = False
        Me.TariffView.OptionsBehavior.ReadOnly = True
        Me.TariffView.OptionsCustomization.AllowFilter = False
        Me.TariffView.OptionsFilter.AllowColumnMRUFilterList = False
        Me.TariffView.OptionsFilter.AllowFilterEditor = False
        Me.TariffView.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.TariffView.OptionsFilter.AllowMRUFilterList = False
        Me.TariffView.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.TariffView.OptionsSelection.MultiSelect = True
        Me.TariffView.OptionsView.EnableAppearanceEvenRow = True
        Me.TariffView.OptionsView.EnableAppearanceOddRow = True
        Me.TariffView.OptionsView.ShowGroupPanel = False
        Me.TariffView.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumn1, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "GridColumn11"
        Me.GridColumn11.ColumnEdit = Me.ImagePictureEdit
        Me.GridColumn11.FieldName = "image"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.OptionsColumn.AllowEdit = False
        Me.GridColumn11.OptionsColumn.FixedWidth = True
        Me.GridColumn11.OptionsColumn.ReadOnly = True
        Me.GridColumn11.OptionsColumn.ShowCaption = False
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 0
        Me.GridColumn11.Width = 30
        '
        'ImagePictureEdit
        '
        Me.ImagePictureEdit.Name = "ImagePictureEdit"
        Me.ImagePictureEdit.NullText = " "
        Me.ImagePictureEdit.PictureStoreMode = DevExpress.XtraEditors.Controls.PictureStoreMode.ByteArray
        Me.ImagePictureEdit.ReadOnly = True
        Me.ImagePictureEdit.ShowMenu = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Datum"
        Me.GridColumn1.DisplayFormat.FormatString = "dd.MM.yyyy"
        Me.GridColumn1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn1.FieldName = "tariff_date"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.OptionsColumn.AllowSize = False
        Me.GridColumn1.OptionsColumn.FixedWidth = True
        Me.GridColumn1.OptionsColumn.ReadOnly = True
        Me.GridColumn1.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn1.OptionsFilter.AllowFilter = False
        Me.GridColumn1.OptionsFilter.ImmediateUpdateAutoFilter = False
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 1
        Me.GridColumn1.Width = 80
        '
        'GridColumn53
        '
        Me.GridColumn53.Caption = "Trošak"
        Me.GridColumn53.FieldName = "name"
        Me.GridColumn53.Name = "GridColumn53"
        Me.GridColumn53.OptionsColumn.AllowEdit = False
        Me.GridColumn53.OptionsColumn.ReadOnly = True
        Me.GridColumn53.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn53.OptionsFilter.AllowFilter = False
        Me.GridColumn53.OptionsFilter.ImmediateUpdateAutoFilter = False
        Me.GridColumn53.Visible = True
        Me.GridColumn53.VisibleIndex = 2
        Me.GridColumn53.Width = 200
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Valuta"
        Me.GridColumn2.FieldName = "currency_name"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.OptionsColumn.FixedWidth = True
        Me.GridColumn2.OptionsColumn.ReadOnly = True
        Me.GridColumn2.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn2.OptionsFilter.AllowFilter = False
        Me.GridColumn2.OptionsFilter.ImmediateUpdateAutoFilter = False
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 3
        Me.GridColumn2.Width = 60
        '
        'GridColumn3
        '
        Me.GridColumn3.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn3.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn3.Caption = "Cijena"
        Me.GridColumn3.DisplayFormat.FormatString = "n2"
        Me.GridColumn3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn3.FieldName = "price"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.GridColumn3.OptionsColumn.FixedWidth = True
        Me.GridColumn3.OptionsColumn.ReadOnly = True
        Me.GridColumn3.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn3.OptionsFilter.AllowFilter = False
        Me.GridColumn3.OptionsFilter.ImmediateUpdateAutoFilter = False
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 4
        Me.GridColumn3.Width = 100
        '
        'GridColumn4
        '
        Me.GridColumn4.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn4.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn4.Caption = "Količina"
        Me.GridColumn4.DisplayFormat.FormatString = "n2"
        Me.GridColumn4.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn4.FieldName = "quantity"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowEdit = False
        Me.GridColumn4.OptionsColumn.FixedWidth = True
        Me.GridColumn4.OptionsColumn.ReadOnly = True
        Me.GridColumn4.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn4.OptionsFilter.AllowFilter = False
        Me.GridColumn4.OptionsFilter.ImmediateUpdateAutoFilter = False
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 5
        Me.GridColumn4.Width = 100
        '
        'GridColumn5
        '
        Me.GridColumn5.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn5.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn5.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn5.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn5.Caption = "Iznos"
        Me.GridColumn5.DisplayFormat.FormatString = "n2"
        Me.GridColumn5.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn5.FieldName = "amount"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.OptionsColumn.AllowEdit = False
        Me.GridColumn5.OptionsColumn.FixedWidth = True
        Me.GridColumn5.OptionsColumn.ReadOnly = True
        Me.GridColumn5.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn5.OptionsFilter.AllowFilter = False
        Me.GridColumn5.OptionsFilter.ImmediateUpdateAutoFilter = False
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 6
        Me.GridColumn5.Width = 100
        '
        'GridColumn6
        '
        Me.GridColumn6.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn6.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn6.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn6.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn6.Caption = "Porez%"
        Me.GridColumn6.DisplayFormat.FormatString = "n2"
        Me.GridColumn6.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn6.FieldName = "tax_rate"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.OptionsColumn.AllowEdit = False
        Me.GridColumn6.OptionsColumn.FixedWidth = True
        Me.GridColumn6.OptionsColumn.ReadOnly = True
        Me.GridColumn6.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn6.OptionsFilter.AllowFilter = False
        Me.GridColumn6.OptionsFilter.ImmediateUpdateAutoFilter = False
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 7
        Me.GridColumn6.Width = 60
        '
        'GridColumn7
        '
        Me.GridColumn7.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn7.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn7.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn7.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn7.Caption = "Porez"
        Me.GridColumn7.DisplayFormat.FormatString = "n2"
        Me.GridColumn7.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn7.FieldName = "tax_amount"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.OptionsColumn.AllowEdit = False
        Me.GridColumn7.OptionsColumn.FixedWidth = True
        Me.GridColumn7.OptionsColumn.ReadOnly = True
        Me.GridColumn7.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn7.OptionsFilter.AllowFilter = False
        Me.GridColumn7.OptionsFilter.ImmediateUpdateAutoFilter = False
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 8
        Me.GridColumn7.Width = 100
        '
        'GridColumn8
        '
        Me.GridColumn8.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn8.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn8.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn8.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn8.Caption = "Ukupno"
        Me.GridColumn8.DisplayFormat.FormatString = "n2"
        Me.GridColumn8.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn8.FieldName = "total"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.OptionsColumn.AllowEdit = False
        Me.GridColumn8.OptionsColumn.FixedWidth = True
        Me.GridColumn8.OptionsColumn.ReadOnly = True
        Me.GridColumn8.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn8.OptionsFilter.AllowFilter = False
        Me.GridColumn8.OptionsFilter.ImmediateUpdateAutoFilter = False
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 9
        Me.GridColumn8.Width = 100
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "Račun"
        Me.GridColumn9.FieldName = "invoice_number"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.OptionsColumn.AllowEdit = False
        Me.GridColumn9.OptionsColumn.FixedWidth = True
        Me.GridColumn9.OptionsColumn.ReadOnly = True
        Me.GridColumn9.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn9.OptionsFilter.AllowFilter = False
        Me.GridColumn9.OptionsFilter.ImmediateUpdateAutoFilter = False
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 10
        Me.GridColumn9.Width = 100
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "Datum plaćanja"
        Me.GridColumn10.DisplayFormat.FormatString = "dd.MM.yyyy"
        Me.GridColumn10.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn10.FieldName = "payment_date"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.OptionsColumn.AllowEdit = False
        Me.GridColumn10.OptionsColumn.FixedWidth = True
        Me.GridColumn10.OptionsColumn.ReadOnly = True
        Me.GridColumn10.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn10.OptionsFilter.AllowFilter = False
        Me.GridColumn10.OptionsFilter.ImmediateUpdateAutoFilter = False
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 11
        Me.GridColumn10.Width = 80
        '
        'StandaloneBarDockControl1
        '
        Me.StandaloneBarDockControl1.AutoSize = True
        Me.StandaloneBarDockControl1.CausesValidation = False
        Me.StandaloneBarDockControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl1.Location = New System.Drawing.Point(0, 0)
        Me.StandaloneBarDockControl1.Name = "StandaloneBarDockControl1"
        Me.StandaloneBarDockControl1.Size = New System.Drawing.Size(794, 31)
        Me.StandaloneBarDockControl1.Text = "StandaloneBarDockControl1"
        '
        'BM
        '
        Me.BM.AllowCustomization = False
        Me.BM.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1})
        Me.BM.DockControls.Add(Me.barDockControlTop)
        Me.BM.DockControls.Add(Me.barDockControlBottom)
        Me.BM.DockControls.Add(Me.barDockControlLeft)
        Me.BM.DockControls.Add(Me.barDockControlRight)
        Me.BM.DockControls.Add(Me.StandaloneBarDockControl1)
        Me.BM.Form = Me
        Me.BM.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.menu_add, Me.menu_delete, Me.menu_edit, Me.menu_refresh, Me.menu_print, Me.pb_menu_delete, Me.pb_menu_create_invoice, Me.menu_create_invoice_all, Me.pb_menu_create_invoices_all, Me.menu_for_calculation, Me.menu_not_for_calculation})
        Me.BM.MaxItemId = 11
        '
        'Bar1
        '
        Me.Bar1.BarName = "Custom 3"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.Bar1.FloatLocation = New System.Drawing.Point(84, 165)
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.menu_add), New DevExpress.XtraBars.LinkPersistInfo(Me.menu_edit), New DevExpress.XtraBars.LinkPersistInfo(Me.menu_delete, True), New DevExpress.XtraBars.LinkPersistInfo(Me.menu_refresh, True), New DevExpress.XtraBars.LinkPersistInfo(Me.menu_print), New DevExpress.XtraBars.LinkPersistInfo(Me.menu_create_invoice_all, True)})
        Me.Bar1.OptionsBar.AllowQuickCustomization = False
        Me.Bar1.OptionsBar.DisableClose = True
        Me.Bar1.OptionsBar.DisableCustomization = True
        Me.Bar1.OptionsBar.DrawDragBorder = False
        Me.Bar1.OptionsBar.UseWholeRow = True
        Me.Bar1.StandaloneBarDockControl = Me.StandaloneBarDockControl1
        Me.Bar1.Text = "Custom 3"
        '
        'menu_add
        '
        Me.menu_add.Caption = "Dodaj trošak"
        Me.menu_add.Glyph = Global.Centry.My.Resources.Resources.document_add_16
        Me.menu_add.Id = 0
        Me.menu_add.Name = "menu_add"
        Me.menu_add.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_edit
        '
        Me.menu_edit.Caption = "Izmijeni"
        Me.menu_edit.Glyph = Global.Centry.My.Resources.Resources.document_edit_16
        Me.menu_edit.Id = 2
        Me.menu_edit.Name = "menu_edit"
        Me.menu_edit.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_delete
        '
        Me.menu_delete.Caption = "Obriši"
        Me.menu_delete.Glyph = Global.Centry.My.Resources.Resources.document_delete_16
        Me.menu_delete.Id = 1
        Me.menu_delete.Name = "menu_delete"
        Me.menu_delete.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_refresh
        '
        Me.menu_refresh.Caption = "Osvježi"
        Me.menu_refresh.Glyph = Global.Centry.My.Resources.Resources.refresh_16
        Me.menu_refresh.Id = 3
        Me.menu_refresh.Name = "menu_refresh"
        Me.menu_refresh.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_print
        '
        Me.menu_print.Caption = "Ispis"
        Me.menu_print.Glyph = Global.Centry.My.Resources.Resources.printer_16
        Me.menu_print.Id = 4
        Me.menu_print.Name = "menu_print"
        Me.menu_print.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_create_invoice_all
        '
        Me.menu_create_invoice_all.Caption = "Fakturiraj nefakturirane"
        Me.menu_create_invoice_all.Id = 7
        Me.menu_create_invoice_all.Name = "menu_create_invoice_all"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(794, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 454)
        Me.barDockControlBottom.Size = New System.Drawing.Size(794, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 454)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(794, 0)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 454)
        '
        'pb_menu_delete
        '
        Me.pb_menu_delete.Caption = "Obriši"
        Me.pb_menu_delete.Glyph = Global.Centry.My.Resources.Resources.document_delete_16
        Me.pb_menu_delete.Id = 5
        Me.pb_menu_delete.Name = "pb_menu_delete"
        '
        'pb_menu_create_invoice
        '
        Me.pb_menu_create_invoice.Caption = "Fakturiraj"
        Me.pb_menu_create_invoice.Id = 6
        Me.pb_menu_create_invoice.Name = "pb_menu_create_invoice"
        '
        'pb_menu_create_invoices_all
        '
        Me.pb_menu_create_invoices_all.Caption = "Fakturiraj nefakturirane"
        Me.pb_menu_create_invoices_all.Id = 8
        Me.pb_menu_create_invoices_all.Name = "pb_menu_create_invoices_all"
        '
        'menu_for_calculation
        '
        Me.menu_for_calculation.Caption = "Obračunava se"
        Me.menu_for_calculation.Glyph = Global.Centry.My.Resources.Resources.check_16
        Me.menu_for_calculation.Id = 9
        Me.menu_for_calculation.Name = "menu_for_calculation"
        '
        'menu_not_for_calculation
        '
        Me.menu_not_for_calculation.Caption = "Ne obračunava se"
        Me.menu_not_for_calculation.Id = 10
        Me.menu_not_for_calculation.Name = "menu_not_for_calculation"
        '
        'ViewPopupMenu
        '
        Me.ViewPopupMenu.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.menu_add), New DevExpress.XtraBars.LinkPersistInfo(Me.menu_edit), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_delete, True), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_create_invoice, True), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_create_invoices_all), New DevExpress.XtraBars.LinkPersistInfo(Me.menu_for_calculation, True), New DevExpress.XtraBars.LinkPersistInfo(Me.menu_not_for_calculation)})
        Me.ViewPopupMenu.Manager = Me.BM
        Me.ViewPopupMenu.Name = "ViewPopupMenu"
        '
        'DocumentTariffControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TariffGrid)
        Me.Controls.Add(Me.StandaloneBarDockControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "DocumentTariffControl"
        Me.Size = New System.Drawing.Size(794, 454)
        CType(Me.TariffGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TariffView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImagePictureEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewPopupMenu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TariffGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents TariffView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn53 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents StandaloneBarDockControl1 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents BM As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents menu_add As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents menu_delete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents menu_edit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents menu_refresh As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents menu_print As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents pb_menu_delete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_menu_create_invoice As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ViewPopupMenu As DevExpress.XtraBars.PopupMenu
    Friend WithEvents menu_create_invoice_all As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_menu_create_invoices_all As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ImagePictureEdit As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
    Friend WithEvents menu_for_calculation As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents menu_not_for_calculation As DevExpress.XtraBars.BarButtonItem
End Class
