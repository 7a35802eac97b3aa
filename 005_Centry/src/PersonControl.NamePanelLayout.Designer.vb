Partial Class PersonControl
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim SuperToolTip97 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem97 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem97 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip98 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem98 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem98 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip99 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem99 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem99 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.IdNumber.Size = New System.Drawing.Size(250, 13)
        Me.IdNumber.TabIndex = 0
        Me.IdNumber.Text = "---"
        Me.TM.SettmBindableProperty(Me.IdNumber, "")
        Me.TM.SettmColumnName(Me.IdNumber, "id_number")
        Me.TM.SettmDataFormatString(Me.IdNumber, "")
        Me.TM.SettmDefaultValue(Me.IdNumber, "")
        Me.TM.SettmGroupBy(Me.IdNumber, "")
        Me.TM.SettmHaving(Me.IdNumber, "")
        Me.TM.SettmNullValue(Me.IdNumber, "")
        Me.TM.SettmSelectExpression(Me.IdNumber, "")
        Me.TM.SettmUseInSelect(Me.IdNumber, True)
        '
        'ResidenceAddress
        '
        Me.ResidenceAddress.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ResidenceAddress.AutoEllipsis = True
        Me.ResidenceAddress.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ResidenceAddress.Location = New System.Drawing.Point(132, 123)
        Me.ResidenceAddress.Name = "ResidenceAddress"
        Me.ResidenceAddress.Size = New System.Drawing.Size(250, 13)
        Me.ResidenceAddress.TabIndex = 0
        Me.ResidenceAddress.Text = "---"
        Me.TM.SettmBindableProperty(Me.ResidenceAddress, "")
        Me.TM.SettmColumnName(Me.ResidenceAddress, "residence_address")
        Me.TM.SettmDataFormatString(Me.ResidenceAddress, "")
        Me.TM.SettmDefaultValue(Me.ResidenceAddress, "")
        Me.TM.SettmGroupBy(Me.ResidenceAddress, "")
        Me.TM.SettmHaving(Me.ResidenceAddress, "")
        Me.TM.SettmNullValue(Me.ResidenceAddress, "")
        Me.TM.SettmSelectExpression(Me.ResidenceAddress, "")
        Me.TM.SettmUseInSelect(Me.ResidenceAddress, True)
        '
        'IdNumber2
        '
        Me.IdNumber2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.IdNumber2.AutoEllipsis = True
        Me.IdNumber2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.IdNumber2.Location = New System.Drawing.Point(132, 29)
        Me.IdNumber2.Name = "IdNumber2"
        Me.IdNumber2.Size = New System.Drawing.Size(250, 13)
        Me.IdNumber2.TabIndex = 0
        Me.IdNumber2.Text = "---"
        Me.TM.SettmBindableProperty(Me.IdNumber2, "")
        Me.TM.SettmColumnName(Me.IdNumber2, "id_number2")
        Me.TM.SettmDataFormatString(Me.IdNumber2, "")
        Me.TM.SettmDefaultValue(Me.IdNumber2, "")
        Me.TM.SettmGroupBy(Me.IdNumber2, "")
        Me.TM.SettmHaving(Me.IdNumber2, "")
        Me.TM.SettmNullValue(Me.IdNumber2, "")
        Me.TM.SettmSelectExpression(Me.IdNumber2, "")
        Me.TM.SettmUseInSelect(Me.IdNumber2, True)
        '
        'Address
        '
        Me.Address.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Address.AutoEllipsis = True
        Me.Address.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Address.Location = New System.Drawing.Point(132, 75)
        Me.Address.Name = "Address"
        Me.Address.Size = New System.Drawing.Size(250, 13)
        Me.Address.TabIndex = 0
        Me.Address.Text = "---"
        Me.TM.SettmBindableProperty(Me.Address, "")
        Me.TM.SettmColumnName(Me.Address, "address")
        Me.TM.SettmDataFormatString(Me.Address, "")
        Me.TM.SettmDefaultValue(Me.Address, "")
        Me.TM.SettmGroupBy(Me.Address, "")
        Me.TM.SettmHaving(Me.Address, "")
        Me.TM.SettmNullValue(Me.Address, "")
        Me.TM.SettmSelectExpression(Me.Address, "")
        Me.TM.SettmUseInSelect(Me.Address, True)
        '
        'PersonName
        '
        Me.PersonName.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PersonName.AutoEllipsis = True
        Me.PersonName.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.PersonName.Location = New System.Drawing.Point(132, 5)
        Me.PersonName.Name = "PersonName"
        Me.PersonName.Size = New System.Drawing.Size(250, 13)
        Me.PersonName.TabIndex = 0
        Me.PersonName.Text = "---"
        Me.TM.SettmBindableProperty(Me.PersonName, "")
        Me.TM.SettmColumnName(Me.PersonName, "name")
        Me.TM.SettmDataFormatString(Me.PersonName, "")
        Me.TM.SettmDefaultValue(Me.PersonName, "")
        Me.TM.SettmGroupBy(Me.PersonName, "")
        Me.TM.SettmHaving(Me.PersonName, "")
        Me.TM.SettmNullValue(Me.PersonName, "")
        Me.TM.SettmSelectExpression(Me.PersonName, "")
        Me.TM.SettmUseInSelect(Me.PersonName, True)
        '
        'pb_record_history
        '
        Me.pb_record_history.AllowFocus = False
        Me.pb_record_history.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_record_history.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.pb_record_history.Appearance.Options.UseFont = True
        Me.pb_record_history.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_record_history.DropDownArrowStyle = DevExpress.XtraEditors.DropDownArrowStyle.Hide
        Me.pb_record_history.DropDownControl = Me.popupContainerRecordHistory
        Me.pb_record_history.Location = New System.Drawing.Point(388, 123)
        Me.pb_record_history.Name = "pb_record_history"
        Me.pb_record_history.Size = New System.Drawing.Size(25, 41)
        Me.pb_record_history.TabIndex = 339
        Me.TM.SettmBindableProperty(Me.pb_record_history, "")
        Me.TM.SettmColumnName(Me.pb_record_history, "")
        Me.TM.SettmDataFormatString(Me.pb_record_history, "")
        Me.TM.SettmDefaultValue(Me.pb_record_history, "")
        Me.TM.SettmGroupBy(Me.pb_record_history, "")
        Me.TM.SettmHaving(Me.pb_record_history, "")
        Me.TM.SettmNullValue(Me.pb_record_history, "")
        Me.TM.SettmSelectExpression(Me.pb_record_history, "")
        '
        'pb_change_name
        '
        Me.pb_change_name.AllowFocus = False
        Me.pb_change_name.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_change_name.Image = My.Resources.Resources.add_16
        Me.pb_change_name.Location = New System.Drawing.Point(388, 0)
        Me.pb_change_name.Name = "pb_change_name"
        Me.pb_change_name.Size = New System.Drawing.Size(25, 66)
        ToolTipTitleItem97.Text = "Izmjena naziva i identifikacije"
        ToolTipItem97.LeftIndent = 6
        ToolTipItem97.Text = "Klikom na ovu opciju dodajete novi naziv ili identifikaciju osobe"
        SuperToolTip97.Items.Add(ToolTipTitleItem97)
        SuperToolTip97.Items.Add(ToolTipItem97)
        Me.pb_change_name.SuperTip = SuperToolTip97
        Me.pb_change_name.TabIndex = 338
        Me.TM.SettmBindableProperty(Me.pb_change_name, "")
        Me.TM.SettmColumnName(Me.pb_change_name, "")
        Me.TM.SettmDataFormatString(Me.pb_change_name, "")
        Me.TM.SettmDefaultValue(Me.pb_change_name, "")
        Me.TM.SettmGroupBy(Me.pb_change_name, "")
        Me.TM.SettmHaving(Me.pb_change_name, "")
        Me.TM.SettmNullValue(Me.pb_change_name, "")
        Me.TM.SettmSelectExpression(Me.pb_change_name, "")
        '
        'pb_add_record
        '
        Me.pb_add_record.AllowFocus = False
        Me.pb_add_record.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_add_record.Image = My.Resources.Resources.add_16
        Me.pb_add_record.Location = New System.Drawing.Point(388, 72)
        Me.pb_add_record.Name = "pb_add_record"
        Me.pb_add_record.Size = New System.Drawing.Size(25, 44)
        ToolTipTitleItem98.Text = "Izmjena adrese"
        ToolTipItem98.LeftIndent = 6
        ToolTipItem98.Text = "Klikom na ovu opciju dodajete novu adresu i mjesto osobe"
        SuperToolTip98.Items.Add(ToolTipTitleItem98)
        SuperToolTip98.Items.Add(ToolTipItem98)
        Me.pb_add_record.SuperTip = SuperToolTip98
        Me.pb_add_record.TabIndex = 338
        Me.TM.SettmBindableProperty(Me.pb_add_record, "")
        Me.TM.SettmColumnName(Me.pb_add_record, "")
        Me.TM.SettmDataFormatString(Me.pb_add_record, "")
        Me.TM.SettmDefaultValue(Me.pb_add_record, "")
        Me.TM.SettmGroupBy(Me.pb_add_record, "")
        Me.TM.SettmHaving(Me.pb_add_record, "")
        Me.TM.SettmNullValue(Me.pb_add_record, "")
        Me.TM.SettmSelectExpression(Me.pb_add_record, "")
        '
        'lblName
        '
        Me.lblName.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblName.FillEmptySpace = True
        Me.lblName.Location = New System.Drawing.Point(2, 3)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(122, 13)
        Me.lblName.TabIndex = 0
        Me.lblName.Text = "Naziv"
        Me.TM.SettmBindableProperty(Me.lblName, "")
        Me.TM.SettmColumnName(Me.lblName, "")
        Me.TM.SettmDataFormatString(Me.lblName, "")
        Me.TM.SettmDefaultValue(Me.lblName, "")
        Me.TM.SettmGroupBy(Me.lblName, "")
        Me.TM.SettmHaving(Me.lblName, "")
        Me.TM.SettmNullValue(Me.lblName, "")
        Me.TM.SettmSelectExpression(Me.lblName, "")
        '
        'ElreVexSpaceLabel9
        '
        Me.ElreVexSpaceLabel9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel9.FillEmptySpace = True
        Me.ElreVexSpaceLabel9.Location = New System.Drawing.Point(2, 171)
        Me.ElreVexSpaceLabel9.Name = "ElreVexSpaceLabel9"
        Me.ElreVexSpaceLabel9.Size = New System.Drawing.Size(122, 13)
        Me.ElreVexSpaceLabel9.TabIndex = 0
        Me.ElreVexSpaceLabel9.Text = "Telefon"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel9, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel9, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel9, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel9, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel9, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel9, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel9, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel9, "")
        '
        'ChooserControl8
        '
        Me.ChooserControl8.CentryAddNewAllowed = False
        Me.ChooserControl8.CentryAutoFetchDataOnPopup = True
        Me.ChooserControl8.CentryDataObjectType = Centry.mdlEnumerators.DataObjectType.DebtorStatus
        Me.ChooserControl8.CentryEnabledEntry = True
        Me.ChooserControl8.CentryEnabledFinder = True
        Me.ChooserControl8.CentryReadOnly = False
        Me.ChooserControl8.CentryReadOnlyShowLabel = False
        Me.ChooserControl8.CentryRemoveAllowed = True
        Me.ChooserControl8.CentryShowOnlyButton = False
        Me.ChooserControl8.CentryWhere = ""
        Me.ChooserControl8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ChooserControl8.ID = Nothing
        Me.ChooserControl8.Location = New System.Drawing.Point(132, 241)
        Me.ChooserControl8.Name = "ChooserControl8"
        Me.ChooserControl8.Size = New System.Drawing.Size(281, 20)
        Me.ChooserControl8.TabIndex = 2
        Me.TM.SettmBindableProperty(Me.ChooserControl8, "ID")
        Me.TM.SettmColumnName(Me.ChooserControl8, "debtor_status_id")
        Me.TM.SettmDataFormatString(Me.ChooserControl8, "")
        Me.TM.SettmDataFormatting(Me.ChooserControl8, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        Me.TM.SettmDefaultValue(Me.ChooserControl8, "")
        Me.TM.SettmGroupBy(Me.ChooserControl8, "")
        Me.TM.SettmHaving(Me.ChooserControl8, "")
        Me.TM.SettmNullValue(Me.ChooserControl8, "")
        Me.TM.SettmSelectExpression(Me.ChooserControl8, "")
        Me.TM.SettmUseInInsert(Me.ChooserControl8, True)
        Me.TM.SettmUseInSelect(Me.ChooserControl8, True)
        Me.TM.SettmUseInUpdate(Me.ChooserControl8, True)
        '
        'ElreVexSpaceLabel48
        '
        Me.ElreVexSpaceLabel48.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel48.FillEmptySpace = True
        Me.ElreVexSpaceLabel48.Location = New System.Drawing.Point(2, 292)
        Me.ElreVexSpaceLabel48.Name = "ElreVexSpaceLabel48"
        Me.ElreVexSpaceLabel48.Size = New System.Drawing.Size(122, 13)
        Me.ElreVexSpaceLabel48.TabIndex = 0
        Me.ElreVexSpaceLabel48.Text = "Važnost osobe"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel48, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel48, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel48, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel48, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel48, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel48, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel48, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel48, "")
        '
        'ElreVexSpaceLabel10
        '
        Me.ElreVexSpaceLabel10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel10.FillEmptySpace = True
        Me.ElreVexSpaceLabel10.Location = New System.Drawing.Point(2, 195)
        Me.ElreVexSpaceLabel10.Name = "ElreVexSpaceLabel10"
        Me.ElreVexSpaceLabel10.Size = New System.Drawing.Size(122, 13)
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
        'ElreVexSpaceLabel38
        '
        Me.ElreVexSpaceLabel38.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel38.FillEmptySpace = True
        Me.ElreVexSpaceLabel38.Location = New System.Drawing.Point(2, 123)
        Me.ElreVexSpaceLabel38.Name = "ElreVexSpaceLabel38"
        Me.ElreVexSpaceLabel38.Size = New System.Drawing.Size(122, 13)
        Me.ElreVexSpaceLabel38.TabIndex = 0
        Me.ElreVexSpaceLabel38.Text = "Adresa stanovanja"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel38, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel38, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel38, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel38, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel38, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel38, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel38, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel38, "")
        '
        'City
        '
        Me.City.CentryAddNewAllowed = False
        Me.City.CentryAutoFetchDataOnPopup = True
        Me.City.CentryDataObjectType = Centry.mdlEnumerators.DataObjectType.City
        Me.City.CentryEnabledEntry = False
        Me.City.CentryEnabledFinder = False
        Me.City.CentryReadOnly = True
        Me.City.CentryReadOnlyShowLabel = True
        Me.City.CentryRemoveAllowed = False
        Me.City.CentryShowOnlyButton = False
        Me.City.CentryWhere = ""
        Me.City.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.City.ID = Nothing
        Me.City.Location = New System.Drawing.Point(132, 96)
        Me.City.Name = "City"
        Me.City.Size = New System.Drawing.Size(250, 20)
        Me.City.TabIndex = 6
        Me.TM.SettmBindableProperty(Me.City, "ID")
        Me.TM.SettmColumnName(Me.City, "city_id")
        Me.TM.SettmDataFormatString(Me.City, "")
        Me.TM.SettmDataFormatting(Me.City, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        Me.TM.SettmDefaultValue(Me.City, "")
        Me.TM.SettmGroupBy(Me.City, "")
        Me.TM.SettmHaving(Me.City, "")
        Me.TM.SettmNullValue(Me.City, "")
        Me.TM.SettmSelectExpression(Me.City, "")
        Me.TM.SettmUseInInsert(Me.City, True)
        Me.TM.SettmUseInSelect(Me.City, True)
        Me.TM.SettmUseInUpdate(Me.City, True)
        '
        'ElreVexSpaceLabel2
        '
        Me.ElreVexSpaceLabel2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel2.FillEmptySpace = True
        Me.ElreVexSpaceLabel2.Location = New System.Drawing.Point(2, 75)
        Me.ElreVexSpaceLabel2.Name = "ElreVexSpaceLabel2"
        Me.ElreVexSpaceLabel2.Size = New System.Drawing.Size(122, 13)
        Me.ElreVexSpaceLabel2.TabIndex = 0
        Me.ElreVexSpaceLabel2.Text = "Adresa prebivališta"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel2, "")
        '
        'ElreVexSpaceLabel11
        '
        Me.ElreVexSpaceLabel11.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel11.FillEmptySpace = True
        Me.ElreVexSpaceLabel11.Location = New System.Drawing.Point(2, 219)
        Me.ElreVexSpaceLabel11.Name = "ElreVexSpaceLabel11"
        Me.ElreVexSpaceLabel11.Size = New System.Drawing.Size(122, 13)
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
        'ChooserControl7
        '
        Me.ChooserControl7.CentryAddNewAllowed = False
        Me.ChooserControl7.CentryAutoFetchDataOnPopup = True
        Me.ChooserControl7.CentryDataObjectType = Centry.mdlEnumerators.DataObjectType.ImportanceStatus
        Me.ChooserControl7.CentryEnabledEntry = True
        Me.ChooserControl7.CentryEnabledFinder = True
        Me.ChooserControl7.CentryReadOnly = False
        Me.ChooserControl7.CentryReadOnlyShowLabel = False
        Me.ChooserControl7.CentryRemoveAllowed = True
        Me.ChooserControl7.CentryShowOnlyButton = False
        Me.ChooserControl7.CentryWhere = ""
        Me.ChooserControl7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ChooserControl7.ID = Nothing
        Me.ChooserControl7.Location = New System.Drawing.Point(132, 289)
        Me.ChooserControl7.Name = "ChooserControl7"
        Me.ChooserControl7.Size = New System.Drawing.Size(281, 20)
        Me.ChooserControl7.TabIndex = 14
        Me.TM.SettmBindableProperty(Me.ChooserControl7, "ID")
        Me.TM.SettmColumnName(Me.ChooserControl7, "importance_status_id")
        Me.TM.SettmDataFormatString(Me.ChooserControl7, "")
        Me.TM.SettmDataFormatting(Me.ChooserControl7, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        Me.TM.SettmDefaultValue(Me.ChooserControl7, "")
        Me.TM.SettmGroupBy(Me.ChooserControl7, "")
        Me.TM.SettmHaving(Me.ChooserControl7, "")
        Me.TM.SettmNullValue(Me.ChooserControl7, "")
        Me.TM.SettmSelectExpression(Me.ChooserControl7, "")
        Me.TM.SettmUseInInsert(Me.ChooserControl7, True)
        Me.TM.SettmUseInSelect(Me.ChooserControl7, True)
        Me.TM.SettmUseInUpdate(Me.ChooserControl7, True)
        '
        'ResidenceCity
        '
        Me.ResidenceCity.CentryAddNewAllowed = False
        Me.ResidenceCity.CentryAutoFetchDataOnPopup = True
        Me.ResidenceCity.CentryDataObjectType = Centry.mdlEnumerators.DataObjectType.City
        Me.ResidenceCity.CentryEnabledEntry = False
        Me.ResidenceCity.CentryEnabledFinder = False
        Me.ResidenceCity.CentryReadOnly = True
        Me.ResidenceCity.CentryReadOnlyShowLabel = True
        Me.ResidenceCity.CentryRemoveAllowed = False
        Me.ResidenceCity.CentryShowOnlyButton = False
        Me.ResidenceCity.CentryWhere = ""
        Me.ResidenceCity.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ResidenceCity.ID = Nothing
        Me.ResidenceCity.Location = New System.Drawing.Point(132, 144)
        Me.ResidenceCity.Name = "ResidenceCity"
        Me.ResidenceCity.Size = New System.Drawing.Size(250, 20)
        Me.ResidenceCity.TabIndex = 8
        Me.TM.SettmBindableProperty(Me.ResidenceCity, "ID")
        Me.TM.SettmColumnName(Me.ResidenceCity, "residence_city_id")
        Me.TM.SettmDataFormatString(Me.ResidenceCity, "")
        Me.TM.SettmDataFormatting(Me.ResidenceCity, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        Me.TM.SettmDefaultValue(Me.ResidenceCity, "")
        Me.TM.SettmGroupBy(Me.ResidenceCity, "")
        Me.TM.SettmHaving(Me.ResidenceCity, "")
        Me.TM.SettmNullValue(Me.ResidenceCity, "")
        Me.TM.SettmSelectExpression(Me.ResidenceCity, "")
        Me.TM.SettmUseInInsert(Me.ResidenceCity, True)
        Me.TM.SettmUseInSelect(Me.ResidenceCity, True)
        Me.TM.SettmUseInUpdate(Me.ResidenceCity, True)
        '
        'ElreVexSpaceLabel39
        '
        Me.ElreVexSpaceLabel39.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel39.FillEmptySpace = True
        Me.ElreVexSpaceLabel39.Location = New System.Drawing.Point(2, 244)
        Me.ElreVexSpaceLabel39.Name = "ElreVexSpaceLabel39"
        Me.ElreVexSpaceLabel39.Size = New System.Drawing.Size(122, 13)
        Me.ElreVexSpaceLabel39.TabIndex = 0
        Me.ElreVexSpaceLabel39.Text = "Status osobe"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel39, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel39, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel39, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel39, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel39, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel39, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel39, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel39, "")
        '
        'InfoCellPhone
        '
        Me.InfoCellPhone.EnterMoveNextControl = True
        Me.InfoCellPhone.Location = New System.Drawing.Point(132, 192)
        Me.InfoCellPhone.Name = "InfoCellPhone"
        Me.InfoCellPhone.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.InfoCellPhone.Properties.Appearance.Options.UseFont = True
        Me.InfoCellPhone.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.InfoCellPhone.Properties.CloseOnLostFocus = False
        Me.InfoCellPhone.Properties.PopupControl = Me.PopUpData
        Me.InfoCellPhone.Properties.ShowPopupCloseButton = False
        Me.InfoCellPhone.Size = New System.Drawing.Size(250, 20)
        Me.InfoCellPhone.TabIndex = 10
        Me.TM.SettmBindableProperty(Me.InfoCellPhone, "")
        Me.TM.SettmColumnName(Me.InfoCellPhone, "")
        Me.TM.SettmDataFormatString(Me.InfoCellPhone, "")
        Me.TM.SettmDefaultValue(Me.InfoCellPhone, "")
        Me.TM.SettmGroupBy(Me.InfoCellPhone, "")
        Me.TM.SettmHaving(Me.InfoCellPhone, "")
        Me.TM.SettmNullValue(Me.InfoCellPhone, "")
        Me.TM.SettmSelectExpression(Me.InfoCellPhone, "")
        '
        'ElreVexSpaceLabel7
        '
        Me.ElreVexSpaceLabel7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel7.FillEmptySpace = True
        Me.ElreVexSpaceLabel7.Location = New System.Drawing.Point(2, 99)
        Me.ElreVexSpaceLabel7.Name = "ElreVexSpaceLabel7"
        Me.ElreVexSpaceLabel7.Size = New System.Drawing.Size(122, 13)
        Me.ElreVexSpaceLabel7.TabIndex = 0
        Me.ElreVexSpaceLabel7.Text = "Mjesto prebivališta"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel7, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel7, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel7, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel7, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel7, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel7, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel7, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel7, "")
        '
        'ElreVexSpaceLabel1
        '
        Me.ElreVexSpaceLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel1.FillEmptySpace = True
        Me.ElreVexSpaceLabel1.Location = New System.Drawing.Point(2, 27)
        Me.ElreVexSpaceLabel1.Name = "ElreVexSpaceLabel1"
        Me.ElreVexSpaceLabel1.Size = New System.Drawing.Size(122, 13)
        Me.ElreVexSpaceLabel1.TabIndex = 0
        Me.ElreVexSpaceLabel1.Text = "MBG"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel1, "")
        '
        'InfoEmail
        '
        Me.InfoEmail.EnterMoveNextControl = True
        Me.InfoEmail.Location = New System.Drawing.Point(132, 216)
        Me.InfoEmail.Name = "InfoEmail"
        Me.InfoEmail.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.InfoEmail.Properties.Appearance.Options.UseFont = True
        Me.InfoEmail.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.InfoEmail.Properties.CloseOnLostFocus = False
        Me.InfoEmail.Properties.ShowPopupCloseButton = False
        Me.InfoEmail.Size = New System.Drawing.Size(250, 20)
        Me.InfoEmail.TabIndex = 1
        Me.TM.SettmBindableProperty(Me.InfoEmail, "")
        Me.TM.SettmColumnName(Me.InfoEmail, "")
        Me.TM.SettmDataFormatString(Me.InfoEmail, "")
        Me.TM.SettmDefaultValue(Me.InfoEmail, "")
        Me.TM.SettmGroupBy(Me.InfoEmail, "")
        Me.TM.SettmHaving(Me.InfoEmail, "")
        Me.TM.SettmNullValue(Me.InfoEmail, "")
        Me.TM.SettmSelectExpression(Me.InfoEmail, "")
        '
        'InfoPhone
        '
        Me.InfoPhone.EnterMoveNextControl = True
        Me.InfoPhone.Location = New System.Drawing.Point(132, 168)
        Me.InfoPhone.Name = "InfoPhone"
        Me.InfoPhone.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.InfoPhone.Properties.Appearance.Options.UseFont = True
        Me.InfoPhone.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.InfoPhone.Properties.CloseOnLostFocus = False
        Me.InfoPhone.Properties.ShowPopupCloseButton = False
        Me.InfoPhone.Size = New System.Drawing.Size(250, 20)
        Me.InfoPhone.TabIndex = 9
        Me.TM.SettmBindableProperty(Me.InfoPhone, "")
        Me.TM.SettmColumnName(Me.InfoPhone, "")
        Me.TM.SettmDataFormatString(Me.InfoPhone, "")
        Me.TM.SettmDefaultValue(Me.InfoPhone, "")
        Me.TM.SettmGroupBy(Me.InfoPhone, "")
        Me.TM.SettmHaving(Me.InfoPhone, "")
        Me.TM.SettmNullValue(Me.InfoPhone, "")
        Me.TM.SettmSelectExpression(Me.InfoPhone, "")
        '
        'ElreVexSpaceLabel3
        '
        Me.ElreVexSpaceLabel3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel3.FillEmptySpace = True
        Me.ElreVexSpaceLabel3.Location = New System.Drawing.Point(2, 147)
        Me.ElreVexSpaceLabel3.Name = "ElreVexSpaceLabel3"
        Me.ElreVexSpaceLabel3.Size = New System.Drawing.Size(122, 13)
        Me.ElreVexSpaceLabel3.TabIndex = 0
        Me.ElreVexSpaceLabel3.Text = "Mjesto stanovanja"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel3, "")
        '
        'ChooserControl5
        '
        Me.ChooserControl5.CentryAddNewAllowed = False
        Me.ChooserControl5.CentryAutoFetchDataOnPopup = True
        Me.ChooserControl5.CentryDataObjectType = Centry.mdlEnumerators.DataObjectType.PersonBehavior
        Me.ChooserControl5.CentryEnabledEntry = True
        Me.ChooserControl5.CentryEnabledFinder = True
        Me.ChooserControl5.CentryReadOnly = False
        Me.ChooserControl5.CentryReadOnlyShowLabel = False
        Me.ChooserControl5.CentryRemoveAllowed = True
        Me.ChooserControl5.CentryShowOnlyButton = False
        Me.ChooserControl5.CentryWhere = ""
        Me.ChooserControl5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ChooserControl5.ID = Nothing
        Me.ChooserControl5.Location = New System.Drawing.Point(132, 265)
        Me.ChooserControl5.Name = "ChooserControl5"
        Me.ChooserControl5.Size = New System.Drawing.Size(281, 20)
        Me.ChooserControl5.TabIndex = 13
        Me.TM.SettmBindableProperty(Me.ChooserControl5, "ID")
        Me.TM.SettmColumnName(Me.ChooserControl5, "person_behavior_id")
        Me.TM.SettmDataFormatString(Me.ChooserControl5, "")
        Me.TM.SettmDataFormatting(Me.ChooserControl5, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        Me.TM.SettmDefaultValue(Me.ChooserControl5, "")
        Me.TM.SettmGroupBy(Me.ChooserControl5, "")
        Me.TM.SettmHaving(Me.ChooserControl5, "")
        Me.TM.SettmNullValue(Me.ChooserControl5, "")
        Me.TM.SettmSelectExpression(Me.ChooserControl5, "")
        Me.TM.SettmUseInInsert(Me.ChooserControl5, True)
        Me.TM.SettmUseInSelect(Me.ChooserControl5, True)
        Me.TM.SettmUseInUpdate(Me.ChooserControl5, True)
        '
        'ElreVexSpaceLabel22
        '
        Me.ElreVexSpaceLabel22.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel22.FillEmptySpace = True
        Me.ElreVexSpaceLabel22.Location = New System.Drawing.Point(2, 268)
        Me.ElreVexSpaceLabel22.Name = "ElreVexSpaceLabel22"
        Me.ElreVexSpaceLabel22.Size = New System.Drawing.Size(122, 13)
        Me.ElreVexSpaceLabel22.TabIndex = 0
        Me.ElreVexSpaceLabel22.Text = "Ponašanje osobe"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel22, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel22, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel22, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel22, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel22, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel22, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel22, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel22, "")
        '
        'ElreVexSpaceLabel5
        '
        Me.ElreVexSpaceLabel5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel5.FillEmptySpace = True
        Me.ElreVexSpaceLabel5.Location = New System.Drawing.Point(2, 51)
        Me.ElreVexSpaceLabel5.Name = "ElreVexSpaceLabel5"
        Me.ElreVexSpaceLabel5.Size = New System.Drawing.Size(122, 13)
        Me.ElreVexSpaceLabel5.TabIndex = 0
        Me.ElreVexSpaceLabel5.Text = "OIB"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel5, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel5, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel5, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel5, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel5, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel5, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel5, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel5, "")
        '
        'pb_info_data_add
        '
        Me.pb_info_data_add.AllowFocus = False
        Me.pb_info_data_add.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_info_data_add.Image = My.Resources.Resources.add_16
        Me.pb_info_data_add.Location = New System.Drawing.Point(388, 168)
        Me.pb_info_data_add.Name = "pb_info_data_add"
        Me.pb_info_data_add.Size = New System.Drawing.Size(25, 68)
        ToolTipTitleItem99.Text = "Dodaj podatak o kontaktu"
        ToolTipItem99.LeftIndent = 6
        ToolTipItem99.Text = "Klikom na ovu opciju dodajete novi telefon, e-mail, mobitel ili fax"
        SuperToolTip99.Items.Add(ToolTipTitleItem99)
        SuperToolTip99.Items.Add(ToolTipItem99)
        Me.pb_info_data_add.SuperTip = SuperToolTip99
        Me.pb_info_data_add.TabIndex = 14
        Me.TM.SettmBindableProperty(Me.pb_info_data_add, "")
    End Sub
End Class
