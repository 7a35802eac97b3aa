<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmContactingList
    Inherits ObdaBex.Workspace.ElreVexSearchForm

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmContactingList))
        Dim ElreVexFilterField1 As ObdaBex.Workspace.Classes.ElreVexFilterField = New ObdaBex.Workspace.Classes.ElreVexFilterField()
        Dim ElreVexFilterField2 As ObdaBex.Workspace.Classes.ElreVexFilterField = New ObdaBex.Workspace.Classes.ElreVexFilterField()
        Dim ElreVexFilterField3 As ObdaBex.Workspace.Classes.ElreVexFilterField = New ObdaBex.Workspace.Classes.ElreVexFilterField()
        Dim ElreVexFilterField4 As ObdaBex.Workspace.Classes.ElreVexFilterField = New ObdaBex.Workspace.Classes.ElreVexFilterField()
        Me.BM = New DevExpress.XtraBars.BarManager(Me.components)
        Me.menu_contacting = New DevExpress.XtraBars.Bar()
        Me.pb_close = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_new = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_edit = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_delete = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_create_case = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_print = New DevExpress.XtraBars.BarButtonItem()
        Me.StandaloneBarDockControl1 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.pb_menu_edit = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_delete = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_create_case = New DevExpress.XtraBars.BarButtonItem()
        Me.ElreVexPanelControl1 = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.CaptionImage = New DevExpress.XtraEditors.PictureEdit()
        Me.lblCaption = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.ElreVexGridSupportControl1 = New GridSupportControl()
        Me.gcContacting = New DevExpress.XtraGrid.GridControl()
        Me.gvContacting = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.ColId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColAddress = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SearchFilter = New ObdaBex.Workspace.ElreVexFilterControl()
        Me.ViewPopupMenu = New DevExpress.XtraBars.PopupMenu(Me.components)
        CType(Me.BM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexPanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexPanelControl1.SuspendLayout()
        CType(Me.CaptionImage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.gcContacting, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvContacting, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewPopupMenu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BM
        '
        Me.BM.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.menu_contacting})
        Me.BM.DockControls.Add(Me.barDockControlTop)
        Me.BM.DockControls.Add(Me.barDockControlBottom)
        Me.BM.DockControls.Add(Me.barDockControlLeft)
        Me.BM.DockControls.Add(Me.barDockControlRight)
        Me.BM.DockControls.Add(Me.StandaloneBarDockControl1)
        Me.BM.Form = Me
        Me.BM.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.pb_close, Me.pb_new, Me.pb_edit, Me.pb_delete, Me.pb_create_case, Me.pb_print, Me.pb_menu_edit, Me.pb_menu_delete, Me.pb_menu_create_case})
        Me.BM.MaxItemId = 9
        '
        'menu_contacting
        '
        Me.menu_contacting.BarName = "Tools"
        Me.menu_contacting.DockCol = 0
        Me.menu_contacting.DockRow = 0
        Me.menu_contacting.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.menu_contacting.FloatLocation = New System.Drawing.Point(223, 227)
        Me.menu_contacting.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.pb_close), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_new, True), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_edit), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_delete), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_create_case, True), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_print)})
        Me.menu_contacting.OptionsBar.AllowQuickCustomization = False
        Me.menu_contacting.OptionsBar.DisableClose = True
        Me.menu_contacting.OptionsBar.DisableCustomization = True
        Me.menu_contacting.OptionsBar.DrawDragBorder = False
        Me.menu_contacting.OptionsBar.UseWholeRow = True
        Me.menu_contacting.StandaloneBarDockControl = Me.StandaloneBarDockControl1
        Me.menu_contacting.Text = "Tools"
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
        Me.pb_new.Glyph = My.Resources.Resources.businessmen_add_32
        Me.pb_new.Id = 1
        Me.pb_new.Name = "pb_new"
        Me.pb_new.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'pb_edit
        '
        Me.pb_edit.Caption = "Ažuriraj"
        Me.pb_edit.Glyph = My.Resources.Resources.businessmen_edit_32
        Me.pb_edit.Id = 2
        Me.pb_edit.Name = "pb_edit"
        Me.pb_edit.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'pb_delete
        '
        Me.pb_delete.Caption = "Obriši"
        Me.pb_delete.Glyph = My.Resources.Resources.businessmen_remove_32
        Me.pb_delete.Id = 3
        Me.pb_delete.Name = "pb_delete"
        Me.pb_delete.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'pb_create_case
        '
        Me.pb_create_case.Caption = "Napravi predmet"
        Me.pb_create_case.Glyph = My.Resources.Resources.add_folder_32
        Me.pb_create_case.Id = 4
        Me.pb_create_case.Name = "pb_create_case"
        Me.pb_create_case.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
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
        Me.StandaloneBarDockControl1.AutoSize = True
        Me.StandaloneBarDockControl1.CausesValidation = False
        Me.StandaloneBarDockControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl1.Location = New System.Drawing.Point(0, 0)
        Me.StandaloneBarDockControl1.Name = "StandaloneBarDockControl1"
        Me.StandaloneBarDockControl1.Size = New System.Drawing.Size(1232, 47)
        Me.StandaloneBarDockControl1.Text = "StandaloneBarDockControl1"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(1232, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 521)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1232, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 521)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1232, 0)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 521)
        '
        'pb_menu_edit
        '
        Me.pb_menu_edit.Caption = "Ažuriraj"
        Me.pb_menu_edit.Glyph = My.Resources.Resources.document_edit_16
        Me.pb_menu_edit.Id = 6
        Me.pb_menu_edit.Name = "pb_menu_edit"
        Me.pb_menu_edit.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'pb_menu_delete
        '
        Me.pb_menu_delete.Caption = "Obriši"
        Me.pb_menu_delete.Glyph = My.Resources.Resources.document_delete_16
        Me.pb_menu_delete.Id = 7
        Me.pb_menu_delete.Name = "pb_menu_delete"
        '
        'pb_menu_create_case
        '
        Me.pb_menu_create_case.Caption = "Napravi predmet"
        Me.pb_menu_create_case.Glyph = My.Resources.Resources.add_folder_16
        Me.pb_menu_create_case.Id = 8
        Me.pb_menu_create_case.Name = "pb_menu_create_case"
        '
        'ElreVexPanelControl1
        '
        Me.ElreVexPanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ElreVexPanelControl1.Controls.Add(Me.CaptionImage)
        Me.ElreVexPanelControl1.Controls.Add(Me.lblCaption)
        Me.ElreVexPanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.ElreVexPanelControl1.Location = New System.Drawing.Point(0, 47)
        Me.ElreVexPanelControl1.Name = "ElreVexPanelControl1"
        Me.ElreVexPanelControl1.Size = New System.Drawing.Size(1232, 56)
        Me.ElreVexPanelControl1.TabIndex = 213
        '
        'CaptionImage
        '
        Me.CaptionImage.EditValue = My.Resources.Resources.ios_contacting_48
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
        Me.lblCaption.Size = New System.Drawing.Size(158, 33)
        Me.lblCaption.TabIndex = 209
        Me.lblCaption.Text = "Kontaktiranje"
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Controls.Add(Me.ElreVexGridSupportControl1)
        Me.GroupControl1.Controls.Add(Me.SearchFilter)
        Me.GroupControl1.Location = New System.Drawing.Point(12, 106)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(1208, 84)
        Me.GroupControl1.TabIndex = 214
        Me.GroupControl1.Text = "Pretraga"
        '
        'ElreVexGridSupportControl1
        '
        Me.ElreVexGridSupportControl1.AllowFocus = False
        Me.ElreVexGridSupportControl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ElreVexGridSupportControl1.ElreVexGridSource = Me.gcContacting
        Me.ElreVexGridSupportControl1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ElreVexGridSupportControl1.Image = CType(resources.GetObject("ElreVexGridSupportControl1.Image"), System.Drawing.Image)
        Me.ElreVexGridSupportControl1.Location = New System.Drawing.Point(1137, 54)
        Me.ElreVexGridSupportControl1.MenuManager = Me.BM
        Me.ElreVexGridSupportControl1.Name = "ElreVexGridSupportControl1"
        Me.ElreVexGridSupportControl1.Size = New System.Drawing.Size(62, 23)
        Me.ElreVexGridSupportControl1.TabIndex = 307
        '
        'gcContacting
        '
        Me.gcContacting.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcContacting.Location = New System.Drawing.Point(12, 193)
        Me.gcContacting.MainView = Me.gvContacting
        Me.gcContacting.Name = "gcContacting"
        Me.gcContacting.Size = New System.Drawing.Size(1208, 327)
        Me.gcContacting.TabIndex = 215
        Me.gcContacting.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvContacting})
        '
        'gvContacting
        '
        Me.gvContacting.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.ColId, Me.ColName, Me.ColAddress, Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn8, Me.GridColumn7, Me.GridColumn9})
        Me.gvContacting.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
        Me.gvContacting.GridControl = Me.gcContacting
        Me.gvContacting.Name = "gvContacting"
        Me.gvContacting.OptionsBehavior.Editable = False
        Me.gvContacting.OptionsBehavior.ReadOnly = True
        Me.gvContacting.OptionsCustomization.AllowFilter = False
        Me.gvContacting.OptionsFilter.AllowColumnMRUFilterList = False
        Me.gvContacting.OptionsFilter.AllowFilterEditor = False
        Me.gvContacting.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.gvContacting.OptionsFilter.AllowMRUFilterList = False
        Me.gvContacting.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.gvContacting.OptionsSelection.MultiSelect = True
        Me.gvContacting.OptionsView.ColumnAutoWidth = False
        Me.gvContacting.OptionsView.ShowFooter = True
        Me.gvContacting.OptionsView.ShowGroupPanel = False
        '
        'ColId
        '
        Me.ColId.Caption = "Id"
        Me.ColId.FieldName = "id"
        Me.ColId.Name = "ColId"
        '
        'ColName
        '
        Me.ColName.Caption = "Naziv"
        Me.ColName.FieldName = "name"
        Me.ColName.Name = "ColName"
        Me.ColName.Visible = True
        Me.ColName.VisibleIndex = 0
        Me.ColName.Width = 150
        '
        'ColAddress
        '
        Me.ColAddress.Caption = "Adresa"
        Me.ColAddress.FieldName = "address"
        Me.ColAddress.Name = "ColAddress"
        Me.ColAddress.Visible = True
        Me.ColAddress.VisibleIndex = 1
        Me.ColAddress.Width = 150
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Mjesto"
        Me.GridColumn1.FieldName = "city_name"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 2
        Me.GridColumn1.Width = 150
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Tel 1"
        Me.GridColumn2.FieldName = "phone1"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 3
        Me.GridColumn2.Width = 150
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Tel 2"
        Me.GridColumn3.FieldName = "phone2"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 4
        Me.GridColumn3.Width = 150
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Tel 3"
        Me.GridColumn4.FieldName = "phone3"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 5
        Me.GridColumn4.Width = 150
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Email"
        Me.GridColumn5.FieldName = "email"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 6
        Me.GridColumn5.Width = 150
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Status"
        Me.GridColumn6.FieldName = "status_name"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 7
        Me.GridColumn6.Width = 150
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "Projekt"
        Me.GridColumn8.FieldName = "project_name"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 8
        Me.GridColumn8.Width = 150
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "Predmet"
        Me.GridColumn7.FieldName = "case_number"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 9
        Me.GridColumn7.Width = 150
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "Zadnja radnja"
        Me.GridColumn9.FieldName = "last_action"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 10
        Me.GridColumn9.Width = 150
        '
        'SearchFilter
        '
        Me.SearchFilter._FlowPanelSize = New System.Drawing.Size(0, 0)
        Me.SearchFilter.ElreVexDatabaseLayer = Nothing
        Me.SearchFilter.ElreVexFilterColumns = 1
        ElreVexFilterField1.Caption = "Naziv"
        ElreVexFilterField1.ChooserCustomDisplayField = ""
        ElreVexFilterField1.ChooserCustomPrimaryKey = Nothing
        ElreVexFilterField1.ChooserCustomQuery = Nothing
        ElreVexFilterField1.ChooserCustomTableName = Nothing
        ElreVexFilterField1.ChooserDataTable = ObdaBex.Workspace.Enumerators.ElreVexDataTableType.Custom
        ElreVexFilterField1.ChooserDropDownSize = New System.Drawing.Size(0, 0)
        ElreVexFilterField1.ChooserShowGridHeader = False
        ElreVexFilterField1.ColumnType = ObdaBex.Database.Types.DatabaseLayerDBType.String
        ElreVexFilterField1.Compare1 = ObdaBex.Workspace.Enumerators.ElreVexFilterCompareType.Equal
        ElreVexFilterField1.Compare2 = ObdaBex.Workspace.Enumerators.ElreVexFilterCompareType.Equal
        ElreVexFilterField1.CustomControl = Nothing
        ElreVexFilterField1.FieldName = "name"
        ElreVexFilterField1.FilterType = ObdaBex.Workspace.Enumerators.ElreVexFilterColumnType.Text
        ElreVexFilterField1.Format = Nothing
        ElreVexFilterField1.LabelWidth = 100
        ElreVexFilterField1.Level = ObdaBex.Workspace.Enumerators.ElreVexFilterLevelType.Level1
        ElreVexFilterField1.NumberDecimals = 0
        ElreVexFilterField1.Visible = True
        ElreVexFilterField1.Width = 150
        ElreVexFilterField2.Caption = "Telefon"
        ElreVexFilterField2.ChooserCustomDisplayField = ""
        ElreVexFilterField2.ChooserCustomPrimaryKey = ""
        ElreVexFilterField2.ChooserCustomQuery = ""
        ElreVexFilterField2.ChooserCustomTableName = ""
        ElreVexFilterField2.ChooserDataTable = ObdaBex.Workspace.Enumerators.ElreVexDataTableType.Custom
        ElreVexFilterField2.ChooserDropDownSize = New System.Drawing.Size(0, 0)
        ElreVexFilterField2.ChooserShowGridHeader = False
        ElreVexFilterField2.ColumnType = ObdaBex.Database.Types.DatabaseLayerDBType.String
        ElreVexFilterField2.Compare1 = ObdaBex.Workspace.Enumerators.ElreVexFilterCompareType.Equal
        ElreVexFilterField2.Compare2 = ObdaBex.Workspace.Enumerators.ElreVexFilterCompareType.Equal
        ElreVexFilterField2.CustomControl = Nothing
        ElreVexFilterField2.FieldName = "phone_preview"
        ElreVexFilterField2.FilterType = ObdaBex.Workspace.Enumerators.ElreVexFilterColumnType.Text
        ElreVexFilterField2.Format = Nothing
        ElreVexFilterField2.LabelWidth = 100
        ElreVexFilterField2.Level = ObdaBex.Workspace.Enumerators.ElreVexFilterLevelType.Level1
        ElreVexFilterField2.NumberDecimals = 0
        ElreVexFilterField2.Visible = True
        ElreVexFilterField2.Width = 150
        ElreVexFilterField3.Caption = "Status"
        ElreVexFilterField3.ChooserCustomDisplayField = "name"
        ElreVexFilterField3.ChooserCustomPrimaryKey = "id"
        ElreVexFilterField3.ChooserCustomQuery = Nothing
        ElreVexFilterField3.ChooserCustomTableName = "Contacting_status"
        ElreVexFilterField3.ChooserDataTable = ObdaBex.Workspace.Enumerators.ElreVexDataTableType.Custom
        ElreVexFilterField3.ChooserDropDownSize = New System.Drawing.Size(0, 0)
        ElreVexFilterField3.ChooserFetchDataOnPopup = True
        ElreVexFilterField3.ChooserShowGridHeader = False
        ElreVexFilterField3.ColumnType = ObdaBex.Database.Types.DatabaseLayerDBType.String
        ElreVexFilterField3.Compare1 = ObdaBex.Workspace.Enumerators.ElreVexFilterCompareType.Equal
        ElreVexFilterField3.Compare2 = ObdaBex.Workspace.Enumerators.ElreVexFilterCompareType.Equal
        ElreVexFilterField3.CustomControl = Nothing
        ElreVexFilterField3.FieldName = "contacting_status_id"
        ElreVexFilterField3.FilterType = ObdaBex.Workspace.Enumerators.ElreVexFilterColumnType.Chooser
        ElreVexFilterField3.Format = Nothing
        ElreVexFilterField3.LabelWidth = 100
        ElreVexFilterField3.Level = ObdaBex.Workspace.Enumerators.ElreVexFilterLevelType.Level1
        ElreVexFilterField3.NumberDecimals = 0
        ElreVexFilterField3.Visible = True
        ElreVexFilterField3.Width = 150
        ElreVexFilterField4.Caption = "Email"
        ElreVexFilterField4.ChooserCustomDisplayField = Nothing
        ElreVexFilterField4.ChooserCustomPrimaryKey = Nothing
        ElreVexFilterField4.ChooserCustomQuery = Nothing
        ElreVexFilterField4.ChooserCustomTableName = Nothing
        ElreVexFilterField4.ChooserDataTable = ObdaBex.Workspace.Enumerators.ElreVexDataTableType.Custom
        ElreVexFilterField4.ChooserDropDownSize = New System.Drawing.Size(0, 0)
        ElreVexFilterField4.ChooserShowGridHeader = False
        ElreVexFilterField4.ColumnType = ObdaBex.Database.Types.DatabaseLayerDBType.String
        ElreVexFilterField4.Compare1 = ObdaBex.Workspace.Enumerators.ElreVexFilterCompareType.Equal
        ElreVexFilterField4.Compare2 = ObdaBex.Workspace.Enumerators.ElreVexFilterCompareType.Equal
        ElreVexFilterField4.CustomControl = Nothing
        ElreVexFilterField4.FieldName = "email"
        ElreVexFilterField4.FilterType = ObdaBex.Workspace.Enumerators.ElreVexFilterColumnType.Text
        ElreVexFilterField4.Format = Nothing
        ElreVexFilterField4.LabelWidth = 100
        ElreVexFilterField4.Level = ObdaBex.Workspace.Enumerators.ElreVexFilterLevelType.Level1
        ElreVexFilterField4.NumberDecimals = 0
        ElreVexFilterField4.Visible = True
        ElreVexFilterField4.Width = 150
        Me.SearchFilter.ElreVexFilterFields.Add(ElreVexFilterField1)
        Me.SearchFilter.ElreVexFilterFields.Add(ElreVexFilterField2)
        Me.SearchFilter.ElreVexFilterFields.Add(ElreVexFilterField3)
        Me.SearchFilter.ElreVexFilterFields.Add(ElreVexFilterField4)
        Me.SearchFilter.ElreVexSearchPanelBorderVisible = False
        Me.SearchFilter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SearchFilter.Location = New System.Drawing.Point(2, 20)
        Me.SearchFilter.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SearchFilter.Name = "SearchFilter"
        Me.SearchFilter.Size = New System.Drawing.Size(1204, 62)
        Me.SearchFilter.TabIndex = 1
        '
        'ViewPopupMenu
        '
        Me.ViewPopupMenu.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_edit, True), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_delete, True), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_create_case, True)})
        Me.ViewPopupMenu.Manager = Me.BM
        Me.ViewPopupMenu.Name = "ViewPopupMenu"
        '
        'frmContactingList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1232, 521)
        Me.Controls.Add(Me.gcContacting)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.ElreVexPanelControl1)
        Me.Controls.Add(Me.StandaloneBarDockControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmContactingList"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Kontaktiranje"
        CType(Me.BM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexPanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexPanelControl1.ResumeLayout(False)
        Me.ElreVexPanelControl1.PerformLayout()
        CType(Me.CaptionImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.gcContacting, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvContacting, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewPopupMenu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents BM As DevExpress.XtraBars.BarManager
    Friend WithEvents menu_contacting As DevExpress.XtraBars.Bar
    Friend WithEvents pb_close As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents pb_new As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_edit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_delete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_create_case As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_print As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents StandaloneBarDockControl1 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents ElreVexPanelControl1 As ObdaBex.Workspace.ElreVexPanelControl
    Friend WithEvents CaptionImage As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents lblCaption As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents ElreVexGridSupportControl1 As GridSupportControl
    Friend WithEvents SearchFilter As ObdaBex.Workspace.ElreVexFilterControl
    Friend WithEvents gcContacting As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvContacting As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ColId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColAddress As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ViewPopupMenu As DevExpress.XtraBars.PopupMenu
    Friend WithEvents pb_menu_edit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_menu_delete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_menu_create_case As DevExpress.XtraBars.BarButtonItem
End Class
