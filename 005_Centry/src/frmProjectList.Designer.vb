<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProjectList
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
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmProjectList))
        Me.BM = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.barBtnClose = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_new = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_edit = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_delete = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_print = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_project_copy = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_documents = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_export_documents = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.popupmenuProjectNew = New DevExpress.XtraBars.BarButtonItem()
        Me.popupmenuProjectEdit = New DevExpress.XtraBars.BarButtonItem()
        Me.popupmenuProjectPrint = New DevExpress.XtraBars.BarButtonItem()
        Me.popupmenuProjectActivate = New DevExpress.XtraBars.BarButtonItem()
        Me.popupmenuProjectDeactivate = New DevExpress.XtraBars.BarButtonItem()
        Me.popupmenuProjectCopy = New DevExpress.XtraBars.BarButtonItem()
        Me.popupmenuProjectDocs = New DevExpress.XtraBars.BarButtonItem()
        Me.popupmenuExportDocuments = New DevExpress.XtraBars.BarButtonItem()
        Me.Grid = New DevExpress.XtraGrid.GridControl()
        Me.View = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridView()
        Me.bandProjekti = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn5 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.ActiveImageEdit = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit()
        Me.BandedGridColumn2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn8 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.bandPartneri = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn4 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn7 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.repItemBtnProjectDocs = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.BandedGridColumn6 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.ElreVexGroupControl1 = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.ElreVexGridSupportControl1 = New Centry.GridSupportControl()
        Me.SearchActive = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.pb_search_clear = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_search = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.ElreVexSpaceLabel1 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel5 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.lblName = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.SearchOrganization = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.SearchPartner = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.SearchName = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.ElreVexSpaceLabel4 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ViewPopUpMenu = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.ElreVexPanelControl1 = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.ElreVexLabelControl4 = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ElreVexPanelControl2 = New ObdaBex.Workspace.ElreVexPanelControl()
        CType(Me.BM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ActiveImageEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.repItemBtnProjectDocs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexGroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexGroupControl1.SuspendLayout()
        CType(Me.SearchActive.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchOrganization.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchPartner.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewPopUpMenu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexPanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexPanelControl1.SuspendLayout()
        CType(Me.ElreVexPanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexPanelControl2.SuspendLayout()
        Me.SuspendLayout()
        '
        'BM
        '
        Me.BM.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar2})
        Me.BM.DockControls.Add(Me.barDockControlTop)
        Me.BM.DockControls.Add(Me.barDockControlBottom)
        Me.BM.DockControls.Add(Me.barDockControlLeft)
        Me.BM.DockControls.Add(Me.barDockControlRight)
        Me.BM.Form = Me
        Me.BM.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.pb_new, Me.pb_edit, Me.pb_delete, Me.pb_print, Me.popupmenuProjectNew, Me.popupmenuProjectEdit, Me.popupmenuProjectPrint, Me.popupmenuProjectActivate, Me.popupmenuProjectDeactivate, Me.popupmenuProjectCopy, Me.pb_project_copy, Me.pb_documents, Me.popupmenuProjectDocs, Me.barBtnClose, Me.pb_export_documents, Me.popupmenuExportDocuments})
        Me.BM.MaxItemId = 16
        '
        'Bar2
        '
        Me.Bar2.BarName = "Tools"
        Me.Bar2.DockCol = 0
        Me.Bar2.DockRow = 0
        Me.Bar2.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar2.FloatLocation = New System.Drawing.Point(56, 136)
        Me.Bar2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.barBtnClose, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_new, True), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_edit), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_delete), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_print, True), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_project_copy, True), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.pb_documents, "", True, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_export_documents)})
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
        Me.barBtnClose.Id = 13
        Me.barBtnClose.Name = "barBtnClose"
        '
        'pb_new
        '
        Me.pb_new.Caption = "Novi projekt"
        Me.pb_new.Glyph = My.Resources.Resources.project_add_32
        Me.pb_new.Id = 0
        Me.pb_new.Name = "pb_new"
        Me.pb_new.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'pb_edit
        '
        Me.pb_edit.Caption = "Ažuriraj projekt"
        Me.pb_edit.Glyph = My.Resources.Resources.project_open_32
        Me.pb_edit.Id = 1
        Me.pb_edit.Name = "pb_edit"
        Me.pb_edit.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'pb_delete
        '
        Me.pb_delete.Caption = "Obriši projekt"
        Me.pb_delete.Glyph = My.Resources.Resources.project_delete_32
        Me.pb_delete.Id = 2
        Me.pb_delete.Name = "pb_delete"
        Me.pb_delete.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'pb_print
        '
        Me.pb_print.Caption = "Ispis"
        Me.pb_print.Glyph = My.Resources.Resources.printer_32
        Me.pb_print.Id = 3
        Me.pb_print.Name = "pb_print"
        Me.pb_print.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'pb_project_copy
        '
        Me.pb_project_copy.Caption = "Kopiraj projekt"
        Me.pb_project_copy.Glyph = My.Resources.Resources.copy_32
        Me.pb_project_copy.Id = 10
        Me.pb_project_copy.Name = "pb_project_copy"
        Me.pb_project_copy.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'pb_documents
        '
        Me.pb_documents.Caption = "Predmeti"
        Me.pb_documents.Glyph = My.Resources.Resources.file_32
        Me.pb_documents.Id = 11
        Me.pb_documents.Name = "pb_documents"
        '
        'pb_export_documents
        '
        Me.pb_export_documents.Caption = "Export predmeta"
        Me.pb_export_documents.Glyph = My.Resources.Resources.export_32
        Me.pb_export_documents.Id = 14
        Me.pb_export_documents.Name = "pb_export_documents"
        Me.pb_export_documents.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(962, 47)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 695)
        Me.barDockControlBottom.Size = New System.Drawing.Size(962, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 47)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 648)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(962, 47)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 648)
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
        Me.popupmenuProjectDocs.Caption = "Predmeti"
        Me.popupmenuProjectDocs.Glyph = My.Resources.Resources.file_16
        Me.popupmenuProjectDocs.Id = 12
        Me.popupmenuProjectDocs.Name = "popupmenuProjectDocs"
        '
        'popupmenuExportDocuments
        '
        Me.popupmenuExportDocuments.Caption = "Export predmeta"
        Me.popupmenuExportDocuments.Glyph = My.Resources.Resources.export_16
        Me.popupmenuExportDocuments.Id = 15
        Me.popupmenuExportDocuments.Name = "popupmenuExportDocuments"
        '
        'Grid
        '
        Me.Grid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Grid.Location = New System.Drawing.Point(0, 166)
        Me.Grid.MainView = Me.View
        Me.Grid.MenuManager = Me.BM
        Me.Grid.Name = "Grid"
        Me.Grid.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ActiveImageEdit, Me.repItemBtnProjectDocs})
        Me.Grid.Size = New System.Drawing.Size(952, 470)
        Me.Grid.TabIndex = 12
        Me.Grid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.View, Me.GridView1})
        '
        'View
        '
        Me.View.Bands.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.bandProjekti, Me.bandPartneri, Me.GridBand1})
        Me.View.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.BandedGridColumn1, Me.BandedGridColumn5, Me.BandedGridColumn2, Me.BandedGridColumn3, Me.BandedGridColumn4, Me.BandedGridColumn7, Me.BandedGridColumn6, Me.BandedGridColumn8})
        Me.View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.View.GridControl = Me.Grid
        Me.View.Name = "View"
        Me.View.OptionsCustomization.AllowFilter = False
        Me.View.OptionsFilter.AllowColumnMRUFilterList = False
        Me.View.OptionsFilter.AllowFilterEditor = False
        Me.View.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.View.OptionsFilter.AllowMRUFilterList = False
        Me.View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.View.OptionsSelection.MultiSelect = True
        Me.View.OptionsView.EnableAppearanceEvenRow = True
        Me.View.OptionsView.EnableAppearanceOddRow = True
        '
        'bandProjekti
        '
        Me.bandProjekti.Caption = "Projekt"
        Me.bandProjekti.Columns.Add(Me.BandedGridColumn5)
        Me.bandProjekti.Columns.Add(Me.BandedGridColumn2)
        Me.bandProjekti.Columns.Add(Me.BandedGridColumn3)
        Me.bandProjekti.Columns.Add(Me.BandedGridColumn8)
        Me.bandProjekti.Columns.Add(Me.BandedGridColumn1)
        Me.bandProjekti.Name = "bandProjekti"
        Me.bandProjekti.VisibleIndex = 0
        Me.bandProjekti.Width = 549
        '
        'BandedGridColumn5
        '
        Me.BandedGridColumn5.Caption = "image"
        Me.BandedGridColumn5.ColumnEdit = Me.ActiveImageEdit
        Me.BandedGridColumn5.FieldName = "active_image"
        Me.BandedGridColumn5.Name = "BandedGridColumn5"
        Me.BandedGridColumn5.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn5.OptionsColumn.AllowMove = False
        Me.BandedGridColumn5.OptionsColumn.FixedWidth = True
        Me.BandedGridColumn5.OptionsColumn.ReadOnly = True
        Me.BandedGridColumn5.OptionsColumn.ShowCaption = False
        Me.BandedGridColumn5.OptionsColumn.ShowInCustomizationForm = False
        Me.BandedGridColumn5.OptionsColumn.ShowInExpressionEditor = False
        Me.BandedGridColumn5.Visible = True
        Me.BandedGridColumn5.Width = 30
        '
        'ActiveImageEdit
        '
        Me.ActiveImageEdit.AllowFocused = False
        Me.ActiveImageEdit.ErrorImage = Nothing
        Me.ActiveImageEdit.InitialImage = Nothing
        Me.ActiveImageEdit.Name = "ActiveImageEdit"
        Me.ActiveImageEdit.ReadOnly = True
        Me.ActiveImageEdit.ShowMenu = False
        '
        'BandedGridColumn2
        '
        Me.BandedGridColumn2.Caption = "Naziv"
        Me.BandedGridColumn2.FieldName = "name"
        Me.BandedGridColumn2.Name = "BandedGridColumn2"
        Me.BandedGridColumn2.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn2.OptionsColumn.ReadOnly = True
        Me.BandedGridColumn2.Visible = True
        Me.BandedGridColumn2.Width = 244
        '
        'BandedGridColumn3
        '
        Me.BandedGridColumn3.Caption = "Opis"
        Me.BandedGridColumn3.FieldName = "description"
        Me.BandedGridColumn3.Name = "BandedGridColumn3"
        Me.BandedGridColumn3.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn3.OptionsColumn.ReadOnly = True
        Me.BandedGridColumn3.Visible = True
        Me.BandedGridColumn3.Width = 175
        '
        'BandedGridColumn8
        '
        Me.BandedGridColumn8.Caption = "Organizacija"
        Me.BandedGridColumn8.FieldName = "organization_name"
        Me.BandedGridColumn8.Name = "BandedGridColumn8"
        Me.BandedGridColumn8.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn8.OptionsColumn.ReadOnly = True
        Me.BandedGridColumn8.Visible = True
        Me.BandedGridColumn8.Width = 100
        '
        'BandedGridColumn1
        '
        Me.BandedGridColumn1.Caption = "id"
        Me.BandedGridColumn1.FieldName = "id"
        Me.BandedGridColumn1.Name = "BandedGridColumn1"
        Me.BandedGridColumn1.OptionsColumn.AllowEdit = False
        '
        'bandPartneri
        '
        Me.bandPartneri.Caption = "Partner"
        Me.bandPartneri.Columns.Add(Me.BandedGridColumn4)
        Me.bandPartneri.Name = "bandPartneri"
        Me.bandPartneri.VisibleIndex = 1
        Me.bandPartneri.Width = 303
        '
        'BandedGridColumn4
        '
        Me.BandedGridColumn4.Caption = "Naziv"
        Me.BandedGridColumn4.FieldName = "partner_name"
        Me.BandedGridColumn4.Name = "BandedGridColumn4"
        Me.BandedGridColumn4.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn4.OptionsColumn.ReadOnly = True
        Me.BandedGridColumn4.Visible = True
        Me.BandedGridColumn4.Width = 303
        '
        'GridBand1
        '
        Me.GridBand1.Caption = "gridBand1"
        Me.GridBand1.Columns.Add(Me.BandedGridColumn7)
        Me.GridBand1.Name = "GridBand1"
        Me.GridBand1.OptionsBand.ShowCaption = False
        Me.GridBand1.VisibleIndex = 2
        Me.GridBand1.Width = 82
        '
        'BandedGridColumn7
        '
        Me.BandedGridColumn7.Caption = "Predmeti"
        Me.BandedGridColumn7.ColumnEdit = Me.repItemBtnProjectDocs
        Me.BandedGridColumn7.Name = "BandedGridColumn7"
        Me.BandedGridColumn7.OptionsColumn.ShowCaption = False
        Me.BandedGridColumn7.Visible = True
        Me.BandedGridColumn7.Width = 82
        '
        'repItemBtnProjectDocs
        '
        Me.repItemBtnProjectDocs.AutoHeight = False
        Me.repItemBtnProjectDocs.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "Predmeti", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.Default, My.Resources.Resources.file_16, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject3, "", Nothing, Nothing, True)})
        Me.repItemBtnProjectDocs.Name = "repItemBtnProjectDocs"
        Me.repItemBtnProjectDocs.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'BandedGridColumn6
        '
        Me.BandedGridColumn6.Caption = "eID"
        Me.BandedGridColumn6.FieldName = "partner_id"
        Me.BandedGridColumn6.Name = "BandedGridColumn6"
        '
        'GridView1
        '
        Me.GridView1.GridControl = Me.Grid
        Me.GridView1.Name = "GridView1"
        '
        'ElreVexGroupControl1
        '
        Me.ElreVexGroupControl1.Controls.Add(Me.ElreVexGridSupportControl1)
        Me.ElreVexGroupControl1.Controls.Add(Me.SearchActive)
        Me.ElreVexGroupControl1.Controls.Add(Me.pb_search_clear)
        Me.ElreVexGroupControl1.Controls.Add(Me.pb_search)
        Me.ElreVexGroupControl1.Controls.Add(Me.ElreVexSpaceLabel1)
        Me.ElreVexGroupControl1.Controls.Add(Me.ElreVexSpaceLabel5)
        Me.ElreVexGroupControl1.Controls.Add(Me.lblName)
        Me.ElreVexGroupControl1.Controls.Add(Me.SearchOrganization)
        Me.ElreVexGroupControl1.Controls.Add(Me.SearchPartner)
        Me.ElreVexGroupControl1.Controls.Add(Me.SearchName)
        Me.ElreVexGroupControl1.Controls.Add(Me.ElreVexSpaceLabel4)
        Me.ElreVexGroupControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.ElreVexGroupControl1.Location = New System.Drawing.Point(0, 46)
        Me.ElreVexGroupControl1.Name = "ElreVexGroupControl1"
        Me.ElreVexGroupControl1.Padding = New System.Windows.Forms.Padding(5)
        Me.ElreVexGroupControl1.Size = New System.Drawing.Size(952, 115)
        Me.ElreVexGroupControl1.TabIndex = 26
        Me.ElreVexGroupControl1.Text = "Pretraga"
        '
        'ElreVexGridSupportControl1
        '
        Me.ElreVexGridSupportControl1.AllowFocus = False
        Me.ElreVexGridSupportControl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ElreVexGridSupportControl1.ElreVexGridSource = Me.Grid
        Me.ElreVexGridSupportControl1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ElreVexGridSupportControl1.Image = CType(resources.GetObject("ElreVexGridSupportControl1.Image"), System.Drawing.Image)
        Me.ElreVexGridSupportControl1.Location = New System.Drawing.Point(880, 86)
        Me.ElreVexGridSupportControl1.MenuManager = Me.BM
        Me.ElreVexGridSupportControl1.Name = "ElreVexGridSupportControl1"
        Me.ElreVexGridSupportControl1.Size = New System.Drawing.Size(62, 23)
        Me.ElreVexGridSupportControl1.TabIndex = 20
        '
        'SearchActive
        '
        Me.SearchActive.Location = New System.Drawing.Point(575, 35)
        Me.SearchActive.MenuManager = Me.BM
        Me.SearchActive.Name = "SearchActive"
        Me.SearchActive.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SearchActive.Size = New System.Drawing.Size(90, 20)
        Me.SearchActive.TabIndex = 19
        '
        'pb_search_clear
        '
        Me.pb_search_clear.AllowFocus = False
        Me.pb_search_clear.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_search_clear.Location = New System.Drawing.Point(105, 86)
        Me.pb_search_clear.Name = "pb_search_clear"
        Me.pb_search_clear.Size = New System.Drawing.Size(89, 23)
        Me.pb_search_clear.TabIndex = 17
        Me.pb_search_clear.Text = "Očisti uvjete"
        '
        'pb_search
        '
        Me.pb_search.AllowFocus = False
        Me.pb_search.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_search.Image = My.Resources.Resources.search_16
        Me.pb_search.Location = New System.Drawing.Point(10, 86)
        Me.pb_search.Name = "pb_search"
        Me.pb_search.Size = New System.Drawing.Size(89, 23)
        Me.pb_search.TabIndex = 18
        Me.pb_search.Text = "Traži"
        '
        'ElreVexSpaceLabel1
        '
        Me.ElreVexSpaceLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.ElreVexSpaceLabel1.FillEmptySpace = True
        Me.ElreVexSpaceLabel1.Location = New System.Drawing.Point(10, 63)
        Me.ElreVexSpaceLabel1.Name = "ElreVexSpaceLabel1"
        Me.ElreVexSpaceLabel1.Size = New System.Drawing.Size(77, 13)
        Me.ElreVexSpaceLabel1.TabIndex = 13
        Me.ElreVexSpaceLabel1.Text = "Organizacija"
        '
        'ElreVexSpaceLabel5
        '
        Me.ElreVexSpaceLabel5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.ElreVexSpaceLabel5.FillEmptySpace = True
        Me.ElreVexSpaceLabel5.Location = New System.Drawing.Point(232, 38)
        Me.ElreVexSpaceLabel5.Name = "ElreVexSpaceLabel5"
        Me.ElreVexSpaceLabel5.Size = New System.Drawing.Size(94, 13)
        Me.ElreVexSpaceLabel5.TabIndex = 13
        Me.ElreVexSpaceLabel5.Text = "Partner"
        '
        'lblName
        '
        Me.lblName.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblName.FillEmptySpace = True
        Me.lblName.Location = New System.Drawing.Point(10, 38)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(77, 13)
        Me.lblName.TabIndex = 14
        Me.lblName.Text = "Naziv"
        '
        'SearchOrganization
        '
        Me.SearchOrganization.EnterMoveNextControl = True
        Me.SearchOrganization.Location = New System.Drawing.Point(93, 60)
        Me.SearchOrganization.Name = "SearchOrganization"
        Me.SearchOrganization.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SearchOrganization.Properties.Appearance.Options.UseFont = True
        Me.SearchOrganization.Properties.MaxLength = 200
        Me.SearchOrganization.Size = New System.Drawing.Size(122, 20)
        Me.SearchOrganization.TabIndex = 12
        '
        'SearchPartner
        '
        Me.SearchPartner.EnterMoveNextControl = True
        Me.SearchPartner.Location = New System.Drawing.Point(332, 35)
        Me.SearchPartner.Name = "SearchPartner"
        Me.SearchPartner.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SearchPartner.Properties.Appearance.Options.UseFont = True
        Me.SearchPartner.Properties.MaxLength = 200
        Me.SearchPartner.Size = New System.Drawing.Size(130, 20)
        Me.SearchPartner.TabIndex = 12
        '
        'SearchName
        '
        Me.SearchName.EnterMoveNextControl = True
        Me.SearchName.Location = New System.Drawing.Point(93, 35)
        Me.SearchName.Name = "SearchName"
        Me.SearchName.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SearchName.Properties.Appearance.Options.UseFont = True
        Me.SearchName.Properties.MaxLength = 200
        Me.SearchName.Size = New System.Drawing.Size(122, 20)
        Me.SearchName.TabIndex = 15
        '
        'ElreVexSpaceLabel4
        '
        Me.ElreVexSpaceLabel4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.ElreVexSpaceLabel4.FillEmptySpace = True
        Me.ElreVexSpaceLabel4.Location = New System.Drawing.Point(477, 38)
        Me.ElreVexSpaceLabel4.Name = "ElreVexSpaceLabel4"
        Me.ElreVexSpaceLabel4.Size = New System.Drawing.Size(92, 13)
        Me.ElreVexSpaceLabel4.TabIndex = 16
        Me.ElreVexSpaceLabel4.Text = "Aktivan"
        '
        'ViewPopUpMenu
        '
        Me.ViewPopUpMenu.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.popupmenuProjectNew), New DevExpress.XtraBars.LinkPersistInfo(Me.popupmenuProjectEdit), New DevExpress.XtraBars.LinkPersistInfo(Me.popupmenuProjectPrint, True), New DevExpress.XtraBars.LinkPersistInfo(Me.popupmenuProjectActivate, True), New DevExpress.XtraBars.LinkPersistInfo(Me.popupmenuProjectDeactivate), New DevExpress.XtraBars.LinkPersistInfo(Me.popupmenuProjectCopy, True), New DevExpress.XtraBars.LinkPersistInfo(Me.popupmenuProjectDocs, True), New DevExpress.XtraBars.LinkPersistInfo(Me.popupmenuExportDocuments)})
        Me.ViewPopUpMenu.Manager = Me.BM
        Me.ViewPopUpMenu.Name = "ViewPopUpMenu"
        '
        'ElreVexPanelControl1
        '
        Me.ElreVexPanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ElreVexPanelControl1.Controls.Add(Me.ElreVexLabelControl4)
        Me.ElreVexPanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.ElreVexPanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.ElreVexPanelControl1.Name = "ElreVexPanelControl1"
        Me.ElreVexPanelControl1.Size = New System.Drawing.Size(952, 46)
        Me.ElreVexPanelControl1.TabIndex = 211
        '
        'ElreVexLabelControl4
        '
        Me.ElreVexLabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ElreVexLabelControl4.Location = New System.Drawing.Point(7, 6)
        Me.ElreVexLabelControl4.Name = "ElreVexLabelControl4"
        Me.ElreVexLabelControl4.Size = New System.Drawing.Size(90, 33)
        Me.ElreVexLabelControl4.TabIndex = 209
        Me.ElreVexLabelControl4.Text = "Projekti"
        '
        'Panel1
        '
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 161)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(952, 5)
        Me.Panel1.TabIndex = 212
        '
        'ElreVexPanelControl2
        '
        Me.ElreVexPanelControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ElreVexPanelControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ElreVexPanelControl2.Controls.Add(Me.Grid)
        Me.ElreVexPanelControl2.Controls.Add(Me.Panel1)
        Me.ElreVexPanelControl2.Controls.Add(Me.ElreVexGroupControl1)
        Me.ElreVexPanelControl2.Controls.Add(Me.ElreVexPanelControl1)
        Me.ElreVexPanelControl2.Location = New System.Drawing.Point(5, 47)
        Me.ElreVexPanelControl2.Name = "ElreVexPanelControl2"
        Me.ElreVexPanelControl2.Size = New System.Drawing.Size(952, 636)
        Me.ElreVexPanelControl2.TabIndex = 217
        '
        'frmProjectList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(962, 695)
        Me.Controls.Add(Me.ElreVexPanelControl2)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmProjectList"
        Me.Text = "Projekti"
        CType(Me.BM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ActiveImageEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.repItemBtnProjectDocs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexGroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexGroupControl1.ResumeLayout(False)
        CType(Me.SearchActive.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchOrganization.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchPartner.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewPopUpMenu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexPanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexPanelControl1.ResumeLayout(False)
        Me.ElreVexPanelControl1.PerformLayout()
        CType(Me.ElreVexPanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexPanelControl2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BM As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents pb_new As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_edit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_delete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_print As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents Grid As DevExpress.XtraGrid.GridControl
    Friend WithEvents View As DevExpress.XtraGrid.Views.BandedGrid.BandedGridView
    Friend WithEvents BandedGridColumn1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents BandedGridColumn2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn4 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn6 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents ElreVexGroupControl1 As ObdaBex.Workspace.ElreVexGroupControl
    Friend WithEvents ViewPopUpMenu As DevExpress.XtraBars.PopupMenu
    Friend WithEvents popupmenuProjectNew As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents popupmenuProjectEdit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents popupmenuProjectPrint As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents popupmenuProjectActivate As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents popupmenuProjectDeactivate As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BandedGridColumn5 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents ActiveImageEdit As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
    Friend WithEvents popupmenuProjectCopy As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_project_copy As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_documents As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents popupmenuProjectDocs As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BandedGridColumn7 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents repItemBtnProjectDocs As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents barBtnClose As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ElreVexPanelControl1 As ObdaBex.Workspace.ElreVexPanelControl
    Friend WithEvents ElreVexLabelControl4 As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ElreVexPanelControl2 As ObdaBex.Workspace.ElreVexPanelControl
    Friend WithEvents pb_search_clear As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_search As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents ElreVexSpaceLabel5 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents lblName As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents SearchPartner As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents SearchName As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents ElreVexSpaceLabel4 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents SearchActive As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ElreVexGridSupportControl1 As Centry.GridSupportControl
    Friend WithEvents pb_export_documents As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents popupmenuExportDocuments As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bandProjekti As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents BandedGridColumn8 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents bandPartneri As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents ElreVexSpaceLabel1 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents SearchOrganization As ObdaBex.Workspace.ElreVexTextEdit

End Class
