Imports ObdaBex.Database.TransactionManager
Imports ObdaBex.Reporting

Imports ObdaBex.Workspace
Partial Public Class frmPerson
    Inherits ObdaBex.Workspace.ElreVexEditForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPerson))
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem2 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem4 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.TM.SettmUseInSelect(Me.IdNumber, True)
        Me.TM.SettmUseInUpdate(Me.IdNumber, True)
        '
        'ImportanceStatus
        '
        Me.ImportanceStatus.CentryAddNewAllowed = False
        Me.ImportanceStatus.CentryAutoFetchDataOnPopup = True
        Me.ImportanceStatus.CentryDataObjectType = Centry.DataObjectType.ImportanceStatus
        Me.ImportanceStatus.CentryEnabledEntry = True
        Me.ImportanceStatus.CentryEnabledFinder = True
        Me.ImportanceStatus.CentryReadOnly = False
        Me.ImportanceStatus.CentryReadOnlyShowLabel = False
        Me.ImportanceStatus.CentryRemoveAllowed = True
        Me.ImportanceStatus.CentryShowOnlyButton = False
        Me.ImportanceStatus.CentryWhere = ""
        Me.ImportanceStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ImportanceStatus.ID = Nothing
        Me.ImportanceStatus.IDArray = CType(resources.GetObject("ImportanceStatus.IDArray"), System.Collections.Generic.List(Of Long))
        Me.ImportanceStatus.Location = New System.Drawing.Point(129, 292)
        Me.ImportanceStatus.MultiSelect = False
        Me.ImportanceStatus.Name = "ImportanceStatus"
        Me.ImportanceStatus.Size = New System.Drawing.Size(281, 20)
        Me.ImportanceStatus.TabIndex = 14
        Me.TM.SettmBindableProperty(Me.ImportanceStatus, "ID")
        Me.TM.SettmColumnName(Me.ImportanceStatus, "importance_status_id")
        Me.TM.SettmDataFormatString(Me.ImportanceStatus, "")
        Me.TM.SettmDataFormatting(Me.ImportanceStatus, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        Me.TM.SettmDefaultValue(Me.ImportanceStatus, "")
        Me.TM.SettmGroupBy(Me.ImportanceStatus, "")
        Me.TM.SettmHaving(Me.ImportanceStatus, "")
        Me.TM.SettmNullValue(Me.ImportanceStatus, "")
        Me.TM.SettmSelectExpression(Me.ImportanceStatus, "")
        Me.TM.SettmUseInInsert(Me.ImportanceStatus, True)
        Me.TM.SettmUseInSelect(Me.ImportanceStatus, True)
        Me.TM.SettmUseInUpdate(Me.ImportanceStatus, True)
        '
        'ResidenceCity
        '
        Me.ResidenceCity.CentryAddNewAllowed = False
        Me.ResidenceCity.CentryAutoFetchDataOnPopup = True
        Me.ResidenceCity.CentryDataObjectType = Centry.DataObjectType.City
        Me.ResidenceCity.CentryEnabledEntry = True
        Me.ResidenceCity.CentryEnabledFinder = True
        Me.ResidenceCity.CentryReadOnly = False
        Me.ResidenceCity.CentryReadOnlyShowLabel = False
        Me.ResidenceCity.CentryRemoveAllowed = True
        Me.ResidenceCity.CentryShowOnlyButton = False
        Me.ResidenceCity.CentryWhere = ""
        Me.ResidenceCity.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ResidenceCity.ID = Nothing
        Me.ResidenceCity.IDArray = CType(resources.GetObject("ResidenceCity.IDArray"), System.Collections.Generic.List(Of Long))
        Me.ResidenceCity.Location = New System.Drawing.Point(129, 147)
        Me.ResidenceCity.MultiSelect = False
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
        'ResidenceAddress
        '
        Me.ResidenceAddress.EnterMoveNextControl = True
        Me.ResidenceAddress.Location = New System.Drawing.Point(129, 123)
        Me.ResidenceAddress.Name = "ResidenceAddress"
        Me.ResidenceAddress.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ResidenceAddress.Properties.Appearance.Options.UseFont = True
        Me.ResidenceAddress.Properties.MaxLength = 150
        Me.ResidenceAddress.Size = New System.Drawing.Size(250, 20)
        Me.ResidenceAddress.TabIndex = 7
        Me.TM.SettmBindableProperty(Me.ResidenceAddress, "EditValue")
        Me.TM.SettmColumnName(Me.ResidenceAddress, "residence_address")
        Me.TM.SettmDataFormatString(Me.ResidenceAddress, "")
        Me.TM.SettmDefaultValue(Me.ResidenceAddress, "")
        Me.TM.SettmGroupBy(Me.ResidenceAddress, "")
        Me.TM.SettmHaving(Me.ResidenceAddress, "")
        Me.TM.SettmNullValue(Me.ResidenceAddress, "")
        Me.TM.SettmSelectExpression(Me.ResidenceAddress, "")
        Me.TM.SettmUseInInsert(Me.ResidenceAddress, True)
        Me.TM.SettmUseInSelect(Me.ResidenceAddress, True)
        Me.TM.SettmUseInUpdate(Me.ResidenceAddress, True)
        '
        'ElreVexSpaceLabel39
        '
        Me.ElreVexSpaceLabel39.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel39.FillEmptySpace = True
        Me.ElreVexSpaceLabel39.Location = New System.Drawing.Point(-1, 247)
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
        Me.InfoCellPhone.Location = New System.Drawing.Point(129, 195)
        Me.InfoCellPhone.Name = "InfoCellPhone"
        Me.InfoCellPhone.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.InfoCellPhone.Properties.Appearance.Options.UseFont = True
        Me.InfoCellPhone.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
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
        Me.ElreVexSpaceLabel7.Location = New System.Drawing.Point(-1, 102)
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
        'InfoEmail
        '
        Me.InfoEmail.EnterMoveNextControl = True
        Me.InfoEmail.Location = New System.Drawing.Point(129, 219)
        Me.InfoEmail.Name = "InfoEmail"
        Me.InfoEmail.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.InfoEmail.Properties.Appearance.Options.UseFont = True
        Me.InfoEmail.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.InfoEmail.Properties.CloseOnLostFocus = False
        Me.InfoEmail.Properties.ShowPopupCloseButton = False
        Me.InfoEmail.Size = New System.Drawing.Size(250, 20)
        Me.InfoEmail.TabIndex = 11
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
        Me.InfoPhone.Location = New System.Drawing.Point(129, 171)
        Me.InfoPhone.Name = "InfoPhone"
        Me.InfoPhone.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.InfoPhone.Properties.Appearance.Options.UseFont = True
        Me.InfoPhone.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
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
        Me.ElreVexSpaceLabel3.Location = New System.Drawing.Point(-1, 150)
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
        'Address
        '
        Me.Address.EnterMoveNextControl = True
        Me.Address.Location = New System.Drawing.Point(129, 75)
        Me.Address.Name = "Address"
        Me.Address.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Address.Properties.Appearance.Options.UseFont = True
        Me.Address.Properties.MaxLength = 150
        Me.Address.Size = New System.Drawing.Size(250, 20)
        Me.Address.TabIndex = 5
        Me.TM.SettmBindableProperty(Me.Address, "EditValue")
        Me.TM.SettmColumnName(Me.Address, "address")
        Me.TM.SettmDataFormatString(Me.Address, "")
        Me.TM.SettmDefaultValue(Me.Address, "")
        Me.TM.SettmGroupBy(Me.Address, "")
        Me.TM.SettmHaving(Me.Address, "")
        Me.TM.SettmNullValue(Me.Address, "")
        Me.TM.SettmSelectExpression(Me.Address, "")
        Me.TM.SettmUseInInsert(Me.Address, True)
        Me.TM.SettmUseInSelect(Me.Address, True)
        Me.TM.SettmUseInUpdate(Me.Address, True)
        '
        'PersonBehavior
        '
        Me.PersonBehavior.CentryAddNewAllowed = False
        Me.PersonBehavior.CentryAutoFetchDataOnPopup = True
        Me.PersonBehavior.CentryDataObjectType = Centry.DataObjectType.PersonBehavior
        Me.PersonBehavior.CentryEnabledEntry = True
        Me.PersonBehavior.CentryEnabledFinder = True
        Me.PersonBehavior.CentryReadOnly = False
        Me.PersonBehavior.CentryReadOnlyShowLabel = False
        Me.PersonBehavior.CentryRemoveAllowed = True
        Me.PersonBehavior.CentryShowOnlyButton = False
        Me.PersonBehavior.CentryWhere = ""
        Me.PersonBehavior.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PersonBehavior.ID = Nothing
        Me.PersonBehavior.IDArray = CType(resources.GetObject("PersonBehavior.IDArray"), System.Collections.Generic.List(Of Long))
        Me.PersonBehavior.Location = New System.Drawing.Point(129, 268)
        Me.PersonBehavior.MultiSelect = False
        Me.PersonBehavior.Name = "PersonBehavior"
        Me.PersonBehavior.Size = New System.Drawing.Size(281, 20)
        Me.PersonBehavior.TabIndex = 13
        Me.TM.SettmBindableProperty(Me.PersonBehavior, "ID")
        Me.TM.SettmColumnName(Me.PersonBehavior, "person_behavior_id")
        Me.TM.SettmDataFormatString(Me.PersonBehavior, "")
        Me.TM.SettmDataFormatting(Me.PersonBehavior, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        Me.TM.SettmDefaultValue(Me.PersonBehavior, "")
        Me.TM.SettmGroupBy(Me.PersonBehavior, "")
        Me.TM.SettmHaving(Me.PersonBehavior, "")
        Me.TM.SettmNullValue(Me.PersonBehavior, "")
        Me.TM.SettmSelectExpression(Me.PersonBehavior, "")
        Me.TM.SettmUseInInsert(Me.PersonBehavior, True)
        Me.TM.SettmUseInSelect(Me.PersonBehavior, True)
        Me.TM.SettmUseInUpdate(Me.PersonBehavior, True)
        '
        'ElreVexSpaceLabel22
        '
        Me.ElreVexSpaceLabel22.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel22.FillEmptySpace = True
        Me.ElreVexSpaceLabel22.Location = New System.Drawing.Point(-1, 271)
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
        'pb_add_record
        '
        Me.pb_add_record.AllowFocus = False
        Me.pb_add_record.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_add_record.Enabled = False
        Me.pb_add_record.ImageOptions.Image = My.Resources.Resources.add_16
        Me.pb_add_record.Location = New System.Drawing.Point(385, 75)
        Me.pb_add_record.Name = "pb_add_record"
        Me.pb_add_record.Size = New System.Drawing.Size(25, 44)
        ToolTipTitleItem2.Text = "Izmjena adrese"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "Klikom na ovu opciju dodajete novu adresu i mjesto osobe"
        SuperToolTip1.Items.Add(ToolTipTitleItem2)
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.pb_add_record.SuperTip = SuperToolTip1
        Me.pb_add_record.TabIndex = 14
        Me.TM.SettmBindableProperty(Me.pb_add_record, "")
        Me.TM.SettmColumnName(Me.pb_add_record, "")
        Me.TM.SettmDataFormatString(Me.pb_add_record, "")
        Me.TM.SettmDefaultValue(Me.pb_add_record, "")
        Me.TM.SettmGroupBy(Me.pb_add_record, "")
        Me.TM.SettmHaving(Me.pb_add_record, "")
        Me.TM.SettmNullValue(Me.pb_add_record, "")
        Me.TM.SettmSelectExpression(Me.pb_add_record, "")
        '
        'pb_info_data_add
        '
        Me.pb_info_data_add.AllowFocus = False
        Me.pb_info_data_add.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_info_data_add.ImageOptions.Image = My.Resources.Resources.add_16
        Me.pb_info_data_add.Location = New System.Drawing.Point(385, 171)
        Me.pb_info_data_add.Name = "pb_info_data_add"
        Me.pb_info_data_add.Size = New System.Drawing.Size(25, 68)
        ToolTipTitleItem4.Text = "Dodaj podatak o kontaktu"
        ToolTipItem2.LeftIndent = 6
        ToolTipItem2.Text = "Klikom na ovu opciju dodajete novi telefon, e-mail, mobitel ili fax"
        SuperToolTip2.Items.Add(ToolTipTitleItem4)
        SuperToolTip2.Items.Add(ToolTipItem2)
        Me.pb_info_data_add.SuperTip = SuperToolTip2
        Me.pb_info_data_add.TabIndex = 14
        Me.TM.SettmBindableProperty(Me.pb_info_data_add, "")
        Me.TM.SettmColumnName(Me.pb_info_data_add, "")
        Me.TM.SettmDataFormatString(Me.pb_info_data_add, "")
        Me.TM.SettmDefaultValue(Me.pb_info_data_add, "")
        Me.TM.SettmGroupBy(Me.pb_info_data_add, "")
        Me.TM.SettmHaving(Me.pb_info_data_add, "")
        Me.TM.SettmNullValue(Me.pb_info_data_add, "")
        Me.TM.SettmSelectExpression(Me.pb_info_data_add, "")
        '
        'PanelAdditionalData
        '
        Me.PanelAdditionalData.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PanelAdditionalData.Appearance.Options.UseBackColor = True
        Me.PanelAdditionalData.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelAdditionalData.Location = New System.Drawing.Point(10, 376)
        Me.PanelAdditionalData.Name = "PanelAdditionalData"
        Me.PanelAdditionalData.Size = New System.Drawing.Size(421, 114)
        Me.PanelAdditionalData.TabIndex = 15
        Me.TM.SettmBindableProperty(Me.PanelAdditionalData, "")
        Me.TM.SettmColumnName(Me.PanelAdditionalData, "")
        Me.TM.SettmDataFormatString(Me.PanelAdditionalData, "")
        Me.TM.SettmDefaultValue(Me.PanelAdditionalData, "")
        Me.TM.SettmGroupBy(Me.PanelAdditionalData, "")
        Me.TM.SettmHaving(Me.PanelAdditionalData, "")
        Me.TM.SettmNullValue(Me.PanelAdditionalData, "")
        Me.TM.SettmSelectExpression(Me.PanelAdditionalData, "")
        '
        'PageExtendedFields
        '
        Me.PageExtendedFields.Controls.Add(Me.PanelExtFields)
        Me.PageExtendedFields.Name = "PageExtendedFields"
        Me.PageExtendedFields.Padding = New System.Windows.Forms.Padding(10)
        Me.PageExtendedFields.Size = New System.Drawing.Size(446, 662)
        Me.PageExtendedFields.Text = "Dodatni podaci"
        Me.TM.SettmBindableProperty(Me.PageExtendedFields, "")
        Me.TM.SettmColumnName(Me.PageExtendedFields, "")
        Me.TM.SettmDataFormatString(Me.PageExtendedFields, "")
        Me.TM.SettmDefaultValue(Me.PageExtendedFields, "")
        Me.TM.SettmGroupBy(Me.PageExtendedFields, "")
        Me.TM.SettmHaving(Me.PageExtendedFields, "")
        Me.TM.SettmNullValue(Me.PageExtendedFields, "")
        Me.TM.SettmSelectExpression(Me.PageExtendedFields, "")
        '
        'PanelExtFields
        '
        Me.PanelExtFields.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelExtFields.Location = New System.Drawing.Point(10, 10)
        Me.PanelExtFields.Name = "PanelExtFields"
        Me.PanelExtFields.Size = New System.Drawing.Size(426, 642)
        Me.PanelExtFields.TabIndex = 211
        Me.TM.SettmBindableProperty(Me.PanelExtFields, "")
        Me.TM.SettmColumnName(Me.PanelExtFields, "")
        Me.TM.SettmDataFormatString(Me.PanelExtFields, "")
        Me.TM.SettmDefaultValue(Me.PanelExtFields, "")
        Me.TM.SettmGroupBy(Me.PanelExtFields, "")
        Me.TM.SettmHaving(Me.PanelExtFields, "")
        Me.TM.SettmNullValue(Me.PanelExtFields, "")
        Me.TM.SettmSelectExpression(Me.PanelExtFields, "")
        '
        'frmPerson
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ElreVexTransactionManager = Me.TM
        Me.ClientSize = New System.Drawing.Size(1389, 744)
        Me.Controls.Add(Me.MainPanel)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Controls.Add(Me.BarDockControl3)
        Me.Controls.Add(Me.BarDockControl4)
        Me.Controls.Add(Me.BarDockControl2)
        Me.Controls.Add(Me.BarDockControl1)
        Me.DataID = Nothing
        Me.IconOptions.Icon = CType(resources.GetObject("frmPerson.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "frmPerson"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Osoba"
        Me.TM.SettmBindableProperty(Me, "")
        Me.TM.SettmColumnName(Me, "")
        Me.TM.SettmDataFormatString(Me, "")
        Me.TM.SettmDefaultValue(Me, "")
        Me.TM.SettmGroupBy(Me, "")
        Me.TM.SettmHaving(Me, "")
        Me.TM.SettmNullValue(Me, "")
        Me.TM.SettmSelectExpression(Me, "")
        CType(Me.BM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainPanel.ResumeLayout(False)
        Me.PanelMain.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.SplitContainerControl1.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.Panel1.ResumeLayout(False)
        CType(Me.SplitContainerControl1.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(Me.PanelCase, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelCase.ResumeLayout(False)
        CType(Me.PanelCommunication, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelCommunication.ResumeLayout(False)
        CType(Me.TC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TC.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.ElreVexXtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexXtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage4.ResumeLayout(False)
        CType(Me.PopUpEmployer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PopUpEmployer.ResumeLayout(False)
        CType(Me.ElreVexGroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexGroupControl1.ResumeLayout(False)
        CType(Me.EmployerGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmployerView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage7.ResumeLayout(False)
        CType(Me.PopUpAdEarnings, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PopUpAdEarnings.ResumeLayout(False)
        CType(Me.ElreVexGroupControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexGroupControl8.ResumeLayout(False)
        Me.ElreVexGroupControl8.PerformLayout()
        CType(Me.AdEarningsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AdEarningsView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage8.ResumeLayout(False)
        CType(Me.PopUpRealEstate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PopUpRealEstate.ResumeLayout(False)
        CType(Me.ElreVexGroupControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexGroupControl9.ResumeLayout(False)
        Me.ElreVexGroupControl9.PerformLayout()
        CType(Me.RealEstateGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RealEstateView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage9.ResumeLayout(False)
        CType(Me.PopUpMovableProperty, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PopUpMovableProperty.ResumeLayout(False)
        CType(Me.ElreVexGroupControl10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexGroupControl10.ResumeLayout(False)
        Me.ElreVexGroupControl10.PerformLayout()
        CType(Me.MovablePropertyGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MovablePropertyView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage10.ResumeLayout(False)
        CType(Me.PopUpLeadership, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PopUpLeadership.ResumeLayout(False)
        Me.PopUpLeadership.PerformLayout()
        CType(Me.ElreVexGroupControl11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexGroupControl11.ResumeLayout(False)
        Me.ElreVexGroupControl11.PerformLayout()
        CType(Me.LeadershipGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LeadershipView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LeadershipPersonTypeEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage11.ResumeLayout(False)
        CType(Me.PopUpAssets, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PopUpAssets.ResumeLayout(False)
        CType(Me.ElreVexGroupControl12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexGroupControl12.ResumeLayout(False)
        Me.ElreVexGroupControl12.PerformLayout()
        CType(Me.AssetsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AssetsView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage12.ResumeLayout(False)
        CType(Me.PopUpAccount, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PopUpAccount.ResumeLayout(False)
        CType(Me.ElreVexGroupControl13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexGroupControl13.ResumeLayout(False)
        Me.ElreVexGroupControl13.PerformLayout()
        CType(Me.AccountGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AccountView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage13.ResumeLayout(False)
        CType(Me.PopUpData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PopUpData.ResumeLayout(False)
        Me.PopUpData.PerformLayout()
        CType(Me.ElreVexGroupControl14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexGroupControl14.ResumeLayout(False)
        Me.ElreVexGroupControl14.PerformLayout()
        CType(Me.DataGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataDataTypeEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PagePersonOther.ResumeLayout(False)
        CType(Me.PanelAdditionalDataPerson, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelAdditionalDataPerson.ResumeLayout(False)
        CType(Me.ElreVexDateEdit1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexDateEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexCalcEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelAdditionalDataCompany, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelAdditionalDataCompany.ResumeLayout(False)
        CType(Me.InfoLeadership.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PageCompanyAsset.ResumeLayout(False)
        CType(Me.PanelAssetPerson, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelAssetPerson.ResumeLayout(False)
        CType(Me.InfoMovableProperty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InfoEmployer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InfoRealEstate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InfoAdEarnings.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelAssetCompany, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelAssetCompany.ResumeLayout(False)
        CType(Me.InfoAccount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InfoAssets.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.popupContainerRecordHistory, System.ComponentModel.ISupportInitialize).EndInit()
        Me.popupContainerRecordHistory.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.PageMainData.ResumeLayout(False)
        CType(Me.MainGroup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainGroup.ResumeLayout(False)
        CType(Me.PanelAsset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelName.ResumeLayout(False)
        CType(Me.IdNumber2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IdNumber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResidenceAddress.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InfoCellPhone.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InfoEmail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InfoPhone.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Address.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelAdditionalData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PageExtendedFields.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
