<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRegister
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRegister))
        Me.RegCtrl = New ObdaBex.Licensing.RegisterControl()
        Me.AppCtrl = New ObdaBex.Licensing.ApplicationControl()
        Me.SuspendLayout()
        '
        'RegCtrl
        '
        Me.RegCtrl.Location = New System.Drawing.Point(5, 94)
        Me.RegCtrl.Name = "RegCtrl"
        Me.RegCtrl.Size = New System.Drawing.Size(498, 201)
        Me.RegCtrl.TabIndex = 1
        '
        'AppCtrl
        '
        Me.AppCtrl.Location = New System.Drawing.Point(5, 12)
        Me.AppCtrl.Name = "AppCtrl"
        Me.AppCtrl.Size = New System.Drawing.Size(498, 76)
        Me.AppCtrl.TabIndex = 0
        '
        'frmRegister
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(510, 300)
        Me.Controls.Add(Me.RegCtrl)
        Me.Controls.Add(Me.AppCtrl)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmRegister"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Licenciranje"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents AppCtrl As ApplicationControl
    Friend WithEvents RegCtrl As RegisterControl
End Class
