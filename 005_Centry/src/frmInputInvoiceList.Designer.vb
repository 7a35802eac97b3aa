<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInputInvoiceList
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
        Dim ElreVexFilterField1 As ObdaBex.Workspace.Classes.ElreVexFilterField = New ObdaBex.Workspace.Classes.ElreVexFilterField()
        Dim ElreVexFilterField2 As ObdaBex.Workspace.Classes.ElreVexFilterField = New ObdaBex.Workspace.Classes.ElreVexFilterField()
        Dim ElreVexFilterField3 As ObdaBex.Workspace.Classes.ElreVexFilterField = New ObdaBex.Workspace.Classes.ElreVexFilterField()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInputInvoiceList))
        Me.BM = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.pb_close = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_new = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_edit = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_delete = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_print = New DevExpress.XtraBars.BarButtonItem()
        Me.StandaloneBarDockControl1 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.SearchFilter = New ObdaBex.Workspace.ElreVexFilterControl()
        Me.gcInputInvoice = New DevExpress.XtraGrid.GridControl()
        Me.gvInputInvoice = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.ColInputInvoiceId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColInputInvoiceType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColInputInvoiceNumber = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColColInputInvoiceDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColColInputInvoiceDueDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColColInputInvoicePerson = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColColInputInvoiceAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColColInputInvoiceTaxable = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColColInputInvoiceNonTaxable = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColColInputInvoiceTax = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColColInputInvoiceTotalAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColColInputInvoicePaidAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColColInputInvoiceUnpaidAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColColInputInvoiceDescription = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColColInputInvoiceCurrency = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ElreVexPanelControl1 = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.CaptionImage = New DevExpress.XtraEditors.PictureEdit()
        Me.lblCaption = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.ElreVexGridSupportControl1 = New Centry.GridSupportControl()
        CType(Me.BM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.gcInputInvoice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvInputInvoice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexPanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexPanelControl1.SuspendLayout()
        CType(Me.CaptionImage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.BM.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.pb_close, Me.pb_new, Me.pb_edit, Me.pb_delete, Me.pb_print})
        Me.BM.MaxItemId = 6
        '
        'Bar1
        '
        Me.Bar1.BarName = "Tools"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.Bar1.FloatLocation = New System.Drawing.Point(193, 256)
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.pb_close), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_new, True), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_edit), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_delete), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_print, True)})
        Me.Bar1.OptionsBar.AllowQuickCustomization = False
        Me.Bar1.OptionsBar.DisableCustomization = True
        Me.Bar1.OptionsBar.DrawDragBorder = False
        Me.Bar1.OptionsBar.MultiLine = True
        Me.Bar1.OptionsBar.UseWholeRow = True
        Me.Bar1.StandaloneBarDockControl = Me.StandaloneBarDockControl1
        Me.Bar1.Text = "Tools"
        '
        'pb_close
        '
        Me.pb_close.Caption = "Zatvori"
        Me.pb_close.Glyph = My.Resources.Resources.exit_32
        Me.pb_close.Id = 0
        Me.pb_close.Name = "pb_close"
        Me.pb_close.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'pb_new
        '
        Me.pb_new.Caption = "Novi"
        Me.pb_new.Glyph = My.Resources.Resources.star_yellow_add_32
        Me.pb_new.Id = 1
        Me.pb_new.Name = "pb_new"
        Me.pb_new.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'pb_edit
        '
        Me.pb_edit.Caption = "Ažuriraj"
        Me.pb_edit.Glyph = My.Resources.Resources.star_yellow_edit_32
        Me.pb_edit.Id = 2
        Me.pb_edit.Name = "pb_edit"
        Me.pb_edit.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'pb_delete
        '
        Me.pb_delete.Caption = "Obriši"
        Me.pb_delete.Glyph = My.Resources.Resources.star_yellow_delete_32
        Me.pb_delete.Id = 3
        Me.pb_delete.Name = "pb_delete"
        Me.pb_delete.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'pb_print
        '
        Me.pb_print.Caption = "Ispis"
        Me.pb_print.Glyph = My.Resources.Resources.printer_32
        Me.pb_print.Id = 5
        Me.pb_print.Name = "pb_print"
        Me.pb_print.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'StandaloneBarDockControl1
        '
        Me.StandaloneBarDockControl1.CausesValidation = False
        Me.StandaloneBarDockControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl1.Location = New System.Drawing.Point(0, 0)
        Me.StandaloneBarDockControl1.Name = "StandaloneBarDockControl1"
        Me.StandaloneBarDockControl1.Size = New System.Drawing.Size(1225, 46)
        Me.StandaloneBarDockControl1.Text = "StandaloneBarDockControl1"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(1225, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 546)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1225, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 546)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1225, 0)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 546)
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Controls.Add(Me.ElreVexGridSupportControl1)
        Me.GroupControl1.Controls.Add(Me.SearchFilter)
        Me.GroupControl1.Location = New System.Drawing.Point(12, 108)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(1201, 87)
        Me.GroupControl1.TabIndex = 5
        Me.GroupControl1.Text = "Pretraga"
        '
        'SearchFilter
        '
        Me.SearchFilter._FlowPanelSize = New System.Drawing.Size(0, 0)
        Me.SearchFilter.ElreVexDatabaseLayer = Nothing
        Me.SearchFilter.ElreVexFilterColumns = 1
        ElreVexFilterField1.Caption = "Razdoblje"
        ElreVexFilterField1.ChooserCustomDisplayField = ""
        ElreVexFilterField1.ChooserCustomPrimaryKey = Nothing
        ElreVexFilterField1.ChooserCustomQuery = Nothing
        ElreVexFilterField1.ChooserCustomTableName = Nothing
        ElreVexFilterField1.ChooserDataTable = ObdaBex.Workspace.Enumerators.ElreVexDataTableType.Custom
        ElreVexFilterField1.ChooserDropDownSize = New System.Drawing.Size(0, 0)
        ElreVexFilterField1.ChooserShowGridHeader = False
        ElreVexFilterField1.ColumnType = ObdaBex.Database.Types.DatabaseLayerDBType.DateTime
        ElreVexFilterField1.Compare1 = ObdaBex.Workspace.Enumerators.ElreVexFilterCompareType.GreaterOrEqual
        ElreVexFilterField1.Compare2 = ObdaBex.Workspace.Enumerators.ElreVexFilterCompareType.LessOrEqual
        ElreVexFilterField1.CustomControl = Nothing
        ElreVexFilterField1.FieldName = "iih.invoice_date"
        ElreVexFilterField1.FilterType = ObdaBex.Workspace.Enumerators.ElreVexFilterColumnType.Date
        ElreVexFilterField1.Format = Nothing
        ElreVexFilterField1.LabelWidth = 100
        ElreVexFilterField1.Level = ObdaBex.Workspace.Enumerators.ElreVexFilterLevelType.Level0
        ElreVexFilterField1.NumberDecimals = 0
        ElreVexFilterField1.RangedValue = True
        ElreVexFilterField1.Visible = True
        ElreVexFilterField1.Width = 100
        ElreVexFilterField2.Caption = "Broj"
        ElreVexFilterField2.ChooserCustomDisplayField = Nothing
        ElreVexFilterField2.ChooserCustomPrimaryKey = Nothing
        ElreVexFilterField2.ChooserCustomQuery = Nothing
        ElreVexFilterField2.ChooserCustomTableName = Nothing
        ElreVexFilterField2.ChooserDataTable = ObdaBex.Workspace.Enumerators.ElreVexDataTableType.Custom
        ElreVexFilterField2.ChooserDropDownSize = New System.Drawing.Size(0, 0)
        ElreVexFilterField2.ChooserShowGridHeader = False
        ElreVexFilterField2.ColumnType = ObdaBex.Database.Types.DatabaseLayerDBType.Number
        ElreVexFilterField2.Compare1 = ObdaBex.Workspace.Enumerators.ElreVexFilterCompareType.Equal
        ElreVexFilterField2.Compare2 = ObdaBex.Workspace.Enumerators.ElreVexFilterCompareType.Equal
        ElreVexFilterField2.CustomControl = Nothing
        ElreVexFilterField2.FieldName = "iih.invoice_number"
        ElreVexFilterField2.FilterType = ObdaBex.Workspace.Enumerators.ElreVexFilterColumnType.Number
        ElreVexFilterField2.Format = Nothing
        ElreVexFilterField2.LabelWidth = 100
        ElreVexFilterField2.Level = ObdaBex.Workspace.Enumerators.ElreVexFilterLevelType.Level0
        ElreVexFilterField2.NumberDecimals = 0
        ElreVexFilterField2.Visible = True
        ElreVexFilterField2.Width = 100
        ElreVexFilterField3.Caption = "Pošiljatelj"
        ElreVexFilterField3.ChooserCustomDisplayField = "name"
        ElreVexFilterField3.ChooserCustomPrimaryKey = "id"
        ElreVexFilterField3.ChooserCustomQuery = ""
        ElreVexFilterField3.ChooserCustomTableName = "Person"
        ElreVexFilterField3.ChooserDataTable = ObdaBex.Workspace.Enumerators.ElreVexDataTableType.Custom
        ElreVexFilterField3.ChooserDropDownSize = New System.Drawing.Size(0, 0)
        ElreVexFilterField3.ChooserFetchDataOnPopup = True
        ElreVexFilterField3.ChooserShowGridHeader = False
        ElreVexFilterField3.ColumnType = ObdaBex.Database.Types.DatabaseLayerDBType.Number
        ElreVexFilterField3.Compare1 = ObdaBex.Workspace.Enumerators.ElreVexFilterCompareType.Equal
        ElreVexFilterField3.Compare2 = ObdaBex.Workspace.Enumerators.ElreVexFilterCompareType.Equal
        ElreVexFilterField3.CustomControl = Nothing
        ElreVexFilterField3.FieldName = "p.id"
        ElreVexFilterField3.FilterType = ObdaBex.Workspace.Enumerators.ElreVexFilterColumnType.Number
        ElreVexFilterField3.Format = Nothing
        ElreVexFilterField3.LabelWidth = 100
        ElreVexFilterField3.Level = ObdaBex.Workspace.Enumerators.ElreVexFilterLevelType.Level0
        ElreVexFilterField3.NumberDecimals = 0
        ElreVexFilterField3.Visible = True
        ElreVexFilterField3.Width = 200
        Me.SearchFilter.ElreVexFilterFields.Add(ElreVexFilterField1)
        Me.SearchFilter.ElreVexFilterFields.Add(ElreVexFilterField2)
        Me.SearchFilter.ElreVexFilterFields.Add(ElreVexFilterField3)
        Me.SearchFilter.ElreVexSearchPanelBorderVisible = False
        Me.SearchFilter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SearchFilter.Location = New System.Drawing.Point(2, 20)
        Me.SearchFilter.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SearchFilter.Name = "SearchFilter"
        Me.SearchFilter.Size = New System.Drawing.Size(1197, 65)
        Me.SearchFilter.TabIndex = 1
        '
        'gcInputInvoice
        '
        Me.gcInputInvoice.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.gcInputInvoice.Location = New System.Drawing.Point(12, 200)
        Me.gcInputInvoice.MainView = Me.gvInputInvoice
        Me.gcInputInvoice.MenuManager = Me.BM
        Me.gcInputInvoice.Name = "gcInputInvoice"
        Me.gcInputInvoice.Size = New System.Drawing.Size(1201, 334)
        Me.gcInputInvoice.TabIndex = 10
        Me.gcInputInvoice.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvInputInvoice})
        '
        'gvInputInvoice
        '
        Me.gvInputInvoice.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.ColInputInvoiceId, Me.ColInputInvoiceType, Me.ColInputInvoiceNumber, Me.ColColInputInvoiceDate, Me.ColColInputInvoiceDueDate, Me.ColColInputInvoicePerson, Me.ColColInputInvoiceAmount, Me.ColColInputInvoiceTaxable, Me.ColColInputInvoiceNonTaxable, Me.ColColInputInvoiceTax, Me.ColColInputInvoiceTotalAmount, Me.ColColInputInvoicePaidAmount, Me.ColColInputInvoiceUnpaidAmount, Me.ColColInputInvoiceDescription, Me.ColColInputInvoiceCurrency})
        Me.gvInputInvoice.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.gvInputInvoice.GridControl = Me.gcInputInvoice
        Me.gvInputInvoice.Name = "gvInputInvoice"
        Me.gvInputInvoice.OptionsBehavior.Editable = False
        Me.gvInputInvoice.OptionsBehavior.ReadOnly = True
        Me.gvInputInvoice.OptionsCustomization.AllowFilter = False
        Me.gvInputInvoice.OptionsFilter.AllowColumnMRUFilterList = False
        Me.gvInputInvoice.OptionsFilter.AllowFilterEditor = False
        Me.gvInputInvoice.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.gvInputInvoice.OptionsFilter.AllowMRUFilterList = False
        Me.gvInputInvoice.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.gvInputInvoice.OptionsSelection.MultiSelect = True
        Me.gvInputInvoice.OptionsView.ColumnAutoWidth = False
        Me.gvInputInvoice.OptionsView.ShowFooter = True
        Me.gvInputInvoice.OptionsView.ShowGroupPanel = False
        Me.gvInputInvoice.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.ColColInputInvoiceDate, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'ColInputInvoiceId
        '
        Me.ColInputInvoiceId.Caption = "Id"
        Me.ColInputInvoiceId.FieldName = "id"
        Me.ColInputInvoiceId.Name = "ColInputInvoiceId"
        '
        'ColInputInvoiceType
        '
        Me.ColInputInvoiceType.Caption = "Vrsta"
        Me.ColInputInvoiceType.FieldName = "invoice_type_name"
        Me.ColInputInvoiceType.Name = "ColInputInvoiceType"
        Me.ColInputInvoiceType.Visible = True
        Me.ColInputInvoiceType.VisibleIndex = 0
        Me.ColInputInvoiceType.Width = 200
        '
        'ColInputInvoiceNumber
        '
        Me.ColInputInvoiceNumber.Caption = "Broj računa"
        Me.ColInputInvoiceNumber.FieldName = "invoice_number"
        Me.ColInputInvoiceNumber.Name = "ColInputInvoiceNumber"
        Me.ColInputInvoiceNumber.Visible = True
        Me.ColInputInvoiceNumber.VisibleIndex = 1
        Me.ColInputInvoiceNumber.Width = 100
        '
        'ColColInputInvoiceDate
        '
        Me.ColColInputInvoiceDate.Caption = "Datum"
        Me.ColColInputInvoiceDate.DisplayFormat.FormatString = "d"
        Me.ColColInputInvoiceDate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.ColColInputInvoiceDate.FieldName = "invoice_date"
        Me.ColColInputInvoiceDate.Name = "ColColInputInvoiceDate"
        Me.ColColInputInvoiceDate.Visible = True
        Me.ColColInputInvoiceDate.VisibleIndex = 2
        Me.ColColInputInvoiceDate.Width = 100
        '
        'ColColInputInvoiceDueDate
        '
        Me.ColColInputInvoiceDueDate.Caption = "Dospijeće"
        Me.ColColInputInvoiceDueDate.DisplayFormat.FormatString = "d"
        Me.ColColInputInvoiceDueDate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.ColColInputInvoiceDueDate.FieldName = "due_date"
        Me.ColColInputInvoiceDueDate.Name = "ColColInputInvoiceDueDate"
        Me.ColColInputInvoiceDueDate.Visible = True
        Me.ColColInputInvoiceDueDate.VisibleIndex = 3
        Me.ColColInputInvoiceDueDate.Width = 100
        '
        'ColColInputInvoicePerson
        '
        Me.ColColInputInvoicePerson.Caption = "Pošiljatelj"
        Me.ColColInputInvoicePerson.FieldName = "person_name"
        Me.ColColInputInvoicePerson.Name = "ColColInputInvoicePerson"
        Me.ColColInputInvoicePerson.Visible = True
        Me.ColColInputInvoicePerson.VisibleIndex = 4
        Me.ColColInputInvoicePerson.Width = 200
        '
        'ColColInputInvoiceAmount
        '
        Me.ColColInputInvoiceAmount.AppearanceCell.Options.UseTextOptions = True
        Me.ColColInputInvoiceAmount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ColColInputInvoiceAmount.AppearanceHeader.Options.UseTextOptions = True
        Me.ColColInputInvoiceAmount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ColColInputInvoiceAmount.Caption = "Iznos"
        Me.ColColInputInvoiceAmount.DisplayFormat.FormatString = "n2"
        Me.ColColInputInvoiceAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ColColInputInvoiceAmount.FieldName = "amount"
        Me.ColColInputInvoiceAmount.Name = "ColColInputInvoiceAmount"
        Me.ColColInputInvoiceAmount.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "amount", "{0:n2}")})
        Me.ColColInputInvoiceAmount.Visible = True
        Me.ColColInputInvoiceAmount.VisibleIndex = 5
        Me.ColColInputInvoiceAmount.Width = 100
        '
        'ColColInputInvoiceTaxable
        '
        Me.ColColInputInvoiceTaxable.AppearanceCell.Options.UseTextOptions = True
        Me.ColColInputInvoiceTaxable.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ColColInputInvoiceTaxable.AppearanceHeader.Options.UseTextOptions = True
        Me.ColColInputInvoiceTaxable.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ColColInputInvoiceTaxable.Caption = "Oporezivo"
        Me.ColColInputInvoiceTaxable.DisplayFormat.FormatString = "n2"
        Me.ColColInputInvoiceTaxable.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ColColInputInvoiceTaxable.FieldName = "taxable"
        Me.ColColInputInvoiceTaxable.Name = "ColColInputInvoiceTaxable"
        Me.ColColInputInvoiceTaxable.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "taxable", "{0:n2}")})
        Me.ColColInputInvoiceTaxable.Visible = True
        Me.ColColInputInvoiceTaxable.VisibleIndex = 6
        Me.ColColInputInvoiceTaxable.Width = 100
        '
        'ColColInputInvoiceNonTaxable
        '
        Me.ColColInputInvoiceNonTaxable.AppearanceCell.Options.UseTextOptions = True
        Me.ColColInputInvoiceNonTaxable.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ColColInputInvoiceNonTaxable.AppearanceHeader.Options.UseTextOptions = True
        Me.ColColInputInvoiceNonTaxable.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ColColInputInvoiceNonTaxable.Caption = "Neoporezivo"
        Me.ColColInputInvoiceNonTaxable.DisplayFormat.FormatString = "n2"
        Me.ColColInputInvoiceNonTaxable.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ColColInputInvoiceNonTaxable.FieldName = "non_taxable"
        Me.ColColInputInvoiceNonTaxable.Name = "ColColInputInvoiceNonTaxable"
        Me.ColColInputInvoiceNonTaxable.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "non_taxable", "{0:n2}")})
        Me.ColColInputInvoiceNonTaxable.Visible = True
        Me.ColColInputInvoiceNonTaxable.VisibleIndex = 7
        Me.ColColInputInvoiceNonTaxable.Width = 100
        '
        'ColColInputInvoiceTax
        '
        Me.ColColInputInvoiceTax.AppearanceCell.Options.UseTextOptions = True
        Me.ColColInputInvoiceTax.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ColColInputInvoiceTax.AppearanceHeader.Options.UseTextOptions = True
        Me.ColColInputInvoiceTax.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ColColInputInvoiceTax.Caption = "Porez"
        Me.ColColInputInvoiceTax.DisplayFormat.FormatString = "n2"
        Me.ColColInputInvoiceTax.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ColColInputInvoiceTax.FieldName = "tax_amount"
        Me.ColColInputInvoiceTax.Name = "ColColInputInvoiceTax"
        Me.ColColInputInvoiceTax.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "tax_amount", "{0:n2}")})
        Me.ColColInputInvoiceTax.Visible = True
        Me.ColColInputInvoiceTax.VisibleIndex = 8
        Me.ColColInputInvoiceTax.Width = 100
        '
        'ColColInputInvoiceTotalAmount
        '
        Me.ColColInputInvoiceTotalAmount.AppearanceCell.Options.UseTextOptions = True
        Me.ColColInputInvoiceTotalAmount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ColColInputInvoiceTotalAmount.AppearanceHeader.Options.UseTextOptions = True
        Me.ColColInputInvoiceTotalAmount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ColColInputInvoiceTotalAmount.Caption = "Ukupno"
        Me.ColColInputInvoiceTotalAmount.DisplayFormat.FormatString = "n2"
        Me.ColColInputInvoiceTotalAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ColColInputInvoiceTotalAmount.FieldName = "total_amount"
        Me.ColColInputInvoiceTotalAmount.Name = "ColColInputInvoiceTotalAmount"
        Me.ColColInputInvoiceTotalAmount.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "total_amount", "{0:n2}")})
        Me.ColColInputInvoiceTotalAmount.Visible = True
        Me.ColColInputInvoiceTotalAmount.VisibleIndex = 9
        Me.ColColInputInvoiceTotalAmount.Width = 100
        '
        'ColColInputInvoicePaidAmount
        '
        Me.ColColInputInvoicePaidAmount.AppearanceCell.Options.UseTextOptions = True
        Me.ColColInputInvoicePaidAmount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ColColInputInvoicePaidAmount.AppearanceHeader.Options.UseTextOptions = True
        Me.ColColInputInvoicePaidAmount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ColColInputInvoicePaidAmount.Caption = "Plaćeno"
        Me.ColColInputInvoicePaidAmount.DisplayFormat.FormatString = "n2"
        Me.ColColInputInvoicePaidAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ColColInputInvoicePaidAmount.FieldName = "paid_amount"
        Me.ColColInputInvoicePaidAmount.Name = "ColColInputInvoicePaidAmount"
        Me.ColColInputInvoicePaidAmount.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "paid_amount", "{0:n2}")})
        Me.ColColInputInvoicePaidAmount.Visible = True
        Me.ColColInputInvoicePaidAmount.VisibleIndex = 10
        Me.ColColInputInvoicePaidAmount.Width = 100
        '
        'ColColInputInvoiceUnpaidAmount
        '
        Me.ColColInputInvoiceUnpaidAmount.AppearanceCell.Options.UseTextOptions = True
        Me.ColColInputInvoiceUnpaidAmount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ColColInputInvoiceUnpaidAmount.AppearanceHeader.Options.UseTextOptions = True
        Me.ColColInputInvoiceUnpaidAmount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ColColInputInvoiceUnpaidAmount.Caption = "Ovoreno"
        Me.ColColInputInvoiceUnpaidAmount.DisplayFormat.FormatString = "n2"
        Me.ColColInputInvoiceUnpaidAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ColColInputInvoiceUnpaidAmount.FieldName = "unpaid_amount"
        Me.ColColInputInvoiceUnpaidAmount.Name = "ColColInputInvoiceUnpaidAmount"
        Me.ColColInputInvoiceUnpaidAmount.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "unpaid_amount", "{0:n2}")})
        Me.ColColInputInvoiceUnpaidAmount.Visible = True
        Me.ColColInputInvoiceUnpaidAmount.VisibleIndex = 11
        Me.ColColInputInvoiceUnpaidAmount.Width = 100
        '
        'ColColInputInvoiceDescription
        '
        Me.ColColInputInvoiceDescription.Caption = "Napomena"
        Me.ColColInputInvoiceDescription.FieldName = "description"
        Me.ColColInputInvoiceDescription.Name = "ColColInputInvoiceDescription"
        Me.ColColInputInvoiceDescription.Visible = True
        Me.ColColInputInvoiceDescription.VisibleIndex = 12
        Me.ColColInputInvoiceDescription.Width = 200
        '
        'ColColInputInvoiceCurrency
        '
        Me.ColColInputInvoiceCurrency.Caption = "Valuta"
        Me.ColColInputInvoiceCurrency.FieldName = "currency_code"
        Me.ColColInputInvoiceCurrency.Name = "ColColInputInvoiceCurrency"
        Me.ColColInputInvoiceCurrency.Visible = True
        Me.ColColInputInvoiceCurrency.VisibleIndex = 13
        Me.ColColInputInvoiceCurrency.Width = 100
        '
        'ElreVexPanelControl1
        '
        Me.ElreVexPanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ElreVexPanelControl1.Controls.Add(Me.CaptionImage)
        Me.ElreVexPanelControl1.Controls.Add(Me.lblCaption)
        Me.ElreVexPanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.ElreVexPanelControl1.Location = New System.Drawing.Point(0, 46)
        Me.ElreVexPanelControl1.Name = "ElreVexPanelControl1"
        Me.ElreVexPanelControl1.Size = New System.Drawing.Size(1225, 56)
        Me.ElreVexPanelControl1.TabIndex = 213
        '
        'CaptionImage
        '
        Me.CaptionImage.EditValue = My.Resources.Resources.ios_input_invoice_48
        Me.CaptionImage.Location = New System.Drawing.Point(4, 1)
        Me.CaptionImage.Name = "CaptionImage"
        Me.CaptionImage.Properties.AllowFocused = False
        Me.CaptionImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.CaptionImage.Properties.Appearance.Options.UseBackColor = True
        Me.CaptionImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.CaptionImage.Properties.ReadOnly = True
        Me.CaptionImage.Properties.ShowMenu = False
        Me.CaptionImage.Size = New System.Drawing.Size(49, 52)
        Me.CaptionImage.TabIndex = 296
        '
        'lblCaption
        '
        Me.lblCaption.Appearance.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblCaption.Location = New System.Drawing.Point(62, 12)
        Me.lblCaption.Name = "lblCaption"
        Me.lblCaption.Size = New System.Drawing.Size(151, 33)
        Me.lblCaption.TabIndex = 209
        Me.lblCaption.Text = "Ulazni računi"
        '
        'ElreVexGridSupportControl1
        '
        Me.ElreVexGridSupportControl1.AllowFocus = False
        Me.ElreVexGridSupportControl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ElreVexGridSupportControl1.ElreVexGridSource = Me.gcInputInvoice
        Me.ElreVexGridSupportControl1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ElreVexGridSupportControl1.Image = CType(resources.GetObject("ElreVexGridSupportControl1.Image"), System.Drawing.Image)
        Me.ElreVexGridSupportControl1.Location = New System.Drawing.Point(1134, 59)
        Me.ElreVexGridSupportControl1.MenuManager = Me.BM
        Me.ElreVexGridSupportControl1.Name = "ElreVexGridSupportControl1"
        Me.ElreVexGridSupportControl1.Size = New System.Drawing.Size(62, 23)
        Me.ElreVexGridSupportControl1.TabIndex = 21
        '
        'frmInputInvoiceList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1225, 546)
        Me.Controls.Add(Me.ElreVexPanelControl1)
        Me.Controls.Add(Me.gcInputInvoice)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.StandaloneBarDockControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmInputInvoiceList"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ulazni računi"
        CType(Me.BM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.gcInputInvoice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvInputInvoice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexPanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexPanelControl1.ResumeLayout(False)
        Me.ElreVexPanelControl1.PerformLayout()
        CType(Me.CaptionImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BM As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents pb_close As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_new As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_edit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_delete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_print As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents StandaloneBarDockControl1 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents SearchFilter As ObdaBex.Workspace.ElreVexFilterControl
    Friend WithEvents gcInputInvoice As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvInputInvoice As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ColInputInvoiceId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColColInputInvoiceDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColColInputInvoicePerson As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColColInputInvoiceAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColInputInvoiceType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColColInputInvoiceDueDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColColInputInvoiceTaxable As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColColInputInvoiceNonTaxable As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColColInputInvoiceTax As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColColInputInvoiceTotalAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColColInputInvoicePaidAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColColInputInvoiceUnpaidAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColColInputInvoiceDescription As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColColInputInvoiceCurrency As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColInputInvoiceNumber As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ElreVexPanelControl1 As ObdaBex.Workspace.ElreVexPanelControl
    Friend WithEvents CaptionImage As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents lblCaption As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents ElreVexGridSupportControl1 As Centry.GridSupportControl
End Class
