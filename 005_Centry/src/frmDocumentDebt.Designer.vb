<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDocumentDebt
    Inherits DevExpress.XtraEditors.XtraForm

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDocumentDebt))
        Me.LabelGroupStatus = New DevExpress.XtraEditors.LabelControl()
        Me.Naziv = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.TM = New ObdaBex.Database.TransactionManager(Me.components)
        Me.ElreVexSpaceLabel2 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel6 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel1 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexCheckEdit1 = New ObdaBex.Workspace.ElreVexCheckEdit()
        Me.pb_izlaz = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_spremi = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.ElreVexSpaceLabel3 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel4 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.Iznos = New ObdaBex.Workspace.ElreVexCalcEdit()
        Me.Datum = New ObdaBex.Workspace.ElreVexDateEdit()
        Me.DatumDospijeca = New ObdaBex.Workspace.ElreVexDateEdit()
        Me.DatumKamate = New ObdaBex.Workspace.ElreVexDateEdit()
        Me.ElreVexSpaceLabel25 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexCheckEdit2 = New ObdaBex.Workspace.ElreVexCheckEdit()
        Me.ElreVexSpaceLabel5 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexTextEdit1 = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.ElreVexSpaceLabel7 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.PaymentIBAN = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.ElreVexTextEdit3 = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.ElreVexSpaceLabel8 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.SearchPaymentEntity = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.ElreVexSpaceLabel9 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.PaymentEntity = New Centry.ChooserControl()
        Me.Currency = New Centry.ChooserControl()
        Me.ElreVexTextEdit2 = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.ElreVexSpaceLabel13 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.TariffName = New ObdaBex.Workspace.ElreVexMemoEdit()
        Me.ElreVexSpaceLabel11 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.MinimumChargeAmount = New ObdaBex.Workspace.ElreVexCalcEdit()
        Me.ElreVexSpaceLabel12 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.MinimumChargePercent = New ObdaBex.Workspace.ElreVexCalcEdit()
        Me.ElreVexSpaceLabel10 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.MinimumChargeAmountCalculate = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.ElreVexTextEdit4 = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.ElreVexSpaceLabel14 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexCalcEdit1 = New ObdaBex.Workspace.ElreVexCalcEdit()
        CType(Me.Naziv.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexCheckEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Iznos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Datum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Datum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DatumDospijeca.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DatumDospijeca.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DatumKamate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DatumKamate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexCheckEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexTextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaymentIBAN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexTextEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.ElreVexTextEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.TariffName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MinimumChargeAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MinimumChargePercent.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexTextEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexCalcEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelGroupStatus
        '
        Me.LabelGroupStatus.Location = New System.Drawing.Point(474, 36)
        Me.LabelGroupStatus.Name = "LabelGroupStatus"
        Me.LabelGroupStatus.Size = New System.Drawing.Size(0, 13)
        Me.LabelGroupStatus.TabIndex = 312
        Me.TM.SettmBindableProperty(Me.LabelGroupStatus, "")
        Me.TM.SettmColumnName(Me.LabelGroupStatus, "")
        Me.TM.SettmDataFormatString(Me.LabelGroupStatus, "")
        Me.TM.SettmDefaultValue(Me.LabelGroupStatus, "")
        Me.TM.SettmGroupBy(Me.LabelGroupStatus, "")
        Me.TM.SettmHaving(Me.LabelGroupStatus, "")
        Me.TM.SettmNullValue(Me.LabelGroupStatus, "")
        Me.TM.SettmSelectExpression(Me.LabelGroupStatus, "")
        Me.LabelGroupStatus.Visible = False
        '
        'Naziv
        '
        Me.Naziv.EnterMoveNextControl = True
        Me.Naziv.Location = New System.Drawing.Point(240, 30)
        Me.Naziv.Name = "Naziv"
        Me.Naziv.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.Naziv.Properties.Appearance.Options.UseBackColor = True
        Me.Naziv.Properties.MaxLength = 50
        Me.Naziv.Size = New System.Drawing.Size(344, 20)
        Me.Naziv.TabIndex = 0
        Me.TM.SettmBindableProperty(Me.Naziv, "EditValue")
        Me.TM.SettmColumnName(Me.Naziv, "name")
        Me.TM.SettmDataFormatString(Me.Naziv, "")
        Me.TM.SettmDefaultValue(Me.Naziv, "")
        Me.TM.SettmGroupBy(Me.Naziv, "")
        Me.TM.SettmHaving(Me.Naziv, "")
        Me.TM.SettmNullValue(Me.Naziv, "")
        Me.TM.SettmSelectExpression(Me.Naziv, "")
        Me.TM.SettmUseInInsert(Me.Naziv, True)
        Me.TM.SettmUseInSelect(Me.Naziv, True)
        Me.TM.SettmUseInUpdate(Me.Naziv, True)
        '
        'TM
        '
        Me.TM.Common = Nothing
        Me.TM.DefaultValues = Nothing
        Me.TM.PrimaryKey = "id"
        Me.TM.PrimaryKeyFunction = Nothing
        Me.TM.PrimaryKeyType = CType(3, ObdaBex.Database.Types.DatabaseLayerDBType)
        Me.TM.PrimaryKeyValue = Nothing
        Me.TM.Query = Nothing
        Me.TM.TableViewName = "document_transaction"
        '
        'ElreVexSpaceLabel2
        '
        Me.ElreVexSpaceLabel2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel2.FillEmptySpace = True
        Me.ElreVexSpaceLabel2.Location = New System.Drawing.Point(18, 100)
        Me.ElreVexSpaceLabel2.Name = "ElreVexSpaceLabel2"
        Me.ElreVexSpaceLabel2.Size = New System.Drawing.Size(216, 13)
        Me.ElreVexSpaceLabel2.TabIndex = 314
        Me.ElreVexSpaceLabel2.Text = "Datum dospijeća"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel2, "")
        '
        'ElreVexSpaceLabel6
        '
        Me.ElreVexSpaceLabel6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel6.FillEmptySpace = True
        Me.ElreVexSpaceLabel6.Location = New System.Drawing.Point(18, 77)
        Me.ElreVexSpaceLabel6.Name = "ElreVexSpaceLabel6"
        Me.ElreVexSpaceLabel6.Size = New System.Drawing.Size(216, 13)
        Me.ElreVexSpaceLabel6.TabIndex = 311
        Me.ElreVexSpaceLabel6.Text = "Datum računa / troška"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel6, "")
        '
        'ElreVexSpaceLabel1
        '
        Me.ElreVexSpaceLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel1.FillEmptySpace = True
        Me.ElreVexSpaceLabel1.Location = New System.Drawing.Point(18, 33)
        Me.ElreVexSpaceLabel1.Name = "ElreVexSpaceLabel1"
        Me.ElreVexSpaceLabel1.Size = New System.Drawing.Size(216, 13)
        Me.ElreVexSpaceLabel1.TabIndex = 310
        Me.ElreVexSpaceLabel1.Text = "Naziv (broj računa, naziv troška,...)"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel1, "")
        '
        'ElreVexCheckEdit1
        '
        Me.ElreVexCheckEdit1.EnterMoveNextControl = True
        Me.ElreVexCheckEdit1.Location = New System.Drawing.Point(16, 210)
        Me.ElreVexCheckEdit1.Name = "ElreVexCheckEdit1"
        Me.ElreVexCheckEdit1.Properties.Caption = "Kamata se obračunava na glavnicu"
        Me.ElreVexCheckEdit1.Size = New System.Drawing.Size(218, 19)
        Me.ElreVexCheckEdit1.TabIndex = 8
        Me.TM.SettmBindableProperty(Me.ElreVexCheckEdit1, "EditValue")
        Me.TM.SettmColumnName(Me.ElreVexCheckEdit1, "interest_is_calculated")
        Me.TM.SettmDataFormatString(Me.ElreVexCheckEdit1, "")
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
        Me.pb_izlaz.Location = New System.Drawing.Point(914, 357)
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
        'pb_spremi
        '
        Me.pb_spremi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_spremi.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_spremi.Image = My.Resources.Resources.save_16
        Me.pb_spremi.Location = New System.Drawing.Point(833, 357)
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
        'ElreVexSpaceLabel3
        '
        Me.ElreVexSpaceLabel3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel3.FillEmptySpace = True
        Me.ElreVexSpaceLabel3.Location = New System.Drawing.Point(18, 123)
        Me.ElreVexSpaceLabel3.Name = "ElreVexSpaceLabel3"
        Me.ElreVexSpaceLabel3.Size = New System.Drawing.Size(216, 13)
        Me.ElreVexSpaceLabel3.TabIndex = 314
        Me.ElreVexSpaceLabel3.Text = "Datum kamate"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel3, "")
        '
        'ElreVexSpaceLabel4
        '
        Me.ElreVexSpaceLabel4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel4.FillEmptySpace = True
        Me.ElreVexSpaceLabel4.Location = New System.Drawing.Point(18, 146)
        Me.ElreVexSpaceLabel4.Name = "ElreVexSpaceLabel4"
        Me.ElreVexSpaceLabel4.Size = New System.Drawing.Size(216, 13)
        Me.ElreVexSpaceLabel4.TabIndex = 314
        Me.ElreVexSpaceLabel4.Text = "Iznos"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel4, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel4, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel4, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel4, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel4, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel4, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel4, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel4, "")
        '
        'Iznos
        '
        Me.Iznos.EnterMoveNextControl = True
        Me.Iznos.Location = New System.Drawing.Point(240, 143)
        Me.Iznos.Name = "Iznos"
        Me.Iznos.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.Iznos.Properties.DisplayFormat.FormatString = "n2"
        Me.Iznos.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Iznos.Properties.EditFormat.FormatString = "n2"
        Me.Iznos.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Iznos.Properties.Mask.EditMask = "n2"
        Me.Iznos.Properties.Precision = 2
        Me.Iznos.Size = New System.Drawing.Size(100, 20)
        Me.Iznos.TabIndex = 5
        Me.TM.SettmBindableProperty(Me.Iznos, "EditValue")
        Me.TM.SettmColumnName(Me.Iznos, "amount")
        Me.TM.SettmDataFormatString(Me.Iznos, "")
        Me.TM.SettmDataFormatting(Me.Iznos, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        Me.TM.SettmDefaultValue(Me.Iznos, "")
        Me.TM.SettmGroupBy(Me.Iznos, "")
        Me.TM.SettmHaving(Me.Iznos, "")
        Me.TM.SettmNullValue(Me.Iznos, "")
        Me.TM.SettmSelectExpression(Me.Iznos, "")
        Me.TM.SettmUseInInsert(Me.Iznos, True)
        Me.TM.SettmUseInSelect(Me.Iznos, True)
        Me.TM.SettmUseInUpdate(Me.Iznos, True)
        '
        'Datum
        '
        Me.Datum.EditValue = Nothing
        Me.Datum.EnterMoveNextControl = True
        Me.Datum.Location = New System.Drawing.Point(240, 74)
        Me.Datum.Name = "Datum"
        Me.Datum.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.Datum.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.Datum.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTime
        Me.Datum.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.Datum.Size = New System.Drawing.Size(100, 20)
        Me.Datum.TabIndex = 2
        Me.TM.SettmBindableProperty(Me.Datum, "EditValue")
        Me.TM.SettmColumnName(Me.Datum, "transaction_date")
        Me.TM.SettmDataFormatString(Me.Datum, "")
        Me.TM.SettmDataFormatting(Me.Datum, ObdaBex.Database.TransactionManager.DataFormatting.DateTime)
        Me.TM.SettmDefaultValue(Me.Datum, "")
        Me.TM.SettmGroupBy(Me.Datum, "")
        Me.TM.SettmHaving(Me.Datum, "")
        Me.TM.SettmNullValue(Me.Datum, "")
        Me.TM.SettmSelectExpression(Me.Datum, "")
        Me.TM.SettmUseInInsert(Me.Datum, True)
        Me.TM.SettmUseInSelect(Me.Datum, True)
        Me.TM.SettmUseInUpdate(Me.Datum, True)
        '
        'DatumDospijeca
        '
        Me.DatumDospijeca.EditValue = Nothing
        Me.DatumDospijeca.EnterMoveNextControl = True
        Me.DatumDospijeca.Location = New System.Drawing.Point(240, 97)
        Me.DatumDospijeca.Name = "DatumDospijeca"
        Me.DatumDospijeca.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.DatumDospijeca.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.DatumDospijeca.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTime
        Me.DatumDospijeca.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.DatumDospijeca.Size = New System.Drawing.Size(100, 20)
        Me.DatumDospijeca.TabIndex = 3
        Me.TM.SettmBindableProperty(Me.DatumDospijeca, "EditValue")
        Me.TM.SettmColumnName(Me.DatumDospijeca, "value_date")
        Me.TM.SettmDataFormatString(Me.DatumDospijeca, "")
        Me.TM.SettmDataFormatting(Me.DatumDospijeca, ObdaBex.Database.TransactionManager.DataFormatting.DateTime)
        Me.TM.SettmDefaultValue(Me.DatumDospijeca, "")
        Me.TM.SettmGroupBy(Me.DatumDospijeca, "")
        Me.TM.SettmHaving(Me.DatumDospijeca, "")
        Me.TM.SettmNullValue(Me.DatumDospijeca, "")
        Me.TM.SettmSelectExpression(Me.DatumDospijeca, "")
        Me.TM.SettmUseInInsert(Me.DatumDospijeca, True)
        Me.TM.SettmUseInSelect(Me.DatumDospijeca, True)
        Me.TM.SettmUseInUpdate(Me.DatumDospijeca, True)
        '
        'DatumKamate
        '
        Me.DatumKamate.EditValue = Nothing
        Me.DatumKamate.EnterMoveNextControl = True
        Me.DatumKamate.Location = New System.Drawing.Point(240, 120)
        Me.DatumKamate.Name = "DatumKamate"
        Me.DatumKamate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.DatumKamate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.DatumKamate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTime
        Me.DatumKamate.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.DatumKamate.Size = New System.Drawing.Size(100, 20)
        Me.DatumKamate.TabIndex = 4
        Me.TM.SettmBindableProperty(Me.DatumKamate, "EditValue")
        Me.TM.SettmColumnName(Me.DatumKamate, "interest_date")
        Me.TM.SettmDataFormatString(Me.DatumKamate, "")
        Me.TM.SettmDataFormatting(Me.DatumKamate, ObdaBex.Database.TransactionManager.DataFormatting.DateTime)
        Me.TM.SettmDefaultValue(Me.DatumKamate, "")
        Me.TM.SettmGroupBy(Me.DatumKamate, "")
        Me.TM.SettmHaving(Me.DatumKamate, "")
        Me.TM.SettmNullValue(Me.DatumKamate, "")
        Me.TM.SettmSelectExpression(Me.DatumKamate, "")
        Me.TM.SettmUseInInsert(Me.DatumKamate, True)
        Me.TM.SettmUseInSelect(Me.DatumKamate, True)
        Me.TM.SettmUseInUpdate(Me.DatumKamate, True)
        '
        'ElreVexSpaceLabel25
        '
        Me.ElreVexSpaceLabel25.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel25.FillEmptySpace = True
        Me.ElreVexSpaceLabel25.Location = New System.Drawing.Point(18, 191)
        Me.ElreVexSpaceLabel25.Name = "ElreVexSpaceLabel25"
        Me.ElreVexSpaceLabel25.Size = New System.Drawing.Size(216, 13)
        Me.ElreVexSpaceLabel25.TabIndex = 315
        Me.ElreVexSpaceLabel25.Text = "Valuta izračuna"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel25, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel25, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel25, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel25, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel25, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel25, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel25, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel25, "")
        '
        'ElreVexCheckEdit2
        '
        Me.ElreVexCheckEdit2.EnterMoveNextControl = True
        Me.ElreVexCheckEdit2.Location = New System.Drawing.Point(16, 235)
        Me.ElreVexCheckEdit2.Name = "ElreVexCheckEdit2"
        Me.ElreVexCheckEdit2.Properties.Caption = "Dug je aktivan"
        Me.ElreVexCheckEdit2.Size = New System.Drawing.Size(218, 19)
        Me.ElreVexCheckEdit2.TabIndex = 9
        Me.TM.SettmBindableProperty(Me.ElreVexCheckEdit2, "Checked")
        Me.TM.SettmColumnName(Me.ElreVexCheckEdit2, "active")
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
        'ElreVexSpaceLabel5
        '
        Me.ElreVexSpaceLabel5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel5.FillEmptySpace = True
        Me.ElreVexSpaceLabel5.Location = New System.Drawing.Point(18, 283)
        Me.ElreVexSpaceLabel5.Name = "ElreVexSpaceLabel5"
        Me.ElreVexSpaceLabel5.Size = New System.Drawing.Size(216, 13)
        Me.ElreVexSpaceLabel5.TabIndex = 310
        Me.ElreVexSpaceLabel5.Text = "Model i poziv na broj uplate"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel5, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel5, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel5, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel5, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel5, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel5, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel5, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel5, "")
        '
        'ElreVexTextEdit1
        '
        Me.ElreVexTextEdit1.EnterMoveNextControl = True
        Me.ElreVexTextEdit1.Location = New System.Drawing.Point(295, 280)
        Me.ElreVexTextEdit1.Name = "ElreVexTextEdit1"
        Me.ElreVexTextEdit1.Properties.MaxLength = 50
        Me.ElreVexTextEdit1.Size = New System.Drawing.Size(289, 20)
        Me.ElreVexTextEdit1.TabIndex = 12
        Me.TM.SettmBindableProperty(Me.ElreVexTextEdit1, "EditValue")
        Me.TM.SettmColumnName(Me.ElreVexTextEdit1, "payment_reference_number")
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
        'ElreVexSpaceLabel7
        '
        Me.ElreVexSpaceLabel7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel7.FillEmptySpace = True
        Me.ElreVexSpaceLabel7.Location = New System.Drawing.Point(18, 260)
        Me.ElreVexSpaceLabel7.Name = "ElreVexSpaceLabel7"
        Me.ElreVexSpaceLabel7.Size = New System.Drawing.Size(216, 13)
        Me.ElreVexSpaceLabel7.TabIndex = 310
        Me.ElreVexSpaceLabel7.Text = "IBAN za plaćanje"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel7, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel7, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel7, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel7, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel7, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel7, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel7, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel7, "")
        '
        'PaymentIBAN
        '
        Me.PaymentIBAN.EnterMoveNextControl = True
        Me.PaymentIBAN.Location = New System.Drawing.Point(240, 257)
        Me.PaymentIBAN.Name = "PaymentIBAN"
        Me.PaymentIBAN.Properties.MaxLength = 30
        Me.PaymentIBAN.Size = New System.Drawing.Size(311, 20)
        Me.PaymentIBAN.TabIndex = 10
        Me.TM.SettmBindableProperty(Me.PaymentIBAN, "EditValue")
        Me.TM.SettmColumnName(Me.PaymentIBAN, "payment_iban")
        Me.TM.SettmDataFormatString(Me.PaymentIBAN, "")
        Me.TM.SettmDefaultValue(Me.PaymentIBAN, "")
        Me.TM.SettmGroupBy(Me.PaymentIBAN, "")
        Me.TM.SettmHaving(Me.PaymentIBAN, "")
        Me.TM.SettmNullValue(Me.PaymentIBAN, "")
        Me.TM.SettmSelectExpression(Me.PaymentIBAN, "")
        Me.TM.SettmUseInInsert(Me.PaymentIBAN, True)
        Me.TM.SettmUseInSelect(Me.PaymentIBAN, True)
        Me.TM.SettmUseInUpdate(Me.PaymentIBAN, True)
        '
        'ElreVexTextEdit3
        '
        Me.ElreVexTextEdit3.EnterMoveNextControl = True
        Me.ElreVexTextEdit3.Location = New System.Drawing.Point(240, 280)
        Me.ElreVexTextEdit3.Name = "ElreVexTextEdit3"
        Me.ElreVexTextEdit3.Properties.MaxLength = 5
        Me.ElreVexTextEdit3.Size = New System.Drawing.Size(53, 20)
        Me.ElreVexTextEdit3.TabIndex = 11
        Me.TM.SettmBindableProperty(Me.ElreVexTextEdit3, "EditValue")
        Me.TM.SettmColumnName(Me.ElreVexTextEdit3, "payment_model")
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
        'ElreVexSpaceLabel8
        '
        Me.ElreVexSpaceLabel8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel8.FillEmptySpace = True
        Me.ElreVexSpaceLabel8.Location = New System.Drawing.Point(18, 307)
        Me.ElreVexSpaceLabel8.Name = "ElreVexSpaceLabel8"
        Me.ElreVexSpaceLabel8.Size = New System.Drawing.Size(216, 13)
        Me.ElreVexSpaceLabel8.TabIndex = 310
        Me.ElreVexSpaceLabel8.Text = "Entitet"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel8, "")
        '
        'SearchPaymentEntity
        '
        Me.SearchPaymentEntity.AllowFocus = False
        Me.SearchPaymentEntity.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SearchPaymentEntity.Image = My.Resources.Resources.search_16
        Me.SearchPaymentEntity.Location = New System.Drawing.Point(557, 254)
        Me.SearchPaymentEntity.Name = "SearchPaymentEntity"
        Me.SearchPaymentEntity.Size = New System.Drawing.Size(27, 23)
        Me.SearchPaymentEntity.TabIndex = 10
        Me.TM.SettmBindableProperty(Me.SearchPaymentEntity, "")
        Me.TM.SettmColumnName(Me.SearchPaymentEntity, "")
        Me.TM.SettmDataFormatString(Me.SearchPaymentEntity, "")
        Me.TM.SettmDefaultValue(Me.SearchPaymentEntity, "")
        Me.TM.SettmGroupBy(Me.SearchPaymentEntity, "")
        Me.TM.SettmHaving(Me.SearchPaymentEntity, "")
        Me.TM.SettmNullValue(Me.SearchPaymentEntity, "")
        Me.TM.SettmSelectExpression(Me.SearchPaymentEntity, "")
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.ElreVexSpaceLabel9)
        Me.GroupControl1.Controls.Add(Me.ElreVexSpaceLabel1)
        Me.GroupControl1.Controls.Add(Me.ElreVexCheckEdit1)
        Me.GroupControl1.Controls.Add(Me.ElreVexSpaceLabel25)
        Me.GroupControl1.Controls.Add(Me.ElreVexCheckEdit2)
        Me.GroupControl1.Controls.Add(Me.PaymentEntity)
        Me.GroupControl1.Controls.Add(Me.ElreVexSpaceLabel6)
        Me.GroupControl1.Controls.Add(Me.Currency)
        Me.GroupControl1.Controls.Add(Me.ElreVexSpaceLabel5)
        Me.GroupControl1.Controls.Add(Me.DatumKamate)
        Me.GroupControl1.Controls.Add(Me.ElreVexSpaceLabel8)
        Me.GroupControl1.Controls.Add(Me.DatumDospijeca)
        Me.GroupControl1.Controls.Add(Me.ElreVexSpaceLabel2)
        Me.GroupControl1.Controls.Add(Me.Datum)
        Me.GroupControl1.Controls.Add(Me.ElreVexSpaceLabel7)
        Me.GroupControl1.Controls.Add(Me.ElreVexCalcEdit1)
        Me.GroupControl1.Controls.Add(Me.Iznos)
        Me.GroupControl1.Controls.Add(Me.ElreVexSpaceLabel14)
        Me.GroupControl1.Controls.Add(Me.ElreVexSpaceLabel3)
        Me.GroupControl1.Controls.Add(Me.ElreVexSpaceLabel4)
        Me.GroupControl1.Controls.Add(Me.LabelGroupStatus)
        Me.GroupControl1.Controls.Add(Me.ElreVexTextEdit2)
        Me.GroupControl1.Controls.Add(Me.Naziv)
        Me.GroupControl1.Controls.Add(Me.ElreVexTextEdit1)
        Me.GroupControl1.Controls.Add(Me.SearchPaymentEntity)
        Me.GroupControl1.Controls.Add(Me.ElreVexTextEdit3)
        Me.GroupControl1.Controls.Add(Me.PaymentIBAN)
        Me.GroupControl1.Location = New System.Drawing.Point(12, 12)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(594, 334)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "Osnovni podaci duga"
        Me.TM.SettmBindableProperty(Me.GroupControl1, "")
        Me.TM.SettmColumnName(Me.GroupControl1, "")
        Me.TM.SettmDataFormatString(Me.GroupControl1, "")
        Me.TM.SettmDefaultValue(Me.GroupControl1, "")
        Me.TM.SettmGroupBy(Me.GroupControl1, "")
        Me.TM.SettmHaving(Me.GroupControl1, "")
        Me.TM.SettmNullValue(Me.GroupControl1, "")
        Me.TM.SettmSelectExpression(Me.GroupControl1, "")
        '
        'ElreVexSpaceLabel9
        '
        Me.ElreVexSpaceLabel9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel9.FillEmptySpace = True
        Me.ElreVexSpaceLabel9.Location = New System.Drawing.Point(18, 55)
        Me.ElreVexSpaceLabel9.Name = "ElreVexSpaceLabel9"
        Me.ElreVexSpaceLabel9.Size = New System.Drawing.Size(216, 13)
        Me.ElreVexSpaceLabel9.TabIndex = 310
        Me.ElreVexSpaceLabel9.Text = "Oznaka duga (partija)"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel9, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel9, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel9, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel9, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel9, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel9, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel9, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel9, "")
        '
        'PaymentEntity
        '
        Me.PaymentEntity.CentryAddNewAllowed = False
        Me.PaymentEntity.CentryAutoFetchDataOnPopup = True
        Me.PaymentEntity.CentryDataObjectType = Centry.mdlEnumerators.DataObjectType.Entity
        Me.PaymentEntity.CentryEnabledEntry = True
        Me.PaymentEntity.CentryEnabledFinder = True
        Me.PaymentEntity.CentryReadOnly = False
        Me.PaymentEntity.CentryReadOnlyShowLabel = False
        Me.PaymentEntity.CentryRemoveAllowed = True
        Me.PaymentEntity.CentryShowOnlyButton = False
        Me.PaymentEntity.CentryWhere = ""
        Me.PaymentEntity.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PaymentEntity.ID = Nothing
        Me.PaymentEntity.IDArray = CType(resources.GetObject("PaymentEntity.IDArray"), System.Collections.Generic.List(Of Long))
        Me.PaymentEntity.Location = New System.Drawing.Point(240, 303)
        Me.PaymentEntity.MultiSelect = False
        Me.PaymentEntity.Name = "PaymentEntity"
        Me.PaymentEntity.Size = New System.Drawing.Size(344, 20)
        Me.PaymentEntity.TabIndex = 13
        Me.TM.SettmBindableProperty(Me.PaymentEntity, "ID")
        Me.TM.SettmColumnName(Me.PaymentEntity, "payment_entity_id")
        Me.TM.SettmDataFormatString(Me.PaymentEntity, "")
        Me.TM.SettmDefaultValue(Me.PaymentEntity, "")
        Me.TM.SettmGroupBy(Me.PaymentEntity, "")
        Me.TM.SettmHaving(Me.PaymentEntity, "")
        Me.TM.SettmNullValue(Me.PaymentEntity, "")
        Me.TM.SettmSelectExpression(Me.PaymentEntity, "")
        Me.TM.SettmUseInInsert(Me.PaymentEntity, True)
        Me.TM.SettmUseInSelect(Me.PaymentEntity, True)
        Me.TM.SettmUseInUpdate(Me.PaymentEntity, True)
        '
        'Currency
        '
        Me.Currency.CentryAddNewAllowed = False
        Me.Currency.CentryAutoFetchDataOnPopup = True
        Me.Currency.CentryDataObjectType = Centry.mdlEnumerators.DataObjectType.Currency
        Me.Currency.CentryEnabledEntry = True
        Me.Currency.CentryEnabledFinder = True
        Me.Currency.CentryReadOnly = False
        Me.Currency.CentryReadOnlyShowLabel = False
        Me.Currency.CentryRemoveAllowed = True
        Me.Currency.CentryShowOnlyButton = False
        Me.Currency.CentryWhere = ""
        Me.Currency.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Currency.ID = Nothing
        Me.Currency.IDArray = CType(resources.GetObject("Currency.IDArray"), System.Collections.Generic.List(Of Long))
        Me.Currency.Location = New System.Drawing.Point(240, 187)
        Me.Currency.MultiSelect = False
        Me.Currency.Name = "Currency"
        Me.Currency.Size = New System.Drawing.Size(344, 20)
        Me.Currency.TabIndex = 7
        Me.TM.SettmBindableProperty(Me.Currency, "ID")
        Me.TM.SettmColumnName(Me.Currency, "currency_id")
        Me.TM.SettmDataFormatString(Me.Currency, "")
        Me.TM.SettmDataFormatting(Me.Currency, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        Me.TM.SettmDefaultValue(Me.Currency, "")
        Me.TM.SettmGroupBy(Me.Currency, "")
        Me.TM.SettmHaving(Me.Currency, "")
        Me.TM.SettmNullValue(Me.Currency, "")
        Me.TM.SettmSelectExpression(Me.Currency, "")
        Me.TM.SettmUseInInsert(Me.Currency, True)
        Me.TM.SettmUseInSelect(Me.Currency, True)
        Me.TM.SettmUseInUpdate(Me.Currency, True)
        '
        'ElreVexTextEdit2
        '
        Me.ElreVexTextEdit2.EnterMoveNextControl = True
        Me.ElreVexTextEdit2.Location = New System.Drawing.Point(240, 52)
        Me.ElreVexTextEdit2.Name = "ElreVexTextEdit2"
        Me.ElreVexTextEdit2.Properties.MaxLength = 100
        Me.ElreVexTextEdit2.Size = New System.Drawing.Size(344, 20)
        Me.ElreVexTextEdit2.TabIndex = 1
        Me.TM.SettmBindableProperty(Me.ElreVexTextEdit2, "EditValue")
        Me.TM.SettmColumnName(Me.ElreVexTextEdit2, "debt_identification")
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
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.ElreVexSpaceLabel13)
        Me.GroupControl2.Controls.Add(Me.TariffName)
        Me.GroupControl2.Controls.Add(Me.ElreVexSpaceLabel11)
        Me.GroupControl2.Controls.Add(Me.MinimumChargeAmount)
        Me.GroupControl2.Controls.Add(Me.ElreVexSpaceLabel12)
        Me.GroupControl2.Controls.Add(Me.MinimumChargePercent)
        Me.GroupControl2.Controls.Add(Me.ElreVexSpaceLabel10)
        Me.GroupControl2.Controls.Add(Me.MinimumChargeAmountCalculate)
        Me.GroupControl2.Controls.Add(Me.ElreVexTextEdit4)
        Me.GroupControl2.Location = New System.Drawing.Point(612, 14)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(377, 332)
        Me.GroupControl2.TabIndex = 20
        Me.GroupControl2.Text = "Ostali podaci"
        Me.TM.SettmBindableProperty(Me.GroupControl2, "")
        Me.TM.SettmColumnName(Me.GroupControl2, "")
        Me.TM.SettmDataFormatString(Me.GroupControl2, "")
        Me.TM.SettmDefaultValue(Me.GroupControl2, "")
        Me.TM.SettmGroupBy(Me.GroupControl2, "")
        Me.TM.SettmHaving(Me.GroupControl2, "")
        Me.TM.SettmNullValue(Me.GroupControl2, "")
        Me.TM.SettmSelectExpression(Me.GroupControl2, "")
        '
        'ElreVexSpaceLabel13
        '
        Me.ElreVexSpaceLabel13.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel13.FillEmptySpace = True
        Me.ElreVexSpaceLabel13.Location = New System.Drawing.Point(13, 79)
        Me.ElreVexSpaceLabel13.Name = "ElreVexSpaceLabel13"
        Me.ElreVexSpaceLabel13.Size = New System.Drawing.Size(110, 13)
        Me.ElreVexSpaceLabel13.TabIndex = 310
        Me.ElreVexSpaceLabel13.Text = "Kategorizacija"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel13, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel13, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel13, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel13, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel13, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel13, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel13, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel13, "")
        '
        'TariffName
        '
        Me.TariffName.Location = New System.Drawing.Point(13, 121)
        Me.TariffName.Name = "TariffName"
        Me.TariffName.Properties.MaxLength = 4000
        Me.TariffName.Size = New System.Drawing.Size(349, 197)
        Me.TariffName.TabIndex = 25
        Me.TM.SettmBindableProperty(Me.TariffName, "EditValue")
        Me.TM.SettmColumnName(Me.TariffName, "description")
        Me.TM.SettmDataFormatString(Me.TariffName, "")
        Me.TM.SettmDefaultValue(Me.TariffName, "")
        Me.TM.SettmGroupBy(Me.TariffName, "")
        Me.TM.SettmHaving(Me.TariffName, "")
        Me.TM.SettmNullValue(Me.TariffName, "")
        Me.TM.SettmSelectExpression(Me.TariffName, "")
        Me.TM.SettmUseInInsert(Me.TariffName, True)
        Me.TM.SettmUseInSelect(Me.TariffName, True)
        Me.TM.SettmUseInUpdate(Me.TariffName, True)
        '
        'ElreVexSpaceLabel11
        '
        Me.ElreVexSpaceLabel11.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel11.FillEmptySpace = True
        Me.ElreVexSpaceLabel11.Location = New System.Drawing.Point(13, 100)
        Me.ElreVexSpaceLabel11.Name = "ElreVexSpaceLabel11"
        Me.ElreVexSpaceLabel11.Size = New System.Drawing.Size(349, 13)
        Me.ElreVexSpaceLabel11.TabIndex = 352
        Me.ElreVexSpaceLabel11.Text = "Opis"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel11, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel11, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel11, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel11, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel11, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel11, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel11, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel11, "")
        '
        'MinimumChargeAmount
        '
        Me.MinimumChargeAmount.EnterMoveNextControl = True
        Me.MinimumChargeAmount.Location = New System.Drawing.Point(128, 54)
        Me.MinimumChargeAmount.Name = "MinimumChargeAmount"
        Me.MinimumChargeAmount.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.MinimumChargeAmount.Properties.DisplayFormat.FormatString = "n2"
        Me.MinimumChargeAmount.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.MinimumChargeAmount.Properties.EditFormat.FormatString = "n2"
        Me.MinimumChargeAmount.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.MinimumChargeAmount.Properties.Mask.EditMask = "n2"
        Me.MinimumChargeAmount.Properties.Precision = 2
        Me.MinimumChargeAmount.Size = New System.Drawing.Size(100, 20)
        Me.MinimumChargeAmount.TabIndex = 23
        Me.TM.SettmBindableProperty(Me.MinimumChargeAmount, "EditValue")
        Me.TM.SettmColumnName(Me.MinimumChargeAmount, "minimum_charge_amount")
        Me.TM.SettmDataFormatString(Me.MinimumChargeAmount, "")
        Me.TM.SettmDataFormatting(Me.MinimumChargeAmount, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        Me.TM.SettmDefaultValue(Me.MinimumChargeAmount, "")
        Me.TM.SettmGroupBy(Me.MinimumChargeAmount, "")
        Me.TM.SettmHaving(Me.MinimumChargeAmount, "")
        Me.TM.SettmNullValue(Me.MinimumChargeAmount, "")
        Me.TM.SettmSelectExpression(Me.MinimumChargeAmount, "")
        Me.TM.SettmUseInInsert(Me.MinimumChargeAmount, True)
        Me.TM.SettmUseInSelect(Me.MinimumChargeAmount, True)
        Me.TM.SettmUseInUpdate(Me.MinimumChargeAmount, True)
        '
        'ElreVexSpaceLabel12
        '
        Me.ElreVexSpaceLabel12.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel12.FillEmptySpace = True
        Me.ElreVexSpaceLabel12.Location = New System.Drawing.Point(13, 57)
        Me.ElreVexSpaceLabel12.Name = "ElreVexSpaceLabel12"
        Me.ElreVexSpaceLabel12.Size = New System.Drawing.Size(109, 13)
        Me.ElreVexSpaceLabel12.TabIndex = 314
        Me.ElreVexSpaceLabel12.Text = "Min. naplata"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel12, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel12, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel12, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel12, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel12, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel12, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel12, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel12, "")
        '
        'MinimumChargePercent
        '
        Me.MinimumChargePercent.EnterMoveNextControl = True
        Me.MinimumChargePercent.Location = New System.Drawing.Point(128, 31)
        Me.MinimumChargePercent.Name = "MinimumChargePercent"
        Me.MinimumChargePercent.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.MinimumChargePercent.Properties.DisplayFormat.FormatString = "n2"
        Me.MinimumChargePercent.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.MinimumChargePercent.Properties.EditFormat.FormatString = "n2"
        Me.MinimumChargePercent.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.MinimumChargePercent.Properties.Mask.EditMask = "n2"
        Me.MinimumChargePercent.Properties.Precision = 2
        Me.MinimumChargePercent.Size = New System.Drawing.Size(100, 20)
        Me.MinimumChargePercent.TabIndex = 21
        Me.TM.SettmBindableProperty(Me.MinimumChargePercent, "EditValue")
        Me.TM.SettmColumnName(Me.MinimumChargePercent, "minimum_charge_percent")
        Me.TM.SettmDataFormatString(Me.MinimumChargePercent, "")
        Me.TM.SettmDataFormatting(Me.MinimumChargePercent, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        Me.TM.SettmDefaultValue(Me.MinimumChargePercent, "")
        Me.TM.SettmGroupBy(Me.MinimumChargePercent, "")
        Me.TM.SettmHaving(Me.MinimumChargePercent, "")
        Me.TM.SettmNullValue(Me.MinimumChargePercent, "")
        Me.TM.SettmSelectExpression(Me.MinimumChargePercent, "")
        Me.TM.SettmUseInInsert(Me.MinimumChargePercent, True)
        Me.TM.SettmUseInSelect(Me.MinimumChargePercent, True)
        Me.TM.SettmUseInUpdate(Me.MinimumChargePercent, True)
        '
        'ElreVexSpaceLabel10
        '
        Me.ElreVexSpaceLabel10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel10.FillEmptySpace = True
        Me.ElreVexSpaceLabel10.Location = New System.Drawing.Point(13, 34)
        Me.ElreVexSpaceLabel10.Name = "ElreVexSpaceLabel10"
        Me.ElreVexSpaceLabel10.Size = New System.Drawing.Size(109, 13)
        Me.ElreVexSpaceLabel10.TabIndex = 314
        Me.ElreVexSpaceLabel10.Text = "Min. naplata %"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel10, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel10, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel10, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel10, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel10, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel10, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel10, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel10, "")
        '
        'MinimumChargeAmountCalculate
        '
        Me.MinimumChargeAmountCalculate.AllowFocus = False
        Me.MinimumChargeAmountCalculate.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MinimumChargeAmountCalculate.Image = My.Resources.Resources.search_16
        Me.MinimumChargeAmountCalculate.Location = New System.Drawing.Point(234, 31)
        Me.MinimumChargeAmountCalculate.Name = "MinimumChargeAmountCalculate"
        Me.MinimumChargeAmountCalculate.Size = New System.Drawing.Size(27, 23)
        Me.MinimumChargeAmountCalculate.TabIndex = 22
        Me.TM.SettmBindableProperty(Me.MinimumChargeAmountCalculate, "")
        Me.TM.SettmColumnName(Me.MinimumChargeAmountCalculate, "")
        Me.TM.SettmDataFormatString(Me.MinimumChargeAmountCalculate, "")
        Me.TM.SettmDefaultValue(Me.MinimumChargeAmountCalculate, "")
        Me.TM.SettmGroupBy(Me.MinimumChargeAmountCalculate, "")
        Me.TM.SettmHaving(Me.MinimumChargeAmountCalculate, "")
        Me.TM.SettmNullValue(Me.MinimumChargeAmountCalculate, "")
        Me.TM.SettmSelectExpression(Me.MinimumChargeAmountCalculate, "")
        '
        'ElreVexTextEdit4
        '
        Me.ElreVexTextEdit4.EnterMoveNextControl = True
        Me.ElreVexTextEdit4.Location = New System.Drawing.Point(129, 76)
        Me.ElreVexTextEdit4.Name = "ElreVexTextEdit4"
        Me.ElreVexTextEdit4.Properties.MaxLength = 200
        Me.ElreVexTextEdit4.Size = New System.Drawing.Size(233, 20)
        Me.ElreVexTextEdit4.TabIndex = 24
        Me.TM.SettmBindableProperty(Me.ElreVexTextEdit4, "EditValue")
        Me.TM.SettmColumnName(Me.ElreVexTextEdit4, "categorization")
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
        'ElreVexSpaceLabel14
        '
        Me.ElreVexSpaceLabel14.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel14.FillEmptySpace = True
        Me.ElreVexSpaceLabel14.Location = New System.Drawing.Point(18, 168)
        Me.ElreVexSpaceLabel14.Name = "ElreVexSpaceLabel14"
        Me.ElreVexSpaceLabel14.Size = New System.Drawing.Size(216, 13)
        Me.ElreVexSpaceLabel14.TabIndex = 314
        Me.ElreVexSpaceLabel14.Text = "Iznos nagodbe"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel14, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel14, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel14, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel14, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel14, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel14, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel14, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel14, "")
        '
        'ElreVexCalcEdit1
        '
        Me.ElreVexCalcEdit1.EnterMoveNextControl = True
        Me.ElreVexCalcEdit1.Location = New System.Drawing.Point(240, 165)
        Me.ElreVexCalcEdit1.Name = "ElreVexCalcEdit1"
        Me.ElreVexCalcEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.ElreVexCalcEdit1.Properties.DisplayFormat.FormatString = "n2"
        Me.ElreVexCalcEdit1.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ElreVexCalcEdit1.Properties.EditFormat.FormatString = "n2"
        Me.ElreVexCalcEdit1.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ElreVexCalcEdit1.Properties.Mask.EditMask = "n2"
        Me.ElreVexCalcEdit1.Properties.Precision = 2
        Me.ElreVexCalcEdit1.Size = New System.Drawing.Size(100, 20)
        Me.ElreVexCalcEdit1.TabIndex = 6
        Me.TM.SettmBindableProperty(Me.ElreVexCalcEdit1, "EditValue")
        Me.TM.SettmColumnName(Me.ElreVexCalcEdit1, "settlement_amount")
        Me.TM.SettmDataFormatString(Me.ElreVexCalcEdit1, "")
        Me.TM.SettmDataFormatting(Me.ElreVexCalcEdit1, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        Me.TM.SettmDefaultValue(Me.ElreVexCalcEdit1, "")
        Me.TM.SettmGroupBy(Me.ElreVexCalcEdit1, "")
        Me.TM.SettmHaving(Me.ElreVexCalcEdit1, "")
        Me.TM.SettmNullValue(Me.ElreVexCalcEdit1, "")
        Me.TM.SettmSelectExpression(Me.ElreVexCalcEdit1, "")
        Me.TM.SettmUseInInsert(Me.ElreVexCalcEdit1, True)
        Me.TM.SettmUseInSelect(Me.ElreVexCalcEdit1, True)
        Me.TM.SettmUseInUpdate(Me.ElreVexCalcEdit1, True)
        '
        'frmDocumentDebt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.pb_izlaz
        Me.ClientSize = New System.Drawing.Size(1001, 392)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.pb_izlaz)
        Me.Controls.Add(Me.pb_spremi)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDocumentDebt"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Glavnica / trošak"
        Me.TM.SettmBindableProperty(Me, "")
        Me.TM.SettmColumnName(Me, "")
        Me.TM.SettmDataFormatString(Me, "")
        Me.TM.SettmDefaultValue(Me, "")
        Me.TM.SettmGroupBy(Me, "")
        Me.TM.SettmHaving(Me, "")
        Me.TM.SettmNullValue(Me, "")
        Me.TM.SettmSelectExpression(Me, "")
        CType(Me.Naziv.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexCheckEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Iznos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Datum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Datum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DatumDospijeca.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DatumDospijeca.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DatumKamate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DatumKamate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexCheckEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexTextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaymentIBAN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexTextEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.ElreVexTextEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.TariffName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MinimumChargeAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MinimumChargePercent.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexTextEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexCalcEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents TM As ObdaBex.Database.TransactionManager
    Friend WithEvents LabelGroupStatus As DevExpress.XtraEditors.LabelControl
    Friend WithEvents pb_izlaz As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_spremi As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents Naziv As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents ElreVexSpaceLabel2 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel6 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel1 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexCheckEdit1 As ObdaBex.Workspace.ElreVexCheckEdit
    Friend WithEvents ElreVexSpaceLabel3 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel4 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents Iznos As ObdaBex.Workspace.ElreVexCalcEdit
    Friend WithEvents Datum As ObdaBex.Workspace.ElreVexDateEdit
    Friend WithEvents DatumDospijeca As ObdaBex.Workspace.ElreVexDateEdit
    Friend WithEvents DatumKamate As ObdaBex.Workspace.ElreVexDateEdit
    Friend WithEvents ElreVexSpaceLabel25 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents Currency As ChooserControl
    Friend WithEvents ElreVexCheckEdit2 As ObdaBex.Workspace.ElreVexCheckEdit
    Friend WithEvents ElreVexSpaceLabel5 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexTextEdit1 As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents ElreVexSpaceLabel7 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents PaymentIBAN As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents ElreVexTextEdit3 As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents ElreVexSpaceLabel8 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents PaymentEntity As ChooserControl
    Friend WithEvents SearchPaymentEntity As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents ElreVexSpaceLabel9 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexTextEdit2 As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents MinimumChargePercent As ObdaBex.Workspace.ElreVexCalcEdit
    Friend WithEvents ElreVexSpaceLabel10 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents TariffName As ObdaBex.Workspace.ElreVexMemoEdit
    Friend WithEvents ElreVexSpaceLabel11 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents MinimumChargeAmount As ObdaBex.Workspace.ElreVexCalcEdit
    Friend WithEvents ElreVexSpaceLabel12 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents MinimumChargeAmountCalculate As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents ElreVexSpaceLabel13 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexTextEdit4 As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents ElreVexCalcEdit1 As ObdaBex.Workspace.ElreVexCalcEdit
    Friend WithEvents ElreVexSpaceLabel14 As ObdaBex.Workspace.ElreVexSpaceLabel
End Class
