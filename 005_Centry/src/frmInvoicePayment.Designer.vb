<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInvoicePayment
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInvoicePayment))
        Me.InvoicePayer = New Centry.ChooserControl()
        Me.ElreVexSpaceLabel4 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel1 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.Invoice = New DevExpress.XtraEditors.LookUpEdit()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.pb_payment_preview = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.PaymentDescription = New ObdaBex.Workspace.ElreVexMemoEdit()
        Me.ElreVexSpaceLabel5 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.PaymentAmount = New DevExpress.XtraEditors.SpinEdit()
        Me.ElreVexSpaceLabel3 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel2 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.PaymentDate = New ObdaBex.Workspace.ElreVexDateEdit()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.lblInvoiceAfterPaymentAmount = New DevExpress.XtraEditors.LabelControl()
        Me.lblPaymentAmount = New DevExpress.XtraEditors.LabelControl()
        Me.lblInvoiceOpenAmount = New DevExpress.XtraEditors.LabelControl()
        Me.lblInvoicePaidAmount = New DevExpress.XtraEditors.LabelControl()
        Me.lblInvoiceTotalAmount = New DevExpress.XtraEditors.LabelControl()
        Me.lblInvoiceTaxAmount = New DevExpress.XtraEditors.LabelControl()
        Me.lblInvoiceAmount = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.gcPayments = New DevExpress.XtraGrid.GridControl()
        Me.gvPayments = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.ColInvoiceNumber = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColInvoiceDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColInvoiceTotalAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColInvoicePaidAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColInvoiceOpenAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColPaymentAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColInvoiceAfterPaymentAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.pb_save = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_cancel = New ObdaBex.Workspace.ElreVexSimpleButton()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.Invoice.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.PaymentDescription.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaymentAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaymentDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaymentDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.gcPayments, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvPayments, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'InvoicePayer
        '
        Me.InvoicePayer.CentryAddNewAllowed = False
        Me.InvoicePayer.CentryAutoFetchDataOnPopup = False
        Me.InvoicePayer.CentryDataObjectType = Centry.mdlEnumerators.DataObjectType.Person
        Me.InvoicePayer.CentryEnabledEntry = True
        Me.InvoicePayer.CentryEnabledFinder = True
        Me.InvoicePayer.CentryReadOnly = False
        Me.InvoicePayer.CentryReadOnlyShowLabel = False
        Me.InvoicePayer.CentryRemoveAllowed = True
        Me.InvoicePayer.CentryShowOnlyButton = False
        Me.InvoicePayer.CentryWhere = ""
        Me.InvoicePayer.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.InvoicePayer.ID = Nothing
        Me.InvoicePayer.IDArray = CType(resources.GetObject("InvoicePayer.IDArray"), System.Collections.Generic.List(Of Long))
        Me.InvoicePayer.Location = New System.Drawing.Point(112, 26)
        Me.InvoicePayer.MultiSelect = False
        Me.InvoicePayer.Name = "InvoicePayer"
        Me.InvoicePayer.Size = New System.Drawing.Size(383, 20)
        Me.InvoicePayer.TabIndex = 1
        '
        'ElreVexSpaceLabel4
        '
        Me.ElreVexSpaceLabel4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel4.FillEmptySpace = True
        Me.ElreVexSpaceLabel4.Location = New System.Drawing.Point(5, 30)
        Me.ElreVexSpaceLabel4.Name = "ElreVexSpaceLabel4"
        Me.ElreVexSpaceLabel4.Size = New System.Drawing.Size(101, 13)
        Me.ElreVexSpaceLabel4.TabIndex = 320
        Me.ElreVexSpaceLabel4.Text = "Fakturirano na"
        '
        'ElreVexSpaceLabel1
        '
        Me.ElreVexSpaceLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel1.FillEmptySpace = True
        Me.ElreVexSpaceLabel1.Location = New System.Drawing.Point(5, 56)
        Me.ElreVexSpaceLabel1.Name = "ElreVexSpaceLabel1"
        Me.ElreVexSpaceLabel1.Size = New System.Drawing.Size(101, 13)
        Me.ElreVexSpaceLabel1.TabIndex = 322
        Me.ElreVexSpaceLabel1.Text = "Račun"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.Invoice)
        Me.GroupControl1.Controls.Add(Me.ElreVexSpaceLabel4)
        Me.GroupControl1.Controls.Add(Me.ElreVexSpaceLabel1)
        Me.GroupControl1.Controls.Add(Me.InvoicePayer)
        Me.GroupControl1.Location = New System.Drawing.Point(7, 7)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(500, 82)
        Me.GroupControl1.TabIndex = 323
        Me.GroupControl1.Text = "Uvjeti"
        '
        'Invoice
        '
        Me.Invoice.Location = New System.Drawing.Point(112, 52)
        Me.Invoice.Name = "Invoice"
        Me.Invoice.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.Invoice.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.Invoice.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("id", "Id", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Default), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("invoice_number", "Broj računa")})
        Me.Invoice.Properties.DisplayMember = "invoice_number"
        Me.Invoice.Properties.NullText = ""
        Me.Invoice.Properties.ValueMember = "id"
        Me.Invoice.Size = New System.Drawing.Size(383, 20)
        Me.Invoice.TabIndex = 2
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.pb_payment_preview)
        Me.GroupControl2.Controls.Add(Me.PaymentDescription)
        Me.GroupControl2.Controls.Add(Me.ElreVexSpaceLabel5)
        Me.GroupControl2.Controls.Add(Me.PaymentAmount)
        Me.GroupControl2.Controls.Add(Me.ElreVexSpaceLabel3)
        Me.GroupControl2.Controls.Add(Me.ElreVexSpaceLabel2)
        Me.GroupControl2.Controls.Add(Me.PaymentDate)
        Me.GroupControl2.Location = New System.Drawing.Point(7, 95)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(500, 160)
        Me.GroupControl2.TabIndex = 324
        Me.GroupControl2.Text = "Uplata"
        '
        'pb_payment_preview
        '
        Me.pb_payment_preview.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_payment_preview.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_payment_preview.Image = Global.Centry.My.Resources.Resources.import_16
        Me.pb_payment_preview.Location = New System.Drawing.Point(268, 47)
        Me.pb_payment_preview.Name = "pb_payment_preview"
        Me.pb_payment_preview.Size = New System.Drawing.Size(100, 23)
        Me.pb_payment_preview.TabIndex = 5
        Me.pb_payment_preview.Text = "Rasporedi"
        '
        'PaymentDescription
        '
        Me.PaymentDescription.Location = New System.Drawing.Point(112, 75)
        Me.PaymentDescription.Name = "PaymentDescription"
        Me.PaymentDescription.Size = New System.Drawing.Size(383, 75)
        Me.PaymentDescription.TabIndex = 6
        '
        'ElreVexSpaceLabel5
        '
        Me.ElreVexSpaceLabel5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel5.FillEmptySpace = True
        Me.ElreVexSpaceLabel5.Location = New System.Drawing.Point(5, 80)
        Me.ElreVexSpaceLabel5.Name = "ElreVexSpaceLabel5"
        Me.ElreVexSpaceLabel5.Size = New System.Drawing.Size(101, 13)
        Me.ElreVexSpaceLabel5.TabIndex = 326
        Me.ElreVexSpaceLabel5.Text = "Opis"
        '
        'PaymentAmount
        '
        Me.PaymentAmount.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.PaymentAmount.Location = New System.Drawing.Point(112, 49)
        Me.PaymentAmount.Name = "PaymentAmount"
        Me.PaymentAmount.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.PaymentAmount.Properties.DisplayFormat.FormatString = "N2"
        Me.PaymentAmount.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PaymentAmount.Properties.Mask.EditMask = "N2"
        Me.PaymentAmount.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.PaymentAmount.Properties.MaxValue = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.PaymentAmount.Size = New System.Drawing.Size(150, 20)
        Me.PaymentAmount.TabIndex = 4
        '
        'ElreVexSpaceLabel3
        '
        Me.ElreVexSpaceLabel3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel3.FillEmptySpace = True
        Me.ElreVexSpaceLabel3.Location = New System.Drawing.Point(5, 53)
        Me.ElreVexSpaceLabel3.Name = "ElreVexSpaceLabel3"
        Me.ElreVexSpaceLabel3.Size = New System.Drawing.Size(101, 13)
        Me.ElreVexSpaceLabel3.TabIndex = 324
        Me.ElreVexSpaceLabel3.Text = "Iznos"
        '
        'ElreVexSpaceLabel2
        '
        Me.ElreVexSpaceLabel2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel2.FillEmptySpace = True
        Me.ElreVexSpaceLabel2.Location = New System.Drawing.Point(5, 27)
        Me.ElreVexSpaceLabel2.Name = "ElreVexSpaceLabel2"
        Me.ElreVexSpaceLabel2.Size = New System.Drawing.Size(101, 13)
        Me.ElreVexSpaceLabel2.TabIndex = 323
        Me.ElreVexSpaceLabel2.Text = "Datum uplate"
        '
        'PaymentDate
        '
        Me.PaymentDate.EditValue = Nothing
        Me.PaymentDate.Location = New System.Drawing.Point(112, 23)
        Me.PaymentDate.Name = "PaymentDate"
        Me.PaymentDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.PaymentDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.PaymentDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.PaymentDate.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.PaymentDate.Size = New System.Drawing.Size(150, 20)
        Me.PaymentDate.TabIndex = 3
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.LabelControl17)
        Me.GroupControl3.Controls.Add(Me.LabelControl16)
        Me.GroupControl3.Controls.Add(Me.LabelControl15)
        Me.GroupControl3.Controls.Add(Me.lblInvoiceAfterPaymentAmount)
        Me.GroupControl3.Controls.Add(Me.lblPaymentAmount)
        Me.GroupControl3.Controls.Add(Me.lblInvoiceOpenAmount)
        Me.GroupControl3.Controls.Add(Me.lblInvoicePaidAmount)
        Me.GroupControl3.Controls.Add(Me.lblInvoiceTotalAmount)
        Me.GroupControl3.Controls.Add(Me.lblInvoiceTaxAmount)
        Me.GroupControl3.Controls.Add(Me.lblInvoiceAmount)
        Me.GroupControl3.Controls.Add(Me.LabelControl7)
        Me.GroupControl3.Controls.Add(Me.LabelControl6)
        Me.GroupControl3.Controls.Add(Me.LabelControl5)
        Me.GroupControl3.Controls.Add(Me.LabelControl4)
        Me.GroupControl3.Controls.Add(Me.LabelControl3)
        Me.GroupControl3.Controls.Add(Me.LabelControl2)
        Me.GroupControl3.Controls.Add(Me.LabelControl1)
        Me.GroupControl3.Location = New System.Drawing.Point(513, 7)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(264, 248)
        Me.GroupControl3.TabIndex = 325
        Me.GroupControl3.Text = "Pregled"
        '
        'LabelControl17
        '
        Me.LabelControl17.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl17.LineLocation = DevExpress.XtraEditors.LineLocation.Right
        Me.LabelControl17.LineVisible = True
        Me.LabelControl17.Location = New System.Drawing.Point(0, 178)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(264, 11)
        Me.LabelControl17.TabIndex = 16
        '
        'LabelControl16
        '
        Me.LabelControl16.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl16.LineLocation = DevExpress.XtraEditors.LineLocation.Right
        Me.LabelControl16.LineVisible = True
        Me.LabelControl16.Location = New System.Drawing.Point(0, 123)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(264, 11)
        Me.LabelControl16.TabIndex = 15
        '
        'LabelControl15
        '
        Me.LabelControl15.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl15.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.LabelControl15.LineLocation = DevExpress.XtraEditors.LineLocation.Right
        Me.LabelControl15.LineVisible = True
        Me.LabelControl15.Location = New System.Drawing.Point(0, 68)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(264, 11)
        Me.LabelControl15.TabIndex = 14
        '
        'lblInvoiceAfterPaymentAmount
        '
        Me.lblInvoiceAfterPaymentAmount.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblInvoiceAfterPaymentAmount.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblInvoiceAfterPaymentAmount.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblInvoiceAfterPaymentAmount.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblInvoiceAfterPaymentAmount.Location = New System.Drawing.Point(78, 195)
        Me.lblInvoiceAfterPaymentAmount.Name = "lblInvoiceAfterPaymentAmount"
        Me.lblInvoiceAfterPaymentAmount.Size = New System.Drawing.Size(177, 14)
        Me.lblInvoiceAfterPaymentAmount.TabIndex = 13
        Me.lblInvoiceAfterPaymentAmount.Text = "0.00"
        '
        'lblPaymentAmount
        '
        Me.lblPaymentAmount.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblPaymentAmount.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblPaymentAmount.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblPaymentAmount.Location = New System.Drawing.Point(78, 159)
        Me.lblPaymentAmount.Name = "lblPaymentAmount"
        Me.lblPaymentAmount.Size = New System.Drawing.Size(177, 14)
        Me.lblPaymentAmount.TabIndex = 12
        Me.lblPaymentAmount.Text = "0.00"
        '
        'lblInvoiceOpenAmount
        '
        Me.lblInvoiceOpenAmount.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblInvoiceOpenAmount.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblInvoiceOpenAmount.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblInvoiceOpenAmount.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblInvoiceOpenAmount.Location = New System.Drawing.Point(78, 140)
        Me.lblInvoiceOpenAmount.Name = "lblInvoiceOpenAmount"
        Me.lblInvoiceOpenAmount.Size = New System.Drawing.Size(177, 14)
        Me.lblInvoiceOpenAmount.TabIndex = 11
        Me.lblInvoiceOpenAmount.Text = "0.00"
        '
        'lblInvoicePaidAmount
        '
        Me.lblInvoicePaidAmount.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblInvoicePaidAmount.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblInvoicePaidAmount.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblInvoicePaidAmount.Location = New System.Drawing.Point(78, 104)
        Me.lblInvoicePaidAmount.Name = "lblInvoicePaidAmount"
        Me.lblInvoicePaidAmount.Size = New System.Drawing.Size(177, 14)
        Me.lblInvoicePaidAmount.TabIndex = 10
        Me.lblInvoicePaidAmount.Text = "0.00"
        '
        'lblInvoiceTotalAmount
        '
        Me.lblInvoiceTotalAmount.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblInvoiceTotalAmount.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblInvoiceTotalAmount.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblInvoiceTotalAmount.Location = New System.Drawing.Point(78, 85)
        Me.lblInvoiceTotalAmount.Name = "lblInvoiceTotalAmount"
        Me.lblInvoiceTotalAmount.Size = New System.Drawing.Size(177, 14)
        Me.lblInvoiceTotalAmount.TabIndex = 9
        Me.lblInvoiceTotalAmount.Text = "0.00"
        '
        'lblInvoiceTaxAmount
        '
        Me.lblInvoiceTaxAmount.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblInvoiceTaxAmount.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblInvoiceTaxAmount.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblInvoiceTaxAmount.Location = New System.Drawing.Point(78, 49)
        Me.lblInvoiceTaxAmount.Name = "lblInvoiceTaxAmount"
        Me.lblInvoiceTaxAmount.Size = New System.Drawing.Size(177, 14)
        Me.lblInvoiceTaxAmount.TabIndex = 8
        Me.lblInvoiceTaxAmount.Text = "0.00"
        '
        'lblInvoiceAmount
        '
        Me.lblInvoiceAmount.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblInvoiceAmount.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblInvoiceAmount.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblInvoiceAmount.Location = New System.Drawing.Point(78, 30)
        Me.lblInvoiceAmount.Name = "lblInvoiceAmount"
        Me.lblInvoiceAmount.Size = New System.Drawing.Size(177, 14)
        Me.lblInvoiceAmount.TabIndex = 7
        Me.lblInvoiceAmount.Text = "0.00"
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(6, 195)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(67, 13)
        Me.LabelControl7.TabIndex = 6
        Me.LabelControl7.Text = "Nakon uplate:"
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(6, 159)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(35, 13)
        Me.LabelControl6.TabIndex = 5
        Me.LabelControl6.Text = "Uplata:"
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(6, 140)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(49, 13)
        Me.LabelControl5.TabIndex = 4
        Me.LabelControl5.Text = "Preostalo:"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(6, 104)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(54, 13)
        Me.LabelControl4.TabIndex = 3
        Me.LabelControl4.Text = "Naplaćeno:"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(6, 85)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(67, 13)
        Me.LabelControl3.TabIndex = 2
        Me.LabelControl3.Text = "Ukupan iznos:"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(6, 49)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(31, 13)
        Me.LabelControl2.TabIndex = 1
        Me.LabelControl2.Text = "Porez:"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(6, 30)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(66, 13)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Iznos računa:"
        '
        'gcPayments
        '
        Me.gcPayments.Location = New System.Drawing.Point(7, 261)
        Me.gcPayments.MainView = Me.gvPayments
        Me.gcPayments.Name = "gcPayments"
        Me.gcPayments.Size = New System.Drawing.Size(770, 157)
        Me.gcPayments.TabIndex = 326
        Me.gcPayments.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvPayments})
        '
        'gvPayments
        '
        Me.gvPayments.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.ColInvoiceNumber, Me.ColInvoiceDate, Me.ColInvoiceTotalAmount, Me.ColInvoicePaidAmount, Me.ColInvoiceOpenAmount, Me.ColPaymentAmount, Me.ColInvoiceAfterPaymentAmount})
        Me.gvPayments.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
        Me.gvPayments.GridControl = Me.gcPayments
        Me.gvPayments.Name = "gvPayments"
        Me.gvPayments.OptionsBehavior.Editable = False
        Me.gvPayments.OptionsBehavior.[ReadOnly] = True
        Me.gvPayments.OptionsCustomization.AllowFilter = False
        Me.gvPayments.OptionsFilter.AllowColumnMRUFilterList = False
        Me.gvPayments.OptionsFilter.AllowFilterEditor = False
        Me.gvPayments.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.gvPayments.OptionsFilter.AllowMRUFilterList = False
        Me.gvPayments.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.gvPayments.OptionsSelection.MultiSelect = True
        Me.gvPayments.OptionsView.ShowGroupPanel = False
        Me.gvPayments.OptionsView.ShowIndicator = False
        '
        'ColInvoiceNumber
        '
        Me.ColInvoiceNumber.Caption = "Broj računa"
        Me.ColInvoiceNumber.FieldName = "invoice_number"
        Me.ColInvoiceNumber.Name = "ColInvoiceNumber"
        Me.ColInvoiceNumber.Visible = True
        Me.ColInvoiceNumber.VisibleIndex = 0
        '
        'ColInvoiceDate
        '
        Me.ColInvoiceDate.Caption = "Datum"
        Me.ColInvoiceDate.DisplayFormat.FormatString = "d"
        Me.ColInvoiceDate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.ColInvoiceDate.FieldName = "invoice_date"
        Me.ColInvoiceDate.Name = "ColInvoiceDate"
        Me.ColInvoiceDate.Visible = True
        Me.ColInvoiceDate.VisibleIndex = 1
        '
        'ColInvoiceTotalAmount
        '
        Me.ColInvoiceTotalAmount.AppearanceCell.Options.UseTextOptions = True
        Me.ColInvoiceTotalAmount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ColInvoiceTotalAmount.AppearanceHeader.Options.UseTextOptions = True
        Me.ColInvoiceTotalAmount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ColInvoiceTotalAmount.Caption = "Fakturirano"
        Me.ColInvoiceTotalAmount.DisplayFormat.FormatString = "n2"
        Me.ColInvoiceTotalAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ColInvoiceTotalAmount.FieldName = "total_amount"
        Me.ColInvoiceTotalAmount.Name = "ColInvoiceTotalAmount"
        Me.ColInvoiceTotalAmount.Visible = True
        Me.ColInvoiceTotalAmount.VisibleIndex = 2
        '
        'ColInvoicePaidAmount
        '
        Me.ColInvoicePaidAmount.AppearanceCell.Options.UseTextOptions = True
        Me.ColInvoicePaidAmount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ColInvoicePaidAmount.AppearanceHeader.Options.UseTextOptions = True
        Me.ColInvoicePaidAmount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ColInvoicePaidAmount.Caption = "Naplaćeno"
        Me.ColInvoicePaidAmount.DisplayFormat.FormatString = "n2"
        Me.ColInvoicePaidAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ColInvoicePaidAmount.FieldName = "paid_amount"
        Me.ColInvoicePaidAmount.Name = "ColInvoicePaidAmount"
        Me.ColInvoicePaidAmount.Visible = True
        Me.ColInvoicePaidAmount.VisibleIndex = 3
        '
        'ColInvoiceOpenAmount
        '
        Me.ColInvoiceOpenAmount.AppearanceCell.Options.UseTextOptions = True
        Me.ColInvoiceOpenAmount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ColInvoiceOpenAmount.AppearanceHeader.Options.UseTextOptions = True
        Me.ColInvoiceOpenAmount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ColInvoiceOpenAmount.Caption = "Preostalo"
        Me.ColInvoiceOpenAmount.DisplayFormat.FormatString = "n2"
        Me.ColInvoiceOpenAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ColInvoiceOpenAmount.FieldName = "open_amount"
        Me.ColInvoiceOpenAmount.Name = "ColInvoiceOpenAmount"
        Me.ColInvoiceOpenAmount.Visible = True
        Me.ColInvoiceOpenAmount.VisibleIndex = 4
        '
        'ColPaymentAmount
        '
        Me.ColPaymentAmount.AppearanceCell.Options.UseTextOptions = True
        Me.ColPaymentAmount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ColPaymentAmount.AppearanceHeader.Options.UseTextOptions = True
        Me.ColPaymentAmount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ColPaymentAmount.Caption = "Uplata"
        Me.ColPaymentAmount.DisplayFormat.FormatString = "n2"
        Me.ColPaymentAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ColPaymentAmount.FieldName = "payment_amount"
        Me.ColPaymentAmount.Name = "ColPaymentAmount"
        Me.ColPaymentAmount.Visible = True
        Me.ColPaymentAmount.VisibleIndex = 5
        '
        'ColInvoiceAfterPaymentAmount
        '
        Me.ColInvoiceAfterPaymentAmount.AppearanceCell.Options.UseTextOptions = True
        Me.ColInvoiceAfterPaymentAmount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ColInvoiceAfterPaymentAmount.AppearanceHeader.Options.UseTextOptions = True
        Me.ColInvoiceAfterPaymentAmount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ColInvoiceAfterPaymentAmount.Caption = "Stanje"
        Me.ColInvoiceAfterPaymentAmount.DisplayFormat.FormatString = "n2"
        Me.ColInvoiceAfterPaymentAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ColInvoiceAfterPaymentAmount.FieldName = "after_payment_amount"
        Me.ColInvoiceAfterPaymentAmount.Name = "ColInvoiceAfterPaymentAmount"
        Me.ColInvoiceAfterPaymentAmount.Visible = True
        Me.ColInvoiceAfterPaymentAmount.VisibleIndex = 6
        '
        'pb_save
        '
        Me.pb_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_save.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_save.Image = Global.Centry.My.Resources.Resources.save_16
        Me.pb_save.Location = New System.Drawing.Point(571, 427)
        Me.pb_save.Name = "pb_save"
        Me.pb_save.Size = New System.Drawing.Size(100, 25)
        Me.pb_save.TabIndex = 101
        Me.pb_save.Text = "Spremi"
        '
        'pb_cancel
        '
        Me.pb_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_cancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.pb_cancel.Image = Global.Centry.My.Resources.Resources.exit_16
        Me.pb_cancel.Location = New System.Drawing.Point(677, 427)
        Me.pb_cancel.Name = "pb_cancel"
        Me.pb_cancel.Size = New System.Drawing.Size(100, 25)
        Me.pb_cancel.TabIndex = 102
        Me.pb_cancel.Text = "Izlaz"
        '
        'frmInvoicePayment
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.pb_cancel
        Me.ClientSize = New System.Drawing.Size(784, 461)
        Me.Controls.Add(Me.pb_cancel)
        Me.Controls.Add(Me.pb_save)
        Me.Controls.Add(Me.gcPayments)
        Me.Controls.Add(Me.GroupControl3)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.GroupControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmInvoicePayment"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Uplate po izdanom računu"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.Invoice.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.PaymentDescription.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaymentAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaymentDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaymentDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        CType(Me.gcPayments, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvPayments, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents InvoicePayer As ChooserControl
    Friend WithEvents ElreVexSpaceLabel4 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel1 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents ElreVexSpaceLabel3 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel2 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents PaymentDate As ObdaBex.Workspace.ElreVexDateEdit
    Friend WithEvents ElreVexSpaceLabel5 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents PaymentAmount As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents PaymentDescription As ObdaBex.Workspace.ElreVexMemoEdit
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents gcPayments As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvPayments As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ColInvoiceDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColInvoiceTotalAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents pb_save As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents ColInvoiceNumber As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents pb_cancel As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents ColInvoicePaidAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColInvoiceOpenAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColPaymentAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColInvoiceAfterPaymentAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblInvoiceAfterPaymentAmount As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPaymentAmount As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblInvoiceOpenAmount As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblInvoicePaidAmount As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblInvoiceTotalAmount As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblInvoiceTaxAmount As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblInvoiceAmount As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents pb_payment_preview As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents Invoice As DevExpress.XtraEditors.LookUpEdit
End Class
