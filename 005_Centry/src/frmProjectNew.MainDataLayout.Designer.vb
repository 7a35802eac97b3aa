Imports DevExpress.Utils.Menu
Imports DevExpress.XtraEditors
Imports ObdaBex.Workspace

Partial Class frmProjectNew
    Inherits ElreVexEditForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmProjectNew))
        Me.ElreVexSpaceLabel7.TabIndex = 122
        Me.ElreVexSpaceLabel7.Text = "Snimanje telefonskih razgovora"
        TM.SettmBindableProperty(Me.ElreVexSpaceLabel7, "")
        TM.SettmColumnName(Me.ElreVexSpaceLabel7, "")
        TM.SettmDataFormatString(Me.ElreVexSpaceLabel7, "")
        TM.SettmDefaultValue(Me.ElreVexSpaceLabel7, "")
        TM.SettmGroupBy(Me.ElreVexSpaceLabel7, "")
        TM.SettmHaving(Me.ElreVexSpaceLabel7, "")
        TM.SettmNullValue(Me.ElreVexSpaceLabel7, "")
        TM.SettmSelectExpression(Me.ElreVexSpaceLabel7, "")
        '
        'ElreVexGroupControl8
        '
        Me.ElreVexGroupControl8.Controls.Add(Me.ElreVexCheckEdit10)
        Me.ElreVexGroupControl8.Controls.Add(Me.ElreVexCheckEdit12)
        Me.ElreVexGroupControl8.Controls.Add(Me.ElreVexCalcEdit1)
        Me.ElreVexGroupControl8.Controls.Add(Me.ElreVexSpaceLabel4)
        Me.ElreVexGroupControl8.Location = New System.Drawing.Point(592, 564)
        Me.ElreVexGroupControl8.Name = "ElreVexGroupControl8"
        Me.ElreVexGroupControl8.Size = New System.Drawing.Size(258, 185)
        Me.ElreVexGroupControl8.TabIndex = 126
        Me.ElreVexGroupControl8.Text = "Anketa"
        TM.SettmBindableProperty(Me.ElreVexGroupControl8, "")
        TM.SettmColumnName(Me.ElreVexGroupControl8, "")
        TM.SettmDataFormatString(Me.ElreVexGroupControl8, "")
        TM.SettmDefaultValue(Me.ElreVexGroupControl8, "")
        TM.SettmGroupBy(Me.ElreVexGroupControl8, "")
        TM.SettmHaving(Me.ElreVexGroupControl8, "")
        TM.SettmNullValue(Me.ElreVexGroupControl8, "")
        TM.SettmSelectExpression(Me.ElreVexGroupControl8, "")
        '
        'ElreVexCheckEdit10
        '
        Me.ElreVexCheckEdit10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ElreVexCheckEdit10.Location = New System.Drawing.Point(5, 30)
        Me.ElreVexCheckEdit10.Name = "ElreVexCheckEdit10"
        Me.ElreVexCheckEdit10.Properties.Caption = "Samo se ispunjava upitnik"
        Me.ElreVexCheckEdit10.Size = New System.Drawing.Size(235, 19)
        Me.ElreVexCheckEdit10.TabIndex = 60
        TM.SettmBindableProperty(Me.ElreVexCheckEdit10, "Checked")
        TM.SettmColumnName(Me.ElreVexCheckEdit10, "call_center_survey_only")
        TM.SettmDataFormatString(Me.ElreVexCheckEdit10, "")
        TM.SettmDataFormatting(Me.ElreVexCheckEdit10, ObdaBex.Database.TransactionManager.DataFormatting.Boolean)
        TM.SettmDefaultValue(Me.ElreVexCheckEdit10, "")
        TM.SettmGroupBy(Me.ElreVexCheckEdit10, "")
        TM.SettmHaving(Me.ElreVexCheckEdit10, "")
        TM.SettmNullValue(Me.ElreVexCheckEdit10, "")
        TM.SettmSelectExpression(Me.ElreVexCheckEdit10, "")
        TM.SettmUseInInsert(Me.ElreVexCheckEdit10, True)
        TM.SettmUseInSelect(Me.ElreVexCheckEdit10, True)
        TM.SettmUseInUpdate(Me.ElreVexCheckEdit10, True)
        '
        'ElreVexCheckEdit12
        '
        Me.ElreVexCheckEdit12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ElreVexCheckEdit12.Location = New System.Drawing.Point(5, 55)
        Me.ElreVexCheckEdit12.Name = "ElreVexCheckEdit12"
        Me.ElreVexCheckEdit12.Properties.Caption = "Vidljivi su podaci o osobi"
        Me.ElreVexCheckEdit12.Size = New System.Drawing.Size(235, 19)
        Me.ElreVexCheckEdit12.TabIndex = 61
        TM.SettmBindableProperty(Me.ElreVexCheckEdit12, "Checked")
        TM.SettmColumnName(Me.ElreVexCheckEdit12, "call_center_survey_person_data")
        TM.SettmDataFormatString(Me.ElreVexCheckEdit12, "")
        TM.SettmDataFormatting(Me.ElreVexCheckEdit12, ObdaBex.Database.TransactionManager.DataFormatting.Boolean)
        TM.SettmDefaultValue(Me.ElreVexCheckEdit12, "1")
        TM.SettmGroupBy(Me.ElreVexCheckEdit12, "")
        TM.SettmHaving(Me.ElreVexCheckEdit12, "")
        TM.SettmNullValue(Me.ElreVexCheckEdit12, "")
        TM.SettmSelectExpression(Me.ElreVexCheckEdit12, "")
        TM.SettmUseInInsert(Me.ElreVexCheckEdit12, True)
        TM.SettmUseInSelect(Me.ElreVexCheckEdit12, True)
        TM.SettmUseInUpdate(Me.ElreVexCheckEdit12, True)
        '
        'ElreVexCalcEdit1
        '
        Me.ElreVexCalcEdit1.EnterMoveNextControl = True
        Me.ElreVexCalcEdit1.Location = New System.Drawing.Point(118, 85)
        Me.ElreVexCalcEdit1.Name = "ElreVexCalcEdit1"
        Me.ElreVexCalcEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ElreVexCalcEdit1.Properties.Appearance.Options.UseFont = True
        Me.ElreVexCalcEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ElreVexCalcEdit1.Properties.DisplayFormat.FormatString = "d0"
        Me.ElreVexCalcEdit1.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ElreVexCalcEdit1.Properties.EditFormat.FormatString = "d0"
        Me.ElreVexCalcEdit1.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ElreVexCalcEdit1.Properties.Mask.EditMask = "d0"
        Me.ElreVexCalcEdit1.Properties.Precision = 0
        Me.ElreVexCalcEdit1.Size = New System.Drawing.Size(100, 20)
        Me.ElreVexCalcEdit1.TabIndex = 62
        TM.SettmBindableProperty(Me.ElreVexCalcEdit1, "EditValue")
        TM.SettmColumnName(Me.ElreVexCalcEdit1, "survey_max_count")
        TM.SettmDataFormatString(Me.ElreVexCalcEdit1, "")
        TM.SettmDataFormatting(Me.ElreVexCalcEdit1, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        TM.SettmDefaultValue(Me.ElreVexCalcEdit1, "")
        TM.SettmGroupBy(Me.ElreVexCalcEdit1, "")
        TM.SettmHaving(Me.ElreVexCalcEdit1, "")
        TM.SettmNullValue(Me.ElreVexCalcEdit1, "")
        TM.SettmSelectExpression(Me.ElreVexCalcEdit1, "")
        TM.SettmUseInInsert(Me.ElreVexCalcEdit1, True)
        TM.SettmUseInSelect(Me.ElreVexCalcEdit1, True)
        TM.SettmUseInUpdate(Me.ElreVexCalcEdit1, True)
        '
        'ElreVexSpaceLabel4
        '
        Me.ElreVexSpaceLabel4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel4.FillEmptySpace = True
        Me.ElreVexSpaceLabel4.Location = New System.Drawing.Point(5, 88)
        Me.ElreVexSpaceLabel4.Name = "ElreVexSpaceLabel4"
        Me.ElreVexSpaceLabel4.Size = New System.Drawing.Size(107, 13)
        Me.ElreVexSpaceLabel4.TabIndex = 118
        Me.ElreVexSpaceLabel4.Text = "Max. broj anketa"
        TM.SettmBindableProperty(Me.ElreVexSpaceLabel4, "")
        TM.SettmColumnName(Me.ElreVexSpaceLabel4, "")
        TM.SettmDataFormatString(Me.ElreVexSpaceLabel4, "")
        TM.SettmDefaultValue(Me.ElreVexSpaceLabel4, "")
        TM.SettmGroupBy(Me.ElreVexSpaceLabel4, "")
        TM.SettmHaving(Me.ElreVexSpaceLabel4, "")
        TM.SettmNullValue(Me.ElreVexSpaceLabel4, "")
        TM.SettmSelectExpression(Me.ElreVexSpaceLabel4, "")
        '
        'ElreVexGroupControl5
        '
        Me.ElreVexGroupControl5.Controls.Add(Me.chooserCompanyInterest)
        Me.ElreVexGroupControl5.Controls.Add(Me.chooserPersonInterest)
        Me.ElreVexGroupControl5.Controls.Add(Me.ElreVexSpaceLabel16)
        Me.ElreVexGroupControl5.Controls.Add(Me.ElreVexSpaceLabel14)
        Me.ElreVexGroupControl5.Controls.Add(Me.ElreVexLabelControl2)
        Me.ElreVexGroupControl5.Controls.Add(Me.ChooserControl2)
        Me.ElreVexGroupControl5.Controls.Add(Me.ElreVexCheckEdit4)
        Me.ElreVexGroupControl5.Controls.Add(Me.ElreVexCalcEdit2)
        Me.ElreVexGroupControl5.Controls.Add(Me.ElreVexSpaceLabel8)
        Me.ElreVexGroupControl5.Controls.Add(Me.ElreVexSpaceLabel10)
        Me.ElreVexGroupControl5.Location = New System.Drawing.Point(4, 564)
        Me.ElreVexGroupControl5.Name = "ElreVexGroupControl5"
        Me.ElreVexGroupControl5.Size = New System.Drawing.Size(582, 185)
        Me.ElreVexGroupControl5.TabIndex = 126
        Me.ElreVexGroupControl5.Text = "Financijske postavke"
        TM.SettmBindableProperty(Me.ElreVexGroupControl5, "")
        TM.SettmColumnName(Me.ElreVexGroupControl5, "")
        TM.SettmDataFormatString(Me.ElreVexGroupControl5, "")
        TM.SettmDefaultValue(Me.ElreVexGroupControl5, "")
        TM.SettmGroupBy(Me.ElreVexGroupControl5, "")
        TM.SettmHaving(Me.ElreVexGroupControl5, "")
        TM.SettmNullValue(Me.ElreVexGroupControl5, "")
        TM.SettmSelectExpression(Me.ElreVexGroupControl5, "")
        '
        'chooserCompanyInterest
        '
        Me.chooserCompanyInterest.CentryAddNewAllowed = False
        Me.chooserCompanyInterest.CentryAutoFetchDataOnPopup = True
        Me.chooserCompanyInterest.CentryDataObjectType = mdlEnumerators.DataObjectType.Interest
        Me.chooserCompanyInterest.CentryEnabledEntry = True
        Me.chooserCompanyInterest.CentryEnabledFinder = True
        Me.chooserCompanyInterest.CentryReadOnly = False
        Me.chooserCompanyInterest.CentryReadOnlyShowLabel = False
        Me.chooserCompanyInterest.CentryRemoveAllowed = True
        Me.chooserCompanyInterest.CentryShowOnlyButton = False
        Me.chooserCompanyInterest.CentryWhere = ""
        Me.chooserCompanyInterest.ID = Nothing
        Me.chooserCompanyInterest.IDArray = CType(resources.GetObject("chooserCompanyInterest.IDArray"), System.Collections.Generic.List(Of Long))
        Me.chooserCompanyInterest.Location = New System.Drawing.Point(204, 144)
        Me.chooserCompanyInterest.MultiSelect = False
        Me.chooserCompanyInterest.Name = "chooserCompanyInterest"
        Me.chooserCompanyInterest.Size = New System.Drawing.Size(367, 20)
        Me.chooserCompanyInterest.TabIndex = 34
        TM.SettmBindableProperty(Me.chooserCompanyInterest, "ID")
        TM.SettmColumnName(Me.chooserCompanyInterest, "company_interest_id")
        TM.SettmDataFormatString(Me.chooserCompanyInterest, "")
        TM.SettmDataFormatting(Me.chooserCompanyInterest, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        TM.SettmDefaultValue(Me.chooserCompanyInterest, "")
        TM.SettmGroupBy(Me.chooserCompanyInterest, "")
        TM.SettmHaving(Me.chooserCompanyInterest, "")
        TM.SettmNullValue(Me.chooserCompanyInterest, "")
        TM.SettmSelectExpression(Me.chooserCompanyInterest, "")
        TM.SettmUseInInsert(Me.chooserCompanyInterest, True)
        TM.SettmUseInSelect(Me.chooserCompanyInterest, True)
        TM.SettmUseInUpdate(Me.chooserCompanyInterest, True)
        '
        'chooserPersonInterest
        '
        Me.chooserPersonInterest.CentryAddNewAllowed = False
        Me.chooserPersonInterest.CentryAutoFetchDataOnPopup = True
        Me.chooserPersonInterest.CentryDataObjectType = mdlEnumerators.DataObjectType.Interest
        Me.chooserPersonInterest.CentryEnabledEntry = True
        Me.chooserPersonInterest.CentryEnabledFinder = True
        Me.chooserPersonInterest.CentryReadOnly = False
        Me.chooserPersonInterest.CentryReadOnlyShowLabel = False
        Me.chooserPersonInterest.CentryRemoveAllowed = True
        Me.chooserPersonInterest.CentryShowOnlyButton = False
        Me.chooserPersonInterest.CentryWhere = ""
        Me.chooserPersonInterest.ID = Nothing
        Me.chooserPersonInterest.IDArray = CType(resources.GetObject("chooserPersonInterest.IDArray"), System.Collections.Generic.List(Of Long))
        Me.chooserPersonInterest.Location = New System.Drawing.Point(204, 118)
        Me.chooserPersonInterest.MultiSelect = False
        Me.chooserPersonInterest.Name = "chooserPersonInterest"
        Me.chooserPersonInterest.Size = New System.Drawing.Size(367, 20)
        Me.chooserPersonInterest.TabIndex = 33
        TM.SettmBindableProperty(Me.chooserPersonInterest, "ID")
        TM.SettmColumnName(Me.chooserPersonInterest, "person_interest_id")
        TM.SettmDataFormatString(Me.chooserPersonInterest, "")
        TM.SettmDataFormatting(Me.chooserPersonInterest, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        TM.SettmDefaultValue(Me.chooserPersonInterest, "")
        TM.SettmGroupBy(Me.chooserPersonInterest, "")
        TM.SettmHaving(Me.chooserPersonInterest, "")
        TM.SettmNullValue(Me.chooserPersonInterest, "")
        TM.SettmSelectExpression(Me.chooserPersonInterest, "")
        TM.SettmUseInInsert(Me.chooserPersonInterest, True)
        TM.SettmUseInSelect(Me.chooserPersonInterest, True)
        TM.SettmUseInUpdate(Me.chooserPersonInterest, True)
        '
        'ElreVexSpaceLabel16
        '
        Me.ElreVexSpaceLabel16.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel16.FillEmptySpace = True
        Me.ElreVexSpaceLabel16.Location = New System.Drawing.Point(15, 147)
        Me.ElreVexSpaceLabel16.Name = "ElreVexSpaceLabel16"
        Me.ElreVexSpaceLabel16.Size = New System.Drawing.Size(183, 13)
        Me.ElreVexSpaceLabel16.TabIndex = 210
        Me.ElreVexSpaceLabel16.Text = "Kamate za pravne osobe"
        TM.SettmBindableProperty(Me.ElreVexSpaceLabel16, "")
        TM.SettmColumnName(Me.ElreVexSpaceLabel16, "")
        TM.SettmDataFormatString(Me.ElreVexSpaceLabel16, "")
        TM.SettmDefaultValue(Me.ElreVexSpaceLabel16, "")
        TM.SettmGroupBy(Me.ElreVexSpaceLabel16, "")
        TM.SettmHaving(Me.ElreVexSpaceLabel16, "")
        TM.SettmNullValue(Me.ElreVexSpaceLabel16, "")
        TM.SettmSelectExpression(Me.ElreVexSpaceLabel16, "")
        '
        'ElreVexSpaceLabel14
        '
        Me.ElreVexSpaceLabel14.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel14.FillEmptySpace = True
        Me.ElreVexSpaceLabel14.Location = New System.Drawing.Point(15, 121)
        Me.ElreVexSpaceLabel14.Name = "ElreVexSpaceLabel14"
        Me.ElreVexSpaceLabel14.Size = New System.Drawing.Size(183, 13)
        Me.ElreVexSpaceLabel14.TabIndex = 211
        Me.ElreVexSpaceLabel14.Text = "Kamate za fizičke osobe"
        TM.SettmBindableProperty(Me.ElreVexSpaceLabel14, "")
        TM.SettmColumnName(Me.ElreVexSpaceLabel14, "")
        TM.SettmDataFormatString(Me.ElreVexSpaceLabel14, "")
        TM.SettmDefaultValue(Me.ElreVexSpaceLabel14, "")
        TM.SettmGroupBy(Me.ElreVexSpaceLabel14, "")
        TM.SettmHaving(Me.ElreVexSpaceLabel14, "")
        TM.SettmNullValue(Me.ElreVexSpaceLabel14, "")
        TM.SettmSelectExpression(Me.ElreVexSpaceLabel14, "")
        '
        'ElreVexLabelControl2
        '
        Me.ElreVexLabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ElreVexLabelControl2.Location = New System.Drawing.Point(230, 37)
        Me.ElreVexLabelControl2.Name = "ElreVexLabelControl2"
        Me.ElreVexLabelControl2.Size = New System.Drawing.Size(11, 13)
        Me.ElreVexLabelControl2.TabIndex = 119
        Me.ElreVexLabelControl2.Text = "%"
        TM.SettmBindableProperty(Me.ElreVexLabelControl2, "")
        TM.SettmColumnName(Me.ElreVexLabelControl2, "")
        TM.SettmDataFormatString(Me.ElreVexLabelControl2, "")
        TM.SettmDefaultValue(Me.ElreVexLabelControl2, "")
        TM.SettmGroupBy(Me.ElreVexLabelControl2, "")
        TM.SettmHaving(Me.ElreVexLabelControl2, "")
        TM.SettmNullValue(Me.ElreVexLabelControl2, "")
        TM.SettmSelectExpression(Me.ElreVexLabelControl2, "")
        '
        'ChooserControl2
        '
        Me.ChooserControl2.CentryAddNewAllowed = False
        Me.ChooserControl2.CentryAutoFetchDataOnPopup = True
        Me.ChooserControl2.CentryDataObjectType = mdlEnumerators.DataObjectType.Tax
        Me.ChooserControl2.CentryEnabledEntry = True
        Me.ChooserControl2.CentryEnabledFinder = True
        Me.ChooserControl2.CentryReadOnly = False
        Me.ChooserControl2.CentryReadOnlyShowLabel = False
        Me.ChooserControl2.CentryRemoveAllowed = True
        Me.ChooserControl2.CentryShowOnlyButton = False
        Me.ChooserControl2.CentryWhere = ""
        Me.ChooserControl2.ID = Nothing
        Me.ChooserControl2.IDArray = CType(resources.GetObject("ChooserControl2.IDArray"), System.Collections.Generic.List(Of Long))
        Me.ChooserControl2.Location = New System.Drawing.Point(128, 87)
        Me.ChooserControl2.MultiSelect = False
        Me.ChooserControl2.Name = "ChooserControl2"
        Me.ChooserControl2.Size = New System.Drawing.Size(100, 20)
        Me.ChooserControl2.TabIndex = 32
        TM.SettmBindableProperty(Me.ChooserControl2, "ID")
        TM.SettmColumnName(Me.ChooserControl2, "commission_fee_tax_id")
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
        '
        'ElreVexCheckEdit4
        '
        Me.ElreVexCheckEdit4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ElreVexCheckEdit4.Location = New System.Drawing.Point(15, 60)
        Me.ElreVexCheckEdit4.Name = "ElreVexCheckEdit4"
        Me.ElreVexCheckEdit4.Properties.Caption = "Porez je uključen u proviziju"
        Me.ElreVexCheckEdit4.Size = New System.Drawing.Size(549, 19)
        Me.ElreVexCheckEdit4.TabIndex = 31
        TM.SettmBindableProperty(Me.ElreVexCheckEdit4, "Checked")
        TM.SettmColumnName(Me.ElreVexCheckEdit4, "commission_fee_tax_included")
        TM.SettmDataFormatString(Me.ElreVexCheckEdit4, "")
        TM.SettmDataFormatting(Me.ElreVexCheckEdit4, ObdaBex.Database.TransactionManager.DataFormatting.Boolean)
        TM.SettmDefaultValue(Me.ElreVexCheckEdit4, "1")
        TM.SettmGroupBy(Me.ElreVexCheckEdit4, "")
        TM.SettmHaving(Me.ElreVexCheckEdit4, "")
        TM.SettmNullValue(Me.ElreVexCheckEdit4, "")
        TM.SettmSelectExpression(Me.ElreVexCheckEdit4, "")
        TM.SettmUseInInsert(Me.ElreVexCheckEdit4, True)
        TM.SettmUseInSelect(Me.ElreVexCheckEdit4, True)
        TM.SettmUseInUpdate(Me.ElreVexCheckEdit4, True)
        '
        'ElreVexCalcEdit2
        '
        Me.ElreVexCalcEdit2.EnterMoveNextControl = True
        Me.ElreVexCalcEdit2.Location = New System.Drawing.Point(98, 34)
        Me.ElreVexCalcEdit2.Name = "ElreVexCalcEdit2"
        Me.ElreVexCalcEdit2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ElreVexCalcEdit2.Properties.Appearance.Options.UseFont = True
        Me.ElreVexCalcEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ElreVexCalcEdit2.Properties.DisplayFormat.FormatString = "n6"
        Me.ElreVexCalcEdit2.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ElreVexCalcEdit2.Properties.EditFormat.FormatString = "n6"
        Me.ElreVexCalcEdit2.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ElreVexCalcEdit2.Properties.Mask.EditMask = "n6"
        Me.ElreVexCalcEdit2.Size = New System.Drawing.Size(130, 20)
        Me.ElreVexCalcEdit2.TabIndex = 30
        TM.SettmBindableProperty(Me.ElreVexCalcEdit2, "EditValue")
        TM.SettmColumnName(Me.ElreVexCalcEdit2, "commission_fee")
        TM.SettmDataFormatString(Me.ElreVexCalcEdit2, "")
        TM.SettmDataFormatting(Me.ElreVexCalcEdit2, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        TM.SettmDefaultValue(Me.ElreVexCalcEdit2, "")
        TM.SettmGroupBy(Me.ElreVexCalcEdit2, "")
        TM.SettmHaving(Me.ElreVexCalcEdit2, "")
        TM.SettmNullValue(Me.ElreVexCalcEdit2, "")
        TM.SettmSelectExpression(Me.ElreVexCalcEdit2, "")
        TM.SettmUseInInsert(Me.ElreVexCalcEdit2, True)
        TM.SettmUseInSelect(Me.ElreVexCalcEdit2, True)
        TM.SettmUseInUpdate(Me.ElreVexCalcEdit2, True)
        '
        'ElreVexSpaceLabel8
        '
        Me.ElreVexSpaceLabel8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel8.FillEmptySpace = True
        Me.ElreVexSpaceLabel8.Location = New System.Drawing.Point(15, 37)
        Me.ElreVexSpaceLabel8.Name = "ElreVexSpaceLabel8"
        Me.ElreVexSpaceLabel8.Size = New System.Drawing.Size(77, 13)
        Me.ElreVexSpaceLabel8.TabIndex = 118
        Me.ElreVexSpaceLabel8.Text = "Provizija"
        TM.SettmBindableProperty(Me.ElreVexSpaceLabel8, "")
        TM.SettmColumnName(Me.ElreVexSpaceLabel8, "")
        TM.SettmDataFormatString(Me.ElreVexSpaceLabel8, "")
        TM.SettmDefaultValue(Me.ElreVexSpaceLabel8, "")
        TM.SettmGroupBy(Me.ElreVexSpaceLabel8, "")
        TM.SettmHaving(Me.ElreVexSpaceLabel8, "")
        TM.SettmNullValue(Me.ElreVexSpaceLabel8, "")
        TM.SettmSelectExpression(Me.ElreVexSpaceLabel8, "")
        '
        'ElreVexSpaceLabel10
        '
        Me.ElreVexSpaceLabel10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel10.FillEmptySpace = True
        Me.ElreVexSpaceLabel10.Location = New System.Drawing.Point(15, 92)
        Me.ElreVexSpaceLabel10.Name = "ElreVexSpaceLabel10"
        Me.ElreVexSpaceLabel10.Size = New System.Drawing.Size(106, 13)
        Me.ElreVexSpaceLabel10.TabIndex = 122
        Me.ElreVexSpaceLabel10.Text = "Porezna stopa"
        TM.SettmBindableProperty(Me.ElreVexSpaceLabel10, "")
        TM.SettmColumnName(Me.ElreVexSpaceLabel10, "")
        TM.SettmDataFormatString(Me.ElreVexSpaceLabel10, "")
        TM.SettmDefaultValue(Me.ElreVexSpaceLabel10, "")
        TM.SettmGroupBy(Me.ElreVexSpaceLabel10, "")
        TM.SettmHaving(Me.ElreVexSpaceLabel10, "")
        TM.SettmNullValue(Me.ElreVexSpaceLabel10, "")
        TM.SettmSelectExpression(Me.ElreVexSpaceLabel10, "")
        '
        'ElreVexGroupControl6
        '
        Me.ElreVexGroupControl6.Controls.Add(Me.Priority)
        Me.ElreVexGroupControl6.Controls.Add(Me.pb_responisble)
        Me.ElreVexGroupControl6.Controls.Add(Me.chkCallCenterResponisbleOnly)
        Me.ElreVexGroupControl6.Controls.Add(Me.ElreVexSpaceLabel11)
        Me.ElreVexGroupControl6.Location = New System.Drawing.Point(592, 299)
        Me.ElreVexGroupControl6.Name = "ElreVexGroupControl6"
        Me.ElreVexGroupControl6.Size = New System.Drawing.Size(258, 259)
        Me.ElreVexGroupControl6.TabIndex = 126
        Me.ElreVexGroupControl6.Text = "Pozivni centar"
        TM.SettmBindableProperty(Me.ElreVexGroupControl6, "")
        TM.SettmColumnName(Me.ElreVexGroupControl6, "")
        TM.SettmDataFormatString(Me.ElreVexGroupControl6, "")
        TM.SettmDefaultValue(Me.ElreVexGroupControl6, "")
        TM.SettmGroupBy(Me.ElreVexGroupControl6, "")
        TM.SettmHaving(Me.ElreVexGroupControl6, "")
        TM.SettmNullValue(Me.ElreVexGroupControl6, "")
        TM.SettmSelectExpression(Me.ElreVexGroupControl6, "")
        '
        'Priority
        '
        Me.Priority.Location = New System.Drawing.Point(84, 64)
        Me.Priority.MenuManager = Me.BM
        Me.Priority.Name = "Priority"
        Me.Priority.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Priority.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("name", "name")})
        Me.Priority.Properties.DisplayMember = "name"
        Me.Priority.Properties.DropDownRows = 3
        Me.Priority.Properties.NullText = " "
        Me.Priority.Properties.ShowFooter = False
        Me.Priority.Properties.ShowHeader = False
        Me.Priority.Properties.ValueMember = "id"
        Me.Priority.Size = New System.Drawing.Size(157, 20)
        Me.Priority.TabIndex = 51
        TM.SettmBindableProperty(Me.Priority, "EditValue")
        TM.SettmColumnName(Me.Priority, "priority")
        TM.SettmDataFormatString(Me.Priority, "")
        TM.SettmDataFormatting(Me.Priority, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        TM.SettmDefaultValue(Me.Priority, "3")
        TM.SettmGroupBy(Me.Priority, "")
        TM.SettmHaving(Me.Priority, "")
        TM.SettmNullValue(Me.Priority, "")
        TM.SettmSelectExpression(Me.Priority, "")
        TM.SettmUseInInsert(Me.Priority, True)
        TM.SettmUseInSelect(Me.Priority, True)
        TM.SettmUseInUpdate(Me.Priority, True)
        '
        'pb_responisble
        '
        Me.pb_responisble.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_responisble.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_responisble.Image = My.Resources.Resources.user_16
        Me.pb_responisble.Location = New System.Drawing.Point(5, 128)
        Me.pb_responisble.Name = "pb_responisble"
        Me.pb_responisble.Size = New System.Drawing.Size(165, 23)
        Me.pb_responisble.TabIndex = 52
        Me.pb_responisble.Text = "Podešavanje pristupa..."
        TM.SettmBindableProperty(Me.pb_responisble, "")
        TM.SettmColumnName(Me.pb_responisble, "")
        TM.SettmDataFormatString(Me.pb_responisble, "")
        TM.SettmDefaultValue(Me.pb_responisble, "")
        TM.SettmGroupBy(Me.pb_responisble, "")
        TM.SettmHaving(Me.pb_responisble, "")
        TM.SettmNullValue(Me.pb_responisble, "")
        TM.SettmSelectExpression(Me.pb_responisble, "")
        '
        'chkCallCenterResponisbleOnly
        '
        Me.chkCallCenterResponisbleOnly.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkCallCenterResponisbleOnly.Location = New System.Drawing.Point(5, 30)
        Me.chkCallCenterResponisbleOnly.Name = "chkCallCenterResponisbleOnly"
        Me.chkCallCenterResponisbleOnly.Properties.Caption = "Predmeti vidljivi samo rješavateljima"
        Me.chkCallCenterResponisbleOnly.Size = New System.Drawing.Size(235, 19)
        Me.chkCallCenterResponisbleOnly.TabIndex = 50
        TM.SettmBindableProperty(Me.chkCallCenterResponisbleOnly, "Checked")
        TM.SettmColumnName(Me.chkCallCenterResponisbleOnly, "call_center_responisble_only")
        TM.SettmDataFormatString(Me.chkCallCenterResponisbleOnly, "")
        TM.SettmDataFormatting(Me.chkCallCenterResponisbleOnly, ObdaBex.Database.TransactionManager.DataFormatting.Boolean)
        TM.SettmDefaultValue(Me.chkCallCenterResponisbleOnly, "1")
        TM.SettmGroupBy(Me.chkCallCenterResponisbleOnly, "")
        TM.SettmHaving(Me.chkCallCenterResponisbleOnly, "")
        TM.SettmNullValue(Me.chkCallCenterResponisbleOnly, "")
        TM.SettmSelectExpression(Me.chkCallCenterResponisbleOnly, "")
        TM.SettmUseInInsert(Me.chkCallCenterResponisbleOnly, True)
        TM.SettmUseInSelect(Me.chkCallCenterResponisbleOnly, True)
        TM.SettmUseInUpdate(Me.chkCallCenterResponisbleOnly, True)
        '
        'ElreVexSpaceLabel11
        '
        Me.ElreVexSpaceLabel11.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel11.FillEmptySpace = True
        Me.ElreVexSpaceLabel11.Location = New System.Drawing.Point(5, 67)
        Me.ElreVexSpaceLabel11.Name = "ElreVexSpaceLabel11"
        Me.ElreVexSpaceLabel11.Size = New System.Drawing.Size(73, 13)
        Me.ElreVexSpaceLabel11.TabIndex = 118
        Me.ElreVexSpaceLabel11.Text = "Prioritet"
        TM.SettmBindableProperty(Me.ElreVexSpaceLabel11, "")
        TM.SettmColumnName(Me.ElreVexSpaceLabel11, "")
        TM.SettmDataFormatString(Me.ElreVexSpaceLabel11, "")
        TM.SettmDefaultValue(Me.ElreVexSpaceLabel11, "")
        TM.SettmGroupBy(Me.ElreVexSpaceLabel11, "")
        TM.SettmHaving(Me.ElreVexSpaceLabel11, "")
        TM.SettmNullValue(Me.ElreVexSpaceLabel11, "")
        TM.SettmSelectExpression(Me.ElreVexSpaceLabel11, "")
        '
        'ElreVexGroupControl3
        '
        Me.ElreVexGroupControl3.Controls.Add(Me.ElreVexSpaceLabel9)
        Me.ElreVexGroupControl3.Controls.Add(Me.ElreVexSpaceLabel25)
        Me.ElreVexGroupControl3.Controls.Add(Me.ChooserControl1)
        Me.ElreVexGroupControl3.Controls.Add(Me.ChooserControl10)
        Me.ElreVexGroupControl3.Location = New System.Drawing.Point(4, 299)
        Me.ElreVexGroupControl3.Name = "ElreVexGroupControl3"
        Me.ElreVexGroupControl3.Size = New System.Drawing.Size(582, 80)
        Me.ElreVexGroupControl3.TabIndex = 20
        Me.ElreVexGroupControl3.Text = "Unos novih predmeta"
        TM.SettmBindableProperty(Me.ElreVexGroupControl3, "")
        TM.SettmColumnName(Me.ElreVexGroupControl3, "")
        TM.SettmDataFormatString(Me.ElreVexGroupControl3, "")
        TM.SettmDefaultValue(Me.ElreVexGroupControl3, "")
        TM.SettmGroupBy(Me.ElreVexGroupControl3, "")
        TM.SettmHaving(Me.ElreVexGroupControl3, "")
        TM.SettmNullValue(Me.ElreVexGroupControl3, "")
        TM.SettmSelectExpression(Me.ElreVexGroupControl3, "")
        '
        'ElreVexSpaceLabel9
        '
        Me.ElreVexSpaceLabel9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel9.FillEmptySpace = True
        Me.ElreVexSpaceLabel9.Location = New System.Drawing.Point(15, 53)
        Me.ElreVexSpaceLabel9.Name = "ElreVexSpaceLabel9"
        Me.ElreVexSpaceLabel9.Size = New System.Drawing.Size(108, 13)
        Me.ElreVexSpaceLabel9.TabIndex = 317
        Me.ElreVexSpaceLabel9.Text = "Početni status"
        TM.SettmBindableProperty(Me.ElreVexSpaceLabel9, "")
        TM.SettmColumnName(Me.ElreVexSpaceLabel9, "")
        TM.SettmDataFormatString(Me.ElreVexSpaceLabel9, "")
        TM.SettmDefaultValue(Me.ElreVexSpaceLabel9, "")
        TM.SettmGroupBy(Me.ElreVexSpaceLabel9, "")
        TM.SettmHaving(Me.ElreVexSpaceLabel9, "")
        TM.SettmNullValue(Me.ElreVexSpaceLabel9, "")
        TM.SettmSelectExpression(Me.ElreVexSpaceLabel9, "")
        '
        'ElreVexSpaceLabel25
        '
        Me.ElreVexSpaceLabel25.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel25.FillEmptySpace = True
        Me.ElreVexSpaceLabel25.Location = New System.Drawing.Point(15, 27)
        Me.ElreVexSpaceLabel25.Name = "ElreVexSpaceLabel25"
        Me.ElreVexSpaceLabel25.Size = New System.Drawing.Size(108, 13)
        Me.ElreVexSpaceLabel25.TabIndex = 317
        Me.ElreVexSpaceLabel25.Text = "Valuta"
        TM.SettmBindableProperty(Me.ElreVexSpaceLabel25, "")
        TM.SettmColumnName(Me.ElreVexSpaceLabel25, "")
        TM.SettmDataFormatString(Me.ElreVexSpaceLabel25, "")
        TM.SettmDefaultValue(Me.ElreVexSpaceLabel25, "")
        TM.SettmGroupBy(Me.ElreVexSpaceLabel25, "")
        TM.SettmHaving(Me.ElreVexSpaceLabel25, "")
        TM.SettmNullValue(Me.ElreVexSpaceLabel25, "")
        TM.SettmSelectExpression(Me.ElreVexSpaceLabel25, "")
        '
        'ChooserControl1
        '
        Me.ChooserControl1.CentryAddNewAllowed = False
        Me.ChooserControl1.CentryAutoFetchDataOnPopup = True
        Me.ChooserControl1.CentryDataObjectType = mdlEnumerators.DataObjectType.Status
        Me.ChooserControl1.CentryEnabledEntry = True
        Me.ChooserControl1.CentryEnabledFinder = True
        Me.ChooserControl1.CentryReadOnly = False
        Me.ChooserControl1.CentryReadOnlyShowLabel = False
        Me.ChooserControl1.CentryRemoveAllowed = True
        Me.ChooserControl1.CentryShowOnlyButton = False
        Me.ChooserControl1.CentryWhere = ""
        Me.ChooserControl1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ChooserControl1.ID = Nothing
        Me.ChooserControl1.IDArray = CType(resources.GetObject("ChooserControl1.IDArray"), System.Collections.Generic.List(Of Long))
        Me.ChooserControl1.Location = New System.Drawing.Point(129, 50)
        Me.ChooserControl1.MultiSelect = False
        Me.ChooserControl1.Name = "ChooserControl1"
        Me.ChooserControl1.Size = New System.Drawing.Size(441, 20)
        Me.ChooserControl1.TabIndex = 11
        TM.SettmBindableProperty(Me.ChooserControl1, "ID")
        TM.SettmColumnName(Me.ChooserControl1, "new_case_status_id")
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
        '
        'ChooserControl10
        '
        Me.ChooserControl10.CentryAddNewAllowed = False
        Me.ChooserControl10.CentryAutoFetchDataOnPopup = True
        Me.ChooserControl10.CentryDataObjectType = mdlEnumerators.DataObjectType.Currency
        Me.ChooserControl10.CentryEnabledEntry = True
        Me.ChooserControl10.CentryEnabledFinder = True
        Me.ChooserControl10.CentryReadOnly = False
        Me.ChooserControl10.CentryReadOnlyShowLabel = False
        Me.ChooserControl10.CentryRemoveAllowed = True
        Me.ChooserControl10.CentryShowOnlyButton = False
        Me.ChooserControl10.CentryWhere = ""
        Me.ChooserControl10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ChooserControl10.ID = Nothing
        Me.ChooserControl10.IDArray = CType(resources.GetObject("ChooserControl10.IDArray"), System.Collections.Generic.List(Of Long))
        Me.ChooserControl10.Location = New System.Drawing.Point(129, 24)
        Me.ChooserControl10.MultiSelect = False
        Me.ChooserControl10.Name = "ChooserControl10"
        Me.ChooserControl10.Size = New System.Drawing.Size(441, 20)
        Me.ChooserControl10.TabIndex = 10
        TM.SettmBindableProperty(Me.ChooserControl10, "ID")
        TM.SettmColumnName(Me.ChooserControl10, "currency_id")
        TM.SettmDataFormatString(Me.ChooserControl10, "")
        TM.SettmDataFormatting(Me.ChooserControl10, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        TM.SettmDefaultValue(Me.ChooserControl10, "")
        TM.SettmGroupBy(Me.ChooserControl10, "")
        TM.SettmHaving(Me.ChooserControl10, "")
        TM.SettmNullValue(Me.ChooserControl10, "")
        TM.SettmSelectExpression(Me.ChooserControl10, "")
        TM.SettmUseInInsert(Me.ChooserControl10, True)
        TM.SettmUseInSelect(Me.ChooserControl10, True)
        TM.SettmUseInUpdate(Me.ChooserControl10, True)
        '
        'ElreVexGroupControl2
        '
        Me.ElreVexGroupControl2.Controls.Add(Me.ChooserControl3)
        Me.ElreVexGroupControl2.Controls.Add(Me.Partner)
        Me.ElreVexGroupControl2.Controls.Add(Me.Workflow)
        Me.ElreVexGroupControl2.Controls.Add(Me.ElreVexSpaceLabel5)
        Me.ElreVexGroupControl2.Controls.Add(Me.ElreVexSpaceLabel1)
        Me.ElreVexGroupControl2.Controls.Add(Me.ElreVexSpaceLabel2)
        Me.ElreVexGroupControl2.Controls.Add(Me.ElreVexSpaceLabel12)
        Me.ElreVexGroupControl2.Controls.Add(Me.ElreVexSpaceLabel6)
        Me.ElreVexGroupControl2.Controls.Add(Me.ElreVexSpaceLabel3)
        Me.ElreVexGroupControl2.Controls.Add(Me.Mark)
        Me.ElreVexGroupControl2.Controls.Add(Me.txtName)
        Me.ElreVexGroupControl2.Controls.Add(Me.ElreVexCheckEdit1)
        Me.ElreVexGroupControl2.Controls.Add(Me.LabelProjectStatus)
        Me.ElreVexGroupControl2.Controls.Add(Me.ElreVexMemoEdit1)
        Me.ElreVexGroupControl2.Location = New System.Drawing.Point(4, 3)
        Me.ElreVexGroupControl2.Name = "ElreVexGroupControl2"
        Me.ElreVexGroupControl2.Size = New System.Drawing.Size(582, 290)
        Me.ElreVexGroupControl2.TabIndex = 126
        Me.ElreVexGroupControl2.Text = "Osnovni podaci projekta"
        TM.SettmBindableProperty(Me.ElreVexGroupControl2, "")
        TM.SettmColumnName(Me.ElreVexGroupControl2, "")
        TM.SettmDataFormatString(Me.ElreVexGroupControl2, "")
        TM.SettmDefaultValue(Me.ElreVexGroupControl2, "")
        TM.SettmGroupBy(Me.ElreVexGroupControl2, "")
        TM.SettmHaving(Me.ElreVexGroupControl2, "")
        TM.SettmNullValue(Me.ElreVexGroupControl2, "")
        TM.SettmSelectExpression(Me.ElreVexGroupControl2, "")
        '
        'ChooserControl3
        '
        Me.ChooserControl3.CentryAddNewAllowed = False
        Me.ChooserControl3.CentryAutoFetchDataOnPopup = True
        Me.ChooserControl3.CentryDataObjectType = mdlEnumerators.DataObjectType.Organization
        Me.ChooserControl3.CentryEnabledEntry = True
        Me.ChooserControl3.CentryEnabledFinder = True
        Me.ChooserControl3.CentryReadOnly = False
        Me.ChooserControl3.CentryReadOnlyShowLabel = False
        Me.ChooserControl3.CentryRemoveAllowed = True
        Me.ChooserControl3.CentryShowOnlyButton = False
        Me.ChooserControl3.CentryWhere = ""
        Me.ChooserControl3.ID = Nothing
        Me.ChooserControl3.IDArray = CType(resources.GetObject("ChooserControl3.IDArray"), System.Collections.Generic.List(Of Long))
        Me.ChooserControl3.Location = New System.Drawing.Point(129, 181)
        Me.ChooserControl3.MultiSelect = False
        Me.ChooserControl3.Name = "ChooserControl3"
        Me.ChooserControl3.Size = New System.Drawing.Size(441, 20)
        Me.ChooserControl3.TabIndex = 3
        TM.SettmBindableProperty(Me.ChooserControl3, "ID")
        TM.SettmColumnName(Me.ChooserControl3, "organization_id")
        TM.SettmDataFormatString(Me.ChooserControl3, "")
        TM.SettmDefaultValue(Me.ChooserControl3, "")
        TM.SettmGroupBy(Me.ChooserControl3, "")
        TM.SettmHaving(Me.ChooserControl3, "")
        TM.SettmNullValue(Me.ChooserControl3, "")
        TM.SettmSelectExpression(Me.ChooserControl3, "")
        TM.SettmUseInInsert(Me.ChooserControl3, True)
        TM.SettmUseInSelect(Me.ChooserControl3, True)
        TM.SettmUseInUpdate(Me.ChooserControl3, True)
        '
        'Partner
        '
        Me.Partner.CentryAddNewAllowed = False
        Me.Partner.CentryAutoFetchDataOnPopup = True
        Me.Partner.CentryDataObjectType = mdlEnumerators.DataObjectType.Entity
        Me.Partner.CentryEnabledEntry = True
        Me.Partner.CentryEnabledFinder = True
        Me.Partner.CentryReadOnly = False
        Me.Partner.CentryReadOnlyShowLabel = False
        Me.Partner.CentryRemoveAllowed = True
        Me.Partner.CentryShowOnlyButton = False
        Me.Partner.CentryWhere = ""
        Me.Partner.ID = Nothing
        Me.Partner.IDArray = CType(resources.GetObject("Partner.IDArray"), System.Collections.Generic.List(Of Long))
        Me.Partner.Location = New System.Drawing.Point(129, 207)
        Me.Partner.MultiSelect = False
        Me.Partner.Name = "Partner"
        Me.Partner.Size = New System.Drawing.Size(441, 20)
        Me.Partner.TabIndex = 4
        TM.SettmBindableProperty(Me.Partner, "ID")
        TM.SettmColumnName(Me.Partner, "partner_id")
        TM.SettmDataFormatString(Me.Partner, "")
        TM.SettmDataFormatting(Me.Partner, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        TM.SettmDefaultValue(Me.Partner, "")
        TM.SettmGroupBy(Me.Partner, "")
        TM.SettmHaving(Me.Partner, "")
        TM.SettmNullValue(Me.Partner, "")
        TM.SettmSelectExpression(Me.Partner, "")
        TM.SettmUseInInsert(Me.Partner, True)
        TM.SettmUseInSelect(Me.Partner, True)
        TM.SettmUseInUpdate(Me.Partner, True)
        '
        'Workflow
        '
        Me.Workflow.CentryAddNewAllowed = False
        Me.Workflow.CentryAutoFetchDataOnPopup = True
        Me.Workflow.CentryDataObjectType = mdlEnumerators.DataObjectType.Workflow
        Me.Workflow.CentryEnabledEntry = True
        Me.Workflow.CentryEnabledFinder = True
        Me.Workflow.CentryReadOnly = False
        Me.Workflow.CentryReadOnlyShowLabel = False
        Me.Workflow.CentryRemoveAllowed = True
        Me.Workflow.CentryShowOnlyButton = False
        Me.Workflow.CentryWhere = ""
        Me.Workflow.ID = Nothing
        Me.Workflow.IDArray = CType(resources.GetObject("Workflow.IDArray"), System.Collections.Generic.List(Of Long))
        Me.Workflow.Location = New System.Drawing.Point(129, 233)
        Me.Workflow.MultiSelect = False
        Me.Workflow.Name = "Workflow"
        Me.Workflow.Size = New System.Drawing.Size(441, 20)
        Me.Workflow.TabIndex = 5
        TM.SettmBindableProperty(Me.Workflow, "ID")
        TM.SettmColumnName(Me.Workflow, "workflow_id")
        TM.SettmDataFormatString(Me.Workflow, "")
        TM.SettmDataFormatting(Me.Workflow, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        TM.SettmDefaultValue(Me.Workflow, "")
        TM.SettmGroupBy(Me.Workflow, "")
        TM.SettmHaving(Me.Workflow, "")
        TM.SettmNullValue(Me.Workflow, "")
        TM.SettmSelectExpression(Me.Workflow, "")
        TM.SettmUseInInsert(Me.Workflow, True)
        TM.SettmUseInSelect(Me.Workflow, True)
        TM.SettmUseInUpdate(Me.Workflow, True)
        '
        'ElreVexSpaceLabel5
        '
        Me.ElreVexSpaceLabel5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel5.FillEmptySpace = True
        Me.ElreVexSpaceLabel5.Location = New System.Drawing.Point(16, 64)
        Me.ElreVexSpaceLabel5.Name = "ElreVexSpaceLabel5"
        Me.ElreVexSpaceLabel5.Size = New System.Drawing.Size(107, 13)
        Me.ElreVexSpaceLabel5.TabIndex = 118
        Me.ElreVexSpaceLabel5.Text = "Oznaka"
        TM.SettmBindableProperty(Me.ElreVexSpaceLabel5, "")
        TM.SettmColumnName(Me.ElreVexSpaceLabel5, "")
        TM.SettmDataFormatString(Me.ElreVexSpaceLabel5, "")
        TM.SettmDefaultValue(Me.ElreVexSpaceLabel5, "")
        TM.SettmGroupBy(Me.ElreVexSpaceLabel5, "")
        TM.SettmHaving(Me.ElreVexSpaceLabel5, "")
        TM.SettmNullValue(Me.ElreVexSpaceLabel5, "")
        TM.SettmSelectExpression(Me.ElreVexSpaceLabel5, "")
        '
        'ElreVexSpaceLabel1
        '
        Me.ElreVexSpaceLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel1.FillEmptySpace = True
        Me.ElreVexSpaceLabel1.Location = New System.Drawing.Point(16, 38)
        Me.ElreVexSpaceLabel1.Name = "ElreVexSpaceLabel1"
        Me.ElreVexSpaceLabel1.Size = New System.Drawing.Size(107, 13)
        Me.ElreVexSpaceLabel1.TabIndex = 118
        Me.ElreVexSpaceLabel1.Text = "Naziv"
        TM.SettmBindableProperty(Me.ElreVexSpaceLabel1, "")
        TM.SettmColumnName(Me.ElreVexSpaceLabel1, "")
        TM.SettmDataFormatString(Me.ElreVexSpaceLabel1, "")
        TM.SettmDefaultValue(Me.ElreVexSpaceLabel1, "")
        TM.SettmGroupBy(Me.ElreVexSpaceLabel1, "")
    End Sub

End Class
