<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDocumentPayment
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDocumentPayment))
        Me.Datum = New ObdaBex.Workspace.ElreVexDateEdit()
        Me.Iznos = New ObdaBex.Workspace.ElreVexCalcEdit()
        Me.LabelGroupStatus = New DevExpress.XtraEditors.LabelControl()
        Me.TM = New ObdaBex.Database.TransactionManager(Me.components)
        Me.ElreVexSpaceLabel4 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel6 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.pb_izlaz = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_spremi = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.ElreVexSpaceLabel25 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.Currency = New ChooserControl()
        Me.ElreVexSpaceLabel1 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.Person = New ChooserControl()
        Me.checkActive = New ObdaBex.Workspace.ElreVexCheckEdit()
        CType(Me.Datum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Datum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Iznos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.checkActive.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Datum
        '
        Me.Datum.EditValue = Nothing
        Me.Datum.EnterMoveNextControl = True
        Me.Datum.Location = New System.Drawing.Point(210, 14)
        Me.Datum.Name = "Datum"
        Me.Datum.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Datum.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.Datum.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.Datum.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.Datum.Size = New System.Drawing.Size(100, 20)
        Me.Datum.TabIndex = 0
        Me.TM.SettmBindableProperty(Me.Datum, "EditValue")
        Me.TM.SettmColumnName(Me.Datum, "payment_date")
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
        'Iznos
        '
        Me.Iznos.EnterMoveNextControl = True
        Me.Iznos.Location = New System.Drawing.Point(210, 40)
        Me.Iznos.Name = "Iznos"
        Me.Iznos.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Iznos.Properties.DisplayFormat.FormatString = "n2"
        Me.Iznos.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Iznos.Properties.EditFormat.FormatString = "n2"
        Me.Iznos.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Iznos.Properties.Mask.EditMask = "n2"
        Me.Iznos.Properties.Precision = 2
        Me.Iznos.Size = New System.Drawing.Size(100, 20)
        Me.Iznos.TabIndex = 1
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
        'LabelGroupStatus
        '
        Me.LabelGroupStatus.Location = New System.Drawing.Point(658, 142)
        Me.LabelGroupStatus.Name = "LabelGroupStatus"
        Me.LabelGroupStatus.Size = New System.Drawing.Size(0, 13)
        Me.LabelGroupStatus.TabIndex = 325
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
        'TM
        '
        Me.TM.Common = Nothing
        Me.TM.DefaultValues = Nothing
        Me.TM.PrimaryKey = "id"
        Me.TM.PrimaryKeyFunction = Nothing
        Me.TM.PrimaryKeyType = ObdaBex.Database.Types.DatabaseLayerDBType.Number
        Me.TM.PrimaryKeyValue = Nothing
        Me.TM.Query = Nothing
        Me.TM.TableViewName = "document_payment"
        '
        'ElreVexSpaceLabel4
        '
        Me.ElreVexSpaceLabel4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel4.FillEmptySpace = True
        Me.ElreVexSpaceLabel4.Location = New System.Drawing.Point(87, 43)
        Me.ElreVexSpaceLabel4.Name = "ElreVexSpaceLabel4"
        Me.ElreVexSpaceLabel4.Size = New System.Drawing.Size(117, 13)
        Me.ElreVexSpaceLabel4.TabIndex = 328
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
        'ElreVexSpaceLabel6
        '
        Me.ElreVexSpaceLabel6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel6.FillEmptySpace = True
        Me.ElreVexSpaceLabel6.Location = New System.Drawing.Point(87, 17)
        Me.ElreVexSpaceLabel6.Name = "ElreVexSpaceLabel6"
        Me.ElreVexSpaceLabel6.Size = New System.Drawing.Size(117, 13)
        Me.ElreVexSpaceLabel6.TabIndex = 324
        Me.ElreVexSpaceLabel6.Text = "Datum uplate"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel6, "")
        '
        'PictureEdit1
        '
        Me.PictureEdit1.EditValue = Global.Centry.My.Resources.Resources.money_48
        Me.PictureEdit1.Location = New System.Drawing.Point(12, 12)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.AllowFocused = False
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ReadOnly = True
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Size = New System.Drawing.Size(49, 52)
        Me.PictureEdit1.TabIndex = 326
        Me.TM.SettmBindableProperty(Me.PictureEdit1, "")
        Me.TM.SettmColumnName(Me.PictureEdit1, "")
        Me.TM.SettmDataFormatString(Me.PictureEdit1, "")
        Me.TM.SettmDefaultValue(Me.PictureEdit1, "")
        Me.TM.SettmGroupBy(Me.PictureEdit1, "")
        Me.TM.SettmHaving(Me.PictureEdit1, "")
        Me.TM.SettmNullValue(Me.PictureEdit1, "")
        Me.TM.SettmSelectExpression(Me.PictureEdit1, "")
        '
        'pb_izlaz
        '
        Me.pb_izlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_izlaz.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_izlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.pb_izlaz.Image = Global.Centry.My.Resources.Resources.exit_16
        Me.pb_izlaz.Location = New System.Drawing.Point(333, 155)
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
        Me.pb_spremi.Image = Global.Centry.My.Resources.Resources.save_16
        Me.pb_spremi.Location = New System.Drawing.Point(252, 155)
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
        'ElreVexSpaceLabel25
        '
        Me.ElreVexSpaceLabel25.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel25.FillEmptySpace = True
        Me.ElreVexSpaceLabel25.Location = New System.Drawing.Point(87, 69)
        Me.ElreVexSpaceLabel25.Name = "ElreVexSpaceLabel25"
        Me.ElreVexSpaceLabel25.Size = New System.Drawing.Size(117, 13)
        Me.ElreVexSpaceLabel25.TabIndex = 330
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
        Me.Currency.Location = New System.Drawing.Point(210, 66)
        Me.Currency.MultiSelect = False
        Me.Currency.Name = "Currency"
        Me.Currency.Size = New System.Drawing.Size(197, 20)
        Me.Currency.TabIndex = 2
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
        Me.ElreVexSpaceLabel1.Location = New System.Drawing.Point(87, 96)
        Me.ElreVexSpaceLabel1.Name = "ElreVexSpaceLabel1"
        Me.ElreVexSpaceLabel1.Size = New System.Drawing.Size(117, 13)
        Me.ElreVexSpaceLabel1.TabIndex = 330
        Me.ElreVexSpaceLabel1.Text = "Osoba"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel1, "")
        '
        'Person
        '
        Me.Person.CentryAddNewAllowed = False
        Me.Person.CentryAutoFetchDataOnPopup = True
        Me.Person.CentryDataObjectType = Centry.mdlEnumerators.DataObjectType.Person
        Me.Person.CentryEnabledEntry = True
        Me.Person.CentryEnabledFinder = True
        Me.Person.CentryReadOnly = False
        Me.Person.CentryReadOnlyShowLabel = False
        Me.Person.CentryRemoveAllowed = True
        Me.Person.CentryShowOnlyButton = False
        Me.Person.CentryWhere = ""
        Me.Person.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Person.ID = Nothing
        Me.Person.IDArray = CType(resources.GetObject("Person.IDArray"), System.Collections.Generic.List(Of Long))
        Me.Person.Location = New System.Drawing.Point(210, 92)
        Me.Person.MultiSelect = False
        Me.Person.Name = "Person"
        Me.Person.Size = New System.Drawing.Size(197, 20)
        Me.Person.TabIndex = 3
        Me.TM.SettmBindableProperty(Me.Person, "ID")
        Me.TM.SettmColumnName(Me.Person, "person_id")
        Me.TM.SettmDataFormatString(Me.Person, "")
        Me.TM.SettmDataFormatting(Me.Person, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        Me.TM.SettmDefaultValue(Me.Person, "")
        Me.TM.SettmGroupBy(Me.Person, "")
        Me.TM.SettmHaving(Me.Person, "")
        Me.TM.SettmNullValue(Me.Person, "")
        Me.TM.SettmSelectExpression(Me.Person, "")
        Me.TM.SettmUseInInsert(Me.Person, True)
        Me.TM.SettmUseInSelect(Me.Person, True)
        Me.TM.SettmUseInUpdate(Me.Person, True)
        '
        'checkActive
        '
        Me.checkActive.EditValue = True
        Me.checkActive.EnterMoveNextControl = True
        Me.checkActive.Location = New System.Drawing.Point(87, 127)
        Me.checkActive.Name = "checkActive"
        Me.checkActive.Properties.Caption = "Uplata je aktivna"
        Me.checkActive.Size = New System.Drawing.Size(320, 19)
        Me.checkActive.TabIndex = 331
        Me.TM.SettmBindableProperty(Me.checkActive, "Checked")
        Me.TM.SettmColumnName(Me.checkActive, "active")
        Me.TM.SettmDataFormatString(Me.checkActive, "")
        Me.TM.SettmDataFormatting(Me.checkActive, ObdaBex.Database.TransactionManager.DataFormatting.Boolean)
        Me.TM.SettmDefaultValue(Me.checkActive, "1")
        Me.TM.SettmGroupBy(Me.checkActive, "")
        Me.TM.SettmHaving(Me.checkActive, "")
        Me.TM.SettmNullValue(Me.checkActive, "")
        Me.TM.SettmSelectExpression(Me.checkActive, "")
        Me.TM.SettmUseInInsert(Me.checkActive, True)
        Me.TM.SettmUseInSelect(Me.checkActive, True)
        Me.TM.SettmUseInUpdate(Me.checkActive, True)
        '
        'frmDocumentPayment
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.pb_izlaz
        Me.ClientSize = New System.Drawing.Size(420, 190)
        Me.ControlBox = False
        Me.Controls.Add(Me.checkActive)
        Me.Controls.Add(Me.ElreVexSpaceLabel1)
        Me.Controls.Add(Me.ElreVexSpaceLabel25)
        Me.Controls.Add(Me.Person)
        Me.Controls.Add(Me.Currency)
        Me.Controls.Add(Me.Datum)
        Me.Controls.Add(Me.Iznos)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.LabelGroupStatus)
        Me.Controls.Add(Me.pb_izlaz)
        Me.Controls.Add(Me.pb_spremi)
        Me.Controls.Add(Me.ElreVexSpaceLabel4)
        Me.Controls.Add(Me.ElreVexSpaceLabel6)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDocumentPayment"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Plaćanje"
        Me.TM.SettmBindableProperty(Me, "")
        Me.TM.SettmColumnName(Me, "")
        Me.TM.SettmDataFormatString(Me, "")
        Me.TM.SettmDefaultValue(Me, "")
        Me.TM.SettmGroupBy(Me, "")
        Me.TM.SettmHaving(Me, "")
        Me.TM.SettmNullValue(Me, "")
        Me.TM.SettmSelectExpression(Me, "")
        CType(Me.Datum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Datum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Iznos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.checkActive.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents TM As ObdaBex.Database.TransactionManager
    Friend WithEvents Datum As ObdaBex.Workspace.ElreVexDateEdit
    Friend WithEvents Iznos As ObdaBex.Workspace.ElreVexCalcEdit
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LabelGroupStatus As DevExpress.XtraEditors.LabelControl
    Friend WithEvents pb_izlaz As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_spremi As ObdaBex.Workspace.ElreVexSimpleButton

    Friend WithEvents ElreVexSpaceLabel4 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel6 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel25 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents Currency As ChooserControl
    Friend WithEvents ElreVexSpaceLabel1 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents Person As ChooserControl
    Friend WithEvents checkActive As ObdaBex.Workspace.ElreVexCheckEdit
End Class
