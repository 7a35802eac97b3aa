<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmInputInvoicePayment
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.ElreVexSpaceLabel2 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel1 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.PaymentDate = New ObdaBex.Workspace.ElreVexDateEdit()
        Me.PaymentAmount = New DevExpress.XtraEditors.SpinEdit()
        Me.pb_cancel = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_save = New ObdaBex.Workspace.ElreVexSimpleButton()
        CType(Me.PaymentDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaymentDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaymentAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ElreVexSpaceLabel2
        '
        Me.ElreVexSpaceLabel2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel2.FillEmptySpace = True
        Me.ElreVexSpaceLabel2.Location = New System.Drawing.Point(12, 12)
        Me.ElreVexSpaceLabel2.Name = "ElreVexSpaceLabel2"
        Me.ElreVexSpaceLabel2.Size = New System.Drawing.Size(72, 13)
        Me.ElreVexSpaceLabel2.TabIndex = 308
        Me.ElreVexSpaceLabel2.Text = "Datum"
        '
        'ElreVexSpaceLabel1
        '
        Me.ElreVexSpaceLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel1.FillEmptySpace = True
        Me.ElreVexSpaceLabel1.Location = New System.Drawing.Point(12, 38)
        Me.ElreVexSpaceLabel1.Name = "ElreVexSpaceLabel1"
        Me.ElreVexSpaceLabel1.Size = New System.Drawing.Size(72, 13)
        Me.ElreVexSpaceLabel1.TabIndex = 309
        Me.ElreVexSpaceLabel1.Text = "Iznos"
        '
        'PaymentDate
        '
        Me.PaymentDate.EditValue = Nothing
        Me.PaymentDate.EnterMoveNextControl = True
        Me.PaymentDate.Location = New System.Drawing.Point(90, 9)
        Me.PaymentDate.Name = "PaymentDate"
        Me.PaymentDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.PaymentDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.PaymentDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.PaymentDate.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.PaymentDate.Size = New System.Drawing.Size(135, 20)
        Me.PaymentDate.TabIndex = 0
        '
        'PaymentAmount
        '
        Me.PaymentAmount.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.PaymentAmount.EnterMoveNextControl = True
        Me.PaymentAmount.Location = New System.Drawing.Point(90, 35)
        Me.PaymentAmount.Name = "PaymentAmount"
        Me.PaymentAmount.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.PaymentAmount.Properties.DisplayFormat.FormatString = "n2"
        Me.PaymentAmount.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PaymentAmount.Properties.EditFormat.FormatString = "n2"
        Me.PaymentAmount.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PaymentAmount.Properties.Mask.EditMask = "n2"
        Me.PaymentAmount.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.PaymentAmount.Properties.MaxValue = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.PaymentAmount.Size = New System.Drawing.Size(135, 20)
        Me.PaymentAmount.TabIndex = 1
        '
        'pb_cancel
        '
        Me.pb_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_cancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.pb_cancel.Image = My.Resources.Resources.exit_16
        Me.pb_cancel.Location = New System.Drawing.Point(147, 76)
        Me.pb_cancel.Name = "pb_cancel"
        Me.pb_cancel.Size = New System.Drawing.Size(75, 23)
        Me.pb_cancel.TabIndex = 101
        Me.pb_cancel.Text = "Izlaz"
        '
        'pb_save
        '
        Me.pb_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_save.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_save.Image = My.Resources.Resources.save_16
        Me.pb_save.Location = New System.Drawing.Point(66, 76)
        Me.pb_save.Name = "pb_save"
        Me.pb_save.Size = New System.Drawing.Size(75, 23)
        Me.pb_save.TabIndex = 100
        Me.pb_save.Text = "Spremi"
        '
        'frmInputInvoicePayment
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.pb_cancel
        Me.ClientSize = New System.Drawing.Size(234, 111)
        Me.Controls.Add(Me.pb_cancel)
        Me.Controls.Add(Me.pb_save)
        Me.Controls.Add(Me.PaymentAmount)
        Me.Controls.Add(Me.PaymentDate)
        Me.Controls.Add(Me.ElreVexSpaceLabel1)
        Me.Controls.Add(Me.ElreVexSpaceLabel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmInputInvoicePayment"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Uplata"
        CType(Me.PaymentDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaymentDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaymentAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ElreVexSpaceLabel2 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel1 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents PaymentDate As ObdaBex.Workspace.ElreVexDateEdit
    Friend WithEvents PaymentAmount As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents pb_cancel As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_save As ObdaBex.Workspace.ElreVexSimpleButton
End Class
