<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmTariffCalculationBody
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.ValueFrom = New DevExpress.XtraEditors.SpinEdit()
        Me.ValueTo = New DevExpress.XtraEditors.SpinEdit()
        Me.Amount = New DevExpress.XtraEditors.SpinEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.pb_close = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_save = New ObdaBex.Workspace.ElreVexSimpleButton()
        CType(Me.ValueFrom.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ValueTo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Amount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ValueFrom
        '
        Me.ValueFrom.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ValueFrom.EnterMoveNextControl = True
        Me.ValueFrom.Location = New System.Drawing.Point(80, 9)
        Me.ValueFrom.Name = "ValueFrom"
        Me.ValueFrom.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ValueFrom.Properties.DisplayFormat.FormatString = "N2"
        Me.ValueFrom.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ValueFrom.Properties.Mask.EditMask = "N2"
        Me.ValueFrom.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.ValueFrom.Properties.MaxValue = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.ValueFrom.Size = New System.Drawing.Size(120, 20)
        Me.ValueFrom.TabIndex = 1
        '
        'ValueTo
        '
        Me.ValueTo.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ValueTo.EnterMoveNextControl = True
        Me.ValueTo.Location = New System.Drawing.Point(264, 9)
        Me.ValueTo.Name = "ValueTo"
        Me.ValueTo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ValueTo.Properties.DisplayFormat.FormatString = "N2"
        Me.ValueTo.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ValueTo.Properties.Mask.EditMask = "N2"
        Me.ValueTo.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.ValueTo.Properties.MaxValue = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.ValueTo.Size = New System.Drawing.Size(120, 20)
        Me.ValueTo.TabIndex = 2
        '
        'Amount
        '
        Me.Amount.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Amount.EnterMoveNextControl = True
        Me.Amount.Location = New System.Drawing.Point(80, 35)
        Me.Amount.Name = "Amount"
        Me.Amount.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Amount.Properties.DisplayFormat.FormatString = "N2"
        Me.Amount.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Amount.Properties.Mask.EditMask = "N2"
        Me.Amount.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.Amount.Properties.MaxValue = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.Amount.Size = New System.Drawing.Size(120, 20)
        Me.Amount.TabIndex = 3
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(12, 12)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(45, 13)
        Me.LabelControl1.TabIndex = 12
        Me.LabelControl1.Text = "Iznos od:"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(12, 38)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(30, 13)
        Me.LabelControl3.TabIndex = 14
        Me.LabelControl3.Text = "Iznos:"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(213, 12)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(45, 13)
        Me.LabelControl4.TabIndex = 15
        Me.LabelControl4.Text = "Iznos do:"
        '
        'pb_close
        '
        Me.pb_close.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_close.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_close.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.pb_close.Image = My.Resources.exit_16
        Me.pb_close.Location = New System.Drawing.Point(312, 76)
        Me.pb_close.Name = "pb_close"
        Me.pb_close.Size = New System.Drawing.Size(75, 23)
        Me.pb_close.TabIndex = 102
        Me.pb_close.Text = "Izlaz"
        '
        'pb_save
        '
        Me.pb_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_save.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_save.Image = My.Resources.save_16
        Me.pb_save.Location = New System.Drawing.Point(231, 76)
        Me.pb_save.Name = "pb_save"
        Me.pb_save.Size = New System.Drawing.Size(75, 23)
        Me.pb_save.TabIndex = 101
        Me.pb_save.Text = "Spremi"
        '
        'frmTariffCalculationBody
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.pb_close
        Me.ClientSize = New System.Drawing.Size(399, 111)
        Me.Controls.Add(Me.pb_close)
        Me.Controls.Add(Me.pb_save)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.Amount)
        Me.Controls.Add(Me.ValueTo)
        Me.Controls.Add(Me.ValueFrom)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmTariffCalculationBody"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Stavka tablice za izračun tarifa"
        CType(Me.ValueFrom.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ValueTo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Amount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ValueFrom As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents ValueTo As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents Amount As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents pb_close As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_save As ObdaBex.Workspace.ElreVexSimpleButton

End Class
