<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPersonList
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPersonList))
        Me.BM = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.barBtnClose = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_new = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_edit = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_delete = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_print = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.contextMenuNew = New DevExpress.XtraBars.BarButtonItem()
        Me.contextMenuEdit = New DevExpress.XtraBars.BarButtonItem()
        Me.contextMenuStatusPrint = New DevExpress.XtraBars.BarButtonItem()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ImagePictureEdit = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Grid = New DevExpress.XtraGrid.GridControl()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ElreVexGroupControl1 = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.SearchPersonBehavior = New Centry.ChooserControl()
        Me.SearchCity = New Centry.ChooserControl()
        Me.SearchImportanceStatus = New Centry.ChooserControl()
        Me.SearchDebtorStatus = New Centry.ChooserControl()
        Me.SearchResidenceCity = New Centry.ChooserControl()
        Me.ElreVexSpaceLabel4 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel7 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel8 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel9 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel6 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.SearchContact = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.ElreVexSpaceLabel5 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.SearchOIB = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.labelOIB = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.SearchMBG = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.ElreVexSpaceLabel3 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexGridSupportControl1 = New Centry.GridSupportControl()
        Me.DataCheckRequested = New ObdaBex.Workspace.ElreVexCheckEdit()
        Me.SearchAll = New ObdaBex.Workspace.ElreVexCheckEdit()
        Me.pb_clear = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_search = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.SearchCase = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.ElreVexSpaceLabel2 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.SearchName = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.ElreVexSpaceLabel1 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.viewPopUpMenu = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.ElreVexPanelControl1 = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.CaptionImage = New DevExpress.XtraEditors.PictureEdit()
        Me.lblCaption = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.ElreVexPanelControl2 = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.ElreVexSplitContainerControl1 = New ObdaBex.Workspace.ElreVexSplitContainerControl()
        Me.ElreVexGroupControl2 = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.PersonCaseGroup = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.PersonCase = New Centry.PersonCaseControl()
        CType(Me.BM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImagePictureEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexGroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexGroupControl1.SuspendLayout()
        CType(Me.SearchContact.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchOIB.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchMBG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataCheckRequested.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchAll.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchCase.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.viewPopUpMenu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexPanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexPanelControl1.SuspendLayout()
        CType(Me.CaptionImage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexPanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexPanelControl2.SuspendLayout()
        CType(Me.ElreVexSplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexSplitContainerControl1.SuspendLayout()
        CType(Me.ElreVexGroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexGroupControl2.SuspendLayout()
        CType(Me.PersonCaseGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PersonCaseGroup.SuspendLayout()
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
        Me.BM.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.pb_new, Me.pb_edit, Me.pb_delete, Me.pb_print, Me.contextMenuNew, Me.contextMenuEdit, Me.contextMenuStatusPrint, Me.barBtnClose})
        Me.BM.MaxItemId = 8
        '
        'Bar2
        '
        Me.Bar2.BarName = "Tools"
        Me.Bar2.DockCol = 0
        Me.Bar2.DockRow = 0
        Me.Bar2.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar2.FloatLocation = New System.Drawing.Point(56, 136)
        Me.Bar2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.barBtnClose, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_new, True), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_edit), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_delete), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_print, True)})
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
        Me.barBtnClose.Glyph = Global.Centry.My.Resources.Resources.exit_32
        Me.barBtnClose.Id = 7
        Me.barBtnClose.Name = "barBtnClose"
        '
        'pb_new
        '
        Me.pb_new.Caption = "Nova osoba"
        Me.pb_new.Glyph = Global.Centry.My.Resources.Resources.star_yellow_add_32
        Me.pb_new.Id = 0
        Me.pb_new.Name = "pb_new"
        Me.pb_new.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'pb_edit
        '
        Me.pb_edit.Caption = "Ažuriraj osobu"
        Me.pb_edit.Glyph = Global.Centry.My.Resources.Resources.star_yellow_edit_32
        Me.pb_edit.Id = 1
        Me.pb_edit.Name = "pb_edit"
        Me.pb_edit.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'pb_delete
        '
        Me.pb_delete.Caption = "Obriši osobu"
        Me.pb_delete.Glyph = Global.Centry.My.Resources.Resources.star_yellow_delete_32
        Me.pb_delete.Id = 2
        Me.pb_delete.Name = "pb_delete"
        Me.pb_delete.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'pb_print
        '
        Me.pb_print.Caption = "Ispis"
        Me.pb_print.Glyph = Global.Centry.My.Resources.Resources.printer_32
        Me.pb_print.Id = 3
        Me.pb_print.Name = "pb_print"
        Me.pb_print.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(1234, 47)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 619)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1234, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 47)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 572)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1234, 47)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 572)
        '
        'contextMenuNew
        '
        Me.contextMenuNew.Caption = "Nova osoba"
        Me.contextMenuNew.Glyph = Global.Centry.My.Resources.Resources.star_yellow_add_16
        Me.contextMenuNew.Id = 4
        Me.contextMenuNew.Name = "contextMenuNew"
        '
        'contextMenuEdit
        '
        Me.contextMenuEdit.Caption = "Ažuriraj osobu"
        Me.contextMenuEdit.Glyph = Global.Centry.My.Resources.Resources.star_yellow_edit_16
        Me.contextMenuEdit.Id = 5
        Me.contextMenuEdit.Name = "contextMenuEdit"
        '
        'contextMenuStatusPrint
        '
        Me.contextMenuStatusPrint.Caption = "Ispis"
        Me.contextMenuStatusPrint.Glyph = Global.Centry.My.Resources.Resources.printer_16
        Me.contextMenuStatusPrint.Id = 6
        Me.contextMenuStatusPrint.Name = "contextMenuStatusPrint"
        Me.contextMenuStatusPrint.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Adresa"
        Me.GridColumn2.FieldName = "address"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 2
        Me.GridColumn2.Width = 180
        '
        'View
        '
        Me.View.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn3, Me.GridColumn7, Me.GridColumn1, Me.GridColumn2, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6})
        Me.View.DetailTabHeaderLocation = DevExpress.XtraTab.TabHeaderLocation.Bottom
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
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "id"
        Me.GridColumn3.FieldName = "id"
        Me.GridColumn3.Name = "GridColumn3"
        '
        'GridColumn7
        '
        Me.GridColumn7.ColumnEdit = Me.ImagePictureEdit
        Me.GridColumn7.FieldName = "image"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.OptionsColumn.AllowEdit = False
        Me.GridColumn7.OptionsColumn.FixedWidth = True
        Me.GridColumn7.OptionsColumn.ReadOnly = True
        Me.GridColumn7.OptionsColumn.ShowCaption = False
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 0
        Me.GridColumn7.Width = 30
        '
        'ImagePictureEdit
        '
        Me.ImagePictureEdit.Name = "ImagePictureEdit"
        Me.ImagePictureEdit.NullText = " "
        Me.ImagePictureEdit.PictureStoreMode = DevExpress.XtraEditors.Controls.PictureStoreMode.Image
        Me.ImagePictureEdit.ReadOnly = True
        Me.ImagePictureEdit.ShowMenu = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Naziv"
        Me.GridColumn1.FieldName = "name"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 1
        Me.GridColumn1.Width = 200
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Pošta"
        Me.GridColumn4.FieldName = "city_zip"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 3
        Me.GridColumn4.Width = 80
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Mjesto"
        Me.GridColumn5.FieldName = "city_name"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 4
        Me.GridColumn5.Width = 160
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Telefon"
        Me.GridColumn6.FieldName = "phone_preview"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 5
        Me.GridColumn6.Width = 150
        '
        'Grid
        '
        Me.Grid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Grid.Location = New System.Drawing.Point(2, 20)
        Me.Grid.MainView = Me.View
        Me.Grid.Name = "Grid"
        Me.Grid.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ImagePictureEdit})
        Me.Grid.Size = New System.Drawing.Size(812, 317)
        Me.Grid.TabIndex = 12
        Me.Grid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.View})
        '
        'Panel1
        '
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 217)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1224, 5)
        Me.Panel1.TabIndex = 212
        '
        'ElreVexGroupControl1
        '
        Me.ElreVexGroupControl1.Controls.Add(Me.SearchPersonBehavior)
        Me.ElreVexGroupControl1.Controls.Add(Me.SearchCity)
        Me.ElreVexGroupControl1.Controls.Add(Me.SearchImportanceStatus)
        Me.ElreVexGroupControl1.Controls.Add(Me.SearchDebtorStatus)
        Me.ElreVexGroupControl1.Controls.Add(Me.SearchResidenceCity)
        Me.ElreVexGroupControl1.Controls.Add(Me.ElreVexSpaceLabel4)
        Me.ElreVexGroupControl1.Controls.Add(Me.ElreVexSpaceLabel7)
        Me.ElreVexGroupControl1.Controls.Add(Me.ElreVexSpaceLabel8)
        Me.ElreVexGroupControl1.Controls.Add(Me.ElreVexSpaceLabel9)
        Me.ElreVexGroupControl1.Controls.Add(Me.ElreVexSpaceLabel6)
        Me.ElreVexGroupControl1.Controls.Add(Me.SearchContact)
        Me.ElreVexGroupControl1.Controls.Add(Me.ElreVexSpaceLabel5)
        Me.ElreVexGroupControl1.Controls.Add(Me.SearchOIB)
        Me.ElreVexGroupControl1.Controls.Add(Me.labelOIB)
        Me.ElreVexGroupControl1.Controls.Add(Me.SearchMBG)
        Me.ElreVexGroupControl1.Controls.Add(Me.ElreVexSpaceLabel3)
        Me.ElreVexGroupControl1.Controls.Add(Me.ElreVexGridSupportControl1)
        Me.ElreVexGroupControl1.Controls.Add(Me.DataCheckRequested)
        Me.ElreVexGroupControl1.Controls.Add(Me.SearchAll)
        Me.ElreVexGroupControl1.Controls.Add(Me.pb_clear)
        Me.ElreVexGroupControl1.Controls.Add(Me.pb_search)
        Me.ElreVexGroupControl1.Controls.Add(Me.SearchCase)
        Me.ElreVexGroupControl1.Controls.Add(Me.ElreVexSpaceLabel2)
        Me.ElreVexGroupControl1.Controls.Add(Me.SearchName)
        Me.ElreVexGroupControl1.Controls.Add(Me.ElreVexSpaceLabel1)
        Me.ElreVexGroupControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.ElreVexGroupControl1.Location = New System.Drawing.Point(0, 56)
        Me.ElreVexGroupControl1.Name = "ElreVexGroupControl1"
        Me.ElreVexGroupControl1.Padding = New System.Windows.Forms.Padding(5)
        Me.ElreVexGroupControl1.Size = New System.Drawing.Size(1224, 161)
        Me.ElreVexGroupControl1.TabIndex = 24
        Me.ElreVexGroupControl1.Text = "Pretraga"
        '
        'SearchPersonBehavior
        '
        Me.SearchPersonBehavior.CentryAddNewAllowed = False
        Me.SearchPersonBehavior.CentryAutoFetchDataOnPopup = True
        Me.SearchPersonBehavior.CentryDataObjectType = mdlEnumerators.DataObjectType.PersonBehavior
        Me.SearchPersonBehavior.CentryEnabledEntry = True
        Me.SearchPersonBehavior.CentryEnabledFinder = True
        Me.SearchPersonBehavior.CentryReadOnly = False
        Me.SearchPersonBehavior.CentryReadOnlyShowLabel = False
        Me.SearchPersonBehavior.CentryRemoveAllowed = True
        Me.SearchPersonBehavior.CentryShowOnlyButton = False
        Me.SearchPersonBehavior.CentryWhere = ""
        Me.SearchPersonBehavior.ID = Nothing
        Me.SearchPersonBehavior.IDArray = CType(resources.GetObject("SearchPersonBehavior.IDArray"), System.Collections.Generic.List(Of Long))
        Me.SearchPersonBehavior.Location = New System.Drawing.Point(732, 99)
        Me.SearchPersonBehavior.MultiSelect = False
        Me.SearchPersonBehavior.Name = "SearchPersonBehavior"
        Me.SearchPersonBehavior.Size = New System.Drawing.Size(151, 20)
        Me.SearchPersonBehavior.TabIndex = 126
        '
        'SearchCity
        '
        Me.SearchCity.CentryAddNewAllowed = False
        Me.SearchCity.CentryAutoFetchDataOnPopup = True
        Me.SearchCity.CentryDataObjectType = mdlEnumerators.DataObjectType.City
        Me.SearchCity.CentryEnabledEntry = True
        Me.SearchCity.CentryEnabledFinder = True
        Me.SearchCity.CentryReadOnly = False
        Me.SearchCity.CentryReadOnlyShowLabel = False
        Me.SearchCity.CentryRemoveAllowed = True
        Me.SearchCity.CentryShowOnlyButton = False
        Me.SearchCity.CentryWhere = ""
        Me.SearchCity.ID = Nothing
        Me.SearchCity.IDArray = CType(resources.GetObject("SearchCity.IDArray"), System.Collections.Generic.List(Of Long))
        Me.SearchCity.Location = New System.Drawing.Point(1046, 73)
        Me.SearchCity.MultiSelect = False
        Me.SearchCity.Name = "SearchCity"
        Me.SearchCity.Size = New System.Drawing.Size(165, 20)
        Me.SearchCity.TabIndex = 125
        '
        'SearchImportanceStatus
        '
        Me.SearchImportanceStatus.CentryAddNewAllowed = False
        Me.SearchImportanceStatus.CentryAutoFetchDataOnPopup = True
        Me.SearchImportanceStatus.CentryDataObjectType = mdlEnumerators.DataObjectType.ImportanceStatus
        Me.SearchImportanceStatus.CentryEnabledEntry = True
        Me.SearchImportanceStatus.CentryEnabledFinder = True
        Me.SearchImportanceStatus.CentryReadOnly = False
        Me.SearchImportanceStatus.CentryReadOnlyShowLabel = False
        Me.SearchImportanceStatus.CentryRemoveAllowed = True
        Me.SearchImportanceStatus.CentryShowOnlyButton = False
        Me.SearchImportanceStatus.CentryWhere = ""
        Me.SearchImportanceStatus.ID = Nothing
        Me.SearchImportanceStatus.IDArray = CType(resources.GetObject("SearchImportanceStatus.IDArray"), System.Collections.Generic.List(Of Long))
        Me.SearchImportanceStatus.Location = New System.Drawing.Point(1046, 99)
        Me.SearchImportanceStatus.MultiSelect = False
        Me.SearchImportanceStatus.Name = "SearchImportanceStatus"
        Me.SearchImportanceStatus.Size = New System.Drawing.Size(165, 20)
        Me.SearchImportanceStatus.TabIndex = 124
        '
        'SearchDebtorStatus
        '
        Me.SearchDebtorStatus.CentryAddNewAllowed = False
        Me.SearchDebtorStatus.CentryAutoFetchDataOnPopup = True
        Me.SearchDebtorStatus.CentryDataObjectType = mdlEnumerators.DataObjectType.DebtorStatus
        Me.SearchDebtorStatus.CentryEnabledEntry = True
        Me.SearchDebtorStatus.CentryEnabledFinder = True
        Me.SearchDebtorStatus.CentryReadOnly = False
        Me.SearchDebtorStatus.CentryReadOnlyShowLabel = False
        Me.SearchDebtorStatus.CentryRemoveAllowed = True
        Me.SearchDebtorStatus.CentryShowOnlyButton = False
        Me.SearchDebtorStatus.CentryWhere = ""
        Me.SearchDebtorStatus.ID = Nothing
        Me.SearchDebtorStatus.IDArray = CType(resources.GetObject("SearchDebtorStatus.IDArray"), System.Collections.Generic.List(Of Long))
        Me.SearchDebtorStatus.Location = New System.Drawing.Point(438, 99)
        Me.SearchDebtorStatus.MultiSelect = False
        Me.SearchDebtorStatus.Name = "SearchDebtorStatus"
        Me.SearchDebtorStatus.Size = New System.Drawing.Size(151, 20)
        Me.SearchDebtorStatus.TabIndex = 122
        '
        'SearchResidenceCity
        '
        Me.SearchResidenceCity.CentryAddNewAllowed = False
        Me.SearchResidenceCity.CentryAutoFetchDataOnPopup = True
        Me.SearchResidenceCity.CentryDataObjectType = mdlEnumerators.DataObjectType.City
        Me.SearchResidenceCity.CentryEnabledEntry = True
        Me.SearchResidenceCity.CentryEnabledFinder = True
        Me.SearchResidenceCity.CentryReadOnly = False
        Me.SearchResidenceCity.CentryReadOnlyShowLabel = False
        Me.SearchResidenceCity.CentryRemoveAllowed = True
        Me.SearchResidenceCity.CentryShowOnlyButton = False
        Me.SearchResidenceCity.CentryWhere = ""
        Me.SearchResidenceCity.ID = Nothing
        Me.SearchResidenceCity.IDArray = CType(resources.GetObject("SearchResidenceCity.IDArray"), System.Collections.Generic.List(Of Long))
        Me.SearchResidenceCity.Location = New System.Drawing.Point(147, 99)
        Me.SearchResidenceCity.MultiSelect = False
        Me.SearchResidenceCity.Name = "SearchResidenceCity"
        Me.SearchResidenceCity.Size = New System.Drawing.Size(156, 20)
        Me.SearchResidenceCity.TabIndex = 121
        '
        'ElreVexSpaceLabel4
        '
        Me.ElreVexSpaceLabel4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel4.FillEmptySpace = True
        Me.ElreVexSpaceLabel4.Location = New System.Drawing.Point(907, 103)
        Me.ElreVexSpaceLabel4.Name = "ElreVexSpaceLabel4"
        Me.ElreVexSpaceLabel4.Size = New System.Drawing.Size(133, 13)
        Me.ElreVexSpaceLabel4.TabIndex = 119
        Me.ElreVexSpaceLabel4.Text = "Važnost"
        '
        'ElreVexSpaceLabel7
        '
        Me.ElreVexSpaceLabel7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel7.FillEmptySpace = True
        Me.ElreVexSpaceLabel7.Location = New System.Drawing.Point(613, 103)
        Me.ElreVexSpaceLabel7.Name = "ElreVexSpaceLabel7"
        Me.ElreVexSpaceLabel7.Size = New System.Drawing.Size(113, 13)
        Me.ElreVexSpaceLabel7.TabIndex = 117
        Me.ElreVexSpaceLabel7.Text = "Ponašanje"
        '
        'ElreVexSpaceLabel8
        '
        Me.ElreVexSpaceLabel8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel8.FillEmptySpace = True
        Me.ElreVexSpaceLabel8.Location = New System.Drawing.Point(322, 103)
        Me.ElreVexSpaceLabel8.Name = "ElreVexSpaceLabel8"
        Me.ElreVexSpaceLabel8.Size = New System.Drawing.Size(109, 13)
        Me.ElreVexSpaceLabel8.TabIndex = 115
        Me.ElreVexSpaceLabel8.Text = "Status"
        '
        'ElreVexSpaceLabel9
        '
        Me.ElreVexSpaceLabel9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel9.FillEmptySpace = True
        Me.ElreVexSpaceLabel9.Location = New System.Drawing.Point(10, 103)
        Me.ElreVexSpaceLabel9.Name = "ElreVexSpaceLabel9"
        Me.ElreVexSpaceLabel9.Size = New System.Drawing.Size(126, 13)
        Me.ElreVexSpaceLabel9.TabIndex = 113
        Me.ElreVexSpaceLabel9.Text = "Mjesto prebivališta"
        '
        'ElreVexSpaceLabel6
        '
        Me.ElreVexSpaceLabel6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel6.FillEmptySpace = True
        Me.ElreVexSpaceLabel6.Location = New System.Drawing.Point(907, 76)
        Me.ElreVexSpaceLabel6.Name = "ElreVexSpaceLabel6"
        Me.ElreVexSpaceLabel6.Size = New System.Drawing.Size(133, 13)
        Me.ElreVexSpaceLabel6.TabIndex = 111
        Me.ElreVexSpaceLabel6.Text = "Mjesto stanovanja"
        '
        'SearchContact
        '
        Me.SearchContact.Location = New System.Drawing.Point(732, 73)
        Me.SearchContact.Name = "SearchContact"
        Me.SearchContact.Size = New System.Drawing.Size(151, 20)
        Me.SearchContact.TabIndex = 110
        '
        'ElreVexSpaceLabel5
        '
        Me.ElreVexSpaceLabel5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel5.FillEmptySpace = True
        Me.ElreVexSpaceLabel5.Location = New System.Drawing.Point(613, 76)
        Me.ElreVexSpaceLabel5.Name = "ElreVexSpaceLabel5"
        Me.ElreVexSpaceLabel5.Size = New System.Drawing.Size(113, 13)
        Me.ElreVexSpaceLabel5.TabIndex = 109
        Me.ElreVexSpaceLabel5.Text = "Kontakt"
        '
        'SearchOIB
        '
        Me.SearchOIB.Location = New System.Drawing.Point(438, 73)
        Me.SearchOIB.Name = "SearchOIB"
        Me.SearchOIB.Size = New System.Drawing.Size(151, 20)
        Me.SearchOIB.TabIndex = 108
        '
        'labelOIB
        '
        Me.labelOIB.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.labelOIB.FillEmptySpace = True
        Me.labelOIB.Location = New System.Drawing.Point(322, 76)
        Me.labelOIB.Name = "labelOIB"
        Me.labelOIB.Size = New System.Drawing.Size(109, 13)
        Me.labelOIB.TabIndex = 107
        Me.labelOIB.Text = "OIB"
        '
        'SearchMBG
        '
        Me.SearchMBG.Location = New System.Drawing.Point(147, 73)
        Me.SearchMBG.Name = "SearchMBG"
        Me.SearchMBG.Size = New System.Drawing.Size(156, 20)
        Me.SearchMBG.TabIndex = 106
        '
        'ElreVexSpaceLabel3
        '
        Me.ElreVexSpaceLabel3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel3.FillEmptySpace = True
        Me.ElreVexSpaceLabel3.Location = New System.Drawing.Point(11, 76)
        Me.ElreVexSpaceLabel3.Name = "ElreVexSpaceLabel3"
        Me.ElreVexSpaceLabel3.Size = New System.Drawing.Size(126, 13)
        Me.ElreVexSpaceLabel3.TabIndex = 105
        Me.ElreVexSpaceLabel3.Text = "MBG"
        '
        'ElreVexGridSupportControl1
        '
        Me.ElreVexGridSupportControl1.AllowFocus = False
        Me.ElreVexGridSupportControl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ElreVexGridSupportControl1.ElreVexGridSource = Me.Grid
        Me.ElreVexGridSupportControl1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ElreVexGridSupportControl1.Image = CType(resources.GetObject("ElreVexGridSupportControl1.Image"), System.Drawing.Image)
        Me.ElreVexGridSupportControl1.Location = New System.Drawing.Point(1152, 132)
        Me.ElreVexGridSupportControl1.MenuManager = Me.BM
        Me.ElreVexGridSupportControl1.Name = "ElreVexGridSupportControl1"
        Me.ElreVexGridSupportControl1.Size = New System.Drawing.Size(62, 23)
        Me.ElreVexGridSupportControl1.TabIndex = 104
        '
        'DataCheckRequested
        '
        Me.DataCheckRequested.EnterMoveNextControl = True
        Me.DataCheckRequested.Location = New System.Drawing.Point(729, 29)
        Me.DataCheckRequested.Name = "DataCheckRequested"
        Me.DataCheckRequested.Properties.Caption = "Zatražena dopuna podataka"
        Me.DataCheckRequested.Size = New System.Drawing.Size(234, 19)
        Me.DataCheckRequested.TabIndex = 3
        '
        'SearchAll
        '
        Me.SearchAll.EnterMoveNextControl = True
        Me.SearchAll.Location = New System.Drawing.Point(147, 51)
        Me.SearchAll.MenuManager = Me.BM
        Me.SearchAll.Name = "SearchAll"
        Me.SearchAll.Properties.Caption = "Proširi uvjete na adresu, mjesto i telefon"
        Me.SearchAll.Size = New System.Drawing.Size(319, 19)
        Me.SearchAll.TabIndex = 10
        '
        'pb_clear
        '
        Me.pb_clear.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pb_clear.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_clear.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.pb_clear.Location = New System.Drawing.Point(91, 128)
        Me.pb_clear.Name = "pb_clear"
        Me.pb_clear.Size = New System.Drawing.Size(75, 23)
        Me.pb_clear.TabIndex = 103
        Me.pb_clear.Text = "Očisti uvjete"
        '
        'pb_search
        '
        Me.pb_search.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pb_search.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_search.Image = CType(resources.GetObject("pb_search.Image"), System.Drawing.Image)
        Me.pb_search.Location = New System.Drawing.Point(10, 128)
        Me.pb_search.Name = "pb_search"
        Me.pb_search.Size = New System.Drawing.Size(75, 23)
        Me.pb_search.TabIndex = 102
        Me.pb_search.Text = "Traži"
        '
        'SearchCase
        '
        Me.SearchCase.Location = New System.Drawing.Point(558, 28)
        Me.SearchCase.Name = "SearchCase"
        Me.SearchCase.Size = New System.Drawing.Size(151, 20)
        Me.SearchCase.TabIndex = 2
        '
        'ElreVexSpaceLabel2
        '
        Me.ElreVexSpaceLabel2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel2.FillEmptySpace = True
        Me.ElreVexSpaceLabel2.Location = New System.Drawing.Point(456, 31)
        Me.ElreVexSpaceLabel2.Name = "ElreVexSpaceLabel2"
        Me.ElreVexSpaceLabel2.Size = New System.Drawing.Size(96, 13)
        Me.ElreVexSpaceLabel2.TabIndex = 0
        Me.ElreVexSpaceLabel2.Text = "Predmet"
        '
        'SearchName
        '
        Me.SearchName.Location = New System.Drawing.Point(147, 28)
        Me.SearchName.MenuManager = Me.BM
        Me.SearchName.Name = "SearchName"
        Me.SearchName.Size = New System.Drawing.Size(293, 20)
        Me.SearchName.TabIndex = 1
        '
        'ElreVexSpaceLabel1
        '
        Me.ElreVexSpaceLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel1.FillEmptySpace = True
        Me.ElreVexSpaceLabel1.Location = New System.Drawing.Point(11, 32)
        Me.ElreVexSpaceLabel1.Name = "ElreVexSpaceLabel1"
        Me.ElreVexSpaceLabel1.Size = New System.Drawing.Size(126, 13)
        Me.ElreVexSpaceLabel1.TabIndex = 0
        Me.ElreVexSpaceLabel1.Text = "Uvjet"
        '
        'viewPopUpMenu
        '
        Me.viewPopUpMenu.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.contextMenuNew, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(Me.contextMenuEdit), New DevExpress.XtraBars.LinkPersistInfo(Me.contextMenuStatusPrint, True)})
        Me.viewPopUpMenu.Manager = Me.BM
        Me.viewPopUpMenu.Name = "viewPopUpMenu"
        '
        'ElreVexPanelControl1
        '
        Me.ElreVexPanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ElreVexPanelControl1.Controls.Add(Me.CaptionImage)
        Me.ElreVexPanelControl1.Controls.Add(Me.lblCaption)
        Me.ElreVexPanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.ElreVexPanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.ElreVexPanelControl1.Name = "ElreVexPanelControl1"
        Me.ElreVexPanelControl1.Size = New System.Drawing.Size(1224, 56)
        Me.ElreVexPanelControl1.TabIndex = 211
        '
        'CaptionImage
        '
        Me.CaptionImage.EditValue = Global.Centry.My.Resources.Resources.ios_group_48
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
        Me.lblCaption.Size = New System.Drawing.Size(75, 33)
        Me.lblCaption.TabIndex = 209
        Me.lblCaption.Text = "Osobe"
        '
        'ElreVexPanelControl2
        '
        Me.ElreVexPanelControl2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ElreVexPanelControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ElreVexPanelControl2.Controls.Add(Me.ElreVexSplitContainerControl1)
        Me.ElreVexPanelControl2.Controls.Add(Me.Panel1)
        Me.ElreVexPanelControl2.Controls.Add(Me.ElreVexGroupControl1)
        Me.ElreVexPanelControl2.Controls.Add(Me.ElreVexPanelControl1)
        Me.ElreVexPanelControl2.Location = New System.Drawing.Point(5, 46)
        Me.ElreVexPanelControl2.Name = "ElreVexPanelControl2"
        Me.ElreVexPanelControl2.Size = New System.Drawing.Size(1224, 561)
        Me.ElreVexPanelControl2.TabIndex = 219
        '
        'ElreVexSplitContainerControl1
        '
        Me.ElreVexSplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ElreVexSplitContainerControl1.Location = New System.Drawing.Point(0, 222)
        Me.ElreVexSplitContainerControl1.Name = "ElreVexSplitContainerControl1"
        '
        'ElreVexSplitContainerControl1.Panel1
        '
        Me.ElreVexSplitContainerControl1.Panel1.Controls.Add(Me.ElreVexGroupControl2)
        Me.ElreVexSplitContainerControl1.Panel1.Text = "Panel1"
        '
        'ElreVexSplitContainerControl1.Panel2
        '
        Me.ElreVexSplitContainerControl1.Panel2.Controls.Add(Me.PersonCaseGroup)
        Me.ElreVexSplitContainerControl1.Panel2.Text = "Panel2"
        Me.ElreVexSplitContainerControl1.Size = New System.Drawing.Size(1224, 339)
        Me.ElreVexSplitContainerControl1.SplitterPosition = 816
        Me.ElreVexSplitContainerControl1.TabIndex = 213
        Me.ElreVexSplitContainerControl1.Text = "ElreVexSplitContainerControl1"
        '
        'ElreVexGroupControl2
        '
        Me.ElreVexGroupControl2.Controls.Add(Me.Grid)
        Me.ElreVexGroupControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ElreVexGroupControl2.Location = New System.Drawing.Point(0, 0)
        Me.ElreVexGroupControl2.Name = "ElreVexGroupControl2"
        Me.ElreVexGroupControl2.Size = New System.Drawing.Size(816, 339)
        Me.ElreVexGroupControl2.TabIndex = 13
        Me.ElreVexGroupControl2.Text = "Osobe"
        '
        'PersonCaseGroup
        '
        Me.PersonCaseGroup.Controls.Add(Me.PersonCase)
        Me.PersonCaseGroup.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PersonCaseGroup.Location = New System.Drawing.Point(0, 0)
        Me.PersonCaseGroup.Name = "PersonCaseGroup"
        Me.PersonCaseGroup.Size = New System.Drawing.Size(403, 339)
        Me.PersonCaseGroup.TabIndex = 1
        Me.PersonCaseGroup.Text = "Predmeti osobe"
        '
        'PersonCase
        '
        Me.PersonCase.CanCheckData = False
        Me.PersonCase.CanRemoveProject = False
        Me.PersonCase.CaseEditToEvent = False
        Me.PersonCase.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PersonCase.GridType = Centry.PersonCaseControl.PersonCaseGridType.[Default]
        Me.PersonCase.Location = New System.Drawing.Point(2, 20)
        Me.PersonCase.MustChooseProject = False
        Me.PersonCase.Name = "PersonCase"
        Me.PersonCase.PersonId = Nothing
        Me.PersonCase.ProjectChooseVisible = False
        Me.PersonCase.ProjectId = Nothing
        Me.PersonCase.Size = New System.Drawing.Size(399, 317)
        Me.PersonCase.TabIndex = 0
        '
        'frmPersonList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1234, 619)
        Me.Controls.Add(Me.ElreVexPanelControl2)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPersonList"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Osobe"
        CType(Me.BM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImagePictureEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexGroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexGroupControl1.ResumeLayout(False)
        CType(Me.SearchContact.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchOIB.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchMBG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataCheckRequested.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchAll.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchCase.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.viewPopUpMenu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexPanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexPanelControl1.ResumeLayout(False)
        Me.ElreVexPanelControl1.PerformLayout()
        CType(Me.CaptionImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexPanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexPanelControl2.ResumeLayout(False)
        CType(Me.ElreVexSplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexSplitContainerControl1.ResumeLayout(False)
        CType(Me.ElreVexGroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexGroupControl2.ResumeLayout(False)
        CType(Me.PersonCaseGroup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PersonCaseGroup.ResumeLayout(False)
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
    Friend WithEvents ElreVexPanelControl2 As ObdaBex.Workspace.ElreVexPanelControl
    Friend WithEvents Grid As DevExpress.XtraGrid.GridControl
    Friend WithEvents View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ElreVexGroupControl1 As ObdaBex.Workspace.ElreVexGroupControl
    Friend WithEvents ElreVexPanelControl1 As ObdaBex.Workspace.ElreVexPanelControl
    Friend WithEvents lblCaption As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents contextMenuNew As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents contextMenuEdit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents contextMenuStatusPrint As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents viewPopUpMenu As DevExpress.XtraBars.PopupMenu
    Friend WithEvents CaptionImage As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SearchName As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents ElreVexSpaceLabel1 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents pb_clear As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_search As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents ElreVexSplitContainerControl1 As ObdaBex.Workspace.ElreVexSplitContainerControl
    Friend WithEvents SearchAll As ObdaBex.Workspace.ElreVexCheckEdit
    Friend WithEvents SearchCase As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents ElreVexSpaceLabel2 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents DataCheckRequested As ObdaBex.Workspace.ElreVexCheckEdit
    Friend WithEvents PersonCase As PersonCaseControl
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ImagePictureEdit As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
    Friend WithEvents ElreVexGridSupportControl1 As GridSupportControl
    Friend WithEvents ElreVexSpaceLabel6 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents SearchContact As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents ElreVexSpaceLabel5 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents SearchOIB As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents labelOIB As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents SearchMBG As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents ElreVexSpaceLabel3 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel4 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel7 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel8 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel9 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents SearchPersonBehavior As ChooserControl
    Friend WithEvents SearchCity As ChooserControl
    Friend WithEvents SearchImportanceStatus As ChooserControl
    Friend WithEvents SearchDebtorStatus As ChooserControl
    Friend WithEvents SearchResidenceCity As ChooserControl
    Friend WithEvents PersonCaseGroup As ObdaBex.Workspace.ElreVexGroupControl
    Friend WithEvents ElreVexGroupControl2 As ObdaBex.Workspace.ElreVexGroupControl
End Class
