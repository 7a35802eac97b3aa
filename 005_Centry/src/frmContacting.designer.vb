<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmContacting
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
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmContacting))
    Me.TM = New ObdaBex.Database.TransactionManager(Me.components)
    Me.pb_save_and_continue = New ObdaBex.Workspace.ElreVexSimpleButton()
    Me.pb_cancel = New ObdaBex.Workspace.ElreVexSimpleButton()
    Me.pb_save = New ObdaBex.Workspace.ElreVexSimpleButton()
    Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
    Me.pb_send_email = New DevExpress.XtraEditors.SimpleButton()
    Me.pb_call_phone3 = New DevExpress.XtraEditors.SimpleButton()
    Me.pb_call_phone2 = New DevExpress.XtraEditors.SimpleButton()
    Me.pb_call_phone1 = New DevExpress.XtraEditors.SimpleButton()
    Me.chooserPersonType = New ChooserControl()
    Me.ElreVexSpaceLabel11 = New ObdaBex.Workspace.ElreVexSpaceLabel()
    Me.chooserProject = New ChooserControl()
    Me.ElreVexSpaceLabel10 = New ObdaBex.Workspace.ElreVexSpaceLabel()
    Me.txtEmail = New ObdaBex.Workspace.ElreVexTextEdit()
    Me.ElreVexSpaceLabel8 = New ObdaBex.Workspace.ElreVexSpaceLabel()
    Me.txtPhone3 = New ObdaBex.Workspace.ElreVexTextEdit()
    Me.ElreVexSpaceLabel7 = New ObdaBex.Workspace.ElreVexSpaceLabel()
    Me.txtPhone2 = New ObdaBex.Workspace.ElreVexTextEdit()
    Me.ElreVexSpaceLabel6 = New ObdaBex.Workspace.ElreVexSpaceLabel()
    Me.txtPhone1 = New ObdaBex.Workspace.ElreVexTextEdit()
    Me.ElreVexSpaceLabel5 = New ObdaBex.Workspace.ElreVexSpaceLabel()
    Me.txtOIB = New ObdaBex.Workspace.ElreVexTextEdit()
    Me.ElreVexSpaceLabel4 = New ObdaBex.Workspace.ElreVexSpaceLabel()
    Me.chooserCity = New ChooserControl()
    Me.ElreVexSpaceLabel3 = New ObdaBex.Workspace.ElreVexSpaceLabel()
    Me.txtAddress = New ObdaBex.Workspace.ElreVexTextEdit()
    Me.ElreVexSpaceLabel2 = New ObdaBex.Workspace.ElreVexSpaceLabel()
    Me.txtName = New ObdaBex.Workspace.ElreVexTextEdit()
    Me.ElreVexSpaceLabel1 = New ObdaBex.Workspace.ElreVexSpaceLabel()
    Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
    Me.txtStatus = New ChooserControl()
    Me.ElreVexSpaceLabel9 = New ObdaBex.Workspace.ElreVexSpaceLabel()
    Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
    Me.gcAction = New DevExpress.XtraGrid.GridControl()
    Me.gvAction = New DevExpress.XtraGrid.Views.Grid.GridView()
    Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn52 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn53 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridView13 = New DevExpress.XtraGrid.Views.Grid.GridView()
    Me.StandaloneBarDockControl1 = New DevExpress.XtraBars.StandaloneBarDockControl()
    Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
    Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
    Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
    Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
    Me.UserId = New ChooserControl()
    Me.pb_manual_phone_call = New DevExpress.XtraEditors.SimpleButton()
    Me.TabCtrl = New DevExpress.XtraTab.XtraTabControl()
    Me.tabCalendar = New DevExpress.XtraTab.XtraTabPage()
    Me.CC = New DocumentCalendarControl()
    Me.tabCommunication = New DevExpress.XtraTab.XtraTabPage()
    Me.ComCtrl = New CommunicationContol()
    Me.tabDocuments = New DevExpress.XtraTab.XtraTabPage()
    Me.BC = New BrowserControl()
    Me.BM = New DevExpress.XtraBars.BarManager(Me.components)
    Me.Bar1 = New DevExpress.XtraBars.Bar()
    Me.pb_action_new = New DevExpress.XtraBars.BarButtonItem()
    Me.pb_action_edit = New DevExpress.XtraBars.BarButtonItem()
    Me.pb_action_delete = New DevExpress.XtraBars.BarButtonItem()
    Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
    CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupControl1.SuspendLayout()
    CType(Me.txtEmail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtPhone3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtPhone2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtPhone1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtOIB.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtAddress.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupControl2.SuspendLayout()
    CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupControl3.SuspendLayout()
    CType(Me.gcAction, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.gvAction, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GridView13, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TabCtrl, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.TabCtrl.SuspendLayout()
    Me.tabCalendar.SuspendLayout()
    Me.tabCommunication.SuspendLayout()
    Me.tabDocuments.SuspendLayout()
    CType(Me.BM, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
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
    Me.TM.TableViewName = "Contacting"
    '
    'pb_save_and_continue
    '
    Me.pb_save_and_continue.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.pb_save_and_continue.Cursor = System.Windows.Forms.Cursors.Hand
    Me.pb_save_and_continue.Image = My.Resources.Resources.save_16
    Me.pb_save_and_continue.Location = New System.Drawing.Point(624, 535)
    Me.pb_save_and_continue.Name = "pb_save_and_continue"
    Me.pb_save_and_continue.Size = New System.Drawing.Size(120, 25)
    Me.pb_save_and_continue.TabIndex = 101
    Me.pb_save_and_continue.Text = "Spremi i nastavi"
    Me.TM.SettmBindableProperty(Me.pb_save_and_continue, "")
    Me.TM.SettmColumnName(Me.pb_save_and_continue, "")
    Me.TM.SettmDataFormatString(Me.pb_save_and_continue, "")
    Me.TM.SettmDefaultValue(Me.pb_save_and_continue, "")
    Me.TM.SettmGroupBy(Me.pb_save_and_continue, "")
    Me.TM.SettmHaving(Me.pb_save_and_continue, "")
    Me.TM.SettmNullValue(Me.pb_save_and_continue, "")
    Me.TM.SettmSelectExpression(Me.pb_save_and_continue, "")
    '
    'pb_cancel
    '
    Me.pb_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.pb_cancel.Cursor = System.Windows.Forms.Cursors.Hand
    Me.pb_cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
    Me.pb_cancel.Image = My.Resources.Resources.exit_16
    Me.pb_cancel.Location = New System.Drawing.Point(856, 535)
    Me.pb_cancel.Name = "pb_cancel"
    Me.pb_cancel.Size = New System.Drawing.Size(100, 25)
    Me.pb_cancel.TabIndex = 103
    Me.pb_cancel.Text = "Izlaz"
    Me.TM.SettmBindableProperty(Me.pb_cancel, "")
    Me.TM.SettmColumnName(Me.pb_cancel, "")
    Me.TM.SettmDataFormatString(Me.pb_cancel, "")
    Me.TM.SettmDefaultValue(Me.pb_cancel, "")
    Me.TM.SettmGroupBy(Me.pb_cancel, "")
    Me.TM.SettmHaving(Me.pb_cancel, "")
    Me.TM.SettmNullValue(Me.pb_cancel, "")
    Me.TM.SettmSelectExpression(Me.pb_cancel, "")
    '
    'pb_save
    '
    Me.pb_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.pb_save.Cursor = System.Windows.Forms.Cursors.Hand
    Me.pb_save.Image = My.Resources.Resources.save_16
    Me.pb_save.Location = New System.Drawing.Point(750, 535)
    Me.pb_save.Name = "pb_save"
    Me.pb_save.Size = New System.Drawing.Size(100, 25)
    Me.pb_save.TabIndex = 102
    Me.pb_save.Text = "Spremi"
    Me.TM.SettmBindableProperty(Me.pb_save, "")
    Me.TM.SettmColumnName(Me.pb_save, "")
    Me.TM.SettmDataFormatString(Me.pb_save, "")
    Me.TM.SettmDefaultValue(Me.pb_save, "")
    Me.TM.SettmGroupBy(Me.pb_save, "")
    Me.TM.SettmHaving(Me.pb_save, "")
    Me.TM.SettmNullValue(Me.pb_save, "")
    Me.TM.SettmSelectExpression(Me.pb_save, "")
    '
    'GroupControl1
    '
    Me.GroupControl1.Controls.Add(Me.pb_send_email)
    Me.GroupControl1.Controls.Add(Me.pb_call_phone3)
    Me.GroupControl1.Controls.Add(Me.pb_call_phone2)
    Me.GroupControl1.Controls.Add(Me.pb_call_phone1)
    Me.GroupControl1.Controls.Add(Me.chooserPersonType)
    Me.GroupControl1.Controls.Add(Me.ElreVexSpaceLabel11)
    Me.GroupControl1.Controls.Add(Me.chooserProject)
    Me.GroupControl1.Controls.Add(Me.ElreVexSpaceLabel10)
    Me.GroupControl1.Controls.Add(Me.txtEmail)
    Me.GroupControl1.Controls.Add(Me.ElreVexSpaceLabel8)
    Me.GroupControl1.Controls.Add(Me.txtPhone3)
    Me.GroupControl1.Controls.Add(Me.ElreVexSpaceLabel7)
    Me.GroupControl1.Controls.Add(Me.txtPhone2)
    Me.GroupControl1.Controls.Add(Me.ElreVexSpaceLabel6)
    Me.GroupControl1.Controls.Add(Me.txtPhone1)
    Me.GroupControl1.Controls.Add(Me.ElreVexSpaceLabel5)
    Me.GroupControl1.Controls.Add(Me.txtOIB)
    Me.GroupControl1.Controls.Add(Me.ElreVexSpaceLabel4)
    Me.GroupControl1.Controls.Add(Me.chooserCity)
    Me.GroupControl1.Controls.Add(Me.ElreVexSpaceLabel3)
    Me.GroupControl1.Controls.Add(Me.txtAddress)
    Me.GroupControl1.Controls.Add(Me.ElreVexSpaceLabel2)
    Me.GroupControl1.Controls.Add(Me.txtName)
    Me.GroupControl1.Controls.Add(Me.ElreVexSpaceLabel1)
    Me.GroupControl1.Location = New System.Drawing.Point(6, 6)
    Me.GroupControl1.Name = "GroupControl1"
    Me.GroupControl1.Size = New System.Drawing.Size(444, 291)
    Me.GroupControl1.TabIndex = 0
    Me.GroupControl1.Text = "Osoba"
    Me.TM.SettmBindableProperty(Me.GroupControl1, "")
    Me.TM.SettmColumnName(Me.GroupControl1, "")
    Me.TM.SettmDataFormatString(Me.GroupControl1, "")
    Me.TM.SettmDefaultValue(Me.GroupControl1, "")
    Me.TM.SettmGroupBy(Me.GroupControl1, "")
    Me.TM.SettmHaving(Me.GroupControl1, "")
    Me.TM.SettmNullValue(Me.GroupControl1, "")
    Me.TM.SettmSelectExpression(Me.GroupControl1, "")
    '
    'pb_send_email
    '
    Me.pb_send_email.Cursor = System.Windows.Forms.Cursors.Hand
    Me.pb_send_email.Image = My.Resources.Resources.mail_16x16
    Me.pb_send_email.Location = New System.Drawing.Point(412, 210)
    Me.pb_send_email.Name = "pb_send_email"
    Me.pb_send_email.Size = New System.Drawing.Size(25, 20)
    Me.pb_send_email.TabIndex = 12
    Me.TM.SettmBindableProperty(Me.pb_send_email, "")
    Me.TM.SettmColumnName(Me.pb_send_email, "")
    Me.TM.SettmDataFormatString(Me.pb_send_email, "")
    Me.TM.SettmDefaultValue(Me.pb_send_email, "")
    Me.TM.SettmGroupBy(Me.pb_send_email, "")
    Me.TM.SettmHaving(Me.pb_send_email, "")
    Me.TM.SettmNullValue(Me.pb_send_email, "")
    Me.TM.SettmSelectExpression(Me.pb_send_email, "")
    '
    'pb_call_phone3
    '
    Me.pb_call_phone3.Cursor = System.Windows.Forms.Cursors.Hand
    Me.pb_call_phone3.Image = My.Resources.Resources.phone_call_16
    Me.pb_call_phone3.Location = New System.Drawing.Point(412, 184)
    Me.pb_call_phone3.Name = "pb_call_phone3"
    Me.pb_call_phone3.Size = New System.Drawing.Size(25, 20)
    Me.pb_call_phone3.TabIndex = 10
    Me.TM.SettmBindableProperty(Me.pb_call_phone3, "")
    Me.TM.SettmColumnName(Me.pb_call_phone3, "")
    Me.TM.SettmDataFormatString(Me.pb_call_phone3, "")
    Me.TM.SettmDefaultValue(Me.pb_call_phone3, "")
    Me.TM.SettmGroupBy(Me.pb_call_phone3, "")
    Me.TM.SettmHaving(Me.pb_call_phone3, "")
    Me.TM.SettmNullValue(Me.pb_call_phone3, "")
    Me.TM.SettmSelectExpression(Me.pb_call_phone3, "")
    '
    'pb_call_phone2
    '
    Me.pb_call_phone2.Cursor = System.Windows.Forms.Cursors.Hand
    Me.pb_call_phone2.Image = My.Resources.Resources.phone_call_16
    Me.pb_call_phone2.Location = New System.Drawing.Point(412, 158)
    Me.pb_call_phone2.Name = "pb_call_phone2"
    Me.pb_call_phone2.Size = New System.Drawing.Size(25, 20)
    Me.pb_call_phone2.TabIndex = 8
    Me.TM.SettmBindableProperty(Me.pb_call_phone2, "")
    Me.TM.SettmColumnName(Me.pb_call_phone2, "")
    Me.TM.SettmDataFormatString(Me.pb_call_phone2, "")
    Me.TM.SettmDefaultValue(Me.pb_call_phone2, "")
    Me.TM.SettmGroupBy(Me.pb_call_phone2, "")
    Me.TM.SettmHaving(Me.pb_call_phone2, "")
    Me.TM.SettmNullValue(Me.pb_call_phone2, "")
    Me.TM.SettmSelectExpression(Me.pb_call_phone2, "")
    '
    'pb_call_phone1
    '
    Me.pb_call_phone1.Cursor = System.Windows.Forms.Cursors.Hand
    Me.pb_call_phone1.Image = My.Resources.Resources.phone_call_16
    Me.pb_call_phone1.Location = New System.Drawing.Point(412, 132)
    Me.pb_call_phone1.Name = "pb_call_phone1"
    Me.pb_call_phone1.Size = New System.Drawing.Size(25, 20)
    Me.pb_call_phone1.TabIndex = 6
    Me.TM.SettmBindableProperty(Me.pb_call_phone1, "")
    Me.TM.SettmColumnName(Me.pb_call_phone1, "")
    Me.TM.SettmDataFormatString(Me.pb_call_phone1, "")
    Me.TM.SettmDefaultValue(Me.pb_call_phone1, "")
    Me.TM.SettmGroupBy(Me.pb_call_phone1, "")
    Me.TM.SettmHaving(Me.pb_call_phone1, "")
    Me.TM.SettmNullValue(Me.pb_call_phone1, "")
    Me.TM.SettmSelectExpression(Me.pb_call_phone1, "")
    '
    'chooserPersonType
    '
    Me.chooserPersonType.CentryAddNewAllowed = False
    Me.chooserPersonType.CentryAutoFetchDataOnPopup = True
    Me.chooserPersonType.CentryDataObjectType = mdlEnumerators.DataObjectType.PersonType
    Me.chooserPersonType.CentryEnabledEntry = True
    Me.chooserPersonType.CentryEnabledFinder = True
    Me.chooserPersonType.CentryReadOnly = False
    Me.chooserPersonType.CentryReadOnlyShowLabel = False
    Me.chooserPersonType.CentryRemoveAllowed = True
    Me.chooserPersonType.CentryShowOnlyButton = False
    Me.chooserPersonType.CentryWhere = ""
    Me.chooserPersonType.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
    Me.chooserPersonType.ID = Nothing
    Me.chooserPersonType.IDArray = CType(resources.GetObject("chooserPersonType.IDArray"), System.Collections.Generic.List(Of Long))
    Me.chooserPersonType.Location = New System.Drawing.Point(106, 236)
    Me.chooserPersonType.MultiSelect = False
    Me.chooserPersonType.Name = "chooserPersonType"
    Me.chooserPersonType.Size = New System.Drawing.Size(300, 20)
    Me.chooserPersonType.TabIndex = 13
    Me.TM.SettmBindableProperty(Me.chooserPersonType, "ID")
    Me.TM.SettmColumnName(Me.chooserPersonType, "person_type_id")
    Me.TM.SettmDataFormatString(Me.chooserPersonType, "")
    Me.TM.SettmDataFormatting(Me.chooserPersonType, ObdaBex.Database.TransactionManager.DataFormatting.Number)
    Me.TM.SettmDefaultValue(Me.chooserPersonType, "")
    Me.TM.SettmGroupBy(Me.chooserPersonType, "")
    Me.TM.SettmHaving(Me.chooserPersonType, "")
    Me.TM.SettmNullValue(Me.chooserPersonType, "")
    Me.TM.SettmSelectExpression(Me.chooserPersonType, "")
    Me.TM.SettmUseInInsert(Me.chooserPersonType, True)
    Me.TM.SettmUseInSelect(Me.chooserPersonType, True)
    Me.TM.SettmUseInUpdate(Me.chooserPersonType, True)
    '
    'ElreVexSpaceLabel11
    '
    Me.ElreVexSpaceLabel11.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
    Me.ElreVexSpaceLabel11.FillEmptySpace = True
    Me.ElreVexSpaceLabel11.Location = New System.Drawing.Point(8, 240)
    Me.ElreVexSpaceLabel11.Name = "ElreVexSpaceLabel11"
    Me.ElreVexSpaceLabel11.Size = New System.Drawing.Size(92, 13)
    Me.ElreVexSpaceLabel11.TabIndex = 325
    Me.ElreVexSpaceLabel11.Text = "Vrsta osobe"
    Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel11, "")
    Me.TM.SettmColumnName(Me.ElreVexSpaceLabel11, "")
    Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel11, "")
    Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel11, "")
    Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel11, "")
    Me.TM.SettmHaving(Me.ElreVexSpaceLabel11, "")
    Me.TM.SettmNullValue(Me.ElreVexSpaceLabel11, "")
    Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel11, "")
    '
    'chooserProject
    '
    Me.chooserProject.CentryAddNewAllowed = False
    Me.chooserProject.CentryAutoFetchDataOnPopup = True
    Me.chooserProject.CentryDataObjectType = mdlEnumerators.DataObjectType.Project
    Me.chooserProject.CentryEnabledEntry = True
    Me.chooserProject.CentryEnabledFinder = True
    Me.chooserProject.CentryReadOnly = False
    Me.chooserProject.CentryReadOnlyShowLabel = False
    Me.chooserProject.CentryRemoveAllowed = True
    Me.chooserProject.CentryShowOnlyButton = False
    Me.chooserProject.CentryWhere = ""
    Me.chooserProject.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
    Me.chooserProject.ID = Nothing
    Me.chooserProject.IDArray = CType(resources.GetObject("chooserProject.IDArray"), System.Collections.Generic.List(Of Long))
    Me.chooserProject.Location = New System.Drawing.Point(106, 262)
    Me.chooserProject.MultiSelect = False
    Me.chooserProject.Name = "chooserProject"
    Me.chooserProject.Size = New System.Drawing.Size(300, 20)
    Me.chooserProject.TabIndex = 14
    Me.TM.SettmBindableProperty(Me.chooserProject, "ID")
    Me.TM.SettmColumnName(Me.chooserProject, "project_id")
    Me.TM.SettmDataFormatString(Me.chooserProject, "")
    Me.TM.SettmDataFormatting(Me.chooserProject, ObdaBex.Database.TransactionManager.DataFormatting.Number)
    Me.TM.SettmDefaultValue(Me.chooserProject, "")
    Me.TM.SettmGroupBy(Me.chooserProject, "")
    Me.TM.SettmHaving(Me.chooserProject, "")
    Me.TM.SettmNullValue(Me.chooserProject, "")
    Me.TM.SettmSelectExpression(Me.chooserProject, "")
    Me.TM.SettmUseInInsert(Me.chooserProject, True)
    Me.TM.SettmUseInSelect(Me.chooserProject, True)
    Me.TM.SettmUseInUpdate(Me.chooserProject, True)
    '
    'ElreVexSpaceLabel10
    '
    Me.ElreVexSpaceLabel10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
    Me.ElreVexSpaceLabel10.FillEmptySpace = True
    Me.ElreVexSpaceLabel10.Location = New System.Drawing.Point(8, 266)
    Me.ElreVexSpaceLabel10.Name = "ElreVexSpaceLabel10"
    Me.ElreVexSpaceLabel10.Size = New System.Drawing.Size(92, 13)
    Me.ElreVexSpaceLabel10.TabIndex = 323
    Me.ElreVexSpaceLabel10.Text = "Projekt"
    Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel10, "")
    Me.TM.SettmColumnName(Me.ElreVexSpaceLabel10, "")
    Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel10, "")
    Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel10, "")
    Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel10, "")
    Me.TM.SettmHaving(Me.ElreVexSpaceLabel10, "")
    Me.TM.SettmNullValue(Me.ElreVexSpaceLabel10, "")
    Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel10, "")
    '
    'txtEmail
    '
    Me.txtEmail.EnterMoveNextControl = True
    Me.txtEmail.Location = New System.Drawing.Point(106, 210)
    Me.txtEmail.Name = "txtEmail"
    Me.txtEmail.Properties.Appearance.BackColor = System.Drawing.Color.White
    Me.txtEmail.Properties.Appearance.Options.UseBackColor = True
    Me.txtEmail.Properties.MaxLength = 100
    Me.txtEmail.Size = New System.Drawing.Size(300, 20)
    Me.txtEmail.TabIndex = 11
    Me.TM.SettmBindableProperty(Me.txtEmail, "EditValue")
    Me.TM.SettmColumnName(Me.txtEmail, "email")
    Me.TM.SettmDataFormatString(Me.txtEmail, "")
    Me.TM.SettmDefaultValue(Me.txtEmail, "")
    Me.TM.SettmGroupBy(Me.txtEmail, "")
    Me.TM.SettmHaving(Me.txtEmail, "")
    Me.TM.SettmNullValue(Me.txtEmail, "")
    Me.TM.SettmSelectExpression(Me.txtEmail, "")
    Me.TM.SettmUseInInsert(Me.txtEmail, True)
    Me.TM.SettmUseInSelect(Me.txtEmail, True)
    Me.TM.SettmUseInUpdate(Me.txtEmail, True)
    '
    'ElreVexSpaceLabel8
    '
    Me.ElreVexSpaceLabel8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
    Me.ElreVexSpaceLabel8.FillEmptySpace = True
    Me.ElreVexSpaceLabel8.Location = New System.Drawing.Point(8, 213)
    Me.ElreVexSpaceLabel8.Name = "ElreVexSpaceLabel8"
    Me.ElreVexSpaceLabel8.Size = New System.Drawing.Size(92, 13)
    Me.ElreVexSpaceLabel8.TabIndex = 321
    Me.ElreVexSpaceLabel8.Text = "Email"
    Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel8, "")
    Me.TM.SettmColumnName(Me.ElreVexSpaceLabel8, "")
    Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel8, "")
    Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel8, "")
    Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel8, "")
    Me.TM.SettmHaving(Me.ElreVexSpaceLabel8, "")
    Me.TM.SettmNullValue(Me.ElreVexSpaceLabel8, "")
    Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel8, "")
    '
    'txtPhone3
    '
    Me.txtPhone3.EnterMoveNextControl = True
    Me.txtPhone3.Location = New System.Drawing.Point(106, 184)
    Me.txtPhone3.Name = "txtPhone3"
    Me.txtPhone3.Properties.Appearance.BackColor = System.Drawing.Color.White
    Me.txtPhone3.Properties.Appearance.Options.UseBackColor = True
    Me.txtPhone3.Properties.MaxLength = 30
    Me.txtPhone3.Size = New System.Drawing.Size(300, 20)
    Me.txtPhone3.TabIndex = 9
    Me.TM.SettmBindableProperty(Me.txtPhone3, "EditValue")
    Me.TM.SettmColumnName(Me.txtPhone3, "phone3")
    Me.TM.SettmDataFormatString(Me.txtPhone3, "")
    Me.TM.SettmDefaultValue(Me.txtPhone3, "")
    Me.TM.SettmGroupBy(Me.txtPhone3, "")
    Me.TM.SettmHaving(Me.txtPhone3, "")
    Me.TM.SettmNullValue(Me.txtPhone3, "")
    Me.TM.SettmSelectExpression(Me.txtPhone3, "")
    Me.TM.SettmUseInInsert(Me.txtPhone3, True)
    Me.TM.SettmUseInSelect(Me.txtPhone3, True)
    Me.TM.SettmUseInUpdate(Me.txtPhone3, True)
    '
    'ElreVexSpaceLabel7
    '
    Me.ElreVexSpaceLabel7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
    Me.ElreVexSpaceLabel7.FillEmptySpace = True
    Me.ElreVexSpaceLabel7.Location = New System.Drawing.Point(8, 187)
    Me.ElreVexSpaceLabel7.Name = "ElreVexSpaceLabel7"
    Me.ElreVexSpaceLabel7.Size = New System.Drawing.Size(92, 13)
    Me.ElreVexSpaceLabel7.TabIndex = 319
    Me.ElreVexSpaceLabel7.Text = "Tel 3"
    Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel7, "")
    Me.TM.SettmColumnName(Me.ElreVexSpaceLabel7, "")
    Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel7, "")
    Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel7, "")
    Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel7, "")
    Me.TM.SettmHaving(Me.ElreVexSpaceLabel7, "")
    Me.TM.SettmNullValue(Me.ElreVexSpaceLabel7, "")
    Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel7, "")
    '
    'txtPhone2
    '
    Me.txtPhone2.EnterMoveNextControl = True
    Me.txtPhone2.Location = New System.Drawing.Point(106, 158)
    Me.txtPhone2.Name = "txtPhone2"
    Me.txtPhone2.Properties.Appearance.BackColor = System.Drawing.Color.White
    Me.txtPhone2.Properties.Appearance.Options.UseBackColor = True
    Me.txtPhone2.Properties.MaxLength = 30
    Me.txtPhone2.Size = New System.Drawing.Size(300, 20)
    Me.txtPhone2.TabIndex = 7
    Me.TM.SettmBindableProperty(Me.txtPhone2, "EditValue")
    Me.TM.SettmColumnName(Me.txtPhone2, "phone2")
    Me.TM.SettmDataFormatString(Me.txtPhone2, "")
    Me.TM.SettmDefaultValue(Me.txtPhone2, "")
    Me.TM.SettmGroupBy(Me.txtPhone2, "")
    Me.TM.SettmHaving(Me.txtPhone2, "")
    Me.TM.SettmNullValue(Me.txtPhone2, "")
    Me.TM.SettmSelectExpression(Me.txtPhone2, "")
    Me.TM.SettmUseInInsert(Me.txtPhone2, True)
    Me.TM.SettmUseInSelect(Me.txtPhone2, True)
    Me.TM.SettmUseInUpdate(Me.txtPhone2, True)
    '
    'ElreVexSpaceLabel6
    '
    Me.ElreVexSpaceLabel6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
    Me.ElreVexSpaceLabel6.FillEmptySpace = True
    Me.ElreVexSpaceLabel6.Location = New System.Drawing.Point(8, 161)
    Me.ElreVexSpaceLabel6.Name = "ElreVexSpaceLabel6"
    Me.ElreVexSpaceLabel6.Size = New System.Drawing.Size(92, 13)
    Me.ElreVexSpaceLabel6.TabIndex = 317
    Me.ElreVexSpaceLabel6.Text = "Tel 2"
    Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel6, "")
    Me.TM.SettmColumnName(Me.ElreVexSpaceLabel6, "")
    Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel6, "")
    Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel6, "")
    Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel6, "")
    Me.TM.SettmHaving(Me.ElreVexSpaceLabel6, "")
    Me.TM.SettmNullValue(Me.ElreVexSpaceLabel6, "")
    Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel6, "")
    '
    'txtPhone1
    '
    Me.txtPhone1.EnterMoveNextControl = True
    Me.txtPhone1.Location = New System.Drawing.Point(106, 132)
    Me.txtPhone1.Name = "txtPhone1"
    Me.txtPhone1.Properties.Appearance.BackColor = System.Drawing.Color.White
    Me.txtPhone1.Properties.Appearance.Options.UseBackColor = True
    Me.txtPhone1.Properties.MaxLength = 30
    Me.txtPhone1.Size = New System.Drawing.Size(300, 20)
    Me.txtPhone1.TabIndex = 5
    Me.TM.SettmBindableProperty(Me.txtPhone1, "EditValue")
    Me.TM.SettmColumnName(Me.txtPhone1, "phone1")
    Me.TM.SettmDataFormatString(Me.txtPhone1, "")
    Me.TM.SettmDefaultValue(Me.txtPhone1, "")
    Me.TM.SettmGroupBy(Me.txtPhone1, "")
    Me.TM.SettmHaving(Me.txtPhone1, "")
    Me.TM.SettmNullValue(Me.txtPhone1, "")
    Me.TM.SettmSelectExpression(Me.txtPhone1, "")
    Me.TM.SettmUseInInsert(Me.txtPhone1, True)
    Me.TM.SettmUseInSelect(Me.txtPhone1, True)
    Me.TM.SettmUseInUpdate(Me.txtPhone1, True)
    '
    'ElreVexSpaceLabel5
    '
    Me.ElreVexSpaceLabel5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
    Me.ElreVexSpaceLabel5.FillEmptySpace = True
    Me.ElreVexSpaceLabel5.Location = New System.Drawing.Point(8, 135)
    Me.ElreVexSpaceLabel5.Name = "ElreVexSpaceLabel5"
    Me.ElreVexSpaceLabel5.Size = New System.Drawing.Size(92, 13)
    Me.ElreVexSpaceLabel5.TabIndex = 315
    Me.ElreVexSpaceLabel5.Text = "Tel 1"
    Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel5, "")
    Me.TM.SettmColumnName(Me.ElreVexSpaceLabel5, "")
    Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel5, "")
    Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel5, "")
    Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel5, "")
    Me.TM.SettmHaving(Me.ElreVexSpaceLabel5, "")
    Me.TM.SettmNullValue(Me.ElreVexSpaceLabel5, "")
    Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel5, "")
    '
    'txtOIB
    '
    Me.txtOIB.EnterMoveNextControl = True
    Me.txtOIB.Location = New System.Drawing.Point(106, 106)
    Me.txtOIB.Name = "txtOIB"
    Me.txtOIB.Properties.Appearance.BackColor = System.Drawing.Color.White
    Me.txtOIB.Properties.Appearance.Options.UseBackColor = True
    Me.txtOIB.Properties.MaxLength = 50
    Me.txtOIB.Size = New System.Drawing.Size(300, 20)
    Me.txtOIB.TabIndex = 4
    Me.TM.SettmBindableProperty(Me.txtOIB, "EditValue")
    Me.TM.SettmColumnName(Me.txtOIB, "id_number")
    Me.TM.SettmDataFormatString(Me.txtOIB, "")
    Me.TM.SettmDefaultValue(Me.txtOIB, "")
    Me.TM.SettmGroupBy(Me.txtOIB, "")
    Me.TM.SettmHaving(Me.txtOIB, "")
    Me.TM.SettmNullValue(Me.txtOIB, "")
    Me.TM.SettmSelectExpression(Me.txtOIB, "")
    Me.TM.SettmUseInInsert(Me.txtOIB, True)
    Me.TM.SettmUseInSelect(Me.txtOIB, True)
    Me.TM.SettmUseInUpdate(Me.txtOIB, True)
    '
    'ElreVexSpaceLabel4
    '
    Me.ElreVexSpaceLabel4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
    Me.ElreVexSpaceLabel4.FillEmptySpace = True
    Me.ElreVexSpaceLabel4.Location = New System.Drawing.Point(8, 109)
    Me.ElreVexSpaceLabel4.Name = "ElreVexSpaceLabel4"
    Me.ElreVexSpaceLabel4.Size = New System.Drawing.Size(92, 13)
    Me.ElreVexSpaceLabel4.TabIndex = 313
    Me.ElreVexSpaceLabel4.Text = "OIB"
    Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel4, "")
    Me.TM.SettmColumnName(Me.ElreVexSpaceLabel4, "")
    Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel4, "")
    Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel4, "")
    Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel4, "")
    Me.TM.SettmHaving(Me.ElreVexSpaceLabel4, "")
    Me.TM.SettmNullValue(Me.ElreVexSpaceLabel4, "")
    Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel4, "")
    '
    'chooserCity
    '
    Me.chooserCity.CentryAddNewAllowed = False
    Me.chooserCity.CentryAutoFetchDataOnPopup = True
    Me.chooserCity.CentryDataObjectType = mdlEnumerators.DataObjectType.City
    Me.chooserCity.CentryEnabledEntry = True
    Me.chooserCity.CentryEnabledFinder = True
    Me.chooserCity.CentryReadOnly = False
    Me.chooserCity.CentryReadOnlyShowLabel = False
    Me.chooserCity.CentryRemoveAllowed = True
    Me.chooserCity.CentryShowOnlyButton = False
    Me.chooserCity.CentryWhere = ""
    Me.chooserCity.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
    Me.chooserCity.ID = Nothing
    Me.chooserCity.IDArray = CType(resources.GetObject("chooserCity.IDArray"), System.Collections.Generic.List(Of Long))
    Me.chooserCity.Location = New System.Drawing.Point(106, 80)
    Me.chooserCity.MultiSelect = False
    Me.chooserCity.Name = "chooserCity"
    Me.chooserCity.Size = New System.Drawing.Size(300, 20)
    Me.chooserCity.TabIndex = 3
    Me.TM.SettmBindableProperty(Me.chooserCity, "ID")
    Me.TM.SettmColumnName(Me.chooserCity, "city_id")
    Me.TM.SettmDataFormatString(Me.chooserCity, "")
    Me.TM.SettmDataFormatting(Me.chooserCity, ObdaBex.Database.TransactionManager.DataFormatting.Number)
    Me.TM.SettmDefaultValue(Me.chooserCity, "")
    Me.TM.SettmGroupBy(Me.chooserCity, "")
    Me.TM.SettmHaving(Me.chooserCity, "")
    Me.TM.SettmNullValue(Me.chooserCity, "")
    Me.TM.SettmSelectExpression(Me.chooserCity, "")
    Me.TM.SettmUseInInsert(Me.chooserCity, True)
    Me.TM.SettmUseInSelect(Me.chooserCity, True)
    Me.TM.SettmUseInUpdate(Me.chooserCity, True)
    '
    'ElreVexSpaceLabel3
    '
    Me.ElreVexSpaceLabel3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
    Me.ElreVexSpaceLabel3.FillEmptySpace = True
    Me.ElreVexSpaceLabel3.Location = New System.Drawing.Point(8, 84)
    Me.ElreVexSpaceLabel3.Name = "ElreVexSpaceLabel3"
    Me.ElreVexSpaceLabel3.Size = New System.Drawing.Size(92, 13)
    Me.ElreVexSpaceLabel3.TabIndex = 310
    Me.ElreVexSpaceLabel3.Text = "Mjesto"
    Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel3, "")
    Me.TM.SettmColumnName(Me.ElreVexSpaceLabel3, "")
    Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel3, "")
    Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel3, "")
    Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel3, "")
    Me.TM.SettmHaving(Me.ElreVexSpaceLabel3, "")
    Me.TM.SettmNullValue(Me.ElreVexSpaceLabel3, "")
    Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel3, "")
    '
    'txtAddress
    '
    Me.txtAddress.EnterMoveNextControl = True
    Me.txtAddress.Location = New System.Drawing.Point(106, 54)
    Me.txtAddress.Name = "txtAddress"
    Me.txtAddress.Properties.Appearance.BackColor = System.Drawing.Color.White
    Me.txtAddress.Properties.Appearance.Options.UseBackColor = True
    Me.txtAddress.Properties.MaxLength = 150
    Me.txtAddress.Size = New System.Drawing.Size(300, 20)
    Me.txtAddress.TabIndex = 2
    Me.TM.SettmBindableProperty(Me.txtAddress, "EditValue")
    Me.TM.SettmColumnName(Me.txtAddress, "address")
    Me.TM.SettmDataFormatString(Me.txtAddress, "")
    Me.TM.SettmDefaultValue(Me.txtAddress, "")
    Me.TM.SettmGroupBy(Me.txtAddress, "")
    Me.TM.SettmHaving(Me.txtAddress, "")
    Me.TM.SettmNullValue(Me.txtAddress, "")
    Me.TM.SettmSelectExpression(Me.txtAddress, "")
    Me.TM.SettmUseInInsert(Me.txtAddress, True)
    Me.TM.SettmUseInSelect(Me.txtAddress, True)
    Me.TM.SettmUseInUpdate(Me.txtAddress, True)
    '
    'ElreVexSpaceLabel2
    '
    Me.ElreVexSpaceLabel2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
    Me.ElreVexSpaceLabel2.FillEmptySpace = True
    Me.ElreVexSpaceLabel2.Location = New System.Drawing.Point(8, 57)
    Me.ElreVexSpaceLabel2.Name = "ElreVexSpaceLabel2"
    Me.ElreVexSpaceLabel2.Size = New System.Drawing.Size(92, 13)
    Me.ElreVexSpaceLabel2.TabIndex = 308
    Me.ElreVexSpaceLabel2.Text = "Adresa"
    Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel2, "")
    Me.TM.SettmColumnName(Me.ElreVexSpaceLabel2, "")
    Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel2, "")
    Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel2, "")
    Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel2, "")
    Me.TM.SettmHaving(Me.ElreVexSpaceLabel2, "")
    Me.TM.SettmNullValue(Me.ElreVexSpaceLabel2, "")
    Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel2, "")
    '
    'txtName
    '
    Me.txtName.EnterMoveNextControl = True
    Me.txtName.Location = New System.Drawing.Point(106, 28)
    Me.txtName.Name = "txtName"
    Me.txtName.Properties.Appearance.BackColor = System.Drawing.Color.White
    Me.txtName.Properties.Appearance.Options.UseBackColor = True
    Me.txtName.Properties.MaxLength = 200
    Me.txtName.Size = New System.Drawing.Size(300, 20)
    Me.txtName.TabIndex = 0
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
    'ElreVexSpaceLabel1
    '
    Me.ElreVexSpaceLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
    Me.ElreVexSpaceLabel1.FillEmptySpace = True
    Me.ElreVexSpaceLabel1.Location = New System.Drawing.Point(8, 31)
    Me.ElreVexSpaceLabel1.Name = "ElreVexSpaceLabel1"
    Me.ElreVexSpaceLabel1.Size = New System.Drawing.Size(92, 13)
    Me.ElreVexSpaceLabel1.TabIndex = 306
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
    'GroupControl2
    '
    Me.GroupControl2.Controls.Add(Me.txtStatus)
    Me.GroupControl2.Controls.Add(Me.ElreVexSpaceLabel9)
    Me.GroupControl2.Location = New System.Drawing.Point(456, 6)
    Me.GroupControl2.Name = "GroupControl2"
    Me.GroupControl2.Size = New System.Drawing.Size(502, 59)
    Me.GroupControl2.TabIndex = 20
    Me.GroupControl2.Text = "Status"
    Me.TM.SettmBindableProperty(Me.GroupControl2, "")
    Me.TM.SettmColumnName(Me.GroupControl2, "")
    Me.TM.SettmDataFormatString(Me.GroupControl2, "")
    Me.TM.SettmDefaultValue(Me.GroupControl2, "")
    Me.TM.SettmGroupBy(Me.GroupControl2, "")
    Me.TM.SettmHaving(Me.GroupControl2, "")
    Me.TM.SettmNullValue(Me.GroupControl2, "")
    Me.TM.SettmSelectExpression(Me.GroupControl2, "")
    '
    'txtStatus
    '
    Me.txtStatus.CentryAddNewAllowed = False
    Me.txtStatus.CentryAutoFetchDataOnPopup = True
    Me.txtStatus.CentryDataObjectType = mdlEnumerators.DataObjectType.ContactingStatus
    Me.txtStatus.CentryEnabledEntry = True
    Me.txtStatus.CentryEnabledFinder = True
    Me.txtStatus.CentryReadOnly = False
    Me.txtStatus.CentryReadOnlyShowLabel = False
    Me.txtStatus.CentryRemoveAllowed = True
    Me.txtStatus.CentryShowOnlyButton = False
    Me.txtStatus.CentryWhere = ""
    Me.txtStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
    Me.txtStatus.ID = Nothing
    Me.txtStatus.IDArray = CType(resources.GetObject("txtStatus.IDArray"), System.Collections.Generic.List(Of Long))
    Me.txtStatus.Location = New System.Drawing.Point(106, 27)
    Me.txtStatus.MultiSelect = False
    Me.txtStatus.Name = "txtStatus"
    Me.txtStatus.Size = New System.Drawing.Size(390, 20)
    Me.txtStatus.TabIndex = 21
    Me.TM.SettmBindableProperty(Me.txtStatus, "ID")
    Me.TM.SettmColumnName(Me.txtStatus, "contacting_status_id")
    Me.TM.SettmDataFormatString(Me.txtStatus, "")
    Me.TM.SettmDataFormatting(Me.txtStatus, ObdaBex.Database.TransactionManager.DataFormatting.Number)
    Me.TM.SettmDefaultValue(Me.txtStatus, "")
    Me.TM.SettmGroupBy(Me.txtStatus, "")
    Me.TM.SettmHaving(Me.txtStatus, "")
    Me.TM.SettmNullValue(Me.txtStatus, "")
    Me.TM.SettmSelectExpression(Me.txtStatus, "")
    Me.TM.SettmUseInInsert(Me.txtStatus, True)
    Me.TM.SettmUseInSelect(Me.txtStatus, True)
    Me.TM.SettmUseInUpdate(Me.txtStatus, True)
    '
    'ElreVexSpaceLabel9
    '
    Me.ElreVexSpaceLabel9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
    Me.ElreVexSpaceLabel9.FillEmptySpace = True
    Me.ElreVexSpaceLabel9.Location = New System.Drawing.Point(8, 31)
    Me.ElreVexSpaceLabel9.Name = "ElreVexSpaceLabel9"
    Me.ElreVexSpaceLabel9.Size = New System.Drawing.Size(92, 13)
    Me.ElreVexSpaceLabel9.TabIndex = 11
    Me.ElreVexSpaceLabel9.Text = "Status"
    Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel9, "")
    Me.TM.SettmColumnName(Me.ElreVexSpaceLabel9, "")
    Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel9, "")
    Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel9, "")
    Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel9, "")
    Me.TM.SettmHaving(Me.ElreVexSpaceLabel9, "")
    Me.TM.SettmNullValue(Me.ElreVexSpaceLabel9, "")
    Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel9, "")
    '
    'GroupControl3
    '
    Me.GroupControl3.Controls.Add(Me.gcAction)
    Me.GroupControl3.Controls.Add(Me.StandaloneBarDockControl1)
    Me.GroupControl3.Location = New System.Drawing.Point(456, 71)
    Me.GroupControl3.Name = "GroupControl3"
    Me.GroupControl3.Size = New System.Drawing.Size(502, 226)
    Me.GroupControl3.TabIndex = 200
    Me.GroupControl3.Text = "Radnje"
    Me.TM.SettmBindableProperty(Me.GroupControl3, "")
    Me.TM.SettmColumnName(Me.GroupControl3, "")
    Me.TM.SettmDataFormatString(Me.GroupControl3, "")
    Me.TM.SettmDefaultValue(Me.GroupControl3, "")
    Me.TM.SettmGroupBy(Me.GroupControl3, "")
    Me.TM.SettmHaving(Me.GroupControl3, "")
    Me.TM.SettmNullValue(Me.GroupControl3, "")
    Me.TM.SettmSelectExpression(Me.GroupControl3, "")
    '
    'gcAction
    '
    Me.gcAction.Dock = System.Windows.Forms.DockStyle.Fill
    Me.gcAction.Location = New System.Drawing.Point(2, 50)
    Me.gcAction.MainView = Me.gvAction
    Me.gcAction.Name = "gcAction"
    Me.gcAction.Size = New System.Drawing.Size(498, 174)
    Me.gcAction.TabIndex = 201
    Me.TM.SettmBindableProperty(Me.gcAction, "")
    Me.TM.SettmColumnName(Me.gcAction, "")
    Me.TM.SettmDataFormatString(Me.gcAction, "")
    Me.TM.SettmDefaultValue(Me.gcAction, "")
    Me.TM.SettmGroupBy(Me.gcAction, "")
    Me.TM.SettmHaving(Me.gcAction, "")
    Me.TM.SettmNullValue(Me.gcAction, "")
    Me.TM.SettmSelectExpression(Me.gcAction, "")
    Me.gcAction.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvAction, Me.GridView13})
    '
    'gvAction
    '
    Me.gvAction.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn52, Me.GridColumn53})
    Me.gvAction.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
    Me.gvAction.GridControl = Me.gcAction
    Me.gvAction.Name = "gvAction"
    Me.gvAction.OptionsBehavior.Editable = False
    Me.gvAction.OptionsBehavior.ReadOnly = True
    Me.gvAction.OptionsCustomization.AllowFilter = False
    Me.gvAction.OptionsFilter.AllowColumnMRUFilterList = False
    Me.gvAction.OptionsFilter.AllowFilterEditor = False
    Me.gvAction.OptionsFilter.AllowFilterIncrementalSearch = False
    Me.gvAction.OptionsFilter.AllowMRUFilterList = False
    Me.gvAction.OptionsSelection.EnableAppearanceFocusedCell = False
    Me.gvAction.OptionsView.ShowGroupPanel = False
    Me.gvAction.OptionsView.ShowIndicator = False
    '
    'GridColumn1
    '
    Me.GridColumn1.Caption = "Id"
    Me.GridColumn1.FieldName = "id"
    Me.GridColumn1.Name = "GridColumn1"
    '
    'GridColumn52
    '
    Me.GridColumn52.Caption = "Datum"
    Me.GridColumn52.DisplayFormat.FormatString = "dd.MM.yyyy."
    Me.GridColumn52.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
    Me.GridColumn52.FieldName = "action_date"
    Me.GridColumn52.Name = "GridColumn52"
    Me.GridColumn52.OptionsColumn.AllowEdit = False
    Me.GridColumn52.OptionsColumn.FixedWidth = True
    Me.GridColumn52.OptionsColumn.ReadOnly = True
    Me.GridColumn52.Visible = True
    Me.GridColumn52.VisibleIndex = 0
    Me.GridColumn52.Width = 80
    '
    'GridColumn53
    '
    Me.GridColumn53.Caption = "Radnja"
    Me.GridColumn53.FieldName = "action_name"
    Me.GridColumn53.Name = "GridColumn53"
    Me.GridColumn53.OptionsColumn.AllowEdit = False
    Me.GridColumn53.OptionsColumn.ReadOnly = True
    Me.GridColumn53.Visible = True
    Me.GridColumn53.VisibleIndex = 1
    Me.GridColumn53.Width = 170
    '
    'GridView13
    '
    Me.GridView13.GridControl = Me.gcAction
    Me.GridView13.Name = "GridView13"
    '
    'StandaloneBarDockControl1
    '
    Me.StandaloneBarDockControl1.CausesValidation = False
    Me.StandaloneBarDockControl1.Dock = System.Windows.Forms.DockStyle.Top
    Me.StandaloneBarDockControl1.Location = New System.Drawing.Point(2, 20)
    Me.StandaloneBarDockControl1.Name = "StandaloneBarDockControl1"
    Me.StandaloneBarDockControl1.Size = New System.Drawing.Size(498, 30)
    Me.StandaloneBarDockControl1.Text = "StandaloneBarDockControl1"
    Me.TM.SettmBindableProperty(Me.StandaloneBarDockControl1, "")
    Me.TM.SettmColumnName(Me.StandaloneBarDockControl1, "")
    Me.TM.SettmDataFormatString(Me.StandaloneBarDockControl1, "")
    Me.TM.SettmDefaultValue(Me.StandaloneBarDockControl1, "")
    Me.TM.SettmGroupBy(Me.StandaloneBarDockControl1, "")
    Me.TM.SettmHaving(Me.StandaloneBarDockControl1, "")
    Me.TM.SettmNullValue(Me.StandaloneBarDockControl1, "")
    Me.TM.SettmSelectExpression(Me.StandaloneBarDockControl1, "")
    '
    'barDockControlTop
    '
    Me.barDockControlTop.CausesValidation = False
    Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
    Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
    Me.barDockControlTop.Size = New System.Drawing.Size(964, 0)
    Me.TM.SettmBindableProperty(Me.barDockControlTop, "")
    Me.TM.SettmColumnName(Me.barDockControlTop, "")
    Me.TM.SettmDataFormatString(Me.barDockControlTop, "")
    Me.TM.SettmDefaultValue(Me.barDockControlTop, "")
    Me.TM.SettmGroupBy(Me.barDockControlTop, "")
    Me.TM.SettmHaving(Me.barDockControlTop, "")
    Me.TM.SettmNullValue(Me.barDockControlTop, "")
    Me.TM.SettmSelectExpression(Me.barDockControlTop, "")
    '
    'barDockControlBottom
    '
    Me.barDockControlBottom.CausesValidation = False
    Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
    Me.barDockControlBottom.Location = New System.Drawing.Point(0, 568)
    Me.barDockControlBottom.Size = New System.Drawing.Size(964, 0)
    Me.TM.SettmBindableProperty(Me.barDockControlBottom, "")
    Me.TM.SettmColumnName(Me.barDockControlBottom, "")
    Me.TM.SettmDataFormatString(Me.barDockControlBottom, "")
    Me.TM.SettmDefaultValue(Me.barDockControlBottom, "")
    Me.TM.SettmGroupBy(Me.barDockControlBottom, "")
    Me.TM.SettmHaving(Me.barDockControlBottom, "")
    Me.TM.SettmNullValue(Me.barDockControlBottom, "")
    Me.TM.SettmSelectExpression(Me.barDockControlBottom, "")
    '
    'barDockControlLeft
    '
    Me.barDockControlLeft.CausesValidation = False
    Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
    Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
    Me.barDockControlLeft.Size = New System.Drawing.Size(0, 568)
    Me.TM.SettmBindableProperty(Me.barDockControlLeft, "")
    Me.TM.SettmColumnName(Me.barDockControlLeft, "")
    Me.TM.SettmDataFormatString(Me.barDockControlLeft, "")
    Me.TM.SettmDefaultValue(Me.barDockControlLeft, "")
    Me.TM.SettmGroupBy(Me.barDockControlLeft, "")
    Me.TM.SettmHaving(Me.barDockControlLeft, "")
    Me.TM.SettmNullValue(Me.barDockControlLeft, "")
    Me.TM.SettmSelectExpression(Me.barDockControlLeft, "")
    '
    'barDockControlRight
    '
    Me.barDockControlRight.CausesValidation = False
    Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
    Me.barDockControlRight.Location = New System.Drawing.Point(964, 0)
    Me.barDockControlRight.Size = New System.Drawing.Size(0, 568)
    Me.TM.SettmBindableProperty(Me.barDockControlRight, "")
    Me.TM.SettmColumnName(Me.barDockControlRight, "")
    Me.TM.SettmDataFormatString(Me.barDockControlRight, "")
    Me.TM.SettmDefaultValue(Me.barDockControlRight, "")
    Me.TM.SettmGroupBy(Me.barDockControlRight, "")
    Me.TM.SettmHaving(Me.barDockControlRight, "")
    Me.TM.SettmNullValue(Me.barDockControlRight, "")
    Me.TM.SettmSelectExpression(Me.barDockControlRight, "")
    '
    'UserId
    '
    Me.UserId.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
    Me.UserId.CentryAddNewAllowed = True
    Me.UserId.CentryAutoFetchDataOnPopup = True
    Me.UserId.CentryDataObjectType = mdlEnumerators.DataObjectType.User
    Me.UserId.CentryEnabledEntry = True
    Me.UserId.CentryEnabledFinder = True
    Me.UserId.CentryReadOnly = False
    Me.UserId.CentryReadOnlyShowLabel = False
    Me.UserId.CentryRemoveAllowed = True
    Me.UserId.CentryShowOnlyButton = False
    Me.UserId.CentryWhere = ""
    Me.UserId.ID = Nothing
    Me.UserId.IDArray = CType(resources.GetObject("UserId.IDArray"), System.Collections.Generic.List(Of Long))
    Me.UserId.Location = New System.Drawing.Point(114, 540)
    Me.UserId.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.UserId.MultiSelect = False
    Me.UserId.Name = "UserId"
    Me.UserId.Size = New System.Drawing.Size(83, 20)
    Me.UserId.TabIndex = 320
    Me.TM.SettmBindableProperty(Me.UserId, "ID")
    Me.TM.SettmColumnName(Me.UserId, "user_id")
    Me.TM.SettmDataFormatString(Me.UserId, "")
    Me.TM.SettmDataFormatting(Me.UserId, ObdaBex.Database.TransactionManager.DataFormatting.Number)
    Me.TM.SettmDefaultValue(Me.UserId, "")
    Me.TM.SettmGroupBy(Me.UserId, "")
    Me.TM.SettmHaving(Me.UserId, "")
    Me.TM.SettmNullValue(Me.UserId, "")
    Me.TM.SettmSelectExpression(Me.UserId, "")
    Me.TM.SettmUseInInsert(Me.UserId, True)
    Me.TM.SettmUseInSelect(Me.UserId, True)
    Me.TM.SettmUseInUpdate(Me.UserId, True)
    Me.UserId.Visible = False
    '
    'pb_manual_phone_call
    '
    Me.pb_manual_phone_call.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
    Me.pb_manual_phone_call.Cursor = System.Windows.Forms.Cursors.Hand
    Me.pb_manual_phone_call.Image = My.Resources.Resources.phone_call_16
    Me.pb_manual_phone_call.Location = New System.Drawing.Point(8, 535)
    Me.pb_manual_phone_call.Name = "pb_manual_phone_call"
    Me.pb_manual_phone_call.Size = New System.Drawing.Size(100, 25)
    Me.pb_manual_phone_call.TabIndex = 51
    Me.pb_manual_phone_call.Text = "Slobodni poziv"
    Me.TM.SettmBindableProperty(Me.pb_manual_phone_call, "")
    Me.TM.SettmColumnName(Me.pb_manual_phone_call, "")
    Me.TM.SettmDataFormatString(Me.pb_manual_phone_call, "")
    Me.TM.SettmDefaultValue(Me.pb_manual_phone_call, "")
    Me.TM.SettmGroupBy(Me.pb_manual_phone_call, "")
    Me.TM.SettmHaving(Me.pb_manual_phone_call, "")
    Me.TM.SettmNullValue(Me.pb_manual_phone_call, "")
    Me.TM.SettmSelectExpression(Me.pb_manual_phone_call, "")
    '
    'TabCtrl
    '
    Me.TabCtrl.Location = New System.Drawing.Point(6, 303)
    Me.TabCtrl.Name = "TabCtrl"
    Me.TabCtrl.SelectedTabPage = Me.tabCalendar
    Me.TabCtrl.Size = New System.Drawing.Size(952, 226)
    Me.TabCtrl.TabIndex = 325
    Me.TabCtrl.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabCalendar, Me.tabCommunication, Me.tabDocuments})
    Me.TM.SettmBindableProperty(Me.TabCtrl, "")
    Me.TM.SettmColumnName(Me.TabCtrl, "")
    Me.TM.SettmDataFormatString(Me.TabCtrl, "")
    Me.TM.SettmDefaultValue(Me.TabCtrl, "")
    Me.TM.SettmGroupBy(Me.TabCtrl, "")
    Me.TM.SettmHaving(Me.TabCtrl, "")
    Me.TM.SettmNullValue(Me.TabCtrl, "")
    Me.TM.SettmSelectExpression(Me.TabCtrl, "")
    '
    'tabCalendar
    '
    Me.tabCalendar.Controls.Add(Me.CC)
    Me.tabCalendar.Name = "tabCalendar"
    Me.tabCalendar.Size = New System.Drawing.Size(946, 198)
    Me.tabCalendar.Text = "Kalendar - 0"
    Me.TM.SettmBindableProperty(Me.tabCalendar, "")
    Me.TM.SettmColumnName(Me.tabCalendar, "")
    Me.TM.SettmDataFormatString(Me.tabCalendar, "")
    Me.TM.SettmDefaultValue(Me.tabCalendar, "")
    Me.TM.SettmGroupBy(Me.tabCalendar, "")
    Me.TM.SettmHaving(Me.tabCalendar, "")
    Me.TM.SettmNullValue(Me.tabCalendar, "")
    Me.TM.SettmSelectExpression(Me.tabCalendar, "")
    '
    'CC
    '
    Me.CC.Dock = System.Windows.Forms.DockStyle.Fill
    Me.CC.DocumentId = Nothing
    Me.CC.DocumentPersonId = Nothing
    Me.CC.Location = New System.Drawing.Point(0, 0)
    Me.CC.Name = "CC"
    Me.CC.ParentId = Nothing
    Me.CC.Size = New System.Drawing.Size(946, 198)
    Me.CC.TabIndex = 205
    Me.TM.SettmBindableProperty(Me.CC, "")
    Me.TM.SettmColumnName(Me.CC, "")
    Me.TM.SettmDataFormatString(Me.CC, "")
    Me.TM.SettmDefaultValue(Me.CC, "")
    Me.TM.SettmGroupBy(Me.CC, "")
    Me.TM.SettmHaving(Me.CC, "")
    Me.TM.SettmNullValue(Me.CC, "")
    Me.TM.SettmSelectExpression(Me.CC, "")
    '
    'tabCommunication
    '
    Me.tabCommunication.Controls.Add(Me.ComCtrl)
    Me.tabCommunication.Name = "tabCommunication"
    Me.tabCommunication.Size = New System.Drawing.Size(946, 198)
    Me.tabCommunication.Text = "Komunikacija - 0"
    Me.TM.SettmBindableProperty(Me.tabCommunication, "")
    Me.TM.SettmColumnName(Me.tabCommunication, "")
    Me.TM.SettmDataFormatString(Me.tabCommunication, "")
    Me.TM.SettmDefaultValue(Me.tabCommunication, "")
    Me.TM.SettmGroupBy(Me.tabCommunication, "")
    Me.TM.SettmHaving(Me.tabCommunication, "")
    Me.TM.SettmNullValue(Me.tabCommunication, "")
    Me.TM.SettmSelectExpression(Me.tabCommunication, "")
    '
    'ComCtrl
    '
    Me.ComCtrl.Dock = System.Windows.Forms.DockStyle.Fill
    Me.ComCtrl.DocumentId = Nothing
    Me.ComCtrl.Location = New System.Drawing.Point(0, 0)
    Me.ComCtrl.Name = "ComCtrl"
    Me.ComCtrl.ParentObjectId = Nothing
    Me.ComCtrl.PersonId = Nothing
    Me.ComCtrl.Size = New System.Drawing.Size(946, 198)
    Me.ComCtrl.TabIndex = 207
    Me.TM.SettmBindableProperty(Me.ComCtrl, "")
    Me.TM.SettmColumnName(Me.ComCtrl, "")
    Me.TM.SettmDataFormatString(Me.ComCtrl, "")
    Me.TM.SettmDefaultValue(Me.ComCtrl, "")
    Me.TM.SettmGroupBy(Me.ComCtrl, "")
    Me.TM.SettmHaving(Me.ComCtrl, "")
    Me.TM.SettmNullValue(Me.ComCtrl, "")
    Me.TM.SettmSelectExpression(Me.ComCtrl, "")
    '
    'tabDocuments
    '
    Me.tabDocuments.Controls.Add(Me.BC)
    Me.tabDocuments.Name = "tabDocuments"
    Me.tabDocuments.Size = New System.Drawing.Size(946, 198)
    Me.tabDocuments.Text = "Dokumenti - 0"
    Me.TM.SettmBindableProperty(Me.tabDocuments, "")
    Me.TM.SettmColumnName(Me.tabDocuments, "")
    Me.TM.SettmDataFormatString(Me.tabDocuments, "")
    Me.TM.SettmDefaultValue(Me.tabDocuments, "")
    Me.TM.SettmGroupBy(Me.tabDocuments, "")
    Me.TM.SettmHaving(Me.tabDocuments, "")
    Me.TM.SettmNullValue(Me.tabDocuments, "")
    Me.TM.SettmSelectExpression(Me.tabDocuments, "")
    '
    'BC
    '
    Me.BC.AllowAction = True
    Me.BC.CurrentStatus = Nothing
    Me.BC.Dock = System.Windows.Forms.DockStyle.Fill
    Me.BC.ExecuteEventOnDoubleClick = False
    Me.BC.Location = New System.Drawing.Point(0, 0)
    Me.BC.Name = "BC"
    Me.BC.NewDocumentType = BrowserControl.eNewDocumentType.ALL
    Me.BC.ParentId = Nothing
    Me.BC.ShowOnlyFolders = False
    Me.BC.Size = New System.Drawing.Size(946, 198)
    Me.BC.TabIndex = 209
    Me.TM.SettmBindableProperty(Me.BC, "")
    Me.TM.SettmColumnName(Me.BC, "")
    Me.TM.SettmDataFormatString(Me.BC, "")
    Me.TM.SettmDefaultValue(Me.BC, "")
    Me.TM.SettmGroupBy(Me.BC, "")
    Me.TM.SettmHaving(Me.BC, "")
    Me.TM.SettmNullValue(Me.BC, "")
    Me.TM.SettmSelectExpression(Me.BC, "")
    '
    'BM
    '
    Me.BM.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1})
    Me.BM.DockControls.Add(Me.barDockControlTop)
    Me.BM.DockControls.Add(Me.barDockControlBottom)
    Me.BM.DockControls.Add(Me.barDockControlLeft)
    Me.BM.DockControls.Add(Me.barDockControlRight)
    Me.BM.DockControls.Add(Me.StandaloneBarDockControl1)
    Me.BM.Form = Me
    Me.BM.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.pb_action_new, Me.pb_action_edit, Me.pb_action_delete, Me.BarButtonItem4})
    Me.BM.MaxItemId = 7
    '
    'Bar1
    '
    Me.Bar1.BarName = "Tools"
    Me.Bar1.DockCol = 0
    Me.Bar1.DockRow = 0
    Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
    Me.Bar1.FloatLocation = New System.Drawing.Point(565, 250)
    Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.pb_action_new), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_action_edit), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_action_delete)})
    Me.Bar1.OptionsBar.AllowQuickCustomization = False
    Me.Bar1.OptionsBar.DisableClose = True
    Me.Bar1.OptionsBar.DisableCustomization = True
    Me.Bar1.OptionsBar.DrawDragBorder = False
    Me.Bar1.OptionsBar.UseWholeRow = True
    Me.Bar1.StandaloneBarDockControl = Me.StandaloneBarDockControl1
    Me.Bar1.Text = "Tools"
    '
    'pb_action_new
    '
    Me.pb_action_new.Caption = "Nova radnja"
    Me.pb_action_new.Glyph = My.Resources.Resources.document_add_16
    Me.pb_action_new.Id = 0
    Me.pb_action_new.Name = "pb_action_new"
    Me.pb_action_new.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
    '
    'pb_action_edit
    '
    Me.pb_action_edit.Caption = "Ažuriraj radnju"
    Me.pb_action_edit.Glyph = My.Resources.Resources.document_edit_16
    Me.pb_action_edit.Id = 1
    Me.pb_action_edit.Name = "pb_action_edit"
    Me.pb_action_edit.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
    '
    'pb_action_delete
    '
    Me.pb_action_delete.Caption = "Obriši radnju"
    Me.pb_action_delete.Glyph = My.Resources.Resources.document_delete_16
    Me.pb_action_delete.Id = 2
    Me.pb_action_delete.Name = "pb_action_delete"
    Me.pb_action_delete.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
    '
    'BarButtonItem4
    '
    Me.BarButtonItem4.Caption = "Osvježi"
    Me.BarButtonItem4.Id = 6
    Me.BarButtonItem4.Name = "BarButtonItem4"
    '
    'frmContacting
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.CancelButton = Me.pb_cancel
    Me.ClientSize = New System.Drawing.Size(964, 568)
    Me.Controls.Add(Me.TabCtrl)
    Me.Controls.Add(Me.pb_manual_phone_call)
    Me.Controls.Add(Me.UserId)
    Me.Controls.Add(Me.GroupControl3)
    Me.Controls.Add(Me.GroupControl2)
    Me.Controls.Add(Me.GroupControl1)
    Me.Controls.Add(Me.pb_save_and_continue)
    Me.Controls.Add(Me.pb_cancel)
    Me.Controls.Add(Me.pb_save)
    Me.Controls.Add(Me.barDockControlLeft)
    Me.Controls.Add(Me.barDockControlRight)
    Me.Controls.Add(Me.barDockControlBottom)
    Me.Controls.Add(Me.barDockControlTop)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
    Me.KeyPreview = True
    Me.MaximizeBox = False
    Me.MinimizeBox = False
    Me.Name = "frmContacting"
    Me.ShowIcon = False
    Me.ShowInTaskbar = False
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "Kontakt"
    Me.TM.SettmBindableProperty(Me, "")
    Me.TM.SettmColumnName(Me, "")
    Me.TM.SettmDataFormatString(Me, "")
    Me.TM.SettmDefaultValue(Me, "")
    Me.TM.SettmGroupBy(Me, "")
    Me.TM.SettmHaving(Me, "")
    Me.TM.SettmNullValue(Me, "")
    Me.TM.SettmSelectExpression(Me, "")
    CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.GroupControl1.ResumeLayout(False)
    CType(Me.txtEmail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtPhone3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtPhone2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtPhone1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtOIB.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtAddress.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
    Me.GroupControl2.ResumeLayout(False)
    CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
    Me.GroupControl3.ResumeLayout(False)
    CType(Me.gcAction, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.gvAction, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.GridView13, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TabCtrl, System.ComponentModel.ISupportInitialize).EndInit()
    Me.TabCtrl.ResumeLayout(False)
    Me.tabCalendar.ResumeLayout(False)
    Me.tabCommunication.ResumeLayout(False)
    Me.tabDocuments.ResumeLayout(False)
    CType(Me.BM, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Friend WithEvents pb_save_and_continue As ObdaBex.Workspace.ElreVexSimpleButton
  Friend WithEvents pb_cancel As ObdaBex.Workspace.ElreVexSimpleButton
  Friend WithEvents pb_save As ObdaBex.Workspace.ElreVexSimpleButton
  Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
  Friend WithEvents ElreVexSpaceLabel3 As ObdaBex.Workspace.ElreVexSpaceLabel
  Friend WithEvents txtAddress As ObdaBex.Workspace.ElreVexTextEdit
  Friend WithEvents ElreVexSpaceLabel2 As ObdaBex.Workspace.ElreVexSpaceLabel
  Friend WithEvents txtName As ObdaBex.Workspace.ElreVexTextEdit
  Friend WithEvents ElreVexSpaceLabel1 As ObdaBex.Workspace.ElreVexSpaceLabel
  Friend WithEvents txtOIB As ObdaBex.Workspace.ElreVexTextEdit
  Friend WithEvents ElreVexSpaceLabel4 As ObdaBex.Workspace.ElreVexSpaceLabel
  Friend WithEvents chooserCity As ChooserControl
  Friend WithEvents txtEmail As ObdaBex.Workspace.ElreVexTextEdit
  Friend WithEvents ElreVexSpaceLabel8 As ObdaBex.Workspace.ElreVexSpaceLabel
  Friend WithEvents txtPhone3 As ObdaBex.Workspace.ElreVexTextEdit
  Friend WithEvents ElreVexSpaceLabel7 As ObdaBex.Workspace.ElreVexSpaceLabel
  Friend WithEvents txtPhone2 As ObdaBex.Workspace.ElreVexTextEdit
  Friend WithEvents ElreVexSpaceLabel6 As ObdaBex.Workspace.ElreVexSpaceLabel
  Friend WithEvents txtPhone1 As ObdaBex.Workspace.ElreVexTextEdit
  Friend WithEvents ElreVexSpaceLabel5 As ObdaBex.Workspace.ElreVexSpaceLabel
  Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
  Friend WithEvents txtStatus As ChooserControl
  Friend WithEvents ElreVexSpaceLabel9 As ObdaBex.Workspace.ElreVexSpaceLabel
  Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
  Friend WithEvents StandaloneBarDockControl1 As DevExpress.XtraBars.StandaloneBarDockControl
  Friend WithEvents BM As DevExpress.XtraBars.BarManager
  Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
  Friend WithEvents pb_action_new As DevExpress.XtraBars.BarButtonItem
  Friend WithEvents pb_action_edit As DevExpress.XtraBars.BarButtonItem
  Friend WithEvents pb_action_delete As DevExpress.XtraBars.BarButtonItem
  Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
  Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
  Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
  Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
  Friend WithEvents gcAction As DevExpress.XtraGrid.GridControl
  Friend WithEvents gvAction As DevExpress.XtraGrid.Views.Grid.GridView
  Friend WithEvents GridColumn52 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents GridColumn53 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents GridView13 As DevExpress.XtraGrid.Views.Grid.GridView
  Friend WithEvents chooserProject As ChooserControl
  Friend WithEvents ElreVexSpaceLabel10 As ObdaBex.Workspace.ElreVexSpaceLabel
  Friend WithEvents UserId As ChooserControl
  Public WithEvents TM As ObdaBex.Database.TransactionManager
  Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents chooserPersonType As ChooserControl
  Friend WithEvents ElreVexSpaceLabel11 As ObdaBex.Workspace.ElreVexSpaceLabel
  Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
  Friend WithEvents pb_call_phone1 As DevExpress.XtraEditors.SimpleButton
  Friend WithEvents pb_send_email As DevExpress.XtraEditors.SimpleButton
  Friend WithEvents pb_call_phone3 As DevExpress.XtraEditors.SimpleButton
  Friend WithEvents pb_call_phone2 As DevExpress.XtraEditors.SimpleButton
  Friend WithEvents pb_manual_phone_call As DevExpress.XtraEditors.SimpleButton
  Friend WithEvents TabCtrl As DevExpress.XtraTab.XtraTabControl
  Friend WithEvents tabCalendar As DevExpress.XtraTab.XtraTabPage
  Friend WithEvents CC As DocumentCalendarControl
  Friend WithEvents tabCommunication As DevExpress.XtraTab.XtraTabPage
  Friend WithEvents ComCtrl As CommunicationContol
  Friend WithEvents tabDocuments As DevExpress.XtraTab.XtraTabPage
  Friend WithEvents BC As BrowserControl
End Class
