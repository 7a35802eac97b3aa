<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmUserStatusHistory
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmUserStatusHistory))
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnClose = New DevExpress.XtraBars.BarButtonItem()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.BM = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.pb_close = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_print = New DevExpress.XtraBars.BarButtonItem()
        Me.BarDockControl1 = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl2 = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl3 = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl4 = New DevExpress.XtraBars.BarDockControl()
        Me.pb_new = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_edit = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_delete = New DevExpress.XtraBars.BarButtonItem()
        Me.contextMenuNew = New DevExpress.XtraBars.BarButtonItem()
        Me.contextMenuEdit = New DevExpress.XtraBars.BarButtonItem()
        Me.contextMenuStatusPrint = New DevExpress.XtraBars.BarButtonItem()
        Me.Grid = New DevExpress.XtraGrid.GridControl()
        Me.View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.Status = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.User = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.timestamp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.TimePassed = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colColor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ElreVexGroupControl1 = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.SearchStatus = New ChooserControl()
        Me.ElreVexSpaceLabel1 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexGridSupportControl1 = New GridSupportControl()
        Me.pb_search_clear = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_search = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.SearchUsers = New ChooserControl()
        Me.ElreVexSpaceLabel4 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.Grid2 = New DevExpress.XtraGrid.GridControl()
        Me.View2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.StatusName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Username = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colColor2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        CType(Me.BM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexGroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexGroupControl1.SuspendLayout()
        CType(Me.Grid2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.View2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(0, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlBottom.Size = New System.Drawing.Size(0, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 0)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 0)
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Id = -1
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'barBtnClose
        '
        Me.barBtnClose.Id = -1
        Me.barBtnClose.Name = "barBtnClose"
        '
        'BM
        '
        Me.BM.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar2})
        Me.BM.DockControls.Add(Me.BarDockControl1)
        Me.BM.DockControls.Add(Me.BarDockControl2)
        Me.BM.DockControls.Add(Me.BarDockControl3)
        Me.BM.DockControls.Add(Me.BarDockControl4)
        Me.BM.Form = Me
        Me.BM.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.pb_new, Me.pb_edit, Me.pb_delete, Me.pb_print, Me.contextMenuNew, Me.contextMenuEdit, Me.contextMenuStatusPrint, Me.pb_close})
        Me.BM.MaxItemId = 8
        '
        'Bar2
        '
        Me.Bar2.BarName = "Tools"
        Me.Bar2.DockCol = 0
        Me.Bar2.DockRow = 0
        Me.Bar2.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar2.FloatLocation = New System.Drawing.Point(56, 136)
        Me.Bar2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.pb_close, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_print, True)})
        Me.Bar2.OptionsBar.AllowQuickCustomization = False
        Me.Bar2.OptionsBar.DisableCustomization = True
        Me.Bar2.OptionsBar.DrawDragBorder = False
        Me.Bar2.OptionsBar.MultiLine = True
        Me.Bar2.OptionsBar.UseWholeRow = True
        Me.Bar2.Text = "Tools"
        '
        'pb_close
        '
        Me.pb_close.Caption = "Zatvori"
        Me.pb_close.Glyph = My.Resources.Resources.exit_32
        Me.pb_close.Id = 7
        Me.pb_close.Name = "pb_close"
        '
        'pb_print
        '
        Me.pb_print.Caption = "Ispis"
        Me.pb_print.Glyph = My.Resources.Resources.printer_32
        Me.pb_print.Id = 3
        Me.pb_print.Name = "pb_print"
        Me.pb_print.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'BarDockControl1
        '
        Me.BarDockControl1.CausesValidation = False
        Me.BarDockControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.BarDockControl1.Location = New System.Drawing.Point(0, 0)
        Me.BarDockControl1.Size = New System.Drawing.Size(970, 47)
        '
        'BarDockControl2
        '
        Me.BarDockControl2.CausesValidation = False
        Me.BarDockControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BarDockControl2.Location = New System.Drawing.Point(0, 573)
        Me.BarDockControl2.Size = New System.Drawing.Size(970, 0)
        '
        'BarDockControl3
        '
        Me.BarDockControl3.CausesValidation = False
        Me.BarDockControl3.Dock = System.Windows.Forms.DockStyle.Left
        Me.BarDockControl3.Location = New System.Drawing.Point(0, 47)
        Me.BarDockControl3.Size = New System.Drawing.Size(0, 526)
        '
        'BarDockControl4
        '
        Me.BarDockControl4.CausesValidation = False
        Me.BarDockControl4.Dock = System.Windows.Forms.DockStyle.Right
        Me.BarDockControl4.Location = New System.Drawing.Point(970, 47)
        Me.BarDockControl4.Size = New System.Drawing.Size(0, 526)
        '
        'pb_new
        '
        Me.pb_new.Caption = "Novi"
        Me.pb_new.Glyph = My.Resources.Resources.star_yellow_add_32
        Me.pb_new.Id = 0
        Me.pb_new.Name = "pb_new"
        Me.pb_new.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'pb_edit
        '
        Me.pb_edit.Caption = "Ažuriraj"
        Me.pb_edit.Glyph = My.Resources.Resources.star_yellow_edit_32
        Me.pb_edit.Id = 1
        Me.pb_edit.Name = "pb_edit"
        Me.pb_edit.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'pb_delete
        '
        Me.pb_delete.Caption = "Obriši"
        Me.pb_delete.Glyph = My.Resources.Resources.star_yellow_delete_32
        Me.pb_delete.Id = 2
        Me.pb_delete.Name = "pb_delete"
        Me.pb_delete.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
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
        'Grid
        '
        Me.Grid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Grid.Location = New System.Drawing.Point(0, 0)
        Me.Grid.MainView = Me.View
        Me.Grid.Name = "Grid"
        Me.Grid.Size = New System.Drawing.Size(946, 239)
        Me.Grid.TabIndex = 13
        Me.Grid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.View})
        '
        'View
        '
        Me.View.Appearance.FocusedRow.BackColor = System.Drawing.SystemColors.ControlDark
        Me.View.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.Transparent
        Me.View.Appearance.FocusedRow.BorderColor = System.Drawing.Color.Transparent
        Me.View.Appearance.FocusedRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.View.Appearance.FocusedRow.Options.UseBackColor = True
        Me.View.Appearance.FocusedRow.Options.UseBorderColor = True
        Me.View.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.View.Appearance.Row.Options.UseBackColor = True
        Me.View.Appearance.SelectedRow.BackColor = System.Drawing.SystemColors.ControlDark
        Me.View.Appearance.SelectedRow.BackColor2 = System.Drawing.Color.Transparent
        Me.View.Appearance.SelectedRow.BorderColor = System.Drawing.Color.Transparent
        Me.View.Appearance.SelectedRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.View.Appearance.SelectedRow.Options.UseBackColor = True
        Me.View.Appearance.SelectedRow.Options.UseBorderColor = True
        Me.View.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.Status, Me.User, Me.timestamp, Me.TimePassed, Me.colColor})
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
        Me.View.OptionsSelection.EnableAppearanceHideSelection = False
        Me.View.OptionsView.ColumnAutoWidth = False
        Me.View.OptionsView.ShowGroupPanel = False
        Me.View.OptionsView.ShowIndicator = False
        '
        'Status
        '
        Me.Status.Caption = "Status"
        Me.Status.FieldName = "status_name"
        Me.Status.Name = "Status"
        Me.Status.Visible = True
        Me.Status.VisibleIndex = 1
        Me.Status.Width = 374
        '
        'User
        '
        Me.User.Caption = "Djelatnik"
        Me.User.FieldName = "djelatnik"
        Me.User.Name = "User"
        Me.User.Visible = True
        Me.User.VisibleIndex = 0
        Me.User.Width = 248
        '
        'timestamp
        '
        Me.timestamp.Caption = "Početak"
        Me.timestamp.DisplayFormat.FormatString = "dd.MM.yyyy. HH:mm:ss"
        Me.timestamp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.timestamp.FieldName = "time_stamp"
        Me.timestamp.Name = "timestamp"
        Me.timestamp.Visible = True
        Me.timestamp.VisibleIndex = 2
        Me.timestamp.Width = 172
        '
        'TimePassed
        '
        Me.TimePassed.AppearanceCell.Options.UseTextOptions = True
        Me.TimePassed.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TimePassed.AppearanceHeader.Options.UseTextOptions = True
        Me.TimePassed.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TimePassed.Caption = "Proteklo"
        Me.TimePassed.DisplayFormat.FormatString = "{0} min"
        Me.TimePassed.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.TimePassed.FieldName = "time_passed"
        Me.TimePassed.Name = "TimePassed"
        Me.TimePassed.Visible = True
        Me.TimePassed.VisibleIndex = 3
        Me.TimePassed.Width = 78
        '
        'colColor
        '
        Me.colColor.Caption = "Boja"
        Me.colColor.FieldName = "color"
        Me.colColor.Name = "colColor"
        '
        'ElreVexGroupControl1
        '
        Me.ElreVexGroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ElreVexGroupControl1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ElreVexGroupControl1.Controls.Add(Me.SearchStatus)
        Me.ElreVexGroupControl1.Controls.Add(Me.ElreVexSpaceLabel1)
        Me.ElreVexGroupControl1.Controls.Add(Me.ElreVexGridSupportControl1)
        Me.ElreVexGroupControl1.Controls.Add(Me.pb_search_clear)
        Me.ElreVexGroupControl1.Controls.Add(Me.pb_search)
        Me.ElreVexGroupControl1.Controls.Add(Me.SearchUsers)
        Me.ElreVexGroupControl1.Controls.Add(Me.ElreVexSpaceLabel4)
        Me.ElreVexGroupControl1.Location = New System.Drawing.Point(12, 53)
        Me.ElreVexGroupControl1.Name = "ElreVexGroupControl1"
        Me.ElreVexGroupControl1.Padding = New System.Windows.Forms.Padding(5)
        Me.ElreVexGroupControl1.Size = New System.Drawing.Size(946, 101)
        Me.ElreVexGroupControl1.TabIndex = 29
        Me.ElreVexGroupControl1.Text = "Pretraga"
        '
        'SearchStatus
        '
        Me.SearchStatus.CentryAddNewAllowed = False
        Me.SearchStatus.CentryAutoFetchDataOnPopup = True
        Me.SearchStatus.CentryDataObjectType = mdlEnumerators.DataObjectType.UserStatus
        Me.SearchStatus.CentryEnabledEntry = True
        Me.SearchStatus.CentryEnabledFinder = True
        Me.SearchStatus.CentryReadOnly = False
        Me.SearchStatus.CentryReadOnlyShowLabel = False
        Me.SearchStatus.CentryRemoveAllowed = True
        Me.SearchStatus.CentryShowOnlyButton = False
        Me.SearchStatus.CentryWhere = ""
        Me.SearchStatus.ID = Nothing
        Me.SearchStatus.IDArray = CType(resources.GetObject("SearchStatus.IDArray"), System.Collections.Generic.List(Of Long))
        Me.SearchStatus.Location = New System.Drawing.Point(475, 29)
        Me.SearchStatus.MultiSelect = False
        Me.SearchStatus.Name = "SearchStatus"
        Me.SearchStatus.Size = New System.Drawing.Size(165, 20)
        Me.SearchStatus.TabIndex = 1
        '
        'ElreVexSpaceLabel1
        '
        Me.ElreVexSpaceLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel1.FillEmptySpace = True
        Me.ElreVexSpaceLabel1.Location = New System.Drawing.Point(347, 32)
        Me.ElreVexSpaceLabel1.Name = "ElreVexSpaceLabel1"
        Me.ElreVexSpaceLabel1.Size = New System.Drawing.Size(122, 13)
        Me.ElreVexSpaceLabel1.TabIndex = 13
        Me.ElreVexSpaceLabel1.Text = "Status"
        '
        'ElreVexGridSupportControl1
        '
        Me.ElreVexGridSupportControl1.AllowFocus = False
        Me.ElreVexGridSupportControl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ElreVexGridSupportControl1.ElreVexGridSource = Me.Grid
        Me.ElreVexGridSupportControl1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ElreVexGridSupportControl1.Image = CType(resources.GetObject("ElreVexGridSupportControl1.Image"), System.Drawing.Image)
        Me.ElreVexGridSupportControl1.Location = New System.Drawing.Point(874, 70)
        Me.ElreVexGridSupportControl1.MenuManager = Me.BM
        Me.ElreVexGridSupportControl1.Name = "ElreVexGridSupportControl1"
        Me.ElreVexGridSupportControl1.Size = New System.Drawing.Size(62, 23)
        Me.ElreVexGridSupportControl1.TabIndex = 20
        '
        'pb_search_clear
        '
        Me.pb_search_clear.AllowFocus = False
        Me.pb_search_clear.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_search_clear.Location = New System.Drawing.Point(105, 70)
        Me.pb_search_clear.Name = "pb_search_clear"
        Me.pb_search_clear.Size = New System.Drawing.Size(89, 23)
        Me.pb_search_clear.TabIndex = 11
        Me.pb_search_clear.Text = "Očisti uvjete"
        '
        'pb_search
        '
        Me.pb_search.AllowFocus = False
        Me.pb_search.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_search.Image = My.Resources.Resources.search_16
        Me.pb_search.Location = New System.Drawing.Point(10, 70)
        Me.pb_search.Name = "pb_search"
        Me.pb_search.Size = New System.Drawing.Size(89, 23)
        Me.pb_search.TabIndex = 10
        Me.pb_search.Text = "Traži"
        '
        'SearchUsers
        '
        Me.SearchUsers.CentryAddNewAllowed = False
        Me.SearchUsers.CentryAutoFetchDataOnPopup = True
        Me.SearchUsers.CentryDataObjectType = mdlEnumerators.DataObjectType.User
        Me.SearchUsers.CentryEnabledEntry = True
        Me.SearchUsers.CentryEnabledFinder = True
        Me.SearchUsers.CentryReadOnly = False
        Me.SearchUsers.CentryReadOnlyShowLabel = False
        Me.SearchUsers.CentryRemoveAllowed = True
        Me.SearchUsers.CentryShowOnlyButton = False
        Me.SearchUsers.CentryWhere = ""
        Me.SearchUsers.ID = Nothing
        Me.SearchUsers.IDArray = CType(resources.GetObject("SearchUsers.IDArray"), System.Collections.Generic.List(Of Long))
        Me.SearchUsers.Location = New System.Drawing.Point(138, 29)
        Me.SearchUsers.MultiSelect = True
        Me.SearchUsers.Name = "SearchUsers"
        Me.SearchUsers.Size = New System.Drawing.Size(165, 20)
        Me.SearchUsers.TabIndex = 0
        '
        'ElreVexSpaceLabel4
        '
        Me.ElreVexSpaceLabel4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel4.FillEmptySpace = True
        Me.ElreVexSpaceLabel4.Location = New System.Drawing.Point(10, 32)
        Me.ElreVexSpaceLabel4.Name = "ElreVexSpaceLabel4"
        Me.ElreVexSpaceLabel4.Size = New System.Drawing.Size(122, 13)
        Me.ElreVexSpaceLabel4.TabIndex = 7
        Me.ElreVexSpaceLabel4.Text = "Djelatnik"
        '
        'Grid2
        '
        Me.Grid2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Grid2.Location = New System.Drawing.Point(0, 0)
        Me.Grid2.MainView = Me.View2
        Me.Grid2.Name = "Grid2"
        Me.Grid2.Size = New System.Drawing.Size(946, 157)
        Me.Grid2.TabIndex = 47
        Me.Grid2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.View2})
        '
        'View2
        '
        Me.View2.Appearance.FocusedRow.BackColor = System.Drawing.SystemColors.ControlDark
        Me.View2.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.Transparent
        Me.View2.Appearance.FocusedRow.BorderColor = System.Drawing.Color.Transparent
        Me.View2.Appearance.FocusedRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.View2.Appearance.FocusedRow.Options.UseBackColor = True
        Me.View2.Appearance.FocusedRow.Options.UseBorderColor = True
        Me.View2.Appearance.SelectedRow.BackColor = System.Drawing.SystemColors.ControlDark
        Me.View2.Appearance.SelectedRow.BackColor2 = System.Drawing.Color.Transparent
        Me.View2.Appearance.SelectedRow.BorderColor = System.Drawing.Color.Transparent
        Me.View2.Appearance.SelectedRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.View2.Appearance.SelectedRow.Options.UseBackColor = True
        Me.View2.Appearance.SelectedRow.Options.UseBorderColor = True
        Me.View2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.StatusName, Me.Username, Me.colColor2})
        Me.View2.DetailTabHeaderLocation = DevExpress.XtraTab.TabHeaderLocation.Left
        Me.View2.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.View2.GridControl = Me.Grid2
        Me.View2.Name = "View2"
        Me.View2.OptionsBehavior.Editable = False
        Me.View2.OptionsBehavior.ReadOnly = True
        Me.View2.OptionsCustomization.AllowFilter = False
        Me.View2.OptionsFilter.AllowColumnMRUFilterList = False
        Me.View2.OptionsFilter.AllowFilterEditor = False
        Me.View2.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.View2.OptionsFilter.AllowMRUFilterList = False
        Me.View2.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.View2.OptionsSelection.EnableAppearanceHideSelection = False
        Me.View2.OptionsView.ColumnAutoWidth = False
        Me.View2.OptionsView.ShowGroupPanel = False
        Me.View2.OptionsView.ShowIndicator = False
        '
        'StatusName
        '
        Me.StatusName.Caption = "Status"
        Me.StatusName.FieldName = "status"
        Me.StatusName.Name = "StatusName"
        Me.StatusName.Visible = True
        Me.StatusName.VisibleIndex = 0
        Me.StatusName.Width = 274
        '
        'Username
        '
        Me.Username.AppearanceCell.Options.UseTextOptions = True
        Me.Username.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Username.AppearanceHeader.Options.UseTextOptions = True
        Me.Username.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Username.Caption = "Djelatnika"
        Me.Username.DisplayFormat.FormatString = "d0"
        Me.Username.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Username.FieldName = "djelatnika"
        Me.Username.Name = "Username"
        Me.Username.Visible = True
        Me.Username.VisibleIndex = 1
        Me.Username.Width = 121
        '
        'colColor2
        '
        Me.colColor2.Caption = "Boja"
        Me.colColor2.FieldName = "color"
        Me.colColor2.Name = "colColor2"
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainerControl1.FixedPanel = DevExpress.XtraEditors.SplitFixedPanel.Panel2
        Me.SplitContainerControl1.Horizontal = False
        Me.SplitContainerControl1.Location = New System.Drawing.Point(12, 160)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        '
        'SplitContainerControl1.Panel1
        '
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.Grid)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        '
        'SplitContainerControl1.Panel2
        '
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.Grid2)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(946, 401)
        Me.SplitContainerControl1.SplitterPosition = 157
        Me.SplitContainerControl1.TabIndex = 48
        Me.SplitContainerControl1.Text = "SplitContainerControl1"
        '
        'frmUserStatusHistory
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(970, 573)
        Me.Controls.Add(Me.SplitContainerControl1)
        Me.Controls.Add(Me.ElreVexGroupControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Controls.Add(Me.BarDockControl3)
        Me.Controls.Add(Me.BarDockControl4)
        Me.Controls.Add(Me.BarDockControl2)
        Me.Controls.Add(Me.BarDockControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmUserStatusHistory"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Status djelatnika"
        CType(Me.BM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexGroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexGroupControl1.ResumeLayout(False)
        CType(Me.Grid2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.View2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barBtnClose As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents BM As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents pb_close As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_print As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarDockControl1 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockControl2 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockControl3 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockControl4 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents pb_new As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_edit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_delete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents contextMenuNew As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents contextMenuEdit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents contextMenuStatusPrint As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Grid As DevExpress.XtraGrid.GridControl
    Friend WithEvents View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents Status As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents User As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents timestamp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TimePassed As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ElreVexGroupControl1 As ObdaBex.Workspace.ElreVexGroupControl
    Friend WithEvents ElreVexGridSupportControl1 As GridSupportControl
    Friend WithEvents pb_search_clear As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_search As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents SearchUsers As ChooserControl
    Friend WithEvents ElreVexSpaceLabel4 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents SearchStatus As ChooserControl
    Friend WithEvents ElreVexSpaceLabel1 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents Grid2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents View2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents StatusName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Username As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents colColor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colColor2 As DevExpress.XtraGrid.Columns.GridColumn
End Class
