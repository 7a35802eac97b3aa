Partial Class frmAdministration
    Inherits ObdaBex.Workspace.ElreVexEditForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAdministration))
        Me.SMSAttrPassword.TabIndex = 52
        Call TM.SettmBindableProperty(Me.SMSAttrPassword, "")
        Call TM.SettmColumnName(Me.SMSAttrPassword, "sms_attr_password")
        Call TM.SettmDataFormatString(Me.SMSAttrPassword, "")
        Call TM.SettmDefaultValue(Me.SMSAttrPassword, "")
        Call TM.SettmGroupBy(Me.SMSAttrPassword, "")
        Call TM.SettmHaving(Me.SMSAttrPassword, "")
        Call TM.SettmNullValue(Me.SMSAttrPassword, "")
        Call TM.SettmSelectExpression(Me.SMSAttrPassword, "")
        Call TM.SettmUseInInsert(Me.SMSAttrPassword, True)
        Call TM.SettmUseInSelect(Me.SMSAttrPassword, True)
        Call TM.SettmUseInUpdate(Me.SMSAttrPassword, True)
        Me.ElreVexSpaceLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel1.FillEmptySpace = True
        Me.ElreVexSpaceLabel1.Location = New System.Drawing.Point(10, 296)
        Me.ElreVexSpaceLabel1.Name = "ElreVexSpaceLabel1"
        Me.ElreVexSpaceLabel1.Size = New System.Drawing.Size(65, 13)
        Me.ElreVexSpaceLabel1.TabIndex = 0
        Me.ElreVexSpaceLabel1.Text = "Port"
        Call TM.SettmBindableProperty(Me.ElreVexSpaceLabel1, "")
        Call TM.SettmColumnName(Me.ElreVexSpaceLabel1, "")
        Call TM.SettmDataFormatString(Me.ElreVexSpaceLabel1, "")
        Call TM.SettmDefaultValue(Me.ElreVexSpaceLabel1, "")
        Call TM.SettmGroupBy(Me.ElreVexSpaceLabel1, "")
        Call TM.SettmHaving(Me.ElreVexSpaceLabel1, "")
        Call TM.SettmNullValue(Me.ElreVexSpaceLabel1, "")
        Call TM.SettmSelectExpression(Me.ElreVexSpaceLabel1, "")
        Me.SMSAttrUsername.EnterMoveNextControl = True
        Me.SMSAttrUsername.Location = New System.Drawing.Point(81, 189)
        Me.SMSAttrUsername.Name = "SMSAttrUsername"
        Me.SMSAttrUsername.Properties.MaxLength = 100
        Me.SMSAttrUsername.Size = New System.Drawing.Size(348, 20)
        Me.SMSAttrUsername.TabIndex = 51
        Call TM.SettmBindableProperty(Me.SMSAttrUsername, "")
        Call TM.SettmColumnName(Me.SMSAttrUsername, "sms_attr_username")
        Call TM.SettmDataFormatString(Me.SMSAttrUsername, "")
        Call TM.SettmDefaultValue(Me.SMSAttrUsername, "")
        Call TM.SettmGroupBy(Me.SMSAttrUsername, "")
        Call TM.SettmHaving(Me.SMSAttrUsername, "")
        Call TM.SettmNullValue(Me.SMSAttrUsername, "")
        Call TM.SettmSelectExpression(Me.SMSAttrUsername, "")
        Call TM.SettmUseInInsert(Me.SMSAttrUsername, True)
        Call TM.SettmUseInSelect(Me.SMSAttrUsername, True)
        Call TM.SettmUseInUpdate(Me.SMSAttrUsername, True)
        Me.ElreVexSpaceLabel36.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel36.FillEmptySpace = True
        Me.ElreVexSpaceLabel36.Location = New System.Drawing.Point(10, 270)
        Me.ElreVexSpaceLabel36.Name = "ElreVexSpaceLabel36"
        Me.ElreVexSpaceLabel36.Size = New System.Drawing.Size(65, 13)
        Me.ElreVexSpaceLabel36.TabIndex = 0
        Me.ElreVexSpaceLabel36.Text = "Poruka"
        Call TM.SettmBindableProperty(Me.ElreVexSpaceLabel36, "")
        Call TM.SettmColumnName(Me.ElreVexSpaceLabel36, "")
        Call TM.SettmDataFormatString(Me.ElreVexSpaceLabel36, "")
        Call TM.SettmDefaultValue(Me.ElreVexSpaceLabel36, "")
        Call TM.SettmGroupBy(Me.ElreVexSpaceLabel36, "")
        Call TM.SettmHaving(Me.ElreVexSpaceLabel36, "")
        Call TM.SettmNullValue(Me.ElreVexSpaceLabel36, "")
        Call TM.SettmSelectExpression(Me.ElreVexSpaceLabel36, "")
        Me.SMSPort.EnterMoveNextControl = True
        Me.SMSPort.Location = New System.Drawing.Point(81, 141)
        Me.SMSPort.Name = "SMSPort"
        Me.SMSPort.Properties.MaxLength = 100
        Me.SMSPort.Size = New System.Drawing.Size(88, 20)
        Me.SMSPort.TabIndex = 58
        Call TM.SettmBindableProperty(Me.SMSPort, "")
        Call TM.SettmColumnName(Me.SMSPort, "sms_port")
        Call TM.SettmDataFormatString(Me.SMSPort, "")
        Call TM.SettmDefaultValue(Me.SMSPort, "")
        Call TM.SettmGroupBy(Me.SMSPort, "")
        Call TM.SettmHaving(Me.SMSPort, "")
        Call TM.SettmNullValue(Me.SMSPort, "")
        Call TM.SettmSelectExpression(Me.SMSPort, "")
        Call TM.SettmUseInInsert(Me.SMSPort, True)
        Call TM.SettmUseInSelect(Me.SMSPort, True)
        Call TM.SettmUseInUpdate(Me.SMSPort, True)
        Me.SMSMultilineString.EnterMoveNextControl = True
        Me.SMSMultilineString.Location = New System.Drawing.Point(142, 417)
        Me.SMSMultilineString.Name = "SMSMultilineString"
        Me.SMSMultilineString.Properties.MaxLength = 100
        Me.SMSMultilineString.Size = New System.Drawing.Size(92, 20)
        Me.SMSMultilineString.TabIndex = 58
        Call TM.SettmBindableProperty(Me.SMSMultilineString, "")
        Call TM.SettmColumnName(Me.SMSMultilineString, "sms_multiline_string")
        Call TM.SettmDataFormatString(Me.SMSMultilineString, "")
        Call TM.SettmDefaultValue(Me.SMSMultilineString, "")
        Call TM.SettmGroupBy(Me.SMSMultilineString, "")
        Call TM.SettmHaving(Me.SMSMultilineString, "")
        Call TM.SettmNullValue(Me.SMSMultilineString, "")
        Call TM.SettmSelectExpression(Me.SMSMultilineString, "")
        Call TM.SettmUseInInsert(Me.SMSMultilineString, True)
        Call TM.SettmUseInSelect(Me.SMSMultilineString, True)
        Call TM.SettmUseInUpdate(Me.SMSMultilineString, True)
        Me.SMSUsername.EnterMoveNextControl = True
        Me.SMSUsername.Location = New System.Drawing.Point(81, 343)
        Me.SMSUsername.Name = "SMSUsername"
        Me.SMSUsername.Properties.MaxLength = 100
        Me.SMSUsername.Size = New System.Drawing.Size(348, 20)
        Me.SMSUsername.TabIndex = 56
        Call TM.SettmBindableProperty(Me.SMSUsername, "")
        Call TM.SettmColumnName(Me.SMSUsername, "sms_username")
        Call TM.SettmDataFormatString(Me.SMSUsername, "")
        Call TM.SettmDefaultValue(Me.SMSUsername, "")
        Call TM.SettmGroupBy(Me.SMSUsername, "")
        Call TM.SettmHaving(Me.SMSUsername, "")
        Call TM.SettmNullValue(Me.SMSUsername, "")
        Call TM.SettmSelectExpression(Me.SMSUsername, "")
        Call TM.SettmUseInInsert(Me.SMSUsername, True)
        Call TM.SettmUseInSelect(Me.SMSUsername, True)
        Call TM.SettmUseInUpdate(Me.SMSUsername, True)
        Me.ElreVexSpaceLabel35.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel35.FillEmptySpace = True
        Me.ElreVexSpaceLabel35.Location = New System.Drawing.Point(10, 244)
        Me.ElreVexSpaceLabel35.Name = "ElreVexSpaceLabel35"
        Me.ElreVexSpaceLabel35.Size = New System.Drawing.Size(65, 13)
        Me.ElreVexSpaceLabel35.TabIndex = 0
        Me.ElreVexSpaceLabel35.Text = "Telefon"
        Call TM.SettmBindableProperty(Me.ElreVexSpaceLabel35, "")
        Call TM.SettmColumnName(Me.ElreVexSpaceLabel35, "")
        Call TM.SettmDataFormatString(Me.ElreVexSpaceLabel35, "")
        Call TM.SettmDefaultValue(Me.ElreVexSpaceLabel35, "")
        Call TM.SettmGroupBy(Me.ElreVexSpaceLabel35, "")
        Call TM.SettmHaving(Me.ElreVexSpaceLabel35, "")
        Call TM.SettmNullValue(Me.ElreVexSpaceLabel35, "")
        Call TM.SettmSelectExpression(Me.ElreVexSpaceLabel35, "")
        Me.ElreVexSpaceLabel32.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel32.FillEmptySpace = True
        Me.ElreVexSpaceLabel32.Location = New System.Drawing.Point(10, 372)
        Me.ElreVexSpaceLabel32.Name = "ElreVexSpaceLabel32"
        Me.ElreVexSpaceLabel32.Size = New System.Drawing.Size(65, 13)
        Me.ElreVexSpaceLabel32.TabIndex = 0
        Me.ElreVexSpaceLabel32.Text = "Lozinka"
        Call TM.SettmBindableProperty(Me.ElreVexSpaceLabel32, "")
        Call TM.SettmColumnName(Me.ElreVexSpaceLabel32, "")
        Call TM.SettmDataFormatString(Me.ElreVexSpaceLabel32, "")
        Call TM.SettmDefaultValue(Me.ElreVexSpaceLabel32, "")
        Call TM.SettmGroupBy(Me.ElreVexSpaceLabel32, "")
        Call TM.SettmHaving(Me.ElreVexSpaceLabel32, "")
        Call TM.SettmNullValue(Me.ElreVexSpaceLabel32, "")
        Call TM.SettmSelectExpression(Me.ElreVexSpaceLabel32, "")
        Me.ElreVexSpaceLabel34.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel34.FillEmptySpace = True
        Me.ElreVexSpaceLabel34.Location = New System.Drawing.Point(10, 218)
        Me.ElreVexSpaceLabel34.Name = "ElreVexSpaceLabel34"
        Me.ElreVexSpaceLabel34.Size = New System.Drawing.Size(65, 13)
        Me.ElreVexSpaceLabel34.TabIndex = 0
        Me.ElreVexSpaceLabel34.Text = "Lozinka"
        Call TM.SettmBindableProperty(Me.ElreVexSpaceLabel34, "")
        Call TM.SettmColumnName(Me.ElreVexSpaceLabel34, "")
        Call TM.SettmDataFormatString(Me.ElreVexSpaceLabel34, "")
        Call TM.SettmDefaultValue(Me.ElreVexSpaceLabel34, "")
        Call TM.SettmGroupBy(Me.ElreVexSpaceLabel34, "")
        Call TM.SettmHaving(Me.ElreVexSpaceLabel34, "")
        Call TM.SettmNullValue(Me.ElreVexSpaceLabel34, "")
        Call TM.SettmSelectExpression(Me.ElreVexSpaceLabel34, "")
        Me.SMSPassword.EnterMoveNextControl = True
        Me.SMSPassword.Location = New System.Drawing.Point(81, 369)
        Me.SMSPassword.Name = "SMSPassword"
        Me.SMSPassword.Properties.MaxLength = 100
        Me.SMSPassword.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(9679)
        Me.SMSPassword.Size = New System.Drawing.Size(348, 20)
        Me.SMSPassword.TabIndex = 57
        Call TM.SettmBindableProperty(Me.SMSPassword, "")
        Call TM.SettmColumnName(Me.SMSPassword, "sms_password")
        Call TM.SettmDataFormatString(Me.SMSPassword, "")
        Call TM.SettmDefaultValue(Me.SMSPassword, "")
        Call TM.SettmGroupBy(Me.SMSPassword, "")
        Call TM.SettmHaving(Me.SMSPassword, "")
        Call TM.SettmNullValue(Me.SMSPassword, "")
        Call TM.SettmSelectExpression(Me.SMSPassword, "")
        Call TM.SettmUseInInsert(Me.SMSPassword, True)
        Call TM.SettmUseInSelect(Me.SMSPassword, True)
        Call TM.SettmUseInUpdate(Me.SMSPassword, True)
        Me.ElreVexSpaceLabel29.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel29.FillEmptySpace = True
        Me.ElreVexSpaceLabel29.Location = New System.Drawing.Point(10, 192)
        Me.ElreVexSpaceLabel29.Name = "ElreVexSpaceLabel29"
        Me.ElreVexSpaceLabel29.Size = New System.Drawing.Size(65, 13)
        Me.ElreVexSpaceLabel29.TabIndex = 0
        Me.ElreVexSpaceLabel29.Text = "Korisnik"
        Call TM.SettmBindableProperty(Me.ElreVexSpaceLabel29, "")
        Call TM.SettmColumnName(Me.ElreVexSpaceLabel29, "")
        Call TM.SettmDataFormatString(Me.ElreVexSpaceLabel29, "")
        Call TM.SettmDefaultValue(Me.ElreVexSpaceLabel29, "")
        Call TM.SettmGroupBy(Me.ElreVexSpaceLabel29, "")
        Call TM.SettmHaving(Me.ElreVexSpaceLabel29, "")
        Call TM.SettmNullValue(Me.ElreVexSpaceLabel29, "")
        Call TM.SettmSelectExpression(Me.ElreVexSpaceLabel29, "")
        Me.ElreVexLabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ElreVexLabelControl14.Location = New System.Drawing.Point(10, 398)
        Me.ElreVexLabelControl14.Name = "ElreVexLabelControl14"
        Me.ElreVexLabelControl14.Size = New System.Drawing.Size(75, 13)
        Me.ElreVexLabelControl14.TabIndex = 2
        Me.ElreVexLabelControl14.Text = "Multiline SMS"
        Call TM.SettmBindableProperty(Me.ElreVexLabelControl14, "")
        Call TM.SettmColumnName(Me.ElreVexLabelControl14, "")
        Call TM.SettmDataFormatString(Me.ElreVexLabelControl14, "")
        Call TM.SettmDefaultValue(Me.ElreVexLabelControl14, "")
        Call TM.SettmGroupBy(Me.ElreVexLabelControl14, "")
        Call TM.SettmHaving(Me.ElreVexLabelControl14, "")
        Call TM.SettmNullValue(Me.ElreVexLabelControl14, "")
        Call TM.SettmSelectExpression(Me.ElreVexLabelControl14, "")
        Me.ElreVexSpaceLabel38.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel38.FillEmptySpace = True
        Me.ElreVexSpaceLabel38.Location = New System.Drawing.Point(10, 144)
        Me.ElreVexSpaceLabel38.Name = "ElreVexSpaceLabel38"
        Me.ElreVexSpaceLabel38.Size = New System.Drawing.Size(65, 13)
        Me.ElreVexSpaceLabel38.TabIndex = 0
        Me.ElreVexSpaceLabel38.Text = "SMS Port"
        Call TM.SettmBindableProperty(Me.ElreVexSpaceLabel38, "")
        Call TM.SettmColumnName(Me.ElreVexSpaceLabel38, "")
        Call TM.SettmDataFormatString(Me.ElreVexSpaceLabel38, "")
        Call TM.SettmDefaultValue(Me.ElreVexSpaceLabel38, "")
        Call TM.SettmGroupBy(Me.ElreVexSpaceLabel38, "")
        Call TM.SettmHaving(Me.ElreVexSpaceLabel38, "")
        Call TM.SettmNullValue(Me.ElreVexSpaceLabel38, "")
        Call TM.SettmSelectExpression(Me.ElreVexSpaceLabel38, "")
        Me.ElreVexLabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ElreVexLabelControl12.Location = New System.Drawing.Point(10, 322)
        Me.ElreVexLabelControl12.Name = "ElreVexLabelControl12"
        Me.ElreVexLabelControl12.Size = New System.Drawing.Size(83, 13)
        Me.ElreVexLabelControl12.TabIndex = 2
        Me.ElreVexLabelControl12.Text = "Autentifikacija"
        Call TM.SettmBindableProperty(Me.ElreVexLabelControl12, "")
        Call TM.SettmColumnName(Me.ElreVexLabelControl12, "")
        Call TM.SettmDataFormatString(Me.ElreVexLabelControl12, "")
        Call TM.SettmDefaultValue(Me.ElreVexLabelControl12, "")
        Call TM.SettmGroupBy(Me.ElreVexLabelControl12, "")
        Call TM.SettmHaving(Me.ElreVexLabelControl12, "")
        Call TM.SettmNullValue(Me.ElreVexLabelControl12, "")
        Call TM.SettmSelectExpression(Me.ElreVexLabelControl12, "")
        Me.ElreVexSpaceLabel37.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel37.FillEmptySpace = True
        Me.ElreVexSpaceLabel37.Location = New System.Drawing.Point(10, 420)
        Me.ElreVexSpaceLabel37.Name = "ElreVexSpaceLabel37"
        Me.ElreVexSpaceLabel37.Size = New System.Drawing.Size(126, 13)
        Me.ElreVexSpaceLabel37.TabIndex = 0
        Me.ElreVexSpaceLabel37.Text = "Novi red"
        Call TM.SettmBindableProperty(Me.ElreVexSpaceLabel37, "")
        Call TM.SettmColumnName(Me.ElreVexSpaceLabel37, "")
        Call TM.SettmDataFormatString(Me.ElreVexSpaceLabel37, "")
        Call TM.SettmDefaultValue(Me.ElreVexSpaceLabel37, "")
        Call TM.SettmGroupBy(Me.ElreVexSpaceLabel37, "")
        Call TM.SettmHaving(Me.ElreVexSpaceLabel37, "")
        Call TM.SettmNullValue(Me.ElreVexSpaceLabel37, "")
        Call TM.SettmSelectExpression(Me.ElreVexSpaceLabel37, "")
        Me.ElreVexLabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ElreVexLabelControl10.Location = New System.Drawing.Point(10, 169)
        Me.ElreVexLabelControl10.Name = "ElreVexLabelControl10"
        Me.ElreVexLabelControl10.Size = New System.Drawing.Size(97, 13)
        Me.ElreVexLabelControl10.TabIndex = 2
        Me.ElreVexLabelControl10.Text = "Argumenti URL-a"
        Call TM.SettmBindableProperty(Me.ElreVexLabelControl10, "")
        Call TM.SettmColumnName(Me.ElreVexLabelControl10, "")
        Call TM.SettmDataFormatString(Me.ElreVexLabelControl10, "")
        Call TM.SettmDefaultValue(Me.ElreVexLabelControl10, "")
        Call TM.SettmGroupBy(Me.ElreVexLabelControl10, "")
        Call TM.SettmHaving(Me.ElreVexLabelControl10, "")
        Call TM.SettmNullValue(Me.ElreVexLabelControl10, "")
        Call TM.SettmSelectExpression(Me.ElreVexLabelControl10, "")
        Me.ElreVexSpaceLabel33.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel33.FillEmptySpace = True
        Me.ElreVexSpaceLabel33.Location = New System.Drawing.Point(10, 346)
        Me.ElreVexSpaceLabel33.Name = "ElreVexSpaceLabel33"
        Me.ElreVexSpaceLabel33.Size = New System.Drawing.Size(65, 13)
        Me.ElreVexSpaceLabel33.TabIndex = 0
        Me.ElreVexSpaceLabel33.Text = "Korisnik"
        Call TM.SettmBindableProperty(Me.ElreVexSpaceLabel33, "")
        Call TM.SettmColumnName(Me.ElreVexSpaceLabel33, "")
        Call TM.SettmDataFormatString(Me.ElreVexSpaceLabel33, "")
        Call TM.SettmDefaultValue(Me.ElreVexSpaceLabel33, "")
        Call TM.SettmGroupBy(Me.ElreVexSpaceLabel33, "")
        Call TM.SettmHaving(Me.ElreVexSpaceLabel33, "")
        Call TM.SettmNullValue(Me.ElreVexSpaceLabel33, "")
        Call TM.SettmSelectExpression(Me.ElreVexSpaceLabel33, "")
        Me.ElreVexGroupControl16.Controls.Add(Me.ChooserControl4)
        Me.ElreVexGroupControl16.Controls.Add(Me.ElreVexSpaceLabel42)
        Me.ElreVexGroupControl16.Controls.Add(Me.ChooserControl3)
        Me.ElreVexGroupControl16.Controls.Add(Me.ElreVexSpaceLabel41)
        Me.ElreVexGroupControl16.Location = New System.Drawing.Point(9, 7)
        Me.ElreVexGroupControl16.Name = "ElreVexGroupControl16"
        Me.ElreVexGroupControl16.Size = New System.Drawing.Size(440, 82)
        Me.ElreVexGroupControl16.TabIndex = 203
        Me.ElreVexGroupControl16.Text = "Statusi poziva"
        Call TM.SettmBindableProperty(Me.ElreVexGroupControl16, "")
        Call TM.SettmColumnName(Me.ElreVexGroupControl16, "")
        Call TM.SettmDataFormatString(Me.ElreVexGroupControl16, "")
        Call TM.SettmDefaultValue(Me.ElreVexGroupControl16, "")
        Call TM.SettmGroupBy(Me.ElreVexGroupControl16, "")
        Call TM.SettmHaving(Me.ElreVexGroupControl16, "")
        Call TM.SettmNullValue(Me.ElreVexGroupControl16, "")
        Call TM.SettmSelectExpression(Me.ElreVexGroupControl16, "")
        Me.ChooserControl4.CentryAddNewAllowed = False
        Me.ChooserControl4.CentryAutoFetchDataOnPopup = True
        Me.ChooserControl4.CentryDataObjectType = Centry.mdlEnumerators.DataObjectType.UserStatus
        Me.ChooserControl4.CentryEnabledEntry = True
        Me.ChooserControl4.CentryEnabledFinder = True
        Me.ChooserControl4.CentryReadOnly = False
        Me.ChooserControl4.CentryReadOnlyShowLabel = False
        Me.ChooserControl4.CentryRemoveAllowed = True
        Me.ChooserControl4.CentryShowOnlyButton = False
        Me.ChooserControl4.CentryWhere = ""
        Me.ChooserControl4.ID = Nothing
        Me.ChooserControl4.IDArray = CType(resources.GetObject("ChooserControl4.IDArray"), System.Collections.Generic.List(Of Long))
        Me.ChooserControl4.Location = New System.Drawing.Point(199, 52)
        Me.ChooserControl4.MultiSelect = False
        Me.ChooserControl4.Name = "ChooserControl4"
        Me.ChooserControl4.Size = New System.Drawing.Size(216, 20)
        Me.ChooserControl4.TabIndex = 210
        Call TM.SettmBindableProperty(Me.ChooserControl4, "ID")
        Call TM.SettmColumnName(Me.ChooserControl4, "user_call_end_status_id")
        Call TM.SettmDataFormatString(Me.ChooserControl4, "")
        Call TM.SettmDataFormatting(Me.ChooserControl4, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        Call TM.SettmDefaultValue(Me.ChooserControl4, "")
        Call TM.SettmGroupBy(Me.ChooserControl4, "")
        Call TM.SettmHaving(Me.ChooserControl4, "")
        Call TM.SettmNullValue(Me.ChooserControl4, "")
        Call TM.SettmSelectExpression(Me.ChooserControl4, "")
        Call TM.SettmUseInInsert(Me.ChooserControl4, True)
        Call TM.SettmUseInSelect(Me.ChooserControl4, True)
        Call TM.SettmUseInUpdate(Me.ChooserControl4, True)
        Me.ElreVexSpaceLabel42.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel42.FillEmptySpace = True
        Me.ElreVexSpaceLabel42.Location = New System.Drawing.Point(10, 55)
        Me.ElreVexSpaceLabel42.Name = "ElreVexSpaceLabel42"
        Me.ElreVexSpaceLabel42.Size = New System.Drawing.Size(183, 13)
        Me.ElreVexSpaceLabel42.TabIndex = 0
        Me.ElreVexSpaceLabel42.Text = "Status osobe nakon poziva"
        Call TM.SettmBindableProperty(Me.ElreVexSpaceLabel42, "")
        Call TM.SettmColumnName(Me.ElreVexSpaceLabel42, "")
        Call TM.SettmDataFormatString(Me.ElreVexSpaceLabel42, "")
        Call TM.SettmDefaultValue(Me.ElreVexSpaceLabel42, "")
        Call TM.SettmGroupBy(Me.ElreVexSpaceLabel42, "")
        Call TM.SettmHaving(Me.ElreVexSpaceLabel42, "")
        Call TM.SettmNullValue(Me.ElreVexSpaceLabel42, "")
        Call TM.SettmSelectExpression(Me.ElreVexSpaceLabel42, "")
        Me.ChooserControl3.CentryAddNewAllowed = False
        Me.ChooserControl3.CentryAutoFetchDataOnPopup = True
        Me.ChooserControl3.CentryDataObjectType = Centry.mdlEnumerators.DataObjectType.UserStatus
        Me.ChooserControl3.CentryEnabledEntry = True
        Me.ChooserControl3.CentryEnabledFinder = True
        Me.ChooserControl3.CentryReadOnly = False
        Me.ChooserControl3.CentryReadOnlyShowLabel = False
        Me.ChooserControl3.CentryRemoveAllowed = True
        Me.ChooserControl3.CentryShowOnlyButton = False
        Me.ChooserControl3.CentryWhere = ""
        Me.ChooserControl3.ID = Nothing
        Me.ChooserControl3.IDArray = CType(resources.GetObject("ChooserControl3.IDArray"), System.Collections.Generic.List(Of Long))
        Me.ChooserControl3.Location = New System.Drawing.Point(199, 26)
        Me.ChooserControl3.MultiSelect = False
        Me.ChooserControl3.Name = "ChooserControl3"
        Me.ChooserControl3.Size = New System.Drawing.Size(216, 20)
        Me.ChooserControl3.TabIndex = 210
        Call TM.SettmBindableProperty(Me.ChooserControl3, "ID")
        Call TM.SettmColumnName(Me.ChooserControl3, "user_call_status_id")
        Call TM.SettmDataFormatString(Me.ChooserControl3, "")
        Call TM.SettmDataFormatting(Me.ChooserControl3, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        Call TM.SettmDefaultValue(Me.ChooserControl3, "")
        Call TM.SettmGroupBy(Me.ChooserControl3, "")
        Call TM.SettmHaving(Me.ChooserControl3, "")
        Call TM.SettmNullValue(Me.ChooserControl3, "")
        Call TM.SettmSelectExpression(Me.ChooserControl3, "")
        Call TM.SettmUseInInsert(Me.ChooserControl3, True)
        Call TM.SettmUseInSelect(Me.ChooserControl3, True)
        Call TM.SettmUseInUpdate(Me.ChooserControl3, True)
        Me.ElreVexSpaceLabel41.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel41.FillEmptySpace = True
        Me.ElreVexSpaceLabel41.Location = New System.Drawing.Point(10, 29)
        Me.ElreVexSpaceLabel41.Name = "ElreVexSpaceLabel41"
        Me.ElreVexSpaceLabel41.Size = New System.Drawing.Size(183, 13)
        Me.ElreVexSpaceLabel41.TabIndex = 0
        Me.ElreVexSpaceLabel41.Text = "Status osobe u pozivu"
        Call TM.SettmBindableProperty(Me.ElreVexSpaceLabel41, "")
        Call TM.SettmColumnName(Me.ElreVexSpaceLabel41, "")
        Call TM.SettmDataFormatString(Me.ElreVexSpaceLabel41, "")
        Call TM.SettmDefaultValue(Me.ElreVexSpaceLabel41, "")
        Call TM.SettmGroupBy(Me.ElreVexSpaceLabel41, "")
        Call TM.SettmHaving(Me.ElreVexSpaceLabel41, "")
        Call TM.SettmNullValue(Me.ElreVexSpaceLabel41, "")
        Call TM.SettmSelectExpression(Me.ElreVexSpaceLabel41, "")
        Me.ElreVexGroupControl7.Controls.Add(Me.voip_log_active)
        Me.ElreVexGroupControl7.Controls.Add(Me.ElreVexCheckEdit4)
        Me.ElreVexGroupControl7.Controls.Add(Me.ElreVexCalcEdit4)
        Me.ElreVexGroupControl7.Controls.Add(Me.ElreVexLabelControl11)
        Me.ElreVexGroupControl7.Controls.Add(Me.ElreVexSpaceLabel28)
        Me.ElreVexGroupControl7.Controls.Add(Me.ElreVexSpaceLabel31)
        Me.ElreVexGroupControl7.Controls.Add(Me.ElreVexTextEdit18)
        Me.ElreVexGroupControl7.Location = New System.Drawing.Point(455, 7)
        Me.ElreVexGroupControl7.Name = "ElreVexGroupControl7"
        Me.ElreVexGroupControl7.Size = New System.Drawing.Size(440, 158)
        Me.ElreVexGroupControl7.TabIndex = 203
        Me.ElreVexGroupControl7.Text = "VoIP"
        Call TM.SettmBindableProperty(Me.ElreVexGroupControl7, "")
        Call TM.SettmColumnName(Me.ElreVexGroupControl7, "")
        Call TM.SettmDataFormatString(Me.ElreVexGroupControl7, "")
        Call TM.SettmDefaultValue(Me.ElreVexGroupControl7, "")
        Call TM.SettmGroupBy(Me.ElreVexGroupControl7, "")
        Call TM.SettmHaving(Me.ElreVexGroupControl7, "")
        Call TM.SettmNullValue(Me.ElreVexGroupControl7, "")
        Call TM.SettmSelectExpression(Me.ElreVexGroupControl7, "")
        Me.voip_log_active.Cursor = System.Windows.Forms.Cursors.Hand
        Me.voip_log_active.Location = New System.Drawing.Point(7, 131)
        Me.voip_log_active.Name = "voip_log_active"
        Me.voip_log_active.Properties.Caption = "Zapisivanje logova"
        Me.voip_log_active.Size = New System.Drawing.Size(334, 19)
        Me.voip_log_active.TabIndex = 43
        Call TM.SettmBindableProperty(Me.voip_log_active, "Checked")
        Call TM.SettmColumnName(Me.voip_log_active, "voip_log_active")
        Call TM.SettmDataFormatString(Me.voip_log_active, "")
        Call TM.SettmDataFormatting(Me.voip_log_active, ObdaBex.Database.TransactionManager.DataFormatting.Boolean)
        Call TM.SettmDefaultValue(Me.voip_log_active, "1")
        Call TM.SettmGroupBy(Me.voip_log_active, "")
        Call TM.SettmHaving(Me.voip_log_active, "")
        Call TM.SettmNullValue(Me.voip_log_active, "")
        Call TM.SettmSelectExpression(Me.voip_log_active, "")
        Call TM.SettmUseInInsert(Me.voip_log_active, True)
        Call TM.SettmUseInSelect(Me.voip_log_active, True)
        Call TM.SettmUseInUpdate(Me.voip_log_active, True)
        Me.ElreVexCheckEdit4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ElreVexCheckEdit4.Location = New System.Drawing.Point(7, 109)
        Me.ElreVexCheckEdit4.Name = "ElreVexCheckEdit4"
        Me.ElreVexCheckEdit4.Properties.Caption = "Dozvoljeno pozivanje nedefiniranih telefona"
        Me.ElreVexCheckEdit4.Size = New System.Drawing.Size(334, 19)
        Me.ElreVexCheckEdit4.TabIndex = 42
        Call TM.SettmBindableProperty(Me.ElreVexCheckEdit4, "Checked")
        Call TM.SettmColumnName(Me.ElreVexCheckEdit4, "voip_phone_call_undefined")
        Call TM.SettmDataFormatString(Me.ElreVexCheckEdit4, "")
        Call TM.SettmDataFormatting(Me.ElreVexCheckEdit4, ObdaBex.Database.TransactionManager.DataFormatting.Boolean)
        Call TM.SettmDefaultValue(Me.ElreVexCheckEdit4, "1")
        Call TM.SettmGroupBy(Me.ElreVexCheckEdit4, "")
        Call TM.SettmHaving(Me.ElreVexCheckEdit4, "")
        Call TM.SettmNullValue(Me.ElreVexCheckEdit4, "")
        Call TM.SettmSelectExpression(Me.ElreVexCheckEdit4, "")
        Call TM.SettmUseInInsert(Me.ElreVexCheckEdit4, True)
        Call TM.SettmUseInSelect(Me.ElreVexCheckEdit4, True)
        Call TM.SettmUseInUpdate(Me.ElreVexCheckEdit4, True)
        Me.ElreVexCalcEdit4.Location = New System.Drawing.Point(240, 73)
        Me.ElreVexCalcEdit4.Name = "ElreVexCalcEdit4"
        Me.ElreVexCalcEdit4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ElreVexCalcEdit4.Properties.DisplayFormat.FormatString = "d0"
        Me.ElreVexCalcEdit4.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ElreVexCalcEdit4.Properties.EditFormat.FormatString = "d0"
        Me.ElreVexCalcEdit4.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ElreVexCalcEdit4.Properties.Mask.EditMask = "d0"
        Me.ElreVexCalcEdit4.Properties.Precision = 0
        Me.ElreVexCalcEdit4.Size = New System.Drawing.Size(71, 20)
        Me.ElreVexCalcEdit4.TabIndex = 41
        Call TM.SettmBindableProperty(Me.ElreVexCalcEdit4, "EditValue")
        Call TM.SettmColumnName(Me.ElreVexCalcEdit4, "voip_min_length_for_prefix")
        Call TM.SettmDataFormatString(Me.ElreVexCalcEdit4, "")
        Call TM.SettmDataFormatting(Me.ElreVexCalcEdit4, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        Call TM.SettmDefaultValue(Me.ElreVexCalcEdit4, "")
        Call TM.SettmGroupBy(Me.ElreVexCalcEdit4, "")
        Call TM.SettmHaving(Me.ElreVexCalcEdit4, "")
        Call TM.SettmNullValue(Me.ElreVexCalcEdit4, "")
        Call TM.SettmSelectExpression(Me.ElreVexCalcEdit4, "")
        Call TM.SettmUseInInsert(Me.ElreVexCalcEdit4, True)
        Call TM.SettmUseInSelect(Me.ElreVexCalcEdit4, True)
        Call TM.SettmUseInUpdate(Me.ElreVexCalcEdit4, True)
        Me.ElreVexLabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ElreVexLabelControl11.Location = New System.Drawing.Point(7, 31)
        Me.ElreVexLabelControl11.Name = "ElreVexLabelControl11"
        Me.ElreVexLabelControl11.Size = New System.Drawing.Size(162, 13)
        Me.ElreVexLabelControl11.TabIndex = 2
        Me.ElreVexLabelControl11.Text = "Prefiks broja odlaznih poziva"
        Call TM.SettmBindableProperty(Me.ElreVexLabelControl11, "")
        Call TM.SettmColumnName(Me.ElreVexLabelControl11, "")
        Call TM.SettmDataFormatString(Me.ElreVexLabelControl11, "")
        Call TM.SettmDefaultValue(Me.ElreVexLabelControl11, "")
        Call TM.SettmGroupBy(Me.ElreVexLabelControl11, "")
        Call TM.SettmHaving(Me.ElreVexLabelControl11, "")
        Call TM.SettmNullValue(Me.ElreVexLabelControl11, "")
        Call TM.SettmSelectExpression(Me.ElreVexLabelControl11, "")
        Me.ElreVexSpaceLabel28.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel28.FillEmptySpace = True
        Me.ElreVexSpaceLabel28.Location = New System.Drawing.Point(7, 76)
        Me.ElreVexSpaceLabel28.Name = "ElreVexSpaceLabel28"
        Me.ElreVexSpaceLabel28.Size = New System.Drawing.Size(227, 13)
        Me.ElreVexSpaceLabel28.TabIndex = 0
        Me.ElreVexSpaceLabel28.Text = "Minimalna duljina za dodavanje prefiksa"
        Call TM.SettmBindableProperty(Me.ElreVexSpaceLabel28, "")
        Call TM.SettmColumnName(Me.ElreVexSpaceLabel28, "")
        Call TM.SettmDataFormatString(Me.ElreVexSpaceLabel28, "")
        Call TM.SettmDefaultValue(Me.ElreVexSpaceLabel28, "")
        Call TM.SettmGroupBy(Me.ElreVexSpaceLabel28, "")
        Call TM.SettmHaving(Me.ElreVexSpaceLabel28, "")
        Call TM.SettmNullValue(Me.ElreVexSpaceLabel28, "")
        Call TM.SettmSelectExpression(Me.ElreVexSpaceLabel28, "")
        Me.ElreVexSpaceLabel31.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel31.FillEmptySpace = True
        Me.ElreVexSpaceLabel31.Location = New System.Drawing.Point(7, 50)
        Me.ElreVexSpaceLabel31.Name = "ElreVexSpaceLabel31"
        Me.ElreVexSpaceLabel31.Size = New System.Drawing.Size(227, 13)
        Me.ElreVexSpaceLabel31.TabIndex = 0
        Me.ElreVexSpaceLabel31.Text = "Prefiks broja"
        Call TM.SettmBindableProperty(Me.ElreVexSpaceLabel31, "")
        Call TM.SettmColumnName(Me.ElreVexSpaceLabel31, "")
        Call TM.SettmDataFormatString(Me.ElreVexSpaceLabel31, "")
        Call TM.SettmDefaultValue(Me.ElreVexSpaceLabel31, "")
        Call TM.SettmGroupBy(Me.ElreVexSpaceLabel31, "")
        Call TM.SettmHaving(Me.ElreVexSpaceLabel31, "")
        Call TM.SettmNullValue(Me.ElreVexSpaceLabel31, "")
        Call TM.SettmSelectExpression(Me.ElreVexSpaceLabel31, "")
        Me.ElreVexTextEdit18.EnterMoveNextControl = True
        Me.ElreVexTextEdit18.Location = New System.Drawing.Point(240, 47)
        Me.ElreVexTextEdit18.Name = "ElreVexTextEdit18"
        Me.ElreVexTextEdit18.Properties.MaxLength = 100
        Me.ElreVexTextEdit18.Size = New System.Drawing.Size(71, 20)
        Me.ElreVexTextEdit18.TabIndex = 40
        Call TM.SettmBindableProperty(Me.ElreVexTextEdit18, "EditValue")
        Call TM.SettmColumnName(Me.ElreVexTextEdit18, "voip_phone_number_prefix")
        Call TM.SettmDataFormatString(Me.ElreVexTextEdit18, "")
        Call TM.SettmDefaultValue(Me.ElreVexTextEdit18, "")
        Call TM.SettmGroupBy(Me.ElreVexTextEdit18, "")
        Call TM.SettmHaving(Me.ElreVexTextEdit18, "")
        Call TM.SettmNullValue(Me.ElreVexTextEdit18, "")
        Call TM.SettmSelectExpression(Me.ElreVexTextEdit18, "")
        Call TM.SettmUseInInsert(Me.ElreVexTextEdit18, True)
        Call TM.SettmUseInSelect(Me.ElreVexTextEdit18, True)
        Call TM.SettmUseInUpdate(Me.ElreVexTextEdit18, True)
        Me.ElreVexGroupControl5.Controls.Add(Me.PanelMailSendService)
        Me.ElreVexGroupControl5.Controls.Add(Me.MailSendServiceRadio)
        Me.ElreVexGroupControl5.Controls.Add(Me.ElreVexLabelControl8)
        Me.ElreVexGroupControl5.Location = New System.Drawing.Point(9, 95)
        Me.ElreVexGroupControl5.Name = "ElreVexGroupControl5"
        Me.ElreVexGroupControl5.Size = New System.Drawing.Size(440, 477)
        Me.ElreVexGroupControl5.TabIndex = 203
        Me.ElreVexGroupControl5.Text = "E-mail"
        Call TM.SettmBindableProperty(Me.ElreVexGroupControl5, "")
        Call TM.SettmColumnName(Me.ElreVexGroupControl5, "")
        Call TM.SettmDataFormatString(Me.ElreVexGroupControl5, "")
        Call TM.SettmDefaultValue(Me.ElreVexGroupControl5, "")
        Call TM.SettmGroupBy(Me.ElreVexGroupControl5, "")
        Call TM.SettmHaving(Me.ElreVexGroupControl5, "")
        Call TM.SettmNullValue(Me.ElreVexGroupControl5, "")
        Call TM.SettmSelectExpression(Me.ElreVexGroupControl5, "")
        Me.PanelMailSendService.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelMailSendService.Controls.Add(Me.ElreVexSpaceLabel45)
        Me.PanelMailSendService.Controls.Add(Me.combo_mail_outgoing_encryption)
        Me.PanelMailSendService.Controls.Add(Me.ElreVexSpaceLabel44)
        Me.PanelMailSendService.Controls.Add(Me.combo_mail_incoming_encryption)
        Me.PanelMailSendService.Controls.Add(Me.ElreVexSpaceLabel43)
        Me.PanelMailSendService.Controls.Add(Me.combo_mail_incoming_protocol)
        Me.PanelMailSendService.Controls.Add(Me.pb_mail_test)
        Me.PanelMailSendService.Controls.Add(Me.ElreVexLabelControl2)
        Me.PanelMailSendService.Controls.Add(Me.ElreVexSpaceLabel6)
        Me.PanelMailSendService.Controls.Add(Me.calc_mail_outgoing_port)
        Me.PanelMailSendService.Controls.Add(Me.txt_mail_name)
        Me.PanelMailSendService.Controls.Add(Me.calc_mail_incoming_port)
        Me.PanelMailSendService.Controls.Add(Me.ElreVexSpaceLabel7)
        Me.PanelMailSendService.Controls.Add(Me.txt_mail_email)
        Me.PanelMailSendService.Controls.Add(Me.ElreVexLabelControl6)
        Me.PanelMailSendService.Controls.Add(Me.ElreVexSpaceLabel8)
        Me.PanelMailSendService.Controls.Add(Me.ElreVexLabelControl5)
        Me.PanelMailSendService.Controls.Add(Me.txt_incoming_mail_server)
        Me.PanelMailSendService.Controls.Add(Me.ElreVexLabelControl3)
        Me.PanelMailSendService.Controls.Add(Me.ElreVexSpaceLabel10)
        Me.PanelMailSendService.Controls.Add(Me.txt_mail_username)
        Me.PanelMailSendService.Controls.Add(Me.txt_mail_password)
        Me.PanelMailSendService.Controls.Add(Me.ElreVexSpaceLabel12)
        Me.PanelMailSendService.Controls.Add(Me.ElreVexSpaceLabel13)
        Me.PanelMailSendService.Controls.Add(Me.ElreVexSpaceLabel9)
        Me.PanelMailSendService.Controls.Add(Me.txt_outgoing_mail_server)
        Me.PanelMailSendService.Controls.Add(Me.ElreVexSpaceLabel11)
        Me.PanelMailSendService.Location = New System.Drawing.Point(7, 99)
        Me.PanelMailSendService.Name = "PanelMailSendService"
        Me.PanelMailSendService.Size = New System.Drawing.Size(428, 373)
        Me.PanelMailSendService.TabIndex = 49
        Call TM.SettmBindableProperty(Me.PanelMailSendService, "")
        Call TM.SettmColumnName(Me.PanelMailSendService, "")
        Call TM.SettmDataFormatString(Me.PanelMailSendService, "")
        Call TM.SettmDefaultValue(Me.PanelMailSendService, "")
        Call TM.SettmGroupBy(Me.PanelMailSendService, "")
        Call TM.SettmHaving(Me.PanelMailSendService, "")
        Call TM.SettmNullValue(Me.PanelMailSendService, "")
        Call TM.SettmSelectExpression(Me.PanelMailSendService, "")
        Me.ElreVexSpaceLabel45.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel45.FillEmptySpace = True
        Me.ElreVexSpaceLabel45.Location = New System.Drawing.Point(218, 284)
        Me.ElreVexSpaceLabel45.Name = "ElreVexSpaceLabel45"
        Me.ElreVexSpaceLabel45.Size = New System.Drawing.Size(102, 13)
        Me.ElreVexSpaceLabel45.TabIndex = 206
        Me.ElreVexSpaceLabel45.Text = "Vrsta enkripcije"
        Call TM.SettmBindableProperty(Me.ElreVexSpaceLabel45, "")
        Call TM.SettmColumnName(Me.ElreVexSpaceLabel45, "")
        Call TM.SettmDataFormatString(Me.ElreVexSpaceLabel45, "")
        Call TM.SettmDefaultValue(Me.ElreVexSpaceLabel45, "")
        Call TM.SettmGroupBy(Me.ElreVexSpaceLabel45, "")
        Call TM.SettmHaving(Me.ElreVexSpaceLabel45, "")
        Call TM.SettmNullValue(Me.ElreVexSpaceLabel45, "")
        Call TM.SettmSelectExpression(Me.ElreVexSpaceLabel45, "")
        Me.combo_mail_outgoing_encryption.Location = New System.Drawing.Point(326, 281)
        Me.combo_mail_outgoing_encryption.Name = "combo_mail_outgoing_encryption"
        Me.combo_mail_outgoing_encryption.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.combo_mail_outgoing_encryption.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.combo_mail_outgoing_encryption.Size = New System.Drawing.Size(96, 20)
        Me.combo_mail_outgoing_encryption.TabIndex = 205
        Call TM.SettmBindableProperty(Me.combo_mail_outgoing_encryption, "EditValue")
        Call TM.SettmColumnName(Me.combo_mail_outgoing_encryption, "mail_outgoing_encryption")
        Call TM.SettmDataFormatString(Me.combo_mail_outgoing_encryption, "")
        Call TM.SettmDefaultValue(Me.combo_mail_outgoing_encryption, "")
        Call TM.SettmGroupBy(Me.combo_mail_outgoing_encryption, "")
        Call TM.SettmHaving(Me.combo_mail_outgoing_encryption, "")
        Call TM.SettmNullValue(Me.combo_mail_outgoing_encryption, "")
        Call TM.SettmSelectExpression(Me.combo_mail_outgoing_encryption, "")
        Call TM.SettmUseInInsert(Me.combo_mail_outgoing_encryption, True)
        Call TM.SettmUseInSelect(Me.combo_mail_outgoing_encryption, True)
        Call TM.SettmUseInUpdate(Me.combo_mail_outgoing_encryption, True)
        Me.ElreVexSpaceLabel44.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel44.FillEmptySpace = True
        Me.ElreVexSpaceLabel44.Location = New System.Drawing.Point(218, 258)
        Me.ElreVexSpaceLabel44.Name = "ElreVexSpaceLabel44"
        Me.ElreVexSpaceLabel44.Size = New System.Drawing.Size(102, 13)
        Me.ElreVexSpaceLabel44.TabIndex = 204
        Me.ElreVexSpaceLabel44.Text = "Vrsta enkripcije"
        Call TM.SettmBindableProperty(Me.ElreVexSpaceLabel44, "")
        Call TM.SettmColumnName(Me.ElreVexSpaceLabel44, "")
        Call TM.SettmDataFormatString(Me.ElreVexSpaceLabel44, "")
        Call TM.SettmDefaultValue(Me.ElreVexSpaceLabel44, "")
        Call TM.SettmGroupBy(Me.ElreVexSpaceLabel44, "")
        Call TM.SettmHaving(Me.ElreVexSpaceLabel44, "")
        Call TM.SettmNullValue(Me.ElreVexSpaceLabel44, "")
        Call TM.SettmSelectExpression(Me.ElreVexSpaceLabel44, "")
        Me.combo_mail_incoming_encryption.Location = New System.Drawing.Point(326, 255)
        Me.combo_mail_incoming_encryption.Name = "combo_mail_incoming_encryption"
        Me.combo_mail_incoming_encryption.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.combo_mail_incoming_encryption.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.combo_mail_incoming_encryption.Size = New System.Drawing.Size(96, 20)
        Me.combo_mail_incoming_encryption.TabIndex = 203
        Call TM.SettmBindableProperty(Me.combo_mail_incoming_encryption, "EditValue")
        Call TM.SettmColumnName(Me.combo_mail_incoming_encryption, "mail_incoming_encryption")
        Call TM.SettmDataFormatString(Me.combo_mail_incoming_encryption, "")
        Call TM.SettmDefaultValue(Me.combo_mail_incoming_encryption, "")
        Call TM.SettmGroupBy(Me.combo_mail_incoming_encryption, "")
        Call TM.SettmHaving(Me.combo_mail_incoming_encryption, "")
        Call TM.SettmNullValue(Me.combo_mail_incoming_encryption, "")
        Call TM.SettmSelectExpression(Me.combo_mail_incoming_encryption, "")
        Call TM.SettmUseInInsert(Me.combo_mail_incoming_encryption, True)
        Call TM.SettmUseInSelect(Me.combo_mail_incoming_encryption, True)
        Call TM.SettmUseInUpdate(Me.combo_mail_incoming_encryption, True)
        Me.ElreVexSpaceLabel43.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel43.FillEmptySpace = True
        Me.ElreVexSpaceLabel43.Location = New System.Drawing.Point(3, 309)
    End Sub

End Class
