<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmChoosePasteFrom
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
        Me.pb_copy_dms = New DevExpress.XtraEditors.SimpleButton()
        Me.pb_copy_clipboard = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.SuspendLayout()
        '
        'pb_copy_dms
        '
        Me.pb_copy_dms.AllowFocus = False
        Me.pb_copy_dms.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_copy_dms.Location = New System.Drawing.Point(12, 46)
        Me.pb_copy_dms.Name = "pb_copy_dms"
        Me.pb_copy_dms.Size = New System.Drawing.Size(255, 38)
        Me.pb_copy_dms.TabIndex = 0
        Me.pb_copy_dms.Text = "Zalijepi datoteke iz programa"
        '
        'pb_copy_clipboard
        '
        Me.pb_copy_clipboard.AllowFocus = False
        Me.pb_copy_clipboard.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_copy_clipboard.Location = New System.Drawing.Point(12, 90)
        Me.pb_copy_clipboard.Name = "pb_copy_clipboard"
        Me.pb_copy_clipboard.Size = New System.Drawing.Size(255, 38)
        Me.pb_copy_clipboard.TabIndex = 0
        Me.pb_copy_clipboard.Text = "Zalijepi datoteke iz windows spremnika"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(12, 13)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(255, 13)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "Odaberite iz kojeg spremnika želite zaljepiti datoteke:"
        '
        'frmChoosePasteFrom
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(287, 141)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.pb_copy_clipboard)
        Me.Controls.Add(Me.pb_copy_dms)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmChoosePasteFrom"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Odabir spremnika"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pb_copy_dms As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pb_copy_clipboard As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
End Class
