Partial Public Class frmPerson
    Inherits ObdaBex.Workspace.ElreVexEditForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        TM.SettmGroupBy(Me.PanelControl2, "")
        TM.SettmHaving(Me.PanelControl2, "")
        TM.SettmNullValue(Me.PanelControl2, "")
        TM.SettmSelectExpression(Me.PanelControl2, "")
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl1.Horizontal = False
        Me.SplitContainerControl1.Location = New System.Drawing.Point(5, 5)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        '
        'SplitContainerControl1.Panel1
        '
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.PanelCase)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        '
        'SplitContainerControl1.Panel2
        '
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.PanelCommunication)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(921, 694)
        Me.SplitContainerControl1.SplitterPosition = 286
        Me.SplitContainerControl1.TabIndex = 357
        Me.SplitContainerControl1.Text = "SplitContainerControl1"
        TM.SettmBindableProperty(Me.SplitContainerControl1, "")
        TM.SettmColumnName(Me.SplitContainerControl1, "")
        TM.SettmDataFormatString(Me.SplitContainerControl1, "")
        TM.SettmDefaultValue(Me.SplitContainerControl1, "")
        TM.SettmGroupBy(Me.SplitContainerControl1, "")
        TM.SettmHaving(Me.SplitContainerControl1, "")
        TM.SettmNullValue(Me.SplitContainerControl1, "")
        TM.SettmSelectExpression(Me.SplitContainerControl1, "")
        '
        'PanelCase
        '
        Me.PanelCase.Controls.Add(Me.Cases)
        Me.PanelCase.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelCase.Location = New System.Drawing.Point(0, 0)
        Me.PanelCase.Name = "PanelCase"
        Me.PanelCase.Size = New System.Drawing.Size(921, 286)
        Me.PanelCase.TabIndex = 356
        Me.PanelCase.Text = "Predmeti"
        TM.SettmBindableProperty(Me.PanelCase, "")
        TM.SettmColumnName(Me.PanelCase, "")
        TM.SettmDataFormatString(Me.PanelCase, "")
        TM.SettmDefaultValue(Me.PanelCase, "")
        TM.SettmGroupBy(Me.PanelCase, "")
        TM.SettmHaving(Me.PanelCase, "")
        TM.SettmNullValue(Me.PanelCase, "")
        TM.SettmSelectExpression(Me.PanelCase, "")
        '
        'Cases
        '
        Me.Cases.CanCheckData = False
        Me.Cases.CanRemoveProject = True
        Me.Cases.CaseEditToEvent = False
        Me.Cases.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Cases.GridType = PersonCaseControl.PersonCaseGridType.[Default]
        Me.Cases.Location = New System.Drawing.Point(2, 23)
        Me.Cases.MustChooseProject = False
        Me.Cases.Name = "Cases"
        Me.Cases.PersonId = Nothing
        Me.Cases.ProjectChooseVisible = True
        Me.Cases.ProjectId = Nothing
        Me.Cases.Size = New System.Drawing.Size(917, 261)
        Me.Cases.TabIndex = 0
        TM.SettmBindableProperty(Me.Cases, "")
        TM.SettmColumnName(Me.Cases, "")
        TM.SettmDataFormatString(Me.Cases, "")
        TM.SettmDefaultValue(Me.Cases, "")
        TM.SettmGroupBy(Me.Cases, "")
        TM.SettmHaving(Me.Cases, "")
        TM.SettmNullValue(Me.Cases, "")
        TM.SettmSelectExpression(Me.Cases, "")
        '
        'PanelCommunication
        '
        Me.PanelCommunication.Controls.Add(Me.Communication)
        Me.PanelCommunication.Controls.Add(Me.TC)
        Me.PanelCommunication.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelCommunication.Location = New System.Drawing.Point(0, 0)
        Me.PanelCommunication.Name = "PanelCommunication"
        Me.PanelCommunication.Size = New System.Drawing.Size(921, 398)
        Me.PanelCommunication.TabIndex = 356
        Me.PanelCommunication.Text = "Komunikacija"
        TM.SettmBindableProperty(Me.PanelCommunication, "")
        TM.SettmColumnName(Me.PanelCommunication, "")
        TM.SettmDataFormatString(Me.PanelCommunication, "")
        TM.SettmDefaultValue(Me.PanelCommunication, "")
        TM.SettmGroupBy(Me.PanelCommunication, "")
        TM.SettmHaving(Me.PanelCommunication, "")
        TM.SettmNullValue(Me.PanelCommunication, "")
        TM.SettmSelectExpression(Me.PanelCommunication, "")
        '
        'Communication
        '
        Me.Communication.DocumentId = Nothing
        Me.Communication.Location = New System.Drawing.Point(5, 29)
        Me.Communication.Name = "Communication"
        Me.Communication.ParentObjectId = Nothing
        Me.Communication.PersonId = Nothing
        Me.Communication.Size = New System.Drawing.Size(170, 301)
        Me.Communication.TabIndex = 355
        TM.SettmBindableProperty(Me.Communication, "")
        TM.SettmColumnName(Me.Communication, "")
        TM.SettmDataFormatString(Me.Communication, "")
        TM.SettmDefaultValue(Me.Communication, "")
        TM.SettmGroupBy(Me.Communication, "")
        TM.SettmHaving(Me.Communication, "")
        TM.SettmNullValue(Me.Communication, "")
        TM.SettmSelectExpression(Me.Communication, "")
        '
        'TC
        '
        Me.TC.Location = New System.Drawing.Point(192, 32)
        Me.TC.Name = "TC"
        Me.TC.SelectedTabPage = Me.XtraTabPage1
        Me.TC.Size = New System.Drawing.Size(734, 312)
        Me.TC.TabIndex = 354
        Me.TC.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.PagePersonOther, Me.PageCompanyAsset, Me.XtraTabPage2})
        TM.SettmBindableProperty(Me.TC, "")
        TM.SettmColumnName(Me.TC, "")
        TM.SettmDataFormatString(Me.TC, "")
        TM.SettmDefaultValue(Me.TC, "")
        TM.SettmGroupBy(Me.TC, "")
        TM.SettmHaving(Me.TC, "")
        TM.SettmNullValue(Me.TC, "")
        TM.SettmSelectExpression(Me.TC, "")
        Me.TC.Visible = False
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.ElreVexXtraTabControl1)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.PageVisible = False
        Me.XtraTabPage1.Size = New System.Drawing.Size(732, 287)
        Me.XtraTabPage1.Text = "Svaštara"
        TM.SettmBindableProperty(Me.XtraTabPage1, "")
        TM.SettmColumnName(Me.XtraTabPage1, "")
        TM.SettmDataFormatString(Me.XtraTabPage1, "")
        TM.SettmDefaultValue(Me.XtraTabPage1, "")
        TM.SettmGroupBy(Me.XtraTabPage1, "")
        TM.SettmHaving(Me.XtraTabPage1, "")
        TM.SettmNullValue(Me.XtraTabPage1, "")
        TM.SettmSelectExpression(Me.XtraTabPage1, "")
        '
        'ElreVexXtraTabControl1
        '
        Me.ElreVexXtraTabControl1.Location = New System.Drawing.Point(3, 23)
        Me.ElreVexXtraTabControl1.Name = "ElreVexXtraTabControl1"
        Me.ElreVexXtraTabControl1.SelectedTabPage = Me.XtraTabPage4
        Me.ElreVexXtraTabControl1.Size = New System.Drawing.Size(1025, 327)
        Me.ElreVexXtraTabControl1.TabIndex = 15
        Me.ElreVexXtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage4, Me.XtraTabPage7, Me.XtraTabPage8, Me.XtraTabPage9, Me.XtraTabPage10, Me.XtraTabPage11, Me.XtraTabPage12, Me.XtraTabPage13})
        TM.SettmBindableProperty(Me.ElreVexXtraTabControl1, "")
        TM.SettmColumnName(Me.ElreVexXtraTabControl1, "")
        TM.SettmDataFormatString(Me.ElreVexXtraTabControl1, "")
        TM.SettmDefaultValue(Me.ElreVexXtraTabControl1, "")
        TM.SettmGroupBy(Me.ElreVexXtraTabControl1, "")
        TM.SettmHaving(Me.ElreVexXtraTabControl1, "")
        TM.SettmNullValue(Me.ElreVexXtraTabControl1, "")
        TM.SettmSelectExpression(Me.ElreVexXtraTabControl1, "")
        '
        'XtraTabPage4
        '
        Me.XtraTabPage4.Controls.Add(Me.PopUpEmployer)
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.Size = New System.Drawing.Size(1023, 302)
        Me.XtraTabPage4.Text = "Poslodavac"
        TM.SettmBindableProperty(Me.XtraTabPage4, "")
        TM.SettmColumnName(Me.XtraTabPage4, "")
        TM.SettmDataFormatString(Me.XtraTabPage4, "")
        TM.SettmDefaultValue(Me.XtraTabPage4, "")
        TM.SettmGroupBy(Me.XtraTabPage4, "")
        TM.SettmHaving(Me.XtraTabPage4, "")
        TM.SettmNullValue(Me.XtraTabPage4, "")
        TM.SettmSelectExpression(Me.XtraTabPage4, "")
        '
        'PopUpEmployer
        '
        Me.PopUpEmployer.Controls.Add(Me.ElreVexGroupControl1)
        Me.PopUpEmployer.Location = New System.Drawing.Point(20, 19)
        Me.PopUpEmployer.Name = "PopUpEmployer"
        Me.PopUpEmployer.Size = New System.Drawing.Size(975, 232)
        Me.PopUpEmployer.TabIndex = 17
        TM.SettmBindableProperty(Me.PopUpEmployer, "")
        TM.SettmColumnName(Me.PopUpEmployer, "")
        TM.SettmDataFormatString(Me.PopUpEmployer, "")
        TM.SettmDefaultValue(Me.PopUpEmployer, "")
        TM.SettmGroupBy(Me.PopUpEmployer, "")
        TM.SettmHaving(Me.PopUpEmployer, "")
        TM.SettmNullValue(Me.PopUpEmployer, "")
        TM.SettmSelectExpression(Me.PopUpEmployer, "")
        '
        'ElreVexGroupControl1
        '
        Me.ElreVexGroupControl1.Controls.Add(Me.EmployerGrid)
        Me.ElreVexGroupControl1.Controls.Add(Me.StandaloneBarDockControl5)
        Me.ElreVexGroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ElreVexGroupControl1.Location = New System.Drawing.Point(0, 0)
        Me.ElreVexGroupControl1.Name = "ElreVexGroupControl1"
        Me.ElreVexGroupControl1.Size = New System.Drawing.Size(975, 232)
        Me.ElreVexGroupControl1.TabIndex = 0
        Me.ElreVexGroupControl1.Text = "Poslodavci"
        TM.SettmBindableProperty(Me.ElreVexGroupControl1, "")
        TM.SettmColumnName(Me.ElreVexGroupControl1, "")
        TM.SettmDataFormatString(Me.ElreVexGroupControl1, "")
        TM.SettmDefaultValue(Me.ElreVexGroupControl1, "")
        TM.SettmGroupBy(Me.ElreVexGroupControl1, "")
        TM.SettmHaving(Me.ElreVexGroupControl1, "")
        TM.SettmNullValue(Me.ElreVexGroupControl1, "")
        TM.SettmSelectExpression(Me.ElreVexGroupControl1, "")
        '
        'EmployerGrid
        '
        Me.EmployerGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.EmployerGrid.Location = New System.Drawing.Point(2, 62)
        Me.EmployerGrid.MainView = Me.EmployerView
        Me.EmployerGrid.Name = "EmployerGrid"
        Me.EmployerGrid.Size = New System.Drawing.Size(971, 168)
        Me.EmployerGrid.TabIndex = 10
        TM.SettmBindableProperty(Me.EmployerGrid, "")
        TM.SettmColumnName(Me.EmployerGrid, "")
        TM.SettmDataFormatString(Me.EmployerGrid, "")
        TM.SettmDefaultValue(Me.EmployerGrid, "")
        TM.SettmGroupBy(Me.EmployerGrid, "")
        TM.SettmHaving(Me.EmployerGrid, "")
        TM.SettmNullValue(Me.EmployerGrid, "")
        TM.SettmSelectExpression(Me.EmployerGrid, "")
        Me.EmployerGrid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.EmployerView, Me.GridView5})
        '
        'EmployerView
        '
        Me.EmployerView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn28, Me.GridColumn29, Me.GridColumn30, Me.GridColumn31, Me.GridColumn32, Me.GridColumn15, Me.GridColumn33, Me.GridColumn34, Me.GridColumn35, Me.GridColumn67, Me.GridColumn68})
        Me.EmployerView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.EmployerView.GridControl = Me.EmployerGrid
        Me.EmployerView.Name = "EmployerView"
        Me.EmployerView.OptionsBehavior.Editable = False
        Me.EmployerView.OptionsBehavior.ReadOnly = True
        Me.EmployerView.OptionsCustomization.AllowFilter = False
        Me.EmployerView.OptionsFilter.AllowColumnMRUFilterList = False
        Me.EmployerView.OptionsFilter.AllowFilterEditor = False
        Me.EmployerView.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.EmployerView.OptionsFilter.AllowMRUFilterList = False
        Me.EmployerView.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.EmployerView.OptionsView.EnableAppearanceEvenRow = True
        Me.EmployerView.OptionsView.EnableAppearanceOddRow = True
        Me.EmployerView.OptionsView.ShowGroupPanel = False
        Me.EmployerView.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumn28, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'GridColumn28
        '
        Me.GridColumn28.Caption = "Datum od"
        Me.GridColumn28.DisplayFormat.FormatString = "dd.MM.yyyy"
        Me.GridColumn28.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn28.FieldName = "employed_from"
        Me.GridColumn28.Name = "GridColumn28"
        Me.GridColumn28.OptionsColumn.AllowEdit = False
        Me.GridColumn28.OptionsColumn.FixedWidth = True
        Me.GridColumn28.OptionsColumn.ReadOnly = True
        Me.GridColumn28.Visible = True
        Me.GridColumn28.VisibleIndex = 0
        Me.GridColumn28.Width = 80
        '
        'GridColumn29
        '
        Me.GridColumn29.Caption = "Datum do"
        Me.GridColumn29.DisplayFormat.FormatString = "dd.MM.yyyy"
        Me.GridColumn29.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn29.FieldName = "employed_to"
        Me.GridColumn29.Name = "GridColumn29"
        Me.GridColumn29.OptionsColumn.AllowEdit = False
        Me.GridColumn29.OptionsColumn.FixedWidth = True
        Me.GridColumn29.OptionsColumn.ReadOnly = True
        Me.GridColumn29.Visible = True
        Me.GridColumn29.VisibleIndex = 1
        Me.GridColumn29.Width = 80
        '
        'GridColumn30
        '
        Me.GridColumn30.Caption = "Naziv"
        Me.GridColumn30.FieldName = "name"
        Me.GridColumn30.Name = "GridColumn30"
        Me.GridColumn30.OptionsColumn.AllowEdit = False
        Me.GridColumn30.OptionsColumn.ReadOnly = True
        Me.GridColumn30.Visible = True
        Me.GridColumn30.VisibleIndex = 2
        Me.GridColumn30.Width = 130
        '
        'GridColumn31
        '
        Me.GridColumn31.Caption = "Adresa"
        Me.GridColumn31.FieldName = "address"
        Me.GridColumn31.Name = "GridColumn31"
        Me.GridColumn31.OptionsColumn.AllowEdit = False
        Me.GridColumn31.OptionsColumn.ReadOnly = True
        Me.GridColumn31.Visible = True
        Me.GridColumn31.VisibleIndex = 3
        Me.GridColumn31.Width = 130
        '
        'GridColumn32
        '
        Me.GridColumn32.Caption = "Mjesto"
        Me.GridColumn32.FieldName = "city_name"
        Me.GridColumn32.Name = "GridColumn32"
        Me.GridColumn32.OptionsColumn.AllowEdit = False
        Me.GridColumn32.OptionsColumn.ReadOnly = True
        Me.GridColumn32.Visible = True
        Me.GridColumn32.VisibleIndex = 4
        Me.GridColumn32.Width = 130
        '
        'GridColumn15
        '
        Me.GridColumn15.Caption = "Pošta"
        Me.GridColumn15.FieldName = "city_zip"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.OptionsColumn.AllowEdit = False
        Me.GridColumn15.OptionsColumn.ReadOnly = True
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 5
        Me.GridColumn15.Width = 130
        '
        'GridColumn33
        '
        Me.GridColumn33.Caption = "Država"
        Me.GridColumn33.FieldName = "country_name"
        Me.GridColumn33.Name = "GridColumn33"
        Me.GridColumn33.OptionsColumn.AllowEdit = False
        Me.GridColumn33.OptionsColumn.ReadOnly = True
        Me.GridColumn33.Visible = True
        Me.GridColumn33.VisibleIndex = 6
        Me.GridColumn33.Width = 130
        '
        'GridColumn34
        '
        Me.GridColumn34.Caption = "OIB"
        Me.GridColumn34.FieldName = "serial_number"
        Me.GridColumn34.Name = "GridColumn34"
        Me.GridColumn34.OptionsColumn.AllowEdit = False
        Me.GridColumn34.OptionsColumn.ReadOnly = True
        Me.GridColumn34.Visible = True
        Me.GridColumn34.VisibleIndex = 7
        Me.GridColumn34.Width = 130
        '
        'GridColumn35
        '
        Me.GridColumn35.Caption = "Radno mjesto"
        Me.GridColumn35.FieldName = "work_name"
        Me.GridColumn35.Name = "GridColumn35"
        Me.GridColumn35.OptionsColumn.AllowEdit = False
        Me.GridColumn35.OptionsColumn.ReadOnly = True
        Me.GridColumn35.Visible = True
        Me.GridColumn35.VisibleIndex = 8
        Me.GridColumn35.Width = 141
        '
        'GridColumn67
        '
        Me.GridColumn67.Caption = "Telefon"
        Me.GridColumn67.FieldName = "phone"
        Me.GridColumn67.Name = "GridColumn67"
        Me.GridColumn67.Visible = True
        Me.GridColumn67.VisibleIndex = 9
        '
        'GridColumn68
        '
        Me.GridColumn68.Caption = "E-mail"
        Me.GridColumn68.FieldName = "email"
        Me.GridColumn68.Name = "GridColumn68"
        Me.GridColumn68.Visible = True
        Me.GridColumn68.VisibleIndex = 10
        '
        'GridView5
        '
        Me.GridView5.GridControl = Me.EmployerGrid
        Me.GridView5.Name = "GridView5"
        '
        'XtraTabPage7
        '
        Me.XtraTabPage7.Controls.Add(Me.PopUpAdEarnings)
        Me.XtraTabPage7.Name = "XtraTabPage7"
        Me.XtraTabPage7.Size = New System.Drawing.Size(1023, 302)
        Me.XtraTabPage7.Text = "Dodatna primanja"
        TM.SettmBindableProperty(Me.XtraTabPage7, "")
        TM.SettmColumnName(Me.XtraTabPage7, "")
        TM.SettmDataFormatString(Me.XtraTabPage7, "")
        TM.SettmDefaultValue(Me.XtraTabPage7, "")
        TM.SettmGroupBy(Me.XtraTabPage7, "")
        TM.SettmHaving(Me.XtraTabPage7, "")
        TM.SettmNullValue(Me.XtraTabPage7, "")
        TM.SettmSelectExpression(Me.XtraTabPage7, "")
        '
        'PopUpAdEarnings
        '
        Me.PopUpAdEarnings.Controls.Add(Me.ElreVexGroupControl8)
        Me.PopUpAdEarnings.Location = New System.Drawing.Point(22, 33)
        Me.PopUpAdEarnings.Name = "PopUpAdEarnings"
        Me.PopUpAdEarnings.Size = New System.Drawing.Size(975, 232)
        Me.PopUpAdEarnings.TabIndex = 20
        TM.SettmBindableProperty(Me.PopUpAdEarnings, "")
        TM.SettmColumnName(Me.PopUpAdEarnings, "")
        TM.SettmDataFormatString(Me.PopUpAdEarnings, "")
        TM.SettmDefaultValue(Me.PopUpAdEarnings, "")
        TM.SettmGroupBy(Me.PopUpAdEarnings, "")
        TM.SettmHaving(Me.PopUpAdEarnings, "")
        TM.SettmNullValue(Me.PopUpAdEarnings, "")
        TM.SettmSelectExpression(Me.PopUpAdEarnings, "")
        '
        'ElreVexGroupControl8
        '
        Me.ElreVexGroupControl8.Controls.Add(Me.AdEarningsGrid)
        Me.ElreVexGroupControl8.Controls.Add(Me.StandaloneBarDockControl8)
        Me.ElreVexGroupControl8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ElreVexGroupControl8.Location = New System.Drawing.Point(0, 0)
        Me.ElreVexGroupControl8.Name = "ElreVexGroupControl8"
        Me.ElreVexGroupControl8.Size = New System.Drawing.Size(975, 232)
        Me.ElreVexGroupControl8.TabIndex = 0
        Me.ElreVexGroupControl8.Text = "Dodatna primanja"
        TM.SettmBindableProperty(Me.ElreVexGroupControl8, "")
        TM.SettmColumnName(Me.ElreVexGroupControl8, "")
        TM.SettmDataFormatString(Me.ElreVexGroupControl8, "")
        TM.SettmDefaultValue(Me.ElreVexGroupControl8, "")
        TM.SettmGroupBy(Me.ElreVexGroupControl8, "")
        TM.SettmHaving(Me.ElreVexGroupControl8, "")
        TM.SettmNullValue(Me.ElreVexGroupControl8, "")
        TM.SettmSelectExpression(Me.ElreVexGroupControl8, "")
        '
        'AdEarningsGrid
        '
        Me.AdEarningsGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AdEarningsGrid.Location = New System.Drawing.Point(2, 47)
        Me.AdEarningsGrid.MainView = Me.AdEarningsView
        Me.AdEarningsGrid.Name = "AdEarningsGrid"
        Me.AdEarningsGrid.Size = New System.Drawing.Size(971, 183)
        Me.AdEarningsGrid.TabIndex = 10
        TM.SettmBindableProperty(Me.AdEarningsGrid, "")
        TM.SettmColumnName(Me.AdEarningsGrid, "")
        TM.SettmDataFormatString(Me.AdEarningsGrid, "")
        TM.SettmDefaultValue(Me.AdEarningsGrid, "")
        TM.SettmGroupBy(Me.AdEarningsGrid, "")
        TM.SettmHaving(Me.AdEarningsGrid, "")
        TM.SettmNullValue(Me.AdEarningsGrid, "")
        TM.SettmSelectExpression(Me.AdEarningsGrid, "")
        Me.AdEarningsGrid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.AdEarningsView, Me.GridView10})
        '
        'AdEarningsView
        '
        Me.AdEarningsView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn40, Me.GridColumn41, Me.GridColumn69, Me.GridColumn39})
        Me.AdEarningsView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.AdEarningsView.GridControl = Me.AdEarningsGrid
        Me.AdEarningsView.Name = "AdEarningsView"
        Me.AdEarningsView.OptionsBehavior.Editable = False
        Me.AdEarningsView.OptionsBehavior.ReadOnly = True
        Me.AdEarningsView.OptionsCustomization.AllowFilter = False
        Me.AdEarningsView.OptionsFilter.AllowColumnMRUFilterList = False
        Me.AdEarningsView.OptionsFilter.AllowFilterEditor = False
        Me.AdEarningsView.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.AdEarningsView.OptionsFilter.AllowMRUFilterList = False
        Me.AdEarningsView.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.AdEarningsView.OptionsView.EnableAppearanceEvenRow = True
        Me.AdEarningsView.OptionsView.EnableAppearanceOddRow = True
        Me.AdEarningsView.OptionsView.ShowGroupPanel = False
        '
        'GridColumn40
        '
        Me.GridColumn40.Caption = "Naziv"
        Me.GridColumn40.FieldName = "name"
        Me.GridColumn40.Name = "GridColumn40"
        Me.GridColumn40.OptionsColumn.AllowEdit = False
        Me.GridColumn40.OptionsColumn.FixedWidth = True
        Me.GridColumn40.OptionsColumn.ReadOnly = True
        Me.GridColumn40.Visible = True
        Me.GridColumn40.VisibleIndex = 0
        Me.GridColumn40.Width = 250
        '
        'GridColumn41
        '
        Me.GridColumn41.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn41.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn41.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn41.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn41.Caption = "Iznos"
        Me.GridColumn41.DisplayFormat.FormatString = "n2"
        Me.GridColumn41.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn41.FieldName = "value"
        Me.GridColumn41.Name = "GridColumn41"
        Me.GridColumn41.OptionsColumn.FixedWidth = True
        Me.GridColumn41.Visible = True
        Me.GridColumn41.VisibleIndex = 1
        Me.GridColumn41.Width = 100
        '
        'GridColumn69
        '
        Me.GridColumn69.Caption = "Valuta"
        Me.GridColumn69.FieldName = "currency_code"
        Me.GridColumn69.Name = "GridColumn69"
        Me.GridColumn69.OptionsColumn.FixedWidth = True
        Me.GridColumn69.Visible = True
        Me.GridColumn69.VisibleIndex = 2
        Me.GridColumn69.Width = 80
        '
        'GridColumn39
        '
        Me.GridColumn39.Caption = "Opis"
        Me.GridColumn39.FieldName = "description"
        Me.GridColumn39.Name = "GridColumn39"
        Me.GridColumn39.Visible = True
        Me.GridColumn39.VisibleIndex = 3
        Me.GridColumn39.Width = 525
        '
        'GridView10
        '
        Me.GridView10.GridControl = Me.AdEarningsGrid
        Me.GridView10.Name = "GridView10"
        '
        'XtraTabPage8
        '
        Me.XtraTabPage8.Controls.Add(Me.PopUpRealEstate)
        Me.XtraTabPage8.Name = "XtraTabPage8"
        Me.XtraTabPage8.Size = New System.Drawing.Size(1023, 302)
        Me.XtraTabPage8.Text = "Nekretnine"
        TM.SettmBindableProperty(Me.XtraTabPage8, "")
        TM.SettmColumnName(Me.XtraTabPage8, "")
        TM.SettmDataFormatString(Me.XtraTabPage8, "")
        TM.SettmDefaultValue(Me.XtraTabPage8, "")
        TM.SettmGroupBy(Me.XtraTabPage8, "")
        TM.SettmHaving(Me.XtraTabPage8, "")
        TM.SettmNullValue(Me.XtraTabPage8, "")
        TM.SettmSelectExpression(Me.XtraTabPage8, "")
        '
        'PopUpRealEstate
        '
        Me.PopUpRealEstate.Controls.Add(Me.ElreVexGroupControl9)
        Me.PopUpRealEstate.Location = New System.Drawing.Point(22, 33)
        Me.PopUpRealEstate.Name = "PopUpRealEstate"
        Me.PopUpRealEstate.Size = New System.Drawing.Size(975, 232)
        Me.PopUpRealEstate.TabIndex = 21
        TM.SettmBindableProperty(Me.PopUpRealEstate, "")
        TM.SettmColumnName(Me.PopUpRealEstate, "")
        TM.SettmDataFormatString(Me.PopUpRealEstate, "")
        TM.SettmDefaultValue(Me.PopUpRealEstate, "")
        TM.SettmGroupBy(Me.PopUpRealEstate, "")
        TM.SettmHaving(Me.PopUpRealEstate, "")
        TM.SettmNullValue(Me.PopUpRealEstate, "")
        TM.SettmSelectExpression(Me.PopUpRealEstate, "")
        '
        'ElreVexGroupControl9
        '
        Me.ElreVexGroupControl9.Controls.Add(Me.RealEstateGrid)
        Me.ElreVexGroupControl9.Controls.Add(Me.StandaloneBarDockControl9)
        Me.ElreVexGroupControl9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ElreVexGroupControl9.Location = New System.Drawing.Point(0, 0)
        Me.ElreVexGroupControl9.Name = "ElreVexGroupControl9"
        Me.ElreVexGroupControl9.Size = New System.Drawing.Size(975, 232)
        Me.ElreVexGroupControl9.TabIndex = 0
        Me.ElreVexGroupControl9.Text = "Nekretnine"
        TM.SettmBindableProperty(Me.ElreVexGroupControl9, "")
        TM.SettmColumnName(Me.ElreVexGroupControl9, "")
        TM.SettmDataFormatString(Me.ElreVexGroupControl9, "")
        TM.SettmDefaultValue(Me.ElreVexGroupControl9, "")
        TM.SettmGroupBy(Me.ElreVexGroupControl9, "")
        TM.SettmHaving(Me.ElreVexGroupControl9, "")
        TM.SettmNullValue(Me.ElreVexGroupControl9, "")
        TM.SettmSelectExpression(Me.ElreVexGroupControl9, "")
        '
        'RealEstateGrid
        '
        Me.RealEstateGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RealEstateGrid.Location = New System.Drawing.Point(2, 47)
        Me.RealEstateGrid.MainView = Me.RealEstateView
        Me.RealEstateGrid.Name = "RealEstateGrid"
        Me.RealEstateGrid.Size = New System.Drawing.Size(971, 183)
        Me.RealEstateGrid.TabIndex = 10
        TM.SettmBindableProperty(Me.RealEstateGrid, "")
        TM.SettmColumnName(Me.RealEstateGrid, "")
        TM.SettmDataFormatString(Me.RealEstateGrid, "")
        TM.SettmDefaultValue(Me.RealEstateGrid, "")
        TM.SettmGroupBy(Me.RealEstateGrid, "")
        TM.SettmHaving(Me.RealEstateGrid, "")
        TM.SettmNullValue(Me.RealEstateGrid, "")
        TM.SettmSelectExpression(Me.RealEstateGrid, "")
        Me.RealEstateGrid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.RealEstateView, Me.GridView11})
        '
        'RealEstateView
        '
        Me.RealEstateView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn42, Me.GridColumn43, Me.GridColumn70, Me.GridColumn44})
        Me.RealEstateView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.RealEstateView.GridControl = Me.RealEstateGrid
        Me.RealEstateView.Name = "RealEstateView"
        Me.RealEstateView.OptionsBehavior.Editable = False
        Me.RealEstateView.OptionsBehavior.ReadOnly = True
        Me.RealEstateView.OptionsCustomization.AllowFilter = False
        Me.RealEstateView.OptionsFilter.AllowColumnMRUFilterList = False
        Me.RealEstateView.OptionsFilter.AllowFilterEditor = False
        Me.RealEstateView.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.RealEstateView.OptionsFilter.AllowMRUFilterList = False
        Me.RealEstateView.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.RealEstateView.OptionsView.EnableAppearanceEvenRow = True
        Me.RealEstateView.OptionsView.EnableAppearanceOddRow = True
        Me.RealEstateView.OptionsView.ShowGroupPanel = False
        '
        'GridColumn42
        '
        Me.GridColumn42.Caption = "Katastar"
        Me.GridColumn42.FieldName = "cadastre"
        Me.GridColumn42.Name = "GridColumn42"
        Me.GridColumn42.OptionsColumn.AllowEdit = False
        Me.GridColumn42.OptionsColumn.FixedWidth = True
        Me.GridColumn42.OptionsColumn.ReadOnly = True
        Me.GridColumn42.Visible = True
        Me.GridColumn42.VisibleIndex = 0
        Me.GridColumn42.Width = 250
        '
        'GridColumn43
        '
        Me.GridColumn43.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn43.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn43.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn43.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn43.Caption = "Iznos"
        Me.GridColumn43.DisplayFormat.FormatString = "n2"
        Me.GridColumn43.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn43.FieldName = "value"
        Me.GridColumn43.Name = "GridColumn43"
        Me.GridColumn43.OptionsColumn.FixedWidth = True
        Me.GridColumn43.Visible = True
        Me.GridColumn43.VisibleIndex = 1
        Me.GridColumn43.Width = 100
        '
        'GridColumn70
        '
        Me.GridColumn70.Caption = "Valuta"
        Me.GridColumn70.FieldName = "currency_code"
        Me.GridColumn70.Name = "GridColumn70"
        Me.GridColumn70.OptionsColumn.FixedWidth = True
        Me.GridColumn70.Visible = True
        Me.GridColumn70.VisibleIndex = 2
        Me.GridColumn70.Width = 80
        '
        'GridColumn44
        '
        Me.GridColumn44.Caption = "Opis"
        Me.GridColumn44.FieldName = "description"
        Me.GridColumn44.Name = "GridColumn44"
        Me.GridColumn44.Visible = True
        Me.GridColumn44.VisibleIndex = 3
        Me.GridColumn44.Width = 530
        '
        'GridView11
        '
        Me.GridView11.GridControl = Me.RealEstateGrid
        Me.GridView11.Name = "GridView11"
        '
        'XtraTabPage9
        '
        Me.XtraTabPage9.Controls.Add(Me.PopUpMovableProperty)
        Me.XtraTabPage9.Name = "XtraTabPage9"
        Me.XtraTabPage9.Size = New System.Drawing.Size(1023, 302)
        Me.XtraTabPage9.Text = "Vozila"
        TM.SettmBindableProperty(Me.XtraTabPage9, "")
        TM.SettmColumnName(Me.XtraTabPage9, "")
        TM.SettmDataFormatString(Me.XtraTabPage9, "")
        TM.SettmDefaultValue(Me.XtraTabPage9, "")
        TM.SettmGroupBy(Me.XtraTabPage9, "")
        TM.SettmHaving(Me.XtraTabPage9, "")
        TM.SettmNullValue(Me.XtraTabPage9, "")
        TM.SettmSelectExpression(Me.XtraTabPage9, "")
        '
        'PopUpMovableProperty
        '
        Me.PopUpMovableProperty.Controls.Add(Me.ElreVexGroupControl10)
        Me.PopUpMovableProperty.Location = New System.Drawing.Point(22, 33)
        Me.PopUpMovableProperty.Name = "PopUpMovableProperty"
        Me.PopUpMovableProperty.Size = New System.Drawing.Size(975, 232)
        Me.PopUpMovableProperty.TabIndex = 18
        TM.SettmBindableProperty(Me.PopUpMovableProperty, "")
        TM.SettmColumnName(Me.PopUpMovableProperty, "")
        TM.SettmDataFormatString(Me.PopUpMovableProperty, "")
        TM.SettmDefaultValue(Me.PopUpMovableProperty, "")
        TM.SettmGroupBy(Me.PopUpMovableProperty, "")
        TM.SettmHaving(Me.PopUpMovableProperty, "")
        TM.SettmNullValue(Me.PopUpMovableProperty, "")
        TM.SettmSelectExpression(Me.PopUpMovableProperty, "")
        '
        'ElreVexGroupControl10
        '
        Me.ElreVexGroupControl10.Controls.Add(Me.MovablePropertyGrid)
        Me.ElreVexGroupControl10.Controls.Add(Me.StandaloneBarDockControl10)
        Me.ElreVexGroupControl10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ElreVexGroupControl10.Location = New System.Drawing.Point(0, 0)
        Me.ElreVexGroupControl10.Name = "ElreVexGroupControl10"
        Me.ElreVexGroupControl10.Size = New System.Drawing.Size(975, 232)
        Me.ElreVexGroupControl10.TabIndex = 0
        Me.ElreVexGroupControl10.Text = "Vozila"
        TM.SettmBindableProperty(Me.ElreVexGroupControl10, "")
        TM.SettmColumnName(Me.ElreVexGroupControl10, "")
        TM.SettmDataFormatString(Me.ElreVexGroupControl10, "")
        TM.SettmDefaultValue(Me.ElreVexGroupControl10, "")
        TM.SettmGroupBy(Me.ElreVexGroupControl10, "")
        TM.SettmHaving(Me.ElreVexGroupControl10, "")
        TM.SettmNullValue(Me.ElreVexGroupControl10, "")
        TM.SettmSelectExpression(Me.ElreVexGroupControl10, "")
        '
        'MovablePropertyGrid
        '
        Me.MovablePropertyGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MovablePropertyGrid.Location = New System.Drawing.Point(2, 47)
        Me.MovablePropertyGrid.MainView = Me.MovablePropertyView
        Me.MovablePropertyGrid.Name = "MovablePropertyGrid"
        Me.MovablePropertyGrid.Size = New System.Drawing.Size(971, 183)
        Me.MovablePropertyGrid.TabIndex = 10
        TM.SettmBindableProperty(Me.MovablePropertyGrid, "")
        TM.SettmColumnName(Me.MovablePropertyGrid, "")
        TM.SettmDataFormatString(Me.MovablePropertyGrid, "")
        TM.SettmDefaultValue(Me.MovablePropertyGrid, "")
        TM.SettmGroupBy(Me.MovablePropertyGrid, "")
        TM.SettmHaving(Me.MovablePropertyGrid, "")
        TM.SettmNullValue(Me.MovablePropertyGrid, "")
        TM.SettmSelectExpression(Me.MovablePropertyGrid, "")
        Me.MovablePropertyGrid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.MovablePropertyView, Me.GridView12})
        '
        'MovablePropertyView
        '
        Me.MovablePropertyView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn45, Me.GridColumn46, Me.GridColumn47, Me.GridColumn48, Me.GridColumn49, Me.GridColumn71, Me.GridColumn50})
        Me.MovablePropertyView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.MovablePropertyView.GridControl = Me.MovablePropertyGrid
        Me.MovablePropertyView.Name = "MovablePropertyView"
        Me.MovablePropertyView.OptionsBehavior.Editable = False
        Me.MovablePropertyView.OptionsBehavior.ReadOnly = True
        Me.MovablePropertyView.OptionsCustomization.AllowFilter = False
        Me.MovablePropertyView.OptionsFilter.AllowColumnMRUFilterList = False
        Me.MovablePropertyView.OptionsFilter.AllowFilterEditor = False
        Me.MovablePropertyView.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.MovablePropertyView.OptionsFilter.AllowMRUFilterList = False
        Me.MovablePropertyView.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.MovablePropertyView.OptionsView.EnableAppearanceEvenRow = True
        Me.MovablePropertyView.OptionsView.EnableAppearanceOddRow = True
        Me.MovablePropertyView.OptionsView.ShowGroupPanel = False
        '
        'GridColumn45
        '
        Me.GridColumn45.Caption = "Vrsta vozila"
        Me.GridColumn45.FieldName = "vehicle_type_name"
        Me.GridColumn45.Name = "GridColumn45"
        Me.GridColumn45.OptionsColumn.FixedWidth = True
        Me.GridColumn45.Visible = True
        Me.GridColumn45.VisibleIndex = 0
        Me.GridColumn45.Width = 150
        '
        'GridColumn46
        '
        Me.GridColumn46.Caption = "Registracija"
        Me.GridColumn46.FieldName = "registration"
        Me.GridColumn46.Name = "GridColumn46"
        Me.GridColumn46.OptionsColumn.FixedWidth = True
        Me.GridColumn46.Visible = True
        Me.GridColumn46.VisibleIndex = 1
        Me.GridColumn46.Width = 100
        '
        'GridColumn47
        '
        Me.GridColumn47.Caption = "Šasija"
        Me.GridColumn47.FieldName = "chassis"
        Me.GridColumn47.Name = "GridColumn47"
        Me.GridColumn47.OptionsColumn.FixedWidth = True
        Me.GridColumn47.Visible = True
        Me.GridColumn47.VisibleIndex = 2
        Me.GridColumn47.Width = 180
        '
        'GridColumn48
        '
        Me.GridColumn48.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn48.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn48.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn48.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn48.Caption = "Proizveden"
        Me.GridColumn48.FieldName = "production_year"
        Me.GridColumn48.Name = "GridColumn48"
        Me.GridColumn48.OptionsColumn.FixedWidth = True
        Me.GridColumn48.Visible = True
        Me.GridColumn48.VisibleIndex = 3
        Me.GridColumn48.Width = 80
        '
        'GridColumn49
        '
        Me.GridColumn49.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn49.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn49.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn49.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn49.Caption = "Vrijednost"
        Me.GridColumn49.DisplayFormat.FormatString = "n2"
        Me.GridColumn49.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn49.FieldName = "value"
        Me.GridColumn49.Name = "GridColumn49"
        Me.GridColumn49.OptionsColumn.FixedWidth = True
        Me.GridColumn49.Visible = True
        Me.GridColumn49.VisibleIndex = 4
        Me.GridColumn49.Width = 100
        '
        'GridColumn71
        '
        Me.GridColumn71.Caption = "Valuta"
        Me.GridColumn71.FieldName = "currency_code"
        Me.GridColumn71.Name = "GridColumn71"
        Me.GridColumn71.OptionsColumn.FixedWidth = True
        Me.GridColumn71.Visible = True
        Me.GridColumn71.VisibleIndex = 5
        Me.GridColumn71.Width = 80
        '
        'GridColumn50
        '
        Me.GridColumn50.Caption = "Opis"
        Me.GridColumn50.FieldName = "description"
        Me.GridColumn50.Name = "GridColumn50"
        Me.GridColumn50.Visible = True
        Me.GridColumn50.VisibleIndex = 6
        Me.GridColumn50.Width = 265
        '
        'GridView12
        '
        Me.GridView12.GridControl = Me.MovablePropertyGrid
        Me.GridView12.Name = "GridView12"
        '
        'XtraTabPage10
        '
        Me.XtraTabPage10.Controls.Add(Me.PopUpLeadership)
        Me.XtraTabPage10.Name = "XtraTabPage10"
        Me.XtraTabPage10.Size = New System.Drawing.Size(1023, 302)
        Me.XtraTabPage10.Text = "Vodstvo firme"
        TM.SettmBindableProperty(Me.XtraTabPage10, "")
        TM.SettmColumnName(Me.XtraTabPage10, "")
        TM.SettmDataFormatString(Me.XtraTabPage10, "")
        TM.SettmDefaultValue(Me.XtraTabPage10, "")
        TM.SettmGroupBy(Me.XtraTabPage10, "")
        TM.SettmHaving(Me.XtraTabPage10, "")
        TM.SettmNullValue(Me.XtraTabPage10, "")
        TM.SettmSelectExpression(Me.XtraTabPage10, "")
        '
        'PopUpLeadership
        '
        Me.PopUpLeadership.Controls.Add(Me.ElreVexGroupControl11)
        Me.PopUpLeadership.Location = New System.Drawing.Point(22, 33)
        Me.PopUpLeadership.Name = "PopUpLeadership"
        Me.PopUpLeadership.Size = New System.Drawing.Size(975, 232)
        Me.PopUpLeadership.TabIndex = 19
        TM.SettmBindableProperty(Me.PopUpLeadership, "")
        TM.SettmColumnName(Me.PopUpLeadership, "")
        TM.SettmDataFormatString(Me.PopUpLeadership, "")
        TM.SettmDefaultValue(Me.PopUpLeadership, "")
        TM.SettmGroupBy(Me.PopUpLeadership, "")
        TM.SettmHaving(Me.PopUpLeadership, "")
        TM.SettmNullValue(Me.PopUpLeadership, "")
        TM.SettmSelectExpression(Me.PopUpLeadership, "")
        '
        'ElreVexGroupControl11
        '
        Me.ElreVexGroupControl11.AutoSize = True
        Me.ElreVexGroupControl11.Controls.Add(Me.LeadershipGrid)
        Me.ElreVexGroupControl11.Controls.Add(Me.StandaloneBarDockControl12)
        Me.ElreVexGroupControl11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ElreVexGroupControl11.Location = New System.Drawing.Point(0, 0)
        Me.ElreVexGroupControl11.Name = "ElreVexGroupControl11"
        Me.ElreVexGroupControl11.Size = New System.Drawing.Size(975, 232)
        Me.ElreVexGroupControl11.TabIndex = 0
        Me.ElreVexGroupControl11.Text = "Vodstvo"
        TM.SettmBindableProperty(Me.ElreVexGroupControl11, "")
        TM.SettmColumnName(Me.ElreVexGroupControl11, "")
        TM.SettmDataFormatString(Me.ElreVexGroupControl11, "")
        TM.SettmDefaultValue(Me.ElreVexGroupControl11, "")
        TM.SettmGroupBy(Me.ElreVexGroupControl11, "")
        TM.SettmHaving(Me.ElreVexGroupControl11, "")
        TM.SettmNullValue(Me.ElreVexGroupControl11, "")
        TM.SettmSelectExpression(Me.ElreVexGroupControl11, "")
        '
        'LeadershipGrid
        '
        Me.LeadershipGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LeadershipGrid.Location = New System.Drawing.Point(2, 47)
        Me.LeadershipGrid.MainView = Me.LeadershipView
        Me.LeadershipGrid.Name = "LeadershipGrid"
        Me.LeadershipGrid.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.LeadershipPersonTypeEdit})
        Me.LeadershipGrid.Size = New System.Drawing.Size(971, 183)
        Me.LeadershipGrid.TabIndex = 10
        TM.SettmBindableProperty(Me.LeadershipGrid, "")
        TM.SettmColumnName(Me.LeadershipGrid, "")
        TM.SettmDataFormatString(Me.LeadershipGrid, "")
        TM.SettmDefaultValue(Me.LeadershipGrid, "")
        TM.SettmGroupBy(Me.LeadershipGrid, "")
        TM.SettmHaving(Me.LeadershipGrid, "")
        TM.SettmNullValue(Me.LeadershipGrid, "")
        TM.SettmSelectExpression(Me.LeadershipGrid, "")
        Me.LeadershipGrid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.LeadershipView, Me.GridView14})
        '
        'LeadershipView
        '
        Me.LeadershipView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn51, Me.GridColumn55, Me.GridColumn56, Me.GridColumn57, Me.GridColumn58, Me.GridColumn59, Me.GridColumn60})
        Me.LeadershipView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.LeadershipView.GridControl = Me.LeadershipGrid
        Me.LeadershipView.Name = "LeadershipView"
        Me.LeadershipView.OptionsBehavior.Editable = False
        Me.LeadershipView.OptionsBehavior.ReadOnly = True
        Me.LeadershipView.OptionsCustomization.AllowFilter = False
        Me.LeadershipView.OptionsFilter.AllowColumnMRUFilterList = False
        Me.LeadershipView.OptionsFilter.AllowFilterEditor = False
        Me.LeadershipView.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.LeadershipView.OptionsFilter.AllowMRUFilterList = False
        Me.LeadershipView.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.LeadershipView.OptionsView.EnableAppearanceEvenRow = True
        Me.LeadershipView.OptionsView.EnableAppearanceOddRow = True
        Me.LeadershipView.OptionsView.ShowGroupPanel = False
        '
        'GridColumn51
        '
        Me.GridColumn51.Caption = "Osoba"
        Me.GridColumn51.ColumnEdit = Me.LeadershipPersonTypeEdit
        Me.GridColumn51.FieldName = "person_type"
        Me.GridColumn51.Name = "GridColumn51"
        Me.GridColumn51.OptionsColumn.FixedWidth = True
        Me.GridColumn51.Visible = True
        Me.GridColumn51.VisibleIndex = 0
        Me.GridColumn51.Width = 80
        '
        'LeadershipPersonTypeEdit
        '
        Me.LeadershipPersonTypeEdit.AutoHeight = False
        Me.LeadershipPersonTypeEdit.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.LeadershipPersonTypeEdit.DisplayMember = "name"
        Me.LeadershipPersonTypeEdit.Name = "LeadershipPersonTypeEdit"
        Me.LeadershipPersonTypeEdit.NullText = " "
        Me.LeadershipPersonTypeEdit.ValueMember = "id"
        '
        'GridColumn55
        '
        Me.GridColumn55.Caption = "Ime i prezime / naziv"
        Me.GridColumn55.FieldName = "name"
        Me.GridColumn55.Name = "GridColumn55"
        Me.GridColumn55.OptionsColumn.FixedWidth = True
        Me.GridColumn55.Visible = True
        Me.GridColumn55.VisibleIndex = 1
        Me.GridColumn55.Width = 150
        '
        'GridColumn56
        '
        Me.GridColumn56.Caption = "Adresa"
        Me.GridColumn56.FieldName = "address"
        Me.GridColumn56.Name = "GridColumn56"
        Me.GridColumn56.OptionsColumn.FixedWidth = True
        Me.GridColumn56.Visible = True
        Me.GridColumn56.VisibleIndex = 2
        Me.GridColumn56.Width = 160
        '
        'GridColumn57
        '
        Me.GridColumn57.Caption = "Mjesto"
        Me.GridColumn57.FieldName = "city_name"
        Me.GridColumn57.Name = "GridColumn57"
        Me.GridColumn57.OptionsColumn.FixedWidth = True
        Me.GridColumn57.Visible = True
        Me.GridColumn57.VisibleIndex = 3
        Me.GridColumn57.Width = 120
        '
        'GridColumn58
        '
        Me.GridColumn58.Caption = "Telefon"
        Me.GridColumn58.FieldName = "phone"
        Me.GridColumn58.Name = "GridColumn58"
        Me.GridColumn58.Visible = True
        Me.GridColumn58.VisibleIndex = 4
        Me.GridColumn58.Width = 146
        '
        'GridColumn59
        '
        Me.GridColumn59.Caption = "Mobitel"
        Me.GridColumn59.FieldName = "cell_phone"
        Me.GridColumn59.Name = "GridColumn59"
        Me.GridColumn59.Visible = True
        Me.GridColumn59.VisibleIndex = 5
        Me.GridColumn59.Width = 146
        '
        'GridColumn60
        '
        Me.GridColumn60.Caption = "E-mail"
        Me.GridColumn60.FieldName = "email"
        Me.GridColumn60.Name = "GridColumn60"
        Me.GridColumn60.Visible = True
        Me.GridColumn60.VisibleIndex = 6
        Me.GridColumn60.Width = 153
        '
        'GridView14
        '
        Me.GridView14.GridControl = Me.LeadershipGrid
        Me.GridView14.Name = "GridView14"
        '
        'XtraTabPage11
        '
        Me.XtraTabPage11.Controls.Add(Me.PopUpAssets)
        Me.XtraTabPage11.Name = "XtraTabPage11"
        Me.XtraTabPage11.Size = New System.Drawing.Size(1023, 302)
        Me.XtraTabPage11.Text = "Imovina firme"
        TM.SettmBindableProperty(Me.XtraTabPage11, "")
        TM.SettmColumnName(Me.XtraTabPage11, "")
        TM.SettmDataFormatString(Me.XtraTabPage11, "")
    End Sub

End Class
