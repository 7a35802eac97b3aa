Imports Centry
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUser
    Inherits ObdaBex.Workspace.ElreVexEditForm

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
        Me.ElreVexSpaceLabel1 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel2 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.txtIme = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.txtPrezime = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.ElreVexSpaceLabel3 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.txtAdresa = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.ElreVexSpaceLabel4 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.lblPassword = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.Username = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.Password = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.ElreVexCheckEdit1 = New ObdaBex.Workspace.ElreVexCheckEdit()
        Me.pb_izlaz = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.CheckBoxUserGroups = New DevExpress.XtraEditors.CheckedListBoxControl()
        Me.TM = New ObdaBex.Database.TransactionManager(Me.components)
        Me.ElreVexGroupControl1 = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.ElreVexGroupControl2 = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.ElreVexMemoEdit1 = New ObdaBex.Workspace.ElreVexMemoEdit()
        Me.ElreVexSpaceLabel12 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel11 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel10 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel9 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel8 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel7 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel6 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexTextEdit6 = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.ElreVexTextEdit5 = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.ElreVexTextEdit4 = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.ElreVexTextEdit3 = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.ElreVexTextEdit2 = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.ElreVexTextEdit1 = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.ElreVexGroupControl3 = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.WindowsAuth = New ObdaBex.Workspace.ElreVexCheckEdit()
        Me.ElreVexPictureEdit1 = New ObdaBex.Workspace.ElreVexPictureEdit()
        Me.pb_spremi = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.ElreVexSpaceLabel5 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.chooserOrganization = New ChooserControl()
        CType(Me.txtIme.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrezime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAdresa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Username.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Password.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexCheckEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBoxUserGroups, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexGroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexGroupControl1.SuspendLayout()
        CType(Me.ElreVexGroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexGroupControl2.SuspendLayout()
        CType(Me.ElreVexMemoEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexTextEdit6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexTextEdit5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexTextEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexTextEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexTextEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexTextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexGroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexGroupControl3.SuspendLayout()
        CType(Me.WindowsAuth.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexPictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ElreVexSpaceLabel1
        '
        Me.ElreVexSpaceLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel1.FillEmptySpace = True
        Me.ElreVexSpaceLabel1.Location = New System.Drawing.Point(5, 30)
        Me.ElreVexSpaceLabel1.Name = "ElreVexSpaceLabel1"
        Me.ElreVexSpaceLabel1.Size = New System.Drawing.Size(107, 13)
        Me.ElreVexSpaceLabel1.TabIndex = 0
        Me.ElreVexSpaceLabel1.Text = "Ime"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel1, "")
        '
        'ElreVexSpaceLabel2
        '
        Me.ElreVexSpaceLabel2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel2.FillEmptySpace = True
        Me.ElreVexSpaceLabel2.Location = New System.Drawing.Point(5, 56)
        Me.ElreVexSpaceLabel2.Name = "ElreVexSpaceLabel2"
        Me.ElreVexSpaceLabel2.Size = New System.Drawing.Size(107, 13)
        Me.ElreVexSpaceLabel2.TabIndex = 0
        Me.ElreVexSpaceLabel2.Text = "Prezime"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel2, "")
        '
        'txtIme
        '
        Me.txtIme.EnterMoveNextControl = True
        Me.txtIme.Location = New System.Drawing.Point(118, 27)
        Me.txtIme.Name = "txtIme"
        Me.txtIme.Properties.MaxLength = 100
        Me.txtIme.Size = New System.Drawing.Size(321, 20)
        Me.txtIme.TabIndex = 0
        Me.TM.SettmBindableProperty(Me.txtIme, "EditValue")
        Me.TM.SettmColumnName(Me.txtIme, "name")
        Me.TM.SettmDataFormatString(Me.txtIme, "")
        Me.TM.SettmDefaultValue(Me.txtIme, "")
        Me.TM.SettmGroupBy(Me.txtIme, "")
        Me.TM.SettmHaving(Me.txtIme, "")
        Me.TM.SettmNullValue(Me.txtIme, "")
        Me.TM.SettmSelectExpression(Me.txtIme, "")
        Me.TM.SettmUseInInsert(Me.txtIme, True)
        Me.TM.SettmUseInSelect(Me.txtIme, True)
        Me.TM.SettmUseInUpdate(Me.txtIme, True)
        '
        'txtPrezime
        '
        Me.txtPrezime.EnterMoveNextControl = True
        Me.txtPrezime.Location = New System.Drawing.Point(118, 53)
        Me.txtPrezime.Name = "txtPrezime"
        Me.txtPrezime.Properties.MaxLength = 100
        Me.txtPrezime.Size = New System.Drawing.Size(321, 20)
        Me.txtPrezime.TabIndex = 1
        Me.TM.SettmBindableProperty(Me.txtPrezime, "EditValue")
        Me.TM.SettmColumnName(Me.txtPrezime, "surname")
        Me.TM.SettmDataFormatString(Me.txtPrezime, "")
        Me.TM.SettmDefaultValue(Me.txtPrezime, "")
        Me.TM.SettmGroupBy(Me.txtPrezime, "")
        Me.TM.SettmHaving(Me.txtPrezime, "")
        Me.TM.SettmNullValue(Me.txtPrezime, "")
        Me.TM.SettmSelectExpression(Me.txtPrezime, "")
        Me.TM.SettmUseInInsert(Me.txtPrezime, True)
        Me.TM.SettmUseInSelect(Me.txtPrezime, True)
        Me.TM.SettmUseInUpdate(Me.txtPrezime, True)
        '
        'ElreVexSpaceLabel3
        '
        Me.ElreVexSpaceLabel3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel3.FillEmptySpace = True
        Me.ElreVexSpaceLabel3.Location = New System.Drawing.Point(5, 107)
        Me.ElreVexSpaceLabel3.Name = "ElreVexSpaceLabel3"
        Me.ElreVexSpaceLabel3.Size = New System.Drawing.Size(107, 13)
        Me.ElreVexSpaceLabel3.TabIndex = 0
        Me.ElreVexSpaceLabel3.Text = "Adresa"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel3, "")
        '
        'txtAdresa
        '
        Me.txtAdresa.EnterMoveNextControl = True
        Me.txtAdresa.Location = New System.Drawing.Point(118, 104)
        Me.txtAdresa.Name = "txtAdresa"
        Me.txtAdresa.Properties.MaxLength = 100
        Me.txtAdresa.Size = New System.Drawing.Size(321, 20)
        Me.txtAdresa.TabIndex = 3
        Me.TM.SettmBindableProperty(Me.txtAdresa, "EditValue")
        Me.TM.SettmColumnName(Me.txtAdresa, "address")
        Me.TM.SettmDataFormatString(Me.txtAdresa, "")
        Me.TM.SettmDefaultValue(Me.txtAdresa, "")
        Me.TM.SettmGroupBy(Me.txtAdresa, "")
        Me.TM.SettmHaving(Me.txtAdresa, "")
        Me.TM.SettmNullValue(Me.txtAdresa, "")
        Me.TM.SettmSelectExpression(Me.txtAdresa, "")
        Me.TM.SettmUseInInsert(Me.txtAdresa, True)
        Me.TM.SettmUseInSelect(Me.txtAdresa, True)
        Me.TM.SettmUseInUpdate(Me.txtAdresa, True)
        '
        'ElreVexSpaceLabel4
        '
        Me.ElreVexSpaceLabel4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel4.FillEmptySpace = True
        Me.ElreVexSpaceLabel4.Location = New System.Drawing.Point(5, 30)
        Me.ElreVexSpaceLabel4.Name = "ElreVexSpaceLabel4"
        Me.ElreVexSpaceLabel4.Size = New System.Drawing.Size(107, 13)
        Me.ElreVexSpaceLabel4.TabIndex = 0
        Me.ElreVexSpaceLabel4.Text = "Korisnik"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel4, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel4, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel4, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel4, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel4, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel4, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel4, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel4, "")
        '
        'lblPassword
        '
        Me.lblPassword.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblPassword.FillEmptySpace = True
        Me.lblPassword.Location = New System.Drawing.Point(5, 56)
        Me.lblPassword.Name = "lblPassword"
        Me.lblPassword.Size = New System.Drawing.Size(107, 13)
        Me.lblPassword.TabIndex = 0
        Me.lblPassword.Text = "Lozinka"
        Me.TM.SettmBindableProperty(Me.lblPassword, "")
        Me.TM.SettmColumnName(Me.lblPassword, "")
        Me.TM.SettmDataFormatString(Me.lblPassword, "")
        Me.TM.SettmDefaultValue(Me.lblPassword, "")
        Me.TM.SettmGroupBy(Me.lblPassword, "")
        Me.TM.SettmHaving(Me.lblPassword, "")
        Me.TM.SettmNullValue(Me.lblPassword, "")
        Me.TM.SettmSelectExpression(Me.lblPassword, "")
        '
        'Username
        '
        Me.Username.EnterMoveNextControl = True
        Me.Username.Location = New System.Drawing.Point(118, 27)
        Me.Username.Name = "Username"
        Me.Username.Properties.MaxLength = 30
        Me.Username.Size = New System.Drawing.Size(321, 20)
        Me.Username.TabIndex = 12
        Me.TM.SettmBindableProperty(Me.Username, "EditValue")
        Me.TM.SettmColumnName(Me.Username, "username")
        Me.TM.SettmDataFormatString(Me.Username, "")
        Me.TM.SettmDefaultValue(Me.Username, "")
        Me.TM.SettmGroupBy(Me.Username, "")
        Me.TM.SettmHaving(Me.Username, "")
        Me.TM.SettmNullValue(Me.Username, "")
        Me.TM.SettmSelectExpression(Me.Username, "")
        Me.TM.SettmUseInInsert(Me.Username, True)
        Me.TM.SettmUseInSelect(Me.Username, True)
        Me.TM.SettmUseInUpdate(Me.Username, True)
        '
        'Password
        '
        Me.Password.EnterMoveNextControl = True
        Me.Password.Location = New System.Drawing.Point(118, 53)
        Me.Password.Name = "Password"
        Me.Password.Properties.MaxLength = 30
        Me.Password.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(9679)
        Me.Password.Size = New System.Drawing.Size(321, 20)
        Me.Password.TabIndex = 13
        Me.TM.SettmBindableProperty(Me.Password, "EditValue")
        Me.TM.SettmColumnName(Me.Password, "password")
        Me.TM.SettmDataFormatString(Me.Password, "")
        Me.TM.SettmDefaultValue(Me.Password, "")
        Me.TM.SettmGroupBy(Me.Password, "")
        Me.TM.SettmHaving(Me.Password, "")
        Me.TM.SettmNullValue(Me.Password, "")
        Me.TM.SettmSelectExpression(Me.Password, "")
        Me.TM.SettmUseInInsert(Me.Password, True)
        Me.TM.SettmUseInSelect(Me.Password, True)
        Me.TM.SettmUseInUpdate(Me.Password, True)
        '
        'ElreVexCheckEdit1
        '
        Me.ElreVexCheckEdit1.Location = New System.Drawing.Point(5, 359)
        Me.ElreVexCheckEdit1.Name = "ElreVexCheckEdit1"
        Me.ElreVexCheckEdit1.Properties.Caption = "Aktivan"
        Me.ElreVexCheckEdit1.Size = New System.Drawing.Size(218, 19)
        Me.ElreVexCheckEdit1.TabIndex = 11
        Me.TM.SettmBindableProperty(Me.ElreVexCheckEdit1, "Checked")
        Me.TM.SettmColumnName(Me.ElreVexCheckEdit1, "active")
        Me.TM.SettmDataFormatString(Me.ElreVexCheckEdit1, "")
        Me.TM.SettmDataFormatting(Me.ElreVexCheckEdit1, ObdaBex.Database.TransactionManager.DataFormatting.Boolean)
        Me.TM.SettmDefaultValue(Me.ElreVexCheckEdit1, "1")
        Me.TM.SettmGroupBy(Me.ElreVexCheckEdit1, "")
        Me.TM.SettmHaving(Me.ElreVexCheckEdit1, "")
        Me.TM.SettmNullValue(Me.ElreVexCheckEdit1, "")
        Me.TM.SettmSelectExpression(Me.ElreVexCheckEdit1, "")
        Me.TM.SettmUseInInsert(Me.ElreVexCheckEdit1, True)
        Me.TM.SettmUseInSelect(Me.ElreVexCheckEdit1, True)
        Me.TM.SettmUseInUpdate(Me.ElreVexCheckEdit1, True)
        '
        'pb_izlaz
        '
        Me.pb_izlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_izlaz.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_izlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.pb_izlaz.Image = My.Resources.Resources.exit_16
        Me.pb_izlaz.Location = New System.Drawing.Point(762, 546)
        Me.pb_izlaz.Name = "pb_izlaz"
        Me.pb_izlaz.Size = New System.Drawing.Size(75, 23)
        Me.pb_izlaz.TabIndex = 201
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
        'CheckBoxUserGroups
        '
        Me.CheckBoxUserGroups.CheckOnClick = True
        Me.CheckBoxUserGroups.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBoxUserGroups.Location = New System.Drawing.Point(2, 20)
        Me.CheckBoxUserGroups.Name = "CheckBoxUserGroups"
        Me.CheckBoxUserGroups.Size = New System.Drawing.Size(283, 492)
        Me.CheckBoxUserGroups.TabIndex = 102
        Me.TM.SettmBindableProperty(Me.CheckBoxUserGroups, "")
        Me.TM.SettmColumnName(Me.CheckBoxUserGroups, "")
        Me.TM.SettmDataFormatString(Me.CheckBoxUserGroups, "")
        Me.TM.SettmDefaultValue(Me.CheckBoxUserGroups, "")
        Me.TM.SettmGroupBy(Me.CheckBoxUserGroups, "")
        Me.TM.SettmHaving(Me.CheckBoxUserGroups, "")
        Me.TM.SettmNullValue(Me.CheckBoxUserGroups, "")
        Me.TM.SettmSelectExpression(Me.CheckBoxUserGroups, "")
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
        Me.TM.TableViewName = "users"
        '
        'ElreVexGroupControl1
        '
        Me.ElreVexGroupControl1.Controls.Add(Me.CheckBoxUserGroups)
        Me.ElreVexGroupControl1.Location = New System.Drawing.Point(551, 11)
        Me.ElreVexGroupControl1.Name = "ElreVexGroupControl1"
        Me.ElreVexGroupControl1.Size = New System.Drawing.Size(287, 514)
        Me.ElreVexGroupControl1.TabIndex = 106
        Me.ElreVexGroupControl1.Text = "Grupe kojima korisnik pripada"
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
        Me.ElreVexGroupControl2.Controls.Add(Me.chooserOrganization)
        Me.ElreVexGroupControl2.Controls.Add(Me.ElreVexSpaceLabel5)
        Me.ElreVexGroupControl2.Controls.Add(Me.ElreVexMemoEdit1)
        Me.ElreVexGroupControl2.Controls.Add(Me.ElreVexSpaceLabel1)
        Me.ElreVexGroupControl2.Controls.Add(Me.ElreVexSpaceLabel2)
        Me.ElreVexGroupControl2.Controls.Add(Me.txtIme)
        Me.ElreVexGroupControl2.Controls.Add(Me.ElreVexSpaceLabel12)
        Me.ElreVexGroupControl2.Controls.Add(Me.ElreVexSpaceLabel11)
        Me.ElreVexGroupControl2.Controls.Add(Me.ElreVexSpaceLabel10)
        Me.ElreVexGroupControl2.Controls.Add(Me.ElreVexSpaceLabel9)
        Me.ElreVexGroupControl2.Controls.Add(Me.ElreVexSpaceLabel8)
        Me.ElreVexGroupControl2.Controls.Add(Me.ElreVexSpaceLabel7)
        Me.ElreVexGroupControl2.Controls.Add(Me.ElreVexSpaceLabel6)
        Me.ElreVexGroupControl2.Controls.Add(Me.ElreVexSpaceLabel3)
        Me.ElreVexGroupControl2.Controls.Add(Me.ElreVexCheckEdit1)
        Me.ElreVexGroupControl2.Controls.Add(Me.txtPrezime)
        Me.ElreVexGroupControl2.Controls.Add(Me.ElreVexTextEdit6)
        Me.ElreVexGroupControl2.Controls.Add(Me.ElreVexTextEdit5)
        Me.ElreVexGroupControl2.Controls.Add(Me.ElreVexTextEdit4)
        Me.ElreVexGroupControl2.Controls.Add(Me.ElreVexTextEdit3)
        Me.ElreVexGroupControl2.Controls.Add(Me.ElreVexTextEdit2)
        Me.ElreVexGroupControl2.Controls.Add(Me.ElreVexTextEdit1)
        Me.ElreVexGroupControl2.Controls.Add(Me.txtAdresa)
        Me.ElreVexGroupControl2.Location = New System.Drawing.Point(91, 11)
        Me.ElreVexGroupControl2.Name = "ElreVexGroupControl2"
        Me.ElreVexGroupControl2.Size = New System.Drawing.Size(454, 388)
        Me.ElreVexGroupControl2.TabIndex = 0
        Me.ElreVexGroupControl2.Text = "Osnovni podaci"
        Me.TM.SettmBindableProperty(Me.ElreVexGroupControl2, "")
        Me.TM.SettmColumnName(Me.ElreVexGroupControl2, "")
        Me.TM.SettmDataFormatString(Me.ElreVexGroupControl2, "")
        Me.TM.SettmDefaultValue(Me.ElreVexGroupControl2, "")
        Me.TM.SettmGroupBy(Me.ElreVexGroupControl2, "")
        Me.TM.SettmHaving(Me.ElreVexGroupControl2, "")
        Me.TM.SettmNullValue(Me.ElreVexGroupControl2, "")
        Me.TM.SettmSelectExpression(Me.ElreVexGroupControl2, "")
        '
        'ElreVexMemoEdit1
        '
        Me.ElreVexMemoEdit1.Location = New System.Drawing.Point(118, 286)
        Me.ElreVexMemoEdit1.Name = "ElreVexMemoEdit1"
        Me.ElreVexMemoEdit1.Properties.MaxLength = 1000
        Me.ElreVexMemoEdit1.Size = New System.Drawing.Size(321, 67)
        Me.ElreVexMemoEdit1.TabIndex = 10
        Me.TM.SettmBindableProperty(Me.ElreVexMemoEdit1, "EditValue")
        Me.TM.SettmColumnName(Me.ElreVexMemoEdit1, "description")
        Me.TM.SettmDataFormatString(Me.ElreVexMemoEdit1, "")
        Me.TM.SettmDefaultValue(Me.ElreVexMemoEdit1, "")
        Me.TM.SettmGroupBy(Me.ElreVexMemoEdit1, "")
        Me.TM.SettmHaving(Me.ElreVexMemoEdit1, "")
        Me.TM.SettmNullValue(Me.ElreVexMemoEdit1, "")
        Me.TM.SettmSelectExpression(Me.ElreVexMemoEdit1, "")
        Me.TM.SettmUseInInsert(Me.ElreVexMemoEdit1, True)
        Me.TM.SettmUseInSelect(Me.ElreVexMemoEdit1, True)
        Me.TM.SettmUseInUpdate(Me.ElreVexMemoEdit1, True)
        '
        'ElreVexSpaceLabel12
        '
        Me.ElreVexSpaceLabel12.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel12.FillEmptySpace = True
        Me.ElreVexSpaceLabel12.Location = New System.Drawing.Point(5, 289)
        Me.ElreVexSpaceLabel12.Name = "ElreVexSpaceLabel12"
        Me.ElreVexSpaceLabel12.Size = New System.Drawing.Size(107, 13)
        Me.ElreVexSpaceLabel12.TabIndex = 0
        Me.ElreVexSpaceLabel12.Text = "Opis"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel12, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel12, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel12, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel12, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel12, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel12, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel12, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel12, "")
        '
        'ElreVexSpaceLabel11
        '
        Me.ElreVexSpaceLabel11.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel11.FillEmptySpace = True
        Me.ElreVexSpaceLabel11.Location = New System.Drawing.Point(5, 263)
        Me.ElreVexSpaceLabel11.Name = "ElreVexSpaceLabel11"
        Me.ElreVexSpaceLabel11.Size = New System.Drawing.Size(107, 13)
        Me.ElreVexSpaceLabel11.TabIndex = 0
        Me.ElreVexSpaceLabel11.Text = "E-mail"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel11, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel11, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel11, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel11, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel11, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel11, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel11, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel11, "")
        '
        'ElreVexSpaceLabel10
        '
        Me.ElreVexSpaceLabel10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel10.FillEmptySpace = True
        Me.ElreVexSpaceLabel10.Location = New System.Drawing.Point(5, 237)
        Me.ElreVexSpaceLabel10.Name = "ElreVexSpaceLabel10"
        Me.ElreVexSpaceLabel10.Size = New System.Drawing.Size(107, 13)
        Me.ElreVexSpaceLabel10.TabIndex = 0
        Me.ElreVexSpaceLabel10.Text = "Mobitel"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel10, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel10, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel10, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel10, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel10, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel10, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel10, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel10, "")
        '
        'ElreVexSpaceLabel9
        '
        Me.ElreVexSpaceLabel9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel9.FillEmptySpace = True
        Me.ElreVexSpaceLabel9.Location = New System.Drawing.Point(5, 211)
        Me.ElreVexSpaceLabel9.Name = "ElreVexSpaceLabel9"
        Me.ElreVexSpaceLabel9.Size = New System.Drawing.Size(107, 13)
        Me.ElreVexSpaceLabel9.TabIndex = 0
        Me.ElreVexSpaceLabel9.Text = "Fax"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel9, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel9, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel9, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel9, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel9, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel9, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel9, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel9, "")
        '
        'ElreVexSpaceLabel8
        '
        Me.ElreVexSpaceLabel8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel8.FillEmptySpace = True
        Me.ElreVexSpaceLabel8.Location = New System.Drawing.Point(5, 185)
        Me.ElreVexSpaceLabel8.Name = "ElreVexSpaceLabel8"
        Me.ElreVexSpaceLabel8.Size = New System.Drawing.Size(107, 13)
        Me.ElreVexSpaceLabel8.TabIndex = 0
        Me.ElreVexSpaceLabel8.Text = "Telefon"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel8, "")
        '
        'ElreVexSpaceLabel7
        '
        Me.ElreVexSpaceLabel7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel7.FillEmptySpace = True
        Me.ElreVexSpaceLabel7.Location = New System.Drawing.Point(5, 159)
        Me.ElreVexSpaceLabel7.Name = "ElreVexSpaceLabel7"
        Me.ElreVexSpaceLabel7.Size = New System.Drawing.Size(107, 13)
        Me.ElreVexSpaceLabel7.TabIndex = 0
        Me.ElreVexSpaceLabel7.Text = "Poštanski broj"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel7, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel7, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel7, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel7, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel7, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel7, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel7, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel7, "")
        '
        'ElreVexSpaceLabel6
        '
        Me.ElreVexSpaceLabel6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel6.FillEmptySpace = True
        Me.ElreVexSpaceLabel6.Location = New System.Drawing.Point(5, 133)
        Me.ElreVexSpaceLabel6.Name = "ElreVexSpaceLabel6"
        Me.ElreVexSpaceLabel6.Size = New System.Drawing.Size(107, 13)
        Me.ElreVexSpaceLabel6.TabIndex = 0
        Me.ElreVexSpaceLabel6.Text = "Mjesto"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel6, "")
        '
        'ElreVexTextEdit6
        '
        Me.ElreVexTextEdit6.EnterMoveNextControl = True
        Me.ElreVexTextEdit6.Location = New System.Drawing.Point(118, 260)
        Me.ElreVexTextEdit6.Name = "ElreVexTextEdit6"
        Me.ElreVexTextEdit6.Properties.MaxLength = 200
        Me.ElreVexTextEdit6.Size = New System.Drawing.Size(321, 20)
        Me.ElreVexTextEdit6.TabIndex = 9
        Me.TM.SettmBindableProperty(Me.ElreVexTextEdit6, "EditValue")
        Me.TM.SettmColumnName(Me.ElreVexTextEdit6, "email")
        Me.TM.SettmDataFormatString(Me.ElreVexTextEdit6, "")
        Me.TM.SettmDefaultValue(Me.ElreVexTextEdit6, "")
        Me.TM.SettmGroupBy(Me.ElreVexTextEdit6, "")
        Me.TM.SettmHaving(Me.ElreVexTextEdit6, "")
        Me.TM.SettmNullValue(Me.ElreVexTextEdit6, "")
        Me.TM.SettmSelectExpression(Me.ElreVexTextEdit6, "")
        Me.TM.SettmUseInInsert(Me.ElreVexTextEdit6, True)
        Me.TM.SettmUseInSelect(Me.ElreVexTextEdit6, True)
        Me.TM.SettmUseInUpdate(Me.ElreVexTextEdit6, True)
        '
        'ElreVexTextEdit5
        '
        Me.ElreVexTextEdit5.EnterMoveNextControl = True
        Me.ElreVexTextEdit5.Location = New System.Drawing.Point(118, 234)
        Me.ElreVexTextEdit5.Name = "ElreVexTextEdit5"
        Me.ElreVexTextEdit5.Properties.MaxLength = 100
        Me.ElreVexTextEdit5.Size = New System.Drawing.Size(321, 20)
        Me.ElreVexTextEdit5.TabIndex = 8
        Me.TM.SettmBindableProperty(Me.ElreVexTextEdit5, "EditValue")
        Me.TM.SettmColumnName(Me.ElreVexTextEdit5, "mobile")
        Me.TM.SettmDataFormatString(Me.ElreVexTextEdit5, "")
        Me.TM.SettmDefaultValue(Me.ElreVexTextEdit5, "")
        Me.TM.SettmGroupBy(Me.ElreVexTextEdit5, "")
        Me.TM.SettmHaving(Me.ElreVexTextEdit5, "")
        Me.TM.SettmNullValue(Me.ElreVexTextEdit5, "")
        Me.TM.SettmSelectExpression(Me.ElreVexTextEdit5, "")
        Me.TM.SettmUseInInsert(Me.ElreVexTextEdit5, True)
        Me.TM.SettmUseInSelect(Me.ElreVexTextEdit5, True)
        Me.TM.SettmUseInUpdate(Me.ElreVexTextEdit5, True)
        '
        'ElreVexTextEdit4
        '
        Me.ElreVexTextEdit4.EnterMoveNextControl = True
        Me.ElreVexTextEdit4.Location = New System.Drawing.Point(118, 208)
        Me.ElreVexTextEdit4.Name = "ElreVexTextEdit4"
        Me.ElreVexTextEdit4.Properties.MaxLength = 100
        Me.ElreVexTextEdit4.Size = New System.Drawing.Size(321, 20)
        Me.ElreVexTextEdit4.TabIndex = 7
        Me.TM.SettmBindableProperty(Me.ElreVexTextEdit4, "EditValue")
        Me.TM.SettmColumnName(Me.ElreVexTextEdit4, "fax")
        Me.TM.SettmDataFormatString(Me.ElreVexTextEdit4, "")
        Me.TM.SettmDefaultValue(Me.ElreVexTextEdit4, "")
        Me.TM.SettmGroupBy(Me.ElreVexTextEdit4, "")
        Me.TM.SettmHaving(Me.ElreVexTextEdit4, "")
        Me.TM.SettmNullValue(Me.ElreVexTextEdit4, "")
        Me.TM.SettmSelectExpression(Me.ElreVexTextEdit4, "")
        Me.TM.SettmUseInInsert(Me.ElreVexTextEdit4, True)
        Me.TM.SettmUseInSelect(Me.ElreVexTextEdit4, True)
        Me.TM.SettmUseInUpdate(Me.ElreVexTextEdit4, True)
        '
        'ElreVexTextEdit3
        '
        Me.ElreVexTextEdit3.EnterMoveNextControl = True
        Me.ElreVexTextEdit3.Location = New System.Drawing.Point(118, 182)
        Me.ElreVexTextEdit3.Name = "ElreVexTextEdit3"
        Me.ElreVexTextEdit3.Properties.MaxLength = 100
        Me.ElreVexTextEdit3.Size = New System.Drawing.Size(321, 20)
        Me.ElreVexTextEdit3.TabIndex = 6
        Me.TM.SettmBindableProperty(Me.ElreVexTextEdit3, "EditValue")
        Me.TM.SettmColumnName(Me.ElreVexTextEdit3, "phone")
        Me.TM.SettmDataFormatString(Me.ElreVexTextEdit3, "")
        Me.TM.SettmDefaultValue(Me.ElreVexTextEdit3, "")
        Me.TM.SettmGroupBy(Me.ElreVexTextEdit3, "")
        Me.TM.SettmHaving(Me.ElreVexTextEdit3, "")
        Me.TM.SettmNullValue(Me.ElreVexTextEdit3, "")
        Me.TM.SettmSelectExpression(Me.ElreVexTextEdit3, "")
        Me.TM.SettmUseInInsert(Me.ElreVexTextEdit3, True)
        Me.TM.SettmUseInSelect(Me.ElreVexTextEdit3, True)
        Me.TM.SettmUseInUpdate(Me.ElreVexTextEdit3, True)
        '
        'ElreVexTextEdit2
        '
        Me.ElreVexTextEdit2.EnterMoveNextControl = True
        Me.ElreVexTextEdit2.Location = New System.Drawing.Point(118, 156)
        Me.ElreVexTextEdit2.Name = "ElreVexTextEdit2"
        Me.ElreVexTextEdit2.Properties.MaxLength = 100
        Me.ElreVexTextEdit2.Size = New System.Drawing.Size(321, 20)
        Me.ElreVexTextEdit2.TabIndex = 5
        Me.TM.SettmBindableProperty(Me.ElreVexTextEdit2, "EditValue")
        Me.TM.SettmColumnName(Me.ElreVexTextEdit2, "zip")
        Me.TM.SettmDataFormatString(Me.ElreVexTextEdit2, "")
        Me.TM.SettmDefaultValue(Me.ElreVexTextEdit2, "")
        Me.TM.SettmGroupBy(Me.ElreVexTextEdit2, "")
        Me.TM.SettmHaving(Me.ElreVexTextEdit2, "")
        Me.TM.SettmNullValue(Me.ElreVexTextEdit2, "")
        Me.TM.SettmSelectExpression(Me.ElreVexTextEdit2, "")
        Me.TM.SettmUseInInsert(Me.ElreVexTextEdit2, True)
        Me.TM.SettmUseInSelect(Me.ElreVexTextEdit2, True)
        Me.TM.SettmUseInUpdate(Me.ElreVexTextEdit2, True)
        '
        'ElreVexTextEdit1
        '
        Me.ElreVexTextEdit1.EnterMoveNextControl = True
        Me.ElreVexTextEdit1.Location = New System.Drawing.Point(118, 130)
        Me.ElreVexTextEdit1.Name = "ElreVexTextEdit1"
        Me.ElreVexTextEdit1.Properties.MaxLength = 100
        Me.ElreVexTextEdit1.Size = New System.Drawing.Size(321, 20)
        Me.ElreVexTextEdit1.TabIndex = 4
        Me.TM.SettmBindableProperty(Me.ElreVexTextEdit1, "EditValue")
        Me.TM.SettmColumnName(Me.ElreVexTextEdit1, "city")
        Me.TM.SettmDataFormatString(Me.ElreVexTextEdit1, "")
        Me.TM.SettmDefaultValue(Me.ElreVexTextEdit1, "")
        Me.TM.SettmGroupBy(Me.ElreVexTextEdit1, "")
        Me.TM.SettmHaving(Me.ElreVexTextEdit1, "")
        Me.TM.SettmNullValue(Me.ElreVexTextEdit1, "")
        Me.TM.SettmSelectExpression(Me.ElreVexTextEdit1, "")
        Me.TM.SettmUseInInsert(Me.ElreVexTextEdit1, True)
        Me.TM.SettmUseInSelect(Me.ElreVexTextEdit1, True)
        Me.TM.SettmUseInUpdate(Me.ElreVexTextEdit1, True)
        '
        'ElreVexGroupControl3
        '
        Me.ElreVexGroupControl3.Controls.Add(Me.Username)
        Me.ElreVexGroupControl3.Controls.Add(Me.Password)
        Me.ElreVexGroupControl3.Controls.Add(Me.ElreVexSpaceLabel4)
        Me.ElreVexGroupControl3.Controls.Add(Me.lblPassword)
        Me.ElreVexGroupControl3.Controls.Add(Me.WindowsAuth)
        Me.ElreVexGroupControl3.Location = New System.Drawing.Point(91, 405)
        Me.ElreVexGroupControl3.Name = "ElreVexGroupControl3"
        Me.ElreVexGroupControl3.Size = New System.Drawing.Size(454, 120)
        Me.ElreVexGroupControl3.TabIndex = 20
        Me.ElreVexGroupControl3.Text = "Prijava na sustav"
        Me.TM.SettmBindableProperty(Me.ElreVexGroupControl3, "")
        Me.TM.SettmColumnName(Me.ElreVexGroupControl3, "")
        Me.TM.SettmDataFormatString(Me.ElreVexGroupControl3, "")
        Me.TM.SettmDefaultValue(Me.ElreVexGroupControl3, "")
        Me.TM.SettmGroupBy(Me.ElreVexGroupControl3, "")
        Me.TM.SettmHaving(Me.ElreVexGroupControl3, "")
        Me.TM.SettmNullValue(Me.ElreVexGroupControl3, "")
        Me.TM.SettmSelectExpression(Me.ElreVexGroupControl3, "")
        '
        'WindowsAuth
        '
        Me.WindowsAuth.Location = New System.Drawing.Point(5, 79)
        Me.WindowsAuth.Name = "WindowsAuth"
        Me.WindowsAuth.Properties.Caption = "Prijava se vrši putem windows autentifikacije"
        Me.WindowsAuth.Size = New System.Drawing.Size(434, 19)
        Me.WindowsAuth.TabIndex = 14
        Me.TM.SettmBindableProperty(Me.WindowsAuth, "Checked")
        Me.TM.SettmColumnName(Me.WindowsAuth, "windows_auth")
        Me.TM.SettmDataFormatString(Me.WindowsAuth, "")
        Me.TM.SettmDataFormatting(Me.WindowsAuth, ObdaBex.Database.TransactionManager.DataFormatting.Boolean)
        Me.TM.SettmDefaultValue(Me.WindowsAuth, "0")
        Me.TM.SettmGroupBy(Me.WindowsAuth, "")
        Me.TM.SettmHaving(Me.WindowsAuth, "")
        Me.TM.SettmNullValue(Me.WindowsAuth, "")
        Me.TM.SettmSelectExpression(Me.WindowsAuth, "")
        Me.TM.SettmUseInInsert(Me.WindowsAuth, True)
        Me.TM.SettmUseInSelect(Me.WindowsAuth, True)
        Me.TM.SettmUseInUpdate(Me.WindowsAuth, True)
        '
        'ElreVexPictureEdit1
        '
        Me.ElreVexPictureEdit1.EditValue = My.Resources.Resources.user_48
        Me.ElreVexPictureEdit1.Location = New System.Drawing.Point(8, 11)
        Me.ElreVexPictureEdit1.Name = "ElreVexPictureEdit1"
        Me.ElreVexPictureEdit1.Properties.AllowFocused = False
        Me.ElreVexPictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ElreVexPictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.ElreVexPictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ElreVexPictureEdit1.Size = New System.Drawing.Size(73, 70)
        Me.ElreVexPictureEdit1.TabIndex = 202
        Me.TM.SettmBindableProperty(Me.ElreVexPictureEdit1, "")
        Me.TM.SettmColumnName(Me.ElreVexPictureEdit1, "")
        Me.TM.SettmDataFormatString(Me.ElreVexPictureEdit1, "")
        Me.TM.SettmDefaultValue(Me.ElreVexPictureEdit1, "")
        Me.TM.SettmGroupBy(Me.ElreVexPictureEdit1, "")
        Me.TM.SettmHaving(Me.ElreVexPictureEdit1, "")
        Me.TM.SettmNullValue(Me.ElreVexPictureEdit1, "")
        Me.TM.SettmSelectExpression(Me.ElreVexPictureEdit1, "")
        '
        'pb_spremi
        '
        Me.pb_spremi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_spremi.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_spremi.Image = My.Resources.Resources.save_16
        Me.pb_spremi.Location = New System.Drawing.Point(681, 546)
        Me.pb_spremi.Name = "pb_spremi"
        Me.pb_spremi.Size = New System.Drawing.Size(75, 23)
        Me.pb_spremi.TabIndex = 200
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
        'ElreVexSpaceLabel5
        '
        Me.ElreVexSpaceLabel5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel5.FillEmptySpace = True
        Me.ElreVexSpaceLabel5.Location = New System.Drawing.Point(5, 82)
        Me.ElreVexSpaceLabel5.Name = "ElreVexSpaceLabel5"
        Me.ElreVexSpaceLabel5.Size = New System.Drawing.Size(107, 13)
        Me.ElreVexSpaceLabel5.TabIndex = 12
        Me.ElreVexSpaceLabel5.Text = "Organizacija"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel5, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel5, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel5, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel5, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel5, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel5, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel5, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel5, "")
        '
        'chooserOrganization
        '
        Me.chooserOrganization.CentryAddNewAllowed = True
        Me.chooserOrganization.CentryAutoFetchDataOnPopup = True
        Me.chooserOrganization.CentryDataObjectType = mdlEnumerators.DataObjectType.Organization
        Me.chooserOrganization.CentryEnabledEntry = True
        Me.chooserOrganization.CentryEnabledFinder = True
        Me.chooserOrganization.CentryReadOnly = False
        Me.chooserOrganization.CentryReadOnlyShowLabel = False
        Me.chooserOrganization.CentryRemoveAllowed = True
        Me.chooserOrganization.CentryShowOnlyButton = False
        Me.chooserOrganization.CentryWhere = ""
        Me.chooserOrganization.ID = Nothing
        Me.chooserOrganization.Location = New System.Drawing.Point(118, 79)
        Me.chooserOrganization.Name = "chooserOrganization"
        Me.chooserOrganization.Size = New System.Drawing.Size(321, 20)
        Me.chooserOrganization.TabIndex = 2
        Me.TM.SettmBindableProperty(Me.chooserOrganization, "ID")
        Me.TM.SettmColumnName(Me.chooserOrganization, "organization_id")
        Me.TM.SettmDataFormatString(Me.chooserOrganization, "")
        Me.TM.SettmDefaultValue(Me.chooserOrganization, "")
        Me.TM.SettmGroupBy(Me.chooserOrganization, "")
        Me.TM.SettmHaving(Me.chooserOrganization, "")
        Me.TM.SettmNullValue(Me.chooserOrganization, "")
        Me.TM.SettmSelectExpression(Me.chooserOrganization, "")
        Me.TM.SettmUseInInsert(Me.chooserOrganization, True)
        Me.TM.SettmUseInSelect(Me.chooserOrganization, True)
        Me.TM.SettmUseInUpdate(Me.chooserOrganization, True)
        '
        'frmUser
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.pb_izlaz
        Me.ClientSize = New System.Drawing.Size(849, 581)
        Me.ControlBox = False
        Me.Controls.Add(Me.ElreVexPictureEdit1)
        Me.Controls.Add(Me.ElreVexGroupControl3)
        Me.Controls.Add(Me.ElreVexGroupControl2)
        Me.Controls.Add(Me.ElreVexGroupControl1)
        Me.Controls.Add(Me.pb_izlaz)
        Me.Controls.Add(Me.pb_spremi)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmUser"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Korisnik"
        Me.TM.SettmBindableProperty(Me, "")
        Me.TM.SettmColumnName(Me, "")
        Me.TM.SettmDataFormatString(Me, "")
        Me.TM.SettmDefaultValue(Me, "")
        Me.TM.SettmGroupBy(Me, "")
        Me.TM.SettmHaving(Me, "")
        Me.TM.SettmNullValue(Me, "")
        Me.TM.SettmSelectExpression(Me, "")
        CType(Me.txtIme.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrezime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAdresa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Username.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Password.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexCheckEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBoxUserGroups, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexGroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexGroupControl1.ResumeLayout(False)
        CType(Me.ElreVexGroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexGroupControl2.ResumeLayout(False)
        CType(Me.ElreVexMemoEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexTextEdit6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexTextEdit5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexTextEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexTextEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexTextEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexTextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexGroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexGroupControl3.ResumeLayout(False)
        CType(Me.WindowsAuth.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexPictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ElreVexSpaceLabel1 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel2 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents txtIme As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents txtPrezime As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents ElreVexSpaceLabel3 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents txtAdresa As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents ElreVexSpaceLabel4 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents lblPassword As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents Username As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents Password As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents ElreVexCheckEdit1 As ObdaBex.Workspace.ElreVexCheckEdit
    Friend WithEvents pb_spremi As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_izlaz As ObdaBex.Workspace.ElreVexSimpleButton
    Public WithEvents TM As ObdaBex.Database.TransactionManager
    Friend WithEvents CheckBoxUserGroups As DevExpress.XtraEditors.CheckedListBoxControl
    Friend WithEvents ElreVexGroupControl1 As ObdaBex.Workspace.ElreVexGroupControl
    Friend WithEvents ElreVexGroupControl2 As ObdaBex.Workspace.ElreVexGroupControl
    Friend WithEvents ElreVexMemoEdit1 As ObdaBex.Workspace.ElreVexMemoEdit
    Friend WithEvents ElreVexSpaceLabel12 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel11 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel10 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel9 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel8 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel7 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel6 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexTextEdit6 As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents ElreVexTextEdit5 As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents ElreVexTextEdit4 As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents ElreVexTextEdit3 As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents ElreVexTextEdit2 As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents ElreVexTextEdit1 As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents ElreVexGroupControl3 As ObdaBex.Workspace.ElreVexGroupControl
    Friend WithEvents WindowsAuth As ObdaBex.Workspace.ElreVexCheckEdit
    Friend WithEvents ElreVexPictureEdit1 As ObdaBex.Workspace.ElreVexPictureEdit
    Friend WithEvents ElreVexSpaceLabel5 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents chooserOrganization As ChooserControl
End Class
