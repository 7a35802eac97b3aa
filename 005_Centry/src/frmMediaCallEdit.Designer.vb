<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMediaCallEdit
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblPhoneNumber = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.PhoneNumber = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.pb_poziv = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_izlaz = New ObdaBex.Workspace.ElreVexSimpleButton()
        CType(Me.PhoneNumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblPhoneNumber
        '
        Me.lblPhoneNumber.Location = New System.Drawing.Point(12, 15)
        Me.lblPhoneNumber.Name = "lblPhoneNumber"
        Me.lblPhoneNumber.Size = New System.Drawing.Size(90, 20)
        Me.lblPhoneNumber.TabIndex = 0
        Me.lblPhoneNumber.Text = "Broj telefona"
        '
        'PhoneNumber
        '
        Me.PhoneNumber.Location = New System.Drawing.Point(108, 15)
        Me.PhoneNumber.Name = "PhoneNumber"
        Me.PhoneNumber.Size = New System.Drawing.Size(180, 20)
        Me.PhoneNumber.TabIndex = 1
        '
        'pb_poziv
        '
        Me.pb_poziv.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_poziv.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.pb_poziv.Image = Global.Centry.My.Resources.Resources.phone_call_16
        Me.pb_poziv.Location = New System.Drawing.Point(132, 50)
        Me.pb_poziv.Name = "pb_poziv"
        Me.pb_poziv.Size = New System.Drawing.Size(75, 23)
        Me.pb_poziv.TabIndex = 2
        Me.pb_poziv.Text = "Pozovi"
        '
        'pb_izlaz
        '
        Me.pb_izlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_izlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.pb_izlaz.Image = Global.Centry.My.Resources.Resources.exit_16
        Me.pb_izlaz.Location = New System.Drawing.Point(213, 50)
        Me.pb_izlaz.Name = "pb_izlaz"
        Me.pb_izlaz.Size = New System.Drawing.Size(75, 23)
        Me.pb_izlaz.TabIndex = 3
        Me.pb_izlaz.Text = "Izlaz"
        '
        'frmMediaCallEdit
        '
        Me.AcceptButton = Me.pb_poziv
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.pb_izlaz
        Me.ClientSize = New System.Drawing.Size(300, 85)
        Me.Controls.Add(Me.lblPhoneNumber)
        Me.Controls.Add(Me.PhoneNumber)
        Me.Controls.Add(Me.pb_poziv)
        Me.Controls.Add(Me.pb_izlaz)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMediaCallEdit"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Poziv"
        CType(Me.PhoneNumber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lblPhoneNumber As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents PhoneNumber As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents pb_poziv As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_izlaz As ObdaBex.Workspace.ElreVexSimpleButton
End Class
