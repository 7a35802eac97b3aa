<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProgress
    Inherits System.Windows.Forms.Form

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ApplicationImage = New System.Windows.Forms.PictureBox()
        Me.ApplicationName = New System.Windows.Forms.Label()
        Me.ApplicationDescription = New System.Windows.Forms.Label()
        Me.pbProgress = New System.Windows.Forms.ProgressBar()
        Me.lblProgress = New System.Windows.Forms.Label()
        Me.btnCancel = New System.Windows.Forms.Button()
        CType(Me.ApplicationImage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ApplicationImage
        '
        Me.ApplicationImage.Location = New System.Drawing.Point(12, 12)
        Me.ApplicationImage.Name = "ApplicationImage"
        Me.ApplicationImage.Size = New System.Drawing.Size(48, 48)
        Me.ApplicationImage.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'ApplicationName
        '
        Me.ApplicationName.AutoSize = True
        Me.ApplicationName.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold)
        Me.ApplicationName.Location = New System.Drawing.Point(72, 12)
        Me.ApplicationName.Name = "ApplicationName"
        Me.ApplicationName.UseMnemonic = False
        '
        'ApplicationDescription
        '
        Me.ApplicationDescription.Location = New System.Drawing.Point(74, 40)
        Me.ApplicationDescription.Name = "ApplicationDescription"
        Me.ApplicationDescription.Size = New System.Drawing.Size(310, 20)
        Me.ApplicationDescription.UseMnemonic = False
        '
        'pbProgress
        '
        Me.pbProgress.Location = New System.Drawing.Point(12, 72)
        Me.pbProgress.Name = "pbProgress"
        Me.pbProgress.Size = New System.Drawing.Size(372, 14)
        Me.pbProgress.Style = System.Windows.Forms.ProgressBarStyle.Marquee
        '
        'lblProgress
        '
        Me.lblProgress.AutoEllipsis = True
        Me.lblProgress.Location = New System.Drawing.Point(12, 96)
        Me.lblProgress.Name = "lblProgress"
        Me.lblProgress.Size = New System.Drawing.Size(280, 20)
        Me.lblProgress.Text = "Connecting..."
        Me.lblProgress.UseMnemonic = False
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(304, 92)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(80, 26)
        Me.btnCancel.Text = "Cancel"
        '
        'frmProgress
        '
        Me.ClientSize = New System.Drawing.Size(396, 128)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.ControlBox = False
        Me.Controls.Add(Me.ApplicationImage)
        Me.Controls.Add(Me.ApplicationName)
        Me.Controls.Add(Me.ApplicationDescription)
        Me.Controls.Add(Me.pbProgress)
        Me.Controls.Add(Me.lblProgress)
        Me.Controls.Add(Me.btnCancel)
        Me.Name = "frmProgress"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Update"
        CType(Me.ApplicationImage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents ApplicationImage As System.Windows.Forms.PictureBox
    Friend WithEvents ApplicationName As System.Windows.Forms.Label
    Friend WithEvents ApplicationDescription As System.Windows.Forms.Label
    Friend WithEvents pbProgress As System.Windows.Forms.ProgressBar
    Friend WithEvents lblProgress As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
