<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLicense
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
		Me.pb_exit = New ObdaBex.Workspace.ElreVexSimpleButton()
		Me.LicCtrl = New ObdaBex.Licensing.LicenseInfoControl()
		Me.SuspendLayout
		'
		'pb_exit
		'
		Me.pb_exit.AllowFocus = false
		Me.pb_exit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
		Me.pb_exit.Cursor = System.Windows.Forms.Cursors.Hand
		Me.pb_exit.DialogResult = System.Windows.Forms.DialogResult.Cancel
		Me.pb_exit.Image = My.Resources.Resources.exit_16
		Me.pb_exit.Location = New System.Drawing.Point(386, 132)
		Me.pb_exit.Name = "pb_exit"
		Me.pb_exit.Size = New System.Drawing.Size(92, 23)
		Me.pb_exit.TabIndex = 1
		Me.pb_exit.Text = "Povratak"
		'
		'LicCtrl
		'
		Me.LicCtrl.License = Nothing
		Me.LicCtrl.Location = New System.Drawing.Point(12, 12)
		Me.LicCtrl.Name = "LicCtrl"
		Me.LicCtrl.Size = New System.Drawing.Size(468, 102)
		Me.LicCtrl.TabIndex = 0
		'
		'frmLicense
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.CancelButton = Me.pb_exit
		Me.ClientSize = New System.Drawing.Size(490, 167)
		Me.Controls.Add(Me.pb_exit)
		Me.Controls.Add(Me.LicCtrl)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.KeyPreview = true
		Me.MaximizeBox = false
		Me.MinimizeBox = false
		Me.Name = "frmLicense"
		Me.ShowIcon = false
		Me.ShowInTaskbar = false
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Licenca"
		Me.ResumeLayout(false)

End Sub
    Friend WithEvents LicCtrl As ObdaBex.Licensing.LicenseInfoControl
    Friend WithEvents pb_exit As ObdaBex.Workspace.ElreVexSimpleButton
End Class
