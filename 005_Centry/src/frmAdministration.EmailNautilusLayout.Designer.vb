Partial Public Class frmAdministration
    Inherits ObdaBex.Workspace.ElreVexEditForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Me.ElreVexSpaceLabel43.Name = "ElreVexSpaceLabel43"
        Me.ElreVexSpaceLabel43.Size = New System.Drawing.Size(121, 13)
        Me.ElreVexSpaceLabel43.TabIndex = 202
        Me.ElreVexSpaceLabel43.Text = "Protokol"
        TM.SettmBindableProperty(Me.ElreVexSpaceLabel43, "")
        TM.SettmColumnName(Me.ElreVexSpaceLabel43, "")
        TM.SettmDataFormatString(Me.ElreVexSpaceLabel43, "")
        TM.SettmDefaultValue(Me.ElreVexSpaceLabel43, "")
        TM.SettmGroupBy(Me.ElreVexSpaceLabel43, "")
        TM.SettmHaving(Me.ElreVexSpaceLabel43, "")
        TM.SettmNullValue(Me.ElreVexSpaceLabel43, "")
        TM.SettmSelectExpression(Me.ElreVexSpaceLabel43, "")
        '
        'combo_mail_incoming_protocol
        '
        Me.combo_mail_incoming_protocol.Location = New System.Drawing.Point(130, 306)
        Me.combo_mail_incoming_protocol.Name = "combo_mail_incoming_protocol"
        Me.combo_mail_incoming_protocol.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.combo_mail_incoming_protocol.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.combo_mail_incoming_protocol.Size = New System.Drawing.Size(71, 20)
        Me.combo_mail_incoming_protocol.TabIndex = 201
        TM.SettmBindableProperty(Me.combo_mail_incoming_protocol, "EditValue")
        TM.SettmColumnName(Me.combo_mail_incoming_protocol, "mail_incoming_protocol")
        TM.SettmDataFormatString(Me.combo_mail_incoming_protocol, "")
        TM.SettmDefaultValue(Me.combo_mail_incoming_protocol, "")
        TM.SettmGroupBy(Me.combo_mail_incoming_protocol, "")
        TM.SettmHaving(Me.combo_mail_incoming_protocol, "")
        TM.SettmNullValue(Me.combo_mail_incoming_protocol, "")
        TM.SettmSelectExpression(Me.combo_mail_incoming_protocol, "")
        TM.SettmUseInInsert(Me.combo_mail_incoming_protocol, True)
        TM.SettmUseInSelect(Me.combo_mail_incoming_protocol, True)
        TM.SettmUseInUpdate(Me.combo_mail_incoming_protocol, True)
        '
        'pb_mail_test
        '
        Me.pb_mail_test.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_mail_test.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_mail_test.Image = Global.Centry.My.Resources.Resources.ios_mail_16
        Me.pb_mail_test.Location = New System.Drawing.Point(347, 347)
        Me.pb_mail_test.Name = "pb_mail_test"
        Me.pb_mail_test.Size = New System.Drawing.Size(75, 23)
        Me.pb_mail_test.TabIndex = 200
        Me.pb_mail_test.Text = "Test"
        TM.SettmBindableProperty(Me.pb_mail_test, "")
        TM.SettmColumnName(Me.pb_mail_test, "")
        TM.SettmDataFormatString(Me.pb_mail_test, "")
        TM.SettmDefaultValue(Me.pb_mail_test, "")
        TM.SettmGroupBy(Me.pb_mail_test, "")
        TM.SettmHaving(Me.pb_mail_test, "")
        TM.SettmNullValue(Me.pb_mail_test, "")
        TM.SettmSelectExpression(Me.pb_mail_test, "")
        '
        'ElreVexLabelControl2
        '
        Me.ElreVexLabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ElreVexLabelControl2.Location = New System.Drawing.Point(3, 3)
        Me.ElreVexLabelControl2.Name = "ElreVexLabelControl2"
        Me.ElreVexLabelControl2.Size = New System.Drawing.Size(108, 13)
        Me.ElreVexLabelControl2.TabIndex = 2
        Me.ElreVexLabelControl2.Text = "Informacije računa"
        TM.SettmBindableProperty(Me.ElreVexLabelControl2, "")
        TM.SettmColumnName(Me.ElreVexLabelControl2, "")
        TM.SettmDataFormatString(Me.ElreVexLabelControl2, "")
        TM.SettmDefaultValue(Me.ElreVexLabelControl2, "")
        TM.SettmGroupBy(Me.ElreVexLabelControl2, "")
        TM.SettmHaving(Me.ElreVexLabelControl2, "")
        TM.SettmNullValue(Me.ElreVexLabelControl2, "")
        TM.SettmSelectExpression(Me.ElreVexLabelControl2, "")
        '
        'ElreVexSpaceLabel6
        '
        Me.ElreVexSpaceLabel6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel6.FillEmptySpace = True
        Me.ElreVexSpaceLabel6.Location = New System.Drawing.Point(3, 22)
        Me.ElreVexSpaceLabel6.Name = "ElreVexSpaceLabel6"
        Me.ElreVexSpaceLabel6.Size = New System.Drawing.Size(121, 13)
        Me.ElreVexSpaceLabel6.TabIndex = 0
        Me.ElreVexSpaceLabel6.Text = "Naziv"
        TM.SettmBindableProperty(Me.ElreVexSpaceLabel6, "")
        TM.SettmColumnName(Me.ElreVexSpaceLabel6, "")
        TM.SettmDataFormatString(Me.ElreVexSpaceLabel6, "")
        TM.SettmDefaultValue(Me.ElreVexSpaceLabel6, "")
        TM.SettmGroupBy(Me.ElreVexSpaceLabel6, "")
        TM.SettmHaving(Me.ElreVexSpaceLabel6, "")
        TM.SettmNullValue(Me.ElreVexSpaceLabel6, "")
        TM.SettmSelectExpression(Me.ElreVexSpaceLabel6, "")
        '
        'calc_mail_outgoing_port
        '
        Me.calc_mail_outgoing_port.Location = New System.Drawing.Point(130, 281)
        Me.calc_mail_outgoing_port.Name = "calc_mail_outgoing_port"
        Me.calc_mail_outgoing_port.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calc_mail_outgoing_port.Properties.DisplayFormat.FormatString = "d0"
        Me.calc_mail_outgoing_port.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calc_mail_outgoing_port.Properties.EditFormat.FormatString = "d0"
        Me.calc_mail_outgoing_port.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calc_mail_outgoing_port.Properties.Mask.EditMask = "d0"
        Me.calc_mail_outgoing_port.Properties.Precision = 0
        Me.calc_mail_outgoing_port.Size = New System.Drawing.Size(71, 20)
        Me.calc_mail_outgoing_port.TabIndex = 47
        TM.SettmBindableProperty(Me.calc_mail_outgoing_port, "EditValue")
        TM.SettmColumnName(Me.calc_mail_outgoing_port, "mail_outgoing_server_port")
        TM.SettmDataFormatString(Me.calc_mail_outgoing_port, "")
        TM.SettmDataFormatting(Me.calc_mail_outgoing_port, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        TM.SettmDefaultValue(Me.calc_mail_outgoing_port, "")
        TM.SettmGroupBy(Me.calc_mail_outgoing_port, "")
        TM.SettmHaving(Me.calc_mail_outgoing_port, "")
        TM.SettmNullValue(Me.calc_mail_outgoing_port, "")
        TM.SettmSelectExpression(Me.calc_mail_outgoing_port, "")
        TM.SettmUseInInsert(Me.calc_mail_outgoing_port, True)
        TM.SettmUseInSelect(Me.calc_mail_outgoing_port, True)
        TM.SettmUseInUpdate(Me.calc_mail_outgoing_port, True)
        '
        'txt_mail_name
        '
        Me.txt_mail_name.EnterMoveNextControl = True
        Me.txt_mail_name.Location = New System.Drawing.Point(130, 19)
        Me.txt_mail_name.MenuManager = Me.BM
        Me.txt_mail_name.Name = "txt_mail_name"
        Me.txt_mail_name.Properties.MaxLength = 100
        Me.txt_mail_name.Size = New System.Drawing.Size(292, 20)
        Me.txt_mail_name.TabIndex = 40
        TM.SettmBindableProperty(Me.txt_mail_name, "")
        TM.SettmColumnName(Me.txt_mail_name, "mail_name")
        TM.SettmDataFormatString(Me.txt_mail_name, "")
        TM.SettmDefaultValue(Me.txt_mail_name, "")
        TM.SettmGroupBy(Me.txt_mail_name, "")
        TM.SettmHaving(Me.txt_mail_name, "")
        TM.SettmNullValue(Me.txt_mail_name, "")
        TM.SettmSelectExpression(Me.txt_mail_name, "")
        TM.SettmUseInInsert(Me.txt_mail_name, True)
        TM.SettmUseInSelect(Me.txt_mail_name, True)
        TM.SettmUseInUpdate(Me.txt_mail_name, True)
        '
        'calc_mail_incoming_port
        '
        Me.calc_mail_incoming_port.Location = New System.Drawing.Point(130, 255)
        Me.calc_mail_incoming_port.MenuManager = Me.BM
        Me.calc_mail_incoming_port.Name = "calc_mail_incoming_port"
        Me.calc_mail_incoming_port.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calc_mail_incoming_port.Properties.DisplayFormat.FormatString = "d0"
        Me.calc_mail_incoming_port.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calc_mail_incoming_port.Properties.EditFormat.FormatString = "d0"
        Me.calc_mail_incoming_port.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calc_mail_incoming_port.Properties.Mask.EditMask = "d0"
        Me.calc_mail_incoming_port.Properties.Precision = 0
        Me.calc_mail_incoming_port.Size = New System.Drawing.Size(71, 20)
        Me.calc_mail_incoming_port.TabIndex = 46
        TM.SettmBindableProperty(Me.calc_mail_incoming_port, "EditValue")
        TM.SettmColumnName(Me.calc_mail_incoming_port, "mail_incoming_server_port")
        TM.SettmDataFormatString(Me.calc_mail_incoming_port, "")
        TM.SettmDataFormatting(Me.calc_mail_incoming_port, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        TM.SettmDefaultValue(Me.calc_mail_incoming_port, "110")
        TM.SettmGroupBy(Me.calc_mail_incoming_port, "")
        TM.SettmHaving(Me.calc_mail_incoming_port, "")
        TM.SettmNullValue(Me.calc_mail_incoming_port, "")
        TM.SettmSelectExpression(Me.calc_mail_incoming_port, "")
        TM.SettmUseInInsert(Me.calc_mail_incoming_port, True)
        TM.SettmUseInSelect(Me.calc_mail_incoming_port, True)
        TM.SettmUseInUpdate(Me.calc_mail_incoming_port, True)
        '
        'ElreVexSpaceLabel7
        '
        Me.ElreVexSpaceLabel7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel7.FillEmptySpace = True
        Me.ElreVexSpaceLabel7.Location = New System.Drawing.Point(3, 48)
        Me.ElreVexSpaceLabel7.Name = "ElreVexSpaceLabel7"
        Me.ElreVexSpaceLabel7.Size = New System.Drawing.Size(121, 13)
        Me.ElreVexSpaceLabel7.TabIndex = 0
        Me.ElreVexSpaceLabel7.Text = "E-mail"
        TM.SettmBindableProperty(Me.ElreVexSpaceLabel7, "")
        TM.SettmColumnName(Me.ElreVexSpaceLabel7, "")
        TM.SettmDataFormatString(Me.ElreVexSpaceLabel7, "")
        TM.SettmDefaultValue(Me.ElreVexSpaceLabel7, "")
        TM.SettmGroupBy(Me.ElreVexSpaceLabel7, "")
        TM.SettmHaving(Me.ElreVexSpaceLabel7, "")
        TM.SettmNullValue(Me.ElreVexSpaceLabel7, "")
        TM.SettmSelectExpression(Me.ElreVexSpaceLabel7, "")
        '
        'txt_mail_email
        '
        Me.txt_mail_email.EnterMoveNextControl = True
        Me.txt_mail_email.Location = New System.Drawing.Point(130, 45)
        Me.txt_mail_email.Name = "txt_mail_email"
        Me.txt_mail_email.Properties.MaxLength = 100
        Me.txt_mail_email.Size = New System.Drawing.Size(292, 20)
        Me.txt_mail_email.TabIndex = 41
        TM.SettmBindableProperty(Me.txt_mail_email, "")
        TM.SettmColumnName(Me.txt_mail_email, "mail_email")
        TM.SettmDataFormatString(Me.txt_mail_email, "")
        TM.SettmDefaultValue(Me.txt_mail_email, "")
        TM.SettmGroupBy(Me.txt_mail_email, "")
        TM.SettmHaving(Me.txt_mail_email, "")
        TM.SettmNullValue(Me.txt_mail_email, "")
        TM.SettmSelectExpression(Me.txt_mail_email, "")
        TM.SettmUseInInsert(Me.txt_mail_email, True)
        TM.SettmUseInSelect(Me.txt_mail_email, True)
        TM.SettmUseInUpdate(Me.txt_mail_email, True)
        '
        'ElreVexLabelControl6
        '
        Me.ElreVexLabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ElreVexLabelControl6.Location = New System.Drawing.Point(3, 239)
        Me.ElreVexLabelControl6.Name = "ElreVexLabelControl6"
        Me.ElreVexLabelControl6.Size = New System.Drawing.Size(24, 13)
        Me.ElreVexLabelControl6.TabIndex = 2
        Me.ElreVexLabelControl6.Text = "Port"
        TM.SettmBindableProperty(Me.ElreVexLabelControl6, "")
        TM.SettmColumnName(Me.ElreVexLabelControl6, "")
        TM.SettmDataFormatString(Me.ElreVexLabelControl6, "")
        TM.SettmDefaultValue(Me.ElreVexLabelControl6, "")
        TM.SettmGroupBy(Me.ElreVexLabelControl6, "")
        TM.SettmHaving(Me.ElreVexLabelControl6, "")
        TM.SettmNullValue(Me.ElreVexLabelControl6, "")
        TM.SettmSelectExpression(Me.ElreVexLabelControl6, "")
        '
        'ElreVexSpaceLabel8
        '
        Me.ElreVexSpaceLabel8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel8.FillEmptySpace = True
        Me.ElreVexSpaceLabel8.Location = New System.Drawing.Point(3, 101)
        Me.ElreVexSpaceLabel8.Name = "ElreVexSpaceLabel8"
        Me.ElreVexSpaceLabel8.Size = New System.Drawing.Size(121, 13)
        Me.ElreVexSpaceLabel8.TabIndex = 0
        Me.ElreVexSpaceLabel8.Text = "Dolazni mail server"
        TM.SettmBindableProperty(Me.ElreVexSpaceLabel8, "")
        TM.SettmColumnName(Me.ElreVexSpaceLabel8, "")
        TM.SettmDataFormatString(Me.ElreVexSpaceLabel8, "")
        TM.SettmDefaultValue(Me.ElreVexSpaceLabel8, "")
        TM.SettmGroupBy(Me.ElreVexSpaceLabel8, "")
        TM.SettmHaving(Me.ElreVexSpaceLabel8, "")
        TM.SettmNullValue(Me.ElreVexSpaceLabel8, "")
        TM.SettmSelectExpression(Me.ElreVexSpaceLabel8, "")
        '
        'ElreVexLabelControl5
        '
        Me.ElreVexLabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ElreVexLabelControl5.Location = New System.Drawing.Point(3, 162)
        Me.ElreVexLabelControl5.Name = "ElreVexLabelControl5"
        Me.ElreVexLabelControl5.Size = New System.Drawing.Size(40, 13)
        Me.ElreVexLabelControl5.TabIndex = 2
        Me.ElreVexLabelControl5.Text = "Prijava"
        TM.SettmBindableProperty(Me.ElreVexLabelControl5, "")
        TM.SettmColumnName(Me.ElreVexLabelControl5, "")
        TM.SettmDataFormatString(Me.ElreVexLabelControl5, "")
        TM.SettmDefaultValue(Me.ElreVexLabelControl5, "")
        TM.SettmGroupBy(Me.ElreVexLabelControl5, "")
        TM.SettmHaving(Me.ElreVexLabelControl5, "")
        TM.SettmNullValue(Me.ElreVexLabelControl5, "")
        TM.SettmSelectExpression(Me.ElreVexLabelControl5, "")
        '
        'txt_incoming_mail_server
        '
        Me.txt_incoming_mail_server.EnterMoveNextControl = True
        Me.txt_incoming_mail_server.Location = New System.Drawing.Point(130, 98)
        Me.txt_incoming_mail_server.Name = "txt_incoming_mail_server"
        Me.txt_incoming_mail_server.Properties.MaxLength = 100
        Me.txt_incoming_mail_server.Size = New System.Drawing.Size(292, 20)
        Me.txt_incoming_mail_server.TabIndex = 42
        TM.SettmBindableProperty(Me.txt_incoming_mail_server, "")
        TM.SettmColumnName(Me.txt_incoming_mail_server, "mail_incoming_server")
        TM.SettmDataFormatString(Me.txt_incoming_mail_server, "")
        TM.SettmDefaultValue(Me.txt_incoming_mail_server, "")
        TM.SettmGroupBy(Me.txt_incoming_mail_server, "")
        TM.SettmHaving(Me.txt_incoming_mail_server, "")
        TM.SettmNullValue(Me.txt_incoming_mail_server, "")
        TM.SettmSelectExpression(Me.txt_incoming_mail_server, "")
        TM.SettmUseInInsert(Me.txt_incoming_mail_server, True)
        TM.SettmUseInSelect(Me.txt_incoming_mail_server, True)
        TM.SettmUseInUpdate(Me.txt_incoming_mail_server, True)
        '
        'ElreVexLabelControl3
        '
        Me.ElreVexLabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ElreVexLabelControl3.Location = New System.Drawing.Point(3, 82)
        Me.ElreVexLabelControl3.Name = "ElreVexLabelControl3"
        Me.ElreVexLabelControl3.Size = New System.Drawing.Size(113, 13)
        Me.ElreVexLabelControl3.TabIndex = 2
        Me.ElreVexLabelControl3.Text = "Informacije servera"
        TM.SettmBindableProperty(Me.ElreVexLabelControl3, "")
        TM.SettmColumnName(Me.ElreVexLabelControl3, "")
        TM.SettmDataFormatString(Me.ElreVexLabelControl3, "")
        TM.SettmDefaultValue(Me.ElreVexLabelControl3, "")
        TM.SettmGroupBy(Me.ElreVexLabelControl3, "")
        TM.SettmHaving(Me.ElreVexLabelControl3, "")
        TM.SettmNullValue(Me.ElreVexLabelControl3, "")
        TM.SettmSelectExpression(Me.ElreVexLabelControl3, "")
        '
        'ElreVexSpaceLabel10
        '
        Me.ElreVexSpaceLabel10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel10.FillEmptySpace = True
        Me.ElreVexSpaceLabel10.Location = New System.Drawing.Point(3, 181)
        Me.ElreVexSpaceLabel10.Name = "ElreVexSpaceLabel10"
        Me.ElreVexSpaceLabel10.Size = New System.Drawing.Size(121, 13)
        Me.ElreVexSpaceLabel10.TabIndex = 0
        Me.ElreVexSpaceLabel10.Text = "Korisnik"
        TM.SettmBindableProperty(Me.ElreVexSpaceLabel10, "")
        TM.SettmColumnName(Me.ElreVexSpaceLabel10, "")
        TM.SettmDataFormatString(Me.ElreVexSpaceLabel10, "")
        TM.SettmDefaultValue(Me.ElreVexSpaceLabel10, "")
        TM.SettmGroupBy(Me.ElreVexSpaceLabel10, "")
        TM.SettmHaving(Me.ElreVexSpaceLabel10, "")
        TM.SettmNullValue(Me.ElreVexSpaceLabel10, "")
        TM.SettmSelectExpression(Me.ElreVexSpaceLabel10, "")
        '
        'txt_mail_username
        '
        Me.txt_mail_username.EnterMoveNextControl = True
        Me.txt_mail_username.Location = New System.Drawing.Point(130, 178)
        Me.txt_mail_username.Name = "txt_mail_username"
        Me.txt_mail_username.Properties.MaxLength = 100
        Me.txt_mail_username.Size = New System.Drawing.Size(292, 20)
        Me.txt_mail_username.TabIndex = 44
        TM.SettmBindableProperty(Me.txt_mail_username, "")
        TM.SettmColumnName(Me.txt_mail_username, "mail_username")
        TM.SettmDataFormatString(Me.txt_mail_username, "")
        TM.SettmDefaultValue(Me.txt_mail_username, "")
        TM.SettmGroupBy(Me.txt_mail_username, "")
        TM.SettmHaving(Me.txt_mail_username, "")
        TM.SettmNullValue(Me.txt_mail_username, "")
        TM.SettmSelectExpression(Me.txt_mail_username, "")
        TM.SettmUseInInsert(Me.txt_mail_username, True)
        TM.SettmUseInSelect(Me.txt_mail_username, True)
        TM.SettmUseInUpdate(Me.txt_mail_username, True)
        '
        'txt_mail_password
        '
        Me.txt_mail_password.EnterMoveNextControl = True
        Me.txt_mail_password.Location = New System.Drawing.Point(130, 204)
        Me.txt_mail_password.Name = "txt_mail_password"
        Me.txt_mail_password.Properties.MaxLength = 100
        Me.txt_mail_password.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(9679)
        Me.txt_mail_password.Size = New System.Drawing.Size(292, 20)
        Me.txt_mail_password.TabIndex = 45
        TM.SettmBindableProperty(Me.txt_mail_password, "")
        TM.SettmColumnName(Me.txt_mail_password, "mail_password")
        TM.SettmDataFormatString(Me.txt_mail_password, "")
        TM.SettmDefaultValue(Me.txt_mail_password, "")
        TM.SettmGroupBy(Me.txt_mail_password, "")
        TM.SettmHaving(Me.txt_mail_password, "")
        TM.SettmNullValue(Me.txt_mail_password, "")
        TM.SettmSelectExpression(Me.txt_mail_password, "")
        TM.SettmUseInInsert(Me.txt_mail_password, True)
        TM.SettmUseInSelect(Me.txt_mail_password, True)
        TM.SettmUseInUpdate(Me.txt_mail_password, True)
        '
        'ElreVexSpaceLabel12
        '
        Me.ElreVexSpaceLabel12.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel12.FillEmptySpace = True
        Me.ElreVexSpaceLabel12.Location = New System.Drawing.Point(3, 258)
        Me.ElreVexSpaceLabel12.Name = "ElreVexSpaceLabel12"
        Me.ElreVexSpaceLabel12.Size = New System.Drawing.Size(121, 13)
        Me.ElreVexSpaceLabel12.TabIndex = 0
        Me.ElreVexSpaceLabel12.Text = "Dolazni server port"
        TM.SettmBindableProperty(Me.ElreVexSpaceLabel12, "")
        TM.SettmColumnName(Me.ElreVexSpaceLabel12, "")
        TM.SettmDataFormatString(Me.ElreVexSpaceLabel12, "")
        TM.SettmDefaultValue(Me.ElreVexSpaceLabel12, "")
        TM.SettmGroupBy(Me.ElreVexSpaceLabel12, "")
        TM.SettmHaving(Me.ElreVexSpaceLabel12, "")
        TM.SettmNullValue(Me.ElreVexSpaceLabel12, "")
        TM.SettmSelectExpression(Me.ElreVexSpaceLabel12, "")
        '
        'ElreVexSpaceLabel13
        '
        Me.ElreVexSpaceLabel13.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel13.FillEmptySpace = True
        Me.ElreVexSpaceLabel13.Location = New System.Drawing.Point(3, 284)
        Me.ElreVexSpaceLabel13.Name = "ElreVexSpaceLabel13"
        Me.ElreVexSpaceLabel13.Size = New System.Drawing.Size(121, 13)
        Me.ElreVexSpaceLabel13.TabIndex = 0
        Me.ElreVexSpaceLabel13.Text = "Odlazni server port"
        TM.SettmBindableProperty(Me.ElreVexSpaceLabel13, "")
        TM.SettmColumnName(Me.ElreVexSpaceLabel13, "")
        TM.SettmDataFormatString(Me.ElreVexSpaceLabel13, "")
        TM.SettmDefaultValue(Me.ElreVexSpaceLabel13, "")
        TM.SettmGroupBy(Me.ElreVexSpaceLabel13, "")
        TM.SettmHaving(Me.ElreVexSpaceLabel13, "")
        TM.SettmNullValue(Me.ElreVexSpaceLabel13, "")
        TM.SettmSelectExpression(Me.ElreVexSpaceLabel13, "")
        '
        'ElreVexSpaceLabel9
        '
        Me.ElreVexSpaceLabel9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel9.FillEmptySpace = True
        Me.ElreVexSpaceLabel9.Location = New System.Drawing.Point(3, 127)
        Me.ElreVexSpaceLabel9.Name = "ElreVexSpaceLabel9"
        Me.ElreVexSpaceLabel9.Size = New System.Drawing.Size(121, 13)
        Me.ElreVexSpaceLabel9.TabIndex = 0
        Me.ElreVexSpaceLabel9.Text = "Odlazni mail server"
        TM.SettmBindableProperty(Me.ElreVexSpaceLabel9, "")
        TM.SettmColumnName(Me.ElreVexSpaceLabel9, "")
        TM.SettmDataFormatString(Me.ElreVexSpaceLabel9, "")
        TM.SettmDefaultValue(Me.ElreVexSpaceLabel9, "")
        TM.SettmGroupBy(Me.ElreVexSpaceLabel9, "")
        TM.SettmHaving(Me.ElreVexSpaceLabel9, "")
        TM.SettmNullValue(Me.ElreVexSpaceLabel9, "")
        TM.SettmSelectExpression(Me.ElreVexSpaceLabel9, "")
        '
        'txt_outgoing_mail_server
        '
        Me.txt_outgoing_mail_server.EnterMoveNextControl = True
        Me.txt_outgoing_mail_server.Location = New System.Drawing.Point(130, 124)
        Me.txt_outgoing_mail_server.Name = "txt_outgoing_mail_server"
        Me.txt_outgoing_mail_server.Properties.MaxLength = 100
        Me.txt_outgoing_mail_server.Size = New System.Drawing.Size(292, 20)
        Me.txt_outgoing_mail_server.TabIndex = 43
        TM.SettmBindableProperty(Me.txt_outgoing_mail_server, "")
        TM.SettmColumnName(Me.txt_outgoing_mail_server, "mail_outgoing_server")
        TM.SettmDataFormatString(Me.txt_outgoing_mail_server, "")
        TM.SettmDefaultValue(Me.txt_outgoing_mail_server, "")
        TM.SettmGroupBy(Me.txt_outgoing_mail_server, "")
        TM.SettmHaving(Me.txt_outgoing_mail_server, "")
        TM.SettmNullValue(Me.txt_outgoing_mail_server, "")
        TM.SettmSelectExpression(Me.txt_outgoing_mail_server, "")
        TM.SettmUseInInsert(Me.txt_outgoing_mail_server, True)
        TM.SettmUseInSelect(Me.txt_outgoing_mail_server, True)
        TM.SettmUseInUpdate(Me.txt_outgoing_mail_server, True)
        '
        'ElreVexSpaceLabel11
        '
        Me.ElreVexSpaceLabel11.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel11.FillEmptySpace = True
        Me.ElreVexSpaceLabel11.Location = New System.Drawing.Point(3, 207)
        Me.ElreVexSpaceLabel11.Name = "ElreVexSpaceLabel11"
        Me.ElreVexSpaceLabel11.Size = New System.Drawing.Size(121, 13)
        Me.ElreVexSpaceLabel11.TabIndex = 0
        Me.ElreVexSpaceLabel11.Text = "Lozinka"
        TM.SettmBindableProperty(Me.ElreVexSpaceLabel11, "")
        TM.SettmColumnName(Me.ElreVexSpaceLabel11, "")
        TM.SettmDataFormatString(Me.ElreVexSpaceLabel11, "")
        TM.SettmDefaultValue(Me.ElreVexSpaceLabel11, "")
        TM.SettmGroupBy(Me.ElreVexSpaceLabel11, "")
        TM.SettmHaving(Me.ElreVexSpaceLabel11, "")
        TM.SettmNullValue(Me.ElreVexSpaceLabel11, "")
        TM.SettmSelectExpression(Me.ElreVexSpaceLabel11, "")
        '
        'MailSendServiceRadio
        '
        Me.MailSendServiceRadio.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MailSendServiceRadio.Location = New System.Drawing.Point(7, 50)
        Me.MailSendServiceRadio.MenuManager = Me.BM
        Me.MailSendServiceRadio.Name = "MailSendServiceRadio"
        Me.MailSendServiceRadio.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("C", "Windows klijent"), New DevExpress.XtraEditors.Controls.RadioGroupItem("S", "Centry Mail Service")})
        Me.MailSendServiceRadio.Size = New System.Drawing.Size(422, 43)
        Me.MailSendServiceRadio.TabIndex = 48
        TM.SettmBindableProperty(Me.MailSendServiceRadio, "EditValue")
        TM.SettmColumnName(Me.MailSendServiceRadio, "mail_send_service")
        TM.SettmDataFormatString(Me.MailSendServiceRadio, "")
        TM.SettmDefaultValue(Me.MailSendServiceRadio, "S")
        TM.SettmGroupBy(Me.MailSendServiceRadio, "")
        TM.SettmHaving(Me.MailSendServiceRadio, "")
        TM.SettmNullValue(Me.MailSendServiceRadio, "")
        TM.SettmSelectExpression(Me.MailSendServiceRadio, "")
        TM.SettmUseInInsert(Me.MailSendServiceRadio, True)
        TM.SettmUseInSelect(Me.MailSendServiceRadio, True)
        TM.SettmUseInUpdate(Me.MailSendServiceRadio, True)
        '
        'ElreVexLabelControl8
        '
        Me.ElreVexLabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ElreVexLabelControl8.Location = New System.Drawing.Point(7, 31)
        Me.ElreVexLabelControl8.Name = "ElreVexLabelControl8"
        Me.ElreVexLabelControl8.Size = New System.Drawing.Size(149, 13)
        Me.ElreVexLabelControl8.TabIndex = 2
        Me.ElreVexLabelControl8.Text = "Način slanja e-mail poruka"
        TM.SettmBindableProperty(Me.ElreVexLabelControl8, "")
        TM.SettmColumnName(Me.ElreVexLabelControl8, "")
        TM.SettmDataFormatString(Me.ElreVexLabelControl8, "")
        TM.SettmDefaultValue(Me.ElreVexLabelControl8, "")
        TM.SettmGroupBy(Me.ElreVexLabelControl8, "")
        TM.SettmHaving(Me.ElreVexLabelControl8, "")
        TM.SettmNullValue(Me.ElreVexLabelControl8, "")
        TM.SettmSelectExpression(Me.ElreVexLabelControl8, "")
        '
        'PageReport
        '
        Me.PageReport.Controls.Add(Me.PanelReport)
        Me.PageReport.Name = "PageReport"
        Me.PageReport.Size = New System.Drawing.Size(1051, 747)
        Me.PageReport.Text = "Izvještaji i statistika"
        TM.SettmBindableProperty(Me.PageReport, "")
        TM.SettmColumnName(Me.PageReport, "")
        TM.SettmDataFormatString(Me.PageReport, "")
        TM.SettmDefaultValue(Me.PageReport, "")
        TM.SettmGroupBy(Me.PageReport, "")
        TM.SettmHaving(Me.PageReport, "")
        TM.SettmNullValue(Me.PageReport, "")
        TM.SettmSelectExpression(Me.PageReport, "")
        '
        'PanelReport
        '
        Me.PanelReport.Controls.Add(Me.ElreVexGroupControl3)
        Me.PanelReport.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelReport.Location = New System.Drawing.Point(0, 0)
        Me.PanelReport.Name = "PanelReport"
        Me.PanelReport.Size = New System.Drawing.Size(1051, 747)
        Me.PanelReport.TabIndex = 344
        TM.SettmBindableProperty(Me.PanelReport, "")
        TM.SettmColumnName(Me.PanelReport, "")
        TM.SettmDataFormatString(Me.PanelReport, "")
        TM.SettmDefaultValue(Me.PanelReport, "")
        TM.SettmGroupBy(Me.PanelReport, "")
        TM.SettmHaving(Me.PanelReport, "")
        TM.SettmNullValue(Me.PanelReport, "")
        TM.SettmSelectExpression(Me.PanelReport, "")
        '
        'ElreVexGroupControl3
        '
        Me.ElreVexGroupControl3.Location = New System.Drawing.Point(12, 16)
        Me.ElreVexGroupControl3.Name = "ElreVexGroupControl3"
        Me.ElreVexGroupControl3.Size = New System.Drawing.Size(454, 107)
        Me.ElreVexGroupControl3.TabIndex = 202
        Me.ElreVexGroupControl3.Text = "Izvještaji i statistika"
        TM.SettmBindableProperty(Me.ElreVexGroupControl3, "")
        TM.SettmColumnName(Me.ElreVexGroupControl3, "")
        TM.SettmDataFormatString(Me.ElreVexGroupControl3, "")
        TM.SettmDefaultValue(Me.ElreVexGroupControl3, "")
        TM.SettmGroupBy(Me.ElreVexGroupControl3, "")
        TM.SettmHaving(Me.ElreVexGroupControl3, "")
        TM.SettmNullValue(Me.ElreVexGroupControl3, "")
        TM.SettmSelectExpression(Me.ElreVexGroupControl3, "")
        Me.ElreVexGroupControl3.Visible = False
        '
        'PageUpdate
        '
        Me.PageUpdate.Controls.Add(Me.PanelUpdate)
        Me.PageUpdate.Name = "PageUpdate"
        Me.PageUpdate.Size = New System.Drawing.Size(1051, 747)
        Me.PageUpdate.Text = "Nove verzije"
        TM.SettmBindableProperty(Me.PageUpdate, "")
        TM.SettmColumnName(Me.PageUpdate, "")
        TM.SettmDataFormatString(Me.PageUpdate, "")
        TM.SettmDefaultValue(Me.PageUpdate, "")
        TM.SettmGroupBy(Me.PageUpdate, "")
        TM.SettmHaving(Me.PageUpdate, "")
        TM.SettmNullValue(Me.PageUpdate, "")
        TM.SettmSelectExpression(Me.PageUpdate, "")
        '
        'PanelUpdate
        '
        Me.PanelUpdate.Controls.Add(Me.ElreVexGroupControl2)
        Me.PanelUpdate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelUpdate.Location = New System.Drawing.Point(0, 0)
        Me.PanelUpdate.Name = "PanelUpdate"
        Me.PanelUpdate.Size = New System.Drawing.Size(1051, 747)
        Me.PanelUpdate.TabIndex = 344
        TM.SettmBindableProperty(Me.PanelUpdate, "")
        TM.SettmColumnName(Me.PanelUpdate, "")
        TM.SettmDataFormatString(Me.PanelUpdate, "")
        TM.SettmDefaultValue(Me.PanelUpdate, "")
        TM.SettmGroupBy(Me.PanelUpdate, "")
        TM.SettmHaving(Me.PanelUpdate, "")
        TM.SettmNullValue(Me.PanelUpdate, "")
        TM.SettmSelectExpression(Me.PanelUpdate, "")
        '
        'PageNautilus
        '
        Me.PageNautilus.Controls.Add(Me.PanelNautilus)
        Me.PageNautilus.Name = "PageNautilus"
        Me.PageNautilus.Size = New System.Drawing.Size(1051, 747)
        Me.PageNautilus.Text = "Nautilus"
        TM.SettmBindableProperty(Me.PageNautilus, "")
        TM.SettmColumnName(Me.PageNautilus, "")
        TM.SettmDataFormatString(Me.PageNautilus, "")
        TM.SettmDefaultValue(Me.PageNautilus, "")
        TM.SettmGroupBy(Me.PageNautilus, "")
        TM.SettmHaving(Me.PageNautilus, "")
        TM.SettmNullValue(Me.PageNautilus, "")
        TM.SettmSelectExpression(Me.PageNautilus, "")
        '
        'PanelNautilus
        '
        Me.PanelNautilus.Controls.Add(Me.SMCInfoServiceContainer)
        Me.PanelNautilus.Controls.Add(Me.ElreVexGroupControl4)
        Me.PanelNautilus.Controls.Add(Me.chk_SMC_Info_Service)
        Me.PanelNautilus.Controls.Add(Me.ElreVexPictureEdit1)
        Me.PanelNautilus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelNautilus.Location = New System.Drawing.Point(0, 0)
        Me.PanelNautilus.Name = "PanelNautilus"
        Me.PanelNautilus.Size = New System.Drawing.Size(1051, 747)
        Me.PanelNautilus.TabIndex = 344
        TM.SettmBindableProperty(Me.PanelNautilus, "")
        TM.SettmColumnName(Me.PanelNautilus, "")
        TM.SettmDataFormatString(Me.PanelNautilus, "")
        TM.SettmDefaultValue(Me.PanelNautilus, "")
        TM.SettmGroupBy(Me.PanelNautilus, "")
        TM.SettmHaving(Me.PanelNautilus, "")
        TM.SettmNullValue(Me.PanelNautilus, "")
        TM.SettmSelectExpression(Me.PanelNautilus, "")
        '
        'SMCInfoServiceContainer
        '
        Me.SMCInfoServiceContainer.Controls.Add(Me.pb_smc_grupa)
        Me.SMCInfoServiceContainer.Controls.Add(Me.SMCGrupaList)
        Me.SMCInfoServiceContainer.Location = New System.Drawing.Point(593, 202)
        Me.SMCInfoServiceContainer.Name = "SMCInfoServiceContainer"
        Me.SMCInfoServiceContainer.Size = New System.Drawing.Size(275, 188)
        Me.SMCInfoServiceContainer.TabIndex = 214
        TM.SettmBindableProperty(Me.SMCInfoServiceContainer, "")
        TM.SettmColumnName(Me.SMCInfoServiceContainer, "")
        TM.SettmDataFormatString(Me.SMCInfoServiceContainer, "")
        TM.SettmDefaultValue(Me.SMCInfoServiceContainer, "")
        TM.SettmGroupBy(Me.SMCInfoServiceContainer, "")
        TM.SettmHaving(Me.SMCInfoServiceContainer, "")
        TM.SettmNullValue(Me.SMCInfoServiceContainer, "")
        TM.SettmSelectExpression(Me.SMCInfoServiceContainer, "")
        '
        'pb_smc_grupa
        '
        Me.pb_smc_grupa.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_smc_grupa.Location = New System.Drawing.Point(192, 159)
        Me.pb_smc_grupa.Name = "pb_smc_grupa"
        Me.pb_smc_grupa.Size = New System.Drawing.Size(75, 23)
        Me.pb_smc_grupa.TabIndex = 1
        Me.pb_smc_grupa.Text = "Prihvati"
        TM.SettmBindableProperty(Me.pb_smc_grupa, "")
        TM.SettmColumnName(Me.pb_smc_grupa, "")
        TM.SettmDataFormatString(Me.pb_smc_grupa, "")
        TM.SettmDefaultValue(Me.pb_smc_grupa, "")
        TM.SettmGroupBy(Me.pb_smc_grupa, "")
        TM.SettmHaving(Me.pb_smc_grupa, "")
        TM.SettmNullValue(Me.pb_smc_grupa, "")
        TM.SettmSelectExpression(Me.pb_smc_grupa, "")
        '
        'SMCGrupaList
        '
        Me.SMCGrupaList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SMCGrupaList.Location = New System.Drawing.Point(0, 0)
        Me.SMCGrupaList.Name = "SMCGrupaList"
        Me.SMCGrupaList.SelectedValueStr = Nothing
        Me.SMCGrupaList.Size = New System.Drawing.Size(275, 153)
        Me.SMCGrupaList.TabIndex = 0
        TM.SettmBindableProperty(Me.SMCGrupaList, "")
        TM.SettmColumnName(Me.SMCGrupaList, "")
        TM.SettmDataFormatString(Me.SMCGrupaList, "")
        TM.SettmDefaultValue(Me.SMCGrupaList, "")
        TM.SettmGroupBy(Me.SMCGrupaList, "")
        TM.SettmHaving(Me.SMCGrupaList, "")
        TM.SettmNullValue(Me.SMCGrupaList, "")
        TM.SettmSelectExpression(Me.SMCGrupaList, "")
        '
        'ElreVexGroupControl4
        '
        Me.ElreVexGroupControl4.Controls.Add(Me.SMCGrupa)
        Me.ElreVexGroupControl4.Controls.Add(Me.SMCGrupaNaziv)
        Me.ElreVexGroupControl4.Controls.Add(Me.SMCPassword)
        Me.ElreVexGroupControl4.Controls.Add(Me.ElreVexSpaceLabel5)
        Me.ElreVexGroupControl4.Controls.Add(Me.ElreVexSpaceLabel3)
        Me.ElreVexGroupControl4.Controls.Add(Me.SMCUserName)
        Me.ElreVexGroupControl4.Controls.Add(Me.ElreVexSpaceLabel2)
        Me.ElreVexGroupControl4.Location = New System.Drawing.Point(9, 96)
        Me.ElreVexGroupControl4.Name = "ElreVexGroupControl4"
        Me.ElreVexGroupControl4.Size = New System.Drawing.Size(519, 132)
        Me.ElreVexGroupControl4.TabIndex = 213
        Me.ElreVexGroupControl4.Text = "Pristupni podaci za Nautilus"
        TM.SettmBindableProperty(Me.ElreVexGroupControl4, "")
        TM.SettmColumnName(Me.ElreVexGroupControl4, "")
        TM.SettmDataFormatString(Me.ElreVexGroupControl4, "")
        TM.SettmDefaultValue(Me.ElreVexGroupControl4, "")
        TM.SettmGroupBy(Me.ElreVexGroupControl4, "")
        TM.SettmHaving(Me.ElreVexGroupControl4, "")
        TM.SettmNullValue(Me.ElreVexGroupControl4, "")
        TM.SettmSelectExpression(Me.ElreVexGroupControl4, "")
        '
        'SMCGrupa
        '
        Me.SMCGrupa.Location = New System.Drawing.Point(159, 81)
        Me.SMCGrupa.MenuManager = Me.BM
        Me.SMCGrupa.Name = "SMCGrupa"
        Me.SMCGrupa.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SMCGrupa.Properties.PopupControl = Me.SMCInfoServiceContainer
        Me.SMCGrupa.Properties.ShowPopupCloseButton = False
        Me.SMCGrupa.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.SMCGrupa.Size = New System.Drawing.Size(41, 18)
        Me.SMCGrupa.TabIndex = 214
        TM.SettmBindableProperty(Me.SMCGrupa, "")
        TM.SettmColumnName(Me.SMCGrupa, "")
        TM.SettmDataFormatString(Me.SMCGrupa, "")
        TM.SettmDefaultValue(Me.SMCGrupa, "")
        TM.SettmGroupBy(Me.SMCGrupa, "")
        TM.SettmHaving(Me.SMCGrupa, "")
        TM.SettmNullValue(Me.SMCGrupa, "")
        TM.SettmSelectExpression(Me.SMCGrupa, "")
        '
        'SMCGrupaNaziv
        '
        Me.SMCGrupaNaziv.Location = New System.Drawing.Point(206, 81)
        Me.SMCGrupaNaziv.MenuManager = Me.BM
        Me.SMCGrupaNaziv.Name = "SMCGrupaNaziv"
        Me.SMCGrupaNaziv.Properties.AllowFocused = False
        Me.SMCGrupaNaziv.Properties.ReadOnly = True
        Me.SMCGrupaNaziv.Size = New System.Drawing.Size(296, 20)
        Me.SMCGrupaNaziv.TabIndex = 213
        TM.SettmBindableProperty(Me.SMCGrupaNaziv, "")
        TM.SettmColumnName(Me.SMCGrupaNaziv, "")
        TM.SettmDataFormatString(Me.SMCGrupaNaziv, "")
        TM.SettmDefaultValue(Me.SMCGrupaNaziv, "")
        TM.SettmGroupBy(Me.SMCGrupaNaziv, "")
        TM.SettmHaving(Me.SMCGrupaNaziv, "")
        TM.SettmNullValue(Me.SMCGrupaNaziv, "")
        TM.SettmSelectExpression(Me.SMCGrupaNaziv, "")
        '
        'SMCPassword
        '
        Me.SMCPassword.Location = New System.Drawing.Point(158, 54)
        Me.SMCPassword.Name = "SMCPassword"
        Me.SMCPassword.Properties.MaxLength = 100
        Me.SMCPassword.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(9679)
        Me.SMCPassword.Size = New System.Drawing.Size(344, 20)
        Me.SMCPassword.TabIndex = 212
        TM.SettmBindableProperty(Me.SMCPassword, "EditValue")
        TM.SettmColumnName(Me.SMCPassword, "nautilus_password")
        TM.SettmDataFormatString(Me.SMCPassword, "")
        TM.SettmDefaultValue(Me.SMCPassword, "")
        TM.SettmGroupBy(Me.SMCPassword, "")
        TM.SettmHaving(Me.SMCPassword, "")
        TM.SettmNullValue(Me.SMCPassword, "")
        TM.SettmSelectExpression(Me.SMCPassword, "")
        TM.SettmUseInInsert(Me.SMCPassword, True)
        TM.SettmUseInSelect(Me.SMCPassword, True)
        TM.SettmUseInUpdate(Me.SMCPassword, True)
        '
        'ElreVexSpaceLabel5
        '
        Me.ElreVexSpaceLabel5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel5.FillEmptySpace = True
        Me.ElreVexSpaceLabel5.Location = New System.Drawing.Point(12, 84)
        Me.ElreVexSpaceLabel5.Name = "ElreVexSpaceLabel5"
        Me.ElreVexSpaceLabel5.Size = New System.Drawing.Size(140, 13)
        Me.ElreVexSpaceLabel5.TabIndex = 211
        Me.ElreVexSpaceLabel5.Text = "Grupa"
        TM.SettmBindableProperty(Me.ElreVexSpaceLabel5, "")
        TM.SettmColumnName(Me.ElreVexSpaceLabel5, "")
        TM.SettmDataFormatString(Me.ElreVexSpaceLabel5, "")
        TM.SettmDefaultValue(Me.ElreVexSpaceLabel5, "")
        TM.SettmGroupBy(Me.ElreVexSpaceLabel5, "")
        TM.SettmHaving(Me.ElreVexSpaceLabel5, "")
        TM.SettmNullValue(Me.ElreVexSpaceLabel5, "")
        TM.SettmSelectExpression(Me.ElreVexSpaceLabel5, "")
        '
        'ElreVexSpaceLabel3
        '
        Me.ElreVexSpaceLabel3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel3.FillEmptySpace = True
        Me.ElreVexSpaceLabel3.Location = New System.Drawing.Point(12, 57)
        Me.ElreVexSpaceLabel3.Name = "ElreVexSpaceLabel3"
        Me.ElreVexSpaceLabel3.Size = New System.Drawing.Size(140, 13)
        Me.ElreVexSpaceLabel3.TabIndex = 211
    End Sub


End Class
