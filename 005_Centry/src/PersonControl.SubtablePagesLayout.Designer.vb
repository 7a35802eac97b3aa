Partial Class PersonControl
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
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
        'StandaloneBarDockControl9
        '
        Me.StandaloneBarDockControl9.AutoSize = True
        Me.StandaloneBarDockControl9.CausesValidation = False
        Me.StandaloneBarDockControl9.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl9.Location = New System.Drawing.Point(2, 20)
        Me.StandaloneBarDockControl9.Name = "StandaloneBarDockControl9"
        Me.StandaloneBarDockControl9.Size = New System.Drawing.Size(971, 31)
        Me.StandaloneBarDockControl9.Text = "StandaloneBarDockControl9"
        Me.TM.SettmBindableProperty(Me.StandaloneBarDockControl9, "")
        Me.TM.SettmColumnName(Me.StandaloneBarDockControl9, "")
        Me.TM.SettmDataFormatString(Me.StandaloneBarDockControl9, "")
        Me.TM.SettmDefaultValue(Me.StandaloneBarDockControl9, "")
        Me.TM.SettmGroupBy(Me.StandaloneBarDockControl9, "")
        Me.TM.SettmHaving(Me.StandaloneBarDockControl9, "")
        Me.TM.SettmNullValue(Me.StandaloneBarDockControl9, "")
        Me.TM.SettmSelectExpression(Me.StandaloneBarDockControl9, "")
        '
        'XtraTabPage9
        '
        Me.XtraTabPage9.Controls.Add(Me.PopUpMovableProperty)
        Me.XtraTabPage9.Name = "XtraTabPage9"
        Me.XtraTabPage9.Size = New System.Drawing.Size(1019, 299)
        Me.XtraTabPage9.Text = "Vozila"
        Me.TM.SettmBindableProperty(Me.XtraTabPage9, "")
        Me.TM.SettmColumnName(Me.XtraTabPage9, "")
        Me.TM.SettmDataFormatString(Me.XtraTabPage9, "")
        Me.TM.SettmDefaultValue(Me.XtraTabPage9, "")
        Me.TM.SettmGroupBy(Me.XtraTabPage9, "")
        Me.TM.SettmHaving(Me.XtraTabPage9, "")
        Me.TM.SettmNullValue(Me.XtraTabPage9, "")
        Me.TM.SettmSelectExpression(Me.XtraTabPage9, "")
        '
        'PopUpMovableProperty
        '
        Me.PopUpMovableProperty.Controls.Add(Me.ElreVexGroupControl10)
        Me.PopUpMovableProperty.Location = New System.Drawing.Point(22, 33)
        Me.PopUpMovableProperty.Name = "PopUpMovableProperty"
        Me.PopUpMovableProperty.Size = New System.Drawing.Size(975, 232)
        Me.PopUpMovableProperty.TabIndex = 18
        Me.TM.SettmBindableProperty(Me.PopUpMovableProperty, "")
        Me.TM.SettmColumnName(Me.PopUpMovableProperty, "")
        Me.TM.SettmDataFormatString(Me.PopUpMovableProperty, "")
        Me.TM.SettmDefaultValue(Me.PopUpMovableProperty, "")
        Me.TM.SettmGroupBy(Me.PopUpMovableProperty, "")
        Me.TM.SettmHaving(Me.PopUpMovableProperty, "")
        Me.TM.SettmNullValue(Me.PopUpMovableProperty, "")
        Me.TM.SettmSelectExpression(Me.PopUpMovableProperty, "")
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
        Me.TM.SettmBindableProperty(Me.ElreVexGroupControl10, "")
        Me.TM.SettmColumnName(Me.ElreVexGroupControl10, "")
        Me.TM.SettmDataFormatString(Me.ElreVexGroupControl10, "")
        Me.TM.SettmDefaultValue(Me.ElreVexGroupControl10, "")
        Me.TM.SettmGroupBy(Me.ElreVexGroupControl10, "")
        Me.TM.SettmHaving(Me.ElreVexGroupControl10, "")
        Me.TM.SettmNullValue(Me.ElreVexGroupControl10, "")
        Me.TM.SettmSelectExpression(Me.ElreVexGroupControl10, "")
        '
        'MovablePropertyGrid
        '
        Me.MovablePropertyGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MovablePropertyGrid.Location = New System.Drawing.Point(2, 51)
        Me.MovablePropertyGrid.MainView = Me.MovablePropertyView
        Me.MovablePropertyGrid.Name = "MovablePropertyGrid"
        Me.MovablePropertyGrid.Size = New System.Drawing.Size(971, 179)
        Me.MovablePropertyGrid.TabIndex = 10
        Me.TM.SettmBindableProperty(Me.MovablePropertyGrid, "")
        Me.TM.SettmColumnName(Me.MovablePropertyGrid, "")
        Me.TM.SettmDataFormatString(Me.MovablePropertyGrid, "")
        Me.TM.SettmDefaultValue(Me.MovablePropertyGrid, "")
        Me.TM.SettmGroupBy(Me.MovablePropertyGrid, "")
        Me.TM.SettmHaving(Me.MovablePropertyGrid, "")
        Me.TM.SettmNullValue(Me.MovablePropertyGrid, "")
        Me.TM.SettmSelectExpression(Me.MovablePropertyGrid, "")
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
        'StandaloneBarDockControl10
        '
        Me.StandaloneBarDockControl10.AutoSize = True
        Me.StandaloneBarDockControl10.CausesValidation = False
        Me.StandaloneBarDockControl10.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl10.Location = New System.Drawing.Point(2, 20)
        Me.StandaloneBarDockControl10.Name = "StandaloneBarDockControl10"
        Me.StandaloneBarDockControl10.Size = New System.Drawing.Size(971, 31)
        Me.StandaloneBarDockControl10.Text = "StandaloneBarDockControl10"
        Me.TM.SettmBindableProperty(Me.StandaloneBarDockControl10, "")
        Me.TM.SettmColumnName(Me.StandaloneBarDockControl10, "")
        Me.TM.SettmDataFormatString(Me.StandaloneBarDockControl10, "")
        Me.TM.SettmDefaultValue(Me.StandaloneBarDockControl10, "")
        Me.TM.SettmGroupBy(Me.StandaloneBarDockControl10, "")
        Me.TM.SettmHaving(Me.StandaloneBarDockControl10, "")
        Me.TM.SettmNullValue(Me.StandaloneBarDockControl10, "")
        Me.TM.SettmSelectExpression(Me.StandaloneBarDockControl10, "")
        '
        'XtraTabPage10
        '
        Me.XtraTabPage10.Controls.Add(Me.PopUpLeadership)
        Me.XtraTabPage10.Name = "XtraTabPage10"
        Me.XtraTabPage10.Size = New System.Drawing.Size(1019, 299)
        Me.XtraTabPage10.Text = "Vodstvo firme"
        Me.TM.SettmBindableProperty(Me.XtraTabPage10, "")
        Me.TM.SettmColumnName(Me.XtraTabPage10, "")
        Me.TM.SettmDataFormatString(Me.XtraTabPage10, "")
        Me.TM.SettmDefaultValue(Me.XtraTabPage10, "")
        Me.TM.SettmGroupBy(Me.XtraTabPage10, "")
        Me.TM.SettmHaving(Me.XtraTabPage10, "")
        Me.TM.SettmNullValue(Me.XtraTabPage10, "")
        Me.TM.SettmSelectExpression(Me.XtraTabPage10, "")
        '
        'PopUpLeadership
        '
        Me.PopUpLeadership.Controls.Add(Me.ElreVexGroupControl11)
        Me.PopUpLeadership.Location = New System.Drawing.Point(22, 33)
        Me.PopUpLeadership.Name = "PopUpLeadership"
        Me.PopUpLeadership.Size = New System.Drawing.Size(975, 232)
        Me.PopUpLeadership.TabIndex = 20
        Me.TM.SettmBindableProperty(Me.PopUpLeadership, "")
        Me.TM.SettmColumnName(Me.PopUpLeadership, "")
        Me.TM.SettmDataFormatString(Me.PopUpLeadership, "")
        Me.TM.SettmDefaultValue(Me.PopUpLeadership, "")
        Me.TM.SettmGroupBy(Me.PopUpLeadership, "")
        Me.TM.SettmHaving(Me.PopUpLeadership, "")
        Me.TM.SettmNullValue(Me.PopUpLeadership, "")
        Me.TM.SettmSelectExpression(Me.PopUpLeadership, "")
        '
        'ElreVexGroupControl11
        '
        Me.ElreVexGroupControl11.AutoSize = True
        Me.ElreVexGroupControl11.Controls.Add(Me.LeadershipGrid)
        Me.ElreVexGroupControl11.Controls.Add(Me.LeadershipStandaloneBarControl)
        Me.ElreVexGroupControl11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ElreVexGroupControl11.Location = New System.Drawing.Point(0, 0)
        Me.ElreVexGroupControl11.Name = "ElreVexGroupControl11"
        Me.ElreVexGroupControl11.Size = New System.Drawing.Size(975, 232)
        Me.ElreVexGroupControl11.TabIndex = 0
        Me.ElreVexGroupControl11.Text = "Vodstvo"
        Me.TM.SettmBindableProperty(Me.ElreVexGroupControl11, "")
        Me.TM.SettmColumnName(Me.ElreVexGroupControl11, "")
        Me.TM.SettmDataFormatString(Me.ElreVexGroupControl11, "")
        Me.TM.SettmDefaultValue(Me.ElreVexGroupControl11, "")
        Me.TM.SettmGroupBy(Me.ElreVexGroupControl11, "")
        Me.TM.SettmHaving(Me.ElreVexGroupControl11, "")
        Me.TM.SettmNullValue(Me.ElreVexGroupControl11, "")
        Me.TM.SettmSelectExpression(Me.ElreVexGroupControl11, "")
        '
        'LeadershipGrid
        '
        Me.LeadershipGrid.Location = New System.Drawing.Point(2, 51)
        Me.LeadershipGrid.MainView = Me.LeadershipView
        Me.LeadershipGrid.Name = "LeadershipGrid"
        Me.LeadershipGrid.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.LeadershipPersonTypeEdit})
        Me.LeadershipGrid.Size = New System.Drawing.Size(971, 179)
        Me.LeadershipGrid.TabIndex = 10
        Me.TM.SettmBindableProperty(Me.LeadershipGrid, "")
        Me.TM.SettmColumnName(Me.LeadershipGrid, "")
        Me.TM.SettmDataFormatString(Me.LeadershipGrid, "")
        Me.TM.SettmDefaultValue(Me.LeadershipGrid, "")
        Me.TM.SettmGroupBy(Me.LeadershipGrid, "")
        Me.TM.SettmHaving(Me.LeadershipGrid, "")
        Me.TM.SettmNullValue(Me.LeadershipGrid, "")
        Me.TM.SettmSelectExpression(Me.LeadershipGrid, "")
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
        Me.LeadershipPersonTypeEdit.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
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
        'LeadershipStandaloneBarControl
        '
        Me.LeadershipStandaloneBarControl.CausesValidation = False
        Me.LeadershipStandaloneBarControl.Dock = System.Windows.Forms.DockStyle.Top
        Me.LeadershipStandaloneBarControl.Location = New System.Drawing.Point(2, 20)
        Me.LeadershipStandaloneBarControl.Name = "LeadershipStandaloneBarControl"
        Me.LeadershipStandaloneBarControl.Size = New System.Drawing.Size(971, 31)
        Me.LeadershipStandaloneBarControl.Text = "StandaloneBarDockControl12"
        Me.TM.SettmBindableProperty(Me.LeadershipStandaloneBarControl, "")
        Me.TM.SettmColumnName(Me.LeadershipStandaloneBarControl, "")
        Me.TM.SettmDataFormatString(Me.LeadershipStandaloneBarControl, "")
        Me.TM.SettmDefaultValue(Me.LeadershipStandaloneBarControl, "")
        Me.TM.SettmGroupBy(Me.LeadershipStandaloneBarControl, "")
        Me.TM.SettmHaving(Me.LeadershipStandaloneBarControl, "")
        Me.TM.SettmNullValue(Me.LeadershipStandaloneBarControl, "")
        Me.TM.SettmSelectExpression(Me.LeadershipStandaloneBarControl, "")
        '
        'XtraTabPage11
        '
        Me.XtraTabPage11.Controls.Add(Me.PopUpAssets)
        Me.XtraTabPage11.Name = "XtraTabPage11"
        Me.XtraTabPage11.Size = New System.Drawing.Size(1019, 299)
        Me.XtraTabPage11.Text = "Imovina firme"
        Me.TM.SettmBindableProperty(Me.XtraTabPage11, "")
        Me.TM.SettmColumnName(Me.XtraTabPage11, "")
        Me.TM.SettmDataFormatString(Me.XtraTabPage11, "")
        Me.TM.SettmDefaultValue(Me.XtraTabPage11, "")
        Me.TM.SettmGroupBy(Me.XtraTabPage11, "")
        Me.TM.SettmHaving(Me.XtraTabPage11, "")
        Me.TM.SettmNullValue(Me.XtraTabPage11, "")
        Me.TM.SettmSelectExpression(Me.XtraTabPage11, "")
        '
        'PopUpAssets
        '
        Me.PopUpAssets.Controls.Add(Me.ElreVexGroupControl12)
        Me.PopUpAssets.Location = New System.Drawing.Point(22, 33)
        Me.PopUpAssets.Name = "PopUpAssets"
        Me.PopUpAssets.Size = New System.Drawing.Size(975, 232)
        Me.PopUpAssets.TabIndex = 18
        Me.TM.SettmBindableProperty(Me.PopUpAssets, "")
        Me.TM.SettmColumnName(Me.PopUpAssets, "")
        Me.TM.SettmDataFormatString(Me.PopUpAssets, "")
        Me.TM.SettmDefaultValue(Me.PopUpAssets, "")
        Me.TM.SettmGroupBy(Me.PopUpAssets, "")
        Me.TM.SettmHaving(Me.PopUpAssets, "")
        Me.TM.SettmNullValue(Me.PopUpAssets, "")
        Me.TM.SettmSelectExpression(Me.PopUpAssets, "")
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
        Me.TM.SettmBindableProperty(Me.ElreVexGroupControl12, "")
        Me.TM.SettmColumnName(Me.ElreVexGroupControl12, "")
        Me.TM.SettmDataFormatString(Me.ElreVexGroupControl12, "")
        Me.TM.SettmDefaultValue(Me.ElreVexGroupControl12, "")
        Me.TM.SettmGroupBy(Me.ElreVexGroupControl12, "")
        Me.TM.SettmHaving(Me.ElreVexGroupControl12, "")
        Me.TM.SettmNullValue(Me.ElreVexGroupControl12, "")
        Me.TM.SettmSelectExpression(Me.ElreVexGroupControl12, "")
        '
        'AssetsGrid
        '
        Me.AssetsGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AssetsGrid.Location = New System.Drawing.Point(2, 51)
        Me.AssetsGrid.MainView = Me.AssetsView
        Me.AssetsGrid.Name = "AssetsGrid"
        Me.AssetsGrid.Size = New System.Drawing.Size(971, 179)
        Me.AssetsGrid.TabIndex = 10
        Me.TM.SettmBindableProperty(Me.AssetsGrid, "")
        Me.TM.SettmColumnName(Me.AssetsGrid, "")
        Me.TM.SettmDataFormatString(Me.AssetsGrid, "")
        Me.TM.SettmDefaultValue(Me.AssetsGrid, "")
        Me.TM.SettmGroupBy(Me.AssetsGrid, "")
        Me.TM.SettmHaving(Me.AssetsGrid, "")
        Me.TM.SettmNullValue(Me.AssetsGrid, "")
        Me.TM.SettmSelectExpression(Me.AssetsGrid, "")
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
        'StandaloneBarDockControl13
        '
        Me.StandaloneBarDockControl13.AutoSize = True
        Me.StandaloneBarDockControl13.CausesValidation = False
        Me.StandaloneBarDockControl13.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl13.Location = New System.Drawing.Point(2, 20)
        Me.StandaloneBarDockControl13.Name = "StandaloneBarDockControl13"
        Me.StandaloneBarDockControl13.Size = New System.Drawing.Size(971, 31)
        Me.StandaloneBarDockControl13.Text = "StandaloneBarDockControl13"
        Me.TM.SettmBindableProperty(Me.StandaloneBarDockControl13, "")
        Me.TM.SettmColumnName(Me.StandaloneBarDockControl13, "")
        Me.TM.SettmDataFormatString(Me.StandaloneBarDockControl13, "")
        Me.TM.SettmDefaultValue(Me.StandaloneBarDockControl13, "")
        Me.TM.SettmGroupBy(Me.StandaloneBarDockControl13, "")
        Me.TM.SettmHaving(Me.StandaloneBarDockControl13, "")
        Me.TM.SettmNullValue(Me.StandaloneBarDockControl13, "")
        Me.TM.SettmSelectExpression(Me.StandaloneBarDockControl13, "")
        '
        'XtraTabPage12
        '
        Me.XtraTabPage12.Controls.Add(Me.PopUpAccount)
        Me.XtraTabPage12.Name = "XtraTabPage12"
        Me.XtraTabPage12.Size = New System.Drawing.Size(1019, 299)
        Me.XtraTabPage12.Text = "Računi firme"
        Me.TM.SettmBindableProperty(Me.XtraTabPage12, "")
        Me.TM.SettmColumnName(Me.XtraTabPage12, "")
        Me.TM.SettmDataFormatString(Me.XtraTabPage12, "")
        Me.TM.SettmDefaultValue(Me.XtraTabPage12, "")
        Me.TM.SettmGroupBy(Me.XtraTabPage12, "")
        Me.TM.SettmHaving(Me.XtraTabPage12, "")
        Me.TM.SettmNullValue(Me.XtraTabPage12, "")
        Me.TM.SettmSelectExpression(Me.XtraTabPage12, "")
        '
        'PopUpAccount
        '
        Me.PopUpAccount.Controls.Add(Me.ElreVexGroupControl13)
        Me.PopUpAccount.Location = New System.Drawing.Point(16, 29)
        Me.PopUpAccount.Name = "PopUpAccount"
        Me.PopUpAccount.Size = New System.Drawing.Size(975, 232)
        Me.PopUpAccount.TabIndex = 18
        Me.TM.SettmBindableProperty(Me.PopUpAccount, "")
        Me.TM.SettmColumnName(Me.PopUpAccount, "")
        Me.TM.SettmDataFormatString(Me.PopUpAccount, "")
        Me.TM.SettmDefaultValue(Me.PopUpAccount, "")
        Me.TM.SettmGroupBy(Me.PopUpAccount, "")
        Me.TM.SettmHaving(Me.PopUpAccount, "")
        Me.TM.SettmNullValue(Me.PopUpAccount, "")
        Me.TM.SettmSelectExpression(Me.PopUpAccount, "")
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
        Me.TM.SettmBindableProperty(Me.ElreVexGroupControl13, "")
        Me.TM.SettmColumnName(Me.ElreVexGroupControl13, "")
        Me.TM.SettmDataFormatString(Me.ElreVexGroupControl13, "")
        Me.TM.SettmDefaultValue(Me.ElreVexGroupControl13, "")
        Me.TM.SettmGroupBy(Me.ElreVexGroupControl13, "")
        Me.TM.SettmHaving(Me.ElreVexGroupControl13, "")
        Me.TM.SettmNullValue(Me.ElreVexGroupControl13, "")
        Me.TM.SettmSelectExpression(Me.ElreVexGroupControl13, "")
        '
        'AccountGrid
        '
        Me.AccountGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AccountGrid.Location = New System.Drawing.Point(2, 51)
        Me.AccountGrid.MainView = Me.AccountView
        Me.AccountGrid.Name = "AccountGrid"
        Me.AccountGrid.Size = New System.Drawing.Size(971, 179)
        Me.AccountGrid.TabIndex = 10
        Me.TM.SettmBindableProperty(Me.AccountGrid, "")
        Me.TM.SettmColumnName(Me.AccountGrid, "")
        Me.TM.SettmDataFormatString(Me.AccountGrid, "")
        Me.TM.SettmDefaultValue(Me.AccountGrid, "")
        Me.TM.SettmGroupBy(Me.AccountGrid, "")
        Me.TM.SettmHaving(Me.AccountGrid, "")
        Me.TM.SettmNullValue(Me.AccountGrid, "")
        Me.TM.SettmSelectExpression(Me.AccountGrid, "")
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
        'StandaloneBarDockControl14
        '
        Me.StandaloneBarDockControl14.AutoSize = True
        Me.StandaloneBarDockControl14.CausesValidation = False
        Me.StandaloneBarDockControl14.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl14.Location = New System.Drawing.Point(2, 20)
        Me.StandaloneBarDockControl14.Name = "StandaloneBarDockControl14"
        Me.StandaloneBarDockControl14.Size = New System.Drawing.Size(971, 31)
        Me.StandaloneBarDockControl14.Text = "StandaloneBarDockControl14"
        Me.TM.SettmBindableProperty(Me.StandaloneBarDockControl14, "")
        Me.TM.SettmColumnName(Me.StandaloneBarDockControl14, "")
        Me.TM.SettmDataFormatString(Me.StandaloneBarDockControl14, "")
        Me.TM.SettmDefaultValue(Me.StandaloneBarDockControl14, "")
        Me.TM.SettmGroupBy(Me.StandaloneBarDockControl14, "")
        Me.TM.SettmHaving(Me.StandaloneBarDockControl14, "")
        Me.TM.SettmNullValue(Me.StandaloneBarDockControl14, "")
        Me.TM.SettmSelectExpression(Me.StandaloneBarDockControl14, "")
        '
        'XtraTabPage13
        '
        Me.XtraTabPage13.Controls.Add(Me.PopUpData)
        Me.XtraTabPage13.Name = "XtraTabPage13"
        Me.XtraTabPage13.Size = New System.Drawing.Size(1019, 299)
        Me.XtraTabPage13.Text = "Telefon, email, fax"
        Me.TM.SettmBindableProperty(Me.XtraTabPage13, "")
        Me.TM.SettmColumnName(Me.XtraTabPage13, "")
        Me.TM.SettmDataFormatString(Me.XtraTabPage13, "")
        Me.TM.SettmDefaultValue(Me.XtraTabPage13, "")
        Me.TM.SettmGroupBy(Me.XtraTabPage13, "")
        Me.TM.SettmHaving(Me.XtraTabPage13, "")
        Me.TM.SettmNullValue(Me.XtraTabPage13, "")
        Me.TM.SettmSelectExpression(Me.XtraTabPage13, "")
        '
        'PopUpData
        '
        Me.PopUpData.Controls.Add(Me.ElreVexGroupControl14)
        Me.PopUpData.Location = New System.Drawing.Point(22, 33)
        Me.PopUpData.Name = "PopUpData"
        Me.PopUpData.Size = New System.Drawing.Size(975, 232)
        Me.PopUpData.TabIndex = 20
        Me.TM.SettmBindableProperty(Me.PopUpData, "")
        Me.TM.SettmColumnName(Me.PopUpData, "")
        Me.TM.SettmDataFormatString(Me.PopUpData, "")
        Me.TM.SettmDefaultValue(Me.PopUpData, "")
        Me.TM.SettmGroupBy(Me.PopUpData, "")
        Me.TM.SettmHaving(Me.PopUpData, "")
        Me.TM.SettmNullValue(Me.PopUpData, "")
        Me.TM.SettmSelectExpression(Me.PopUpData, "")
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
        Me.TM.SettmBindableProperty(Me.ElreVexGroupControl14, "")
        Me.TM.SettmColumnName(Me.ElreVexGroupControl14, "")
        Me.TM.SettmDataFormatString(Me.ElreVexGroupControl14, "")
        Me.TM.SettmDefaultValue(Me.ElreVexGroupControl14, "")
        Me.TM.SettmGroupBy(Me.ElreVexGroupControl14, "")
        Me.TM.SettmHaving(Me.ElreVexGroupControl14, "")
        Me.TM.SettmNullValue(Me.ElreVexGroupControl14, "")
        Me.TM.SettmSelectExpression(Me.ElreVexGroupControl14, "")
        '
        'DataGrid
        '
        Me.DataGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGrid.Location = New System.Drawing.Point(2, 51)
        Me.DataGrid.MainView = Me.DataView
        Me.DataGrid.Name = "DataGrid"
        Me.DataGrid.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.DataDataTypeEdit})
        Me.DataGrid.Size = New System.Drawing.Size(971, 179)
        Me.DataGrid.TabIndex = 10
        Me.TM.SettmBindableProperty(Me.DataGrid, "")
        Me.TM.SettmColumnName(Me.DataGrid, "")
        Me.TM.SettmDataFormatString(Me.DataGrid, "")
        Me.TM.SettmDefaultValue(Me.DataGrid, "")
        Me.TM.SettmGroupBy(Me.DataGrid, "")
        Me.TM.SettmHaving(Me.DataGrid, "")
        Me.TM.SettmNullValue(Me.DataGrid, "")
        Me.TM.SettmSelectExpression(Me.DataGrid, "")
        Me.DataGrid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.DataView, Me.GridView16})
        '
        'DataView
        '
        Me.DataView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn61, Me.GridColumn62})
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
        'GridView16
        '
        Me.GridView16.GridControl = Me.DataGrid
        Me.GridView16.Name = "GridView16"
        '
        'StandaloneBarDockControl15
        '
        Me.StandaloneBarDockControl15.AutoSize = True
        Me.StandaloneBarDockControl15.CausesValidation = False
        Me.StandaloneBarDockControl15.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl15.Location = New System.Drawing.Point(2, 20)
        Me.StandaloneBarDockControl15.Name = "StandaloneBarDockControl15"
        Me.StandaloneBarDockControl15.Size = New System.Drawing.Size(971, 31)
        Me.StandaloneBarDockControl15.Text = "StandaloneBarDockControl15"
        Me.TM.SettmBindableProperty(Me.StandaloneBarDockControl15, "")
        Me.TM.SettmColumnName(Me.StandaloneBarDockControl15, "")
        Me.TM.SettmDataFormatString(Me.StandaloneBarDockControl15, "")
        Me.TM.SettmDefaultValue(Me.StandaloneBarDockControl15, "")
        Me.TM.SettmGroupBy(Me.StandaloneBarDockControl15, "")
        Me.TM.SettmHaving(Me.StandaloneBarDockControl15, "")
        Me.TM.SettmNullValue(Me.StandaloneBarDockControl15, "")
        Me.TM.SettmSelectExpression(Me.StandaloneBarDockControl15, "")
        '
        'PagePersonOther
        '
        Me.PagePersonOther.Controls.Add(Me.PanelAdditionalDataPerson)
        Me.PagePersonOther.Controls.Add(Me.PanelAdditionalDataCompany)
        Me.PagePersonOther.Name = "PagePersonOther"
        Me.PagePersonOther.PageVisible = False
        Me.PagePersonOther.Size = New System.Drawing.Size(808, 685)
        Me.PagePersonOther.Text = "Ostali podaci"
        Me.TM.SettmBindableProperty(Me.PagePersonOther, "")
        Me.TM.SettmColumnName(Me.PagePersonOther, "")
        Me.TM.SettmDataFormatString(Me.PagePersonOther, "")
        Me.TM.SettmDefaultValue(Me.PagePersonOther, "")
        Me.TM.SettmGroupBy(Me.PagePersonOther, "")
        Me.TM.SettmHaving(Me.PagePersonOther, "")
        Me.TM.SettmNullValue(Me.PagePersonOther, "")
        Me.TM.SettmSelectExpression(Me.PagePersonOther, "")
        '
        'PanelAdditionalDataPerson
        '
        Me.PanelAdditionalDataPerson.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelAdditionalDataPerson.Controls.Add(Me.ElreVexSpaceLabel13)
        Me.PanelAdditionalDataPerson.Controls.Add(Me.ElreVexSpaceLabel16)
        Me.PanelAdditionalDataPerson.Controls.Add(Me.ElreVexCalcEdit1)
        Me.PanelAdditionalDataPerson.Controls.Add(Me.ElreVexDateEdit1)
        Me.PanelAdditionalDataPerson.Controls.Add(Me.ChooserControl2)
        Me.PanelAdditionalDataPerson.Controls.Add(Me.ElreVexSpaceLabel12)
        Me.PanelAdditionalDataPerson.Controls.Add(Me.ElreVexSpaceLabel15)
        Me.PanelAdditionalDataPerson.Controls.Add(Me.ChooserControl9)
        Me.PanelAdditionalDataPerson.Controls.Add(Me.ChooserControl1)
        Me.PanelAdditionalDataPerson.Controls.Add(Me.ElreVexSpaceLabel14)
        Me.PanelAdditionalDataPerson.Controls.Add(Me.MaritalStatus)
        Me.PanelAdditionalDataPerson.Location = New System.Drawing.Point(10, 13)
        Me.PanelAdditionalDataPerson.Name = "PanelAdditionalDataPerson"
        Me.PanelAdditionalDataPerson.Size = New System.Drawing.Size(431, 131)
        Me.PanelAdditionalDataPerson.TabIndex = 56
        Me.TM.SettmBindableProperty(Me.PanelAdditionalDataPerson, "")
        Me.TM.SettmColumnName(Me.PanelAdditionalDataPerson, "")
        Me.TM.SettmDataFormatString(Me.PanelAdditionalDataPerson, "")
        Me.TM.SettmDefaultValue(Me.PanelAdditionalDataPerson, "")
        Me.TM.SettmGroupBy(Me.PanelAdditionalDataPerson, "")
        Me.TM.SettmHaving(Me.PanelAdditionalDataPerson, "")
        Me.TM.SettmNullValue(Me.PanelAdditionalDataPerson, "")
        Me.TM.SettmSelectExpression(Me.PanelAdditionalDataPerson, "")
        Me.PanelAdditionalDataPerson.Visible = False
        '
        'ElreVexSpaceLabel13
        '
        Me.ElreVexSpaceLabel13.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel13.FillEmptySpace = True
        Me.ElreVexSpaceLabel13.Location = New System.Drawing.Point(2, 3)
        Me.ElreVexSpaceLabel13.Name = "ElreVexSpaceLabel13"
        Me.ElreVexSpaceLabel13.Size = New System.Drawing.Size(122, 13)
        Me.ElreVexSpaceLabel13.TabIndex = 0
        Me.ElreVexSpaceLabel13.Text = "Datum rođenja"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel13, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel13, "")
    End Sub

End Class
