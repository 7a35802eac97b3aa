<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDocumentCommunicationSave
    Inherits DevExpress.XtraEditors.XtraForm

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDocumentCommunicationSave))
        Me.ElreVexPanelControl1 = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.ElreVexPanelControl3 = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.SearchCasePerson = New Centry.ChooserControl()
        Me.ElreVexSpaceLabel1 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.Grid = New DevExpress.XtraGrid.GridControl()
        Me.View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn26 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn27 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn28 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ElreVexPanelControl2 = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.pb_search_clear = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_search = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.SearchCaseNumber = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.ElreVexSpaceLabel8 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.SearchPersonName = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.ElreVexSpaceLabel5 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.SearchMidfielderNumber = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.lblName = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.pb_spremi = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_izlaz = New ObdaBex.Workspace.ElreVexSimpleButton()
        CType(Me.ElreVexPanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexPanelControl1.SuspendLayout()
        CType(Me.ElreVexPanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexPanelControl3.SuspendLayout()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexPanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexPanelControl2.SuspendLayout()
        CType(Me.SearchCaseNumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchPersonName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchMidfielderNumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ElreVexPanelControl1
        '
        Me.ElreVexPanelControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ElreVexPanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ElreVexPanelControl1.Controls.Add(Me.ElreVexPanelControl3)
        Me.ElreVexPanelControl1.Controls.Add(Me.Grid)
        Me.ElreVexPanelControl1.Controls.Add(Me.ElreVexPanelControl2)
        Me.ElreVexPanelControl1.Location = New System.Drawing.Point(11, 12)
        Me.ElreVexPanelControl1.Name = "ElreVexPanelControl1"
        Me.ElreVexPanelControl1.Size = New System.Drawing.Size(714, 470)
        Me.ElreVexPanelControl1.TabIndex = 0
        '
        'ElreVexPanelControl3
        '
        Me.ElreVexPanelControl3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ElreVexPanelControl3.Controls.Add(Me.SearchCasePerson)
        Me.ElreVexPanelControl3.Controls.Add(Me.ElreVexSpaceLabel1)
        Me.ElreVexPanelControl3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ElreVexPanelControl3.Location = New System.Drawing.Point(0, 445)
        Me.ElreVexPanelControl3.Name = "ElreVexPanelControl3"
        Me.ElreVexPanelControl3.Size = New System.Drawing.Size(714, 25)
        Me.ElreVexPanelControl3.TabIndex = 34
        '
        'SearchCasePerson
        '
        Me.SearchCasePerson.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SearchCasePerson.CentryAddNewAllowed = False
        Me.SearchCasePerson.CentryAutoFetchDataOnPopup = True
        Me.SearchCasePerson.CentryDataObjectType = mdlEnumerators.DataObjectType.Person
        Me.SearchCasePerson.CentryEnabledEntry = True
        Me.SearchCasePerson.CentryEnabledFinder = True
        Me.SearchCasePerson.CentryReadOnly = False
        Me.SearchCasePerson.CentryReadOnlyShowLabel = False
        Me.SearchCasePerson.CentryRemoveAllowed = False
        Me.SearchCasePerson.CentryShowOnlyButton = False
        Me.SearchCasePerson.CentryWhere = ""
        Me.SearchCasePerson.Enabled = False
        Me.SearchCasePerson.ID = Nothing
        Me.SearchCasePerson.IDArray = CType(resources.GetObject("SearchCasePerson.IDArray"), System.Collections.Generic.List(Of Long))
        Me.SearchCasePerson.Location = New System.Drawing.Point(81, 2)
        Me.SearchCasePerson.MultiSelect = False
        Me.SearchCasePerson.Name = "SearchCasePerson"
        Me.SearchCasePerson.Size = New System.Drawing.Size(628, 20)
        Me.SearchCasePerson.TabIndex = 0
        '
        'ElreVexSpaceLabel1
        '
        Me.ElreVexSpaceLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel1.FillEmptySpace = True
        Me.ElreVexSpaceLabel1.Location = New System.Drawing.Point(3, 6)
        Me.ElreVexSpaceLabel1.Name = "ElreVexSpaceLabel1"
        Me.ElreVexSpaceLabel1.Size = New System.Drawing.Size(72, 13)
        Me.ElreVexSpaceLabel1.TabIndex = 4
        Me.ElreVexSpaceLabel1.Text = "Osoba"
        '
        'Grid
        '
        Me.Grid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Grid.Location = New System.Drawing.Point(0, 54)
        Me.Grid.MainView = Me.View
        Me.Grid.Name = "Grid"
        Me.Grid.Size = New System.Drawing.Size(714, 416)
        Me.Grid.TabIndex = 32
        Me.Grid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.View})
        '
        'View
        '
        Me.View.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn4, Me.GridColumn5, Me.GridColumn18, Me.GridColumn8, Me.GridColumn26, Me.GridColumn14, Me.GridColumn6, Me.GridColumn7, Me.GridColumn9, Me.GridColumn10, Me.GridColumn15, Me.GridColumn16, Me.GridColumn20, Me.GridColumn27, Me.GridColumn28})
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
        Me.View.OptionsSelection.MultiSelect = True
        Me.View.OptionsView.ColumnAutoWidth = False
        Me.View.OptionsView.EnableAppearanceEvenRow = True
        Me.View.OptionsView.EnableAppearanceOddRow = True
        Me.View.OptionsView.ShowGroupPanel = False
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "id"
        Me.GridColumn4.FieldName = "id"
        Me.GridColumn4.Name = "GridColumn4"
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Projekt"
        Me.GridColumn5.FieldName = "project_name"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Width = 137
        '
        'GridColumn18
        '
        Me.GridColumn18.Caption = "Točka dijagrama"
        Me.GridColumn18.FieldName = "workflow_item_name"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.OptionsColumn.AllowEdit = False
        Me.GridColumn18.OptionsColumn.ReadOnly = True
        Me.GridColumn18.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn18.OptionsFilter.AllowFilter = False
        Me.GridColumn18.OptionsFilter.ImmediateUpdateAutoFilter = False
        Me.GridColumn18.Width = 90
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "Broj"
        Me.GridColumn8.FieldName = "case_number"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 0
        Me.GridColumn8.Width = 90
        '
        'GridColumn26
        '
        Me.GridColumn26.Caption = "Vezni broj"
        Me.GridColumn26.FieldName = "midfielder_number"
        Me.GridColumn26.Name = "GridColumn26"
        Me.GridColumn26.OptionsColumn.AllowEdit = False
        Me.GridColumn26.OptionsColumn.ReadOnly = True
        Me.GridColumn26.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn26.OptionsFilter.AllowFilter = False
        Me.GridColumn26.OptionsFilter.ImmediateUpdateAutoFilter = False
        Me.GridColumn26.Visible = True
        Me.GridColumn26.VisibleIndex = 1
        Me.GridColumn26.Width = 100
        '
        'GridColumn14
        '
        Me.GridColumn14.Caption = "Preuzet"
        Me.GridColumn14.DisplayFormat.FormatString = "dd.MM.yyyy"
        Me.GridColumn14.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn14.FieldName = "takeover_date"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 6
        Me.GridColumn14.Width = 80
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Naziv"
        Me.GridColumn6.FieldName = "person_name_preview"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 2
        Me.GridColumn6.Width = 120
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "Adresa"
        Me.GridColumn7.FieldName = "person_address_preview"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 3
        Me.GridColumn7.Width = 100
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "Pošta"
        Me.GridColumn9.FieldName = "person_zip_preview"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 4
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "Mjesto"
        Me.GridColumn10.FieldName = "person_city_preview"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 5
        Me.GridColumn10.Width = 100
        '
        'GridColumn15
        '
        Me.GridColumn15.Caption = "Telefon"
        Me.GridColumn15.FieldName = "phone_preview"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.OptionsColumn.AllowEdit = False
        Me.GridColumn15.OptionsColumn.ReadOnly = True
        Me.GridColumn15.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn15.OptionsFilter.AllowFilter = False
        Me.GridColumn15.OptionsFilter.ImmediateUpdateAutoFilter = False
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 7
        '
        'GridColumn16
        '
        Me.GridColumn16.Caption = "Mobitel"
        Me.GridColumn16.FieldName = "cell_phone_preview"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.OptionsColumn.AllowEdit = False
        Me.GridColumn16.OptionsColumn.ReadOnly = True
        Me.GridColumn16.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn16.OptionsFilter.AllowFilter = False
        Me.GridColumn16.OptionsFilter.ImmediateUpdateAutoFilter = False
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 8
        '
        'GridColumn20
        '
        Me.GridColumn20.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn20.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn20.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn20.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn20.Caption = "Dug"
        Me.GridColumn20.DisplayFormat.FormatString = "n2"
        Me.GridColumn20.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn20.FieldName = "debt_total"
        Me.GridColumn20.Name = "GridColumn20"
        Me.GridColumn20.OptionsColumn.AllowEdit = False
        Me.GridColumn20.OptionsColumn.ReadOnly = True
        Me.GridColumn20.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn20.OptionsFilter.AllowFilter = False
        Me.GridColumn20.OptionsFilter.ImmediateUpdateAutoFilter = False
        Me.GridColumn20.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "debt_total", "{0:n2}")})
        Me.GridColumn20.Visible = True
        Me.GridColumn20.VisibleIndex = 9
        Me.GridColumn20.Width = 90
        '
        'GridColumn27
        '
        Me.GridColumn27.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn27.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn27.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn27.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn27.Caption = "Uplata"
        Me.GridColumn27.DisplayFormat.FormatString = "n2"
        Me.GridColumn27.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn27.FieldName = "payment_total"
        Me.GridColumn27.Name = "GridColumn27"
        Me.GridColumn27.OptionsColumn.AllowEdit = False
        Me.GridColumn27.OptionsColumn.ReadOnly = True
        Me.GridColumn27.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn27.OptionsFilter.AllowFilter = False
        Me.GridColumn27.OptionsFilter.ImmediateUpdateAutoFilter = False
        Me.GridColumn27.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "payment_total", "{0:n2}")})
        Me.GridColumn27.Visible = True
        Me.GridColumn27.VisibleIndex = 10
        Me.GridColumn27.Width = 80
        '
        'GridColumn28
        '
        Me.GridColumn28.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn28.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn28.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn28.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn28.Caption = "Preostali dug"
        Me.GridColumn28.DisplayFormat.FormatString = "n2"
        Me.GridColumn28.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn28.FieldName = "balance"
        Me.GridColumn28.Name = "GridColumn28"
        Me.GridColumn28.OptionsColumn.AllowEdit = False
        Me.GridColumn28.OptionsColumn.ReadOnly = True
        Me.GridColumn28.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn28.OptionsFilter.AllowFilter = False
        Me.GridColumn28.OptionsFilter.ImmediateUpdateAutoFilter = False
        Me.GridColumn28.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "balance", "{0:n2}")})
        Me.GridColumn28.Visible = True
        Me.GridColumn28.VisibleIndex = 11
        Me.GridColumn28.Width = 80
        '
        'ElreVexPanelControl2
        '
        Me.ElreVexPanelControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ElreVexPanelControl2.Controls.Add(Me.pb_search_clear)
        Me.ElreVexPanelControl2.Controls.Add(Me.pb_search)
        Me.ElreVexPanelControl2.Controls.Add(Me.SearchCaseNumber)
        Me.ElreVexPanelControl2.Controls.Add(Me.ElreVexSpaceLabel8)
        Me.ElreVexPanelControl2.Controls.Add(Me.SearchPersonName)
        Me.ElreVexPanelControl2.Controls.Add(Me.ElreVexSpaceLabel5)
        Me.ElreVexPanelControl2.Controls.Add(Me.SearchMidfielderNumber)
        Me.ElreVexPanelControl2.Controls.Add(Me.lblName)
        Me.ElreVexPanelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.ElreVexPanelControl2.Location = New System.Drawing.Point(0, 0)
        Me.ElreVexPanelControl2.Name = "ElreVexPanelControl2"
        Me.ElreVexPanelControl2.Size = New System.Drawing.Size(714, 54)
        Me.ElreVexPanelControl2.TabIndex = 0
        '
        'pb_search_clear
        '
        Me.pb_search_clear.AllowFocus = False
        Me.pb_search_clear.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pb_search_clear.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_search_clear.Location = New System.Drawing.Point(100, 28)
        Me.pb_search_clear.Name = "pb_search_clear"
        Me.pb_search_clear.Size = New System.Drawing.Size(89, 23)
        Me.pb_search_clear.TabIndex = 11
        Me.pb_search_clear.Text = "Očisti uvjete"
        '
        'pb_search
        '
        Me.pb_search.AllowFocus = False
        Me.pb_search.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pb_search.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_search.ImageOptions.Image = My.Resources.Resources.search_16
        Me.pb_search.Location = New System.Drawing.Point(5, 28)
        Me.pb_search.Name = "pb_search"
        Me.pb_search.Size = New System.Drawing.Size(89, 23)
        Me.pb_search.TabIndex = 10
        Me.pb_search.Text = "Traži"
        '
        'SearchCaseNumber
        '
        Me.SearchCaseNumber.EnterMoveNextControl = True
        Me.SearchCaseNumber.Location = New System.Drawing.Point(477, 4)
        Me.SearchCaseNumber.Name = "SearchCaseNumber"
        Me.SearchCaseNumber.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SearchCaseNumber.Properties.Appearance.Options.UseFont = True
        Me.SearchCaseNumber.Properties.MaxLength = 200
        Me.SearchCaseNumber.Size = New System.Drawing.Size(115, 20)
        Me.SearchCaseNumber.TabIndex = 2
        '
        'ElreVexSpaceLabel8
        '
        Me.ElreVexSpaceLabel8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel8.FillEmptySpace = True
        Me.ElreVexSpaceLabel8.Location = New System.Drawing.Point(200, 7)
        Me.ElreVexSpaceLabel8.Name = "ElreVexSpaceLabel8"
        Me.ElreVexSpaceLabel8.Size = New System.Drawing.Size(72, 13)
        Me.ElreVexSpaceLabel8.TabIndex = 4
        Me.ElreVexSpaceLabel8.Text = "Vezni broj"
        '
        'SearchPersonName
        '
        Me.SearchPersonName.EnterMoveNextControl = True
        Me.SearchPersonName.Location = New System.Drawing.Point(80, 4)
        Me.SearchPersonName.Name = "SearchPersonName"
        Me.SearchPersonName.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SearchPersonName.Properties.Appearance.Options.UseFont = True
        Me.SearchPersonName.Properties.MaxLength = 200
        Me.SearchPersonName.Size = New System.Drawing.Size(115, 20)
        Me.SearchPersonName.TabIndex = 0
        '
        'ElreVexSpaceLabel5
        '
        Me.ElreVexSpaceLabel5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel5.FillEmptySpace = True
        Me.ElreVexSpaceLabel5.Location = New System.Drawing.Point(2, 7)
        Me.ElreVexSpaceLabel5.Name = "ElreVexSpaceLabel5"
        Me.ElreVexSpaceLabel5.Size = New System.Drawing.Size(72, 13)
        Me.ElreVexSpaceLabel5.TabIndex = 4
        Me.ElreVexSpaceLabel5.Text = "Osoba"
        '
        'SearchMidfielderNumber
        '
        Me.SearchMidfielderNumber.EnterMoveNextControl = True
        Me.SearchMidfielderNumber.Location = New System.Drawing.Point(278, 4)
        Me.SearchMidfielderNumber.Name = "SearchMidfielderNumber"
        Me.SearchMidfielderNumber.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SearchMidfielderNumber.Properties.Appearance.Options.UseFont = True
        Me.SearchMidfielderNumber.Properties.MaxLength = 200
        Me.SearchMidfielderNumber.Size = New System.Drawing.Size(115, 20)
        Me.SearchMidfielderNumber.TabIndex = 1
        '
        'lblName
        '
        Me.lblName.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblName.FillEmptySpace = True
        Me.lblName.Location = New System.Drawing.Point(399, 7)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(72, 13)
        Me.lblName.TabIndex = 4
        Me.lblName.Text = "Predmet"
        '
        'pb_spremi
        '
        Me.pb_spremi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_spremi.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_spremi.ImageOptions.Image = My.Resources.Resources.save_16
        Me.pb_spremi.Location = New System.Drawing.Point(569, 488)
        Me.pb_spremi.Name = "pb_spremi"
        Me.pb_spremi.Size = New System.Drawing.Size(75, 23)
        Me.pb_spremi.TabIndex = 100
        Me.pb_spremi.Text = "Spremi"
        '
        'pb_izlaz
        '
        Me.pb_izlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_izlaz.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_izlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.pb_izlaz.ImageOptions.Image = My.Resources.Resources.exit_16
        Me.pb_izlaz.Location = New System.Drawing.Point(650, 488)
        Me.pb_izlaz.Name = "pb_izlaz"
        Me.pb_izlaz.Size = New System.Drawing.Size(75, 23)
        Me.pb_izlaz.TabIndex = 101
        Me.pb_izlaz.Text = "Izlaz"
        '
        'frmDocumentCommunicationSave
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.pb_izlaz
        Me.ClientSize = New System.Drawing.Size(737, 523)
        Me.ControlBox = False
        Me.Controls.Add(Me.pb_spremi)
        Me.Controls.Add(Me.pb_izlaz)
        Me.Controls.Add(Me.ElreVexPanelControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDocumentCommunicationSave"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Spremi razgovor u predmet"
        CType(Me.ElreVexPanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexPanelControl1.ResumeLayout(False)
        CType(Me.ElreVexPanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexPanelControl3.ResumeLayout(False)
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexPanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexPanelControl2.ResumeLayout(False)
        CType(Me.SearchCaseNumber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchPersonName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchMidfielderNumber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ElreVexPanelControl1 As ObdaBex.Workspace.ElreVexPanelControl
    Friend WithEvents ElreVexPanelControl3 As ObdaBex.Workspace.ElreVexPanelControl
    Friend WithEvents SearchCasePerson As Centry.ChooserControl
    Friend WithEvents ElreVexSpaceLabel1 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents Grid As DevExpress.XtraGrid.GridControl
    Friend WithEvents View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn26 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn20 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn27 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn28 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ElreVexPanelControl2 As ObdaBex.Workspace.ElreVexPanelControl
    Friend WithEvents pb_search_clear As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_search As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents SearchCaseNumber As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents ElreVexSpaceLabel8 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents SearchPersonName As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents ElreVexSpaceLabel5 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents SearchMidfielderNumber As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents lblName As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents pb_spremi As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_izlaz As ObdaBex.Workspace.ElreVexSimpleButton
End Class
