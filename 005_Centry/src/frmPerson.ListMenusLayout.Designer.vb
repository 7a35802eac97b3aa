Partial Class frmPerson
    Inherits ObdaBex.Workspace.ElreVexEditForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        TM.SettmDefaultValue(Me.XtraTabPage11, "")
        TM.SettmGroupBy(Me.XtraTabPage11, "")
        TM.SettmHaving(Me.XtraTabPage11, "")
        TM.SettmNullValue(Me.XtraTabPage11, "")
        TM.SettmSelectExpression(Me.XtraTabPage11, "")
        Me.PopUpAssets.Controls.Add(Me.ElreVexGroupControl12)
        Me.PopUpAssets.Location = New System.Drawing.Point(22, 33)
        Me.PopUpAssets.Name = "PopUpAssets"
        Me.PopUpAssets.Size = New System.Drawing.Size(975, 232)
        Me.PopUpAssets.TabIndex = 18
        TM.SettmBindableProperty(Me.PopUpAssets, "")
        TM.SettmColumnName(Me.PopUpAssets, "")
        TM.SettmDataFormatString(Me.PopUpAssets, "")
        TM.SettmDefaultValue(Me.PopUpAssets, "")
        TM.SettmGroupBy(Me.PopUpAssets, "")
        TM.SettmHaving(Me.PopUpAssets, "")
        TM.SettmNullValue(Me.PopUpAssets, "")
        TM.SettmSelectExpression(Me.PopUpAssets, "")
        '
        'ElreVexGroupControl12
        '
        Me.ElreVexGroupControl12.Controls.Add(Me.AssetsGrid)
        Me.ElreVexGroupControl12.Controls.Add(Me.StandaloneBarDockControl13)
        Me.ElreVexGroupControl12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ElreVexGroupControl12.Location = New System.Drawing.Point(0, 0)
        Me.ElreVexGroupControl12.Name = "ElreVexGroupControl12"
        Me.ElreVexGroupControl12.Size = New System.Drawing.Size(975, 232)
        Me.ElreVexGroupControl12.TabIndex = 0
        Me.ElreVexGroupControl12.Text = "Imovina"
        TM.SettmBindableProperty(Me.ElreVexGroupControl12, "")
        TM.SettmColumnName(Me.ElreVexGroupControl12, "")
        TM.SettmDataFormatString(Me.ElreVexGroupControl12, "")
        TM.SettmDefaultValue(Me.ElreVexGroupControl12, "")
        TM.SettmGroupBy(Me.ElreVexGroupControl12, "")
        TM.SettmHaving(Me.ElreVexGroupControl12, "")
        TM.SettmNullValue(Me.ElreVexGroupControl12, "")
        TM.SettmSelectExpression(Me.ElreVexGroupControl12, "")
        '
        'AssetsGrid
        '
        Me.AssetsGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AssetsGrid.Location = New System.Drawing.Point(2, 47)
        Me.AssetsGrid.MainView = Me.AssetsView
        Me.AssetsGrid.Name = "AssetsGrid"
        Me.AssetsGrid.Size = New System.Drawing.Size(971, 183)
        Me.AssetsGrid.TabIndex = 10
        TM.SettmBindableProperty(Me.AssetsGrid, "")
        TM.SettmColumnName(Me.AssetsGrid, "")
        TM.SettmDataFormatString(Me.AssetsGrid, "")
        TM.SettmDefaultValue(Me.AssetsGrid, "")
        TM.SettmGroupBy(Me.AssetsGrid, "")
        TM.SettmHaving(Me.AssetsGrid, "")
        TM.SettmNullValue(Me.AssetsGrid, "")
        TM.SettmSelectExpression(Me.AssetsGrid, "")
        Me.AssetsGrid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.AssetsView, Me.GridView15})
        '
        'AssetsView
        '
        Me.AssetsView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn63, Me.GridColumn64, Me.GridColumn65, Me.GridColumn66, Me.GridColumn75})
        Me.AssetsView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.AssetsView.GridControl = Me.AssetsGrid
        Me.AssetsView.Name = "AssetsView"
        Me.AssetsView.OptionsBehavior.Editable = False
        Me.AssetsView.OptionsBehavior.ReadOnly = True
        Me.AssetsView.OptionsCustomization.AllowFilter = False
        Me.AssetsView.OptionsFilter.AllowColumnMRUFilterList = False
        Me.AssetsView.OptionsFilter.AllowFilterEditor = False
        Me.AssetsView.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.AssetsView.OptionsFilter.AllowMRUFilterList = False
        Me.AssetsView.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.AssetsView.OptionsView.EnableAppearanceEvenRow = True
        Me.AssetsView.OptionsView.EnableAppearanceOddRow = True
        Me.AssetsView.OptionsView.ShowGroupPanel = False
        '
        'GridColumn63
        '
        Me.GridColumn63.Caption = "Vrsta"
        Me.GridColumn63.FieldName = "asset_type_name"
        Me.GridColumn63.Name = "GridColumn63"
        Me.GridColumn63.OptionsColumn.AllowEdit = False
        Me.GridColumn63.OptionsColumn.FixedWidth = True
        Me.GridColumn63.OptionsColumn.ReadOnly = True
        Me.GridColumn63.Visible = True
        Me.GridColumn63.VisibleIndex = 0
        Me.GridColumn63.Width = 150
        '
        'GridColumn64
        '
        Me.GridColumn64.Caption = "Opis"
        Me.GridColumn64.FieldName = "description"
        Me.GridColumn64.Name = "GridColumn64"
        Me.GridColumn64.OptionsColumn.AllowEdit = False
        Me.GridColumn64.OptionsColumn.ReadOnly = True
        Me.GridColumn64.Visible = True
        Me.GridColumn64.VisibleIndex = 1
        Me.GridColumn64.Width = 565
        '
        'GridColumn65
        '
        Me.GridColumn65.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn65.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn65.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn65.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn65.Caption = "Godina proizvodnje"
        Me.GridColumn65.DisplayFormat.FormatString = "d0"
        Me.GridColumn65.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn65.FieldName = "production_year"
        Me.GridColumn65.Name = "GridColumn65"
        Me.GridColumn65.OptionsColumn.AllowEdit = False
        Me.GridColumn65.OptionsColumn.FixedWidth = True
        Me.GridColumn65.OptionsColumn.ReadOnly = True
        Me.GridColumn65.Visible = True
        Me.GridColumn65.VisibleIndex = 2
        Me.GridColumn65.Width = 110
        '
        'GridColumn66
        '
        Me.GridColumn66.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn66.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn66.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn66.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn66.Caption = "Vrijednost"
        Me.GridColumn66.DisplayFormat.FormatString = "n2"
        Me.GridColumn66.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn66.FieldName = "value"
        Me.GridColumn66.Name = "GridColumn66"
        Me.GridColumn66.OptionsColumn.AllowEdit = False
        Me.GridColumn66.OptionsColumn.FixedWidth = True
        Me.GridColumn66.OptionsColumn.ReadOnly = True
        Me.GridColumn66.Visible = True
        Me.GridColumn66.VisibleIndex = 3
        Me.GridColumn66.Width = 110
        '
        'GridColumn75
        '
        Me.GridColumn75.Caption = "Valuta"
        Me.GridColumn75.FieldName = "currency_code"
        Me.GridColumn75.Name = "GridColumn75"
        Me.GridColumn75.OptionsColumn.FixedWidth = True
        Me.GridColumn75.Visible = True
        Me.GridColumn75.VisibleIndex = 4
        Me.GridColumn75.Width = 80
        '
        'GridView15
        '
        Me.GridView15.GridControl = Me.AssetsGrid
        Me.GridView15.Name = "GridView15"
        '
        'XtraTabPage12
        '
        Me.XtraTabPage12.Controls.Add(Me.PopUpAccount)
        Me.XtraTabPage12.Name = "XtraTabPage12"
        Me.XtraTabPage12.Size = New System.Drawing.Size(1023, 302)
        Me.XtraTabPage12.Text = "Računi firme"
        TM.SettmBindableProperty(Me.XtraTabPage12, "")
        TM.SettmColumnName(Me.XtraTabPage12, "")
        TM.SettmDataFormatString(Me.XtraTabPage12, "")
        TM.SettmDefaultValue(Me.XtraTabPage12, "")
        TM.SettmGroupBy(Me.XtraTabPage12, "")
        TM.SettmHaving(Me.XtraTabPage12, "")
        TM.SettmNullValue(Me.XtraTabPage12, "")
        TM.SettmSelectExpression(Me.XtraTabPage12, "")
        '
        'PopUpAccount
        '
        Me.PopUpAccount.Controls.Add(Me.ElreVexGroupControl13)
        Me.PopUpAccount.Location = New System.Drawing.Point(16, 29)
        Me.PopUpAccount.Name = "PopUpAccount"
        Me.PopUpAccount.Size = New System.Drawing.Size(975, 232)
        Me.PopUpAccount.TabIndex = 18
        TM.SettmBindableProperty(Me.PopUpAccount, "")
        TM.SettmColumnName(Me.PopUpAccount, "")
        TM.SettmDataFormatString(Me.PopUpAccount, "")
        TM.SettmDefaultValue(Me.PopUpAccount, "")
        TM.SettmGroupBy(Me.PopUpAccount, "")
        TM.SettmHaving(Me.PopUpAccount, "")
        TM.SettmNullValue(Me.PopUpAccount, "")
        TM.SettmSelectExpression(Me.PopUpAccount, "")
        '
        'ElreVexGroupControl13
        '
        Me.ElreVexGroupControl13.Controls.Add(Me.AccountGrid)
        Me.ElreVexGroupControl13.Controls.Add(Me.StandaloneBarDockControl14)
        Me.ElreVexGroupControl13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ElreVexGroupControl13.Location = New System.Drawing.Point(0, 0)
        Me.ElreVexGroupControl13.Name = "ElreVexGroupControl13"
        Me.ElreVexGroupControl13.Size = New System.Drawing.Size(975, 232)
        Me.ElreVexGroupControl13.TabIndex = 0
        Me.ElreVexGroupControl13.Text = "Računi"
        TM.SettmBindableProperty(Me.ElreVexGroupControl13, "")
        TM.SettmColumnName(Me.ElreVexGroupControl13, "")
        TM.SettmDataFormatString(Me.ElreVexGroupControl13, "")
        TM.SettmDefaultValue(Me.ElreVexGroupControl13, "")
        TM.SettmGroupBy(Me.ElreVexGroupControl13, "")
        TM.SettmHaving(Me.ElreVexGroupControl13, "")
        TM.SettmNullValue(Me.ElreVexGroupControl13, "")
        TM.SettmSelectExpression(Me.ElreVexGroupControl13, "")
        '
        'AccountGrid
        '
        Me.AccountGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AccountGrid.Location = New System.Drawing.Point(2, 47)
        Me.AccountGrid.MainView = Me.AccountView
        Me.AccountGrid.Name = "AccountGrid"
        Me.AccountGrid.Size = New System.Drawing.Size(971, 183)
        Me.AccountGrid.TabIndex = 10
        TM.SettmBindableProperty(Me.AccountGrid, "")
        TM.SettmColumnName(Me.AccountGrid, "")
        TM.SettmDataFormatString(Me.AccountGrid, "")
        TM.SettmDefaultValue(Me.AccountGrid, "")
        TM.SettmGroupBy(Me.AccountGrid, "")
        TM.SettmHaving(Me.AccountGrid, "")
        TM.SettmNullValue(Me.AccountGrid, "")
        TM.SettmSelectExpression(Me.AccountGrid, "")
        Me.AccountGrid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.AccountView, Me.GridView17})
        '
        'AccountView
        '
        Me.AccountView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn72, Me.GridColumn73, Me.GridColumn74})
        Me.AccountView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.AccountView.GridControl = Me.AccountGrid
        Me.AccountView.Name = "AccountView"
        Me.AccountView.OptionsBehavior.Editable = False
        Me.AccountView.OptionsBehavior.ReadOnly = True
        Me.AccountView.OptionsCustomization.AllowFilter = False
        Me.AccountView.OptionsFilter.AllowColumnMRUFilterList = False
        Me.AccountView.OptionsFilter.AllowFilterEditor = False
        Me.AccountView.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.AccountView.OptionsFilter.AllowMRUFilterList = False
        Me.AccountView.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.AccountView.OptionsView.EnableAppearanceEvenRow = True
        Me.AccountView.OptionsView.EnableAppearanceOddRow = True
        Me.AccountView.OptionsView.ShowGroupPanel = False
        '
        'GridColumn72
        '
        Me.GridColumn72.Caption = "IBAN"
        Me.GridColumn72.FieldName = "iban"
        Me.GridColumn72.Name = "GridColumn72"
        Me.GridColumn72.OptionsColumn.AllowEdit = False
        Me.GridColumn72.OptionsColumn.FixedWidth = True
        Me.GridColumn72.OptionsColumn.ReadOnly = True
        Me.GridColumn72.Visible = True
        Me.GridColumn72.VisibleIndex = 0
        Me.GridColumn72.Width = 210
        '
        'GridColumn73
        '
        Me.GridColumn73.Caption = "Banka"
        Me.GridColumn73.FieldName = "bank_name"
        Me.GridColumn73.Name = "GridColumn73"
        Me.GridColumn73.OptionsColumn.AllowEdit = False
        Me.GridColumn73.OptionsColumn.FixedWidth = True
        Me.GridColumn73.OptionsColumn.ReadOnly = True
        Me.GridColumn73.Visible = True
        Me.GridColumn73.VisibleIndex = 1
        Me.GridColumn73.Width = 250
        '
        'GridColumn74
        '
        Me.GridColumn74.Caption = "Opis"
        Me.GridColumn74.FieldName = "description"
        Me.GridColumn74.Name = "GridColumn74"
        Me.GridColumn74.OptionsColumn.AllowEdit = False
        Me.GridColumn74.OptionsColumn.ReadOnly = True
        Me.GridColumn74.Visible = True
        Me.GridColumn74.VisibleIndex = 2
        Me.GridColumn74.Width = 495
        '
        'GridView17
        '
        Me.GridView17.GridControl = Me.AccountGrid
        Me.GridView17.Name = "GridView17"
        '
        'XtraTabPage13
        '
        Me.XtraTabPage13.Controls.Add(Me.PopUpData)
        Me.XtraTabPage13.Name = "XtraTabPage13"
        Me.XtraTabPage13.Size = New System.Drawing.Size(1023, 302)
        Me.XtraTabPage13.Text = "Telefon, email, fax"
        TM.SettmBindableProperty(Me.XtraTabPage13, "")
        TM.SettmColumnName(Me.XtraTabPage13, "")
        TM.SettmDataFormatString(Me.XtraTabPage13, "")
        TM.SettmDefaultValue(Me.XtraTabPage13, "")
        TM.SettmGroupBy(Me.XtraTabPage13, "")
        TM.SettmHaving(Me.XtraTabPage13, "")
        TM.SettmNullValue(Me.XtraTabPage13, "")
        TM.SettmSelectExpression(Me.XtraTabPage13, "")
        '
        'PopUpData
        '
        Me.PopUpData.Controls.Add(Me.ElreVexGroupControl14)
        Me.PopUpData.Location = New System.Drawing.Point(22, 33)
        Me.PopUpData.Name = "PopUpData"
        Me.PopUpData.Size = New System.Drawing.Size(975, 232)
        Me.PopUpData.TabIndex = 20
        TM.SettmBindableProperty(Me.PopUpData, "")
        TM.SettmColumnName(Me.PopUpData, "")
        TM.SettmDataFormatString(Me.PopUpData, "")
        TM.SettmDefaultValue(Me.PopUpData, "")
        TM.SettmGroupBy(Me.PopUpData, "")
        TM.SettmHaving(Me.PopUpData, "")
        TM.SettmNullValue(Me.PopUpData, "")
        TM.SettmSelectExpression(Me.PopUpData, "")
        '
        'ElreVexGroupControl14
        '
        Me.ElreVexGroupControl14.AutoSize = True
        Me.ElreVexGroupControl14.Controls.Add(Me.DataGrid)
        Me.ElreVexGroupControl14.Controls.Add(Me.StandaloneBarDockControl15)
        Me.ElreVexGroupControl14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ElreVexGroupControl14.Location = New System.Drawing.Point(0, 0)
        Me.ElreVexGroupControl14.Name = "ElreVexGroupControl14"
        Me.ElreVexGroupControl14.Size = New System.Drawing.Size(975, 232)
        Me.ElreVexGroupControl14.TabIndex = 0
        Me.ElreVexGroupControl14.Text = "Telefon, Email. Fax, Mobitel"
        TM.SettmBindableProperty(Me.ElreVexGroupControl14, "")
        TM.SettmColumnName(Me.ElreVexGroupControl14, "")
        TM.SettmDataFormatString(Me.ElreVexGroupControl14, "")
        TM.SettmDefaultValue(Me.ElreVexGroupControl14, "")
        TM.SettmGroupBy(Me.ElreVexGroupControl14, "")
        TM.SettmHaving(Me.ElreVexGroupControl14, "")
        TM.SettmNullValue(Me.ElreVexGroupControl14, "")
        TM.SettmSelectExpression(Me.ElreVexGroupControl14, "")
        '
        'DataGrid
        '
        Me.DataGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGrid.Location = New System.Drawing.Point(2, 47)
        Me.DataGrid.MainView = Me.DataView
        Me.DataGrid.Name = "DataGrid"
        Me.DataGrid.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.DataDataTypeEdit})
        Me.DataGrid.Size = New System.Drawing.Size(971, 183)
        Me.DataGrid.TabIndex = 10
        TM.SettmBindableProperty(Me.DataGrid, "")
        TM.SettmColumnName(Me.DataGrid, "")
        TM.SettmDataFormatString(Me.DataGrid, "")
        TM.SettmDefaultValue(Me.DataGrid, "")
        TM.SettmGroupBy(Me.DataGrid, "")
        TM.SettmHaving(Me.DataGrid, "")
        TM.SettmNullValue(Me.DataGrid, "")
        TM.SettmSelectExpression(Me.DataGrid, "")
        Me.DataGrid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.DataView, Me.GridView16})
        '
        'DataView
        '
        Me.DataView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn61, Me.GridColumn62, Me.GridColumn1})
        Me.DataView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.DataView.GridControl = Me.DataGrid
        Me.DataView.Name = "DataView"
        Me.DataView.OptionsBehavior.Editable = False
        Me.DataView.OptionsBehavior.ReadOnly = True
        Me.DataView.OptionsCustomization.AllowFilter = False
        Me.DataView.OptionsFilter.AllowColumnMRUFilterList = False
        Me.DataView.OptionsFilter.AllowFilterEditor = False
        Me.DataView.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.DataView.OptionsFilter.AllowMRUFilterList = False
        Me.DataView.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.DataView.OptionsView.EnableAppearanceEvenRow = True
        Me.DataView.OptionsView.EnableAppearanceOddRow = True
        Me.DataView.OptionsView.ShowGroupPanel = False
        '
        'GridColumn61
        '
        Me.GridColumn61.Caption = "Vrsta"
        Me.GridColumn61.ColumnEdit = Me.DataDataTypeEdit
        Me.GridColumn61.FieldName = "data_type"
        Me.GridColumn61.Name = "GridColumn61"
        Me.GridColumn61.OptionsColumn.FixedWidth = True
        Me.GridColumn61.Visible = True
        Me.GridColumn61.VisibleIndex = 0
        Me.GridColumn61.Width = 80
        '
        'DataDataTypeEdit
        '
        Me.DataDataTypeEdit.AutoHeight = False
        Me.DataDataTypeEdit.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DataDataTypeEdit.DisplayMember = "name"
        Me.DataDataTypeEdit.Name = "DataDataTypeEdit"
        Me.DataDataTypeEdit.NullText = " "
        Me.DataDataTypeEdit.ValueMember = "id"
        '
        'GridColumn62
        '
        Me.GridColumn62.Caption = "Podatak"
        Me.GridColumn62.FieldName = "name"
        Me.GridColumn62.Name = "GridColumn62"
        Me.GridColumn62.Visible = True
        Me.GridColumn62.VisibleIndex = 1
        Me.GridColumn62.Width = 150
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Kontakt"
        Me.GridColumn1.FieldName = "contact"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 2
        '
        'GridView16
        '
        Me.GridView16.GridControl = Me.DataGrid
        Me.GridView16.Name = "GridView16"
        '
        'PagePersonOther
        '
        Me.PagePersonOther.Controls.Add(Me.PanelAdditionalDataPerson)
        Me.PagePersonOther.Controls.Add(Me.PanelAdditionalDataCompany)
        Me.PagePersonOther.Name = "PagePersonOther"
        Me.PagePersonOther.PageVisible = False
        Me.PagePersonOther.Size = New System.Drawing.Size(732, 287)
        Me.PagePersonOther.Text = "Ostali podaci"
        TM.SettmBindableProperty(Me.PagePersonOther, "")
        TM.SettmColumnName(Me.PagePersonOther, "")
        TM.SettmDataFormatString(Me.PagePersonOther, "")
        TM.SettmDefaultValue(Me.PagePersonOther, "")
        TM.SettmGroupBy(Me.PagePersonOther, "")
        TM.SettmHaving(Me.PagePersonOther, "")
        TM.SettmNullValue(Me.PagePersonOther, "")
        TM.SettmSelectExpression(Me.PagePersonOther, "")
        '
        'PanelAdditionalDataPerson
        '
        Me.PanelAdditionalDataPerson.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelAdditionalDataPerson.Controls.Add(Me.ElreVexDateEdit1)
        Me.PanelAdditionalDataPerson.Controls.Add(Me.ElreVexSpaceLabel12)
        Me.PanelAdditionalDataPerson.Controls.Add(Me.ElreVexSpaceLabel16)
        Me.PanelAdditionalDataPerson.Controls.Add(Me.ChooserControl9)
        Me.PanelAdditionalDataPerson.Controls.Add(Me.ElreVexCalcEdit1)
        Me.PanelAdditionalDataPerson.Controls.Add(Me.ElreVexSpaceLabel13)
        Me.PanelAdditionalDataPerson.Controls.Add(Me.ChooserControl2)
        Me.PanelAdditionalDataPerson.Controls.Add(Me.MaritalStatus)
        Me.PanelAdditionalDataPerson.Controls.Add(Me.ElreVexSpaceLabel15)
        Me.PanelAdditionalDataPerson.Controls.Add(Me.ElreVexSpaceLabel14)
        Me.PanelAdditionalDataPerson.Controls.Add(Me.ChooserControl1)
        Me.PanelAdditionalDataPerson.Location = New System.Drawing.Point(14, 12)
        Me.PanelAdditionalDataPerson.Name = "PanelAdditionalDataPerson"
        Me.PanelAdditionalDataPerson.Size = New System.Drawing.Size(431, 134)
        Me.PanelAdditionalDataPerson.TabIndex = 15
        TM.SettmBindableProperty(Me.PanelAdditionalDataPerson, "")
        TM.SettmColumnName(Me.PanelAdditionalDataPerson, "")
        TM.SettmDataFormatString(Me.PanelAdditionalDataPerson, "")
        TM.SettmDefaultValue(Me.PanelAdditionalDataPerson, "")
        TM.SettmGroupBy(Me.PanelAdditionalDataPerson, "")
        TM.SettmHaving(Me.PanelAdditionalDataPerson, "")
        TM.SettmNullValue(Me.PanelAdditionalDataPerson, "")
        TM.SettmSelectExpression(Me.PanelAdditionalDataPerson, "")
        Me.PanelAdditionalDataPerson.Visible = False
        '
        'ElreVexDateEdit1
        '
        Me.ElreVexDateEdit1.EditValue = Nothing
        Me.ElreVexDateEdit1.EnterMoveNextControl = True
        Me.ElreVexDateEdit1.Location = New System.Drawing.Point(129, 0)
        Me.ElreVexDateEdit1.MenuManager = Me.BarManager1
        Me.ElreVexDateEdit1.Name = "ElreVexDateEdit1"
        Me.ElreVexDateEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ElreVexDateEdit1.Properties.Appearance.Options.UseFont = True
        Me.ElreVexDateEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ElreVexDateEdit1.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.ElreVexDateEdit1.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTime
        Me.ElreVexDateEdit1.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.ElreVexDateEdit1.Size = New System.Drawing.Size(100, 20)
        Me.ElreVexDateEdit1.TabIndex = 50
        TM.SettmBindableProperty(Me.ElreVexDateEdit1, "EditValue")
        TM.SettmColumnName(Me.ElreVexDateEdit1, "birthday")
        TM.SettmDataFormatString(Me.ElreVexDateEdit1, "")
        TM.SettmDataFormatting(Me.ElreVexDateEdit1, ObdaBex.Database.TransactionManager.DataFormatting.None)
        TM.SettmDefaultValue(Me.ElreVexDateEdit1, "")
        TM.SettmGroupBy(Me.ElreVexDateEdit1, "")
        TM.SettmHaving(Me.ElreVexDateEdit1, "")
        TM.SettmNullValue(Me.ElreVexDateEdit1, "")
        TM.SettmSelectExpression(Me.ElreVexDateEdit1, "")
        TM.SettmUseInInsert(Me.ElreVexDateEdit1, True)
        TM.SettmUseInSelect(Me.ElreVexDateEdit1, True)
        TM.SettmUseInUpdate(Me.ElreVexDateEdit1, True)
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar7, Me.Bar10, Me.Bar11, Me.Bar12, Me.Bar14, Me.Bar15, Me.Bar16, Me.Bar17})
        Me.BarManager1.DockControls.Add(Me.BarDockControl1)
        Me.BarManager1.DockControls.Add(Me.BarDockControl2)
        Me.BarManager1.DockControls.Add(Me.BarDockControl3)
        Me.BarManager1.DockControls.Add(Me.BarDockControl4)
        Me.BarManager1.DockControls.Add(Me.StandaloneBarDockControl5)
        Me.BarManager1.DockControls.Add(Me.StandaloneBarDockControl8)
        Me.BarManager1.DockControls.Add(Me.StandaloneBarDockControl9)
        Me.BarManager1.DockControls.Add(Me.StandaloneBarDockControl10)
        Me.BarManager1.DockControls.Add(Me.StandaloneBarDockControl12)
        Me.BarManager1.DockControls.Add(Me.StandaloneBarDockControl13)
        Me.BarManager1.DockControls.Add(Me.StandaloneBarDockControl14)
        Me.BarManager1.DockControls.Add(Me.StandaloneBarDockControl15)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.barBtnAddStatus, Me.barBtnStatusDelete, Me.barBtnActionAdd, Me.barBtnActionDelete, Me.barBtnDocPos1, Me.barBtnDocPos2, Me.barBtnDocPos3, Me.barBtnDocPos4, Me.menu_finance_debt_delete, Me.menu_finance_payment_add, Me.menu_finance_payment_edit, Me.menu_finance_payment_delete, Me.menu_employer_new, Me.menu_employer_edit, Me.menu_employer_delete, Me.menu_status_new, Me.menu_status_edit, Me.menu_status_delete, Me.menu_substatus_new, Me.menu_substatus_edit, Me.menu_substatus_delete, Me.menu_AdEarnings_new, Me.menu_AdEarnings_edit, Me.menu_AdEarnings_delete, Me.menu_RealEstate_new, Me.menu_RealEstate_edit, Me.menu_RealEstate_delete, Me.menu_MovableProperty_new, Me.menu_MovableProperty_edit, Me.menu_MovableProperty_delete, Me.menu_action_new, Me.menu_action_edit, Me.menu_action_delete, Me.menu_action_refresh, Me.menu_action_print, Me.menu_Leadership_new, Me.menu_Leadership_edit, Me.menu_Leadership_delete, Me.menu_Assets_new, Me.menu_Assets_edit, Me.menu_Assets_delete, Me.menu_Account_new, Me.menu_Account_edit, Me.menu_Account_delete, Me.menu_Data_new, Me.menu_Data_edit, Me.menu_Data_delete, Me.menu_communication_new, Me.menu_communication_email_new, Me.menu_communication_sms_new, Me.menu_communication_voice_new, Me.BarToolbarsListItem1, Me.menu_communication_resend, Me.menu_communication_refresh})
        Me.BarManager1.MaxItemId = 65
        '
        'Bar7
        '
        Me.Bar7.BarName = "BarEmployer"
        Me.Bar7.DockCol = 0
        Me.Bar7.DockRow = 0
        Me.Bar7.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.Bar7.FloatLocation = New System.Drawing.Point(782, 350)
        Me.Bar7.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.menu_employer_new), New DevExpress.XtraBars.LinkPersistInfo(Me.menu_employer_edit), New DevExpress.XtraBars.LinkPersistInfo(Me.menu_employer_delete)})
        Me.Bar7.OptionsBar.AllowQuickCustomization = False
        Me.Bar7.OptionsBar.DisableClose = True
        Me.Bar7.OptionsBar.DisableCustomization = True
        Me.Bar7.OptionsBar.DrawDragBorder = False
        Me.Bar7.OptionsBar.UseWholeRow = True
        Me.Bar7.StandaloneBarDockControl = Me.StandaloneBarDockControl5
        Me.Bar7.Text = "BarEmployer"
        '
        'menu_employer_new
        '
        Me.menu_employer_new.Caption = "Dodaj poslodavca"
        Me.menu_employer_new.Id = 18
        Me.menu_employer_new.ImageOptions.Image = My.Resources.Resources.document_add_16
        Me.menu_employer_new.Name = "menu_employer_new"
        Me.menu_employer_new.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_employer_edit
        '
        Me.menu_employer_edit.Caption = "Izmjeni"
        Me.menu_employer_edit.Id = 19
        Me.menu_employer_edit.ImageOptions.Image = My.Resources.Resources.document_edit_16
        Me.menu_employer_edit.Name = "menu_employer_edit"
        Me.menu_employer_edit.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_employer_delete
        '
        Me.menu_employer_delete.Caption = "Obriši"
        Me.menu_employer_delete.Id = 20
        Me.menu_employer_delete.ImageOptions.Image = My.Resources.Resources.document_delete_16
        Me.menu_employer_delete.Name = "menu_employer_delete"
        Me.menu_employer_delete.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'Bar10
        '
        Me.Bar10.BarName = "BarAditionalEarnings"
        Me.Bar10.DockCol = 0
        Me.Bar10.DockRow = 0
        Me.Bar10.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.Bar10.FloatLocation = New System.Drawing.Point(316, 460)
        Me.Bar10.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.menu_AdEarnings_new), New DevExpress.XtraBars.LinkPersistInfo(Me.menu_AdEarnings_edit), New DevExpress.XtraBars.LinkPersistInfo(Me.menu_AdEarnings_delete)})
        Me.Bar10.OptionsBar.AllowQuickCustomization = False
        Me.Bar10.OptionsBar.DisableClose = True
        Me.Bar10.OptionsBar.DisableCustomization = True
        Me.Bar10.OptionsBar.DrawBorder = False
        Me.Bar10.OptionsBar.UseWholeRow = True
        Me.Bar10.StandaloneBarDockControl = Me.StandaloneBarDockControl8
        Me.Bar10.Text = "BarAditionalEarnings"
        '
        'menu_AdEarnings_new
        '
        Me.menu_AdEarnings_new.Caption = "Novo primanje"
        Me.menu_AdEarnings_new.Id = 27
        Me.menu_AdEarnings_new.ImageOptions.Image = My.Resources.Resources.document_add_16
        Me.menu_AdEarnings_new.Name = "menu_AdEarnings_new"
        Me.menu_AdEarnings_new.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_AdEarnings_edit
        '
        Me.menu_AdEarnings_edit.Caption = "Izmjeni"
        Me.menu_AdEarnings_edit.Id = 28
        Me.menu_AdEarnings_edit.ImageOptions.Image = My.Resources.Resources.document_edit_16
        Me.menu_AdEarnings_edit.Name = "menu_AdEarnings_edit"
        Me.menu_AdEarnings_edit.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_AdEarnings_delete
        '
        Me.menu_AdEarnings_delete.Caption = "Obriši"
        Me.menu_AdEarnings_delete.Id = 29
        Me.menu_AdEarnings_delete.ImageOptions.Image = My.Resources.Resources.document_delete_16
        Me.menu_AdEarnings_delete.Name = "menu_AdEarnings_delete"
        Me.menu_AdEarnings_delete.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'Bar11
        '
        Me.Bar11.BarName = "BarRealEstate"
        Me.Bar11.DockCol = 0
        Me.Bar11.DockRow = 0
        Me.Bar11.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.Bar11.FloatLocation = New System.Drawing.Point(352, 459)
        Me.Bar11.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.menu_RealEstate_new), New DevExpress.XtraBars.LinkPersistInfo(Me.menu_RealEstate_edit), New DevExpress.XtraBars.LinkPersistInfo(Me.menu_RealEstate_delete)})
        Me.Bar11.OptionsBar.AllowQuickCustomization = False
        Me.Bar11.OptionsBar.DisableClose = True
        Me.Bar11.OptionsBar.DisableCustomization = True
        Me.Bar11.OptionsBar.DrawDragBorder = False
        Me.Bar11.OptionsBar.UseWholeRow = True
        Me.Bar11.StandaloneBarDockControl = Me.StandaloneBarDockControl9
        Me.Bar11.Text = "BarRealEstate"
        '
        'menu_RealEstate_new
        '
        Me.menu_RealEstate_new.Caption = "Dodaj nekretninu"
        Me.menu_RealEstate_new.Id = 30
        Me.menu_RealEstate_new.ImageOptions.Image = My.Resources.Resources.document_add_16
        Me.menu_RealEstate_new.Name = "menu_RealEstate_new"
        Me.menu_RealEstate_new.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_RealEstate_edit
        '
        Me.menu_RealEstate_edit.Caption = "Izmjeni"
        Me.menu_RealEstate_edit.Id = 31
        Me.menu_RealEstate_edit.ImageOptions.Image = My.Resources.Resources.document_edit_16
        Me.menu_RealEstate_edit.Name = "menu_RealEstate_edit"
        Me.menu_RealEstate_edit.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_RealEstate_delete
        '
        Me.menu_RealEstate_delete.Caption = "Obriši"
        Me.menu_RealEstate_delete.Id = 32
        Me.menu_RealEstate_delete.ImageOptions.Image = My.Resources.Resources.document_delete_16
        Me.menu_RealEstate_delete.Name = "menu_RealEstate_delete"
        Me.menu_RealEstate_delete.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'Bar12
        '
        Me.Bar12.BarName = "BarMovableProperty"
        Me.Bar12.DockCol = 0
        Me.Bar12.DockRow = 0
        Me.Bar12.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.Bar12.FloatLocation = New System.Drawing.Point(286, 493)
        Me.Bar12.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.menu_MovableProperty_new), New DevExpress.XtraBars.LinkPersistInfo(Me.menu_MovableProperty_edit), New DevExpress.XtraBars.LinkPersistInfo(Me.menu_MovableProperty_delete)})
        Me.Bar12.OptionsBar.AllowQuickCustomization = False
        Me.Bar12.OptionsBar.DisableClose = True
        Me.Bar12.OptionsBar.DisableCustomization = True
        Me.Bar12.OptionsBar.DrawDragBorder = False
        Me.Bar12.OptionsBar.UseWholeRow = True
        Me.Bar12.StandaloneBarDockControl = Me.StandaloneBarDockControl10
        Me.Bar12.Text = "BarMovableProperty"
        '
        'menu_MovableProperty_new
        '
        Me.menu_MovableProperty_new.Caption = "Novo vozilo"
        Me.menu_MovableProperty_new.Id = 33
        Me.menu_MovableProperty_new.ImageOptions.Image = My.Resources.Resources.document_add_16
        Me.menu_MovableProperty_new.Name = "menu_MovableProperty_new"
        Me.menu_MovableProperty_new.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_MovableProperty_edit
        '
        Me.menu_MovableProperty_edit.Caption = "Izmjeni"
        Me.menu_MovableProperty_edit.Id = 34
        Me.menu_MovableProperty_edit.ImageOptions.Image = My.Resources.Resources.document_edit_16
        Me.menu_MovableProperty_edit.Name = "menu_MovableProperty_edit"
        Me.menu_MovableProperty_edit.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_MovableProperty_delete
        '
        Me.menu_MovableProperty_delete.Caption = "Obriši"
        Me.menu_MovableProperty_delete.Id = 35
        Me.menu_MovableProperty_delete.ImageOptions.Image = My.Resources.Resources.document_delete_16
        Me.menu_MovableProperty_delete.Name = "menu_MovableProperty_delete"
        Me.menu_MovableProperty_delete.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'Bar14
        '
        Me.Bar14.BarName = "BarLeadership"
        Me.Bar14.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Standalone
        Me.Bar14.DockCol = 0
        Me.Bar14.DockRow = 0
        Me.Bar14.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.Bar14.FloatLocation = New System.Drawing.Point(264, 462)
        Me.Bar14.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.menu_Leadership_new), New DevExpress.XtraBars.LinkPersistInfo(Me.menu_Leadership_edit), New DevExpress.XtraBars.LinkPersistInfo(Me.menu_Leadership_delete)})
        Me.Bar14.OptionsBar.AllowQuickCustomization = False
        Me.Bar14.OptionsBar.DisableClose = True
        Me.Bar14.OptionsBar.DisableCustomization = True
        Me.Bar14.OptionsBar.DrawDragBorder = False
        Me.Bar14.OptionsBar.RotateWhenVertical = False
        Me.Bar14.OptionsBar.UseWholeRow = True
        Me.Bar14.StandaloneBarDockControl = Me.StandaloneBarDockControl12
        Me.Bar14.Text = "BarLeadership"
        '
        'menu_Leadership_new
        '
        Me.menu_Leadership_new.Caption = "Dodaj vodstvo"
        Me.menu_Leadership_new.Id = 41
        Me.menu_Leadership_new.ImageOptions.Image = My.Resources.Resources.document_add_16
        Me.menu_Leadership_new.Name = "menu_Leadership_new"
        Me.menu_Leadership_new.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_Leadership_edit
        '
        Me.menu_Leadership_edit.Caption = "Izmjeni"
        Me.menu_Leadership_edit.Id = 42
        Me.menu_Leadership_edit.ImageOptions.Image = My.Resources.Resources.document_edit_16
        Me.menu_Leadership_edit.Name = "menu_Leadership_edit"
        Me.menu_Leadership_edit.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_Leadership_delete
        '
        Me.menu_Leadership_delete.Caption = "Obriši"
        Me.menu_Leadership_delete.Id = 43
        Me.menu_Leadership_delete.ImageOptions.Image = My.Resources.Resources.document_delete_16
        Me.menu_Leadership_delete.Name = "menu_Leadership_delete"
        Me.menu_Leadership_delete.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'Bar15
        '
        Me.Bar15.BarName = "BarAssets"
        Me.Bar15.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Standalone
        Me.Bar15.DockCol = 0
        Me.Bar15.DockRow = 0
        Me.Bar15.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.Bar15.FloatLocation = New System.Drawing.Point(270, 459)
        Me.Bar15.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.menu_Assets_new), New DevExpress.XtraBars.LinkPersistInfo(Me.menu_Assets_edit), New DevExpress.XtraBars.LinkPersistInfo(Me.menu_Assets_delete)})
        Me.Bar15.OptionsBar.DisableClose = True
        Me.Bar15.OptionsBar.DisableCustomization = True
        Me.Bar15.OptionsBar.DrawDragBorder = False
        Me.Bar15.OptionsBar.UseWholeRow = True
        Me.Bar15.StandaloneBarDockControl = Me.StandaloneBarDockControl13
        Me.Bar15.Text = "BarAssets"
        '
        'menu_Assets_new
        '
        Me.menu_Assets_new.Caption = "Dodaj imovinu"
        Me.menu_Assets_new.Id = 44
        Me.menu_Assets_new.ImageOptions.Image = My.Resources.Resources.document_add_16
        Me.menu_Assets_new.Name = "menu_Assets_new"
        Me.menu_Assets_new.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_Assets_edit
        '
        Me.menu_Assets_edit.Caption = "Izmjeni"
        Me.menu_Assets_edit.Id = 45
        Me.menu_Assets_edit.ImageOptions.Image = My.Resources.Resources.document_edit_16
        Me.menu_Assets_edit.Name = "menu_Assets_edit"
        Me.menu_Assets_edit.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_Assets_delete
        '
        Me.menu_Assets_delete.Caption = "Obriši"
        Me.menu_Assets_delete.Id = 46
        Me.menu_Assets_delete.ImageOptions.Image = My.Resources.Resources.document_delete_16
        Me.menu_Assets_delete.Name = "menu_Assets_delete"
        Me.menu_Assets_delete.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'Bar16
        '
        Me.Bar16.BarName = "BarAccount"
        Me.Bar16.DockCol = 0
        Me.Bar16.DockRow = 0
        Me.Bar16.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.Bar16.FloatLocation = New System.Drawing.Point(262, 453)
        Me.Bar16.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.menu_Account_new), New DevExpress.XtraBars.LinkPersistInfo(Me.menu_Account_edit), New DevExpress.XtraBars.LinkPersistInfo(Me.menu_Account_delete)})
        Me.Bar16.OptionsBar.AllowQuickCustomization = False
        Me.Bar16.OptionsBar.DisableClose = True
        Me.Bar16.OptionsBar.DisableCustomization = True
        Me.Bar16.OptionsBar.DrawDragBorder = False
        Me.Bar16.OptionsBar.UseWholeRow = True
        Me.Bar16.StandaloneBarDockControl = Me.StandaloneBarDockControl14
        Me.Bar16.Text = "BarAccount"
        '
        'menu_Account_new
        '
        Me.menu_Account_new.Caption = "Dodaj račun"
        Me.menu_Account_new.Id = 47
        Me.menu_Account_new.ImageOptions.Image = My.Resources.Resources.document_add_16
        Me.menu_Account_new.Name = "menu_Account_new"
        Me.menu_Account_new.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_Account_edit
        '
        Me.menu_Account_edit.Caption = "Izmjeni"
        Me.menu_Account_edit.Id = 48
        Me.menu_Account_edit.ImageOptions.Image = My.Resources.Resources.document_edit_16
        Me.menu_Account_edit.Name = "menu_Account_edit"
        Me.menu_Account_edit.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_Account_delete
        '
        Me.menu_Account_delete.Caption = "Obriši"
        Me.menu_Account_delete.Id = 49
        Me.menu_Account_delete.ImageOptions.Image = My.Resources.Resources.document_delete_16
        Me.menu_Account_delete.Name = "menu_Account_delete"
        Me.menu_Account_delete.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'Bar17
        '
        Me.Bar17.BarName = "BarData"
        Me.Bar17.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Standalone
        Me.Bar17.DockCol = 0
        Me.Bar17.DockRow = 0
        Me.Bar17.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.Bar17.FloatLocation = New System.Drawing.Point(244, 491)
        Me.Bar17.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.menu_Data_new), New DevExpress.XtraBars.LinkPersistInfo(Me.menu_Data_edit), New DevExpress.XtraBars.LinkPersistInfo(Me.menu_Data_delete)})
        Me.Bar17.OptionsBar.AllowQuickCustomization = False
        Me.Bar17.OptionsBar.DisableClose = True
        Me.Bar17.OptionsBar.DisableCustomization = True
        Me.Bar17.OptionsBar.DrawDragBorder = False
        Me.Bar17.OptionsBar.UseWholeRow = True
        Me.Bar17.StandaloneBarDockControl = Me.StandaloneBarDockControl15
        Me.Bar17.Text = "BarData"
        '
        'menu_Data_new
        '
        Me.menu_Data_new.Caption = "Novi podatak"
        Me.menu_Data_new.Id = 50
        Me.menu_Data_new.ImageOptions.Image = My.Resources.Resources.document_add_16
        Me.menu_Data_new.Name = "menu_Data_new"
        Me.menu_Data_new.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_Data_edit
        '
        Me.menu_Data_edit.Caption = "Izmjeni"
        Me.menu_Data_edit.Id = 51
        Me.menu_Data_edit.ImageOptions.Image = My.Resources.Resources.document_edit_16
        Me.menu_Data_edit.Name = "menu_Data_edit"
        Me.menu_Data_edit.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_Data_delete
        '
        Me.menu_Data_delete.Caption = "Obriši"
        Me.menu_Data_delete.Id = 52
        Me.menu_Data_delete.ImageOptions.Image = My.Resources.Resources.document_delete_16
        Me.menu_Data_delete.Name = "menu_Data_delete"
        Me.menu_Data_delete.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'BarDockControl1
        '
        Me.BarDockControl1.CausesValidation = False
        Me.BarDockControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.BarDockControl1.Location = New System.Drawing.Point(0, 0)
        Me.BarDockControl1.Manager = Me.BarManager1
        Me.BarDockControl1.Size = New System.Drawing.Size(1389, 0)
        TM.SettmBindableProperty(Me.BarDockControl1, "")
        TM.SettmColumnName(Me.BarDockControl1, "")
        TM.SettmDataFormatString(Me.BarDockControl1, "")
        TM.SettmDefaultValue(Me.BarDockControl1, "")
        TM.SettmGroupBy(Me.BarDockControl1, "")
        TM.SettmHaving(Me.BarDockControl1, "")
        TM.SettmNullValue(Me.BarDockControl1, "")
        TM.SettmSelectExpression(Me.BarDockControl1, "")
        '
        'BarDockControl2
        '
        Me.BarDockControl2.CausesValidation = False
        Me.BarDockControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BarDockControl2.Location = New System.Drawing.Point(0, 744)
        Me.BarDockControl2.Manager = Me.BarManager1
        Me.BarDockControl2.Size = New System.Drawing.Size(1389, 0)
        TM.SettmBindableProperty(Me.BarDockControl2, "")
        TM.SettmColumnName(Me.BarDockControl2, "")
        TM.SettmDataFormatString(Me.BarDockControl2, "")
        TM.SettmDefaultValue(Me.BarDockControl2, "")
        TM.SettmGroupBy(Me.BarDockControl2, "")
        TM.SettmHaving(Me.BarDockControl2, "")
        TM.SettmNullValue(Me.BarDockControl2, "")
        TM.SettmSelectExpression(Me.BarDockControl2, "")
        '
        'BarDockControl3
        '
        Me.BarDockControl3.CausesValidation = False
        Me.BarDockControl3.Dock = System.Windows.Forms.DockStyle.Left
        Me.BarDockControl3.Location = New System.Drawing.Point(0, 0)
        Me.BarDockControl3.Manager = Me.BarManager1
        Me.BarDockControl3.Size = New System.Drawing.Size(0, 744)
        TM.SettmBindableProperty(Me.BarDockControl3, "")
        TM.SettmColumnName(Me.BarDockControl3, "")
        TM.SettmDataFormatString(Me.BarDockControl3, "")
        TM.SettmDefaultValue(Me.BarDockControl3, "")
        TM.SettmGroupBy(Me.BarDockControl3, "")
        TM.SettmHaving(Me.BarDockControl3, "")
        TM.SettmNullValue(Me.BarDockControl3, "")
        TM.SettmSelectExpression(Me.BarDockControl3, "")
        '
        'BarDockControl4
        '
        Me.BarDockControl4.CausesValidation = False
        Me.BarDockControl4.Dock = System.Windows.Forms.DockStyle.Right
        Me.BarDockControl4.Location = New System.Drawing.Point(1389, 0)
        Me.BarDockControl4.Manager = Me.BarManager1
        Me.BarDockControl4.Size = New System.Drawing.Size(0, 744)
        TM.SettmBindableProperty(Me.BarDockControl4, "")
        TM.SettmColumnName(Me.BarDockControl4, "")
        TM.SettmDataFormatString(Me.BarDockControl4, "")
        TM.SettmDefaultValue(Me.BarDockControl4, "")
        TM.SettmGroupBy(Me.BarDockControl4, "")
        TM.SettmHaving(Me.BarDockControl4, "")
        TM.SettmNullValue(Me.BarDockControl4, "")
        TM.SettmSelectExpression(Me.BarDockControl4, "")
        '
        'barBtnAddStatus
        '
        Me.barBtnAddStatus.ActAsDropDown = True
        Me.barBtnAddStatus.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.barBtnAddStatus.Caption = "Dodaj status"
        Me.barBtnAddStatus.Id = 0
        Me.barBtnAddStatus.ImageOptions.Image = My.Resources.Resources.star_yellow_add_16
        Me.barBtnAddStatus.Name = "barBtnAddStatus"
        '
        'barBtnStatusDelete
        '
        Me.barBtnStatusDelete.Caption = "Obriši status"
        Me.barBtnStatusDelete.Id = 1
        Me.barBtnStatusDelete.ImageOptions.Image = My.Resources.Resources.star_yellow_delete_16
        Me.barBtnStatusDelete.Name = "barBtnStatusDelete"
        '
        'barBtnActionAdd
        '
        Me.barBtnActionAdd.ActAsDropDown = True
        Me.barBtnActionAdd.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.barBtnActionAdd.Caption = "Dodaj radnju"
        Me.barBtnActionAdd.Id = 2
        Me.barBtnActionAdd.ImageOptions.Image = My.Resources.Resources.transform_add_16
        Me.barBtnActionAdd.Name = "barBtnActionAdd"
        '
        'barBtnActionDelete
        '
        Me.barBtnActionDelete.Caption = "Obriši radnju"
        Me.barBtnActionDelete.Id = 3
        Me.barBtnActionDelete.ImageOptions.Image = My.Resources.Resources.transform_remove_16
        Me.barBtnActionDelete.Name = "barBtnActionDelete"
        '
        'barBtnDocPos1
        '
        Me.barBtnDocPos1.Caption = "Na obradi"
        Me.barBtnDocPos1.Id = 4
        Me.barBtnDocPos1.Name = "barBtnDocPos1"
        '
        'barBtnDocPos2
        '
        Me.barBtnDocPos2.Caption = "Treba potvrdu"
        Me.barBtnDocPos2.Id = 5
        Me.barBtnDocPos2.Name = "barBtnDocPos2"
        '
        'barBtnDocPos3
        '
        Me.barBtnDocPos3.Caption = "U realizaciji"
    End Sub

End Class
