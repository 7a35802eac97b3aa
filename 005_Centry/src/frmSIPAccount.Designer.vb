<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSIPAccount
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
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.ElreVexGroupControl3 = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.UserID = New ObdaBex.Workspace.ElreVexChooserControl()
        Me.ComputerName = New ObdaBex.Workspace.ElreVexComboBoxEdit()
        Me.ConnectedTo = New ObdaBex.Workspace.ElreVexRadioGroup()
        Me.ElreVexTextEdit2 = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.DisplayName = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.Username = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.lblUser = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.lblComputerName = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel3 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel2 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel1 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.Password = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.ElreVexSpaceLabel4 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.lblPassword = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexCheckEdit1 = New ObdaBex.Workspace.ElreVexCheckEdit()
        Me.TM = New ObdaBex.Database.TransactionManager(Me.components)
        Me.pb_izlaz = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.ElreVexPictureEdit1 = New ObdaBex.Workspace.ElreVexPictureEdit()
        Me.pb_spremi = New ObdaBex.Workspace.ElreVexSimpleButton()
        CType(Me.ElreVexGroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexGroupControl3.SuspendLayout()
        CType(Me.ComputerName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConnectedTo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexTextEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DisplayName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Username.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Password.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexCheckEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexPictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ElreVexGroupControl3
        '
        Me.ElreVexGroupControl3.Controls.Add(Me.UserID)
        Me.ElreVexGroupControl3.Controls.Add(Me.ComputerName)
        Me.ElreVexGroupControl3.Controls.Add(Me.ConnectedTo)
        Me.ElreVexGroupControl3.Controls.Add(Me.ElreVexTextEdit2)
        Me.ElreVexGroupControl3.Controls.Add(Me.DisplayName)
        Me.ElreVexGroupControl3.Controls.Add(Me.Username)
        Me.ElreVexGroupControl3.Controls.Add(Me.lblUser)
        Me.ElreVexGroupControl3.Controls.Add(Me.lblComputerName)
        Me.ElreVexGroupControl3.Controls.Add(Me.ElreVexSpaceLabel3)
        Me.ElreVexGroupControl3.Controls.Add(Me.ElreVexSpaceLabel2)
        Me.ElreVexGroupControl3.Controls.Add(Me.ElreVexSpaceLabel1)
        Me.ElreVexGroupControl3.Controls.Add(Me.Password)
        Me.ElreVexGroupControl3.Controls.Add(Me.ElreVexSpaceLabel4)
        Me.ElreVexGroupControl3.Controls.Add(Me.lblPassword)
        Me.ElreVexGroupControl3.Controls.Add(Me.ElreVexCheckEdit1)
        Me.ElreVexGroupControl3.Location = New System.Drawing.Point(87, 12)
        Me.ElreVexGroupControl3.Name = "ElreVexGroupControl3"
        Me.ElreVexGroupControl3.Size = New System.Drawing.Size(454, 256)
        Me.ElreVexGroupControl3.TabIndex = 0
        Me.ElreVexGroupControl3.Text = "Osnovni podaci"
        Me.TM.SettmBindableProperty(Me.ElreVexGroupControl3, "")
        Me.TM.SettmColumnName(Me.ElreVexGroupControl3, "")
        Me.TM.SettmDataFormatString(Me.ElreVexGroupControl3, "")
        Me.TM.SettmDefaultValue(Me.ElreVexGroupControl3, "")
        Me.TM.SettmGroupBy(Me.ElreVexGroupControl3, "")
        Me.TM.SettmHaving(Me.ElreVexGroupControl3, "")
        Me.TM.SettmNullValue(Me.ElreVexGroupControl3, "")
        Me.TM.SettmSelectExpression(Me.ElreVexGroupControl3, "")
        '
        'UserID
        '
        Me.UserID.ElreVexCustomDisplayField = "display_name"
        Me.UserID.ElreVexCustomOrderBy = Nothing
        Me.UserID.ElreVexCustomPrimaryKey = "id"
        Me.UserID.ElreVexCustomQuery = Nothing
        Me.UserID.ElreVexCustomTableName = "vwusers"
        Me.UserID.ElreVexDatabaseLayer = Nothing
        Me.UserID.ElreVexDataTable = ObdaBex.Workspace.Enumerators.ElreVexDataTableType.Custom
        Me.UserID.ElreVexDropDownSize = New System.Drawing.Size(0, 0)
        Me.UserID.ElreVexFetchDataOnPopup = True
        Me.UserID.ElreVexShowGridHeader = False
        Me.UserID.ElreVexWherePart = Nothing
        Me.UserID.EditValue = Nothing
        Me.UserID.ID = Nothing
        Me.UserID.Location = New System.Drawing.Point(155, 63)
        Me.UserID.Name = "UserID"
        Me.UserID.Size = New System.Drawing.Size(291, 20)
        Me.UserID.TabIndex = 2
        Me.TM.SettmBindableProperty(Me.UserID, "ID")
        Me.TM.SettmColumnName(Me.UserID, "user_id")
        Me.TM.SettmDataFormatString(Me.UserID, "")
        Me.TM.SettmDataFormatting(Me.UserID, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        Me.TM.SettmDefaultValue(Me.UserID, "")
        Me.TM.SettmGroupBy(Me.UserID, "")
        Me.TM.SettmHaving(Me.UserID, "")
        Me.TM.SettmNullValue(Me.UserID, "")
        Me.TM.SettmSelectExpression(Me.UserID, "")
        Me.TM.SettmUseInInsert(Me.UserID, True)
        Me.TM.SettmUseInSelect(Me.UserID, True)
        Me.TM.SettmUseInUpdate(Me.UserID, True)
        Me.UserID.Visible = False
        '
        'ComputerName
        '
        Me.ComputerName.DataSource = Nothing
        Me.ComputerName.DisplayMember = ""
        Me.ComputerName.Location = New System.Drawing.Point(155, 76)
        Me.ComputerName.Name = "ComputerName"
        ToolTipTitleItem1.Text = "Local computer name"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "Add local computer name to list."
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.ComputerName.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Forward, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, "Add local computer name to list.", "ADD", SuperToolTip1, True)})
        Me.ComputerName.SelectedValue = Nothing
        Me.ComputerName.SelectedValueStr = Nothing
        Me.ComputerName.Size = New System.Drawing.Size(291, 20)
        Me.ComputerName.TabIndex = 3
        Me.TM.SettmBindableProperty(Me.ComputerName, "Text")
        Me.TM.SettmColumnName(Me.ComputerName, "computer_name")
        Me.TM.SettmDataFormatString(Me.ComputerName, "")
        Me.TM.SettmDefaultValue(Me.ComputerName, "")
        Me.TM.SettmGroupBy(Me.ComputerName, "")
        Me.TM.SettmHaving(Me.ComputerName, "")
        Me.TM.SettmNullValue(Me.ComputerName, "")
        Me.TM.SettmSelectExpression(Me.ComputerName, "")
        Me.TM.SettmUseInInsert(Me.ComputerName, True)
        Me.TM.SettmUseInSelect(Me.ComputerName, True)
        Me.TM.SettmUseInUpdate(Me.ComputerName, True)
        Me.ComputerName.ValueMember = ""
        '
        'ConnectedTo
        '
        Me.ConnectedTo.EditValue = 1
        Me.ConnectedTo.Location = New System.Drawing.Point(155, 24)
        Me.ConnectedTo.Name = "ConnectedTo"
        Me.ConnectedTo.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Računalo"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Djelatnik")})
        Me.ConnectedTo.Size = New System.Drawing.Size(140, 46)
        Me.ConnectedTo.TabIndex = 1
        Me.TM.SettmBindableProperty(Me.ConnectedTo, "EditValue")
        Me.TM.SettmColumnName(Me.ConnectedTo, "connected_to")
        Me.TM.SettmDataFormatString(Me.ConnectedTo, "")
        Me.TM.SettmDataFormatting(Me.ConnectedTo, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        Me.TM.SettmDefaultValue(Me.ConnectedTo, "1")
        Me.TM.SettmGroupBy(Me.ConnectedTo, "")
        Me.TM.SettmHaving(Me.ConnectedTo, "")
        Me.TM.SettmNullValue(Me.ConnectedTo, "")
        Me.TM.SettmSelectExpression(Me.ConnectedTo, "")
        Me.TM.SettmUseInInsert(Me.ConnectedTo, True)
        Me.TM.SettmUseInSelect(Me.ConnectedTo, True)
        Me.TM.SettmUseInUpdate(Me.ConnectedTo, True)
        '
        'ElreVexTextEdit2
        '
        Me.ElreVexTextEdit2.EnterMoveNextControl = True
        Me.ElreVexTextEdit2.Location = New System.Drawing.Point(125, 186)
        Me.ElreVexTextEdit2.Name = "ElreVexTextEdit2"
        Me.ElreVexTextEdit2.Properties.MaxLength = 30
        Me.ElreVexTextEdit2.Size = New System.Drawing.Size(321, 20)
        Me.ElreVexTextEdit2.TabIndex = 7
        Me.TM.SettmBindableProperty(Me.ElreVexTextEdit2, "EditValue")
        Me.TM.SettmColumnName(Me.ElreVexTextEdit2, "domain")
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
        'DisplayName
        '
        Me.DisplayName.EnterMoveNextControl = True
        Me.DisplayName.Location = New System.Drawing.Point(125, 108)
        Me.DisplayName.Name = "DisplayName"
        Me.DisplayName.Properties.MaxLength = 30
        Me.DisplayName.Size = New System.Drawing.Size(321, 20)
        Me.DisplayName.TabIndex = 4
        Me.TM.SettmBindableProperty(Me.DisplayName, "EditValue")
        Me.TM.SettmColumnName(Me.DisplayName, "display_name")
        Me.TM.SettmDataFormatString(Me.DisplayName, "")
        Me.TM.SettmDefaultValue(Me.DisplayName, "")
        Me.TM.SettmGroupBy(Me.DisplayName, "")
        Me.TM.SettmHaving(Me.DisplayName, "")
        Me.TM.SettmNullValue(Me.DisplayName, "")
        Me.TM.SettmSelectExpression(Me.DisplayName, "")
        Me.TM.SettmUseInInsert(Me.DisplayName, True)
        Me.TM.SettmUseInSelect(Me.DisplayName, True)
        Me.TM.SettmUseInUpdate(Me.DisplayName, True)
        '
        'Username
        '
        Me.Username.EnterMoveNextControl = True
        Me.Username.Location = New System.Drawing.Point(125, 134)
        Me.Username.Name = "Username"
        Me.Username.Properties.MaxLength = 30
        Me.Username.Size = New System.Drawing.Size(321, 20)
        Me.Username.TabIndex = 5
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
        'lblUser
        '
        Me.lblUser.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblUser.FillEmptySpace = True
        Me.lblUser.Location = New System.Drawing.Point(12, 63)
        Me.lblUser.Name = "lblUser"
        Me.lblUser.Size = New System.Drawing.Size(137, 13)
        Me.lblUser.TabIndex = 0
        Me.lblUser.Text = "Djelatnik"
        Me.TM.SettmBindableProperty(Me.lblUser, "")
        Me.TM.SettmColumnName(Me.lblUser, "")
        Me.TM.SettmDataFormatString(Me.lblUser, "")
        Me.TM.SettmDefaultValue(Me.lblUser, "")
        Me.TM.SettmGroupBy(Me.lblUser, "")
        Me.TM.SettmHaving(Me.lblUser, "")
        Me.TM.SettmNullValue(Me.lblUser, "")
        Me.TM.SettmSelectExpression(Me.lblUser, "")
        Me.lblUser.Visible = False
        '
        'lblComputerName
        '
        Me.lblComputerName.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblComputerName.FillEmptySpace = True
        Me.lblComputerName.Location = New System.Drawing.Point(12, 79)
        Me.lblComputerName.Name = "lblComputerName"
        Me.lblComputerName.Size = New System.Drawing.Size(137, 13)
        Me.lblComputerName.TabIndex = 0
        Me.lblComputerName.Text = "Računalo"
        Me.TM.SettmBindableProperty(Me.lblComputerName, "")
        Me.TM.SettmColumnName(Me.lblComputerName, "")
        Me.TM.SettmDataFormatString(Me.lblComputerName, "")
        Me.TM.SettmDefaultValue(Me.lblComputerName, "")
        Me.TM.SettmGroupBy(Me.lblComputerName, "")
        Me.TM.SettmHaving(Me.lblComputerName, "")
        Me.TM.SettmNullValue(Me.lblComputerName, "")
        Me.TM.SettmSelectExpression(Me.lblComputerName, "")
        '
        'ElreVexSpaceLabel3
        '
        Me.ElreVexSpaceLabel3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel3.FillEmptySpace = True
        Me.ElreVexSpaceLabel3.Location = New System.Drawing.Point(12, 189)
        Me.ElreVexSpaceLabel3.Name = "ElreVexSpaceLabel3"
        Me.ElreVexSpaceLabel3.Size = New System.Drawing.Size(107, 13)
        Me.ElreVexSpaceLabel3.TabIndex = 0
        Me.ElreVexSpaceLabel3.Text = "Domena"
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
        Me.ElreVexSpaceLabel2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel2.FillEmptySpace = True
        Me.ElreVexSpaceLabel2.Location = New System.Drawing.Point(12, 29)
        Me.ElreVexSpaceLabel2.Name = "ElreVexSpaceLabel2"
        Me.ElreVexSpaceLabel2.Size = New System.Drawing.Size(137, 13)
        Me.ElreVexSpaceLabel2.TabIndex = 0
        Me.ElreVexSpaceLabel2.Text = "Račun je spojen sa"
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
        Me.ElreVexSpaceLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel1.FillEmptySpace = True
        Me.ElreVexSpaceLabel1.Location = New System.Drawing.Point(12, 111)
        Me.ElreVexSpaceLabel1.Name = "ElreVexSpaceLabel1"
        Me.ElreVexSpaceLabel1.Size = New System.Drawing.Size(107, 13)
        Me.ElreVexSpaceLabel1.TabIndex = 0
        Me.ElreVexSpaceLabel1.Text = "Naziv računa"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel1, "")
        '
        'Password
        '
        Me.Password.EnterMoveNextControl = True
        Me.Password.Location = New System.Drawing.Point(125, 160)
        Me.Password.Name = "Password"
        Me.Password.Properties.MaxLength = 30
        Me.Password.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(9679)
        Me.Password.Size = New System.Drawing.Size(321, 20)
        Me.Password.TabIndex = 6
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
        'ElreVexSpaceLabel4
        '
        Me.ElreVexSpaceLabel4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel4.FillEmptySpace = True
        Me.ElreVexSpaceLabel4.Location = New System.Drawing.Point(12, 137)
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
        Me.lblPassword.Location = New System.Drawing.Point(12, 163)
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
        'ElreVexCheckEdit1
        '
        Me.ElreVexCheckEdit1.Location = New System.Drawing.Point(10, 223)
        Me.ElreVexCheckEdit1.Name = "ElreVexCheckEdit1"
        Me.ElreVexCheckEdit1.Properties.Caption = "Aktivan"
        Me.ElreVexCheckEdit1.Size = New System.Drawing.Size(218, 19)
        Me.ElreVexCheckEdit1.TabIndex = 8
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
        'TM
        '
        Me.TM.Common = Nothing
        Me.TM.DefaultValues = Nothing
        Me.TM.PrimaryKey = "id"
        Me.TM.PrimaryKeyFunction = Nothing
        Me.TM.PrimaryKeyType = ObdaBex.Database.Types.DatabaseLayerDBType.Number
        Me.TM.PrimaryKeyValue = Nothing
        Me.TM.Query = Nothing
        Me.TM.TableViewName = "sip_account"
        '
        'pb_izlaz
        '
        Me.pb_izlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_izlaz.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_izlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.pb_izlaz.Image = My.Resources.Resources.exit_16
        Me.pb_izlaz.Location = New System.Drawing.Point(466, 279)
        Me.pb_izlaz.Name = "pb_izlaz"
        Me.pb_izlaz.Size = New System.Drawing.Size(75, 23)
        Me.pb_izlaz.TabIndex = 101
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
        'ElreVexPictureEdit1
        '
        Me.ElreVexPictureEdit1.EditValue = My.Resources.Resources.phone_48
        Me.ElreVexPictureEdit1.Location = New System.Drawing.Point(8, 12)
        Me.ElreVexPictureEdit1.Name = "ElreVexPictureEdit1"
        Me.ElreVexPictureEdit1.Properties.AllowFocused = False
        Me.ElreVexPictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ElreVexPictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.ElreVexPictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ElreVexPictureEdit1.Size = New System.Drawing.Size(73, 70)
        Me.ElreVexPictureEdit1.TabIndex = 208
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
        Me.pb_spremi.Location = New System.Drawing.Point(385, 279)
        Me.pb_spremi.Name = "pb_spremi"
        Me.pb_spremi.Size = New System.Drawing.Size(75, 23)
        Me.pb_spremi.TabIndex = 100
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
        'frmSIPAccount
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.pb_izlaz
        Me.ClientSize = New System.Drawing.Size(553, 314)
        Me.ControlBox = False
        Me.Controls.Add(Me.ElreVexPictureEdit1)
        Me.Controls.Add(Me.ElreVexGroupControl3)
        Me.Controls.Add(Me.pb_izlaz)
        Me.Controls.Add(Me.pb_spremi)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSIPAccount"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "VoIP SIP račun"
        Me.TM.SettmBindableProperty(Me, "")
        Me.TM.SettmColumnName(Me, "")
        Me.TM.SettmDataFormatString(Me, "")
        Me.TM.SettmDefaultValue(Me, "")
        Me.TM.SettmGroupBy(Me, "")
        Me.TM.SettmHaving(Me, "")
        Me.TM.SettmNullValue(Me, "")
        Me.TM.SettmSelectExpression(Me, "")
        CType(Me.ElreVexGroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexGroupControl3.ResumeLayout(False)
        CType(Me.ComputerName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConnectedTo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexTextEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DisplayName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Username.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Password.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexCheckEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexPictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ElreVexPictureEdit1 As ObdaBex.Workspace.ElreVexPictureEdit
    Public WithEvents TM As ObdaBex.Database.TransactionManager
    Friend WithEvents ElreVexGroupControl3 As ObdaBex.Workspace.ElreVexGroupControl
    Friend WithEvents Username As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents Password As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents ElreVexSpaceLabel4 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents lblPassword As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexCheckEdit1 As ObdaBex.Workspace.ElreVexCheckEdit
    Friend WithEvents pb_izlaz As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_spremi As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents ConnectedTo As ObdaBex.Workspace.ElreVexRadioGroup
    Friend WithEvents DisplayName As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents ElreVexSpaceLabel2 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel1 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ComputerName As ObdaBex.Workspace.ElreVexComboBoxEdit
    Friend WithEvents lblComputerName As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents UserID As ObdaBex.Workspace.ElreVexChooserControl
    Friend WithEvents lblUser As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexTextEdit2 As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents ElreVexSpaceLabel3 As ObdaBex.Workspace.ElreVexSpaceLabel
End Class
