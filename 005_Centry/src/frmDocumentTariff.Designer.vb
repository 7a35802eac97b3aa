<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDocumentTariff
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDocumentTariff))
        Me.TM = New ObdaBex.Database.TransactionManager(Me.components)
        Me.PictureEdit2 = New DevExpress.XtraEditors.PictureEdit()
        Me.pb_spremi = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_izlaz = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.TariffName = New ObdaBex.Workspace.ElreVexMemoEdit()
        Me.ElreVexSpaceLabel2 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel5 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel8 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.Datum = New ObdaBex.Workspace.ElreVexDateEdit()
        Me.ElreVexSpaceLabel16 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel17 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.Quantity = New ObdaBex.Workspace.ElreVexCalcEdit()
        Me.ElreVexSpaceLabel18 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel19 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.Price = New ObdaBex.Workspace.ElreVexCalcEdit()
        Me.ElreVexSpaceLabel20 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.Amount = New ObdaBex.Workspace.ElreVexCalcEdit()
        Me.ElreVexSpaceLabel21 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.TaxAmount = New ObdaBex.Workspace.ElreVexCalcEdit()
        Me.TaxRate = New ObdaBex.Workspace.ElreVexCalcEdit()
        Me.ElreVexSpaceLabel22 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.Total = New ObdaBex.Workspace.ElreVexCalcEdit()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.ElreVexCheckEdit2 = New ObdaBex.Workspace.ElreVexCheckEdit()
        Me.ElreVexSpaceLabel3 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexDateEdit1 = New ObdaBex.Workspace.ElreVexDateEdit()
        Me.Tariff = New Centry.ChooserControl()
        Me.Tax = New Centry.ChooserControl()
        Me.Currency = New Centry.ChooserControl()
        Me.ElreVexSpaceLabel1 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        CType(Me.PictureEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TariffName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Datum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Datum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Quantity.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Price.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Amount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TaxAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TaxRate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Total.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.ElreVexCheckEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexDateEdit1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexDateEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.TM.TableViewName = "document_tariff"
        '
        'PictureEdit2
        '
        Me.PictureEdit2.EditValue = My.Resources.Resources.transform_48
        Me.PictureEdit2.Location = New System.Drawing.Point(12, 16)
        Me.PictureEdit2.Name = "PictureEdit2"
        Me.PictureEdit2.Properties.AllowFocused = False
        Me.PictureEdit2.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit2.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit2.Properties.ReadOnly = True
        Me.PictureEdit2.Properties.ShowMenu = False
        Me.PictureEdit2.Size = New System.Drawing.Size(49, 52)
        Me.PictureEdit2.TabIndex = 322
        Me.TM.SettmBindableProperty(Me.PictureEdit2, "")
        Me.TM.SettmColumnName(Me.PictureEdit2, "")
        Me.TM.SettmDataFormatString(Me.PictureEdit2, "")
        Me.TM.SettmDefaultValue(Me.PictureEdit2, "")
        Me.TM.SettmGroupBy(Me.PictureEdit2, "")
        Me.TM.SettmHaving(Me.PictureEdit2, "")
        Me.TM.SettmNullValue(Me.PictureEdit2, "")
        Me.TM.SettmSelectExpression(Me.PictureEdit2, "")
        '
        'pb_spremi
        '
        Me.pb_spremi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_spremi.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_spremi.Image = My.Resources.Resources.save_16
        Me.pb_spremi.Location = New System.Drawing.Point(710, 448)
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
        'pb_izlaz
        '
        Me.pb_izlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_izlaz.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_izlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.pb_izlaz.Image = My.Resources.Resources.exit_16
        Me.pb_izlaz.Location = New System.Drawing.Point(791, 448)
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
        'TariffName
        '
        Me.TariffName.Location = New System.Drawing.Point(140, 84)
        Me.TariffName.Name = "TariffName"
        Me.TariffName.Properties.MaxLength = 500
        Me.TariffName.Size = New System.Drawing.Size(374, 80)
        Me.TariffName.TabIndex = 2
        Me.TM.SettmBindableProperty(Me.TariffName, "")
        Me.TM.SettmColumnName(Me.TariffName, "name")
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
        'ElreVexSpaceLabel2
        '
        Me.ElreVexSpaceLabel2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel2.FillEmptySpace = True
        Me.ElreVexSpaceLabel2.Location = New System.Drawing.Point(17, 87)
        Me.ElreVexSpaceLabel2.Name = "ElreVexSpaceLabel2"
        Me.ElreVexSpaceLabel2.Size = New System.Drawing.Size(117, 13)
        Me.ElreVexSpaceLabel2.TabIndex = 350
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
        'ElreVexSpaceLabel5
        '
        Me.ElreVexSpaceLabel5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel5.FillEmptySpace = True
        Me.ElreVexSpaceLabel5.Location = New System.Drawing.Point(17, 59)
        Me.ElreVexSpaceLabel5.Name = "ElreVexSpaceLabel5"
        Me.ElreVexSpaceLabel5.Size = New System.Drawing.Size(117, 13)
        Me.ElreVexSpaceLabel5.TabIndex = 348
        Me.ElreVexSpaceLabel5.Text = "Tarifa"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel5, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel5, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel5, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel5, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel5, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel5, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel5, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel5, "")
        '
        'ElreVexSpaceLabel8
        '
        Me.ElreVexSpaceLabel8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel8.FillEmptySpace = True
        Me.ElreVexSpaceLabel8.Location = New System.Drawing.Point(17, 173)
        Me.ElreVexSpaceLabel8.Name = "ElreVexSpaceLabel8"
        Me.ElreVexSpaceLabel8.Size = New System.Drawing.Size(117, 13)
        Me.ElreVexSpaceLabel8.TabIndex = 349
        Me.ElreVexSpaceLabel8.Text = "Valuta"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel8, "")
        '
        'Datum
        '
        Me.Datum.EditValue = Nothing
        Me.Datum.EnterMoveNextControl = True
        Me.Datum.Location = New System.Drawing.Point(140, 30)
        Me.Datum.Name = "Datum"
        Me.Datum.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Datum.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.Datum.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.Datum.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.Datum.Size = New System.Drawing.Size(100, 20)
        Me.Datum.TabIndex = 0
        Me.TM.SettmBindableProperty(Me.Datum, "EditValue")
        Me.TM.SettmColumnName(Me.Datum, "tariff_date")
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
        'ElreVexSpaceLabel16
        '
        Me.ElreVexSpaceLabel16.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel16.FillEmptySpace = True
        Me.ElreVexSpaceLabel16.Location = New System.Drawing.Point(17, 33)
        Me.ElreVexSpaceLabel16.Name = "ElreVexSpaceLabel16"
        Me.ElreVexSpaceLabel16.Size = New System.Drawing.Size(117, 13)
        Me.ElreVexSpaceLabel16.TabIndex = 353
        Me.ElreVexSpaceLabel16.Text = "Datum"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel16, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel16, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel16, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel16, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel16, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel16, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel16, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel16, "")
        '
        'ElreVexSpaceLabel17
        '
        Me.ElreVexSpaceLabel17.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel17.FillEmptySpace = True
        Me.ElreVexSpaceLabel17.Location = New System.Drawing.Point(17, 251)
        Me.ElreVexSpaceLabel17.Name = "ElreVexSpaceLabel17"
        Me.ElreVexSpaceLabel17.Size = New System.Drawing.Size(117, 13)
        Me.ElreVexSpaceLabel17.TabIndex = 346
        Me.ElreVexSpaceLabel17.Text = "Količina"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel17, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel17, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel17, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel17, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel17, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel17, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel17, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel17, "")
        '
        'Quantity
        '
        Me.Quantity.EnterMoveNextControl = True
        Me.Quantity.Location = New System.Drawing.Point(140, 248)
        Me.Quantity.Name = "Quantity"
        Me.Quantity.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Quantity.Properties.DisplayFormat.FormatString = "n2"
        Me.Quantity.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Quantity.Properties.EditFormat.FormatString = "n2"
        Me.Quantity.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Quantity.Properties.Mask.EditMask = "n2"
        Me.Quantity.Properties.Precision = 2
        Me.Quantity.Size = New System.Drawing.Size(130, 20)
        Me.Quantity.TabIndex = 6
        Me.TM.SettmBindableProperty(Me.Quantity, "EditValue")
        Me.TM.SettmColumnName(Me.Quantity, "quantity")
        Me.TM.SettmDataFormatString(Me.Quantity, "")
        Me.TM.SettmDataFormatting(Me.Quantity, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        Me.TM.SettmDefaultValue(Me.Quantity, "")
        Me.TM.SettmGroupBy(Me.Quantity, "")
        Me.TM.SettmHaving(Me.Quantity, "")
        Me.TM.SettmNullValue(Me.Quantity, "")
        Me.TM.SettmSelectExpression(Me.Quantity, "")
        Me.TM.SettmUseInInsert(Me.Quantity, True)
        Me.TM.SettmUseInSelect(Me.Quantity, True)
        Me.TM.SettmUseInUpdate(Me.Quantity, True)
        '
        'ElreVexSpaceLabel18
        '
        Me.ElreVexSpaceLabel18.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel18.FillEmptySpace = True
        Me.ElreVexSpaceLabel18.Location = New System.Drawing.Point(17, 303)
        Me.ElreVexSpaceLabel18.Name = "ElreVexSpaceLabel18"
        Me.ElreVexSpaceLabel18.Size = New System.Drawing.Size(117, 13)
        Me.ElreVexSpaceLabel18.TabIndex = 349
        Me.ElreVexSpaceLabel18.Text = "Porez"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel18, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel18, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel18, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel18, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel18, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel18, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel18, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel18, "")
        '
        'ElreVexSpaceLabel19
        '
        Me.ElreVexSpaceLabel19.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel19.FillEmptySpace = True
        Me.ElreVexSpaceLabel19.Location = New System.Drawing.Point(17, 225)
        Me.ElreVexSpaceLabel19.Name = "ElreVexSpaceLabel19"
        Me.ElreVexSpaceLabel19.Size = New System.Drawing.Size(117, 13)
        Me.ElreVexSpaceLabel19.TabIndex = 346
        Me.ElreVexSpaceLabel19.Text = "Cijena"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel19, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel19, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel19, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel19, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel19, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel19, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel19, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel19, "")
        '
        'Price
        '
        Me.Price.EnterMoveNextControl = True
        Me.Price.Location = New System.Drawing.Point(140, 222)
        Me.Price.Name = "Price"
        Me.Price.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Price.Properties.DisplayFormat.FormatString = "n2"
        Me.Price.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Price.Properties.EditFormat.FormatString = "n2"
        Me.Price.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Price.Properties.Mask.EditMask = "n2"
        Me.Price.Properties.Precision = 2
        Me.Price.Size = New System.Drawing.Size(130, 20)
        Me.Price.TabIndex = 5
        Me.TM.SettmBindableProperty(Me.Price, "EditValue")
        Me.TM.SettmColumnName(Me.Price, "price")
        Me.TM.SettmDataFormatString(Me.Price, "")
        Me.TM.SettmDataFormatting(Me.Price, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        Me.TM.SettmDefaultValue(Me.Price, "")
        Me.TM.SettmGroupBy(Me.Price, "")
        Me.TM.SettmHaving(Me.Price, "")
        Me.TM.SettmNullValue(Me.Price, "")
        Me.TM.SettmSelectExpression(Me.Price, "")
        Me.TM.SettmUseInInsert(Me.Price, True)
        Me.TM.SettmUseInSelect(Me.Price, True)
        Me.TM.SettmUseInUpdate(Me.Price, True)
        '
        'ElreVexSpaceLabel20
        '
        Me.ElreVexSpaceLabel20.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel20.FillEmptySpace = True
        Me.ElreVexSpaceLabel20.Location = New System.Drawing.Point(17, 277)
        Me.ElreVexSpaceLabel20.Name = "ElreVexSpaceLabel20"
        Me.ElreVexSpaceLabel20.Size = New System.Drawing.Size(117, 13)
        Me.ElreVexSpaceLabel20.TabIndex = 346
        Me.ElreVexSpaceLabel20.Text = "Iznos"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel20, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel20, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel20, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel20, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel20, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel20, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel20, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel20, "")
        '
        'Amount
        '
        Me.Amount.EnterMoveNextControl = True
        Me.Amount.Location = New System.Drawing.Point(140, 274)
        Me.Amount.Name = "Amount"
        Me.Amount.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Amount.Properties.DisplayFormat.FormatString = "n2"
        Me.Amount.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Amount.Properties.EditFormat.FormatString = "n2"
        Me.Amount.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Amount.Properties.Mask.EditMask = "n2"
        Me.Amount.Properties.Precision = 2
        Me.Amount.Properties.ReadOnly = True
        Me.Amount.Size = New System.Drawing.Size(130, 20)
        Me.Amount.TabIndex = 7
        Me.TM.SettmBindableProperty(Me.Amount, "EditValue")
        Me.TM.SettmColumnName(Me.Amount, "amount")
        Me.TM.SettmDataFormatString(Me.Amount, "")
        Me.TM.SettmDataFormatting(Me.Amount, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        Me.TM.SettmDefaultValue(Me.Amount, "")
        Me.TM.SettmGroupBy(Me.Amount, "")
        Me.TM.SettmHaving(Me.Amount, "")
        Me.TM.SettmNullValue(Me.Amount, "")
        Me.TM.SettmSelectExpression(Me.Amount, "")
        Me.TM.SettmUseInInsert(Me.Amount, True)
        Me.TM.SettmUseInSelect(Me.Amount, True)
        Me.TM.SettmUseInUpdate(Me.Amount, True)
        '
        'ElreVexSpaceLabel21
        '
        Me.ElreVexSpaceLabel21.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel21.FillEmptySpace = True
        Me.ElreVexSpaceLabel21.Location = New System.Drawing.Point(17, 329)
        Me.ElreVexSpaceLabel21.Name = "ElreVexSpaceLabel21"
        Me.ElreVexSpaceLabel21.Size = New System.Drawing.Size(117, 13)
        Me.ElreVexSpaceLabel21.TabIndex = 346
        Me.ElreVexSpaceLabel21.Text = "Iznos poreza"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel21, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel21, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel21, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel21, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel21, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel21, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel21, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel21, "")
        '
        'TaxAmount
        '
        Me.TaxAmount.EnterMoveNextControl = True
        Me.TaxAmount.Location = New System.Drawing.Point(140, 326)
        Me.TaxAmount.Name = "TaxAmount"
        Me.TaxAmount.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.TaxAmount.Properties.DisplayFormat.FormatString = "n2"
        Me.TaxAmount.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TaxAmount.Properties.EditFormat.FormatString = "n2"
        Me.TaxAmount.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TaxAmount.Properties.Mask.EditMask = "n2"
        Me.TaxAmount.Properties.Precision = 2
        Me.TaxAmount.Properties.ReadOnly = True
        Me.TaxAmount.Size = New System.Drawing.Size(130, 20)
        Me.TaxAmount.TabIndex = 9
        Me.TaxAmount.TabStop = False
        Me.TM.SettmBindableProperty(Me.TaxAmount, "EditValue")
        Me.TM.SettmColumnName(Me.TaxAmount, "tax_amount")
        Me.TM.SettmDataFormatString(Me.TaxAmount, "")
        Me.TM.SettmDataFormatting(Me.TaxAmount, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        Me.TM.SettmDefaultValue(Me.TaxAmount, "")
        Me.TM.SettmGroupBy(Me.TaxAmount, "")
        Me.TM.SettmHaving(Me.TaxAmount, "")
        Me.TM.SettmNullValue(Me.TaxAmount, "")
        Me.TM.SettmSelectExpression(Me.TaxAmount, "")
        Me.TM.SettmUseInInsert(Me.TaxAmount, True)
        Me.TM.SettmUseInSelect(Me.TaxAmount, True)
        Me.TM.SettmUseInUpdate(Me.TaxAmount, True)
        '
        'TaxRate
        '
        Me.TaxRate.EnterMoveNextControl = True
        Me.TaxRate.Location = New System.Drawing.Point(363, 300)
        Me.TaxRate.Name = "TaxRate"
        Me.TaxRate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.TaxRate.Properties.DisplayFormat.FormatString = "n2"
        Me.TaxRate.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TaxRate.Properties.EditFormat.FormatString = "n2"
        Me.TaxRate.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TaxRate.Properties.Mask.EditMask = "n2"
        Me.TaxRate.Properties.Precision = 2
        Me.TaxRate.Properties.ReadOnly = True
        Me.TaxRate.Size = New System.Drawing.Size(130, 20)
        Me.TaxRate.TabIndex = 9
        Me.TaxRate.TabStop = False
        Me.TM.SettmBindableProperty(Me.TaxRate, "EditValue")
        Me.TM.SettmColumnName(Me.TaxRate, "tax_rate")
        Me.TM.SettmDataFormatString(Me.TaxRate, "")
        Me.TM.SettmDataFormatting(Me.TaxRate, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        Me.TM.SettmDefaultValue(Me.TaxRate, "")
        Me.TM.SettmGroupBy(Me.TaxRate, "")
        Me.TM.SettmHaving(Me.TaxRate, "")
        Me.TM.SettmNullValue(Me.TaxRate, "")
        Me.TM.SettmSelectExpression(Me.TaxRate, "")
        Me.TM.SettmUseInInsert(Me.TaxRate, True)
        Me.TM.SettmUseInSelect(Me.TaxRate, True)
        Me.TM.SettmUseInUpdate(Me.TaxRate, True)
        '
        'ElreVexSpaceLabel22
        '
        Me.ElreVexSpaceLabel22.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel22.FillEmptySpace = True
        Me.ElreVexSpaceLabel22.Location = New System.Drawing.Point(17, 355)
        Me.ElreVexSpaceLabel22.Name = "ElreVexSpaceLabel22"
        Me.ElreVexSpaceLabel22.Size = New System.Drawing.Size(117, 13)
        Me.ElreVexSpaceLabel22.TabIndex = 346
        Me.ElreVexSpaceLabel22.Text = "Ukupno"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel22, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel22, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel22, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel22, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel22, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel22, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel22, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel22, "")
        '
        'Total
        '
        Me.Total.EnterMoveNextControl = True
        Me.Total.Location = New System.Drawing.Point(140, 352)
        Me.Total.Name = "Total"
        Me.Total.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Total.Properties.DisplayFormat.FormatString = "n2"
        Me.Total.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Total.Properties.EditFormat.FormatString = "n2"
        Me.Total.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Total.Properties.Mask.EditMask = "n2"
        Me.Total.Properties.Precision = 2
        Me.Total.Properties.ReadOnly = True
        Me.Total.Size = New System.Drawing.Size(130, 20)
        Me.Total.TabIndex = 10
        Me.Total.TabStop = False
        Me.TM.SettmBindableProperty(Me.Total, "")
        Me.TM.SettmColumnName(Me.Total, "")
        Me.TM.SettmDataFormatString(Me.Total, "")
        Me.TM.SettmDefaultValue(Me.Total, "")
        Me.TM.SettmGroupBy(Me.Total, "")
        Me.TM.SettmHaving(Me.Total, "")
        Me.TM.SettmNullValue(Me.Total, "")
        Me.TM.SettmSelectExpression(Me.Total, "")
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.ElreVexCheckEdit2)
        Me.GroupControl1.Controls.Add(Me.ElreVexSpaceLabel3)
        Me.GroupControl1.Controls.Add(Me.ElreVexSpaceLabel16)
        Me.GroupControl1.Controls.Add(Me.ElreVexSpaceLabel17)
        Me.GroupControl1.Controls.Add(Me.ElreVexDateEdit1)
        Me.GroupControl1.Controls.Add(Me.Datum)
        Me.GroupControl1.Controls.Add(Me.ElreVexSpaceLabel8)
        Me.GroupControl1.Controls.Add(Me.ElreVexSpaceLabel20)
        Me.GroupControl1.Controls.Add(Me.Tariff)
        Me.GroupControl1.Controls.Add(Me.ElreVexSpaceLabel19)
        Me.GroupControl1.Controls.Add(Me.Tax)
        Me.GroupControl1.Controls.Add(Me.ElreVexSpaceLabel22)
        Me.GroupControl1.Controls.Add(Me.Currency)
        Me.GroupControl1.Controls.Add(Me.ElreVexSpaceLabel21)
        Me.GroupControl1.Controls.Add(Me.TariffName)
        Me.GroupControl1.Controls.Add(Me.ElreVexSpaceLabel5)
        Me.GroupControl1.Controls.Add(Me.ElreVexSpaceLabel2)
        Me.GroupControl1.Controls.Add(Me.ElreVexSpaceLabel1)
        Me.GroupControl1.Controls.Add(Me.ElreVexSpaceLabel18)
        Me.GroupControl1.Controls.Add(Me.Price)
        Me.GroupControl1.Controls.Add(Me.Quantity)
        Me.GroupControl1.Controls.Add(Me.TaxRate)
        Me.GroupControl1.Controls.Add(Me.Amount)
        Me.GroupControl1.Controls.Add(Me.TaxAmount)
        Me.GroupControl1.Controls.Add(Me.Total)
        Me.GroupControl1.Location = New System.Drawing.Point(80, 12)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(528, 421)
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
        'ElreVexCheckEdit2
        '
        Me.ElreVexCheckEdit2.EnterMoveNextControl = True
        Me.ElreVexCheckEdit2.Location = New System.Drawing.Point(17, 386)
        Me.ElreVexCheckEdit2.Name = "ElreVexCheckEdit2"
        Me.ElreVexCheckEdit2.Properties.Caption = "Trošak se fakturira (obračunava se)"
        Me.ElreVexCheckEdit2.Size = New System.Drawing.Size(218, 19)
        Me.ElreVexCheckEdit2.TabIndex = 354
        Me.TM.SettmBindableProperty(Me.ElreVexCheckEdit2, "Checked")
        Me.TM.SettmColumnName(Me.ElreVexCheckEdit2, "for_calculation")
        Me.TM.SettmDataFormatString(Me.ElreVexCheckEdit2, "")
        Me.TM.SettmDefaultValue(Me.ElreVexCheckEdit2, "1")
        Me.TM.SettmGroupBy(Me.ElreVexCheckEdit2, "")
        Me.TM.SettmHaving(Me.ElreVexCheckEdit2, "")
        Me.TM.SettmNullValue(Me.ElreVexCheckEdit2, "")
        Me.TM.SettmSelectExpression(Me.ElreVexCheckEdit2, "")
        Me.TM.SettmUseInInsert(Me.ElreVexCheckEdit2, True)
        Me.TM.SettmUseInSelect(Me.ElreVexCheckEdit2, True)
        Me.TM.SettmUseInUpdate(Me.ElreVexCheckEdit2, True)
        '
        'ElreVexSpaceLabel3
        '
        Me.ElreVexSpaceLabel3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel3.FillEmptySpace = True
        Me.ElreVexSpaceLabel3.Location = New System.Drawing.Point(17, 199)
        Me.ElreVexSpaceLabel3.Name = "ElreVexSpaceLabel3"
        Me.ElreVexSpaceLabel3.Size = New System.Drawing.Size(117, 13)
        Me.ElreVexSpaceLabel3.TabIndex = 353
        Me.ElreVexSpaceLabel3.Text = "Datum plaćanja"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel3, "")
        '
        'ElreVexDateEdit1
        '
        Me.ElreVexDateEdit1.EditValue = Nothing
        Me.ElreVexDateEdit1.EnterMoveNextControl = True
        Me.ElreVexDateEdit1.Location = New System.Drawing.Point(140, 196)
        Me.ElreVexDateEdit1.Name = "ElreVexDateEdit1"
        Me.ElreVexDateEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ElreVexDateEdit1.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.ElreVexDateEdit1.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.ElreVexDateEdit1.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.ElreVexDateEdit1.Size = New System.Drawing.Size(100, 20)
        Me.ElreVexDateEdit1.TabIndex = 4
        Me.TM.SettmBindableProperty(Me.ElreVexDateEdit1, "EditValue")
        Me.TM.SettmColumnName(Me.ElreVexDateEdit1, "payment_date")
        Me.TM.SettmDataFormatString(Me.ElreVexDateEdit1, "")
        Me.TM.SettmDataFormatting(Me.ElreVexDateEdit1, ObdaBex.Database.TransactionManager.DataFormatting.DateTime)
        Me.TM.SettmDefaultValue(Me.ElreVexDateEdit1, "")
        Me.TM.SettmGroupBy(Me.ElreVexDateEdit1, "")
        Me.TM.SettmHaving(Me.ElreVexDateEdit1, "")
        Me.TM.SettmNullValue(Me.ElreVexDateEdit1, "")
        Me.TM.SettmSelectExpression(Me.ElreVexDateEdit1, "")
        Me.TM.SettmUseInInsert(Me.ElreVexDateEdit1, True)
        Me.TM.SettmUseInSelect(Me.ElreVexDateEdit1, True)
        Me.TM.SettmUseInUpdate(Me.ElreVexDateEdit1, True)
        '
        'Tariff
        '
        Me.Tariff.CentryAddNewAllowed = True
        Me.Tariff.CentryAutoFetchDataOnPopup = True
        Me.Tariff.CentryDataObjectType = Centry.mdlEnumerators.DataObjectType.Tariff
        Me.Tariff.CentryEnabledEntry = True
        Me.Tariff.CentryEnabledFinder = True
        Me.Tariff.CentryReadOnly = False
        Me.Tariff.CentryReadOnlyShowLabel = False
        Me.Tariff.CentryRemoveAllowed = True
        Me.Tariff.CentryShowOnlyButton = False
        Me.Tariff.CentryWhere = ""
        Me.Tariff.ID = Nothing
        Me.Tariff.IDArray = CType(resources.GetObject("Tariff.IDArray"), System.Collections.Generic.List(Of Long))
        Me.Tariff.Location = New System.Drawing.Point(140, 56)
        Me.Tariff.MultiSelect = False
        Me.Tariff.Name = "Tariff"
        Me.Tariff.Size = New System.Drawing.Size(374, 20)
        Me.Tariff.TabIndex = 1
        Me.TM.SettmBindableProperty(Me.Tariff, "ID")
        Me.TM.SettmColumnName(Me.Tariff, "tariff_id")
        Me.TM.SettmDataFormatString(Me.Tariff, "")
        Me.TM.SettmDefaultValue(Me.Tariff, "")
        Me.TM.SettmGroupBy(Me.Tariff, "")
        Me.TM.SettmHaving(Me.Tariff, "")
        Me.TM.SettmNullValue(Me.Tariff, "")
        Me.TM.SettmSelectExpression(Me.Tariff, "")
        Me.TM.SettmUseInInsert(Me.Tariff, True)
        Me.TM.SettmUseInSelect(Me.Tariff, True)
        Me.TM.SettmUseInUpdate(Me.Tariff, True)
        '
        'Tax
        '
        Me.Tax.CentryAddNewAllowed = True
        Me.Tax.CentryAutoFetchDataOnPopup = True
        Me.Tax.CentryDataObjectType = Centry.mdlEnumerators.DataObjectType.Tax
        Me.Tax.CentryEnabledEntry = True
        Me.Tax.CentryEnabledFinder = True
        Me.Tax.CentryReadOnly = False
        Me.Tax.CentryReadOnlyShowLabel = False
        Me.Tax.CentryRemoveAllowed = True
        Me.Tax.CentryShowOnlyButton = False
        Me.Tax.CentryWhere = ""
        Me.Tax.ID = Nothing
        Me.Tax.IDArray = CType(resources.GetObject("Tax.IDArray"), System.Collections.Generic.List(Of Long))
        Me.Tax.Location = New System.Drawing.Point(140, 300)
        Me.Tax.MultiSelect = False
        Me.Tax.Name = "Tax"
        Me.Tax.Size = New System.Drawing.Size(130, 20)
        Me.Tax.TabIndex = 8
        Me.TM.SettmBindableProperty(Me.Tax, "ID")
        Me.TM.SettmColumnName(Me.Tax, "tax_id")
        Me.TM.SettmDataFormatString(Me.Tax, "")
        Me.TM.SettmDefaultValue(Me.Tax, "")
        Me.TM.SettmGroupBy(Me.Tax, "")
        Me.TM.SettmHaving(Me.Tax, "")
        Me.TM.SettmNullValue(Me.Tax, "")
        Me.TM.SettmSelectExpression(Me.Tax, "")
        Me.TM.SettmUseInInsert(Me.Tax, True)
        Me.TM.SettmUseInSelect(Me.Tax, True)
        Me.TM.SettmUseInUpdate(Me.Tax, True)
        '
        'Currency
        '
        Me.Currency.CentryAddNewAllowed = True
        Me.Currency.CentryAutoFetchDataOnPopup = True
        Me.Currency.CentryDataObjectType = Centry.mdlEnumerators.DataObjectType.Currency
        Me.Currency.CentryEnabledEntry = True
        Me.Currency.CentryEnabledFinder = True
        Me.Currency.CentryReadOnly = False
        Me.Currency.CentryReadOnlyShowLabel = False
        Me.Currency.CentryRemoveAllowed = True
        Me.Currency.CentryShowOnlyButton = False
        Me.Currency.CentryWhere = ""
        Me.Currency.ID = Nothing
        Me.Currency.IDArray = CType(resources.GetObject("Currency.IDArray"), System.Collections.Generic.List(Of Long))
        Me.Currency.Location = New System.Drawing.Point(140, 170)
        Me.Currency.MultiSelect = False
        Me.Currency.Name = "Currency"
        Me.Currency.Size = New System.Drawing.Size(185, 20)
        Me.Currency.TabIndex = 3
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
        'ElreVexSpaceLabel1
        '
        Me.ElreVexSpaceLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel1.FillEmptySpace = True
        Me.ElreVexSpaceLabel1.Location = New System.Drawing.Point(296, 303)
        Me.ElreVexSpaceLabel1.Name = "ElreVexSpaceLabel1"
        Me.ElreVexSpaceLabel1.Size = New System.Drawing.Size(61, 13)
        Me.ElreVexSpaceLabel1.TabIndex = 349
        Me.ElreVexSpaceLabel1.Text = "Stopa"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel1, "")
        '
        'GroupControl2
        '
        Me.GroupControl2.Location = New System.Drawing.Point(614, 12)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(251, 421)
        Me.GroupControl2.TabIndex = 50
        Me.GroupControl2.Text = "Info"
        Me.TM.SettmBindableProperty(Me.GroupControl2, "")
        Me.TM.SettmColumnName(Me.GroupControl2, "")
        Me.TM.SettmDataFormatString(Me.GroupControl2, "")
        Me.TM.SettmDefaultValue(Me.GroupControl2, "")
        Me.TM.SettmGroupBy(Me.GroupControl2, "")
        Me.TM.SettmHaving(Me.GroupControl2, "")
        Me.TM.SettmNullValue(Me.GroupControl2, "")
        Me.TM.SettmSelectExpression(Me.GroupControl2, "")
        '
        'frmDocumentTariff
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.pb_izlaz
        Me.ClientSize = New System.Drawing.Size(878, 483)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.PictureEdit2)
        Me.Controls.Add(Me.pb_spremi)
        Me.Controls.Add(Me.pb_izlaz)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDocumentTariff"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Trošak"
        Me.TM.SettmBindableProperty(Me, "")
        Me.TM.SettmColumnName(Me, "")
        Me.TM.SettmDataFormatString(Me, "")
        Me.TM.SettmDefaultValue(Me, "")
        Me.TM.SettmGroupBy(Me, "")
        Me.TM.SettmHaving(Me, "")
        Me.TM.SettmNullValue(Me, "")
        Me.TM.SettmSelectExpression(Me, "")
        CType(Me.PictureEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TariffName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Datum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Datum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Quantity.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Price.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Amount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TaxAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TaxRate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Total.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.ElreVexCheckEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexDateEdit1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexDateEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents TM As ObdaBex.Database.TransactionManager
    Friend WithEvents PictureEdit2 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents pb_spremi As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_izlaz As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents Tariff As Centry.ChooserControl
    Friend WithEvents Currency As Centry.ChooserControl
    Friend WithEvents TariffName As ObdaBex.Workspace.ElreVexMemoEdit
    Friend WithEvents ElreVexSpaceLabel2 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel5 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel8 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents Datum As ObdaBex.Workspace.ElreVexDateEdit
    Friend WithEvents ElreVexSpaceLabel16 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel17 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents Quantity As ObdaBex.Workspace.ElreVexCalcEdit
    Friend WithEvents ElreVexSpaceLabel18 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents Tax As Centry.ChooserControl
    Friend WithEvents ElreVexSpaceLabel19 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents Price As ObdaBex.Workspace.ElreVexCalcEdit
    Friend WithEvents ElreVexSpaceLabel20 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents Amount As ObdaBex.Workspace.ElreVexCalcEdit
    Friend WithEvents ElreVexSpaceLabel21 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents TaxAmount As ObdaBex.Workspace.ElreVexCalcEdit
    Friend WithEvents TaxRate As ObdaBex.Workspace.ElreVexCalcEdit
    Friend WithEvents ElreVexSpaceLabel22 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents Total As ObdaBex.Workspace.ElreVexCalcEdit
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents ElreVexSpaceLabel1 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel3 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexDateEdit1 As ObdaBex.Workspace.ElreVexDateEdit
    Friend WithEvents ElreVexCheckEdit2 As ObdaBex.Workspace.ElreVexCheckEdit
End Class
