<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStatisticsCommunication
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmStatisticsCommunication))
        Me.BM = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.barBtnClose = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_print = New DevExpress.XtraBars.BarButtonItem()
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.pb_list_print = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_list_export = New DevExpress.XtraBars.BarButtonItem()
        Me.StandaloneBarDockControl1 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.contextMenuNew = New DevExpress.XtraBars.BarButtonItem()
        Me.contextMenuEdit = New DevExpress.XtraBars.BarButtonItem()
        Me.contextMenuStatusPrint = New DevExpress.XtraBars.BarButtonItem()
        Me.menuList_Print = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnCommunicationEdit = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnOpenCase = New DevExpress.XtraBars.BarButtonItem()
        Me.btn_unlock = New DevExpress.XtraBars.BarButtonItem()
        Me.btn_lock = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_connect_case = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.btn_resend = New DevExpress.XtraBars.BarButtonItem()
        Me.ElreVexGroupControl1 = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.SearchStatus = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.ElreVexSpaceLabel8 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexGridSupportControl1 = New GridSupportControl()
        Me.Grid = New DevExpress.XtraGrid.GridControl()
        Me.View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.pb_play = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.GridColumn76 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn77 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn78 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn79 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn80 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn81 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn82 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn83 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn84 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridView18 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.ElreVexSpaceLabel7 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel6 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.SearchUser = New ChooserControl()
        Me.SearchProject = New ChooserControl()
        Me.SearchDirection = New DevExpress.XtraEditors.RadioGroup()
        Me.SearchProcessed = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.SearchDateTo = New ObdaBex.Workspace.ElreVexDateEdit()
        Me.SearchDateFrom = New ObdaBex.Workspace.ElreVexDateEdit()
        Me.SearchCheckCall = New ObdaBex.Workspace.ElreVexCheckEdit()
        Me.SearchCheckVoice = New ObdaBex.Workspace.ElreVexCheckEdit()
        Me.SearchCheckEmail = New ObdaBex.Workspace.ElreVexCheckEdit()
        Me.SearchCheckSMS = New ObdaBex.Workspace.ElreVexCheckEdit()
        Me.pb_clear = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_select_all = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_search = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.SearchSubject = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.ElreVexSpaceLabel5 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel3 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.SearchFromTo = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.ElreVexSpaceLabel2 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel4 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel1 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexPanelControl1 = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.CaptionImage = New DevExpress.XtraEditors.PictureEdit()
        Me.lblCaption = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.PageList = New DevExpress.XtraTab.XtraTabPage()
        Me.PageGraph = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.menuList = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.viewPopUpMenu = New DevExpress.XtraBars.PopupMenu(Me.components)
        CType(Me.BM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexGroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexGroupControl1.SuspendLayout()
        CType(Me.SearchStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_play, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchDirection.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchProcessed.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchDateTo.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchDateTo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchDateFrom.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchDateFrom.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchCheckCall.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchCheckVoice.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchCheckEmail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchCheckSMS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchSubject.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchFromTo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexPanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexPanelControl1.SuspendLayout()
        CType(Me.CaptionImage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.PageList.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.menuList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.viewPopUpMenu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.BM.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.pb_print, Me.contextMenuNew, Me.contextMenuEdit, Me.contextMenuStatusPrint, Me.barBtnClose, Me.pb_list_print, Me.pb_list_export, Me.menuList_Print, Me.BarButtonItem2, Me.barBtnCommunicationEdit, Me.barBtnOpenCase, Me.btn_unlock, Me.btn_lock, Me.pb_connect_case, Me.BarButtonItem1, Me.btn_resend})
        Me.BM.MaxItemId = 25
        '
        'Bar2
        '
        Me.Bar2.BarName = "Tools"
        Me.Bar2.DockCol = 0
        Me.Bar2.DockRow = 0
        Me.Bar2.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar2.FloatLocation = New System.Drawing.Point(56, 136)
        Me.Bar2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.barBtnClose, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_print, True)})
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
        Me.barBtnClose.Id = 7
        Me.barBtnClose.Name = "barBtnClose"
        '
        'pb_print
        '
        Me.pb_print.Caption = "Ispis"
        Me.pb_print.Glyph = My.Resources.Resources.printer_32
        Me.pb_print.Id = 3
        Me.pb_print.Name = "pb_print"
        Me.pb_print.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'Bar1
        '
        Me.Bar1.BarName = "Custom 3"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.Bar1.FloatLocation = New System.Drawing.Point(107, 451)
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.pb_list_print), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_list_export)})
        Me.Bar1.OptionsBar.AllowQuickCustomization = False
        Me.Bar1.OptionsBar.DisableClose = True
        Me.Bar1.OptionsBar.DisableCustomization = True
        Me.Bar1.OptionsBar.DrawDragBorder = False
        Me.Bar1.OptionsBar.UseWholeRow = True
        Me.Bar1.StandaloneBarDockControl = Me.StandaloneBarDockControl1
        Me.Bar1.Text = "Custom 3"
        '
        'pb_list_print
        '
        Me.pb_list_print.Caption = "Ispis"
        Me.pb_list_print.Glyph = My.Resources.Resources.printer_16
        Me.pb_list_print.Id = 14
        Me.pb_list_print.Name = "pb_list_print"
        Me.pb_list_print.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'pb_list_export
        '
        Me.pb_list_export.Caption = "Spremi datoteke"
        Me.pb_list_export.Glyph = My.Resources.Resources.export_16
        Me.pb_list_export.Id = 15
        Me.pb_list_export.Name = "pb_list_export"
        Me.pb_list_export.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'StandaloneBarDockControl1
        '
        Me.StandaloneBarDockControl1.AutoSize = True
        Me.StandaloneBarDockControl1.CausesValidation = False
        Me.StandaloneBarDockControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl1.Location = New System.Drawing.Point(0, 0)
        Me.StandaloneBarDockControl1.Name = "StandaloneBarDockControl1"
        Me.StandaloneBarDockControl1.Size = New System.Drawing.Size(1221, 31)
        Me.StandaloneBarDockControl1.Text = "StandaloneBarDockControl1"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(1251, 47)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 763)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1251, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 47)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 716)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1251, 47)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 716)
        '
        'contextMenuNew
        '
        Me.contextMenuNew.Caption = "Novi"
        Me.contextMenuNew.Glyph = My.Resources.Resources.star_yellow_add_16
        Me.contextMenuNew.Id = 4
        Me.contextMenuNew.Name = "contextMenuNew"
        '
        'contextMenuEdit
        '
        Me.contextMenuEdit.Caption = "Ažuriraj "
        Me.contextMenuEdit.Glyph = My.Resources.Resources.star_yellow_edit_16
        Me.contextMenuEdit.Id = 5
        Me.contextMenuEdit.Name = "contextMenuEdit"
        '
        'contextMenuStatusPrint
        '
        Me.contextMenuStatusPrint.Caption = "Ispis"
        Me.contextMenuStatusPrint.Glyph = My.Resources.Resources.printer_32
        Me.contextMenuStatusPrint.Id = 6
        Me.contextMenuStatusPrint.Name = "contextMenuStatusPrint"
        '
        'menuList_Print
        '
        Me.menuList_Print.Caption = "Ispis"
        Me.menuList_Print.Id = 16
        Me.menuList_Print.Name = "menuList_Print"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "Spremi datoteke"
        Me.BarButtonItem2.Id = 17
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'barBtnCommunicationEdit
        '
        Me.barBtnCommunicationEdit.Caption = "Pogledaj zapis"
        Me.barBtnCommunicationEdit.Id = 18
        Me.barBtnCommunicationEdit.Name = "barBtnCommunicationEdit"
        '
        'barBtnOpenCase
        '
        Me.barBtnOpenCase.Caption = "Otvori predmet"
        Me.barBtnOpenCase.Id = 19
        Me.barBtnOpenCase.Name = "barBtnOpenCase"
        '
        'btn_unlock
        '
        Me.btn_unlock.Caption = "Otključaj"
        Me.btn_unlock.Id = 20
        Me.btn_unlock.Name = "btn_unlock"
        '
        'btn_lock
        '
        Me.btn_lock.Caption = "Zaključaj"
        Me.btn_lock.Id = 21
        Me.btn_lock.Name = "btn_lock"
        '
        'pb_connect_case
        '
        Me.pb_connect_case.Caption = "Poveži s predmetom"
        Me.pb_connect_case.Id = 22
        Me.pb_connect_case.Name = "pb_connect_case"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Označi kao nepovezano"
        Me.BarButtonItem1.Id = 23
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'btn_resend
        '
        Me.btn_resend.Caption = "Pošalji ponovo"
        Me.btn_resend.Id = 24
        Me.btn_resend.Name = "btn_resend"
        '
        'ElreVexGroupControl1
        '
        Me.ElreVexGroupControl1.Controls.Add(Me.SearchStatus)
        Me.ElreVexGroupControl1.Controls.Add(Me.ElreVexSpaceLabel8)
        Me.ElreVexGroupControl1.Controls.Add(Me.ElreVexGridSupportControl1)
        Me.ElreVexGroupControl1.Controls.Add(Me.ElreVexSpaceLabel7)
        Me.ElreVexGroupControl1.Controls.Add(Me.ElreVexSpaceLabel6)
        Me.ElreVexGroupControl1.Controls.Add(Me.SearchUser)
        Me.ElreVexGroupControl1.Controls.Add(Me.SearchProject)
        Me.ElreVexGroupControl1.Controls.Add(Me.SearchDirection)
        Me.ElreVexGroupControl1.Controls.Add(Me.SearchProcessed)
        Me.ElreVexGroupControl1.Controls.Add(Me.LabelControl1)
        Me.ElreVexGroupControl1.Controls.Add(Me.SearchDateTo)
        Me.ElreVexGroupControl1.Controls.Add(Me.SearchDateFrom)
        Me.ElreVexGroupControl1.Controls.Add(Me.SearchCheckCall)
        Me.ElreVexGroupControl1.Controls.Add(Me.SearchCheckVoice)
        Me.ElreVexGroupControl1.Controls.Add(Me.SearchCheckEmail)
        Me.ElreVexGroupControl1.Controls.Add(Me.SearchCheckSMS)
        Me.ElreVexGroupControl1.Controls.Add(Me.pb_clear)
        Me.ElreVexGroupControl1.Controls.Add(Me.pb_select_all)
        Me.ElreVexGroupControl1.Controls.Add(Me.pb_search)
        Me.ElreVexGroupControl1.Controls.Add(Me.SearchSubject)
        Me.ElreVexGroupControl1.Controls.Add(Me.ElreVexSpaceLabel5)
        Me.ElreVexGroupControl1.Controls.Add(Me.ElreVexSpaceLabel3)
        Me.ElreVexGroupControl1.Controls.Add(Me.SearchFromTo)
        Me.ElreVexGroupControl1.Controls.Add(Me.ElreVexSpaceLabel2)
        Me.ElreVexGroupControl1.Controls.Add(Me.ElreVexSpaceLabel4)
        Me.ElreVexGroupControl1.Controls.Add(Me.ElreVexSpaceLabel1)
        Me.ElreVexGroupControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.ElreVexGroupControl1.Location = New System.Drawing.Point(0, 0)
        Me.ElreVexGroupControl1.Name = "ElreVexGroupControl1"
        Me.ElreVexGroupControl1.Padding = New System.Windows.Forms.Padding(5)
        Me.ElreVexGroupControl1.Size = New System.Drawing.Size(1227, 157)
        Me.ElreVexGroupControl1.TabIndex = 214
        Me.ElreVexGroupControl1.Text = "Pretraga"
        '
        'SearchStatus
        '
        Me.SearchStatus.Location = New System.Drawing.Point(950, 50)
        Me.SearchStatus.MenuManager = Me.BM
        Me.SearchStatus.Name = "SearchStatus"
        Me.SearchStatus.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.SearchStatus.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.SearchStatus.Size = New System.Drawing.Size(184, 20)
        Me.SearchStatus.TabIndex = 122
        '
        'ElreVexSpaceLabel8
        '
        Me.ElreVexSpaceLabel8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.ElreVexSpaceLabel8.FillEmptySpace = True
        Me.ElreVexSpaceLabel8.Location = New System.Drawing.Point(808, 53)
        Me.ElreVexSpaceLabel8.Name = "ElreVexSpaceLabel8"
        Me.ElreVexSpaceLabel8.Size = New System.Drawing.Size(136, 13)
        Me.ElreVexSpaceLabel8.TabIndex = 121
        Me.ElreVexSpaceLabel8.Text = "Status poziva"
        '
        'ElreVexGridSupportControl1
        '
        Me.ElreVexGridSupportControl1.AllowFocus = False
        Me.ElreVexGridSupportControl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ElreVexGridSupportControl1.ElreVexGridSource = Me.Grid
        Me.ElreVexGridSupportControl1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ElreVexGridSupportControl1.Image = CType(resources.GetObject("ElreVexGridSupportControl1.Image"), System.Drawing.Image)
        Me.ElreVexGridSupportControl1.Location = New System.Drawing.Point(1155, 128)
        Me.ElreVexGridSupportControl1.MenuManager = Me.BM
        Me.ElreVexGridSupportControl1.Name = "ElreVexGridSupportControl1"
        Me.ElreVexGridSupportControl1.Size = New System.Drawing.Size(62, 23)
        Me.ElreVexGridSupportControl1.TabIndex = 119
        '
        'Grid
        '
        Me.Grid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Grid.Location = New System.Drawing.Point(0, 31)
        Me.Grid.MainView = Me.View
        Me.Grid.MenuManager = Me.BM
        Me.Grid.Name = "Grid"
        Me.Grid.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.pb_play})
        Me.Grid.Size = New System.Drawing.Size(1221, 420)
        Me.Grid.TabIndex = 221
        Me.Grid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.View, Me.GridView18})
        '
        'View
        '
        Me.View.ActiveFilterEnabled = False
        Me.View.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn3, Me.GridColumn76, Me.GridColumn77, Me.GridColumn78, Me.GridColumn79, Me.GridColumn80, Me.GridColumn81, Me.GridColumn82, Me.GridColumn83, Me.GridColumn84, Me.GridColumn1, Me.GridColumn2, Me.GridColumn4, Me.GridColumn5})
        Me.View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
        Me.View.GridControl = Me.Grid
        Me.View.Name = "View"
        Me.View.OptionsBehavior.ReadOnly = True
        Me.View.OptionsCustomization.AllowFilter = False
        Me.View.OptionsFilter.AllowColumnMRUFilterList = False
        Me.View.OptionsFilter.AllowFilterEditor = False
        Me.View.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.View.OptionsFilter.AllowMRUFilterList = False
        Me.View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.View.OptionsSelection.MultiSelect = True
        Me.View.OptionsView.EnableAppearanceEvenRow = True
        Me.View.OptionsView.EnableAppearanceOddRow = True
        Me.View.OptionsView.ShowIndicator = False
        Me.View.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumn78, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'GridColumn3
        '
        Me.GridColumn3.ColumnEdit = Me.pb_play
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.FixedWidth = True
        Me.GridColumn3.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn3.OptionsFilter.AllowFilter = False
        Me.GridColumn3.OptionsFilter.ImmediateUpdateAutoFilter = False
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 0
        Me.GridColumn3.Width = 20
        '
        'pb_play
        '
        Me.pb_play.AutoHeight = False
        Me.pb_play.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph)})
        Me.pb_play.Name = "pb_play"
        Me.pb_play.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        '
        'GridColumn76
        '
        Me.GridColumn76.Caption = "Tip"
        Me.GridColumn76.FieldName = "type"
        Me.GridColumn76.Name = "GridColumn76"
        Me.GridColumn76.OptionsColumn.AllowEdit = False
        Me.GridColumn76.OptionsColumn.FixedWidth = True
        Me.GridColumn76.OptionsColumn.ReadOnly = True
        Me.GridColumn76.Visible = True
        Me.GridColumn76.VisibleIndex = 1
        Me.GridColumn76.Width = 60
        '
        'GridColumn77
        '
        Me.GridColumn77.Caption = "Smjer"
        Me.GridColumn77.FieldName = "direction"
        Me.GridColumn77.Name = "GridColumn77"
        Me.GridColumn77.OptionsColumn.AllowEdit = False
        Me.GridColumn77.OptionsColumn.FixedWidth = True
        Me.GridColumn77.OptionsColumn.ReadOnly = True
        Me.GridColumn77.Visible = True
        Me.GridColumn77.VisibleIndex = 2
        Me.GridColumn77.Width = 60
        '
        'GridColumn78
        '
        Me.GridColumn78.Caption = "Datum"
        Me.GridColumn78.DisplayFormat.FormatString = "dd.MM.yyyy HH:mm:ss"
        Me.GridColumn78.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn78.FieldName = "send_received"
        Me.GridColumn78.Name = "GridColumn78"
        Me.GridColumn78.OptionsColumn.AllowEdit = False
        Me.GridColumn78.OptionsColumn.FixedWidth = True
        Me.GridColumn78.OptionsColumn.ReadOnly = True
        Me.GridColumn78.Visible = True
        Me.GridColumn78.VisibleIndex = 3
        Me.GridColumn78.Width = 120
        '
        'GridColumn79
        '
        Me.GridColumn79.Caption = "Pošiljatelj/primatelj"
        Me.GridColumn79.FieldName = "from_to"
        Me.GridColumn79.Name = "GridColumn79"
        Me.GridColumn79.OptionsColumn.AllowEdit = False
        Me.GridColumn79.OptionsColumn.ReadOnly = True
        Me.GridColumn79.Visible = True
        Me.GridColumn79.VisibleIndex = 4
        Me.GridColumn79.Width = 94
        '
        'GridColumn80
        '
        Me.GridColumn80.Caption = "Naslov"
        Me.GridColumn80.FieldName = "subject"
        Me.GridColumn80.Name = "GridColumn80"
        Me.GridColumn80.OptionsColumn.AllowEdit = False
        Me.GridColumn80.OptionsColumn.ReadOnly = True
        Me.GridColumn80.Visible = True
        Me.GridColumn80.VisibleIndex = 5
        Me.GridColumn80.Width = 61
        '
        'GridColumn81
        '
        Me.GridColumn81.Caption = "Poruka"
        Me.GridColumn81.FieldName = "body"
        Me.GridColumn81.Name = "GridColumn81"
        Me.GridColumn81.OptionsColumn.AllowEdit = False
        Me.GridColumn81.OptionsColumn.ReadOnly = True
        Me.GridColumn81.Visible = True
        Me.GridColumn81.VisibleIndex = 6
        Me.GridColumn81.Width = 187
        '
        'GridColumn82
        '
        Me.GridColumn82.Caption = "Obrađen"
        Me.GridColumn82.FieldName = "processed"
        Me.GridColumn82.Name = "GridColumn82"
        Me.GridColumn82.OptionsColumn.AllowEdit = False
        Me.GridColumn82.OptionsColumn.FixedWidth = True
        Me.GridColumn82.OptionsColumn.ReadOnly = True
        Me.GridColumn82.Visible = True
        Me.GridColumn82.VisibleIndex = 7
        Me.GridColumn82.Width = 50
        '
        'GridColumn83
        '
        Me.GridColumn83.Caption = "Datum obrade"
        Me.GridColumn83.DisplayFormat.FormatString = "dd.MM.yyyy HH:mm:ss"
        Me.GridColumn83.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn83.FieldName = "date_processed"
        Me.GridColumn83.Name = "GridColumn83"
        Me.GridColumn83.OptionsColumn.AllowEdit = False
        Me.GridColumn83.OptionsColumn.FixedWidth = True
        Me.GridColumn83.OptionsColumn.ReadOnly = True
        Me.GridColumn83.Visible = True
        Me.GridColumn83.VisibleIndex = 8
        Me.GridColumn83.Width = 120
        '
        'GridColumn84
        '
        Me.GridColumn84.Caption = "Djelatnik"
        Me.GridColumn84.FieldName = "user_display_name"
        Me.GridColumn84.Name = "GridColumn84"
        Me.GridColumn84.OptionsColumn.AllowEdit = False
        Me.GridColumn84.OptionsColumn.ReadOnly = True
        Me.GridColumn84.Visible = True
        Me.GridColumn84.VisibleIndex = 9
        Me.GridColumn84.Width = 110
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Status"
        Me.GridColumn1.FieldName = "state"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.OptionsColumn.ReadOnly = True
        Me.GridColumn1.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn1.OptionsFilter.AllowFilter = False
        Me.GridColumn1.OptionsFilter.ImmediateUpdateAutoFilter = False
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 10
        Me.GridColumn1.Width = 58
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Trajanje"
        Me.GridColumn2.FieldName = "duration"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.OptionsColumn.ReadOnly = True
        Me.GridColumn2.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn2.OptionsFilter.AllowFilter = False
        Me.GridColumn2.OptionsFilter.ImmediateUpdateAutoFilter = False
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 11
        Me.GridColumn2.Width = 137
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Broj pokušaja"
        Me.GridColumn4.FieldName = "attempt"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowEdit = False
        Me.GridColumn4.OptionsColumn.ReadOnly = True
        Me.GridColumn4.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn4.OptionsFilter.AllowFilter = False
        Me.GridColumn4.OptionsFilter.ImmediateUpdateAutoFilter = False
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 12
        Me.GridColumn4.Width = 82
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Zaključan"
        Me.GridColumn5.FieldName = "att_locked"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.OptionsColumn.AllowEdit = False
        Me.GridColumn5.OptionsColumn.FixedWidth = True
        Me.GridColumn5.OptionsColumn.ReadOnly = True
        Me.GridColumn5.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn5.OptionsFilter.AllowFilter = False
        Me.GridColumn5.OptionsFilter.ImmediateUpdateAutoFilter = False
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 13
        Me.GridColumn5.Width = 60
        '
        'GridView18
        '
        Me.GridView18.GridControl = Me.Grid
        Me.GridView18.Name = "GridView18"
        '
        'ElreVexSpaceLabel7
        '
        Me.ElreVexSpaceLabel7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.ElreVexSpaceLabel7.FillEmptySpace = True
        Me.ElreVexSpaceLabel7.Location = New System.Drawing.Point(410, 118)
        Me.ElreVexSpaceLabel7.Name = "ElreVexSpaceLabel7"
        Me.ElreVexSpaceLabel7.Size = New System.Drawing.Size(122, 13)
        Me.ElreVexSpaceLabel7.TabIndex = 118
        Me.ElreVexSpaceLabel7.Text = "Djelatnik"
        '
        'ElreVexSpaceLabel6
        '
        Me.ElreVexSpaceLabel6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.ElreVexSpaceLabel6.FillEmptySpace = True
        Me.ElreVexSpaceLabel6.Location = New System.Drawing.Point(410, 96)
        Me.ElreVexSpaceLabel6.Name = "ElreVexSpaceLabel6"
        Me.ElreVexSpaceLabel6.Size = New System.Drawing.Size(122, 13)
        Me.ElreVexSpaceLabel6.TabIndex = 118
        Me.ElreVexSpaceLabel6.Text = "Projekt"
        '
        'SearchUser
        '
        Me.SearchUser.CentryAddNewAllowed = False
        Me.SearchUser.CentryAutoFetchDataOnPopup = True
        Me.SearchUser.CentryDataObjectType = mdlEnumerators.DataObjectType.User
        Me.SearchUser.CentryEnabledEntry = True
        Me.SearchUser.CentryEnabledFinder = True
        Me.SearchUser.CentryReadOnly = False
        Me.SearchUser.CentryReadOnlyShowLabel = False
        Me.SearchUser.CentryRemoveAllowed = True
        Me.SearchUser.CentryShowOnlyButton = False
        Me.SearchUser.CentryWhere = ""
        Me.SearchUser.ID = Nothing
        Me.SearchUser.IDArray = CType(resources.GetObject("SearchUser.IDArray"), System.Collections.Generic.List(Of Long))
        Me.SearchUser.Location = New System.Drawing.Point(552, 116)
        Me.SearchUser.MultiSelect = True
        Me.SearchUser.Name = "SearchUser"
        Me.SearchUser.Size = New System.Drawing.Size(227, 20)
        Me.SearchUser.TabIndex = 117
        '
        'SearchProject
        '
        Me.SearchProject.CentryAddNewAllowed = False
        Me.SearchProject.CentryAutoFetchDataOnPopup = False
        Me.SearchProject.CentryDataObjectType = mdlEnumerators.DataObjectType.Project
        Me.SearchProject.CentryEnabledEntry = True
        Me.SearchProject.CentryEnabledFinder = True
        Me.SearchProject.CentryReadOnly = False
        Me.SearchProject.CentryReadOnlyShowLabel = False
        Me.SearchProject.CentryRemoveAllowed = True
        Me.SearchProject.CentryShowOnlyButton = False
        Me.SearchProject.CentryWhere = ""
        Me.SearchProject.ID = Nothing
        Me.SearchProject.IDArray = CType(resources.GetObject("SearchProject.IDArray"), System.Collections.Generic.List(Of Long))
        Me.SearchProject.Location = New System.Drawing.Point(552, 94)
        Me.SearchProject.MultiSelect = False
        Me.SearchProject.Name = "SearchProject"
        Me.SearchProject.Size = New System.Drawing.Size(227, 20)
        Me.SearchProject.TabIndex = 117
        '
        'SearchDirection
        '
        Me.SearchDirection.EditValue = "ALL"
        Me.SearchDirection.Location = New System.Drawing.Point(157, 94)
        Me.SearchDirection.MenuManager = Me.BM
        Me.SearchDirection.Name = "SearchDirection"
        Me.SearchDirection.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.SearchDirection.Properties.Appearance.Options.UseBackColor = True
        Me.SearchDirection.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SearchDirection.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("IN", "Dolazno", True, "IN"), New DevExpress.XtraEditors.Controls.RadioGroupItem("OUT", "Odlazno", True, "OUT"), New DevExpress.XtraEditors.Controls.RadioGroupItem("ALL", "Sve", True, "ALL")})
        Me.SearchDirection.Size = New System.Drawing.Size(227, 24)
        Me.SearchDirection.TabIndex = 116
        '
        'SearchProcessed
        '
        Me.SearchProcessed.Location = New System.Drawing.Point(552, 72)
        Me.SearchProcessed.MenuManager = Me.BM
        Me.SearchProcessed.Name = "SearchProcessed"
        Me.SearchProcessed.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.SearchProcessed.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("name", "Name")})
        Me.SearchProcessed.Properties.DisplayMember = "name"
        Me.SearchProcessed.Properties.DropDownRows = 3
        Me.SearchProcessed.Properties.NullText = ""
        Me.SearchProcessed.Properties.ShowFooter = False
        Me.SearchProcessed.Properties.ShowHeader = False
        Me.SearchProcessed.Properties.ValueMember = "id"
        Me.SearchProcessed.Size = New System.Drawing.Size(227, 20)
        Me.SearchProcessed.TabIndex = 115
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(661, 53)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(12, 13)
        Me.LabelControl1.TabIndex = 114
        Me.LabelControl1.Text = "do"
        '
        'SearchDateTo
        '
        Me.SearchDateTo.EditValue = Nothing
        Me.SearchDateTo.EnterMoveNextControl = True
        Me.SearchDateTo.Location = New System.Drawing.Point(679, 50)
        Me.SearchDateTo.Name = "SearchDateTo"
        Me.SearchDateTo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.SearchDateTo.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.SearchDateTo.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.SearchDateTo.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.SearchDateTo.Size = New System.Drawing.Size(100, 20)
        Me.SearchDateTo.TabIndex = 113
        '
        'SearchDateFrom
        '
        Me.SearchDateFrom.EditValue = Nothing
        Me.SearchDateFrom.EnterMoveNextControl = True
        Me.SearchDateFrom.Location = New System.Drawing.Point(552, 50)
        Me.SearchDateFrom.Name = "SearchDateFrom"
        Me.SearchDateFrom.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.SearchDateFrom.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.SearchDateFrom.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.SearchDateFrom.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.SearchDateFrom.Size = New System.Drawing.Size(100, 20)
        Me.SearchDateFrom.TabIndex = 113
        '
        'SearchCheckCall
        '
        Me.SearchCheckCall.EditValue = True
        Me.SearchCheckCall.EnterMoveNextControl = True
        Me.SearchCheckCall.Location = New System.Drawing.Point(15, 28)
        Me.SearchCheckCall.Name = "SearchCheckCall"
        Me.SearchCheckCall.Properties.Caption = "Poziv"
        Me.SearchCheckCall.Size = New System.Drawing.Size(64, 19)
        Me.SearchCheckCall.TabIndex = 112
        '
        'SearchCheckVoice
        '
        Me.SearchCheckVoice.EditValue = True
        Me.SearchCheckVoice.EnterMoveNextControl = True
        Me.SearchCheckVoice.Location = New System.Drawing.Point(217, 28)
        Me.SearchCheckVoice.Name = "SearchCheckVoice"
        Me.SearchCheckVoice.Properties.Caption = "Glasovna poruka"
        Me.SearchCheckVoice.Size = New System.Drawing.Size(111, 19)
        Me.SearchCheckVoice.TabIndex = 112
        '
        'SearchCheckEmail
        '
        Me.SearchCheckEmail.EditValue = True
        Me.SearchCheckEmail.EnterMoveNextControl = True
        Me.SearchCheckEmail.Location = New System.Drawing.Point(149, 28)
        Me.SearchCheckEmail.Name = "SearchCheckEmail"
        Me.SearchCheckEmail.Properties.Caption = "E-mail"
        Me.SearchCheckEmail.Size = New System.Drawing.Size(62, 19)
        Me.SearchCheckEmail.TabIndex = 112
        '
        'SearchCheckSMS
        '
        Me.SearchCheckSMS.EditValue = True
        Me.SearchCheckSMS.EnterMoveNextControl = True
        Me.SearchCheckSMS.Location = New System.Drawing.Point(85, 28)
        Me.SearchCheckSMS.MenuManager = Me.BM
        Me.SearchCheckSMS.Name = "SearchCheckSMS"
        Me.SearchCheckSMS.Properties.Caption = "SMS"
        Me.SearchCheckSMS.Size = New System.Drawing.Size(58, 19)
        Me.SearchCheckSMS.TabIndex = 112
        '
        'pb_clear
        '
        Me.pb_clear.AllowFocus = False
        Me.pb_clear.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pb_clear.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_clear.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.pb_clear.Location = New System.Drawing.Point(93, 128)
        Me.pb_clear.Name = "pb_clear"
        Me.pb_clear.Size = New System.Drawing.Size(75, 23)
        Me.pb_clear.TabIndex = 110
        Me.pb_clear.Text = "Očisti uvjete"
        '
        'pb_select_all
        '
        Me.pb_select_all.AllowFocus = False
        Me.pb_select_all.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_select_all.Image = My.Resources.Resources.add_16
        Me.pb_select_all.Location = New System.Drawing.Point(334, 25)
        Me.pb_select_all.Name = "pb_select_all"
        Me.pb_select_all.Size = New System.Drawing.Size(86, 23)
        Me.pb_select_all.TabIndex = 109
        Me.pb_select_all.Text = "Označi sve"
        '
        'pb_search
        '
        Me.pb_search.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pb_search.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_search.Image = My.Resources.Resources.save_16
        Me.pb_search.Location = New System.Drawing.Point(12, 128)
        Me.pb_search.Name = "pb_search"
        Me.pb_search.Size = New System.Drawing.Size(75, 23)
        Me.pb_search.TabIndex = 109
        Me.pb_search.Text = "Traži"
        '
        'SearchSubject
        '
        Me.SearchSubject.Location = New System.Drawing.Point(157, 72)
        Me.SearchSubject.Name = "SearchSubject"
        Me.SearchSubject.Size = New System.Drawing.Size(227, 20)
        Me.SearchSubject.TabIndex = 108
        '
        'ElreVexSpaceLabel5
        '
        Me.ElreVexSpaceLabel5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.ElreVexSpaceLabel5.FillEmptySpace = True
        Me.ElreVexSpaceLabel5.Location = New System.Drawing.Point(15, 99)
        Me.ElreVexSpaceLabel5.Name = "ElreVexSpaceLabel5"
        Me.ElreVexSpaceLabel5.Size = New System.Drawing.Size(136, 13)
        Me.ElreVexSpaceLabel5.TabIndex = 107
        Me.ElreVexSpaceLabel5.Text = "Smjer"
        '
        'ElreVexSpaceLabel3
        '
        Me.ElreVexSpaceLabel3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.ElreVexSpaceLabel3.FillEmptySpace = True
        Me.ElreVexSpaceLabel3.Location = New System.Drawing.Point(15, 75)
        Me.ElreVexSpaceLabel3.Name = "ElreVexSpaceLabel3"
        Me.ElreVexSpaceLabel3.Size = New System.Drawing.Size(136, 13)
        Me.ElreVexSpaceLabel3.TabIndex = 107
        Me.ElreVexSpaceLabel3.Text = "Naslov"
        '
        'SearchFromTo
        '
        Me.SearchFromTo.Location = New System.Drawing.Point(157, 50)
        Me.SearchFromTo.MenuManager = Me.BM
        Me.SearchFromTo.Name = "SearchFromTo"
        Me.SearchFromTo.Size = New System.Drawing.Size(227, 20)
        Me.SearchFromTo.TabIndex = 108
        '
        'ElreVexSpaceLabel2
        '
        Me.ElreVexSpaceLabel2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.ElreVexSpaceLabel2.FillEmptySpace = True
        Me.ElreVexSpaceLabel2.Location = New System.Drawing.Point(410, 75)
        Me.ElreVexSpaceLabel2.Name = "ElreVexSpaceLabel2"
        Me.ElreVexSpaceLabel2.Size = New System.Drawing.Size(136, 13)
        Me.ElreVexSpaceLabel2.TabIndex = 107
        Me.ElreVexSpaceLabel2.Text = "Obrađeno"
        '
        'ElreVexSpaceLabel4
        '
        Me.ElreVexSpaceLabel4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.ElreVexSpaceLabel4.FillEmptySpace = True
        Me.ElreVexSpaceLabel4.Location = New System.Drawing.Point(410, 53)
        Me.ElreVexSpaceLabel4.Name = "ElreVexSpaceLabel4"
        Me.ElreVexSpaceLabel4.Size = New System.Drawing.Size(136, 13)
        Me.ElreVexSpaceLabel4.TabIndex = 107
        Me.ElreVexSpaceLabel4.Text = "Poslano/primljeno"
        '
        'ElreVexSpaceLabel1
        '
        Me.ElreVexSpaceLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.ElreVexSpaceLabel1.FillEmptySpace = True
        Me.ElreVexSpaceLabel1.Location = New System.Drawing.Point(15, 53)
        Me.ElreVexSpaceLabel1.Name = "ElreVexSpaceLabel1"
        Me.ElreVexSpaceLabel1.Size = New System.Drawing.Size(136, 13)
        Me.ElreVexSpaceLabel1.TabIndex = 107
        Me.ElreVexSpaceLabel1.Text = "Pošiljatelj/primatelj"
        '
        'ElreVexPanelControl1
        '
        Me.ElreVexPanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ElreVexPanelControl1.Controls.Add(Me.CaptionImage)
        Me.ElreVexPanelControl1.Controls.Add(Me.lblCaption)
        Me.ElreVexPanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.ElreVexPanelControl1.Location = New System.Drawing.Point(0, 47)
        Me.ElreVexPanelControl1.Name = "ElreVexPanelControl1"
        Me.ElreVexPanelControl1.Size = New System.Drawing.Size(1251, 56)
        Me.ElreVexPanelControl1.TabIndex = 215
        '
        'CaptionImage
        '
        Me.CaptionImage.EditValue = My.Resources.Resources.ios_data_processing_48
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
        Me.lblCaption.Size = New System.Drawing.Size(269, 33)
        Me.lblCaption.TabIndex = 209
        Me.lblCaption.Text = "Statistika komunikacije"
        '
        'PanelControl1
        '
        Me.PanelControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.XtraTabControl1)
        Me.PanelControl1.Controls.Add(Me.PanelControl2)
        Me.PanelControl1.Controls.Add(Me.ElreVexGroupControl1)
        Me.PanelControl1.Location = New System.Drawing.Point(12, 109)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1227, 642)
        Me.PanelControl1.TabIndex = 226
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 163)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.PageList
        Me.XtraTabControl1.Size = New System.Drawing.Size(1227, 479)
        Me.XtraTabControl1.TabIndex = 215
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.PageList, Me.PageGraph})
        '
        'PageList
        '
        Me.PageList.Controls.Add(Me.Grid)
        Me.PageList.Controls.Add(Me.StandaloneBarDockControl1)
        Me.PageList.Name = "PageList"
        Me.PageList.Size = New System.Drawing.Size(1221, 451)
        Me.PageList.Text = "Lista"
        '
        'PageGraph
        '
        Me.PageGraph.Name = "PageGraph"
        Me.PageGraph.Size = New System.Drawing.Size(1221, 451)
        Me.PageGraph.Text = "Grafikon"
        '
        'PanelControl2
        '
        Me.PanelControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl2.Location = New System.Drawing.Point(0, 157)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1227, 6)
        Me.PanelControl2.TabIndex = 216
        '
        'menuList
        '
        Me.menuList.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.pb_list_print), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_list_export)})
        Me.menuList.Manager = Me.BM
        Me.menuList.Name = "menuList"
        '
        'viewPopUpMenu
        '
        Me.viewPopUpMenu.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnCommunicationEdit), New DevExpress.XtraBars.LinkPersistInfo(Me.btn_lock), New DevExpress.XtraBars.LinkPersistInfo(Me.btn_unlock), New DevExpress.XtraBars.LinkPersistInfo(Me.btn_resend), New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnOpenCase, True), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_connect_case), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem1)})
        Me.viewPopUpMenu.Manager = Me.BM
        Me.viewPopUpMenu.Name = "viewPopUpMenu"
        '
        'frmStatisticsCommunication
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1251, 763)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.ElreVexPanelControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmStatisticsCommunication"
        Me.Text = "Statistika komunikacije"
        CType(Me.BM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexGroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexGroupControl1.ResumeLayout(False)
        Me.ElreVexGroupControl1.PerformLayout()
        CType(Me.SearchStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_play, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchDirection.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchProcessed.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchDateTo.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchDateTo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchDateFrom.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchDateFrom.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchCheckCall.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchCheckVoice.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchCheckEmail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchCheckSMS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchSubject.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchFromTo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexPanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexPanelControl1.ResumeLayout(False)
        Me.ElreVexPanelControl1.PerformLayout()
        CType(Me.CaptionImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.PageList.ResumeLayout(False)
        Me.PageList.PerformLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.menuList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.viewPopUpMenu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents BM As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents barBtnClose As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_print As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents contextMenuNew As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents contextMenuEdit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents contextMenuStatusPrint As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ElreVexGroupControl1 As ObdaBex.Workspace.ElreVexGroupControl
    Friend WithEvents ElreVexPanelControl1 As ObdaBex.Workspace.ElreVexPanelControl
    Friend WithEvents CaptionImage As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents lblCaption As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents Grid As DevExpress.XtraGrid.GridControl
    Friend WithEvents View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents pb_play As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents GridColumn76 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn77 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn78 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn79 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn80 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn81 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn82 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn83 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn84 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridView18 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents SearchCheckSMS As ObdaBex.Workspace.ElreVexCheckEdit
    Friend WithEvents pb_clear As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_search As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents SearchFromTo As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents ElreVexSpaceLabel1 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents SearchCheckCall As ObdaBex.Workspace.ElreVexCheckEdit
    Friend WithEvents SearchCheckVoice As ObdaBex.Workspace.ElreVexCheckEdit
    Friend WithEvents SearchCheckEmail As ObdaBex.Workspace.ElreVexCheckEdit
    Friend WithEvents SearchSubject As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents ElreVexSpaceLabel3 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SearchDateTo As ObdaBex.Workspace.ElreVexDateEdit
    Friend WithEvents SearchDateFrom As ObdaBex.Workspace.ElreVexDateEdit
    Friend WithEvents ElreVexSpaceLabel4 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents pb_select_all As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents ElreVexSpaceLabel2 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents SearchProcessed As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents PageList As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents PageGraph As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SearchDirection As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents ElreVexSpaceLabel5 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents pb_list_print As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_list_export As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents StandaloneBarDockControl1 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents ElreVexSpaceLabel6 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents SearchProject As ChooserControl
    Friend WithEvents menuList_Print As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents menuList As DevExpress.XtraBars.PopupMenu
    Friend WithEvents ElreVexSpaceLabel7 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents SearchUser As ChooserControl
    Friend WithEvents ElreVexGridSupportControl1 As GridSupportControl
    Friend WithEvents ElreVexSpaceLabel8 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents SearchStatus As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents viewPopUpMenu As DevExpress.XtraBars.PopupMenu
    Friend WithEvents barBtnCommunicationEdit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barBtnOpenCase As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btn_unlock As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btn_lock As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_connect_case As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btn_resend As DevExpress.XtraBars.BarButtonItem
End Class
