Partial Class frmAdministration
    Inherits ObdaBex.Workspace.ElreVexEditForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAdministration))
        Me.InvoiceNumberPattern.Size = New System.Drawing.Size(238, 20)
        Me.InvoiceNumberPattern.TabIndex = 5
        TM.SettmBindableProperty(Me.InvoiceNumberPattern, "EditValue")
        TM.SettmColumnName(Me.InvoiceNumberPattern, "invoice_number_pattern")
        TM.SettmDataFormatString(Me.InvoiceNumberPattern, "")
        TM.SettmDefaultValue(Me.InvoiceNumberPattern, "")
        TM.SettmGroupBy(Me.InvoiceNumberPattern, "")
        TM.SettmHaving(Me.InvoiceNumberPattern, "")
        TM.SettmNullValue(Me.InvoiceNumberPattern, "")
        TM.SettmSelectExpression(Me.InvoiceNumberPattern, "")
        TM.SettmUseInInsert(Me.InvoiceNumberPattern, True)
        TM.SettmUseInSelect(Me.InvoiceNumberPattern, True)
        TM.SettmUseInUpdate(Me.InvoiceNumberPattern, True)
        Me.ElreVexSpaceLabel58.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel58.FillEmptySpace = True
        Me.ElreVexSpaceLabel58.Location = New System.Drawing.Point(14, 163)
        Me.ElreVexSpaceLabel58.Name = "ElreVexSpaceLabel58"
        Me.ElreVexSpaceLabel58.Size = New System.Drawing.Size(183, 13)
        Me.ElreVexSpaceLabel58.TabIndex = 0
        Me.ElreVexSpaceLabel58.Text = "Ponuđeni poslovni prostor"
        TM.SettmBindableProperty(Me.ElreVexSpaceLabel58, "")
        TM.SettmColumnName(Me.ElreVexSpaceLabel58, "")
        TM.SettmDataFormatString(Me.ElreVexSpaceLabel58, "")
        TM.SettmDefaultValue(Me.ElreVexSpaceLabel58, "")
        TM.SettmGroupBy(Me.ElreVexSpaceLabel58, "")
        TM.SettmHaving(Me.ElreVexSpaceLabel58, "")
        TM.SettmNullValue(Me.ElreVexSpaceLabel58, "")
        TM.SettmSelectExpression(Me.ElreVexSpaceLabel58, "")
        Me.ElreVexSpaceLabel57.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel57.FillEmptySpace = True
        Me.ElreVexSpaceLabel57.Location = New System.Drawing.Point(14, 138)
        Me.ElreVexSpaceLabel57.Name = "ElreVexSpaceLabel57"
        Me.ElreVexSpaceLabel57.Size = New System.Drawing.Size(183, 13)
        Me.ElreVexSpaceLabel57.TabIndex = 0
        Me.ElreVexSpaceLabel57.Text = "Ponuđeni naplatni uređaj"
        TM.SettmBindableProperty(Me.ElreVexSpaceLabel57, "")
        TM.SettmColumnName(Me.ElreVexSpaceLabel57, "")
        TM.SettmDataFormatString(Me.ElreVexSpaceLabel57, "")
        TM.SettmDefaultValue(Me.ElreVexSpaceLabel57, "")
        TM.SettmGroupBy(Me.ElreVexSpaceLabel57, "")
        TM.SettmHaving(Me.ElreVexSpaceLabel57, "")
        TM.SettmNullValue(Me.ElreVexSpaceLabel57, "")
        TM.SettmSelectExpression(Me.ElreVexSpaceLabel57, "")
        Me.ElreVexSpaceLabel56.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel56.FillEmptySpace = True
        Me.ElreVexSpaceLabel56.Location = New System.Drawing.Point(14, 113)
        Me.ElreVexSpaceLabel56.Name = "ElreVexSpaceLabel56"
        Me.ElreVexSpaceLabel56.Size = New System.Drawing.Size(183, 13)
        Me.ElreVexSpaceLabel56.TabIndex = 0
        Me.ElreVexSpaceLabel56.Text = "Ponuđeni način plaćanja"
        TM.SettmBindableProperty(Me.ElreVexSpaceLabel56, "")
        TM.SettmColumnName(Me.ElreVexSpaceLabel56, "")
        TM.SettmDataFormatString(Me.ElreVexSpaceLabel56, "")
        TM.SettmDefaultValue(Me.ElreVexSpaceLabel56, "")
        TM.SettmGroupBy(Me.ElreVexSpaceLabel56, "")
        TM.SettmHaving(Me.ElreVexSpaceLabel56, "")
        TM.SettmNullValue(Me.ElreVexSpaceLabel56, "")
        TM.SettmSelectExpression(Me.ElreVexSpaceLabel56, "")
        Me.ElreVexSpaceLabel54.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel54.FillEmptySpace = True
        Me.ElreVexSpaceLabel54.Location = New System.Drawing.Point(14, 86)
        Me.ElreVexSpaceLabel54.Name = "ElreVexSpaceLabel54"
        Me.ElreVexSpaceLabel54.Size = New System.Drawing.Size(183, 13)
        Me.ElreVexSpaceLabel54.TabIndex = 0
        Me.ElreVexSpaceLabel54.Text = "Izgled poziva na broj"
        TM.SettmBindableProperty(Me.ElreVexSpaceLabel54, "")
        TM.SettmColumnName(Me.ElreVexSpaceLabel54, "")
        TM.SettmDataFormatString(Me.ElreVexSpaceLabel54, "")
        TM.SettmDefaultValue(Me.ElreVexSpaceLabel54, "")
        TM.SettmGroupBy(Me.ElreVexSpaceLabel54, "")
        TM.SettmHaving(Me.ElreVexSpaceLabel54, "")
        TM.SettmNullValue(Me.ElreVexSpaceLabel54, "")
        TM.SettmSelectExpression(Me.ElreVexSpaceLabel54, "")
        Me.ElreVexSpaceLabel53.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel53.FillEmptySpace = True
        Me.ElreVexSpaceLabel53.Location = New System.Drawing.Point(14, 60)
        Me.ElreVexSpaceLabel53.Name = "ElreVexSpaceLabel53"
        Me.ElreVexSpaceLabel53.Size = New System.Drawing.Size(183, 13)
        Me.ElreVexSpaceLabel53.TabIndex = 0
        Me.ElreVexSpaceLabel53.Text = "Izgled broja računa"
        TM.SettmBindableProperty(Me.ElreVexSpaceLabel53, "")
        TM.SettmColumnName(Me.ElreVexSpaceLabel53, "")
        TM.SettmDataFormatString(Me.ElreVexSpaceLabel53, "")
        TM.SettmDefaultValue(Me.ElreVexSpaceLabel53, "")
        TM.SettmGroupBy(Me.ElreVexSpaceLabel53, "")
        TM.SettmHaving(Me.ElreVexSpaceLabel53, "")
        TM.SettmNullValue(Me.ElreVexSpaceLabel53, "")
        TM.SettmSelectExpression(Me.ElreVexSpaceLabel53, "")
        Me.ElreVexSpaceLabel59.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel59.FillEmptySpace = True
        Me.ElreVexSpaceLabel59.Location = New System.Drawing.Point(14, 34)
        Me.ElreVexSpaceLabel59.Name = "ElreVexSpaceLabel59"
        Me.ElreVexSpaceLabel59.Size = New System.Drawing.Size(183, 13)
        Me.ElreVexSpaceLabel59.TabIndex = 0
        Me.ElreVexSpaceLabel59.Text = "Vrsta brojača"
        TM.SettmBindableProperty(Me.ElreVexSpaceLabel59, "")
        TM.SettmColumnName(Me.ElreVexSpaceLabel59, "")
        TM.SettmDataFormatString(Me.ElreVexSpaceLabel59, "")
        TM.SettmDefaultValue(Me.ElreVexSpaceLabel59, "")
        TM.SettmGroupBy(Me.ElreVexSpaceLabel59, "")
        TM.SettmHaving(Me.ElreVexSpaceLabel59, "")
        TM.SettmNullValue(Me.ElreVexSpaceLabel59, "")
        TM.SettmSelectExpression(Me.ElreVexSpaceLabel59, "")
        Me.ElreVexGroupControl6.Controls.Add(Me.ChooserControl2)
        Me.ElreVexGroupControl6.Controls.Add(Me.ChooserControl1)
        Me.ElreVexGroupControl6.Controls.Add(Me.ElreVexLabelControl7)
        Me.ElreVexGroupControl6.Controls.Add(Me.ElreVexCalcEdit3)
        Me.ElreVexGroupControl6.Controls.Add(Me.ElreVexSpaceLabel16)
        Me.ElreVexGroupControl6.Controls.Add(Me.ElreVexSpaceLabel14)
        Me.ElreVexGroupControl6.Controls.Add(Me.ElreVexSpaceLabel15)
        Me.ElreVexGroupControl6.Location = New System.Drawing.Point(12, 16)
        Me.ElreVexGroupControl6.Name = "ElreVexGroupControl6"
        Me.ElreVexGroupControl6.Size = New System.Drawing.Size(519, 152)
        Me.ElreVexGroupControl6.TabIndex = 203
        Me.ElreVexGroupControl6.Text = "Dugovanje"
        TM.SettmBindableProperty(Me.ElreVexGroupControl6, "")
        TM.SettmColumnName(Me.ElreVexGroupControl6, "")
        TM.SettmDataFormatString(Me.ElreVexGroupControl6, "")
        TM.SettmDefaultValue(Me.ElreVexGroupControl6, "")
        TM.SettmGroupBy(Me.ElreVexGroupControl6, "")
        TM.SettmHaving(Me.ElreVexGroupControl6, "")
        TM.SettmNullValue(Me.ElreVexGroupControl6, "")
        TM.SettmSelectExpression(Me.ElreVexGroupControl6, "")
        Me.ChooserControl2.CentryAddNewAllowed = False
        Me.ChooserControl2.CentryAutoFetchDataOnPopup = True
        Me.ChooserControl2.CentryDataObjectType = mdlEnumerators.DataObjectType.Interest
        Me.ChooserControl2.CentryEnabledEntry = True
        Me.ChooserControl2.CentryEnabledFinder = True
        Me.ChooserControl2.CentryReadOnly = False
        Me.ChooserControl2.CentryReadOnlyShowLabel = False
        Me.ChooserControl2.CentryRemoveAllowed = True
        Me.ChooserControl2.CentryShowOnlyButton = False
        Me.ChooserControl2.CentryWhere = ""
        Me.ChooserControl2.ID = Nothing
        Me.ChooserControl2.IDArray = CType(resources.GetObject("ChooserControl2.IDArray"), System.Collections.Generic.List(Of Long))
        Me.ChooserControl2.Location = New System.Drawing.Point(203, 86)
        Me.ChooserControl2.MultiSelect = False
        Me.ChooserControl2.Name = "ChooserControl2"
        Me.ChooserControl2.Size = New System.Drawing.Size(300, 20)
        Me.ChooserControl2.TabIndex = 3
        TM.SettmBindableProperty(Me.ChooserControl2, "ID")
        TM.SettmColumnName(Me.ChooserControl2, "finance_company_interest_id")
        TM.SettmDataFormatString(Me.ChooserControl2, "")
        TM.SettmDataFormatting(Me.ChooserControl2, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        TM.SettmDefaultValue(Me.ChooserControl2, "")
        TM.SettmGroupBy(Me.ChooserControl2, "")
        TM.SettmHaving(Me.ChooserControl2, "")
        TM.SettmNullValue(Me.ChooserControl2, "")
        TM.SettmSelectExpression(Me.ChooserControl2, "")
        TM.SettmUseInInsert(Me.ChooserControl2, True)
        TM.SettmUseInSelect(Me.ChooserControl2, True)
        TM.SettmUseInUpdate(Me.ChooserControl2, True)
        Me.ChooserControl1.CentryAddNewAllowed = False
        Me.ChooserControl1.CentryAutoFetchDataOnPopup = True
        Me.ChooserControl1.CentryDataObjectType = mdlEnumerators.DataObjectType.Interest
        Me.ChooserControl1.CentryEnabledEntry = True
        Me.ChooserControl1.CentryEnabledFinder = True
        Me.ChooserControl1.CentryReadOnly = False
        Me.ChooserControl1.CentryReadOnlyShowLabel = False
        Me.ChooserControl1.CentryRemoveAllowed = True
        Me.ChooserControl1.CentryShowOnlyButton = False
        Me.ChooserControl1.CentryWhere = ""
        Me.ChooserControl1.ID = Nothing
        Me.ChooserControl1.IDArray = CType(resources.GetObject("ChooserControl1.IDArray"), System.Collections.Generic.List(Of Long))
        Me.ChooserControl1.Location = New System.Drawing.Point(203, 60)
        Me.ChooserControl1.MultiSelect = False
        Me.ChooserControl1.Name = "ChooserControl1"
        Me.ChooserControl1.Size = New System.Drawing.Size(300, 20)
        Me.ChooserControl1.TabIndex = 2
        TM.SettmBindableProperty(Me.ChooserControl1, "ID")
        TM.SettmColumnName(Me.ChooserControl1, "finance_person_interest_id")
        TM.SettmDataFormatString(Me.ChooserControl1, "")
        TM.SettmDataFormatting(Me.ChooserControl1, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        TM.SettmDefaultValue(Me.ChooserControl1, "")
        TM.SettmGroupBy(Me.ChooserControl1, "")
        TM.SettmHaving(Me.ChooserControl1, "")
        TM.SettmNullValue(Me.ChooserControl1, "")
        TM.SettmSelectExpression(Me.ChooserControl1, "")
        TM.SettmUseInInsert(Me.ChooserControl1, True)
        TM.SettmUseInSelect(Me.ChooserControl1, True)
        TM.SettmUseInUpdate(Me.ChooserControl1, True)
        Me.ElreVexLabelControl7.Location = New System.Drawing.Point(475, 37)
        Me.ElreVexLabelControl7.Name = "ElreVexLabelControl7"
        Me.ElreVexLabelControl7.Size = New System.Drawing.Size(28, 13)
        Me.ElreVexLabelControl7.TabIndex = 2
        Me.ElreVexLabelControl7.Text = "dana."
        TM.SettmBindableProperty(Me.ElreVexLabelControl7, "")
        TM.SettmColumnName(Me.ElreVexLabelControl7, "")
        TM.SettmDataFormatString(Me.ElreVexLabelControl7, "")
        TM.SettmDefaultValue(Me.ElreVexLabelControl7, "")
        TM.SettmGroupBy(Me.ElreVexLabelControl7, "")
        TM.SettmHaving(Me.ElreVexLabelControl7, "")
        TM.SettmNullValue(Me.ElreVexLabelControl7, "")
        TM.SettmSelectExpression(Me.ElreVexLabelControl7, "")
        Me.ElreVexCalcEdit3.Location = New System.Drawing.Point(369, 34)
        Me.ElreVexCalcEdit3.Name = "ElreVexCalcEdit3"
        CType(Me.ElreVexCalcEdit3.Properties, DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit).Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-5, DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.ElreVexCalcEdit3.Properties.DisplayFormat.FormatString = "d0"
        Me.ElreVexCalcEdit3.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ElreVexCalcEdit3.Properties.EditFormat.FormatString = "d0"
        Me.ElreVexCalcEdit3.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        CType(Me.ElreVexCalcEdit3.Properties, DevExpress.XtraEditors.Repository.RepositoryItemTextEdit).Mask.EditMask = "d0"
        Me.ElreVexCalcEdit3.Properties.Precision = 0
        Me.ElreVexCalcEdit3.Size = New System.Drawing.Size(100, 20)
        Me.ElreVexCalcEdit3.TabIndex = 1
        TM.SettmBindableProperty(Me.ElreVexCalcEdit3, "EditValue")
        TM.SettmColumnName(Me.ElreVexCalcEdit3, "finance_value_date_add")
        TM.SettmDataFormatString(Me.ElreVexCalcEdit3, "")
        TM.SettmDataFormatting(Me.ElreVexCalcEdit3, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        TM.SettmDefaultValue(Me.ElreVexCalcEdit3, "1")
        TM.SettmGroupBy(Me.ElreVexCalcEdit3, "")
        TM.SettmHaving(Me.ElreVexCalcEdit3, "")
        TM.SettmNullValue(Me.ElreVexCalcEdit3, "")
        TM.SettmSelectExpression(Me.ElreVexCalcEdit3, "")
        TM.SettmUseInInsert(Me.ElreVexCalcEdit3, True)
        TM.SettmUseInSelect(Me.ElreVexCalcEdit3, True)
        TM.SettmUseInUpdate(Me.ElreVexCalcEdit3, True)
        Me.ElreVexSpaceLabel16.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel16.FillEmptySpace = True
        Me.ElreVexSpaceLabel16.Location = New System.Drawing.Point(14, 89)
        Me.ElreVexSpaceLabel16.Name = "ElreVexSpaceLabel16"
        Me.ElreVexSpaceLabel16.Size = New System.Drawing.Size(183, 13)
        Me.ElreVexSpaceLabel16.TabIndex = 0
        Me.ElreVexSpaceLabel16.Text = "Kamate za pravne osobe"
        TM.SettmBindableProperty(Me.ElreVexSpaceLabel16, "")
        TM.SettmColumnName(Me.ElreVexSpaceLabel16, "")
        TM.SettmDataFormatString(Me.ElreVexSpaceLabel16, "")
        TM.SettmDefaultValue(Me.ElreVexSpaceLabel16, "")
        TM.SettmGroupBy(Me.ElreVexSpaceLabel16, "")
        TM.SettmHaving(Me.ElreVexSpaceLabel16, "")
        TM.SettmNullValue(Me.ElreVexSpaceLabel16, "")
        TM.SettmSelectExpression(Me.ElreVexSpaceLabel16, "")
        Me.ElreVexSpaceLabel14.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel14.FillEmptySpace = True
        Me.ElreVexSpaceLabel14.Location = New System.Drawing.Point(14, 63)
        Me.ElreVexSpaceLabel14.Name = "ElreVexSpaceLabel14"
        Me.ElreVexSpaceLabel14.Size = New System.Drawing.Size(183, 13)
        Me.ElreVexSpaceLabel14.TabIndex = 0
        Me.ElreVexSpaceLabel14.Text = "Kamate za fizičke osobe"
        TM.SettmBindableProperty(Me.ElreVexSpaceLabel14, "")
        TM.SettmColumnName(Me.ElreVexSpaceLabel14, "")
        TM.SettmDataFormatString(Me.ElreVexSpaceLabel14, "")
        TM.SettmDefaultValue(Me.ElreVexSpaceLabel14, "")
        TM.SettmGroupBy(Me.ElreVexSpaceLabel14, "")
        TM.SettmHaving(Me.ElreVexSpaceLabel14, "")
        TM.SettmNullValue(Me.ElreVexSpaceLabel14, "")
        TM.SettmSelectExpression(Me.ElreVexSpaceLabel14, "")
        Me.ElreVexSpaceLabel15.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel15.FillEmptySpace = True
        Me.ElreVexSpaceLabel15.Location = New System.Drawing.Point(14, 37)
        Me.ElreVexSpaceLabel15.Name = "ElreVexSpaceLabel15"
        Me.ElreVexSpaceLabel15.Size = New System.Drawing.Size(349, 13)
        Me.ElreVexSpaceLabel15.TabIndex = 0
        Me.ElreVexSpaceLabel15.Text = "Datum kamate postavi kao datum dospijeća uvećan za "
        TM.SettmBindableProperty(Me.ElreVexSpaceLabel15, "")
        TM.SettmColumnName(Me.ElreVexSpaceLabel15, "")
        TM.SettmDataFormatString(Me.ElreVexSpaceLabel15, "")
        TM.SettmDefaultValue(Me.ElreVexSpaceLabel15, "")
        TM.SettmGroupBy(Me.ElreVexSpaceLabel15, "")
        TM.SettmHaving(Me.ElreVexSpaceLabel15, "")
        TM.SettmNullValue(Me.ElreVexSpaceLabel15, "")
        TM.SettmSelectExpression(Me.ElreVexSpaceLabel15, "")
        Me.PageCommunication.Controls.Add(Me.PanelCommunication)
        Me.PageCommunication.Name = "PageCommunication"
        Me.PageCommunication.Size = New System.Drawing.Size(1051, 747)
        Me.PageCommunication.Text = "Komunikacija"
        TM.SettmBindableProperty(Me.PageCommunication, "")
        TM.SettmColumnName(Me.PageCommunication, "")
        TM.SettmDataFormatString(Me.PageCommunication, "")
        TM.SettmDefaultValue(Me.PageCommunication, "")
        TM.SettmGroupBy(Me.PageCommunication, "")
        TM.SettmHaving(Me.PageCommunication, "")
        TM.SettmNullValue(Me.PageCommunication, "")
        TM.SettmSelectExpression(Me.PageCommunication, "")
        Me.PanelCommunication.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PanelCommunication.Appearance.Options.UseBackColor = True
        Me.PanelCommunication.Controls.Add(Me.ElreVexGroupControl10)
        Me.PanelCommunication.Controls.Add(Me.ElreVexGroupControl16)
        Me.PanelCommunication.Controls.Add(Me.ElreVexGroupControl7)
        Me.PanelCommunication.Controls.Add(Me.ElreVexGroupControl5)
        Me.PanelCommunication.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelCommunication.Location = New System.Drawing.Point(0, 0)
        Me.PanelCommunication.Name = "PanelCommunication"
        Me.PanelCommunication.Size = New System.Drawing.Size(1051, 747)
        Me.PanelCommunication.TabIndex = 346
        TM.SettmBindableProperty(Me.PanelCommunication, "")
        TM.SettmColumnName(Me.PanelCommunication, "")
        TM.SettmDataFormatString(Me.PanelCommunication, "")
        TM.SettmDefaultValue(Me.PanelCommunication, "")
        TM.SettmGroupBy(Me.PanelCommunication, "")
        TM.SettmHaving(Me.PanelCommunication, "")
        TM.SettmNullValue(Me.PanelCommunication, "")
        TM.SettmSelectExpression(Me.PanelCommunication, "")
        Me.ElreVexGroupControl10.Controls.Add(Me.SMSMaxCharNum)
        Me.ElreVexGroupControl10.Controls.Add(Me.ElreVexSpaceLabel48)
        Me.ElreVexGroupControl10.Controls.Add(Me.LabelControl5)
        Me.ElreVexGroupControl10.Controls.Add(Me.SMSInvalidDelay)
        Me.ElreVexGroupControl10.Controls.Add(Me.SMSNumberOfAttempts)
        Me.ElreVexGroupControl10.Controls.Add(Me.ElreVexSpaceLabel47)
        Me.ElreVexGroupControl10.Controls.Add(Me.ElreVexSpaceLabel46)
        Me.ElreVexGroupControl10.Controls.Add(Me.ElreVexLabelControl15)
        Me.ElreVexGroupControl10.Controls.Add(Me.pb_sms_test)
        Me.ElreVexGroupControl10.Controls.Add(Me.RadioGroup1)
        Me.ElreVexGroupControl10.Controls.Add(Me.ElreVexLabelControl13)
        Me.ElreVexGroupControl10.Controls.Add(Me.ElreVexSpaceLabel30)
        Me.ElreVexGroupControl10.Controls.Add(Me.ElreVexLabelControl9)
        Me.ElreVexGroupControl10.Controls.Add(Me.SMSUrl)
        Me.ElreVexGroupControl10.Controls.Add(Me.SMSAttrPort)
        Me.ElreVexGroupControl10.Controls.Add(Me.SMSAttrMessage)
        Me.ElreVexGroupControl10.Controls.Add(Me.SMSAttrPhone)
        Me.ElreVexGroupControl10.Controls.Add(Me.SMSAttrPassword)
        Me.ElreVexGroupControl10.Controls.Add(Me.ElreVexSpaceLabel1)
        Me.ElreVexGroupControl10.Controls.Add(Me.SMSAttrUsername)
        Me.ElreVexGroupControl10.Controls.Add(Me.ElreVexSpaceLabel36)
        Me.ElreVexGroupControl10.Controls.Add(Me.SMSPort)
        Me.ElreVexGroupControl10.Controls.Add(Me.SMSMultilineString)
        Me.ElreVexGroupControl10.Controls.Add(Me.SMSUsername)
        Me.ElreVexGroupControl10.Controls.Add(Me.ElreVexSpaceLabel35)
        Me.ElreVexGroupControl10.Controls.Add(Me.ElreVexSpaceLabel32)
        Me.ElreVexGroupControl10.Controls.Add(Me.ElreVexSpaceLabel34)
        Me.ElreVexGroupControl10.Controls.Add(Me.SMSPassword)
        Me.ElreVexGroupControl10.Controls.Add(Me.ElreVexSpaceLabel29)
        Me.ElreVexGroupControl10.Controls.Add(Me.ElreVexLabelControl14)
        Me.ElreVexGroupControl10.Controls.Add(Me.ElreVexSpaceLabel38)
        Me.ElreVexGroupControl10.Controls.Add(Me.ElreVexLabelControl12)
        Me.ElreVexGroupControl10.Controls.Add(Me.ElreVexSpaceLabel37)
        Me.ElreVexGroupControl10.Controls.Add(Me.ElreVexLabelControl10)
        Me.ElreVexGroupControl10.Controls.Add(Me.ElreVexSpaceLabel33)
        Me.ElreVexGroupControl10.Location = New System.Drawing.Point(455, 171)
        Me.ElreVexGroupControl10.Name = "ElreVexGroupControl10"
        Me.ElreVexGroupControl10.Size = New System.Drawing.Size(440, 564)
        Me.ElreVexGroupControl10.TabIndex = 203
        Me.ElreVexGroupControl10.Text = "SMS"
        TM.SettmBindableProperty(Me.ElreVexGroupControl10, "")
        TM.SettmColumnName(Me.ElreVexGroupControl10, "")
        TM.SettmDataFormatString(Me.ElreVexGroupControl10, "")
        TM.SettmDefaultValue(Me.ElreVexGroupControl10, "")
        TM.SettmGroupBy(Me.ElreVexGroupControl10, "")
        TM.SettmHaving(Me.ElreVexGroupControl10, "")
        TM.SettmNullValue(Me.ElreVexGroupControl10, "")
        TM.SettmSelectExpression(Me.ElreVexGroupControl10, "")
        Me.SMSMaxCharNum.Location = New System.Drawing.Point(142, 442)
        Me.SMSMaxCharNum.Name = "SMSMaxCharNum"
        CType(Me.SMSMaxCharNum.Properties, DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit).Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-5, DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.SMSMaxCharNum.Properties.DisplayFormat.FormatString = "d0"
        Me.SMSMaxCharNum.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SMSMaxCharNum.Properties.EditFormat.FormatString = "d0"
        Me.SMSMaxCharNum.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        CType(Me.SMSMaxCharNum.Properties, DevExpress.XtraEditors.Repository.RepositoryItemTextEdit).Mask.EditMask = "d0"
        Me.SMSMaxCharNum.Properties.Precision = 0
        Me.SMSMaxCharNum.Size = New System.Drawing.Size(92, 20)
        Me.SMSMaxCharNum.TabIndex = 211
        TM.SettmBindableProperty(Me.SMSMaxCharNum, "EditValue")
        TM.SettmColumnName(Me.SMSMaxCharNum, "sms_max_char_number")
        TM.SettmDataFormatString(Me.SMSMaxCharNum, "")
        TM.SettmDataFormatting(Me.SMSMaxCharNum, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        TM.SettmDefaultValue(Me.SMSMaxCharNum, "")
        TM.SettmGroupBy(Me.SMSMaxCharNum, "")
        TM.SettmHaving(Me.SMSMaxCharNum, "")
        TM.SettmNullValue(Me.SMSMaxCharNum, "")
        TM.SettmSelectExpression(Me.SMSMaxCharNum, "")
        TM.SettmUseInInsert(Me.SMSMaxCharNum, True)
        TM.SettmUseInSelect(Me.SMSMaxCharNum, True)
        TM.SettmUseInUpdate(Me.SMSMaxCharNum, True)
        Me.ElreVexSpaceLabel48.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel48.FillEmptySpace = True
        Me.ElreVexSpaceLabel48.Location = New System.Drawing.Point(10, 445)
        Me.ElreVexSpaceLabel48.Name = "ElreVexSpaceLabel48"
        Me.ElreVexSpaceLabel48.Size = New System.Drawing.Size(126, 13)
        Me.ElreVexSpaceLabel48.TabIndex = 210
        Me.ElreVexSpaceLabel48.Text = "Maksimalno znakova"
        TM.SettmBindableProperty(Me.ElreVexSpaceLabel48, "")
        TM.SettmColumnName(Me.ElreVexSpaceLabel48, "")
        TM.SettmDataFormatString(Me.ElreVexSpaceLabel48, "")
        TM.SettmDefaultValue(Me.ElreVexSpaceLabel48, "")
        TM.SettmGroupBy(Me.ElreVexSpaceLabel48, "")
        TM.SettmHaving(Me.ElreVexSpaceLabel48, "")
        TM.SettmNullValue(Me.ElreVexSpaceLabel48, "")
        TM.SettmSelectExpression(Me.ElreVexSpaceLabel48, "")
        Me.LabelControl5.Location = New System.Drawing.Point(240, 518)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(32, 13)
        Me.LabelControl5.TabIndex = 209
        Me.LabelControl5.Text = "minuta"
        TM.SettmBindableProperty(Me.LabelControl5, "")
        TM.SettmColumnName(Me.LabelControl5, "")
        TM.SettmDataFormatString(Me.LabelControl5, "")
        TM.SettmDefaultValue(Me.LabelControl5, "")
        TM.SettmGroupBy(Me.LabelControl5, "")
        TM.SettmHaving(Me.LabelControl5, "")
        TM.SettmNullValue(Me.LabelControl5, "")
        TM.SettmSelectExpression(Me.LabelControl5, "")
        Me.SMSInvalidDelay.Location = New System.Drawing.Point(142, 517)
        Me.SMSInvalidDelay.Name = "SMSInvalidDelay"
        CType(Me.SMSInvalidDelay.Properties, DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit).Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-5, DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.SMSInvalidDelay.Properties.DisplayFormat.FormatString = "d0"
        Me.SMSInvalidDelay.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SMSInvalidDelay.Properties.EditFormat.FormatString = "d0"
        Me.SMSInvalidDelay.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        CType(Me.SMSInvalidDelay.Properties, DevExpress.XtraEditors.Repository.RepositoryItemTextEdit).Mask.EditMask = "d0"
        Me.SMSInvalidDelay.Properties.Precision = 0
        Me.SMSInvalidDelay.Size = New System.Drawing.Size(92, 20)
        Me.SMSInvalidDelay.TabIndex = 60
        TM.SettmBindableProperty(Me.SMSInvalidDelay, "EditValue")
        TM.SettmColumnName(Me.SMSInvalidDelay, "sms_invalid_delay")
        TM.SettmDataFormatString(Me.SMSInvalidDelay, "")
        TM.SettmDataFormatting(Me.SMSInvalidDelay, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        TM.SettmDefaultValue(Me.SMSInvalidDelay, "")
        TM.SettmGroupBy(Me.SMSInvalidDelay, "")
        TM.SettmHaving(Me.SMSInvalidDelay, "")
        TM.SettmNullValue(Me.SMSInvalidDelay, "")
        TM.SettmSelectExpression(Me.SMSInvalidDelay, "")
        TM.SettmUseInInsert(Me.SMSInvalidDelay, True)
        TM.SettmUseInSelect(Me.SMSInvalidDelay, True)
        TM.SettmUseInUpdate(Me.SMSInvalidDelay, True)
        Me.SMSNumberOfAttempts.Location = New System.Drawing.Point(142, 491)
        Me.SMSNumberOfAttempts.Name = "SMSNumberOfAttempts"
        CType(Me.SMSNumberOfAttempts.Properties, DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit).Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-5, DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.SMSNumberOfAttempts.Properties.DisplayFormat.FormatString = "d0"
        Me.SMSNumberOfAttempts.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SMSNumberOfAttempts.Properties.EditFormat.FormatString = "d0"
        Me.SMSNumberOfAttempts.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        CType(Me.SMSNumberOfAttempts.Properties, DevExpress.XtraEditors.Repository.RepositoryItemTextEdit).Mask.EditMask = "d0"
        Me.SMSNumberOfAttempts.Properties.Precision = 0
        Me.SMSNumberOfAttempts.Size = New System.Drawing.Size(92, 20)
        Me.SMSNumberOfAttempts.TabIndex = 59
        TM.SettmBindableProperty(Me.SMSNumberOfAttempts, "EditValue")
        TM.SettmColumnName(Me.SMSNumberOfAttempts, "sms_number_of_attempts")
        TM.SettmDataFormatString(Me.SMSNumberOfAttempts, "")
        TM.SettmDataFormatting(Me.SMSNumberOfAttempts, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        TM.SettmDefaultValue(Me.SMSNumberOfAttempts, "")
        TM.SettmGroupBy(Me.SMSNumberOfAttempts, "")
        TM.SettmHaving(Me.SMSNumberOfAttempts, "")
        TM.SettmNullValue(Me.SMSNumberOfAttempts, "")
        TM.SettmSelectExpression(Me.SMSNumberOfAttempts, "")
        TM.SettmUseInInsert(Me.SMSNumberOfAttempts, True)
        TM.SettmUseInSelect(Me.SMSNumberOfAttempts, True)
        TM.SettmUseInUpdate(Me.SMSNumberOfAttempts, True)
        Me.ElreVexSpaceLabel47.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel47.FillEmptySpace = True
        Me.ElreVexSpaceLabel47.Location = New System.Drawing.Point(10, 520)
        Me.ElreVexSpaceLabel47.Name = "ElreVexSpaceLabel47"
        Me.ElreVexSpaceLabel47.Size = New System.Drawing.Size(126, 13)
        Me.ElreVexSpaceLabel47.TabIndex = 205
        Me.ElreVexSpaceLabel47.Text = "Vremenski razmak"
        TM.SettmBindableProperty(Me.ElreVexSpaceLabel47, "")
        TM.SettmColumnName(Me.ElreVexSpaceLabel47, "")
        TM.SettmDataFormatString(Me.ElreVexSpaceLabel47, "")
        TM.SettmDefaultValue(Me.ElreVexSpaceLabel47, "")
        TM.SettmGroupBy(Me.ElreVexSpaceLabel47, "")
        TM.SettmHaving(Me.ElreVexSpaceLabel47, "")
        TM.SettmNullValue(Me.ElreVexSpaceLabel47, "")
        TM.SettmSelectExpression(Me.ElreVexSpaceLabel47, "")
        Me.ElreVexSpaceLabel46.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel46.FillEmptySpace = True
        Me.ElreVexSpaceLabel46.Location = New System.Drawing.Point(10, 494)
        Me.ElreVexSpaceLabel46.Name = "ElreVexSpaceLabel46"
        Me.ElreVexSpaceLabel46.Size = New System.Drawing.Size(126, 13)
        Me.ElreVexSpaceLabel46.TabIndex = 203
        Me.ElreVexSpaceLabel46.Text = "Broj pokušaja slanja"
        TM.SettmBindableProperty(Me.ElreVexSpaceLabel46, "")
        TM.SettmColumnName(Me.ElreVexSpaceLabel46, "")
        TM.SettmDataFormatString(Me.ElreVexSpaceLabel46, "")
        TM.SettmDefaultValue(Me.ElreVexSpaceLabel46, "")
        TM.SettmGroupBy(Me.ElreVexSpaceLabel46, "")
        TM.SettmHaving(Me.ElreVexSpaceLabel46, "")
        TM.SettmNullValue(Me.ElreVexSpaceLabel46, "")
        TM.SettmSelectExpression(Me.ElreVexSpaceLabel46, "")
        Me.ElreVexLabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ElreVexLabelControl15.Location = New System.Drawing.Point(10, 470)
        Me.ElreVexLabelControl15.Name = "ElreVexLabelControl15"
        Me.ElreVexLabelControl15.Size = New System.Drawing.Size(162, 13)
        Me.ElreVexLabelControl15.TabIndex = 202
        Me.ElreVexLabelControl15.Text = "Neuspjelo slanje SMS poruke"
        TM.SettmBindableProperty(Me.ElreVexLabelControl15, "")
        TM.SettmColumnName(Me.ElreVexLabelControl15, "")
        TM.SettmDataFormatString(Me.ElreVexLabelControl15, "")
        TM.SettmDefaultValue(Me.ElreVexLabelControl15, "")
        TM.SettmGroupBy(Me.ElreVexLabelControl15, "")
        TM.SettmHaving(Me.ElreVexLabelControl15, "")
        TM.SettmNullValue(Me.ElreVexLabelControl15, "")
        TM.SettmSelectExpression(Me.ElreVexLabelControl15, "")
        Me.pb_sms_test.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_sms_test.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_sms_test.Image = My.Resources.Resources.ios_sms_16
        Me.pb_sms_test.Location = New System.Drawing.Point(354, 536)
        Me.pb_sms_test.Name = "pb_sms_test"
        Me.pb_sms_test.Size = New System.Drawing.Size(75, 23)
        Me.pb_sms_test.TabIndex = 201
        Me.pb_sms_test.Text = "Test"
        TM.SettmBindableProperty(Me.pb_sms_test, "")
        TM.SettmColumnName(Me.pb_sms_test, "")
        TM.SettmDataFormatString(Me.pb_sms_test, "")
        TM.SettmDefaultValue(Me.pb_sms_test, "")
        TM.SettmGroupBy(Me.pb_sms_test, "")
        TM.SettmHaving(Me.pb_sms_test, "")
        TM.SettmNullValue(Me.pb_sms_test, "")
        TM.SettmSelectExpression(Me.pb_sms_test, "")
        Me.RadioGroup1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RadioGroup1.Location = New System.Drawing.Point(7, 46)
        Me.RadioGroup1.Name = "RadioGroup1"
        Me.RadioGroup1.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("C", "Windows klijent"), New DevExpress.XtraEditors.Controls.RadioGroupItem("S", "Centry SMS Service")})
        Me.RadioGroup1.Size = New System.Drawing.Size(422, 43)
        Me.RadioGroup1.TabIndex = 48
        TM.SettmBindableProperty(Me.RadioGroup1, "EditValue")
        TM.SettmColumnName(Me.RadioGroup1, "sms_send_service")
        TM.SettmDataFormatString(Me.RadioGroup1, "")
        TM.SettmDefaultValue(Me.RadioGroup1, "S")
        TM.SettmGroupBy(Me.RadioGroup1, "")
        TM.SettmHaving(Me.RadioGroup1, "")
        TM.SettmNullValue(Me.RadioGroup1, "")
        TM.SettmSelectExpression(Me.RadioGroup1, "")
        TM.SettmUseInInsert(Me.RadioGroup1, True)
        TM.SettmUseInSelect(Me.RadioGroup1, True)
        TM.SettmUseInUpdate(Me.RadioGroup1, True)
        Me.ElreVexLabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ElreVexLabelControl13.Location = New System.Drawing.Point(10, 27)
        Me.ElreVexLabelControl13.Name = "ElreVexLabelControl13"
        Me.ElreVexLabelControl13.Size = New System.Drawing.Size(137, 13)
        Me.ElreVexLabelControl13.TabIndex = 2
        Me.ElreVexLabelControl13.Text = "Način slanja SMS poruka"
        TM.SettmBindableProperty(Me.ElreVexLabelControl13, "")
        TM.SettmColumnName(Me.ElreVexLabelControl13, "")
        TM.SettmDataFormatString(Me.ElreVexLabelControl13, "")
        TM.SettmDefaultValue(Me.ElreVexLabelControl13, "")
        TM.SettmGroupBy(Me.ElreVexLabelControl13, "")
        TM.SettmHaving(Me.ElreVexLabelControl13, "")
        TM.SettmNullValue(Me.ElreVexLabelControl13, "")
        TM.SettmSelectExpression(Me.ElreVexLabelControl13, "")
        Me.ElreVexSpaceLabel30.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel30.FillEmptySpace = True
        Me.ElreVexSpaceLabel30.Location = New System.Drawing.Point(10, 118)
        Me.ElreVexSpaceLabel30.Name = "ElreVexSpaceLabel30"
        Me.ElreVexSpaceLabel30.Size = New System.Drawing.Size(65, 13)
        Me.ElreVexSpaceLabel30.TabIndex = 0
        Me.ElreVexSpaceLabel30.Text = "URL"
        TM.SettmBindableProperty(Me.ElreVexSpaceLabel30, "")
        TM.SettmColumnName(Me.ElreVexSpaceLabel30, "")
        TM.SettmDataFormatString(Me.ElreVexSpaceLabel30, "")
        TM.SettmDefaultValue(Me.ElreVexSpaceLabel30, "")
        TM.SettmGroupBy(Me.ElreVexSpaceLabel30, "")
        TM.SettmHaving(Me.ElreVexSpaceLabel30, "")
        TM.SettmNullValue(Me.ElreVexSpaceLabel30, "")
        TM.SettmSelectExpression(Me.ElreVexSpaceLabel30, "")
        Me.ElreVexLabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ElreVexLabelControl9.Location = New System.Drawing.Point(10, 96)
        Me.ElreVexLabelControl9.Name = "ElreVexLabelControl9"
        Me.ElreVexLabelControl9.Size = New System.Drawing.Size(38, 13)
        Me.ElreVexLabelControl9.TabIndex = 2
        Me.ElreVexLabelControl9.Text = "Server"
        TM.SettmBindableProperty(Me.ElreVexLabelControl9, "")
        TM.SettmColumnName(Me.ElreVexLabelControl9, "")
        TM.SettmDataFormatString(Me.ElreVexLabelControl9, "")
        TM.SettmDefaultValue(Me.ElreVexLabelControl9, "")
        TM.SettmGroupBy(Me.ElreVexLabelControl9, "")
        TM.SettmHaving(Me.ElreVexLabelControl9, "")
        TM.SettmNullValue(Me.ElreVexLabelControl9, "")
        TM.SettmSelectExpression(Me.ElreVexLabelControl9, "")
        Me.SMSUrl.EnterMoveNextControl = True
        Me.SMSUrl.Location = New System.Drawing.Point(81, 115)
        Me.SMSUrl.Name = "SMSUrl"
        Me.SMSUrl.Properties.MaxLength = 1000
        Me.SMSUrl.Size = New System.Drawing.Size(348, 20)
        Me.SMSUrl.TabIndex = 50
        TM.SettmBindableProperty(Me.SMSUrl, "")
        TM.SettmColumnName(Me.SMSUrl, "sms_url")
        TM.SettmDataFormatString(Me.SMSUrl, "")
        TM.SettmDefaultValue(Me.SMSUrl, "")
        TM.SettmGroupBy(Me.SMSUrl, "")
        TM.SettmHaving(Me.SMSUrl, "")
        TM.SettmNullValue(Me.SMSUrl, "")
        TM.SettmSelectExpression(Me.SMSUrl, "")
        TM.SettmUseInInsert(Me.SMSUrl, True)
        TM.SettmUseInSelect(Me.SMSUrl, True)
        TM.SettmUseInUpdate(Me.SMSUrl, True)
        Me.SMSAttrPort.EnterMoveNextControl = True
        Me.SMSAttrPort.Location = New System.Drawing.Point(81, 293)
        Me.SMSAttrPort.Name = "SMSAttrPort"
        Me.SMSAttrPort.Properties.MaxLength = 100
        Me.SMSAttrPort.Size = New System.Drawing.Size(348, 20)
        Me.SMSAttrPort.TabIndex = 55
        TM.SettmBindableProperty(Me.SMSAttrPort, "")
        TM.SettmColumnName(Me.SMSAttrPort, "sms_attr_port")
        TM.SettmDataFormatString(Me.SMSAttrPort, "")
        TM.SettmDefaultValue(Me.SMSAttrPort, "")
        TM.SettmGroupBy(Me.SMSAttrPort, "")
        TM.SettmHaving(Me.SMSAttrPort, "")
        TM.SettmNullValue(Me.SMSAttrPort, "")
        TM.SettmSelectExpression(Me.SMSAttrPort, "")
        TM.SettmUseInInsert(Me.SMSAttrPort, True)
        TM.SettmUseInSelect(Me.SMSAttrPort, True)
        TM.SettmUseInUpdate(Me.SMSAttrPort, True)
        Me.SMSAttrMessage.EnterMoveNextControl = True
        Me.SMSAttrMessage.Location = New System.Drawing.Point(81, 267)
        Me.SMSAttrMessage.Name = "SMSAttrMessage"
        Me.SMSAttrMessage.Properties.MaxLength = 100
        Me.SMSAttrMessage.Size = New System.Drawing.Size(348, 20)
        Me.SMSAttrMessage.TabIndex = 54
        TM.SettmBindableProperty(Me.SMSAttrMessage, "")
        TM.SettmColumnName(Me.SMSAttrMessage, "sms_attr_message")
        TM.SettmDataFormatString(Me.SMSAttrMessage, "")
        TM.SettmDefaultValue(Me.SMSAttrMessage, "")
        TM.SettmGroupBy(Me.SMSAttrMessage, "")
        TM.SettmHaving(Me.SMSAttrMessage, "")
        TM.SettmNullValue(Me.SMSAttrMessage, "")
        TM.SettmSelectExpression(Me.SMSAttrMessage, "")
        TM.SettmUseInInsert(Me.SMSAttrMessage, True)
        TM.SettmUseInSelect(Me.SMSAttrMessage, True)
        TM.SettmUseInUpdate(Me.SMSAttrMessage, True)
        Me.SMSAttrPhone.EnterMoveNextControl = True
        Me.SMSAttrPhone.Location = New System.Drawing.Point(81, 241)
        Me.SMSAttrPhone.Name = "SMSAttrPhone"
        Me.SMSAttrPhone.Properties.MaxLength = 100
        Me.SMSAttrPhone.Size = New System.Drawing.Size(348, 20)
        Me.SMSAttrPhone.TabIndex = 53
        TM.SettmBindableProperty(Me.SMSAttrPhone, "")
        TM.SettmColumnName(Me.SMSAttrPhone, "sms_attr_phone")
        TM.SettmDataFormatString(Me.SMSAttrPhone, "")
        TM.SettmDefaultValue(Me.SMSAttrPhone, "")
        TM.SettmGroupBy(Me.SMSAttrPhone, "")
        TM.SettmHaving(Me.SMSAttrPhone, "")
        TM.SettmNullValue(Me.SMSAttrPhone, "")
        TM.SettmSelectExpression(Me.SMSAttrPhone, "")
        TM.SettmUseInInsert(Me.SMSAttrPhone, True)
        TM.SettmUseInSelect(Me.SMSAttrPhone, True)
        TM.SettmUseInUpdate(Me.SMSAttrPhone, True)
        Me.SMSAttrPassword.EnterMoveNextControl = True
        Me.SMSAttrPassword.Location = New System.Drawing.Point(81, 215)
        Me.SMSAttrPassword.Name = "SMSAttrPassword"
        Me.SMSAttrPassword.Properties.MaxLength = 100
        Me.SMSAttrPassword.Size = New System.Drawing.Size(348, 20)
    End Sub

End Class
