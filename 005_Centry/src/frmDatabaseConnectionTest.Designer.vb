<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDatabaseConnectionTest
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
        Me.pb_izlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.ResultText = New ObdaBex.Workspace.ElreVexMemoEdit()
        CType(Me.ResultText.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pb_izlaz
        '
        Me.pb_izlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_izlaz.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_izlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.pb_izlaz.Image = Global.Centry.My.Resources.Resources.exit_16
        Me.pb_izlaz.Location = New System.Drawing.Point(438, 258)
        Me.pb_izlaz.Name = "pb_izlaz"
        Me.pb_izlaz.Size = New System.Drawing.Size(85, 25)
        Me.pb_izlaz.TabIndex = 1
        Me.pb_izlaz.Text = "&Izlaz"
        '
        'ResultText
        '
        Me.ResultText.Location = New System.Drawing.Point(12, 12)
        Me.ResultText.Name = "ResultText"
        Me.ResultText.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ResultText.Properties.Appearance.Options.UseBackColor = True
        Me.ResultText.Properties.ReadOnly = True
        Me.ResultText.Size = New System.Drawing.Size(511, 240)
        Me.ResultText.TabIndex = 2
        '
        'frmDatabaseConnectionTest
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.pb_izlaz
        Me.ClientSize = New System.Drawing.Size(535, 295)
        Me.ControlBox = False
        Me.Controls.Add(Me.ResultText)
        Me.Controls.Add(Me.pb_izlaz)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDatabaseConnectionTest"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Database connection test"
        CType(Me.ResultText.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pb_izlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ResultText As ObdaBex.Workspace.ElreVexMemoEdit
End Class
