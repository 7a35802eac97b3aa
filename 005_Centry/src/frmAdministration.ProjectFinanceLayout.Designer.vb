Partial Class frmAdministration
    Inherits ObdaBex.Workspace.ElreVexEditForm

    'UWAGA: Sljedeći postupak je potreban za Windows Form Designer-a
    'Može se mijenjati koristeći Windows Form Designer.  
    'Nemojte ga mijenjati koristeći program za uređivanje teksta.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAdministration))
        Me.ElreVexCheckEdit2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ElreVexCheckEdit2.Location = New System.Drawing.Point(14, 178)
        Me.ElreVexCheckEdit2.Name = "ElreVexCheckEdit2"
        Me.ElreVexCheckEdit2.Properties.Caption = "Provjeravaj ispravnost unešenih OIB-a"
        Me.ElreVexCheckEdit2.Size = New System.Drawing.Size(398, 19)
        Me.ElreVexCheckEdit2.TabIndex = 1
        Me.TM.SettmBindableProperty(Me.ElreVexCheckEdit2, "Checked")
        Me.TM.SettmColumnName(Me.ElreVexCheckEdit2, "new_person_id_number_check")
        Me.TM.SettmDataFormatString(Me.ElreVexCheckEdit2, "")
        Me.TM.SettmDataFormatting(Me.ElreVexCheckEdit2, ObdaBex.Database.TransactionManager.DataFormatting.Boolean)
        Me.TM.SettmDefaultValue(Me.ElreVexCheckEdit2, "1")
        Me.TM.SettmGroupBy(Me.ElreVexCheckEdit2, "")
        Me.TM.SettmHaving(Me.ElreVexCheckEdit2, "")
        Me.TM.SettmNullValue(Me.ElreVexCheckEdit2, "")
        Me.TM.SettmSelectExpression(Me.ElreVexCheckEdit2, "")
        Me.TM.SettmUseInInsert(Me.ElreVexCheckEdit2, True)
        Me.TM.SettmUseInSelect(Me.ElreVexCheckEdit2, True)
        Me.TM.SettmUseInUpdate(Me.ElreVexCheckEdit2, True)
        '
        'pb_person_check_data_up
        '
        Me.pb_person_check_data_up.AllowFocus = False
        Me.pb_person_check_data_up.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_person_check_data_up.Image = My.Resources.Resources.sort_up_green_24
        Me.pb_person_check_data_up.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.pb_person_check_data_up.Location = New System.Drawing.Point(14, 136)
        Me.pb_person_check_data_up.Name = "pb_person_check_data_up"
        Me.pb_person_check_data_up.Size = New System.Drawing.Size(30, 24)
        Me.pb_person_check_data_up.TabIndex = 16
        Me.TM.SettmBindableProperty(Me.pb_person_check_data_up, "")
        Me.TM.SettmColumnName(Me.pb_person_check_data_up, "")
        Me.TM.SettmDataFormatString(Me.pb_person_check_data_up, "")
        Me.TM.SettmDefaultValue(Me.pb_person_check_data_up, "")
        Me.TM.SettmGroupBy(Me.pb_person_check_data_up, "")
        Me.TM.SettmHaving(Me.pb_person_check_data_up, "")
        Me.TM.SettmNullValue(Me.pb_person_check_data_up, "")
        Me.TM.SettmSelectExpression(Me.pb_person_check_data_up, "")
        Me.pb_person_check_data_up.ToolTip = "Pomakni gore"
        Me.pb_person_check_data_up.Visible = False
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(188, 58)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(82, 13)
        Me.LabelControl3.TabIndex = 15
        Me.LabelControl3.Text = "Ponuđeni podaci:"
        Me.TM.SettmBindableProperty(Me.LabelControl3, "")
        Me.TM.SettmColumnName(Me.LabelControl3, "")
        Me.TM.SettmDataFormatString(Me.LabelControl3, "")
        Me.TM.SettmDefaultValue(Me.LabelControl3, "")
        Me.TM.SettmGroupBy(Me.LabelControl3, "")
        Me.TM.SettmHaving(Me.LabelControl3, "")
        Me.TM.SettmNullValue(Me.LabelControl3, "")
        Me.TM.SettmSelectExpression(Me.LabelControl3, "")
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(14, 58)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(93, 13)
        Me.LabelControl2.TabIndex = 15
        Me.LabelControl2.Text = "Podaci za provjeru:"
        Me.TM.SettmBindableProperty(Me.LabelControl2, "")
        Me.TM.SettmColumnName(Me.LabelControl2, "")
        Me.TM.SettmDataFormatString(Me.LabelControl2, "")
        Me.TM.SettmDefaultValue(Me.LabelControl2, "")
        Me.TM.SettmGroupBy(Me.LabelControl2, "")
        Me.TM.SettmHaving(Me.LabelControl2, "")
        Me.TM.SettmNullValue(Me.LabelControl2, "")
        Me.TM.SettmSelectExpression(Me.LabelControl2, "")
        '
        'LabelControl1
        '
        Me.LabelControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl1.Location = New System.Drawing.Point(14, 30)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(416, 26)
        Me.LabelControl1.TabIndex = 15
        Me.LabelControl1.Text = "Prilikom unosa novih osoba provjeri postojanje osobe u sustavu prema podacima i re" &
    "dosljedu:"
        Me.TM.SettmBindableProperty(Me.LabelControl1, "")
        Me.TM.SettmColumnName(Me.LabelControl1, "")
        Me.TM.SettmDataFormatString(Me.LabelControl1, "")
        Me.TM.SettmDefaultValue(Me.LabelControl1, "")
        Me.TM.SettmGroupBy(Me.LabelControl1, "")
        Me.TM.SettmHaving(Me.LabelControl1, "")
        Me.TM.SettmNullValue(Me.LabelControl1, "")
        Me.TM.SettmSelectExpression(Me.LabelControl1, "")
        '
        'pb_person_check_data_remove
        '
        Me.pb_person_check_data_remove.AllowFocus = False
        Me.pb_person_check_data_remove.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_person_check_data_remove.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.pb_person_check_data_remove.Location = New System.Drawing.Point(151, 108)
        Me.pb_person_check_data_remove.Name = "pb_person_check_data_remove"
        Me.pb_person_check_data_remove.Size = New System.Drawing.Size(31, 25)
        Me.pb_person_check_data_remove.TabIndex = 13
        Me.pb_person_check_data_remove.Text = ">>"
        Me.TM.SettmBindableProperty(Me.pb_person_check_data_remove, "")
        Me.TM.SettmColumnName(Me.pb_person_check_data_remove, "")
        Me.TM.SettmDataFormatString(Me.pb_person_check_data_remove, "")
        Me.TM.SettmDefaultValue(Me.pb_person_check_data_remove, "")
        Me.TM.SettmGroupBy(Me.pb_person_check_data_remove, "")
        Me.TM.SettmHaving(Me.pb_person_check_data_remove, "")
        Me.TM.SettmNullValue(Me.pb_person_check_data_remove, "")
        Me.TM.SettmSelectExpression(Me.pb_person_check_data_remove, "")
        Me.pb_person_check_data_remove.ToolTip = "Makni"
        '
        'pb_person_check_data_add
        '
        Me.pb_person_check_data_add.AllowFocus = False
        Me.pb_person_check_data_add.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_person_check_data_add.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.pb_person_check_data_add.Location = New System.Drawing.Point(150, 77)
        Me.pb_person_check_data_add.Name = "pb_person_check_data_add"
        Me.pb_person_check_data_add.Size = New System.Drawing.Size(32, 25)
        Me.pb_person_check_data_add.TabIndex = 12
        Me.pb_person_check_data_add.Text = "<<"
        Me.TM.SettmBindableProperty(Me.pb_person_check_data_add, "")
        Me.TM.SettmColumnName(Me.pb_person_check_data_add, "")
        Me.TM.SettmDataFormatString(Me.pb_person_check_data_add, "")
        Me.TM.SettmDefaultValue(Me.pb_person_check_data_add, "")
        Me.TM.SettmGroupBy(Me.pb_person_check_data_add, "")
        Me.TM.SettmHaving(Me.pb_person_check_data_add, "")
        Me.TM.SettmNullValue(Me.pb_person_check_data_add, "")
        Me.TM.SettmSelectExpression(Me.pb_person_check_data_add, "")
        Me.pb_person_check_data_add.ToolTip = "Dodaj"
        '
        'NewPersonCheckL2
        '
        Me.NewPersonCheckL2.DisplayMember = "name"
        Me.NewPersonCheckL2.Location = New System.Drawing.Point(188, 77)
        Me.NewPersonCheckL2.Name = "NewPersonCheckL2"
        Me.NewPersonCheckL2.Size = New System.Drawing.Size(130, 56)
        Me.NewPersonCheckL2.TabIndex = 0
        Me.TM.SettmBindableProperty(Me.NewPersonCheckL2, "")
        Me.TM.SettmColumnName(Me.NewPersonCheckL2, "")
        Me.TM.SettmDataFormatString(Me.NewPersonCheckL2, "")
        Me.TM.SettmDefaultValue(Me.NewPersonCheckL2, "")
        Me.TM.SettmGroupBy(Me.NewPersonCheckL2, "")
        Me.TM.SettmHaving(Me.NewPersonCheckL2, "")
        Me.TM.SettmNullValue(Me.NewPersonCheckL2, "")
        Me.TM.SettmSelectExpression(Me.NewPersonCheckL2, "")
        Me.NewPersonCheckL2.ValueMember = "id"
        '
        'NewPersonCheckL1
        '
        Me.NewPersonCheckL1.DisplayMember = "name"
        Me.NewPersonCheckL1.Location = New System.Drawing.Point(14, 77)
        Me.NewPersonCheckL1.Name = "NewPersonCheckL1"
        Me.NewPersonCheckL1.Size = New System.Drawing.Size(130, 56)
        Me.NewPersonCheckL1.TabIndex = 0
        Me.TM.SettmBindableProperty(Me.NewPersonCheckL1, "")
        Me.TM.SettmColumnName(Me.NewPersonCheckL1, "")
        Me.TM.SettmDataFormatString(Me.NewPersonCheckL1, "")
        Me.TM.SettmDefaultValue(Me.NewPersonCheckL1, "")
        Me.TM.SettmGroupBy(Me.NewPersonCheckL1, "")
        Me.TM.SettmHaving(Me.NewPersonCheckL1, "")
        Me.TM.SettmNullValue(Me.NewPersonCheckL1, "")
        Me.TM.SettmSelectExpression(Me.NewPersonCheckL1, "")
        Me.NewPersonCheckL1.ValueMember = "id"
        '
        'ElreVexGroupControl13
        '
        Me.ElreVexGroupControl13.Controls.Add(Me.txtPersonDeletePass)
        Me.ElreVexGroupControl13.Controls.Add(Me.chkPersonUserPass)
        Me.ElreVexGroupControl13.Controls.Add(Me.chkPersonAllowDelete)
        Me.ElreVexGroupControl13.Location = New System.Drawing.Point(12, 431)
        Me.ElreVexGroupControl13.Name = "ElreVexGroupControl13"
        Me.ElreVexGroupControl13.Size = New System.Drawing.Size(435, 80)
        Me.ElreVexGroupControl13.TabIndex = 209
        Me.ElreVexGroupControl13.Text = "Brisanje osoba"
        Me.TM.SettmBindableProperty(Me.ElreVexGroupControl13, "")
        Me.TM.SettmColumnName(Me.ElreVexGroupControl13, "")
        Me.TM.SettmDataFormatString(Me.ElreVexGroupControl13, "")
        Me.TM.SettmDefaultValue(Me.ElreVexGroupControl13, "")
        Me.TM.SettmGroupBy(Me.ElreVexGroupControl13, "")
        Me.TM.SettmHaving(Me.ElreVexGroupControl13, "")
        Me.TM.SettmNullValue(Me.ElreVexGroupControl13, "")
        Me.TM.SettmSelectExpression(Me.ElreVexGroupControl13, "")
        '
        'txtPersonDeletePass
        '
        Me.txtPersonDeletePass.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPersonDeletePass.Location = New System.Drawing.Point(287, 50)
        Me.txtPersonDeletePass.Name = "txtPersonDeletePass"
        Me.txtPersonDeletePass.Properties.MaxLength = 20
        Me.txtPersonDeletePass.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(9679)
        Me.txtPersonDeletePass.Size = New System.Drawing.Size(132, 20)
        Me.txtPersonDeletePass.TabIndex = 33
        Me.TM.SettmBindableProperty(Me.txtPersonDeletePass, "")
        Me.TM.SettmColumnName(Me.txtPersonDeletePass, "delete_person_password")
        Me.TM.SettmDataFormatString(Me.txtPersonDeletePass, "")
        Me.TM.SettmDefaultValue(Me.txtPersonDeletePass, "")
        Me.TM.SettmGroupBy(Me.txtPersonDeletePass, "")
        Me.TM.SettmHaving(Me.txtPersonDeletePass, "")
        Me.TM.SettmNullValue(Me.txtPersonDeletePass, "")
        Me.TM.SettmSelectExpression(Me.txtPersonDeletePass, "")
        Me.TM.SettmUseInInsert(Me.txtPersonDeletePass, True)
        Me.TM.SettmUseInSelect(Me.txtPersonDeletePass, True)
        Me.TM.SettmUseInUpdate(Me.txtPersonDeletePass, True)
        '
        'chkPersonUserPass
        '
        Me.chkPersonUserPass.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkPersonUserPass.Location = New System.Drawing.Point(14, 50)
        Me.chkPersonUserPass.Name = "chkPersonUserPass"
        Me.chkPersonUserPass.Properties.Caption = "Prilikom brisanja osoba koristiti sigurnosnu šifru:"
        Me.chkPersonUserPass.Size = New System.Drawing.Size(267, 19)
        Me.chkPersonUserPass.TabIndex = 32
        Me.TM.SettmBindableProperty(Me.chkPersonUserPass, "EditValue")
        Me.TM.SettmColumnName(Me.chkPersonUserPass, "delete_person_pass_protected")
        Me.TM.SettmDataFormatString(Me.chkPersonUserPass, "")
        Me.TM.SettmDefaultValue(Me.chkPersonUserPass, "1")
        Me.TM.SettmGroupBy(Me.chkPersonUserPass, "")
        Me.TM.SettmHaving(Me.chkPersonUserPass, "")
        Me.TM.SettmNullValue(Me.chkPersonUserPass, "")
        Me.TM.SettmSelectExpression(Me.chkPersonUserPass, "")
        Me.TM.SettmUseInInsert(Me.chkPersonUserPass, True)
        Me.TM.SettmUseInSelect(Me.chkPersonUserPass, True)
        Me.TM.SettmUseInUpdate(Me.chkPersonUserPass, True)
        '
        'chkPersonAllowDelete
        '
        Me.chkPersonAllowDelete.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkPersonAllowDelete.Location = New System.Drawing.Point(14, 25)
        Me.chkPersonAllowDelete.Name = "chkPersonAllowDelete"
        Me.chkPersonAllowDelete.Properties.Caption = "Osobe se mogu brisati"
        Me.chkPersonAllowDelete.Size = New System.Drawing.Size(153, 19)
        Me.chkPersonAllowDelete.TabIndex = 31
        Me.TM.SettmBindableProperty(Me.chkPersonAllowDelete, "EditValue")
        Me.TM.SettmColumnName(Me.chkPersonAllowDelete, "delete_person")
        Me.TM.SettmDataFormatString(Me.chkPersonAllowDelete, "")
        Me.TM.SettmDefaultValue(Me.chkPersonAllowDelete, "")
        Me.TM.SettmGroupBy(Me.chkPersonAllowDelete, "")
        Me.TM.SettmHaving(Me.chkPersonAllowDelete, "")
        Me.TM.SettmNullValue(Me.chkPersonAllowDelete, "")
        Me.TM.SettmSelectExpression(Me.chkPersonAllowDelete, "")
        Me.TM.SettmUseInInsert(Me.chkPersonAllowDelete, True)
        Me.TM.SettmUseInSelect(Me.chkPersonAllowDelete, True)
        Me.TM.SettmUseInUpdate(Me.chkPersonAllowDelete, True)
        '
        'ElreVexGroupControl12
        '
        Me.ElreVexGroupControl12.Controls.Add(Me.txtCaseDeletePass)
        Me.ElreVexGroupControl12.Controls.Add(Me.chkCaseUserPass)
        Me.ElreVexGroupControl12.Controls.Add(Me.chkCaseAllowDelete)
        Me.ElreVexGroupControl12.Location = New System.Drawing.Point(12, 345)
        Me.ElreVexGroupControl12.Name = "ElreVexGroupControl12"
        Me.ElreVexGroupControl12.Size = New System.Drawing.Size(435, 80)
        Me.ElreVexGroupControl12.TabIndex = 209
        Me.ElreVexGroupControl12.Text = "Brisanje predmeta"
        Me.TM.SettmBindableProperty(Me.ElreVexGroupControl12, "")
        Me.TM.SettmColumnName(Me.ElreVexGroupControl12, "")
        Me.TM.SettmDataFormatString(Me.ElreVexGroupControl12, "")
        Me.TM.SettmDefaultValue(Me.ElreVexGroupControl12, "")
        Me.TM.SettmGroupBy(Me.ElreVexGroupControl12, "")
        Me.TM.SettmHaving(Me.ElreVexGroupControl12, "")
        Me.TM.SettmNullValue(Me.ElreVexGroupControl12, "")
        Me.TM.SettmSelectExpression(Me.ElreVexGroupControl12, "")
        '
        'txtCaseDeletePass
        '
        Me.txtCaseDeletePass.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCaseDeletePass.Location = New System.Drawing.Point(287, 50)
        Me.txtCaseDeletePass.Name = "txtCaseDeletePass"
        Me.txtCaseDeletePass.Properties.MaxLength = 20
        Me.txtCaseDeletePass.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(9679)
        Me.txtCaseDeletePass.Size = New System.Drawing.Size(132, 20)
        Me.txtCaseDeletePass.TabIndex = 23
        Me.TM.SettmBindableProperty(Me.txtCaseDeletePass, "")
        Me.TM.SettmColumnName(Me.txtCaseDeletePass, "delete_case_password")
        Me.TM.SettmDataFormatString(Me.txtCaseDeletePass, "")
        Me.TM.SettmDefaultValue(Me.txtCaseDeletePass, "")
        Me.TM.SettmGroupBy(Me.txtCaseDeletePass, "")
        Me.TM.SettmHaving(Me.txtCaseDeletePass, "")
        Me.TM.SettmNullValue(Me.txtCaseDeletePass, "")
        Me.TM.SettmSelectExpression(Me.txtCaseDeletePass, "")
        Me.TM.SettmUseInInsert(Me.txtCaseDeletePass, True)
        Me.TM.SettmUseInSelect(Me.txtCaseDeletePass, True)
        Me.TM.SettmUseInUpdate(Me.txtCaseDeletePass, True)
        '
        'chkCaseUserPass
        '
        Me.chkCaseUserPass.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkCaseUserPass.Location = New System.Drawing.Point(14, 50)
        Me.chkCaseUserPass.Name = "chkCaseUserPass"
        Me.chkCaseUserPass.Properties.Caption = "Prilikom brisanja predmeta koristiti sigurnosnu šifru:"
        Me.chkCaseUserPass.Size = New System.Drawing.Size(267, 19)
        Me.chkCaseUserPass.TabIndex = 22
        Me.TM.SettmBindableProperty(Me.chkCaseUserPass, "EditValue")
        Me.TM.SettmColumnName(Me.chkCaseUserPass, "delete_case_pass_protected")
        Me.TM.SettmDataFormatString(Me.chkCaseUserPass, "")
        Me.TM.SettmDefaultValue(Me.chkCaseUserPass, "1")
        Me.TM.SettmGroupBy(Me.chkCaseUserPass, "")
        Me.TM.SettmHaving(Me.chkCaseUserPass, "")
        Me.TM.SettmNullValue(Me.chkCaseUserPass, "")
        Me.TM.SettmSelectExpression(Me.chkCaseUserPass, "")
        Me.TM.SettmUseInInsert(Me.chkCaseUserPass, True)
        Me.TM.SettmUseInSelect(Me.chkCaseUserPass, True)
        Me.TM.SettmUseInUpdate(Me.chkCaseUserPass, True)
        '
        'chkCaseAllowDelete
        '
        Me.chkCaseAllowDelete.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkCaseAllowDelete.Location = New System.Drawing.Point(14, 25)
        Me.chkCaseAllowDelete.Name = "chkCaseAllowDelete"
        Me.chkCaseAllowDelete.Properties.Caption = "Predmeti se mogu brisati"
        Me.chkCaseAllowDelete.Size = New System.Drawing.Size(153, 19)
        Me.chkCaseAllowDelete.TabIndex = 21
        Me.TM.SettmBindableProperty(Me.chkCaseAllowDelete, "EditValue")
        Me.TM.SettmColumnName(Me.chkCaseAllowDelete, "delete_case")
        Me.TM.SettmDataFormatString(Me.chkCaseAllowDelete, "")
        Me.TM.SettmDefaultValue(Me.chkCaseAllowDelete, "")
        Me.TM.SettmGroupBy(Me.chkCaseAllowDelete, "")
        Me.TM.SettmHaving(Me.chkCaseAllowDelete, "")
        Me.TM.SettmNullValue(Me.chkCaseAllowDelete, "")
        Me.TM.SettmSelectExpression(Me.chkCaseAllowDelete, "")
        Me.TM.SettmUseInInsert(Me.chkCaseAllowDelete, True)
        Me.TM.SettmUseInSelect(Me.chkCaseAllowDelete, True)
        Me.TM.SettmUseInUpdate(Me.chkCaseAllowDelete, True)
        '
        'groupDeleteProject
        '
        Me.groupDeleteProject.Controls.Add(Me.txtProjectDeletePass)
        Me.groupDeleteProject.Controls.Add(Me.chkProjectUserPass)
        Me.groupDeleteProject.Controls.Add(Me.chkProjectAllowDelete)
        Me.groupDeleteProject.Location = New System.Drawing.Point(12, 259)
        Me.groupDeleteProject.Name = "groupDeleteProject"
        Me.groupDeleteProject.Size = New System.Drawing.Size(435, 80)
        Me.groupDeleteProject.TabIndex = 209
        Me.groupDeleteProject.Text = "Brisanje projekata"
        Me.TM.SettmBindableProperty(Me.groupDeleteProject, "")
        Me.TM.SettmColumnName(Me.groupDeleteProject, "")
        Me.TM.SettmDataFormatString(Me.groupDeleteProject, "")
        Me.TM.SettmDefaultValue(Me.groupDeleteProject, "")
        Me.TM.SettmGroupBy(Me.groupDeleteProject, "")
        Me.TM.SettmHaving(Me.groupDeleteProject, "")
        Me.TM.SettmNullValue(Me.groupDeleteProject, "")
        Me.TM.SettmSelectExpression(Me.groupDeleteProject, "")
        '
        'txtProjectDeletePass
        '
        Me.txtProjectDeletePass.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtProjectDeletePass.Location = New System.Drawing.Point(287, 50)
        Me.txtProjectDeletePass.Name = "txtProjectDeletePass"
        Me.txtProjectDeletePass.Properties.MaxLength = 20
        Me.txtProjectDeletePass.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(9679)
        Me.txtProjectDeletePass.Size = New System.Drawing.Size(132, 20)
        Me.txtProjectDeletePass.TabIndex = 13
        Me.TM.SettmBindableProperty(Me.txtProjectDeletePass, "EditValue")
        Me.TM.SettmColumnName(Me.txtProjectDeletePass, "delete_project_password")
        Me.TM.SettmDataFormatString(Me.txtProjectDeletePass, "")
        Me.TM.SettmDefaultValue(Me.txtProjectDeletePass, "")
        Me.TM.SettmGroupBy(Me.txtProjectDeletePass, "")
        Me.TM.SettmHaving(Me.txtProjectDeletePass, "")
        Me.TM.SettmNullValue(Me.txtProjectDeletePass, "")
        Me.TM.SettmSelectExpression(Me.txtProjectDeletePass, "")
        Me.TM.SettmUseInInsert(Me.txtProjectDeletePass, True)
        Me.TM.SettmUseInSelect(Me.txtProjectDeletePass, True)
        Me.TM.SettmUseInUpdate(Me.txtProjectDeletePass, True)
        '
        'chkProjectUserPass
        '
        Me.chkProjectUserPass.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkProjectUserPass.Location = New System.Drawing.Point(14, 50)
        Me.chkProjectUserPass.Name = "chkProjectUserPass"
        Me.chkProjectUserPass.Properties.Caption = "Prilikom brisanja projekta koristiti sigurnosnu šifru:"
        Me.chkProjectUserPass.Size = New System.Drawing.Size(267, 19)
        Me.chkProjectUserPass.TabIndex = 12
        Me.TM.SettmBindableProperty(Me.chkProjectUserPass, "EditValue")
        Me.TM.SettmColumnName(Me.chkProjectUserPass, "delete_project_pass_protected")
        Me.TM.SettmDataFormatString(Me.chkProjectUserPass, "")
        Me.TM.SettmDefaultValue(Me.chkProjectUserPass, "1")
        Me.TM.SettmGroupBy(Me.chkProjectUserPass, "")
        Me.TM.SettmHaving(Me.chkProjectUserPass, "")
        Me.TM.SettmNullValue(Me.chkProjectUserPass, "")
        Me.TM.SettmSelectExpression(Me.chkProjectUserPass, "")
        Me.TM.SettmUseInInsert(Me.chkProjectUserPass, True)
        Me.TM.SettmUseInSelect(Me.chkProjectUserPass, True)
        Me.TM.SettmUseInUpdate(Me.chkProjectUserPass, True)
        '
        'chkProjectAllowDelete
        '
        Me.chkProjectAllowDelete.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkProjectAllowDelete.Location = New System.Drawing.Point(14, 25)
        Me.chkProjectAllowDelete.Name = "chkProjectAllowDelete"
        Me.chkProjectAllowDelete.Properties.Caption = "Projekti se mogu brisati"
        Me.chkProjectAllowDelete.Size = New System.Drawing.Size(153, 19)
        Me.chkProjectAllowDelete.TabIndex = 11
        Me.TM.SettmBindableProperty(Me.chkProjectAllowDelete, "EditValue")
        Me.TM.SettmColumnName(Me.chkProjectAllowDelete, "delete_project")
        Me.TM.SettmDataFormatString(Me.chkProjectAllowDelete, "")
        Me.TM.SettmDefaultValue(Me.chkProjectAllowDelete, "1")
        Me.TM.SettmGroupBy(Me.chkProjectAllowDelete, "")
        Me.TM.SettmHaving(Me.chkProjectAllowDelete, "")
        Me.TM.SettmNullValue(Me.chkProjectAllowDelete, "")
        Me.TM.SettmSelectExpression(Me.chkProjectAllowDelete, "")
        Me.TM.SettmUseInInsert(Me.chkProjectAllowDelete, True)
        Me.TM.SettmUseInSelect(Me.chkProjectAllowDelete, True)
        Me.TM.SettmUseInUpdate(Me.chkProjectAllowDelete, True)
        '
        'PageFinance
        '
        Me.PageFinance.Controls.Add(Me.PanelFinance)
        Me.PageFinance.Name = "PageFinance"
        Me.PageFinance.Size = New System.Drawing.Size(1051, 747)
        Me.PageFinance.Text = "Financije"
        Me.TM.SettmBindableProperty(Me.PageFinance, "")
        Me.TM.SettmColumnName(Me.PageFinance, "")
        Me.TM.SettmDataFormatString(Me.PageFinance, "")
        Me.TM.SettmDefaultValue(Me.PageFinance, "")
        Me.TM.SettmGroupBy(Me.PageFinance, "")
        Me.TM.SettmHaving(Me.PageFinance, "")
        Me.TM.SettmNullValue(Me.PageFinance, "")
        Me.TM.SettmSelectExpression(Me.PageFinance, "")
        '
        'PanelFinance
        '
        Me.PanelFinance.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PanelFinance.Appearance.Options.UseBackColor = True
        Me.PanelFinance.Controls.Add(Me.GroupControl1)
        Me.PanelFinance.Controls.Add(Me.ElreVexGroupControl18)
        Me.PanelFinance.Controls.Add(Me.ElreVexGroupControl6)
        Me.PanelFinance.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelFinance.Location = New System.Drawing.Point(0, 0)
        Me.PanelFinance.Name = "PanelFinance"
        Me.PanelFinance.Size = New System.Drawing.Size(1051, 747)
        Me.PanelFinance.TabIndex = 346
        Me.TM.SettmBindableProperty(Me.PanelFinance, "")
        Me.TM.SettmColumnName(Me.PanelFinance, "")
        Me.TM.SettmDataFormatString(Me.PanelFinance, "")
        Me.TM.SettmDefaultValue(Me.PanelFinance, "")
        Me.TM.SettmGroupBy(Me.PanelFinance, "")
        Me.TM.SettmHaving(Me.PanelFinance, "")
        Me.TM.SettmNullValue(Me.PanelFinance, "")
        Me.TM.SettmSelectExpression(Me.PanelFinance, "")
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.DocumentNumberPatternChooser)
        Me.GroupControl1.Controls.Add(Me.DocumentNumberPattern)
        Me.GroupControl1.Controls.Add(Me.ElreVexSpaceLabel55)
        Me.GroupControl1.Location = New System.Drawing.Point(12, 371)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(519, 62)
        Me.GroupControl1.TabIndex = 204
        Me.GroupControl1.Text = "Brojač dokumenata"
        Me.TM.SettmBindableProperty(Me.GroupControl1, "")
        Me.TM.SettmColumnName(Me.GroupControl1, "")
        Me.TM.SettmDataFormatString(Me.GroupControl1, "")
        Me.TM.SettmDefaultValue(Me.GroupControl1, "")
        Me.TM.SettmGroupBy(Me.GroupControl1, "")
        Me.TM.SettmHaving(Me.GroupControl1, "")
        Me.TM.SettmNullValue(Me.GroupControl1, "")
        Me.TM.SettmSelectExpression(Me.GroupControl1, "")
        '
        'DocumentNumberPatternChooser
        '
        Me.DocumentNumberPatternChooser.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DocumentNumberPatternChooser.Location = New System.Drawing.Point(447, 30)
        Me.DocumentNumberPatternChooser.Name = "DocumentNumberPatternChooser"
        Me.DocumentNumberPatternChooser.Size = New System.Drawing.Size(56, 20)
        Me.DocumentNumberPatternChooser.TabIndex = 13
        Me.DocumentNumberPatternChooser.TabStop = False
        Me.DocumentNumberPatternChooser.Text = "<- Dodaj"
        Me.TM.SettmBindableProperty(Me.DocumentNumberPatternChooser, "")
        Me.TM.SettmColumnName(Me.DocumentNumberPatternChooser, "")
        Me.TM.SettmDataFormatString(Me.DocumentNumberPatternChooser, "")
        Me.TM.SettmDefaultValue(Me.DocumentNumberPatternChooser, "")
        Me.TM.SettmGroupBy(Me.DocumentNumberPatternChooser, "")
        Me.TM.SettmHaving(Me.DocumentNumberPatternChooser, "")
        Me.TM.SettmNullValue(Me.DocumentNumberPatternChooser, "")
        Me.TM.SettmSelectExpression(Me.DocumentNumberPatternChooser, "")
        '
        'DocumentNumberPattern
        '
        Me.DocumentNumberPattern.Location = New System.Drawing.Point(203, 30)
        Me.DocumentNumberPattern.MenuManager = Me.BM
        Me.DocumentNumberPattern.Name = "DocumentNumberPattern"
        Me.DocumentNumberPattern.Properties.MaxLength = 50
        Me.DocumentNumberPattern.Size = New System.Drawing.Size(238, 20)
        Me.DocumentNumberPattern.TabIndex = 12
        Me.TM.SettmBindableProperty(Me.DocumentNumberPattern, "EditValue")
        Me.TM.SettmColumnName(Me.DocumentNumberPattern, "document_number_pattern")
        Me.TM.SettmDataFormatString(Me.DocumentNumberPattern, "")
        Me.TM.SettmDefaultValue(Me.DocumentNumberPattern, "")
        Me.TM.SettmGroupBy(Me.DocumentNumberPattern, "")
        Me.TM.SettmHaving(Me.DocumentNumberPattern, "")
        Me.TM.SettmNullValue(Me.DocumentNumberPattern, "")
        Me.TM.SettmSelectExpression(Me.DocumentNumberPattern, "")
        Me.TM.SettmUseInInsert(Me.DocumentNumberPattern, True)
        Me.TM.SettmUseInSelect(Me.DocumentNumberPattern, True)
        Me.TM.SettmUseInUpdate(Me.DocumentNumberPattern, True)
        '
        'ElreVexSpaceLabel55
        '
        Me.ElreVexSpaceLabel55.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel55.FillEmptySpace = True
        Me.ElreVexSpaceLabel55.Location = New System.Drawing.Point(14, 34)
        Me.ElreVexSpaceLabel55.Name = "ElreVexSpaceLabel55"
        Me.ElreVexSpaceLabel55.Size = New System.Drawing.Size(183, 13)
        Me.ElreVexSpaceLabel55.TabIndex = 7
        Me.ElreVexSpaceLabel55.Text = "Izgled broja dokumenta"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel55, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel55, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel55, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel55, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel55, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel55, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel55, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel55, "")
        '
        'ElreVexGroupControl18
        '
        Me.ElreVexGroupControl18.Controls.Add(Me.InvoiceReferenceNumberPatternChooser)
        Me.ElreVexGroupControl18.Controls.Add(Me.InvoiceNumberPatternChooser)
        Me.ElreVexGroupControl18.Controls.Add(Me.InvoiceCounterType)
        Me.ElreVexGroupControl18.Controls.Add(Me.InvoiceDefaultBusinessSpace)
        Me.ElreVexGroupControl18.Controls.Add(Me.InvoiceDefaultPaymentDevice)
        Me.ElreVexGroupControl18.Controls.Add(Me.InvoiceDefaultPaymentType)
        Me.ElreVexGroupControl18.Controls.Add(Me.InvoiceReferenceNumberPattern)
        Me.ElreVexGroupControl18.Controls.Add(Me.InvoiceNumberPattern)
        Me.ElreVexGroupControl18.Controls.Add(Me.ElreVexSpaceLabel58)
        Me.ElreVexGroupControl18.Controls.Add(Me.ElreVexSpaceLabel57)
        Me.ElreVexGroupControl18.Controls.Add(Me.ElreVexSpaceLabel56)
        Me.ElreVexGroupControl18.Controls.Add(Me.ElreVexSpaceLabel54)
        Me.ElreVexGroupControl18.Controls.Add(Me.ElreVexSpaceLabel53)
        Me.ElreVexGroupControl18.Controls.Add(Me.ElreVexSpaceLabel59)
        Me.ElreVexGroupControl18.Location = New System.Drawing.Point(12, 174)
        Me.ElreVexGroupControl18.Name = "ElreVexGroupControl18"
        Me.ElreVexGroupControl18.Size = New System.Drawing.Size(519, 191)
        Me.ElreVexGroupControl18.TabIndex = 203
        Me.ElreVexGroupControl18.Text = "Fakturiranje"
        Me.TM.SettmBindableProperty(Me.ElreVexGroupControl18, "")
        Me.TM.SettmColumnName(Me.ElreVexGroupControl18, "")
        Me.TM.SettmDataFormatString(Me.ElreVexGroupControl18, "")
        Me.TM.SettmDefaultValue(Me.ElreVexGroupControl18, "")
        Me.TM.SettmGroupBy(Me.ElreVexGroupControl18, "")
        Me.TM.SettmHaving(Me.ElreVexGroupControl18, "")
        Me.TM.SettmNullValue(Me.ElreVexGroupControl18, "")
        Me.TM.SettmSelectExpression(Me.ElreVexGroupControl18, "")
        '
        'InvoiceReferenceNumberPatternChooser
        '
        Me.InvoiceReferenceNumberPatternChooser.Cursor = System.Windows.Forms.Cursors.Hand
        Me.InvoiceReferenceNumberPatternChooser.Location = New System.Drawing.Point(447, 82)
        Me.InvoiceReferenceNumberPatternChooser.Name = "InvoiceReferenceNumberPatternChooser"
        Me.InvoiceReferenceNumberPatternChooser.Size = New System.Drawing.Size(56, 20)
        Me.InvoiceReferenceNumberPatternChooser.TabIndex = 8
        Me.InvoiceReferenceNumberPatternChooser.Text = "<- Dodaj"
        Me.TM.SettmBindableProperty(Me.InvoiceReferenceNumberPatternChooser, "")
        Me.TM.SettmColumnName(Me.InvoiceReferenceNumberPatternChooser, "")
        Me.TM.SettmDataFormatString(Me.InvoiceReferenceNumberPatternChooser, "")
        Me.TM.SettmDefaultValue(Me.InvoiceReferenceNumberPatternChooser, "")
        Me.TM.SettmGroupBy(Me.InvoiceReferenceNumberPatternChooser, "")
        Me.TM.SettmHaving(Me.InvoiceReferenceNumberPatternChooser, "")
        Me.TM.SettmNullValue(Me.InvoiceReferenceNumberPatternChooser, "")
        Me.TM.SettmSelectExpression(Me.InvoiceReferenceNumberPatternChooser, "")
        '
        'InvoiceNumberPatternChooser
        '
        Me.InvoiceNumberPatternChooser.Cursor = System.Windows.Forms.Cursors.Hand
        Me.InvoiceNumberPatternChooser.Location = New System.Drawing.Point(447, 56)
        Me.InvoiceNumberPatternChooser.Name = "InvoiceNumberPatternChooser"
        Me.InvoiceNumberPatternChooser.Size = New System.Drawing.Size(56, 20)
        Me.InvoiceNumberPatternChooser.TabIndex = 6
        Me.InvoiceNumberPatternChooser.Text = "<- Dodaj"
        Me.TM.SettmBindableProperty(Me.InvoiceNumberPatternChooser, "")
        Me.TM.SettmColumnName(Me.InvoiceNumberPatternChooser, "")
        Me.TM.SettmDataFormatString(Me.InvoiceNumberPatternChooser, "")
        Me.TM.SettmDefaultValue(Me.InvoiceNumberPatternChooser, "")
        Me.TM.SettmGroupBy(Me.InvoiceNumberPatternChooser, "")
        Me.TM.SettmHaving(Me.InvoiceNumberPatternChooser, "")
        Me.TM.SettmNullValue(Me.InvoiceNumberPatternChooser, "")
        Me.TM.SettmSelectExpression(Me.InvoiceNumberPatternChooser, "")
        '
        'InvoiceCounterType
        '
        Me.InvoiceCounterType.Location = New System.Drawing.Point(203, 30)
        Me.InvoiceCounterType.MenuManager = Me.BM
        Me.InvoiceCounterType.Name = "InvoiceCounterType"
        Me.InvoiceCounterType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.InvoiceCounterType.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("code", "Oznaka", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Default), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("name", "Naziv")})
        Me.InvoiceCounterType.Properties.DisplayMember = "name"
        Me.InvoiceCounterType.Properties.DropDownRows = 2
        Me.InvoiceCounterType.Properties.NullText = ""
        Me.InvoiceCounterType.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.InvoiceCounterType.Properties.ShowFooter = False
        Me.InvoiceCounterType.Properties.ShowHeader = False
        Me.InvoiceCounterType.Properties.ValueMember = "code"
        Me.InvoiceCounterType.Size = New System.Drawing.Size(300, 20)
        Me.InvoiceCounterType.TabIndex = 4
        Me.TM.SettmBindableProperty(Me.InvoiceCounterType, "EditValue")
        Me.TM.SettmColumnName(Me.InvoiceCounterType, "invoice_counter_type")
        Me.TM.SettmDataFormatString(Me.InvoiceCounterType, "")
        Me.TM.SettmDefaultValue(Me.InvoiceCounterType, "")
        Me.TM.SettmGroupBy(Me.InvoiceCounterType, "")
        Me.TM.SettmHaving(Me.InvoiceCounterType, "")
        Me.TM.SettmNullValue(Me.InvoiceCounterType, "")
        Me.TM.SettmSelectExpression(Me.InvoiceCounterType, "")
        Me.TM.SettmUseInInsert(Me.InvoiceCounterType, True)
        Me.TM.SettmUseInSelect(Me.InvoiceCounterType, True)
        Me.TM.SettmUseInUpdate(Me.InvoiceCounterType, True)
        '
        'InvoiceDefaultBusinessSpace
        '
        Me.InvoiceDefaultBusinessSpace.CentryAddNewAllowed = False
        Me.InvoiceDefaultBusinessSpace.CentryAutoFetchDataOnPopup = True
        Me.InvoiceDefaultBusinessSpace.CentryDataObjectType = Centry.mdlEnumerators.DataObjectType.BusinessSpace
        Me.InvoiceDefaultBusinessSpace.CentryEnabledEntry = True
        Me.InvoiceDefaultBusinessSpace.CentryEnabledFinder = True
        Me.InvoiceDefaultBusinessSpace.CentryReadOnly = False
        Me.InvoiceDefaultBusinessSpace.CentryReadOnlyShowLabel = False
        Me.InvoiceDefaultBusinessSpace.CentryRemoveAllowed = True
        Me.InvoiceDefaultBusinessSpace.CentryShowOnlyButton = False
        Me.InvoiceDefaultBusinessSpace.CentryWhere = ""
        Me.InvoiceDefaultBusinessSpace.ID = Nothing
        Me.InvoiceDefaultBusinessSpace.IDArray = CType(resources.GetObject("InvoiceDefaultBusinessSpace.IDArray"), System.Collections.Generic.List(Of Long))
        Me.InvoiceDefaultBusinessSpace.Location = New System.Drawing.Point(203, 160)
        Me.InvoiceDefaultBusinessSpace.MultiSelect = False
        Me.InvoiceDefaultBusinessSpace.Name = "InvoiceDefaultBusinessSpace"
        Me.InvoiceDefaultBusinessSpace.Size = New System.Drawing.Size(300, 20)
        Me.InvoiceDefaultBusinessSpace.TabIndex = 11
        Me.TM.SettmBindableProperty(Me.InvoiceDefaultBusinessSpace, "ID")
        Me.TM.SettmColumnName(Me.InvoiceDefaultBusinessSpace, "invoice_default_business_space_id")
        Me.TM.SettmDataFormatString(Me.InvoiceDefaultBusinessSpace, "")
        Me.TM.SettmDataFormatting(Me.InvoiceDefaultBusinessSpace, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        Me.TM.SettmDefaultValue(Me.InvoiceDefaultBusinessSpace, "")
        Me.TM.SettmGroupBy(Me.InvoiceDefaultBusinessSpace, "")
        Me.TM.SettmHaving(Me.InvoiceDefaultBusinessSpace, "")
        Me.TM.SettmNullValue(Me.InvoiceDefaultBusinessSpace, "")
        Me.TM.SettmSelectExpression(Me.InvoiceDefaultBusinessSpace, "")
        Me.TM.SettmUseInInsert(Me.InvoiceDefaultBusinessSpace, True)
        Me.TM.SettmUseInSelect(Me.InvoiceDefaultBusinessSpace, True)
        Me.TM.SettmUseInUpdate(Me.InvoiceDefaultBusinessSpace, True)
        '
        'InvoiceDefaultPaymentDevice
        '
        Me.InvoiceDefaultPaymentDevice.CentryAddNewAllowed = False
        Me.InvoiceDefaultPaymentDevice.CentryAutoFetchDataOnPopup = True
        Me.InvoiceDefaultPaymentDevice.CentryDataObjectType = Centry.mdlEnumerators.DataObjectType.PaymentDevice
        Me.InvoiceDefaultPaymentDevice.CentryEnabledEntry = True
        Me.InvoiceDefaultPaymentDevice.CentryEnabledFinder = True
        Me.InvoiceDefaultPaymentDevice.CentryReadOnly = False
        Me.InvoiceDefaultPaymentDevice.CentryReadOnlyShowLabel = False
        Me.InvoiceDefaultPaymentDevice.CentryRemoveAllowed = True
        Me.InvoiceDefaultPaymentDevice.CentryShowOnlyButton = False
        Me.InvoiceDefaultPaymentDevice.CentryWhere = ""
        Me.InvoiceDefaultPaymentDevice.ID = Nothing
        Me.InvoiceDefaultPaymentDevice.IDArray = CType(resources.GetObject("InvoiceDefaultPaymentDevice.IDArray"), System.Collections.Generic.List(Of Long))
        Me.InvoiceDefaultPaymentDevice.Location = New System.Drawing.Point(203, 134)
        Me.InvoiceDefaultPaymentDevice.MultiSelect = False
        Me.InvoiceDefaultPaymentDevice.Name = "InvoiceDefaultPaymentDevice"
        Me.InvoiceDefaultPaymentDevice.Size = New System.Drawing.Size(300, 20)
        Me.InvoiceDefaultPaymentDevice.TabIndex = 10
        Me.TM.SettmBindableProperty(Me.InvoiceDefaultPaymentDevice, "ID")
        Me.TM.SettmColumnName(Me.InvoiceDefaultPaymentDevice, "invoice_default_payment_device_id")
        Me.TM.SettmDataFormatString(Me.InvoiceDefaultPaymentDevice, "")
        Me.TM.SettmDataFormatting(Me.InvoiceDefaultPaymentDevice, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        Me.TM.SettmDefaultValue(Me.InvoiceDefaultPaymentDevice, "")
        Me.TM.SettmGroupBy(Me.InvoiceDefaultPaymentDevice, "")
        Me.TM.SettmHaving(Me.InvoiceDefaultPaymentDevice, "")
        Me.TM.SettmNullValue(Me.InvoiceDefaultPaymentDevice, "")
        Me.TM.SettmSelectExpression(Me.InvoiceDefaultPaymentDevice, "")
        Me.TM.SettmUseInInsert(Me.InvoiceDefaultPaymentDevice, True)
        Me.TM.SettmUseInSelect(Me.InvoiceDefaultPaymentDevice, True)
        Me.TM.SettmUseInUpdate(Me.InvoiceDefaultPaymentDevice, True)
        '
        'InvoiceDefaultPaymentType
        '
        Me.InvoiceDefaultPaymentType.CentryAddNewAllowed = False
        Me.InvoiceDefaultPaymentType.CentryAutoFetchDataOnPopup = True
        Me.InvoiceDefaultPaymentType.CentryDataObjectType = Centry.mdlEnumerators.DataObjectType.PaymentType
        Me.InvoiceDefaultPaymentType.CentryEnabledEntry = True
        Me.InvoiceDefaultPaymentType.CentryEnabledFinder = True
        Me.InvoiceDefaultPaymentType.CentryReadOnly = False
        Me.InvoiceDefaultPaymentType.CentryReadOnlyShowLabel = False
        Me.InvoiceDefaultPaymentType.CentryRemoveAllowed = True
        Me.InvoiceDefaultPaymentType.CentryShowOnlyButton = False
        Me.InvoiceDefaultPaymentType.CentryWhere = ""
        Me.InvoiceDefaultPaymentType.ID = Nothing
        Me.InvoiceDefaultPaymentType.IDArray = CType(resources.GetObject("InvoiceDefaultPaymentType.IDArray"), System.Collections.Generic.List(Of Long))
        Me.InvoiceDefaultPaymentType.Location = New System.Drawing.Point(203, 108)
        Me.InvoiceDefaultPaymentType.MultiSelect = False
        Me.InvoiceDefaultPaymentType.Name = "InvoiceDefaultPaymentType"
        Me.InvoiceDefaultPaymentType.Size = New System.Drawing.Size(300, 20)
        Me.InvoiceDefaultPaymentType.TabIndex = 9
        Me.TM.SettmBindableProperty(Me.InvoiceDefaultPaymentType, "ID")
        Me.TM.SettmColumnName(Me.InvoiceDefaultPaymentType, "invoice_default_payment_type_id")
        Me.TM.SettmDataFormatString(Me.InvoiceDefaultPaymentType, "")
        Me.TM.SettmDataFormatting(Me.InvoiceDefaultPaymentType, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        Me.TM.SettmDefaultValue(Me.InvoiceDefaultPaymentType, "")
        Me.TM.SettmGroupBy(Me.InvoiceDefaultPaymentType, "")
        Me.TM.SettmHaving(Me.InvoiceDefaultPaymentType, "")
        Me.TM.SettmNullValue(Me.InvoiceDefaultPaymentType, "")
        Me.TM.SettmSelectExpression(Me.InvoiceDefaultPaymentType, "")
        Me.TM.SettmUseInInsert(Me.InvoiceDefaultPaymentType, True)
        Me.TM.SettmUseInSelect(Me.InvoiceDefaultPaymentType, True)
        Me.TM.SettmUseInUpdate(Me.InvoiceDefaultPaymentType, True)
        '
        'InvoiceReferenceNumberPattern
        '
        Me.InvoiceReferenceNumberPattern.Location = New System.Drawing.Point(203, 82)
        Me.InvoiceReferenceNumberPattern.MenuManager = Me.BM
        Me.InvoiceReferenceNumberPattern.Name = "InvoiceReferenceNumberPattern"
        Me.InvoiceReferenceNumberPattern.Properties.MaxLength = 50
        Me.InvoiceReferenceNumberPattern.Size = New System.Drawing.Size(238, 20)
        Me.InvoiceReferenceNumberPattern.TabIndex = 7
        Me.TM.SettmBindableProperty(Me.InvoiceReferenceNumberPattern, "EditValue")
        Me.TM.SettmColumnName(Me.InvoiceReferenceNumberPattern, "invoice_reference_number_pattern")
        Me.TM.SettmDataFormatString(Me.InvoiceReferenceNumberPattern, "")
        Me.TM.SettmDefaultValue(Me.InvoiceReferenceNumberPattern, "")
        Me.TM.SettmGroupBy(Me.InvoiceReferenceNumberPattern, "")
        Me.TM.SettmHaving(Me.InvoiceReferenceNumberPattern, "")
        Me.TM.SettmNullValue(Me.InvoiceReferenceNumberPattern, "")
        Me.TM.SettmSelectExpression(Me.InvoiceReferenceNumberPattern, "")
        Me.TM.SettmUseInInsert(Me.InvoiceReferenceNumberPattern, True)
        Me.TM.SettmUseInSelect(Me.InvoiceReferenceNumberPattern, True)
        Me.TM.SettmUseInUpdate(Me.InvoiceReferenceNumberPattern, True)
        '
        'InvoiceNumberPattern
        '
        Me.InvoiceNumberPattern.Location = New System.Drawing.Point(203, 56)
        Me.InvoiceNumberPattern.MenuManager = Me.BM
        Me.InvoiceNumberPattern.Name = "InvoiceNumberPattern"
        Me.InvoiceNumberPattern.Properties.MaxLength = 50
    End Sub

End Class
