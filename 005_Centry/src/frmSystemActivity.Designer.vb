<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSystemActivity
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSystemActivity))
        Dim filterfielduser As ObdaBex.Workspace.Classes.ElreVexFilterField = New ObdaBex.Workspace.Classes.ElreVexFilterField()
        Dim ElreVexFilterFieldDate As ObdaBex.Workspace.Classes.ElreVexFilterField = New ObdaBex.Workspace.Classes.ElreVexFilterField()
        Dim ElreVexFilterFieldDate3 As ObdaBex.Workspace.Classes.ElreVexFilterField = New ObdaBex.Workspace.Classes.ElreVexFilterField()
        Dim ElreVexFilterFieldString As ObdaBex.Workspace.Classes.ElreVexFilterField = New ObdaBex.Workspace.Classes.ElreVexFilterField()
        Dim ElreVexFilterFieldString1 As ObdaBex.Workspace.Classes.ElreVexFilterField = New ObdaBex.Workspace.Classes.ElreVexFilterField()
        Dim filterfielduser1 As ObdaBex.Workspace.Classes.ElreVexFilterField = New ObdaBex.Workspace.Classes.ElreVexFilterField()
        Dim filterfielddate1 As ObdaBex.Workspace.Classes.ElreVexFilterField = New ObdaBex.Workspace.Classes.ElreVexFilterField()
        Dim filterfielddate2 As ObdaBex.Workspace.Classes.ElreVexFilterField = New ObdaBex.Workspace.Classes.ElreVexFilterField()
        Dim filterfieldstring4 As ObdaBex.Workspace.Classes.ElreVexFilterField = New ObdaBex.Workspace.Classes.ElreVexFilterField()
        Dim filterfieldstring5 As ObdaBex.Workspace.Classes.ElreVexFilterField = New ObdaBex.Workspace.Classes.ElreVexFilterField()
        Me.TabControl = New ObdaBex.Workspace.ElreVexXtraTabControl()
        Me.PageUserLogin = New DevExpress.XtraTab.XtraTabPage()
        Me.GridLogin = New DevExpress.XtraGrid.GridControl()
        Me.ViewLogin = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ElreVexGroupControl1 = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.ElreVexGridSupportControl1 = New Centry.GridSupportControl()
        Me.LoginFilter = New ObdaBex.Workspace.ElreVexFilterControl()
        Me.PageErrors = New DevExpress.XtraTab.XtraTabPage()
        Me.GridErrors = New DevExpress.XtraGrid.GridControl()
        Me.ViewErrors = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.ElreVexGroupControl2 = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.ElreVexGridSupportControl2 = New Centry.GridSupportControl()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.barBtnClose = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.contextMenuNewGroup = New DevExpress.XtraBars.BarButtonItem()
        Me.contextMenuUpdateGroup = New DevExpress.XtraBars.BarButtonItem()
        Me.contextMenuGroupPrint = New DevExpress.XtraBars.BarButtonItem()
        Me.ErrorsFilter = New ObdaBex.Workspace.ElreVexFilterControl()
        Me.PageActivities = New DevExpress.XtraTab.XtraTabPage()
        Me.splitContainerActivities = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GridActivities = New DevExpress.XtraGrid.GridControl()
        Me.viewActivities = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn21 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn22 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn23 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn24 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.pb_preview = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.gridDataPreview = New DevExpress.XtraGrid.GridControl()
        Me.viewDataPreview = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colfieldname = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colfieldvalue = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ElreVexGroupControl3 = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.ElreVexGridSupportControl3 = New Centry.GridSupportControl()
        Me.ActivitiesFilter = New ObdaBex.Workspace.ElreVexFilterControl()
        Me.PageCommunication = New DevExpress.XtraTab.XtraTabPage()
        Me.gridCommunicationLog = New DevExpress.XtraGrid.GridControl()
        Me.ViewCommunicationLog = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn25 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn26 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn27 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn28 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn30 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn29 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ElreVexGroupControl4 = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.GridSupportControl1 = New Centry.GridSupportControl()
        Me.CommunicationFilter = New ObdaBex.Workspace.ElreVexFilterControl()
        Me.ElreVexPanelControl1 = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.ElreVexLabelControl4 = New ObdaBex.Workspace.ElreVexLabelControl()
        CType(Me.TabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl.SuspendLayout()
        Me.PageUserLogin.SuspendLayout()
        CType(Me.GridLogin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewLogin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexGroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexGroupControl1.SuspendLayout()
        Me.PageErrors.SuspendLayout()
        CType(Me.GridErrors, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewErrors, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexGroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexGroupControl2.SuspendLayout()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PageActivities.SuspendLayout()
        CType(Me.splitContainerActivities, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.splitContainerActivities.SuspendLayout()
        CType(Me.GridActivities, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.viewActivities, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_preview, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridDataPreview, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.viewDataPreview, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexGroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexGroupControl3.SuspendLayout()
        Me.PageCommunication.SuspendLayout()
        CType(Me.gridCommunicationLog, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewCommunicationLog, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexGroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexGroupControl4.SuspendLayout()
        CType(Me.ElreVexPanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexPanelControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl
        '
        Me.TabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl.Location = New System.Drawing.Point(5, 98)
        Me.TabControl.Name = "TabControl"
        Me.TabControl.SelectedTabPage = Me.PageUserLogin
        Me.TabControl.Size = New System.Drawing.Size(924, 659)
        Me.TabControl.TabIndex = 214
        Me.TabControl.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.PageUserLogin, Me.PageErrors, Me.PageActivities, Me.PageCommunication})
        '
        'PageUserLogin
        '
        Me.PageUserLogin.Controls.Add(Me.GridLogin)
        Me.PageUserLogin.Controls.Add(Me.Panel1)
        Me.PageUserLogin.Controls.Add(Me.ElreVexGroupControl1)
        Me.PageUserLogin.Name = "PageUserLogin"
        Me.PageUserLogin.Padding = New System.Windows.Forms.Padding(5)
        Me.PageUserLogin.Size = New System.Drawing.Size(918, 631)
        Me.PageUserLogin.Text = "Prijave na sustav"
        '
        'GridLogin
        '
        Me.GridLogin.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridLogin.Location = New System.Drawing.Point(5, 118)
        Me.GridLogin.MainView = Me.ViewLogin
        Me.GridLogin.Name = "GridLogin"
        Me.GridLogin.Size = New System.Drawing.Size(908, 508)
        Me.GridLogin.TabIndex = 6
        Me.GridLogin.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.ViewLogin})
        '
        'ViewLogin
        '
        Me.ViewLogin.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ViewLogin.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn3, Me.GridColumn4, Me.GridColumn1, Me.GridColumn2, Me.GridColumn5, Me.GridColumn6})
        Me.ViewLogin.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.ViewLogin.GridControl = Me.GridLogin
        Me.ViewLogin.Name = "ViewLogin"
        Me.ViewLogin.OptionsBehavior.Editable = False
        Me.ViewLogin.OptionsBehavior.ReadOnly = True
        Me.ViewLogin.OptionsCustomization.AllowFilter = False
        Me.ViewLogin.OptionsFilter.AllowColumnMRUFilterList = False
        Me.ViewLogin.OptionsFilter.AllowFilterEditor = False
        Me.ViewLogin.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.ViewLogin.OptionsFilter.AllowMRUFilterList = False
        Me.ViewLogin.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.ViewLogin.OptionsView.ColumnAutoWidth = False
        Me.ViewLogin.OptionsView.EnableAppearanceEvenRow = True
        Me.ViewLogin.OptionsView.EnableAppearanceOddRow = True
        Me.ViewLogin.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumn4, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "id"
        Me.GridColumn3.FieldName = "id"
        Me.GridColumn3.Name = "GridColumn3"
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Datum"
        Me.GridColumn4.DisplayFormat.FormatString = "dd.MM.yyyy HH:mm:ss"
        Me.GridColumn4.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn4.FieldName = "time_stamp"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 0
        Me.GridColumn4.Width = 119
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Ime"
        Me.GridColumn1.FieldName = "user_name"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 1
        Me.GridColumn1.Width = 114
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Prezime"
        Me.GridColumn2.FieldName = "user_surname"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 2
        Me.GridColumn2.Width = 125
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Host"
        Me.GridColumn5.FieldName = "host_name"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 3
        Me.GridColumn5.Width = 102
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Login"
        Me.GridColumn6.FieldName = "user_username"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 4
        Me.GridColumn6.Width = 135
        '
        'Panel1
        '
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(5, 113)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(908, 5)
        Me.Panel1.TabIndex = 8
        '
        'ElreVexGroupControl1
        '
        Me.ElreVexGroupControl1.Controls.Add(Me.ElreVexGridSupportControl1)
        Me.ElreVexGroupControl1.Controls.Add(Me.LoginFilter)
        Me.ElreVexGroupControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.ElreVexGroupControl1.Location = New System.Drawing.Point(5, 5)
        Me.ElreVexGroupControl1.Name = "ElreVexGroupControl1"
        Me.ElreVexGroupControl1.Padding = New System.Windows.Forms.Padding(5)
        Me.ElreVexGroupControl1.Size = New System.Drawing.Size(908, 108)
        Me.ElreVexGroupControl1.TabIndex = 7
        Me.ElreVexGroupControl1.Text = "Pretraga"
        '
        'ElreVexGridSupportControl1
        '
        Me.ElreVexGridSupportControl1.AllowFocus = False
        Me.ElreVexGridSupportControl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ElreVexGridSupportControl1.ElreVexGridSource = Nothing
        Me.ElreVexGridSupportControl1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ElreVexGridSupportControl1.Image = CType(resources.GetObject("ElreVexGridSupportControl1.Image"), System.Drawing.Image)
        Me.ElreVexGridSupportControl1.Location = New System.Drawing.Point(836, 78)
        Me.ElreVexGridSupportControl1.Name = "ElreVexGridSupportControl1"
        Me.ElreVexGridSupportControl1.Size = New System.Drawing.Size(62, 23)
        Me.ElreVexGridSupportControl1.TabIndex = 12
        '
        'LoginFilter
        '
        Me.LoginFilter.ElreVexDatabaseLayer = Nothing
        Me.LoginFilter.ElreVexFilterColumns = ObdaBex.Workspace.Enumerators.ElreVexFilterPanelColumnsType.One
        filterfielduser.Caption = "Korisnik"
        filterfielduser.ChooserCustomDisplayField = "username"
        filterfielduser.ChooserCustomPrimaryKey = "id"
        filterfielduser.ChooserCustomQuery = Nothing
        filterfielduser.ChooserCustomTableName = "users"
        filterfielduser.ChooserDataTable = ObdaBex.Workspace.Enumerators.ElreVexDataTableType.Custom
        filterfielduser.ChooserDropDownSize = New System.Drawing.Size(0, 0)
        filterfielduser.ChooserFetchDataOnPopup = True
        filterfielduser.ChooserShowGridHeader = False
        filterfielduser.ColumnType = ObdaBex.Database.Types.DatabaseLayerDBType.Number
        filterfielduser.Compare1 = ObdaBex.Workspace.Enumerators.ElreVexFilterCompareType.Equal
        filterfielduser.Compare2 = ObdaBex.Workspace.Enumerators.ElreVexFilterCompareType.Equal
        filterfielduser.CustomControl = Nothing
        filterfielduser.FieldName = "user_id"
        filterfielduser.FilterType = ObdaBex.Workspace.Enumerators.ElreVexFilterColumnType.Chooser
        filterfielduser.Format = Nothing
        filterfielduser.Level = ObdaBex.Workspace.Enumerators.ElreVexFilterLevelType.Level0
        filterfielduser.NumberDecimals = 0
        filterfielduser.Visible = True
        filterfielduser.Width = 100
        ElreVexFilterFieldDate.Caption = "Datum"
        ElreVexFilterFieldDate.ChooserCustomDisplayField = Nothing
        ElreVexFilterFieldDate.ChooserCustomPrimaryKey = Nothing
        ElreVexFilterFieldDate.ChooserCustomQuery = Nothing
        ElreVexFilterFieldDate.ChooserCustomTableName = Nothing
        ElreVexFilterFieldDate.ChooserDataTable = ObdaBex.Workspace.Enumerators.ElreVexDataTableType.Custom
        ElreVexFilterFieldDate.ChooserDropDownSize = New System.Drawing.Size(0, 0)
        ElreVexFilterFieldDate.ChooserShowGridHeader = False
        ElreVexFilterFieldDate.ColumnType = ObdaBex.Database.Types.DatabaseLayerDBType.DateTime
        ElreVexFilterFieldDate.Compare1 = ObdaBex.Workspace.Enumerators.ElreVexFilterCompareType.GreaterOrEqual
        ElreVexFilterFieldDate.Compare2 = ObdaBex.Workspace.Enumerators.ElreVexFilterCompareType.LessOrEqual
        ElreVexFilterFieldDate.CustomControl = Nothing
        ElreVexFilterFieldDate.FieldName = "clear_time_stamp"
        ElreVexFilterFieldDate.FilterType = ObdaBex.Workspace.Enumerators.ElreVexFilterColumnType.Date
        ElreVexFilterFieldDate.Format = "dd.MM.yyyy"
        ElreVexFilterFieldDate.Level = ObdaBex.Workspace.Enumerators.ElreVexFilterLevelType.Level0
        ElreVexFilterFieldDate.NumberDecimals = 0
        ElreVexFilterFieldDate.RangedValue = True
        ElreVexFilterFieldDate.Visible = True
        ElreVexFilterFieldDate.Width = 100
        Me.LoginFilter.ElreVexFilterFields.Add(filterfielduser)
        Me.LoginFilter.ElreVexFilterFields.Add(ElreVexFilterFieldDate)
        Me.LoginFilter.ElreVexSearchPanelBorderVisible = False
        Me.LoginFilter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LoginFilter.Location = New System.Drawing.Point(7, 25)
        Me.LoginFilter.Name = "LoginFilter"
        Me.LoginFilter.Size = New System.Drawing.Size(894, 76)
        Me.LoginFilter.TabIndex = 0
        '
        'PageErrors
        '
        Me.PageErrors.Controls.Add(Me.GridErrors)
        Me.PageErrors.Controls.Add(Me.Panel2)
        Me.PageErrors.Controls.Add(Me.ElreVexGroupControl2)
        Me.PageErrors.Name = "PageErrors"
        Me.PageErrors.Padding = New System.Windows.Forms.Padding(5)
        Me.PageErrors.Size = New System.Drawing.Size(918, 631)
        Me.PageErrors.Text = "Greške"
        '
        'GridErrors
        '
        Me.GridErrors.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridErrors.Location = New System.Drawing.Point(5, 144)
        Me.GridErrors.MainView = Me.ViewErrors
        Me.GridErrors.Name = "GridErrors"
        Me.GridErrors.Size = New System.Drawing.Size(908, 482)
        Me.GridErrors.TabIndex = 8
        Me.GridErrors.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.ViewErrors})
        '
        'ViewErrors
        '
        Me.ViewErrors.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ViewErrors.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn7, Me.GridColumn8, Me.GridColumn11, Me.GridColumn12, Me.GridColumn9, Me.GridColumn10, Me.GridColumn13, Me.GridColumn14, Me.GridColumn15})
        Me.ViewErrors.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.ViewErrors.GridControl = Me.GridErrors
        Me.ViewErrors.Name = "ViewErrors"
        Me.ViewErrors.OptionsBehavior.Editable = False
        Me.ViewErrors.OptionsBehavior.ReadOnly = True
        Me.ViewErrors.OptionsCustomization.AllowFilter = False
        Me.ViewErrors.OptionsFilter.AllowColumnMRUFilterList = False
        Me.ViewErrors.OptionsFilter.AllowFilterEditor = False
        Me.ViewErrors.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.ViewErrors.OptionsFilter.AllowMRUFilterList = False
        Me.ViewErrors.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.ViewErrors.OptionsView.ColumnAutoWidth = False
        Me.ViewErrors.OptionsView.EnableAppearanceEvenRow = True
        Me.ViewErrors.OptionsView.EnableAppearanceOddRow = True
        Me.ViewErrors.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumn8, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "id"
        Me.GridColumn7.FieldName = "id"
        Me.GridColumn7.Name = "GridColumn7"
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "Datum"
        Me.GridColumn8.DisplayFormat.FormatString = "dd.MM.yyyy HH:mm:ss"
        Me.GridColumn8.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn8.FieldName = "time_stamp"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 0
        Me.GridColumn8.Width = 119
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "Host"
        Me.GridColumn11.FieldName = "host_name"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 1
        Me.GridColumn11.Width = 72
        '
        'GridColumn12
        '
        Me.GridColumn12.Caption = "Login"
        Me.GridColumn12.FieldName = "user_username"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 2
        Me.GridColumn12.Width = 87
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "Greška"
        Me.GridColumn9.FieldName = "error_text"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 3
        Me.GridColumn9.Width = 216
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "Izvor"
        Me.GridColumn10.FieldName = "error_source"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 4
        '
        'GridColumn13
        '
        Me.GridColumn13.Caption = "Modul"
        Me.GridColumn13.FieldName = "module"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 5
        Me.GridColumn13.Width = 80
        '
        'GridColumn14
        '
        Me.GridColumn14.Caption = "Poslan"
        Me.GridColumn14.FieldName = "sent"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 6
        '
        'GridColumn15
        '
        Me.GridColumn15.Caption = "Datum slanja"
        Me.GridColumn15.DisplayFormat.FormatString = "dd.MM.yyyy HH:mm:ss"
        Me.GridColumn15.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn15.FieldName = "sent_date"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 7
        '
        'Panel2
        '
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(5, 139)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(908, 5)
        Me.Panel2.TabIndex = 10
        '
        'ElreVexGroupControl2
        '
        Me.ElreVexGroupControl2.Controls.Add(Me.ElreVexGridSupportControl2)
        Me.ElreVexGroupControl2.Controls.Add(Me.ErrorsFilter)
        Me.ElreVexGroupControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.ElreVexGroupControl2.Location = New System.Drawing.Point(5, 5)
        Me.ElreVexGroupControl2.Name = "ElreVexGroupControl2"
        Me.ElreVexGroupControl2.Padding = New System.Windows.Forms.Padding(5)
        Me.ElreVexGroupControl2.Size = New System.Drawing.Size(908, 134)
        Me.ElreVexGroupControl2.TabIndex = 9
        Me.ElreVexGroupControl2.Text = "Pretraga"
        '
        'ElreVexGridSupportControl2
        '
        Me.ElreVexGridSupportControl2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ElreVexGridSupportControl2.ElreVexGridSource = Me.GridErrors
        Me.ElreVexGridSupportControl2.Image = CType(resources.GetObject("ElreVexGridSupportControl2.Image"), System.Drawing.Image)
        Me.ElreVexGridSupportControl2.Location = New System.Drawing.Point(763, 101)
        Me.ElreVexGridSupportControl2.MenuManager = Me.BarManager1
        Me.ElreVexGridSupportControl2.Name = "ElreVexGridSupportControl2"
        Me.ElreVexGridSupportControl2.Size = New System.Drawing.Size(135, 23)
        Me.ElreVexGridSupportControl2.TabIndex = 1
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.contextMenuNewGroup, Me.contextMenuUpdateGroup, Me.contextMenuGroupPrint, Me.barBtnClose})
        Me.BarManager1.MaxItemId = 8
        '
        'Bar1
        '
        Me.Bar1.BarName = "Tools"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.FloatLocation = New System.Drawing.Point(56, 136)
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.barBtnClose, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
        Me.Bar1.OptionsBar.AllowQuickCustomization = False
        Me.Bar1.OptionsBar.DisableCustomization = True
        Me.Bar1.OptionsBar.DrawDragBorder = False
        Me.Bar1.OptionsBar.MultiLine = True
        Me.Bar1.OptionsBar.UseWholeRow = True
        Me.Bar1.Text = "Tools"
        '
        'barBtnClose
        '
        Me.barBtnClose.Caption = "Zatvori"
        Me.barBtnClose.Glyph = My.Resources.Resources.exit_32
        Me.barBtnClose.Id = 7
        Me.barBtnClose.Name = "barBtnClose"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(5, 5)
        Me.barDockControlTop.Size = New System.Drawing.Size(924, 47)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(5, 757)
        Me.barDockControlBottom.Size = New System.Drawing.Size(924, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(5, 52)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 705)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(929, 52)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 705)
        '
        'contextMenuNewGroup
        '
        Me.contextMenuNewGroup.Caption = "Nova grupa"
        Me.contextMenuNewGroup.Glyph = My.Resources.Resources.group_add_16
        Me.contextMenuNewGroup.Id = 4
        Me.contextMenuNewGroup.Name = "contextMenuNewGroup"
        '
        'contextMenuUpdateGroup
        '
        Me.contextMenuUpdateGroup.Caption = "Ažuriraj grupu"
        Me.contextMenuUpdateGroup.Glyph = My.Resources.Resources.group_edit_16
        Me.contextMenuUpdateGroup.Id = 5
        Me.contextMenuUpdateGroup.Name = "contextMenuUpdateGroup"
        '
        'contextMenuGroupPrint
        '
        Me.contextMenuGroupPrint.Caption = "Ispis"
        Me.contextMenuGroupPrint.Glyph = My.Resources.Resources.printer_16
        Me.contextMenuGroupPrint.Id = 6
        Me.contextMenuGroupPrint.Name = "contextMenuGroupPrint"
        '
        'ErrorsFilter
        '
        Me.ErrorsFilter.ElreVexDatabaseLayer = Nothing
        Me.ErrorsFilter.ElreVexFilterColumns = ObdaBex.Workspace.Enumerators.ElreVexFilterPanelColumnsType.One
        ElreVexFilterFieldDate3.Caption = "Datum"
        ElreVexFilterFieldDate3.ChooserCustomDisplayField = Nothing
        ElreVexFilterFieldDate3.ChooserCustomPrimaryKey = Nothing
        ElreVexFilterFieldDate3.ChooserCustomQuery = Nothing
        ElreVexFilterFieldDate3.ChooserCustomTableName = Nothing
        ElreVexFilterFieldDate3.ChooserDataTable = ObdaBex.Workspace.Enumerators.ElreVexDataTableType.Custom
        ElreVexFilterFieldDate3.ChooserDropDownSize = New System.Drawing.Size(0, 0)
        ElreVexFilterFieldDate3.ChooserShowGridHeader = False
        ElreVexFilterFieldDate3.ColumnType = ObdaBex.Database.Types.DatabaseLayerDBType.DateTime
        ElreVexFilterFieldDate3.Compare1 = ObdaBex.Workspace.Enumerators.ElreVexFilterCompareType.GreaterOrEqual
        ElreVexFilterFieldDate3.Compare2 = ObdaBex.Workspace.Enumerators.ElreVexFilterCompareType.LessOrEqual
        ElreVexFilterFieldDate3.CustomControl = Nothing
        ElreVexFilterFieldDate3.FieldName = "clear_time_stamp"
        ElreVexFilterFieldDate3.FilterType = ObdaBex.Workspace.Enumerators.ElreVexFilterColumnType.Date
        ElreVexFilterFieldDate3.Format = "dd.MM.yyyy"
        ElreVexFilterFieldDate3.Level = ObdaBex.Workspace.Enumerators.ElreVexFilterLevelType.Level0
        ElreVexFilterFieldDate3.NumberDecimals = 0
        ElreVexFilterFieldDate3.RangedValue = True
        ElreVexFilterFieldDate3.Visible = True
        ElreVexFilterFieldDate3.Width = 100
        ElreVexFilterFieldString.Caption = "Host"
        ElreVexFilterFieldString.ChooserCustomDisplayField = Nothing
        ElreVexFilterFieldString.ChooserCustomPrimaryKey = Nothing
        ElreVexFilterFieldString.ChooserCustomQuery = Nothing
        ElreVexFilterFieldString.ChooserCustomTableName = Nothing
        ElreVexFilterFieldString.ChooserDataTable = ObdaBex.Workspace.Enumerators.ElreVexDataTableType.Custom
        ElreVexFilterFieldString.ChooserDropDownSize = New System.Drawing.Size(0, 0)
        ElreVexFilterFieldString.ChooserShowGridHeader = False
        ElreVexFilterFieldString.ColumnType = ObdaBex.Database.Types.DatabaseLayerDBType.String
        ElreVexFilterFieldString.Compare1 = ObdaBex.Workspace.Enumerators.ElreVexFilterCompareType.Equal
        ElreVexFilterFieldString.Compare2 = ObdaBex.Workspace.Enumerators.ElreVexFilterCompareType.Equal
        ElreVexFilterFieldString.CustomControl = Nothing
        ElreVexFilterFieldString.FieldName = "host_name"
        ElreVexFilterFieldString.FilterType = ObdaBex.Workspace.Enumerators.ElreVexFilterColumnType.Text
        ElreVexFilterFieldString.Format = Nothing
        ElreVexFilterFieldString.Level = ObdaBex.Workspace.Enumerators.ElreVexFilterLevelType.Level0
        ElreVexFilterFieldString.NumberDecimals = 0
        ElreVexFilterFieldString.Visible = True
        ElreVexFilterFieldString.Width = 100
        ElreVexFilterFieldString1.Caption = "Login"
        ElreVexFilterFieldString1.ChooserCustomDisplayField = Nothing
        ElreVexFilterFieldString1.ChooserCustomPrimaryKey = Nothing
        ElreVexFilterFieldString1.ChooserCustomQuery = Nothing
        ElreVexFilterFieldString1.ChooserCustomTableName = Nothing
        ElreVexFilterFieldString1.ChooserDataTable = ObdaBex.Workspace.Enumerators.ElreVexDataTableType.Custom
        ElreVexFilterFieldString1.ChooserDropDownSize = New System.Drawing.Size(0, 0)
        ElreVexFilterFieldString1.ChooserShowGridHeader = False
        ElreVexFilterFieldString1.ColumnType = ObdaBex.Database.Types.DatabaseLayerDBType.String
        ElreVexFilterFieldString1.Compare1 = ObdaBex.Workspace.Enumerators.ElreVexFilterCompareType.Equal
        ElreVexFilterFieldString1.Compare2 = ObdaBex.Workspace.Enumerators.ElreVexFilterCompareType.Equal
        ElreVexFilterFieldString1.CustomControl = Nothing
        ElreVexFilterFieldString1.FieldName = "user_username"
        ElreVexFilterFieldString1.FilterType = ObdaBex.Workspace.Enumerators.ElreVexFilterColumnType.Text
        ElreVexFilterFieldString1.Format = Nothing
        ElreVexFilterFieldString1.Level = ObdaBex.Workspace.Enumerators.ElreVexFilterLevelType.Level0
        ElreVexFilterFieldString1.NumberDecimals = 0
        ElreVexFilterFieldString1.Visible = True
        ElreVexFilterFieldString1.Width = 100
        Me.ErrorsFilter.ElreVexFilterFields.Add(ElreVexFilterFieldDate3)
        Me.ErrorsFilter.ElreVexFilterFields.Add(ElreVexFilterFieldString)
        Me.ErrorsFilter.ElreVexFilterFields.Add(ElreVexFilterFieldString1)
        Me.ErrorsFilter.ElreVexSearchPanelBorderVisible = False
        Me.ErrorsFilter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ErrorsFilter.Location = New System.Drawing.Point(7, 25)
        Me.ErrorsFilter.Name = "ErrorsFilter"
        Me.ErrorsFilter.Size = New System.Drawing.Size(894, 102)
        Me.ErrorsFilter.TabIndex = 0
        '
        'PageActivities
        '
        Me.PageActivities.Controls.Add(Me.splitContainerActivities)
        Me.PageActivities.Controls.Add(Me.ElreVexGroupControl3)
        Me.PageActivities.Name = "PageActivities"
        Me.PageActivities.Size = New System.Drawing.Size(918, 631)
        Me.PageActivities.Text = "Aktivnosti"
        '
        'splitContainerActivities
        '
        Me.splitContainerActivities.Dock = System.Windows.Forms.DockStyle.Fill
        Me.splitContainerActivities.Location = New System.Drawing.Point(0, 134)
        Me.splitContainerActivities.Name = "splitContainerActivities"
        '
        'splitContainerActivities.Panel1
        '
        Me.splitContainerActivities.Panel1.Controls.Add(Me.GridActivities)
        Me.splitContainerActivities.Panel1.Text = "Panel1"
        '
        'splitContainerActivities.Panel2
        '
        Me.splitContainerActivities.Panel2.Controls.Add(Me.gridDataPreview)
        Me.splitContainerActivities.Panel2.Text = "Panel2"
        Me.splitContainerActivities.Size = New System.Drawing.Size(918, 497)
        Me.splitContainerActivities.SplitterPosition = 753
        Me.splitContainerActivities.TabIndex = 13
        Me.splitContainerActivities.Text = "SplitContainerControl1"
        '
        'GridActivities
        '
        Me.GridActivities.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridActivities.Location = New System.Drawing.Point(0, 0)
        Me.GridActivities.MainView = Me.viewActivities
        Me.GridActivities.Name = "GridActivities"
        Me.GridActivities.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.pb_preview})
        Me.GridActivities.Size = New System.Drawing.Size(753, 497)
        Me.GridActivities.TabIndex = 10
        Me.GridActivities.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.viewActivities})
        '
        'viewActivities
        '
        Me.viewActivities.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.viewActivities.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn16, Me.GridColumn17, Me.GridColumn19, Me.GridColumn18, Me.GridColumn21, Me.GridColumn20, Me.GridColumn22, Me.GridColumn23, Me.GridColumn24})
        Me.viewActivities.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.viewActivities.GridControl = Me.GridActivities
        Me.viewActivities.Name = "viewActivities"
        Me.viewActivities.OptionsBehavior.Editable = False
        Me.viewActivities.OptionsBehavior.ReadOnly = True
        Me.viewActivities.OptionsCustomization.AllowFilter = False
        Me.viewActivities.OptionsFilter.AllowColumnMRUFilterList = False
        Me.viewActivities.OptionsFilter.AllowFilterEditor = False
        Me.viewActivities.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.viewActivities.OptionsFilter.AllowMRUFilterList = False
        Me.viewActivities.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.viewActivities.OptionsView.ColumnAutoWidth = False
        Me.viewActivities.OptionsView.EnableAppearanceEvenRow = True
        Me.viewActivities.OptionsView.EnableAppearanceOddRow = True
        Me.viewActivities.OptionsView.ShowGroupPanel = False
        Me.viewActivities.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumn17, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'GridColumn16
        '
        Me.GridColumn16.Caption = "id"
        Me.GridColumn16.FieldName = "id"
        Me.GridColumn16.Name = "GridColumn16"
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "Datum"
        Me.GridColumn17.DisplayFormat.FormatString = "dd.MM.yyyy HH:mm:ss"
        Me.GridColumn17.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn17.FieldName = "event_time_stamp"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 0
        Me.GridColumn17.Width = 119
        '
        'GridColumn19
        '
        Me.GridColumn19.Caption = "Login"
        Me.GridColumn19.FieldName = "user_display_name"
        Me.GridColumn19.Name = "GridColumn19"
        Me.GridColumn19.Visible = True
        Me.GridColumn19.VisibleIndex = 1
        Me.GridColumn19.Width = 87
        '
        'GridColumn18
        '
        Me.GridColumn18.Caption = "Objekt"
        Me.GridColumn18.FieldName = "event_object"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.Visible = True
        Me.GridColumn18.VisibleIndex = 3
        '
        'GridColumn21
        '
        Me.GridColumn21.Caption = "Tip aktivnosti"
        Me.GridColumn21.FieldName = "event_type"
        Me.GridColumn21.Name = "GridColumn21"
        Me.GridColumn21.Visible = True
        Me.GridColumn21.VisibleIndex = 4
        '
        'GridColumn20
        '
        Me.GridColumn20.Caption = "Tekst"
        Me.GridColumn20.FieldName = "event_text"
        Me.GridColumn20.Name = "GridColumn20"
        Me.GridColumn20.Visible = True
        Me.GridColumn20.VisibleIndex = 2
        Me.GridColumn20.Width = 212
        '
        'GridColumn22
        '
        Me.GridColumn22.Caption = "Vezni objekt"
        Me.GridColumn22.FieldName = "event_parent_name"
        Me.GridColumn22.Name = "GridColumn22"
        Me.GridColumn22.Visible = True
        Me.GridColumn22.VisibleIndex = 5
        '
        'GridColumn23
        '
        Me.GridColumn23.Caption = "Tip veznog objekta"
        Me.GridColumn23.FieldName = "event_parent_type"
        Me.GridColumn23.Name = "GridColumn23"
        Me.GridColumn23.Visible = True
        Me.GridColumn23.VisibleIndex = 6
        Me.GridColumn23.Width = 119
        '
        'GridColumn24
        '
        Me.GridColumn24.Caption = "Podaci"
        Me.GridColumn24.FieldName = "source"
        Me.GridColumn24.Name = "GridColumn24"
        Me.GridColumn24.Width = 118
        '
        'pb_preview
        '
        Me.pb_preview.AutoHeight = False
        Me.pb_preview.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.pb_preview.Name = "pb_preview"
        Me.pb_preview.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'gridDataPreview
        '
        Me.gridDataPreview.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gridDataPreview.Location = New System.Drawing.Point(0, 0)
        Me.gridDataPreview.MainView = Me.viewDataPreview
        Me.gridDataPreview.MenuManager = Me.BarManager1
        Me.gridDataPreview.Name = "gridDataPreview"
        Me.gridDataPreview.Size = New System.Drawing.Size(160, 497)
        Me.gridDataPreview.TabIndex = 12
        Me.gridDataPreview.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.viewDataPreview})
        '
        'viewDataPreview
        '
        Me.viewDataPreview.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.viewDataPreview.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colfieldname, Me.colfieldvalue})
        Me.viewDataPreview.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.viewDataPreview.GridControl = Me.gridDataPreview
        Me.viewDataPreview.Name = "viewDataPreview"
        Me.viewDataPreview.OptionsBehavior.Editable = False
        Me.viewDataPreview.OptionsBehavior.ReadOnly = True
        Me.viewDataPreview.OptionsCustomization.AllowFilter = False
        Me.viewDataPreview.OptionsFilter.AllowColumnMRUFilterList = False
        Me.viewDataPreview.OptionsFilter.AllowFilterEditor = False
        Me.viewDataPreview.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.viewDataPreview.OptionsFilter.AllowMRUFilterList = False
        Me.viewDataPreview.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.viewDataPreview.OptionsView.ShowGroupPanel = False
        '
        'colfieldname
        '
        Me.colfieldname.Caption = "Naziv polja"
        Me.colfieldname.FieldName = "fieldname"
        Me.colfieldname.Name = "colfieldname"
        Me.colfieldname.Visible = True
        Me.colfieldname.VisibleIndex = 0
        '
        'colfieldvalue
        '
        Me.colfieldvalue.Caption = "Vrijednost"
        Me.colfieldvalue.FieldName = "fieldvalue"
        Me.colfieldvalue.Name = "colfieldvalue"
        Me.colfieldvalue.Visible = True
        Me.colfieldvalue.VisibleIndex = 1
        '
        'ElreVexGroupControl3
        '
        Me.ElreVexGroupControl3.Controls.Add(Me.ElreVexGridSupportControl3)
        Me.ElreVexGroupControl3.Controls.Add(Me.ActivitiesFilter)
        Me.ElreVexGroupControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.ElreVexGroupControl3.Location = New System.Drawing.Point(0, 0)
        Me.ElreVexGroupControl3.Name = "ElreVexGroupControl3"
        Me.ElreVexGroupControl3.Padding = New System.Windows.Forms.Padding(5)
        Me.ElreVexGroupControl3.Size = New System.Drawing.Size(918, 134)
        Me.ElreVexGroupControl3.TabIndex = 11
        Me.ElreVexGroupControl3.Text = "Pretraga"
        '
        'ElreVexGridSupportControl3
        '
        Me.ElreVexGridSupportControl3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ElreVexGridSupportControl3.ElreVexGridSource = Me.GridActivities
        Me.ElreVexGridSupportControl3.Image = CType(resources.GetObject("ElreVexGridSupportControl3.Image"), System.Drawing.Image)
        Me.ElreVexGridSupportControl3.Location = New System.Drawing.Point(773, 101)
        Me.ElreVexGridSupportControl3.MenuManager = Me.BarManager1
        Me.ElreVexGridSupportControl3.Name = "ElreVexGridSupportControl3"
        Me.ElreVexGridSupportControl3.Size = New System.Drawing.Size(135, 23)
        Me.ElreVexGridSupportControl3.TabIndex = 1
        '
        'ActivitiesFilter
        '
        Me.ActivitiesFilter.ElreVexDatabaseLayer = Nothing
        Me.ActivitiesFilter.ElreVexFilterColumns = ObdaBex.Workspace.Enumerators.ElreVexFilterPanelColumnsType.One
        filterfielduser1.Caption = "Korisnik"
        filterfielduser1.ChooserCustomDisplayField = "username"
        filterfielduser1.ChooserCustomPrimaryKey = "id"
        filterfielduser1.ChooserCustomQuery = Nothing
        filterfielduser1.ChooserCustomTableName = "users"
        filterfielduser1.ChooserDataTable = ObdaBex.Workspace.Enumerators.ElreVexDataTableType.Custom
        filterfielduser1.ChooserDropDownSize = New System.Drawing.Size(0, 0)
        filterfielduser1.ChooserFetchDataOnPopup = True
        filterfielduser1.ChooserShowGridHeader = False
        filterfielduser1.ColumnType = ObdaBex.Database.Types.DatabaseLayerDBType.Number
        filterfielduser1.Compare1 = ObdaBex.Workspace.Enumerators.ElreVexFilterCompareType.Equal
        filterfielduser1.Compare2 = ObdaBex.Workspace.Enumerators.ElreVexFilterCompareType.Equal
        filterfielduser1.CustomControl = Nothing
        filterfielduser1.FieldName = "el.user_id"
        filterfielduser1.FilterType = ObdaBex.Workspace.Enumerators.ElreVexFilterColumnType.Chooser
        filterfielduser1.Format = Nothing
        filterfielduser1.Level = ObdaBex.Workspace.Enumerators.ElreVexFilterLevelType.Level0
        filterfielduser1.NumberDecimals = 0
        filterfielduser1.Visible = True
        filterfielduser1.Width = 100
        filterfielddate1.Caption = "Datum"
        filterfielddate1.ChooserCustomDisplayField = Nothing
        filterfielddate1.ChooserCustomPrimaryKey = Nothing
        filterfielddate1.ChooserCustomQuery = Nothing
        filterfielddate1.ChooserCustomTableName = Nothing
        filterfielddate1.ChooserDataTable = ObdaBex.Workspace.Enumerators.ElreVexDataTableType.Custom
        filterfielddate1.ChooserDropDownSize = New System.Drawing.Size(0, 0)
        filterfielddate1.ChooserShowGridHeader = False
        filterfielddate1.ColumnType = ObdaBex.Database.Types.DatabaseLayerDBType.DateTime
        filterfielddate1.Compare1 = ObdaBex.Workspace.Enumerators.ElreVexFilterCompareType.GreaterOrEqual
        filterfielddate1.Compare2 = ObdaBex.Workspace.Enumerators.ElreVexFilterCompareType.LessOrEqual
        filterfielddate1.CustomControl = Nothing
        filterfielddate1.FieldName = "el.time_stamp"
        filterfielddate1.FilterType = ObdaBex.Workspace.Enumerators.ElreVexFilterColumnType.Date
        filterfielddate1.Format = "dd.MM.yyyy"
        filterfielddate1.Level = ObdaBex.Workspace.Enumerators.ElreVexFilterLevelType.Level0
        filterfielddate1.NumberDecimals = 0
        filterfielddate1.RangedValue = True
        filterfielddate1.Visible = True
        filterfielddate1.Width = 100
        Me.ActivitiesFilter.ElreVexFilterFields.Add(filterfielduser1)
        Me.ActivitiesFilter.ElreVexFilterFields.Add(filterfielddate1)
        Me.ActivitiesFilter.ElreVexSearchPanelBorderVisible = False
        Me.ActivitiesFilter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ActivitiesFilter.Location = New System.Drawing.Point(7, 25)
        Me.ActivitiesFilter.Name = "ActivitiesFilter"
        Me.ActivitiesFilter.Size = New System.Drawing.Size(904, 102)
        Me.ActivitiesFilter.TabIndex = 0
        '
        'PageCommunication
        '
        Me.PageCommunication.Controls.Add(Me.gridCommunicationLog)
        Me.PageCommunication.Controls.Add(Me.ElreVexGroupControl4)
        Me.PageCommunication.Name = "PageCommunication"
        Me.PageCommunication.Size = New System.Drawing.Size(918, 631)
        Me.PageCommunication.Text = "Komunikacije"
        '
        'gridCommunicationLog
        '
        Me.gridCommunicationLog.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gridCommunicationLog.Location = New System.Drawing.Point(0, 134)
        Me.gridCommunicationLog.MainView = Me.ViewCommunicationLog
        Me.gridCommunicationLog.Name = "gridCommunicationLog"
        Me.gridCommunicationLog.Size = New System.Drawing.Size(918, 497)
        Me.gridCommunicationLog.TabIndex = 13
        Me.gridCommunicationLog.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.ViewCommunicationLog})
        '
        'ViewCommunicationLog
        '
        Me.ViewCommunicationLog.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ViewCommunicationLog.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn25, Me.GridColumn26, Me.GridColumn27, Me.GridColumn28, Me.GridColumn30, Me.GridColumn29})
        Me.ViewCommunicationLog.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.ViewCommunicationLog.GridControl = Me.gridCommunicationLog
        Me.ViewCommunicationLog.Name = "ViewCommunicationLog"
        Me.ViewCommunicationLog.OptionsBehavior.ReadOnly = True
        Me.ViewCommunicationLog.OptionsCustomization.AllowFilter = False
        Me.ViewCommunicationLog.OptionsFilter.AllowColumnMRUFilterList = False
        Me.ViewCommunicationLog.OptionsFilter.AllowFilterEditor = False
        Me.ViewCommunicationLog.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.ViewCommunicationLog.OptionsFilter.AllowMRUFilterList = False
        Me.ViewCommunicationLog.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.ViewCommunicationLog.OptionsView.ColumnAutoWidth = False
        Me.ViewCommunicationLog.OptionsView.EnableAppearanceEvenRow = True
        Me.ViewCommunicationLog.OptionsView.EnableAppearanceOddRow = True
        Me.ViewCommunicationLog.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumn26, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'GridColumn25
        '
        Me.GridColumn25.Caption = "id"
        Me.GridColumn25.FieldName = "id"
        Me.GridColumn25.Name = "GridColumn25"
        '
        'GridColumn26
        '
        Me.GridColumn26.Caption = "Datum"
        Me.GridColumn26.DisplayFormat.FormatString = "dd.MM.yyyy HH:mm:ss"
        Me.GridColumn26.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn26.FieldName = "time_stamp"
        Me.GridColumn26.Name = "GridColumn26"
        Me.GridColumn26.OptionsColumn.AllowFocus = False
        Me.GridColumn26.Visible = True
        Me.GridColumn26.VisibleIndex = 0
        Me.GridColumn26.Width = 170
        '
        'GridColumn27
        '
        Me.GridColumn27.Caption = "Zapis"
        Me.GridColumn27.FieldName = "message"
        Me.GridColumn27.Name = "GridColumn27"
        Me.GridColumn27.Visible = True
        Me.GridColumn27.VisibleIndex = 1
        Me.GridColumn27.Width = 537
        '
        'GridColumn28
        '
        Me.GridColumn28.Caption = "Tip zapisa"
        Me.GridColumn28.FieldName = "log_type"
        Me.GridColumn28.Name = "GridColumn28"
        Me.GridColumn28.OptionsColumn.AllowFocus = False
        Me.GridColumn28.Visible = True
        Me.GridColumn28.VisibleIndex = 2
        Me.GridColumn28.Width = 86
        '
        'GridColumn30
        '
        Me.GridColumn30.Caption = "Tip komunikacije"
        Me.GridColumn30.FieldName = "communication_type"
        Me.GridColumn30.Name = "GridColumn30"
        Me.GridColumn30.OptionsColumn.AllowFocus = False
        Me.GridColumn30.Visible = True
        Me.GridColumn30.VisibleIndex = 3
        '
        'GridColumn29
        '
        Me.GridColumn29.Caption = "Communication_Id"
        Me.GridColumn29.FieldName = "communication_id"
        Me.GridColumn29.GroupInterval = DevExpress.XtraGrid.ColumnGroupInterval.Date
        Me.GridColumn29.Name = "GridColumn29"
        Me.GridColumn29.Width = 102
        '
        'ElreVexGroupControl4
        '
        Me.ElreVexGroupControl4.Controls.Add(Me.GridSupportControl1)
        Me.ElreVexGroupControl4.Controls.Add(Me.CommunicationFilter)
        Me.ElreVexGroupControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.ElreVexGroupControl4.Location = New System.Drawing.Point(0, 0)
        Me.ElreVexGroupControl4.Name = "ElreVexGroupControl4"
        Me.ElreVexGroupControl4.Padding = New System.Windows.Forms.Padding(5)
        Me.ElreVexGroupControl4.Size = New System.Drawing.Size(918, 134)
        Me.ElreVexGroupControl4.TabIndex = 12
        Me.ElreVexGroupControl4.Text = "Pretraga"
        '
        'GridSupportControl1
        '
        Me.GridSupportControl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridSupportControl1.ElreVexGridSource = Me.gridCommunicationLog
        Me.GridSupportControl1.Image = CType(resources.GetObject("GridSupportControl1.Image"), System.Drawing.Image)
        Me.GridSupportControl1.Location = New System.Drawing.Point(773, 101)
        Me.GridSupportControl1.MenuManager = Me.BarManager1
        Me.GridSupportControl1.Name = "GridSupportControl1"
        Me.GridSupportControl1.Size = New System.Drawing.Size(135, 23)
        Me.GridSupportControl1.TabIndex = 1
        '
        'CommunicationFilter
        '
        Me.CommunicationFilter.ElreVexDatabaseLayer = Nothing
        Me.CommunicationFilter.ElreVexFilterColumns = ObdaBex.Workspace.Enumerators.ElreVexFilterPanelColumnsType.One
        filterfielddate2.Caption = "Datum"
        filterfielddate2.ChooserCustomDisplayField = Nothing
        filterfielddate2.ChooserCustomPrimaryKey = Nothing
        filterfielddate2.ChooserCustomQuery = Nothing
        filterfielddate2.ChooserCustomTableName = Nothing
        filterfielddate2.ChooserDataTable = ObdaBex.Workspace.Enumerators.ElreVexDataTableType.Custom
        filterfielddate2.ChooserDropDownSize = New System.Drawing.Size(0, 0)
        filterfielddate2.ChooserShowGridHeader = False
        filterfielddate2.ColumnType = ObdaBex.Database.Types.DatabaseLayerDBType.DateTime
        filterfielddate2.Compare1 = ObdaBex.Workspace.Enumerators.ElreVexFilterCompareType.GreaterOrEqual
        filterfielddate2.Compare2 = ObdaBex.Workspace.Enumerators.ElreVexFilterCompareType.LessOrEqual
        filterfielddate2.CustomControl = Nothing
        filterfielddate2.FieldName = "cl.time_stamp"
        filterfielddate2.FilterType = ObdaBex.Workspace.Enumerators.ElreVexFilterColumnType.Date
        filterfielddate2.Format = "dd.MM.yyyy."
        filterfielddate2.Level = ObdaBex.Workspace.Enumerators.ElreVexFilterLevelType.Level0
        filterfielddate2.NumberDecimals = 0
        filterfielddate2.RangedValue = True
        filterfielddate2.Visible = True
        filterfielddate2.Width = 100
        filterfieldstring4.Caption = "Tip zapisa"
        filterfieldstring4.ChooserCustomDisplayField = ""
        filterfieldstring4.ChooserCustomPrimaryKey = ""
        filterfieldstring4.ChooserCustomQuery = Nothing
        filterfieldstring4.ChooserCustomTableName = ""
        filterfieldstring4.ChooserDataTable = ObdaBex.Workspace.Enumerators.ElreVexDataTableType.Custom
        filterfieldstring4.ChooserDropDownSize = New System.Drawing.Size(0, 0)
        filterfieldstring4.ChooserShowGridHeader = False
        filterfieldstring4.ColumnType = ObdaBex.Database.Types.DatabaseLayerDBType.String
        filterfieldstring4.Compare1 = ObdaBex.Workspace.Enumerators.ElreVexFilterCompareType.XLikeX
        filterfieldstring4.Compare2 = ObdaBex.Workspace.Enumerators.ElreVexFilterCompareType.Equal
        filterfieldstring4.CustomControl = Nothing
        filterfieldstring4.FieldName = "cl.type"
        filterfieldstring4.FilterType = ObdaBex.Workspace.Enumerators.ElreVexFilterColumnType.Text
        filterfieldstring4.Format = Nothing
        filterfieldstring4.Level = ObdaBex.Workspace.Enumerators.ElreVexFilterLevelType.Level0
        filterfieldstring4.NumberDecimals = 0
        filterfieldstring4.Visible = True
        filterfieldstring4.Width = 100
        filterfieldstring5.Caption = "Tip komunikacije"
        filterfieldstring5.ChooserCustomDisplayField = ""
        filterfieldstring5.ChooserCustomPrimaryKey = ""
        filterfieldstring5.ChooserCustomQuery = Nothing
        filterfieldstring5.ChooserCustomTableName = ""
        filterfieldstring5.ChooserDataTable = ObdaBex.Workspace.Enumerators.ElreVexDataTableType.Custom
        filterfieldstring5.ChooserDropDownSize = New System.Drawing.Size(0, 0)
        filterfieldstring5.ChooserShowGridHeader = False
        filterfieldstring5.ColumnType = ObdaBex.Database.Types.DatabaseLayerDBType.String
        filterfieldstring5.Compare1 = ObdaBex.Workspace.Enumerators.ElreVexFilterCompareType.XLikeX
        filterfieldstring5.Compare2 = ObdaBex.Workspace.Enumerators.ElreVexFilterCompareType.Equal
        filterfieldstring5.CustomControl = Nothing
        filterfieldstring5.FieldName = "c.type"
        filterfieldstring5.FilterType = ObdaBex.Workspace.Enumerators.ElreVexFilterColumnType.Text
        filterfieldstring5.Format = Nothing
        filterfieldstring5.Level = ObdaBex.Workspace.Enumerators.ElreVexFilterLevelType.Level0
        filterfieldstring5.NumberDecimals = 0
        filterfieldstring5.Visible = True
        filterfieldstring5.Width = 100
        Me.CommunicationFilter.ElreVexFilterFields.Add(filterfielddate2)
        Me.CommunicationFilter.ElreVexFilterFields.Add(filterfieldstring4)
        Me.CommunicationFilter.ElreVexFilterFields.Add(filterfieldstring5)
        Me.CommunicationFilter.ElreVexSearchPanelBorderVisible = False
        Me.CommunicationFilter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CommunicationFilter.Location = New System.Drawing.Point(7, 25)
        Me.CommunicationFilter.Name = "CommunicationFilter"
        Me.CommunicationFilter.Size = New System.Drawing.Size(904, 102)
        Me.CommunicationFilter.TabIndex = 0
        '
        'ElreVexPanelControl1
        '
        Me.ElreVexPanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ElreVexPanelControl1.Controls.Add(Me.ElreVexLabelControl4)
        Me.ElreVexPanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.ElreVexPanelControl1.Location = New System.Drawing.Point(5, 52)
        Me.ElreVexPanelControl1.Name = "ElreVexPanelControl1"
        Me.ElreVexPanelControl1.Size = New System.Drawing.Size(924, 46)
        Me.ElreVexPanelControl1.TabIndex = 219
        '
        'ElreVexLabelControl4
        '
        Me.ElreVexLabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ElreVexLabelControl4.Location = New System.Drawing.Point(7, 6)
        Me.ElreVexLabelControl4.Name = "ElreVexLabelControl4"
        Me.ElreVexLabelControl4.Size = New System.Drawing.Size(287, 33)
        Me.ElreVexLabelControl4.TabIndex = 209
        Me.ElreVexLabelControl4.Text = "Prikaz aktivnosti sustava"
        '
        'frmSystemActivity
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(934, 762)
        Me.Controls.Add(Me.TabControl)
        Me.Controls.Add(Me.ElreVexPanelControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmSystemActivity"
        Me.Padding = New System.Windows.Forms.Padding(5)
        Me.Text = "Aktivnost sustava"
        CType(Me.TabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl.ResumeLayout(False)
        Me.PageUserLogin.ResumeLayout(False)
        CType(Me.GridLogin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewLogin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexGroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexGroupControl1.ResumeLayout(False)
        Me.PageErrors.ResumeLayout(False)
        CType(Me.GridErrors, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewErrors, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexGroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexGroupControl2.ResumeLayout(False)
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PageActivities.ResumeLayout(False)
        CType(Me.splitContainerActivities, System.ComponentModel.ISupportInitialize).EndInit()
        Me.splitContainerActivities.ResumeLayout(False)
        CType(Me.GridActivities, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.viewActivities, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_preview, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridDataPreview, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.viewDataPreview, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexGroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexGroupControl3.ResumeLayout(False)
        Me.PageCommunication.ResumeLayout(False)
        CType(Me.gridCommunicationLog, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewCommunicationLog, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexGroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexGroupControl4.ResumeLayout(False)
        CType(Me.ElreVexPanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexPanelControl1.ResumeLayout(False)
        Me.ElreVexPanelControl1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TabControl As ObdaBex.Workspace.ElreVexXtraTabControl
    Friend WithEvents PageUserLogin As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents PageErrors As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GridLogin As DevExpress.XtraGrid.GridControl
    Friend WithEvents ViewLogin As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ElreVexGroupControl1 As ObdaBex.Workspace.ElreVexGroupControl
    Friend WithEvents LoginFilter As ObdaBex.Workspace.ElreVexFilterControl
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridErrors As DevExpress.XtraGrid.GridControl
    Friend WithEvents ViewErrors As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ElreVexGroupControl2 As ObdaBex.Workspace.ElreVexGroupControl
    Friend WithEvents ErrorsFilter As ObdaBex.Workspace.ElreVexFilterControl
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents barBtnClose As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents contextMenuNewGroup As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents contextMenuUpdateGroup As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents contextMenuGroupPrint As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ElreVexPanelControl1 As ObdaBex.Workspace.ElreVexPanelControl
    Friend WithEvents ElreVexLabelControl4 As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents PageActivities As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GridActivities As DevExpress.XtraGrid.GridControl
    Friend WithEvents viewActivities As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn19 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn21 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn20 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ElreVexGroupControl3 As ObdaBex.Workspace.ElreVexGroupControl
    Friend WithEvents ActivitiesFilter As ObdaBex.Workspace.ElreVexFilterControl
    Friend WithEvents GridColumn22 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn23 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn24 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents pb_preview As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents gridDataPreview As DevExpress.XtraGrid.GridControl
    Friend WithEvents viewDataPreview As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colfieldname As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colfieldvalue As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents splitContainerActivities As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents ElreVexGridSupportControl2 As GridSupportControl
    Friend WithEvents ElreVexGridSupportControl3 As GridSupportControl
    Friend WithEvents ElreVexGridSupportControl1 As GridSupportControl
    Friend WithEvents PageCommunication As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents gridCommunicationLog As DevExpress.XtraGrid.GridControl
    Friend WithEvents ViewCommunicationLog As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn25 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn26 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn27 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn28 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn29 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ElreVexGroupControl4 As ObdaBex.Workspace.ElreVexGroupControl
    Friend WithEvents GridSupportControl1 As GridSupportControl
    Friend WithEvents CommunicationFilter As ObdaBex.Workspace.ElreVexFilterControl
    Friend WithEvents GridColumn30 As DevExpress.XtraGrid.Columns.GridColumn
End Class
