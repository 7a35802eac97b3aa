Partial Class frmAdministration
    Inherits ObdaBex.Workspace.ElreVexEditForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAdministration))
        TM.SettmNullValue(Me.chk_organization, "")
        TM.SettmSelectExpression(Me.chk_organization, "")
        TM.SettmUseInInsert(Me.chk_organization, True)
        TM.SettmUseInSelect(Me.chk_organization, True)
        TM.SettmUseInUpdate(Me.chk_organization, True)
        Me.PageCallingCentar.Controls.Add(Me.PanelCallingCentar)
        Me.PageCallingCentar.Name = "PageCallingCentar"
        Me.PageCallingCentar.Size = New System.Drawing.Size(1051, 747)
        Me.PageCallingCentar.Text = "Pozivni centar"
        TM.SettmBindableProperty(Me.PageCallingCentar, "")
        TM.SettmColumnName(Me.PageCallingCentar, "")
        TM.SettmDataFormatString(Me.PageCallingCentar, "")
        TM.SettmDefaultValue(Me.PageCallingCentar, "")
        TM.SettmGroupBy(Me.PageCallingCentar, "")
        TM.SettmHaving(Me.PageCallingCentar, "")
        TM.SettmNullValue(Me.PageCallingCentar, "")
        TM.SettmSelectExpression(Me.PageCallingCentar, "")
        '
        'PanelCallingCentar
        '
        Me.PanelCallingCentar.Controls.Add(Me.ElreVexGroupControl1)
        Me.PanelCallingCentar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelCallingCentar.Location = New System.Drawing.Point(0, 0)
        Me.PanelCallingCentar.Name = "PanelCallingCentar"
        Me.PanelCallingCentar.Size = New System.Drawing.Size(1051, 747)
        Me.PanelCallingCentar.TabIndex = 344
        TM.SettmBindableProperty(Me.PanelCallingCentar, "")
        TM.SettmColumnName(Me.PanelCallingCentar, "")
        TM.SettmDataFormatString(Me.PanelCallingCentar, "")
        TM.SettmDefaultValue(Me.PanelCallingCentar, "")
        TM.SettmGroupBy(Me.PanelCallingCentar, "")
        TM.SettmHaving(Me.PanelCallingCentar, "")
        TM.SettmNullValue(Me.PanelCallingCentar, "")
        TM.SettmSelectExpression(Me.PanelCallingCentar, "")
        '
        'ElreVexGroupControl1
        '
        Me.ElreVexGroupControl1.Controls.Add(Me.ElreVexLabelControl1)
        Me.ElreVexGroupControl1.Controls.Add(Me.LockMinutes)
        Me.ElreVexGroupControl1.Controls.Add(Me.ElreVexSpaceLabel4)
        Me.ElreVexGroupControl1.Location = New System.Drawing.Point(12, 16)
        Me.ElreVexGroupControl1.Name = "ElreVexGroupControl1"
        Me.ElreVexGroupControl1.Size = New System.Drawing.Size(519, 80)
        Me.ElreVexGroupControl1.TabIndex = 202
        Me.ElreVexGroupControl1.Text = "Pozivni centar"
        TM.SettmBindableProperty(Me.ElreVexGroupControl1, "")
        TM.SettmColumnName(Me.ElreVexGroupControl1, "")
        TM.SettmDataFormatString(Me.ElreVexGroupControl1, "")
        TM.SettmDefaultValue(Me.ElreVexGroupControl1, "")
        TM.SettmGroupBy(Me.ElreVexGroupControl1, "")
        TM.SettmHaving(Me.ElreVexGroupControl1, "")
        TM.SettmNullValue(Me.ElreVexGroupControl1, "")
        TM.SettmSelectExpression(Me.ElreVexGroupControl1, "")
        '
        'ElreVexLabelControl1
        '
        Me.ElreVexLabelControl1.Location = New System.Drawing.Point(349, 37)
        Me.ElreVexLabelControl1.Name = "ElreVexLabelControl1"
        Me.ElreVexLabelControl1.Size = New System.Drawing.Size(20, 13)
        Me.ElreVexLabelControl1.TabIndex = 2
        Me.ElreVexLabelControl1.Text = "min."
        TM.SettmBindableProperty(Me.ElreVexLabelControl1, "")
        TM.SettmColumnName(Me.ElreVexLabelControl1, "")
        TM.SettmDataFormatString(Me.ElreVexLabelControl1, "")
        TM.SettmDefaultValue(Me.ElreVexLabelControl1, "")
        TM.SettmGroupBy(Me.ElreVexLabelControl1, "")
        TM.SettmHaving(Me.ElreVexLabelControl1, "")
        TM.SettmNullValue(Me.ElreVexLabelControl1, "")
        TM.SettmSelectExpression(Me.ElreVexLabelControl1, "")
        '
        'LockMinutes
        '
        Me.LockMinutes.Location = New System.Drawing.Point(243, 34)
        Me.LockMinutes.Name = "LockMinutes"
        Me.LockMinutes.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LockMinutes.Properties.DisplayFormat.FormatString = "d0"
        Me.LockMinutes.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.LockMinutes.Properties.EditFormat.FormatString = "d0"
        Me.LockMinutes.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.LockMinutes.Properties.Mask.EditMask = "d0"
        Me.LockMinutes.Properties.Precision = 0
        Me.LockMinutes.Size = New System.Drawing.Size(100, 20)
        Me.LockMinutes.TabIndex = 1
        TM.SettmBindableProperty(Me.LockMinutes, "EditValue")
        TM.SettmColumnName(Me.LockMinutes, "lock_minutes")
        TM.SettmDataFormatString(Me.LockMinutes, "")
        TM.SettmDataFormatting(Me.LockMinutes, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        TM.SettmDefaultValue(Me.LockMinutes, "")
        TM.SettmGroupBy(Me.LockMinutes, "")
        TM.SettmHaving(Me.LockMinutes, "")
        TM.SettmNullValue(Me.LockMinutes, "")
        TM.SettmSelectExpression(Me.LockMinutes, "")
        TM.SettmUseInInsert(Me.LockMinutes, True)
        TM.SettmUseInSelect(Me.LockMinutes, True)
        TM.SettmUseInUpdate(Me.LockMinutes, True)
        '
        'ElreVexSpaceLabel4
        '
        Me.ElreVexSpaceLabel4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel4.FillEmptySpace = True
        Me.ElreVexSpaceLabel4.Location = New System.Drawing.Point(14, 37)
        Me.ElreVexSpaceLabel4.Name = "ElreVexSpaceLabel4"
        Me.ElreVexSpaceLabel4.Size = New System.Drawing.Size(223, 13)
        Me.ElreVexSpaceLabel4.TabIndex = 0
        Me.ElreVexSpaceLabel4.Text = "Max. vrijeme zaključavanja dokumenta"
        TM.SettmBindableProperty(Me.ElreVexSpaceLabel4, "")
        TM.SettmColumnName(Me.ElreVexSpaceLabel4, "")
        TM.SettmDataFormatString(Me.ElreVexSpaceLabel4, "")
        TM.SettmDefaultValue(Me.ElreVexSpaceLabel4, "")
        TM.SettmGroupBy(Me.ElreVexSpaceLabel4, "")
        TM.SettmHaving(Me.ElreVexSpaceLabel4, "")
        TM.SettmNullValue(Me.ElreVexSpaceLabel4, "")
        TM.SettmSelectExpression(Me.ElreVexSpaceLabel4, "")
        '
        'PageProject
        '
        Me.PageProject.Controls.Add(Me.PanelProject)
        Me.PageProject.Name = "PageProject"
        Me.PageProject.Size = New System.Drawing.Size(1051, 747)
        Me.PageProject.Text = "Projekti, osobe i predmeti"
        TM.SettmBindableProperty(Me.PageProject, "")
        TM.SettmColumnName(Me.PageProject, "")
        TM.SettmDataFormatString(Me.PageProject, "")
        TM.SettmDefaultValue(Me.PageProject, "")
        TM.SettmGroupBy(Me.PageProject, "")
        TM.SettmHaving(Me.PageProject, "")
        TM.SettmNullValue(Me.PageProject, "")
        TM.SettmSelectExpression(Me.PageProject, "")
        '
        'PanelProject
        '
        Me.PanelProject.Controls.Add(Me.ElreVexGroupControl19)
        Me.PanelProject.Controls.Add(Me.ElreVexGroupControl15)
        Me.PanelProject.Controls.Add(Me.ElreVexGroupControl9)
        Me.PanelProject.Controls.Add(Me.ElreVexGroupControl13)
        Me.PanelProject.Controls.Add(Me.ElreVexGroupControl12)
        Me.PanelProject.Controls.Add(Me.groupDeleteProject)
        Me.PanelProject.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelProject.Location = New System.Drawing.Point(0, 0)
        Me.PanelProject.Name = "PanelProject"
        Me.PanelProject.Size = New System.Drawing.Size(1051, 747)
        Me.PanelProject.TabIndex = 344
        TM.SettmBindableProperty(Me.PanelProject, "")
        TM.SettmColumnName(Me.PanelProject, "")
        TM.SettmDataFormatString(Me.PanelProject, "")
        TM.SettmDefaultValue(Me.PanelProject, "")
        TM.SettmGroupBy(Me.PanelProject, "")
        TM.SettmHaving(Me.PanelProject, "")
        TM.SettmNullValue(Me.PanelProject, "")
        TM.SettmSelectExpression(Me.PanelProject, "")
        '
        'ElreVexGroupControl15
        '
        Me.ElreVexGroupControl15.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ElreVexGroupControl15.Controls.Add(Me.xtraTabControlFields)
        Me.ElreVexGroupControl15.Location = New System.Drawing.Point(453, 17)
        Me.ElreVexGroupControl15.Name = "ElreVexGroupControl15"
        Me.ElreVexGroupControl15.Size = New System.Drawing.Size(527, 365)
        Me.ElreVexGroupControl15.TabIndex = 211
        Me.ElreVexGroupControl15.Text = "Dodatni podaci o osobama"
        TM.SettmBindableProperty(Me.ElreVexGroupControl15, "")
        TM.SettmColumnName(Me.ElreVexGroupControl15, "")
        TM.SettmDataFormatString(Me.ElreVexGroupControl15, "")
        TM.SettmDefaultValue(Me.ElreVexGroupControl15, "")
        TM.SettmGroupBy(Me.ElreVexGroupControl15, "")
        TM.SettmHaving(Me.ElreVexGroupControl15, "")
        TM.SettmNullValue(Me.ElreVexGroupControl15, "")
        TM.SettmSelectExpression(Me.ElreVexGroupControl15, "")
        '
        'xtraTabControlFields
        '
        Me.xtraTabControlFields.Dock = System.Windows.Forms.DockStyle.Fill
        Me.xtraTabControlFields.Location = New System.Drawing.Point(2, 20)
        Me.xtraTabControlFields.Name = "xtraTabControlFields"
        Me.xtraTabControlFields.SelectedTabPage = Me.PageTextual
        Me.xtraTabControlFields.Size = New System.Drawing.Size(523, 343)
        Me.xtraTabControlFields.TabIndex = 2
        Me.xtraTabControlFields.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.PageTextual, Me.PageNumeric, Me.PageDate, Me.PageBit})
        TM.SettmBindableProperty(Me.xtraTabControlFields, "")
        TM.SettmColumnName(Me.xtraTabControlFields, "")
        TM.SettmDataFormatString(Me.xtraTabControlFields, "")
        TM.SettmDefaultValue(Me.xtraTabControlFields, "")
        TM.SettmGroupBy(Me.xtraTabControlFields, "")
        TM.SettmHaving(Me.xtraTabControlFields, "")
        TM.SettmNullValue(Me.xtraTabControlFields, "")
        TM.SettmSelectExpression(Me.xtraTabControlFields, "")
        '
        'PageTextual
        '
        Me.PageTextual.Controls.Add(Me.gcTextual)
        Me.PageTextual.Name = "PageTextual"
        Me.PageTextual.Padding = New System.Windows.Forms.Padding(5)
        Me.PageTextual.Size = New System.Drawing.Size(517, 315)
        Me.PageTextual.Text = "Tekstualna polja"
        TM.SettmBindableProperty(Me.PageTextual, "")
        TM.SettmColumnName(Me.PageTextual, "")
        TM.SettmDataFormatString(Me.PageTextual, "")
        TM.SettmDefaultValue(Me.PageTextual, "")
        TM.SettmGroupBy(Me.PageTextual, "")
        TM.SettmHaving(Me.PageTextual, "")
        TM.SettmNullValue(Me.PageTextual, "")
        TM.SettmSelectExpression(Me.PageTextual, "")
        '
        'gcTextual
        '
        Me.gcTextual.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcTextual.Location = New System.Drawing.Point(5, 5)
        Me.gcTextual.MainView = Me.gvTextual
        Me.gcTextual.MenuManager = Me.BM
        Me.gcTextual.Name = "gcTextual"
        Me.gcTextual.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.lookupField})
        Me.gcTextual.Size = New System.Drawing.Size(507, 305)
        Me.gcTextual.TabIndex = 0
        TM.SettmBindableProperty(Me.gcTextual, "")
        TM.SettmColumnName(Me.gcTextual, "")
        TM.SettmDataFormatString(Me.gcTextual, "")
        TM.SettmDefaultValue(Me.gcTextual, "")
        TM.SettmGroupBy(Me.gcTextual, "")
        TM.SettmHaving(Me.gcTextual, "")
        TM.SettmNullValue(Me.gcTextual, "")
        TM.SettmSelectExpression(Me.gcTextual, "")
        Me.gcTextual.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvTextual, Me.GridView4})
        '
        'gvTextual
        '
        Me.gvTextual.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn15, Me.gcNaziv, Me.gcField, Me.GridColumn25})
        Me.gvTextual.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.gvTextual.GridControl = Me.gcTextual
        Me.gvTextual.Name = "gvTextual"
        Me.gvTextual.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.gvTextual.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.gvTextual.OptionsCustomization.AllowFilter = False
        Me.gvTextual.OptionsFilter.AllowColumnMRUFilterList = False
        Me.gvTextual.OptionsFilter.AllowFilterEditor = False
        Me.gvTextual.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.gvTextual.OptionsView.EnableAppearanceEvenRow = True
        Me.gvTextual.OptionsView.EnableAppearanceOddRow = True
        Me.gvTextual.OptionsView.ShowGroupPanel = False
        '
        'GridColumn15
        '
        Me.GridColumn15.Caption = "id"
        Me.GridColumn15.FieldName = "id"
        Me.GridColumn15.Name = "GridColumn15"
        '
        'gcNaziv
        '
        Me.gcNaziv.Caption = "Naziv"
        Me.gcNaziv.FieldName = "caption"
        Me.gcNaziv.Name = "gcNaziv"
        Me.gcNaziv.Visible = True
        Me.gcNaziv.VisibleIndex = 0
        '
        'gcField
        '
        Me.gcField.Caption = "Polje"
        Me.gcField.FieldName = "field"
        Me.gcField.Name = "gcField"
        Me.gcField.OptionsColumn.AllowEdit = False
        Me.gcField.OptionsColumn.ReadOnly = True
        Me.gcField.Visible = True
        Me.gcField.VisibleIndex = 1
        '
        'GridColumn25
        '
        Me.GridColumn25.Caption = "Format"
        Me.GridColumn25.FieldName = "format"
        Me.GridColumn25.Name = "GridColumn25"
        Me.GridColumn25.Visible = True
        Me.GridColumn25.VisibleIndex = 2
        '
        'BM
        '
        Me.BM.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar2, Me.Bar1})
        Me.BM.DockControls.Add(Me.barDockControlTop)
        Me.BM.DockControls.Add(Me.barDockControlBottom)
        Me.BM.DockControls.Add(Me.barDockControlLeft)
        Me.BM.DockControls.Add(Me.barDockControlRight)
        Me.BM.DockControls.Add(Me.StandaloneBarDockControl1)
        Me.BM.Form = Me
        Me.BM.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.popupmenuProjectNew, Me.popupmenuProjectEdit, Me.popupmenuProjectPrint, Me.popupmenuProjectActivate, Me.popupmenuProjectDeactivate, Me.popupmenuProjectCopy, Me.popupmenuProjectDocs, Me.barBtnClose, Me.barBtnSave, Me.pb_new_holiday, Me.pb_edit_holiday, Me.pb_delete_holiday, Me.pb_refresh_holiday, Me.pb_copy_holiday_year, Me.BarButtonItem1, Me.pb_menu_br, Me.pb_menu_nu, Me.pb_menu_pp, Me.pb_menu_yy, Me.pb_menu_yyyy})
        Me.BM.MaxItemId = 27
        '
        'Bar2
        '
        Me.Bar2.BarName = "Tools"
        Me.Bar2.DockCol = 0
        Me.Bar2.DockRow = 0
        Me.Bar2.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar2.FloatLocation = New System.Drawing.Point(56, 136)
        Me.Bar2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.barBtnClose, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.barBtnSave, "", True, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
        Me.Bar2.OptionsBar.AllowQuickCustomization = False
        Me.Bar2.OptionsBar.DisableClose = True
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
        Me.barBtnClose.Id = 13
        Me.barBtnClose.Name = "barBtnClose"
        '
        'barBtnSave
        '
        Me.barBtnSave.Caption = "Spremi"
        Me.barBtnSave.Glyph = CType(resources.GetObject("barBtnSave.Glyph"), System.Drawing.Image)
        Me.barBtnSave.Id = 15
        Me.barBtnSave.Name = "barBtnSave"
        '
        'Bar1
        '
        Me.Bar1.BarName = "Custom 3"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.Bar1.FloatLocation = New System.Drawing.Point(280, 355)
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.pb_new_holiday), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_edit_holiday), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_delete_holiday), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_refresh_holiday), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_copy_holiday_year)})
        Me.Bar1.OptionsBar.AllowQuickCustomization = False
        Me.Bar1.OptionsBar.DisableClose = True
        Me.Bar1.OptionsBar.DisableCustomization = True
        Me.Bar1.OptionsBar.DrawDragBorder = False
        Me.Bar1.OptionsBar.UseWholeRow = True
        Me.Bar1.StandaloneBarDockControl = Me.StandaloneBarDockControl1
        Me.Bar1.Text = "Custom 3"
        '
        'pb_new_holiday
        '
        Me.pb_new_holiday.Caption = "Novi"
        Me.pb_new_holiday.Glyph = My.Resources.Resources.document_add_16
        Me.pb_new_holiday.Id = 16
        Me.pb_new_holiday.Name = "pb_new_holiday"
        Me.pb_new_holiday.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'pb_edit_holiday
        '
        Me.pb_edit_holiday.Caption = "Izmjeni"
        Me.pb_edit_holiday.Glyph = My.Resources.Resources.document_edit_16
        Me.pb_edit_holiday.Id = 17
        Me.pb_edit_holiday.Name = "pb_edit_holiday"
        Me.pb_edit_holiday.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'pb_delete_holiday
        '
        Me.pb_delete_holiday.Caption = "Obriši"
        Me.pb_delete_holiday.Glyph = My.Resources.Resources.document_delete_16
        Me.pb_delete_holiday.Id = 18
        Me.pb_delete_holiday.Name = "pb_delete_holiday"
        Me.pb_delete_holiday.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'pb_refresh_holiday
        '
        Me.pb_refresh_holiday.Caption = "Osvježi"
        Me.pb_refresh_holiday.Glyph = My.Resources.Resources.refresh_16
        Me.pb_refresh_holiday.Id = 19
        Me.pb_refresh_holiday.Name = "pb_refresh_holiday"
        Me.pb_refresh_holiday.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'pb_copy_holiday_year
        '
        Me.pb_copy_holiday_year.Caption = "Kopiraj godinu"
        Me.pb_copy_holiday_year.Glyph = My.Resources.Resources.copy_16
        Me.pb_copy_holiday_year.Id = 20
        Me.pb_copy_holiday_year.Name = "pb_copy_holiday_year"
        Me.pb_copy_holiday_year.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'StandaloneBarDockControl1
        '
        Me.StandaloneBarDockControl1.CausesValidation = False
        Me.StandaloneBarDockControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl1.Location = New System.Drawing.Point(2, 20)
        Me.StandaloneBarDockControl1.Name = "StandaloneBarDockControl1"
        Me.StandaloneBarDockControl1.Size = New System.Drawing.Size(396, 29)
        Me.StandaloneBarDockControl1.Text = "StandaloneBarDockControl1"
        TM.SettmBindableProperty(Me.StandaloneBarDockControl1, "")
        TM.SettmColumnName(Me.StandaloneBarDockControl1, "")
        TM.SettmDataFormatString(Me.StandaloneBarDockControl1, "")
        TM.SettmDefaultValue(Me.StandaloneBarDockControl1, "")
        TM.SettmGroupBy(Me.StandaloneBarDockControl1, "")
        TM.SettmHaving(Me.StandaloneBarDockControl1, "")
        TM.SettmNullValue(Me.StandaloneBarDockControl1, "")
        TM.SettmSelectExpression(Me.StandaloneBarDockControl1, "")
        '
        'popupmenuProjectNew
        '
        Me.popupmenuProjectNew.Caption = "Novi projekt"
        Me.popupmenuProjectNew.Glyph = My.Resources.Resources.project_add_16
        Me.popupmenuProjectNew.Id = 4
        Me.popupmenuProjectNew.Name = "popupmenuProjectNew"
        '
        'popupmenuProjectEdit
        '
        Me.popupmenuProjectEdit.Caption = "Ažuriraj projekt"
        Me.popupmenuProjectEdit.Glyph = My.Resources.Resources.project_open_16
        Me.popupmenuProjectEdit.Id = 5
        Me.popupmenuProjectEdit.Name = "popupmenuProjectEdit"
        '
        'popupmenuProjectPrint
        '
        Me.popupmenuProjectPrint.Caption = "Ispis"
        Me.popupmenuProjectPrint.Glyph = My.Resources.Resources.printer_16
        Me.popupmenuProjectPrint.Id = 6
        Me.popupmenuProjectPrint.Name = "popupmenuProjectPrint"
        '
        'popupmenuProjectActivate
        '
        Me.popupmenuProjectActivate.Caption = "Aktiviraj projekt"
        Me.popupmenuProjectActivate.Glyph = My.Resources.Resources.bullet_green_16
        Me.popupmenuProjectActivate.Id = 7
        Me.popupmenuProjectActivate.Name = "popupmenuProjectActivate"
        '
        'popupmenuProjectDeactivate
        '
        Me.popupmenuProjectDeactivate.Caption = "Deaktiviraj projekt"
        Me.popupmenuProjectDeactivate.Glyph = My.Resources.Resources.bullet_red_16
        Me.popupmenuProjectDeactivate.Id = 8
        Me.popupmenuProjectDeactivate.Name = "popupmenuProjectDeactivate"
        '
        'popupmenuProjectCopy
        '
        Me.popupmenuProjectCopy.Caption = "Kopiraj projekt"
        Me.popupmenuProjectCopy.Glyph = My.Resources.Resources.copy_16
        Me.popupmenuProjectCopy.Id = 9
        Me.popupmenuProjectCopy.Name = "popupmenuProjectCopy"
        '
        'popupmenuProjectDocs
        '
        Me.popupmenuProjectDocs.Caption = "Dokumenti"
        Me.popupmenuProjectDocs.Glyph = My.Resources.Resources.file_16
        Me.popupmenuProjectDocs.Id = 12
        Me.popupmenuProjectDocs.Name = "popupmenuProjectDocs"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        Me.BarButtonItem1.Id = 21
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'pb_menu_br
        '
        Me.pb_menu_br.Caption = "{br} - Broj računa"
        Me.pb_menu_br.Id = 22
        Me.pb_menu_br.Name = "pb_menu_br"
        '
        'pb_menu_nu
        '
        Me.pb_menu_nu.Caption = "{nu} - Naplatni uređaj"
        Me.pb_menu_nu.Id = 23
        Me.pb_menu_nu.Name = "pb_menu_nu"
        '
        'pb_menu_pp
        '
        Me.pb_menu_pp.Caption = "{pp} - Poslovni prostor"
        Me.pb_menu_pp.Id = 24
        Me.pb_menu_pp.Name = "pb_menu_pp"
        '
        'pb_menu_yy
        '
        Me.pb_menu_yy.Caption = "{yy} - Kratka godina"
        Me.pb_menu_yy.Id = 25
        Me.pb_menu_yy.Name = "pb_menu_yy"
        '
        'pb_menu_yyyy
        '
        Me.pb_menu_yyyy.Caption = "{yyyy} - Duga godina"
        Me.pb_menu_yyyy.Id = 26
        Me.pb_menu_yyyy.Name = "pb_menu_yyyy"
        '
        'lookupField
        '
        Me.lookupField.AutoHeight = False
        Me.lookupField.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lookupField.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("name", "name")})
        Me.lookupField.DisplayMember = "name"
        Me.lookupField.DropDownRows = 10
        Me.lookupField.Name = "lookupField"
        Me.lookupField.NullText = ""
        Me.lookupField.ShowFooter = False
        Me.lookupField.ShowHeader = False
        Me.lookupField.ValueMember = "name"
        '
        'GridView4
        '
        Me.GridView4.GridControl = Me.gcTextual
        Me.GridView4.Name = "GridView4"
        '
        'PageNumeric
        '
        Me.PageNumeric.Controls.Add(Me.gcNumeric)
        Me.PageNumeric.Name = "PageNumeric"
        Me.PageNumeric.Padding = New System.Windows.Forms.Padding(5)
        Me.PageNumeric.Size = New System.Drawing.Size(517, 315)
        Me.PageNumeric.Text = "Brojčana polja"
        TM.SettmBindableProperty(Me.PageNumeric, "")
        TM.SettmColumnName(Me.PageNumeric, "")
        TM.SettmDataFormatString(Me.PageNumeric, "")
        TM.SettmDefaultValue(Me.PageNumeric, "")
        TM.SettmGroupBy(Me.PageNumeric, "")
        TM.SettmHaving(Me.PageNumeric, "")
        TM.SettmNullValue(Me.PageNumeric, "")
        TM.SettmSelectExpression(Me.PageNumeric, "")
        '
        'gcNumeric
        '
        Me.gcNumeric.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcNumeric.Location = New System.Drawing.Point(5, 5)
        Me.gcNumeric.MainView = Me.gvNumeric
        Me.gcNumeric.MenuManager = Me.BM
        Me.gcNumeric.Name = "gcNumeric"
        Me.gcNumeric.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit1})
        Me.gcNumeric.Size = New System.Drawing.Size(507, 305)
        Me.gcNumeric.TabIndex = 1
        TM.SettmBindableProperty(Me.gcNumeric, "")
        TM.SettmColumnName(Me.gcNumeric, "")
        TM.SettmDataFormatString(Me.gcNumeric, "")
        TM.SettmDefaultValue(Me.gcNumeric, "")
        TM.SettmGroupBy(Me.gcNumeric, "")
        TM.SettmHaving(Me.gcNumeric, "")
        TM.SettmNullValue(Me.gcNumeric, "")
        TM.SettmSelectExpression(Me.gcNumeric, "")
        Me.gcNumeric.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvNumeric, Me.GridView3})
        '
        'gvNumeric
        '
        Me.gvNumeric.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn16, Me.GridColumn17, Me.GridColumn18, Me.GridColumn26})
        Me.gvNumeric.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.gvNumeric.GridControl = Me.gcNumeric
        Me.gvNumeric.Name = "gvNumeric"
        Me.gvNumeric.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.gvNumeric.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.gvNumeric.OptionsFilter.AllowColumnMRUFilterList = False
        Me.gvNumeric.OptionsFilter.AllowFilterEditor = False
        Me.gvNumeric.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.gvNumeric.OptionsView.EnableAppearanceEvenRow = True
        Me.gvNumeric.OptionsView.EnableAppearanceOddRow = True
        Me.gvNumeric.OptionsView.ShowGroupPanel = False
        '
        'GridColumn16
        '
        Me.GridColumn16.Caption = "id"
        Me.GridColumn16.FieldName = "id"
        Me.GridColumn16.Name = "GridColumn16"
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "Naziv"
        Me.GridColumn17.FieldName = "caption"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 0
        '
        'GridColumn18
        '
        Me.GridColumn18.Caption = "Polje"
        Me.GridColumn18.FieldName = "field"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.OptionsColumn.AllowEdit = False
        Me.GridColumn18.OptionsColumn.ReadOnly = True
        Me.GridColumn18.Visible = True
        Me.GridColumn18.VisibleIndex = 1
        '
        'GridColumn26
        '
        Me.GridColumn26.Caption = "Format"
        Me.GridColumn26.FieldName = "format"
        Me.GridColumn26.Name = "GridColumn26"
        Me.GridColumn26.Visible = True
        Me.GridColumn26.VisibleIndex = 2
        '
        'RepositoryItemLookUpEdit1
        '
        Me.RepositoryItemLookUpEdit1.AutoHeight = False
        Me.RepositoryItemLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit1.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("name", "name")})
        Me.RepositoryItemLookUpEdit1.DisplayMember = "name"
        Me.RepositoryItemLookUpEdit1.DropDownRows = 10
        Me.RepositoryItemLookUpEdit1.Name = "RepositoryItemLookUpEdit1"
        Me.RepositoryItemLookUpEdit1.NullText = ""
        Me.RepositoryItemLookUpEdit1.ShowFooter = False
        Me.RepositoryItemLookUpEdit1.ShowHeader = False
        Me.RepositoryItemLookUpEdit1.ValueMember = "name"
        '
        'GridView3
        '
        Me.GridView3.GridControl = Me.gcNumeric
        Me.GridView3.Name = "GridView3"
        '
        'PageDate
        '
        Me.PageDate.Controls.Add(Me.gcDate)
        Me.PageDate.Name = "PageDate"
        Me.PageDate.Padding = New System.Windows.Forms.Padding(5)
        Me.PageDate.Size = New System.Drawing.Size(517, 315)
        Me.PageDate.Text = "Polja datuma"
        TM.SettmBindableProperty(Me.PageDate, "")
        TM.SettmColumnName(Me.PageDate, "")
        TM.SettmDataFormatString(Me.PageDate, "")
        TM.SettmDefaultValue(Me.PageDate, "")
        TM.SettmGroupBy(Me.PageDate, "")
        TM.SettmHaving(Me.PageDate, "")
        TM.SettmNullValue(Me.PageDate, "")
        TM.SettmSelectExpression(Me.PageDate, "")
        '
        'gcDate
        '
        Me.gcDate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcDate.Location = New System.Drawing.Point(5, 5)
        Me.gcDate.MainView = Me.gvDate
        Me.gcDate.MenuManager = Me.BM
        Me.gcDate.Name = "gcDate"
        Me.gcDate.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit2})
        Me.gcDate.Size = New System.Drawing.Size(507, 305)
        Me.gcDate.TabIndex = 1
        TM.SettmBindableProperty(Me.gcDate, "")
        TM.SettmColumnName(Me.gcDate, "")
        TM.SettmDataFormatString(Me.gcDate, "")
        TM.SettmDefaultValue(Me.gcDate, "")
        TM.SettmGroupBy(Me.gcDate, "")
        TM.SettmHaving(Me.gcDate, "")
        TM.SettmNullValue(Me.gcDate, "")
        TM.SettmSelectExpression(Me.gcDate, "")
        Me.gcDate.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvDate, Me.GridView2})
        '
        'gvDate
        '
        Me.gvDate.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn19, Me.GridColumn20, Me.GridColumn21, Me.GridColumn27})
        Me.gvDate.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.gvDate.GridControl = Me.gcDate
        Me.gvDate.Name = "gvDate"
        Me.gvDate.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.gvDate.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.gvDate.OptionsFilter.AllowColumnMRUFilterList = False
        Me.gvDate.OptionsFilter.AllowFilterEditor = False
        Me.gvDate.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.gvDate.OptionsFilter.AllowMRUFilterList = False
        Me.gvDate.OptionsFilter.AllowMultiSelectInCheckedFilterPopup = False
        Me.gvDate.OptionsView.EnableAppearanceEvenRow = True
        Me.gvDate.OptionsView.EnableAppearanceOddRow = True
        Me.gvDate.OptionsView.ShowGroupPanel = False
        '
        'GridColumn19
        '
        Me.GridColumn19.Caption = "id"
        Me.GridColumn19.FieldName = "id"
        Me.GridColumn19.Name = "GridColumn19"
        '
        'GridColumn20
        '
        Me.GridColumn20.Caption = "Naziv"
        Me.GridColumn20.FieldName = "caption"
        Me.GridColumn20.Name = "GridColumn20"
        Me.GridColumn20.Visible = True
        Me.GridColumn20.VisibleIndex = 0
        '
        'GridColumn21
        '
        Me.GridColumn21.Caption = "Polje"
        Me.GridColumn21.FieldName = "field"
        Me.GridColumn21.Name = "GridColumn21"
        Me.GridColumn21.OptionsColumn.AllowEdit = False
        Me.GridColumn21.OptionsColumn.ReadOnly = True
        Me.GridColumn21.Visible = True
        Me.GridColumn21.VisibleIndex = 1
        '
        'GridColumn27
        '
        Me.GridColumn27.Caption = "Format"
        Me.GridColumn27.FieldName = "format"
        Me.GridColumn27.Name = "GridColumn27"
        Me.GridColumn27.Visible = True
        Me.GridColumn27.VisibleIndex = 2
        '
        'RepositoryItemLookUpEdit2
        '
        Me.RepositoryItemLookUpEdit2.AutoHeight = False
        Me.RepositoryItemLookUpEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit2.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("name", "name")})
        Me.RepositoryItemLookUpEdit2.DisplayMember = "name"
        Me.RepositoryItemLookUpEdit2.DropDownRows = 10
        Me.RepositoryItemLookUpEdit2.Name = "RepositoryItemLookUpEdit2"
        Me.RepositoryItemLookUpEdit2.NullText = ""
        Me.RepositoryItemLookUpEdit2.ShowFooter = False
        Me.RepositoryItemLookUpEdit2.ShowHeader = False
        Me.RepositoryItemLookUpEdit2.ValueMember = "name"
        '
        'GridView2
        '
        Me.GridView2.GridControl = Me.gcDate
        Me.GridView2.Name = "GridView2"
        '
        'PageBit
        '
        Me.PageBit.Controls.Add(Me.gcBit)
        Me.PageBit.Name = "PageBit"
        Me.PageBit.Padding = New System.Windows.Forms.Padding(5)
        Me.PageBit.Size = New System.Drawing.Size(517, 315)
        Me.PageBit.Text = "Bitovna polja"
        TM.SettmBindableProperty(Me.PageBit, "")
        TM.SettmColumnName(Me.PageBit, "")
        TM.SettmDataFormatString(Me.PageBit, "")
        TM.SettmDefaultValue(Me.PageBit, "")
        TM.SettmGroupBy(Me.PageBit, "")
        TM.SettmHaving(Me.PageBit, "")
        TM.SettmNullValue(Me.PageBit, "")
        TM.SettmSelectExpression(Me.PageBit, "")
        '
        'gcBit
        '
        Me.gcBit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcBit.Location = New System.Drawing.Point(5, 5)
        Me.gcBit.MainView = Me.gvBit
        Me.gcBit.MenuManager = Me.BM
        Me.gcBit.Name = "gcBit"
        Me.gcBit.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit3})
        Me.gcBit.Size = New System.Drawing.Size(507, 305)
        Me.gcBit.TabIndex = 1
        TM.SettmBindableProperty(Me.gcBit, "")
        TM.SettmColumnName(Me.gcBit, "")
        TM.SettmDataFormatString(Me.gcBit, "")
        TM.SettmDefaultValue(Me.gcBit, "")
        TM.SettmGroupBy(Me.gcBit, "")
        TM.SettmHaving(Me.gcBit, "")
        TM.SettmNullValue(Me.gcBit, "")
        TM.SettmSelectExpression(Me.gcBit, "")
        Me.gcBit.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvBit, Me.GridView1})
        '
        'gvBit
        '
        Me.gvBit.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn22, Me.GridColumn23, Me.GridColumn24, Me.GridColumn28})
        Me.gvBit.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.gvBit.GridControl = Me.gcBit
        Me.gvBit.Name = "gvBit"
        Me.gvBit.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.gvBit.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.gvBit.OptionsFilter.AllowColumnMRUFilterList = False
        Me.gvBit.OptionsFilter.AllowFilterEditor = False
        Me.gvBit.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.gvBit.OptionsFilter.AllowMRUFilterList = False
        Me.gvBit.OptionsFilter.AllowMultiSelectInCheckedFilterPopup = False
        Me.gvBit.OptionsView.EnableAppearanceEvenRow = True
        Me.gvBit.OptionsView.EnableAppearanceOddRow = True
        Me.gvBit.OptionsView.ShowGroupPanel = False
        '
        'GridColumn22
        '
        Me.GridColumn22.Caption = "id"
        Me.GridColumn22.FieldName = "id"
        Me.GridColumn22.Name = "GridColumn22"
        '
        'GridColumn23
        '
        Me.GridColumn23.Caption = "Naziv"
        Me.GridColumn23.FieldName = "caption"
        Me.GridColumn23.Name = "GridColumn23"
        Me.GridColumn23.Visible = True
        Me.GridColumn23.VisibleIndex = 0
        '
        'GridColumn24
        '
        Me.GridColumn24.Caption = "Polje"
        Me.GridColumn24.FieldName = "field"
        Me.GridColumn24.Name = "GridColumn24"
        Me.GridColumn24.OptionsColumn.AllowEdit = False
        Me.GridColumn24.OptionsColumn.ReadOnly = True
        Me.GridColumn24.Visible = True
        Me.GridColumn24.VisibleIndex = 1
        '
        'GridColumn28
        '
        Me.GridColumn28.Caption = "Format"
        Me.GridColumn28.FieldName = "format"
        Me.GridColumn28.Name = "GridColumn28"
        Me.GridColumn28.Visible = True
        Me.GridColumn28.VisibleIndex = 2
        '
        'RepositoryItemLookUpEdit3
        '
        Me.RepositoryItemLookUpEdit3.AutoHeight = False
        Me.RepositoryItemLookUpEdit3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit3.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("name", "name")})
        Me.RepositoryItemLookUpEdit3.DisplayMember = "name"
        Me.RepositoryItemLookUpEdit3.DropDownRows = 10
        Me.RepositoryItemLookUpEdit3.Name = "RepositoryItemLookUpEdit3"
        Me.RepositoryItemLookUpEdit3.NullText = ""
        Me.RepositoryItemLookUpEdit3.ShowFooter = False
        Me.RepositoryItemLookUpEdit3.ShowHeader = False
        Me.RepositoryItemLookUpEdit3.ValueMember = "name"
        '
        'GridView1
        '
        Me.GridView1.GridControl = Me.gcBit
        Me.GridView1.Name = "GridView1"
        '
        'ElreVexGroupControl9
        '
        Me.ElreVexGroupControl9.Controls.Add(Me.NewPersonCheck)
        Me.ElreVexGroupControl9.Controls.Add(Me.pb_person_check_data_down)
        Me.ElreVexGroupControl9.Controls.Add(Me.ElreVexCheckEdit3)
        Me.ElreVexGroupControl9.Controls.Add(Me.ElreVexCheckEdit2)
        Me.ElreVexGroupControl9.Controls.Add(Me.pb_person_check_data_up)
        Me.ElreVexGroupControl9.Controls.Add(Me.LabelControl3)
        Me.ElreVexGroupControl9.Controls.Add(Me.LabelControl2)
        Me.ElreVexGroupControl9.Controls.Add(Me.LabelControl1)
        Me.ElreVexGroupControl9.Controls.Add(Me.pb_person_check_data_remove)
        Me.ElreVexGroupControl9.Controls.Add(Me.pb_person_check_data_add)
        Me.ElreVexGroupControl9.Controls.Add(Me.NewPersonCheckL2)
        Me.ElreVexGroupControl9.Controls.Add(Me.NewPersonCheckL1)
        Me.ElreVexGroupControl9.Location = New System.Drawing.Point(12, 17)
        Me.ElreVexGroupControl9.Name = "ElreVexGroupControl9"
        Me.ElreVexGroupControl9.Size = New System.Drawing.Size(435, 236)
        Me.ElreVexGroupControl9.TabIndex = 209
        Me.ElreVexGroupControl9.Text = "Unos novih osoba"
        TM.SettmBindableProperty(Me.ElreVexGroupControl9, "")
        TM.SettmColumnName(Me.ElreVexGroupControl9, "")
        TM.SettmDataFormatString(Me.ElreVexGroupControl9, "")
        TM.SettmDefaultValue(Me.ElreVexGroupControl9, "")
        TM.SettmGroupBy(Me.ElreVexGroupControl9, "")
        TM.SettmHaving(Me.ElreVexGroupControl9, "")
        TM.SettmNullValue(Me.ElreVexGroupControl9, "")
        TM.SettmSelectExpression(Me.ElreVexGroupControl9, "")
        '
        'NewPersonCheck
        '
        Me.NewPersonCheck.Location = New System.Drawing.Point(185, 142)
        Me.NewPersonCheck.Name = "NewPersonCheck"
        Me.NewPersonCheck.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.NewPersonCheck.Properties.Appearance.Options.UseFont = True
        Me.NewPersonCheck.Properties.MaxLength = 200
        Me.NewPersonCheck.Size = New System.Drawing.Size(227, 20)
        Me.NewPersonCheck.TabIndex = 18
        TM.SettmBindableProperty(Me.NewPersonCheck, "EditValue")
        TM.SettmColumnName(Me.NewPersonCheck, "new_person_check")
        TM.SettmDataFormatString(Me.NewPersonCheck, "")
        TM.SettmDefaultValue(Me.NewPersonCheck, "")
        TM.SettmGroupBy(Me.NewPersonCheck, "")
        TM.SettmHaving(Me.NewPersonCheck, "")
        TM.SettmNullValue(Me.NewPersonCheck, "")
        TM.SettmSelectExpression(Me.NewPersonCheck, "")
        TM.SettmUseInSelect(Me.NewPersonCheck, True)
        Me.NewPersonCheck.Visible = False
        '
        'pb_person_check_data_down
        '
        Me.pb_person_check_data_down.AllowFocus = False
        Me.pb_person_check_data_down.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_person_check_data_down.Image = My.Resources.Resources.sort_down_green_24
        Me.pb_person_check_data_down.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.pb_person_check_data_down.Location = New System.Drawing.Point(48, 136)
        Me.pb_person_check_data_down.Name = "pb_person_check_data_down"
        Me.pb_person_check_data_down.Size = New System.Drawing.Size(28, 24)
        Me.pb_person_check_data_down.TabIndex = 17
        TM.SettmBindableProperty(Me.pb_person_check_data_down, "")
        TM.SettmColumnName(Me.pb_person_check_data_down, "")
        TM.SettmDataFormatString(Me.pb_person_check_data_down, "")
        TM.SettmDefaultValue(Me.pb_person_check_data_down, "")
        TM.SettmGroupBy(Me.pb_person_check_data_down, "")
        TM.SettmHaving(Me.pb_person_check_data_down, "")
        TM.SettmNullValue(Me.pb_person_check_data_down, "")
        TM.SettmSelectExpression(Me.pb_person_check_data_down, "")
        Me.pb_person_check_data_down.ToolTip = "Pomakni dolje"
        Me.pb_person_check_data_down.Visible = False
        '
        'ElreVexCheckEdit3
        '
        Me.ElreVexCheckEdit3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ElreVexCheckEdit3.Location = New System.Drawing.Point(14, 203)
        Me.ElreVexCheckEdit3.Name = "ElreVexCheckEdit3"
        Me.ElreVexCheckEdit3.Properties.Caption = "Provjeravaj ispravnost unešenih MBG-a"
        Me.ElreVexCheckEdit3.Size = New System.Drawing.Size(398, 19)
        Me.ElreVexCheckEdit3.TabIndex = 2
        TM.SettmBindableProperty(Me.ElreVexCheckEdit3, "Checked")
        TM.SettmColumnName(Me.ElreVexCheckEdit3, "new_person_id_number2_check")
        TM.SettmDataFormatString(Me.ElreVexCheckEdit3, "")
        TM.SettmDataFormatting(Me.ElreVexCheckEdit3, ObdaBex.Database.TransactionManager.DataFormatting.Boolean)
        TM.SettmDefaultValue(Me.ElreVexCheckEdit3, "1")
        TM.SettmGroupBy(Me.ElreVexCheckEdit3, "")
        TM.SettmHaving(Me.ElreVexCheckEdit3, "")
        TM.SettmNullValue(Me.ElreVexCheckEdit3, "")
        TM.SettmSelectExpression(Me.ElreVexCheckEdit3, "")
        TM.SettmUseInInsert(Me.ElreVexCheckEdit3, True)
        TM.SettmUseInSelect(Me.ElreVexCheckEdit3, True)
        TM.SettmUseInUpdate(Me.ElreVexCheckEdit3, True)
    End Sub

End Class
