<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTariff
    Inherits ObdaBex.Workspace.ElreVexEditForm

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTariff))
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.check_active = New ObdaBex.Workspace.ElreVexCheckEdit()
        Me.ElreVexSpaceLabel6 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.txtDescription = New ObdaBex.Workspace.ElreVexMemoEdit()
        Me.ElreVexSpaceLabel5 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel4 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.txtAdditionalName = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.ElreVexSpaceLabel3 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.txtName = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.ElreVexSpaceLabel2 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel1 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.txtCode = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.spinTariffAmount = New DevExpress.XtraEditors.SpinEdit()
        Me.radioTariffType = New DevExpress.XtraEditors.RadioGroup()
        Me.pb_save = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_close = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.TM = New ObdaBex.Database.TransactionManager(Me.components)
        Me.UserId = New Centry.ChooserControl()
        Me.chooserTariffCalculationType = New Centry.ChooserControl()
        Me.chooserCurrency = New Centry.ChooserControl()
        Me.chooserTax = New Centry.ChooserControl()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.check_active.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDescription.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAdditionalName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.spinTariffAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.radioTariffType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.check_active)
        Me.GroupControl1.Controls.Add(Me.ElreVexSpaceLabel6)
        Me.GroupControl1.Controls.Add(Me.txtDescription)
        Me.GroupControl1.Controls.Add(Me.ElreVexSpaceLabel5)
        Me.GroupControl1.Controls.Add(Me.chooserCurrency)
        Me.GroupControl1.Controls.Add(Me.chooserTax)
        Me.GroupControl1.Controls.Add(Me.ElreVexSpaceLabel4)
        Me.GroupControl1.Controls.Add(Me.txtAdditionalName)
        Me.GroupControl1.Controls.Add(Me.ElreVexSpaceLabel3)
        Me.GroupControl1.Controls.Add(Me.txtName)
        Me.GroupControl1.Controls.Add(Me.ElreVexSpaceLabel2)
        Me.GroupControl1.Controls.Add(Me.ElreVexSpaceLabel1)
        Me.GroupControl1.Controls.Add(Me.txtCode)
        Me.GroupControl1.Location = New System.Drawing.Point(9, 8)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(567, 241)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "Osnovni podaci"
        Me.TM.SettmBindableProperty(Me.GroupControl1, "")
        Me.TM.SettmColumnName(Me.GroupControl1, "")
        Me.TM.SettmDataFormatString(Me.GroupControl1, "")
        Me.TM.SettmDefaultValue(Me.GroupControl1, "")
        Me.TM.SettmGroupBy(Me.GroupControl1, "")
        Me.TM.SettmHaving(Me.GroupControl1, "")
        Me.TM.SettmNullValue(Me.GroupControl1, "")
        Me.TM.SettmSelectExpression(Me.GroupControl1, "")
        '
        'check_active
        '
        Me.check_active.EnterMoveNextControl = True
        Me.check_active.Location = New System.Drawing.Point(5, 214)
        Me.check_active.Name = "check_active"
        Me.check_active.Properties.Caption = "Aktivna"
        Me.check_active.Size = New System.Drawing.Size(218, 19)
        Me.check_active.TabIndex = 7
        Me.TM.SettmBindableProperty(Me.check_active, "EditValue")
        Me.TM.SettmColumnName(Me.check_active, "active")
        Me.TM.SettmDataFormatString(Me.check_active, "")
        Me.TM.SettmDataFormatting(Me.check_active, ObdaBex.Database.TransactionManager.DataFormatting.Boolean)
        Me.TM.SettmDefaultValue(Me.check_active, "")
        Me.TM.SettmGroupBy(Me.check_active, "")
        Me.TM.SettmHaving(Me.check_active, "")
        Me.TM.SettmNullValue(Me.check_active, "")
        Me.TM.SettmSelectExpression(Me.check_active, "")
        Me.TM.SettmUseInInsert(Me.check_active, True)
        Me.TM.SettmUseInSelect(Me.check_active, True)
        Me.TM.SettmUseInUpdate(Me.check_active, True)
        '
        'ElreVexSpaceLabel6
        '
        Me.ElreVexSpaceLabel6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel6.FillEmptySpace = True
        Me.ElreVexSpaceLabel6.Location = New System.Drawing.Point(5, 158)
        Me.ElreVexSpaceLabel6.Name = "ElreVexSpaceLabel6"
        Me.ElreVexSpaceLabel6.Size = New System.Drawing.Size(106, 13)
        Me.ElreVexSpaceLabel6.TabIndex = 315
        Me.ElreVexSpaceLabel6.Text = "Opis"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel6, "")
        '
        'txtDescription
        '
        Me.txtDescription.Location = New System.Drawing.Point(117, 156)
        Me.txtDescription.Name = "txtDescription"
        CType(Me.txtDescription.Properties, DevExpress.XtraEditors.Repository.RepositoryItemTextEdit).MaxLength = 1000
        Me.txtDescription.Size = New System.Drawing.Size(445, 52)
        Me.txtDescription.TabIndex = 6
        Me.TM.SettmBindableProperty(Me.txtDescription, "EditValue")
        Me.TM.SettmColumnName(Me.txtDescription, "description")
        Me.TM.SettmDataFormatString(Me.txtDescription, "")
        Me.TM.SettmDefaultValue(Me.txtDescription, "")
        Me.TM.SettmGroupBy(Me.txtDescription, "")
        Me.TM.SettmHaving(Me.txtDescription, "")
        Me.TM.SettmNullValue(Me.txtDescription, "")
        Me.TM.SettmSelectExpression(Me.txtDescription, "")
        Me.TM.SettmUseInInsert(Me.txtDescription, True)
        Me.TM.SettmUseInSelect(Me.txtDescription, True)
        Me.TM.SettmUseInUpdate(Me.txtDescription, True)
        '
        'ElreVexSpaceLabel5
        '
        Me.ElreVexSpaceLabel5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel5.FillEmptySpace = True
        Me.ElreVexSpaceLabel5.Location = New System.Drawing.Point(5, 134)
        Me.ElreVexSpaceLabel5.Name = "ElreVexSpaceLabel5"
        Me.ElreVexSpaceLabel5.Size = New System.Drawing.Size(106, 13)
        Me.ElreVexSpaceLabel5.TabIndex = 313
        Me.ElreVexSpaceLabel5.Text = "Valuta"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel5, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel5, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel5, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel5, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel5, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel5, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel5, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel5, "")
        '
        'ElreVexSpaceLabel4
        '
        Me.ElreVexSpaceLabel4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel4.FillEmptySpace = True
        Me.ElreVexSpaceLabel4.Location = New System.Drawing.Point(5, 108)
        Me.ElreVexSpaceLabel4.Name = "ElreVexSpaceLabel4"
        Me.ElreVexSpaceLabel4.Size = New System.Drawing.Size(106, 13)
        Me.ElreVexSpaceLabel4.TabIndex = 310
        Me.ElreVexSpaceLabel4.Text = "Porez"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel4, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel4, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel4, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel4, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel4, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel4, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel4, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel4, "")
        '
        'txtAdditionalName
        '
        Me.txtAdditionalName.EnterMoveNextControl = True
        Me.txtAdditionalName.Location = New System.Drawing.Point(117, 78)
        Me.txtAdditionalName.Name = "txtAdditionalName"
        Me.txtAdditionalName.Properties.MaxLength = 250
        Me.txtAdditionalName.Size = New System.Drawing.Size(445, 20)
        Me.txtAdditionalName.TabIndex = 3
        Me.TM.SettmBindableProperty(Me.txtAdditionalName, "EditValue")
        Me.TM.SettmColumnName(Me.txtAdditionalName, "additional_name")
        Me.TM.SettmDataFormatString(Me.txtAdditionalName, "")
        Me.TM.SettmDefaultValue(Me.txtAdditionalName, "")
        Me.TM.SettmGroupBy(Me.txtAdditionalName, "")
        Me.TM.SettmHaving(Me.txtAdditionalName, "")
        Me.TM.SettmNullValue(Me.txtAdditionalName, "")
        Me.TM.SettmSelectExpression(Me.txtAdditionalName, "")
        Me.TM.SettmUseInInsert(Me.txtAdditionalName, True)
        Me.TM.SettmUseInSelect(Me.txtAdditionalName, True)
        Me.TM.SettmUseInUpdate(Me.txtAdditionalName, True)
        '
        'ElreVexSpaceLabel3
        '
        Me.ElreVexSpaceLabel3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel3.FillEmptySpace = True
        Me.ElreVexSpaceLabel3.Location = New System.Drawing.Point(5, 81)
        Me.ElreVexSpaceLabel3.Name = "ElreVexSpaceLabel3"
        Me.ElreVexSpaceLabel3.Size = New System.Drawing.Size(106, 13)
        Me.ElreVexSpaceLabel3.TabIndex = 308
        Me.ElreVexSpaceLabel3.Text = "Dodatni naziv"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel3, "")
        '
        'txtName
        '
        Me.txtName.EnterMoveNextControl = True
        Me.txtName.Location = New System.Drawing.Point(117, 52)
        Me.txtName.Name = "txtName"
        Me.txtName.Properties.MaxLength = 250
        Me.txtName.Size = New System.Drawing.Size(445, 20)
        Me.txtName.TabIndex = 2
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
        'ElreVexSpaceLabel2
        '
        Me.ElreVexSpaceLabel2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel2.FillEmptySpace = True
        Me.ElreVexSpaceLabel2.Location = New System.Drawing.Point(5, 55)
        Me.ElreVexSpaceLabel2.Name = "ElreVexSpaceLabel2"
        Me.ElreVexSpaceLabel2.Size = New System.Drawing.Size(106, 13)
        Me.ElreVexSpaceLabel2.TabIndex = 306
        Me.ElreVexSpaceLabel2.Text = "Naziv"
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
        Me.ElreVexSpaceLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel1.FillEmptySpace = True
        Me.ElreVexSpaceLabel1.Location = New System.Drawing.Point(5, 29)
        Me.ElreVexSpaceLabel1.Name = "ElreVexSpaceLabel1"
        Me.ElreVexSpaceLabel1.Size = New System.Drawing.Size(106, 13)
        Me.ElreVexSpaceLabel1.TabIndex = 305
        Me.ElreVexSpaceLabel1.Text = "Oznaka"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel1, "")
        '
        'txtCode
        '
        Me.txtCode.EnterMoveNextControl = True
        Me.txtCode.Location = New System.Drawing.Point(117, 26)
        Me.txtCode.Name = "txtCode"
        Me.txtCode.Properties.MaxLength = 20
        Me.txtCode.Size = New System.Drawing.Size(150, 20)
        Me.txtCode.TabIndex = 1
        Me.TM.SettmBindableProperty(Me.txtCode, "EditValue")
        Me.TM.SettmColumnName(Me.txtCode, "code")
        Me.TM.SettmDataFormatString(Me.txtCode, "")
        Me.TM.SettmDefaultValue(Me.txtCode, "")
        Me.TM.SettmGroupBy(Me.txtCode, "")
        Me.TM.SettmHaving(Me.txtCode, "")
        Me.TM.SettmNullValue(Me.txtCode, "")
        Me.TM.SettmSelectExpression(Me.txtCode, "")
        Me.TM.SettmUseInInsert(Me.txtCode, True)
        Me.TM.SettmUseInSelect(Me.txtCode, True)
        Me.TM.SettmUseInUpdate(Me.txtCode, True)
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.chooserTariffCalculationType)
        Me.GroupControl2.Controls.Add(Me.spinTariffAmount)
        Me.GroupControl2.Controls.Add(Me.radioTariffType)
        Me.GroupControl2.Location = New System.Drawing.Point(9, 255)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(567, 101)
        Me.GroupControl2.TabIndex = 1
        Me.GroupControl2.Text = "Način izračuna vrijednosti tarife"
        Me.TM.SettmBindableProperty(Me.GroupControl2, "")
        Me.TM.SettmColumnName(Me.GroupControl2, "")
        Me.TM.SettmDataFormatString(Me.GroupControl2, "")
        Me.TM.SettmDefaultValue(Me.GroupControl2, "")
        Me.TM.SettmGroupBy(Me.GroupControl2, "")
        Me.TM.SettmHaving(Me.GroupControl2, "")
        Me.TM.SettmNullValue(Me.GroupControl2, "")
        Me.TM.SettmSelectExpression(Me.GroupControl2, "")
        '
        'spinTariffAmount
        '
        Me.spinTariffAmount.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spinTariffAmount.Location = New System.Drawing.Point(221, 35)
        Me.spinTariffAmount.Name = "spinTariffAmount"
        Me.spinTariffAmount.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spinTariffAmount.Properties.DisplayFormat.FormatString = "N2"
        Me.spinTariffAmount.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spinTariffAmount.Properties.Mask.EditMask = "N2"
        Me.spinTariffAmount.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.spinTariffAmount.Properties.MaxValue = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.spinTariffAmount.Size = New System.Drawing.Size(100, 20)
        Me.spinTariffAmount.TabIndex = 9
        Me.TM.SettmBindableProperty(Me.spinTariffAmount, "EditValue")
        Me.TM.SettmColumnName(Me.spinTariffAmount, "amount")
        Me.TM.SettmDataFormatString(Me.spinTariffAmount, "")
        Me.TM.SettmDataFormatting(Me.spinTariffAmount, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        Me.TM.SettmDefaultValue(Me.spinTariffAmount, "")
        Me.TM.SettmGroupBy(Me.spinTariffAmount, "")
        Me.TM.SettmHaving(Me.spinTariffAmount, "")
        Me.TM.SettmNullValue(Me.spinTariffAmount, "")
        Me.TM.SettmSelectExpression(Me.spinTariffAmount, "")
        Me.TM.SettmUseInInsert(Me.spinTariffAmount, True)
        Me.TM.SettmUseInSelect(Me.spinTariffAmount, True)
        Me.TM.SettmUseInUpdate(Me.spinTariffAmount, True)
        '
        'radioTariffType
        '
        Me.radioTariffType.Location = New System.Drawing.Point(5, 27)
        Me.radioTariffType.Name = "radioTariffType"
        Me.radioTariffType.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.radioTariffType.Properties.Appearance.Options.UseBackColor = True
        Me.radioTariffType.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.radioTariffType.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("A", "Tarifa je određena iznosom"), New DevExpress.XtraEditors.Controls.RadioGroupItem("C", "Visinu tarife određuje tablični model")})
        Me.radioTariffType.Size = New System.Drawing.Size(210, 63)
        Me.radioTariffType.TabIndex = 8
        Me.TM.SettmBindableProperty(Me.radioTariffType, "EditValue")
        Me.TM.SettmColumnName(Me.radioTariffType, "tariff_type")
        Me.TM.SettmDataFormatString(Me.radioTariffType, "")
        Me.TM.SettmDefaultValue(Me.radioTariffType, "")
        Me.TM.SettmGroupBy(Me.radioTariffType, "")
        Me.TM.SettmHaving(Me.radioTariffType, "")
        Me.TM.SettmNullValue(Me.radioTariffType, "")
        Me.TM.SettmSelectExpression(Me.radioTariffType, "")
        Me.TM.SettmUseInInsert(Me.radioTariffType, True)
        Me.TM.SettmUseInSelect(Me.radioTariffType, True)
        Me.TM.SettmUseInUpdate(Me.radioTariffType, True)
        '
        'pb_save
        '
        Me.pb_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_save.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_save.Image = My.Resources.Resources.save_16
        Me.pb_save.Location = New System.Drawing.Point(370, 365)
        Me.pb_save.Name = "pb_save"
        Me.pb_save.Size = New System.Drawing.Size(100, 25)
        Me.pb_save.TabIndex = 103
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
        'pb_close
        '
        Me.pb_close.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_close.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_close.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.pb_close.Image = My.Resources.Resources.exit_16
        Me.pb_close.Location = New System.Drawing.Point(476, 365)
        Me.pb_close.Name = "pb_close"
        Me.pb_close.Size = New System.Drawing.Size(100, 25)
        Me.pb_close.TabIndex = 104
        Me.pb_close.Text = "Izlaz"
        Me.TM.SettmBindableProperty(Me.pb_close, "")
        Me.TM.SettmColumnName(Me.pb_close, "")
        Me.TM.SettmDataFormatString(Me.pb_close, "")
        Me.TM.SettmDefaultValue(Me.pb_close, "")
        Me.TM.SettmGroupBy(Me.pb_close, "")
        Me.TM.SettmHaving(Me.pb_close, "")
        Me.TM.SettmNullValue(Me.pb_close, "")
        Me.TM.SettmSelectExpression(Me.pb_close, "")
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
        Me.TM.TableViewName = "Tariff"
        '
        'UserId
        '
        Me.UserId.CentryAddNewAllowed = True
        Me.UserId.CentryAutoFetchDataOnPopup = True
        Me.UserId.CentryDataObjectType = Centry.mdlEnumerators.DataObjectType.User
        Me.UserId.CentryEnabledEntry = True
        Me.UserId.CentryEnabledFinder = True
        Me.UserId.CentryReadOnly = False
        Me.UserId.CentryReadOnlyShowLabel = False
        Me.UserId.CentryRemoveAllowed = True
        Me.UserId.CentryShowOnlyButton = False
        Me.UserId.CentryWhere = ""
        Me.UserId.ID = Nothing
        Me.UserId.IDArray = CType(resources.GetObject("UserId.IDArray"), System.Collections.Generic.List(Of Long))
        Me.UserId.Location = New System.Drawing.Point(9, 370)
        Me.UserId.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.UserId.MultiSelect = False
        Me.UserId.Name = "UserId"
        Me.UserId.Size = New System.Drawing.Size(83, 20)
        Me.UserId.TabIndex = 318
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
        'chooserTariffCalculationType
        '
        Me.chooserTariffCalculationType.CentryAddNewAllowed = False
        Me.chooserTariffCalculationType.CentryAutoFetchDataOnPopup = False
        Me.chooserTariffCalculationType.CentryDataObjectType = Centry.mdlEnumerators.DataObjectType.TariffCalculationType
        Me.chooserTariffCalculationType.CentryEnabledEntry = True
        Me.chooserTariffCalculationType.CentryEnabledFinder = True
        Me.chooserTariffCalculationType.CentryReadOnly = False
        Me.chooserTariffCalculationType.CentryReadOnlyShowLabel = False
        Me.chooserTariffCalculationType.CentryRemoveAllowed = True
        Me.chooserTariffCalculationType.CentryShowOnlyButton = False
        Me.chooserTariffCalculationType.CentryWhere = ""
        Me.chooserTariffCalculationType.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chooserTariffCalculationType.ID = Nothing
        Me.chooserTariffCalculationType.IDArray = CType(resources.GetObject("chooserTariffCalculationType.IDArray"), System.Collections.Generic.List(Of Long))
        Me.chooserTariffCalculationType.Location = New System.Drawing.Point(221, 61)
        Me.chooserTariffCalculationType.MultiSelect = False
        Me.chooserTariffCalculationType.Name = "chooserTariffCalculationType"
        Me.chooserTariffCalculationType.Size = New System.Drawing.Size(200, 20)
        Me.chooserTariffCalculationType.TabIndex = 10
        Me.TM.SettmBindableProperty(Me.chooserTariffCalculationType, "ID")
        Me.TM.SettmColumnName(Me.chooserTariffCalculationType, "tariff_calculation_type_id")
        Me.TM.SettmDataFormatString(Me.chooserTariffCalculationType, "")
        Me.TM.SettmDataFormatting(Me.chooserTariffCalculationType, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        Me.TM.SettmDefaultValue(Me.chooserTariffCalculationType, "")
        Me.TM.SettmGroupBy(Me.chooserTariffCalculationType, "")
        Me.TM.SettmHaving(Me.chooserTariffCalculationType, "")
        Me.TM.SettmNullValue(Me.chooserTariffCalculationType, "")
        Me.TM.SettmSelectExpression(Me.chooserTariffCalculationType, "")
        Me.TM.SettmUseInInsert(Me.chooserTariffCalculationType, True)
        Me.TM.SettmUseInSelect(Me.chooserTariffCalculationType, True)
        Me.TM.SettmUseInUpdate(Me.chooserTariffCalculationType, True)
        '
        'chooserCurrency
        '
        Me.chooserCurrency.CentryAddNewAllowed = True
        Me.chooserCurrency.CentryAutoFetchDataOnPopup = False
        Me.chooserCurrency.CentryDataObjectType = Centry.mdlEnumerators.DataObjectType.Currency
        Me.chooserCurrency.CentryEnabledEntry = True
        Me.chooserCurrency.CentryEnabledFinder = True
        Me.chooserCurrency.CentryReadOnly = False
        Me.chooserCurrency.CentryReadOnlyShowLabel = False
        Me.chooserCurrency.CentryRemoveAllowed = True
        Me.chooserCurrency.CentryShowOnlyButton = False
        Me.chooserCurrency.CentryWhere = ""
        Me.chooserCurrency.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chooserCurrency.ID = Nothing
        Me.chooserCurrency.IDArray = CType(resources.GetObject("chooserCurrency.IDArray"), System.Collections.Generic.List(Of Long))
        Me.chooserCurrency.Location = New System.Drawing.Point(117, 130)
        Me.chooserCurrency.MultiSelect = False
        Me.chooserCurrency.Name = "chooserCurrency"
        Me.chooserCurrency.Size = New System.Drawing.Size(200, 20)
        Me.chooserCurrency.TabIndex = 5
        Me.TM.SettmBindableProperty(Me.chooserCurrency, "ID")
        Me.TM.SettmColumnName(Me.chooserCurrency, "currency_id")
        Me.TM.SettmDataFormatString(Me.chooserCurrency, "")
        Me.TM.SettmDataFormatting(Me.chooserCurrency, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        Me.TM.SettmDefaultValue(Me.chooserCurrency, "")
        Me.TM.SettmGroupBy(Me.chooserCurrency, "")
        Me.TM.SettmHaving(Me.chooserCurrency, "")
        Me.TM.SettmNullValue(Me.chooserCurrency, "")
        Me.TM.SettmSelectExpression(Me.chooserCurrency, "")
        Me.TM.SettmUseInInsert(Me.chooserCurrency, True)
        Me.TM.SettmUseInSelect(Me.chooserCurrency, True)
        Me.TM.SettmUseInUpdate(Me.chooserCurrency, True)
        '
        'chooserTax
        '
        Me.chooserTax.CentryAddNewAllowed = False
        Me.chooserTax.CentryAutoFetchDataOnPopup = False
        Me.chooserTax.CentryDataObjectType = Centry.mdlEnumerators.DataObjectType.Tax
        Me.chooserTax.CentryEnabledEntry = True
        Me.chooserTax.CentryEnabledFinder = True
        Me.chooserTax.CentryReadOnly = False
        Me.chooserTax.CentryReadOnlyShowLabel = False
        Me.chooserTax.CentryRemoveAllowed = True
        Me.chooserTax.CentryShowOnlyButton = False
        Me.chooserTax.CentryWhere = ""
        Me.chooserTax.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chooserTax.ID = Nothing
        Me.chooserTax.IDArray = CType(resources.GetObject("chooserTax.IDArray"), System.Collections.Generic.List(Of Long))
        Me.chooserTax.Location = New System.Drawing.Point(117, 104)
        Me.chooserTax.MultiSelect = False
        Me.chooserTax.Name = "chooserTax"
        Me.chooserTax.Size = New System.Drawing.Size(200, 20)
        Me.chooserTax.TabIndex = 4
        Me.TM.SettmBindableProperty(Me.chooserTax, "ID")
        Me.TM.SettmColumnName(Me.chooserTax, "tax_id")
        Me.TM.SettmDataFormatString(Me.chooserTax, "")
        Me.TM.SettmDataFormatting(Me.chooserTax, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        Me.TM.SettmDefaultValue(Me.chooserTax, "")
        Me.TM.SettmGroupBy(Me.chooserTax, "")
        Me.TM.SettmHaving(Me.chooserTax, "")
        Me.TM.SettmNullValue(Me.chooserTax, "")
        Me.TM.SettmSelectExpression(Me.chooserTax, "")
        Me.TM.SettmUseInInsert(Me.chooserTax, True)
        Me.TM.SettmUseInSelect(Me.chooserTax, True)
        Me.TM.SettmUseInUpdate(Me.chooserTax, True)
        '
        'frmTariff
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.pb_close
        Me.ClientSize = New System.Drawing.Size(584, 399)
        Me.Controls.Add(Me.UserId)
        Me.Controls.Add(Me.pb_close)
        Me.Controls.Add(Me.pb_save)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.GroupControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmTariff"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Tarifa"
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
        CType(Me.check_active.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDescription.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAdditionalName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.spinTariffAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.radioTariffType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtCode As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents ElreVexSpaceLabel2 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel1 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents txtAdditionalName As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents ElreVexSpaceLabel3 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents txtName As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents ElreVexSpaceLabel4 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel5 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents chooserCurrency As ChooserControl
    Friend WithEvents chooserTax As ChooserControl
    Friend WithEvents ElreVexSpaceLabel6 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents txtDescription As ObdaBex.Workspace.ElreVexMemoEdit
    Friend WithEvents radioTariffType As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents spinTariffAmount As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents chooserTariffCalculationType As ChooserControl
    Friend WithEvents pb_save As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_close As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents check_active As ObdaBex.Workspace.ElreVexCheckEdit
    Public WithEvents TM As ObdaBex.Database.TransactionManager
    Friend WithEvents UserId As ChooserControl
End Class
