<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOrganization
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmOrganization))
        Me.txtName = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.ElreVexSpaceLabel3 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel2 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel1 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.pb_izlaz = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_spremi = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.memoDescription = New ObdaBex.Workspace.ElreVexMemoEdit()
        Me.TM = New ObdaBex.Database.TransactionManager(Me.components)
        Me.checkActive = New ObdaBex.Workspace.ElreVexCheckEdit()
        Me.chooserLeader = New Centry.ChooserControl()
        Me.ElreVexGroupControl1 = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.ElreVexGroupControl2 = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.pb_unselect_user = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_select_user = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.ElreVexPanelControl1 = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.pb_search_user = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.txt_search_user = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.grid_unselected_users = New ObdaBex.Workspace.ElreVexGridControl()
        Me.ViewUnselectedUsers = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.ColUserName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.grid_selected_users = New ObdaBex.Workspace.ElreVexGridControl()
        Me.ViewSelectedUsers = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.ColUser = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColAdministrator = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.check_administrator = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.ColCaseNew = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.check_case_new = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.ColCaseView = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.check_case_view = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.ColCalendarView = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.check_calendar_view = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.pb_unselect_all_users = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_select_all_users = New ObdaBex.Workspace.ElreVexSimpleButton()
        CType(Me.txtName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.memoDescription.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.checkActive.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexGroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexGroupControl1.SuspendLayout()
        CType(Me.ElreVexGroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexGroupControl2.SuspendLayout()
        CType(Me.ElreVexPanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexPanelControl1.SuspendLayout()
        CType(Me.txt_search_user.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grid_unselected_users, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewUnselectedUsers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grid_selected_users, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewSelectedUsers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.check_administrator, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.check_case_new, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.check_case_view, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.check_calendar_view, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtName
        '
        Me.txtName.EnterMoveNextControl = True
        Me.txtName.Location = New System.Drawing.Point(127, 33)
        Me.txtName.Name = "txtName"
        Me.txtName.Properties.MaxLength = 200
        Me.txtName.Size = New System.Drawing.Size(267, 20)
        Me.txtName.TabIndex = 1
        Me.TM.SettmBindableProperty(Me.txtName, "EditValue")
        Me.TM.SettmColumnName(Me.txtName, "name")
        Me.TM.SettmDataFormatString(Me.txtName, "")
        Me.TM.SettmDefaultValue(Me.txtName, "")
        Me.TM.SettmGroupBy(Me.txtName, "")
        Me.TM.SettmHaving(Me.txtName, "")
        Me.TM.SettmNullValue(Me.txtName, "")
        Me.TM.SettmSelectExpression(Me.txtName, "")
        Me.TM.SettmUseInInsert(Me.txtName, True)
        Me.TM.SettmUseInSelect(Me.txtName, True)
        Me.TM.SettmUseInUpdate(Me.txtName, True)
        '
        'ElreVexSpaceLabel3
        '
        Me.ElreVexSpaceLabel3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel3.FillEmptySpace = True
        Me.ElreVexSpaceLabel3.Location = New System.Drawing.Point(14, 62)
        Me.ElreVexSpaceLabel3.Name = "ElreVexSpaceLabel3"
        Me.ElreVexSpaceLabel3.Size = New System.Drawing.Size(107, 13)
        Me.ElreVexSpaceLabel3.TabIndex = 310
        Me.ElreVexSpaceLabel3.Text = "Opis"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel3, "")
        '
        'ElreVexSpaceLabel2
        '
        Me.ElreVexSpaceLabel2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel2.FillEmptySpace = True
        Me.ElreVexSpaceLabel2.Location = New System.Drawing.Point(14, 216)
        Me.ElreVexSpaceLabel2.Name = "ElreVexSpaceLabel2"
        Me.ElreVexSpaceLabel2.Size = New System.Drawing.Size(107, 13)
        Me.ElreVexSpaceLabel2.TabIndex = 311
        Me.ElreVexSpaceLabel2.Text = "Voditelj"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel2, "")
        '
        'ElreVexSpaceLabel1
        '
        Me.ElreVexSpaceLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel1.FillEmptySpace = True
        Me.ElreVexSpaceLabel1.Location = New System.Drawing.Point(14, 36)
        Me.ElreVexSpaceLabel1.Name = "ElreVexSpaceLabel1"
        Me.ElreVexSpaceLabel1.Size = New System.Drawing.Size(107, 13)
        Me.ElreVexSpaceLabel1.TabIndex = 312
        Me.ElreVexSpaceLabel1.Text = "Naziv"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel1, "")
        '
        'pb_izlaz
        '
        Me.pb_izlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_izlaz.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_izlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.pb_izlaz.Image = Global.Centry.My.Resources.Resources.exit_16
        Me.pb_izlaz.Location = New System.Drawing.Point(1065, 350)
        Me.pb_izlaz.Name = "pb_izlaz"
        Me.pb_izlaz.Size = New System.Drawing.Size(75, 23)
        Me.pb_izlaz.TabIndex = 309
        Me.pb_izlaz.Text = "Izlaz"
        Me.TM.SettmBindableProperty(Me.pb_izlaz, "")
        Me.TM.SettmColumnName(Me.pb_izlaz, "")
        Me.TM.SettmDataFormatString(Me.pb_izlaz, "")
        Me.TM.SettmDefaultValue(Me.pb_izlaz, "")
        Me.TM.SettmGroupBy(Me.pb_izlaz, "")
        Me.TM.SettmHaving(Me.pb_izlaz, "")
        Me.TM.SettmNullValue(Me.pb_izlaz, "")
        Me.TM.SettmSelectExpression(Me.pb_izlaz, "")
        '
        'pb_spremi
        '
        Me.pb_spremi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_spremi.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_spremi.Image = Global.Centry.My.Resources.Resources.save_16
        Me.pb_spremi.Location = New System.Drawing.Point(984, 350)
        Me.pb_spremi.Name = "pb_spremi"
        Me.pb_spremi.Size = New System.Drawing.Size(75, 23)
        Me.pb_spremi.TabIndex = 308
        Me.pb_spremi.Text = "Spremi"
        Me.TM.SettmBindableProperty(Me.pb_spremi, "")
        Me.TM.SettmColumnName(Me.pb_spremi, "")
        Me.TM.SettmDataFormatString(Me.pb_spremi, "")
        Me.TM.SettmDefaultValue(Me.pb_spremi, "")
        Me.TM.SettmGroupBy(Me.pb_spremi, "")
        Me.TM.SettmHaving(Me.pb_spremi, "")
        Me.TM.SettmNullValue(Me.pb_spremi, "")
        Me.TM.SettmSelectExpression(Me.pb_spremi, "")
        '
        'memoDescription
        '
        Me.memoDescription.Location = New System.Drawing.Point(127, 61)
        Me.memoDescription.Name = "memoDescription"
        Me.memoDescription.Size = New System.Drawing.Size(267, 144)
        Me.memoDescription.TabIndex = 2
        Me.TM.SettmBindableProperty(Me.memoDescription, "EditValue")
        Me.TM.SettmColumnName(Me.memoDescription, "description")
        Me.TM.SettmDataFormatString(Me.memoDescription, "")
        Me.TM.SettmDefaultValue(Me.memoDescription, "")
        Me.TM.SettmGroupBy(Me.memoDescription, "")
        Me.TM.SettmHaving(Me.memoDescription, "")
        Me.TM.SettmNullValue(Me.memoDescription, "")
        Me.TM.SettmSelectExpression(Me.memoDescription, "")
        Me.TM.SettmUseInInsert(Me.memoDescription, True)
        Me.TM.SettmUseInSelect(Me.memoDescription, True)
        Me.TM.SettmUseInUpdate(Me.memoDescription, True)
        '
        'TM
        '
        Me.TM.Common = Nothing
        Me.TM.DefaultValues = Nothing
        Me.TM.PrimaryKey = "id"
        Me.TM.PrimaryKeyFunction = Nothing
        Me.TM.PrimaryKeyType = ObdaBex.Database.Types.DatabaseLayerDBType.Number
        Me.TM.PrimaryKeyValue = Nothing
        Me.TM.Query = Nothing
        Me.TM.TableViewName = "Organization"
        '
        'checkActive
        '
        Me.checkActive.EnterMoveNextControl = True
        Me.checkActive.Location = New System.Drawing.Point(14, 258)
        Me.checkActive.Name = "checkActive"
        Me.checkActive.Properties.Caption = "Aktivna"
        Me.checkActive.Size = New System.Drawing.Size(218, 19)
        Me.checkActive.TabIndex = 4
        Me.TM.SettmBindableProperty(Me.checkActive, "EditValue")
        Me.TM.SettmColumnName(Me.checkActive, "active")
        Me.TM.SettmDataFormatString(Me.checkActive, "")
        Me.TM.SettmDefaultValue(Me.checkActive, "1")
        Me.TM.SettmGroupBy(Me.checkActive, "")
        Me.TM.SettmHaving(Me.checkActive, "")
        Me.TM.SettmNullValue(Me.checkActive, "")
        Me.TM.SettmSelectExpression(Me.checkActive, "")
        Me.TM.SettmUseInInsert(Me.checkActive, True)
        Me.TM.SettmUseInSelect(Me.checkActive, True)
        Me.TM.SettmUseInUpdate(Me.checkActive, True)
        '
        'chooserLeader
        '
        Me.chooserLeader.CentryAddNewAllowed = True
        Me.chooserLeader.CentryAutoFetchDataOnPopup = True
        Me.chooserLeader.CentryDataObjectType = Centry.DataObjectType.User
        Me.chooserLeader.CentryEnabledEntry = True
        Me.chooserLeader.CentryEnabledFinder = True
        Me.chooserLeader.CentryReadOnly = False
        Me.chooserLeader.CentryReadOnlyShowLabel = False
        Me.chooserLeader.CentryRemoveAllowed = True
        Me.chooserLeader.CentryShowOnlyButton = False
        Me.chooserLeader.CentryWhere = ""
        Me.chooserLeader.ID = Nothing
        Me.chooserLeader.IDArray = CType(resources.GetObject("chooserLeader.IDArray"), System.Collections.Generic.List(Of Long))
        Me.chooserLeader.Location = New System.Drawing.Point(127, 213)
        Me.chooserLeader.MultiSelect = False
        Me.chooserLeader.Name = "chooserLeader"
        Me.chooserLeader.Size = New System.Drawing.Size(267, 20)
        Me.chooserLeader.TabIndex = 3
        Me.TM.SettmBindableProperty(Me.chooserLeader, "ID")
        Me.TM.SettmColumnName(Me.chooserLeader, "leader_id")
        Me.TM.SettmDataFormatString(Me.chooserLeader, "")
        Me.TM.SettmDefaultValue(Me.chooserLeader, "")
        Me.TM.SettmGroupBy(Me.chooserLeader, "")
        Me.TM.SettmHaving(Me.chooserLeader, "")
        Me.TM.SettmNullValue(Me.chooserLeader, "")
        Me.TM.SettmSelectExpression(Me.chooserLeader, "")
        Me.TM.SettmUseInInsert(Me.chooserLeader, True)
        Me.TM.SettmUseInSelect(Me.chooserLeader, True)
        Me.TM.SettmUseInUpdate(Me.chooserLeader, True)
        '
        'ElreVexGroupControl1
        '
        Me.ElreVexGroupControl1.Controls.Add(Me.ElreVexSpaceLabel1)
        Me.ElreVexGroupControl1.Controls.Add(Me.checkActive)
        Me.ElreVexGroupControl1.Controls.Add(Me.ElreVexSpaceLabel2)
        Me.ElreVexGroupControl1.Controls.Add(Me.memoDescription)
        Me.ElreVexGroupControl1.Controls.Add(Me.ElreVexSpaceLabel3)
        Me.ElreVexGroupControl1.Controls.Add(Me.chooserLeader)
        Me.ElreVexGroupControl1.Controls.Add(Me.txtName)
        Me.ElreVexGroupControl1.Location = New System.Drawing.Point(12, 12)
        Me.ElreVexGroupControl1.Name = "ElreVexGroupControl1"
        Me.ElreVexGroupControl1.Size = New System.Drawing.Size(406, 324)
        Me.ElreVexGroupControl1.TabIndex = 314
        Me.ElreVexGroupControl1.Text = "Osnovni podaci"
        Me.TM.SettmBindableProperty(Me.ElreVexGroupControl1, "")
        Me.TM.SettmColumnName(Me.ElreVexGroupControl1, "")
        Me.TM.SettmDataFormatString(Me.ElreVexGroupControl1, "")
        Me.TM.SettmDefaultValue(Me.ElreVexGroupControl1, "")
        Me.TM.SettmGroupBy(Me.ElreVexGroupControl1, "")
        Me.TM.SettmHaving(Me.ElreVexGroupControl1, "")
        Me.TM.SettmNullValue(Me.ElreVexGroupControl1, "")
        Me.TM.SettmSelectExpression(Me.ElreVexGroupControl1, "")
        '
        'ElreVexGroupControl2
        '
        Me.ElreVexGroupControl2.Controls.Add(Me.pb_select_all_users)
        Me.ElreVexGroupControl2.Controls.Add(Me.pb_unselect_user)
        Me.ElreVexGroupControl2.Controls.Add(Me.pb_unselect_all_users)
        Me.ElreVexGroupControl2.Controls.Add(Me.pb_select_user)
        Me.ElreVexGroupControl2.Controls.Add(Me.ElreVexPanelControl1)
        Me.ElreVexGroupControl2.Controls.Add(Me.grid_selected_users)
        Me.ElreVexGroupControl2.Location = New System.Drawing.Point(424, 12)
        Me.ElreVexGroupControl2.Name = "ElreVexGroupControl2"
        Me.ElreVexGroupControl2.Size = New System.Drawing.Size(718, 326)
        Me.ElreVexGroupControl2.TabIndex = 315
        Me.ElreVexGroupControl2.Text = "Korisnici"
        Me.TM.SettmBindableProperty(Me.ElreVexGroupControl2, "")
        Me.TM.SettmColumnName(Me.ElreVexGroupControl2, "")
        Me.TM.SettmDataFormatString(Me.ElreVexGroupControl2, "")
        Me.TM.SettmDefaultValue(Me.ElreVexGroupControl2, "")
        Me.TM.SettmGroupBy(Me.ElreVexGroupControl2, "")
        Me.TM.SettmHaving(Me.ElreVexGroupControl2, "")
        Me.TM.SettmNullValue(Me.ElreVexGroupControl2, "")
        Me.TM.SettmSelectExpression(Me.ElreVexGroupControl2, "")
        '
        'pb_unselect_user
        '
        Me.pb_unselect_user.AllowFocus = False
        Me.pb_unselect_user.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_unselect_user.Image = Global.Centry.My.Resources.Resources.arrow_right_24
        Me.pb_unselect_user.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.pb_unselect_user.Location = New System.Drawing.Point(381, 144)
        Me.pb_unselect_user.Name = "pb_unselect_user"
        Me.pb_unselect_user.Size = New System.Drawing.Size(36, 23)
        Me.pb_unselect_user.TabIndex = 3
        Me.TM.SettmBindableProperty(Me.pb_unselect_user, "")
        Me.TM.SettmColumnName(Me.pb_unselect_user, "")
        Me.TM.SettmDataFormatString(Me.pb_unselect_user, "")
        Me.TM.SettmDefaultValue(Me.pb_unselect_user, "")
        Me.TM.SettmGroupBy(Me.pb_unselect_user, "")
        Me.TM.SettmHaving(Me.pb_unselect_user, "")
        Me.TM.SettmNullValue(Me.pb_unselect_user, "")
        Me.TM.SettmSelectExpression(Me.pb_unselect_user, "")
        '
        'pb_select_user
        '
        Me.pb_select_user.AllowFocus = False
        Me.pb_select_user.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_select_user.Image = Global.Centry.My.Resources.Resources.arrow_left_24
        Me.pb_select_user.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.pb_select_user.Location = New System.Drawing.Point(381, 115)
        Me.pb_select_user.Name = "pb_select_user"
        Me.pb_select_user.Size = New System.Drawing.Size(36, 23)
        Me.pb_select_user.TabIndex = 2
        Me.TM.SettmBindableProperty(Me.pb_select_user, "")
        Me.TM.SettmColumnName(Me.pb_select_user, "")
        Me.TM.SettmDataFormatString(Me.pb_select_user, "")
        Me.TM.SettmDefaultValue(Me.pb_select_user, "")
        Me.TM.SettmGroupBy(Me.pb_select_user, "")
        Me.TM.SettmHaving(Me.pb_select_user, "")
        Me.TM.SettmNullValue(Me.pb_select_user, "")
        Me.TM.SettmSelectExpression(Me.pb_select_user, "")
        '
        'ElreVexPanelControl1
        '
        Me.ElreVexPanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ElreVexPanelControl1.Controls.Add(Me.pb_search_user)
        Me.ElreVexPanelControl1.Controls.Add(Me.txt_search_user)
        Me.ElreVexPanelControl1.Controls.Add(Me.grid_unselected_users)
        Me.ElreVexPanelControl1.Location = New System.Drawing.Point(423, 20)
        Me.ElreVexPanelControl1.Name = "ElreVexPanelControl1"
        Me.ElreVexPanelControl1.Size = New System.Drawing.Size(292, 266)
        Me.ElreVexPanelControl1.TabIndex = 1
        Me.TM.SettmBindableProperty(Me.ElreVexPanelControl1, "")
        Me.TM.SettmColumnName(Me.ElreVexPanelControl1, "")
        Me.TM.SettmDataFormatString(Me.ElreVexPanelControl1, "")
        Me.TM.SettmDefaultValue(Me.ElreVexPanelControl1, "")
        Me.TM.SettmGroupBy(Me.ElreVexPanelControl1, "")
        Me.TM.SettmHaving(Me.ElreVexPanelControl1, "")
        Me.TM.SettmNullValue(Me.ElreVexPanelControl1, "")
        Me.TM.SettmSelectExpression(Me.ElreVexPanelControl1, "")
        '
        'pb_search_user
        '
        Me.pb_search_user.Image = Global.Centry.My.Resources.Resources.search_16
        Me.pb_search_user.Location = New System.Drawing.Point(206, 7)
        Me.pb_search_user.Name = "pb_search_user"
        Me.pb_search_user.Size = New System.Drawing.Size(75, 23)
        Me.pb_search_user.TabIndex = 2
        Me.pb_search_user.Text = "Traži"
        Me.TM.SettmBindableProperty(Me.pb_search_user, "")
        Me.TM.SettmColumnName(Me.pb_search_user, "")
        Me.TM.SettmDataFormatString(Me.pb_search_user, "")
        Me.TM.SettmDefaultValue(Me.pb_search_user, "")
        Me.TM.SettmGroupBy(Me.pb_search_user, "")
        Me.TM.SettmHaving(Me.pb_search_user, "")
        Me.TM.SettmNullValue(Me.pb_search_user, "")
        Me.TM.SettmSelectExpression(Me.pb_search_user, "")
        '
        'txt_search_user
        '
        Me.txt_search_user.Location = New System.Drawing.Point(6, 9)
        Me.txt_search_user.Name = "txt_search_user"
        Me.txt_search_user.Size = New System.Drawing.Size(194, 20)
        Me.txt_search_user.TabIndex = 1
        Me.TM.SettmBindableProperty(Me.txt_search_user, "")
        Me.TM.SettmColumnName(Me.txt_search_user, "")
        Me.TM.SettmDataFormatString(Me.txt_search_user, "")
        Me.TM.SettmDefaultValue(Me.txt_search_user, "")
        Me.TM.SettmGroupBy(Me.txt_search_user, "")
        Me.TM.SettmHaving(Me.txt_search_user, "")
        Me.TM.SettmNullValue(Me.txt_search_user, "")
        Me.TM.SettmSelectExpression(Me.txt_search_user, "")
        '
        'grid_unselected_users
        '
        Me.grid_unselected_users.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.grid_unselected_users.Location = New System.Drawing.Point(0, 37)
        Me.grid_unselected_users.MainView = Me.ViewUnselectedUsers
        Me.grid_unselected_users.Name = "grid_unselected_users"
        Me.grid_unselected_users.Size = New System.Drawing.Size(292, 229)
        Me.grid_unselected_users.TabIndex = 0
        Me.TM.SettmBindableProperty(Me.grid_unselected_users, "")
        Me.TM.SettmColumnName(Me.grid_unselected_users, "")
        Me.TM.SettmDataFormatString(Me.grid_unselected_users, "")
        Me.TM.SettmDefaultValue(Me.grid_unselected_users, "")
        Me.TM.SettmGroupBy(Me.grid_unselected_users, "")
        Me.TM.SettmHaving(Me.grid_unselected_users, "")
        Me.TM.SettmNullValue(Me.grid_unselected_users, "")
        Me.TM.SettmSelectExpression(Me.grid_unselected_users, "")
        Me.grid_unselected_users.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.ViewUnselectedUsers})
        '
        'ViewUnselectedUsers
        '
        Me.ViewUnselectedUsers.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.ColUserName})
        Me.ViewUnselectedUsers.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.ViewUnselectedUsers.GridControl = Me.grid_unselected_users
        Me.ViewUnselectedUsers.Name = "ViewUnselectedUsers"
        Me.ViewUnselectedUsers.OptionsBehavior.Editable = False
        Me.ViewUnselectedUsers.OptionsBehavior.ReadOnly = True
        Me.ViewUnselectedUsers.OptionsCustomization.AllowFilter = False
        Me.ViewUnselectedUsers.OptionsFilter.AllowColumnMRUFilterList = False
        Me.ViewUnselectedUsers.OptionsFilter.AllowFilterEditor = False
        Me.ViewUnselectedUsers.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.ViewUnselectedUsers.OptionsFilter.AllowMRUFilterList = False
        Me.ViewUnselectedUsers.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.ViewUnselectedUsers.OptionsView.ShowGroupPanel = False
        Me.ViewUnselectedUsers.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.ColUserName, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'ColUserName
        '
        Me.ColUserName.Caption = "Osoba"
        Me.ColUserName.FieldName = "user_name"
        Me.ColUserName.Name = "ColUserName"
        Me.ColUserName.Visible = True
        Me.ColUserName.VisibleIndex = 0
        '
        'grid_selected_users
        '
        Me.grid_selected_users.Location = New System.Drawing.Point(2, 20)
        Me.grid_selected_users.MainView = Me.ViewSelectedUsers
        Me.grid_selected_users.Name = "grid_selected_users"
        Me.grid_selected_users.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.check_administrator, Me.check_case_new, Me.check_case_view, Me.check_calendar_view})
        Me.grid_selected_users.Size = New System.Drawing.Size(373, 266)
        Me.grid_selected_users.TabIndex = 0
        Me.TM.SettmBindableProperty(Me.grid_selected_users, "")
        Me.TM.SettmColumnName(Me.grid_selected_users, "")
        Me.TM.SettmDataFormatString(Me.grid_selected_users, "")
        Me.TM.SettmDefaultValue(Me.grid_selected_users, "")
        Me.TM.SettmGroupBy(Me.grid_selected_users, "")
        Me.TM.SettmHaving(Me.grid_selected_users, "")
        Me.TM.SettmNullValue(Me.grid_selected_users, "")
        Me.TM.SettmSelectExpression(Me.grid_selected_users, "")
        Me.grid_selected_users.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.ViewSelectedUsers})
        '
        'ViewSelectedUsers
        '
        Me.ViewSelectedUsers.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.ColUser, Me.ColAdministrator, Me.ColCaseNew, Me.ColCaseView, Me.ColCalendarView})
        Me.ViewSelectedUsers.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.ViewSelectedUsers.GridControl = Me.grid_selected_users
        Me.ViewSelectedUsers.Name = "ViewSelectedUsers"
        Me.ViewSelectedUsers.OptionsCustomization.AllowFilter = False
        Me.ViewSelectedUsers.OptionsFilter.AllowColumnMRUFilterList = False
        Me.ViewSelectedUsers.OptionsFilter.AllowFilterEditor = False
        Me.ViewSelectedUsers.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.ViewSelectedUsers.OptionsFilter.AllowMRUFilterList = False
        Me.ViewSelectedUsers.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.ViewSelectedUsers.OptionsView.ShowGroupPanel = False
        Me.ViewSelectedUsers.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.ColUser, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'ColUser
        '
        Me.ColUser.Caption = "Osoba"
        Me.ColUser.FieldName = "user_name"
        Me.ColUser.Name = "ColUser"
        Me.ColUser.OptionsColumn.AllowEdit = False
        Me.ColUser.OptionsColumn.ReadOnly = True
        Me.ColUser.Visible = True
        Me.ColUser.VisibleIndex = 0
        '
        'ColAdministrator
        '
        Me.ColAdministrator.Caption = "Administrator"
        Me.ColAdministrator.ColumnEdit = Me.check_administrator
        Me.ColAdministrator.FieldName = "administrator"
        Me.ColAdministrator.Name = "ColAdministrator"
        Me.ColAdministrator.Visible = True
        Me.ColAdministrator.VisibleIndex = 1
        '
        'check_administrator
        '
        Me.check_administrator.AutoHeight = False
        Me.check_administrator.Name = "check_administrator"
        '
        'ColCaseNew
        '
        Me.ColCaseNew.Caption = "Novi predmet"
        Me.ColCaseNew.ColumnEdit = Me.check_case_new
        Me.ColCaseNew.FieldName = "case_new"
        Me.ColCaseNew.Name = "ColCaseNew"
        Me.ColCaseNew.Visible = True
        Me.ColCaseNew.VisibleIndex = 2
        '
        'check_case_new
        '
        Me.check_case_new.AutoHeight = False
        Me.check_case_new.Name = "check_case_new"
        '
        'ColCaseView
        '
        Me.ColCaseView.Caption = "Vidi predmet"
        Me.ColCaseView.ColumnEdit = Me.check_case_view
        Me.ColCaseView.FieldName = "case_view"
        Me.ColCaseView.Name = "ColCaseView"
        Me.ColCaseView.Visible = True
        Me.ColCaseView.VisibleIndex = 3
        '
        'check_case_view
        '
        Me.check_case_view.AutoHeight = False
        Me.check_case_view.Name = "check_case_view"
        '
        'ColCalendarView
        '
        Me.ColCalendarView.Caption = "Vidi kalendar"
        Me.ColCalendarView.ColumnEdit = Me.check_calendar_view
        Me.ColCalendarView.FieldName = "calendar_view"
        Me.ColCalendarView.Name = "ColCalendarView"
        Me.ColCalendarView.Visible = True
        Me.ColCalendarView.VisibleIndex = 4
        '
        'check_calendar_view
        '
        Me.check_calendar_view.AutoHeight = False
        Me.check_calendar_view.Name = "check_calendar_view"
        '
        'pb_unselect_all_users
        '
        Me.pb_unselect_all_users.AllowFocus = False
        Me.pb_unselect_all_users.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_unselect_all_users.Location = New System.Drawing.Point(288, 292)
        Me.pb_unselect_all_users.Name = "pb_unselect_all_users"
        Me.pb_unselect_all_users.Size = New System.Drawing.Size(87, 23)
        Me.pb_unselect_all_users.TabIndex = 316
        Me.pb_unselect_all_users.Text = "Ukloni sve"
        Me.TM.SettmBindableProperty(Me.pb_unselect_all_users, "")
        Me.TM.SettmColumnName(Me.pb_unselect_all_users, "")
        Me.TM.SettmDataFormatString(Me.pb_unselect_all_users, "")
        Me.TM.SettmDefaultValue(Me.pb_unselect_all_users, "")
        Me.TM.SettmGroupBy(Me.pb_unselect_all_users, "")
        Me.TM.SettmHaving(Me.pb_unselect_all_users, "")
        Me.TM.SettmNullValue(Me.pb_unselect_all_users, "")
        Me.TM.SettmSelectExpression(Me.pb_unselect_all_users, "")
        '
        'pb_select_all_users
        '
        Me.pb_select_all_users.AllowFocus = False
        Me.pb_select_all_users.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_select_all_users.Location = New System.Drawing.Point(423, 292)
        Me.pb_select_all_users.Name = "pb_select_all_users"
        Me.pb_select_all_users.Size = New System.Drawing.Size(87, 23)
        Me.pb_select_all_users.TabIndex = 317
        Me.pb_select_all_users.Text = "Odaberi sve"
        Me.TM.SettmBindableProperty(Me.pb_select_all_users, "")
        Me.TM.SettmColumnName(Me.pb_select_all_users, "")
        Me.TM.SettmDataFormatString(Me.pb_select_all_users, "")
        Me.TM.SettmDefaultValue(Me.pb_select_all_users, "")
        Me.TM.SettmGroupBy(Me.pb_select_all_users, "")
        Me.TM.SettmHaving(Me.pb_select_all_users, "")
        Me.TM.SettmNullValue(Me.pb_select_all_users, "")
        Me.TM.SettmSelectExpression(Me.pb_select_all_users, "")
        '
        'frmOrganization
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.pb_izlaz
        Me.ClientSize = New System.Drawing.Size(1152, 385)
        Me.ControlBox = False
        Me.Controls.Add(Me.ElreVexGroupControl2)
        Me.Controls.Add(Me.ElreVexGroupControl1)
        Me.Controls.Add(Me.pb_izlaz)
        Me.Controls.Add(Me.pb_spremi)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmOrganization"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Organizacijska jedinica"
        Me.TM.SettmBindableProperty(Me, "")
        Me.TM.SettmColumnName(Me, "")
        Me.TM.SettmDataFormatString(Me, "")
        Me.TM.SettmDefaultValue(Me, "")
        Me.TM.SettmGroupBy(Me, "")
        Me.TM.SettmHaving(Me, "")
        Me.TM.SettmNullValue(Me, "")
        Me.TM.SettmSelectExpression(Me, "")
        CType(Me.txtName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.memoDescription.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.checkActive.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexGroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexGroupControl1.ResumeLayout(False)
        CType(Me.ElreVexGroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexGroupControl2.ResumeLayout(False)
        CType(Me.ElreVexPanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexPanelControl1.ResumeLayout(False)
        CType(Me.txt_search_user.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grid_unselected_users, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewUnselectedUsers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grid_selected_users, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewSelectedUsers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.check_administrator, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.check_case_new, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.check_case_view, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.check_calendar_view, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents chooserLeader As ChooserControl
    Friend WithEvents pb_izlaz As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_spremi As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents txtName As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents ElreVexSpaceLabel3 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel2 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel1 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents memoDescription As ObdaBex.Workspace.ElreVexMemoEdit
    Public WithEvents TM As ObdaBex.Database.TransactionManager
    Friend WithEvents checkActive As ObdaBex.Workspace.ElreVexCheckEdit
    Friend WithEvents ElreVexGroupControl1 As ObdaBex.Workspace.ElreVexGroupControl
    Friend WithEvents ElreVexGroupControl2 As ObdaBex.Workspace.ElreVexGroupControl
    Friend WithEvents ElreVexPanelControl1 As ObdaBex.Workspace.ElreVexPanelControl
    Friend WithEvents grid_unselected_users As ObdaBex.Workspace.ElreVexGridControl
    Friend WithEvents ViewUnselectedUsers As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents grid_selected_users As ObdaBex.Workspace.ElreVexGridControl
    Friend WithEvents ViewSelectedUsers As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents pb_search_user As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents txt_search_user As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents pb_unselect_user As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_select_user As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents ColUser As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColCaseNew As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColCaseView As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColCalendarView As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColUserName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents check_administrator As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents check_case_new As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents check_case_view As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents check_calendar_view As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents ColAdministrator As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents pb_unselect_all_users As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_select_all_users As ObdaBex.Workspace.ElreVexSimpleButton
End Class
