<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDatabaseUpgrade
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
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.LastAction = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.ElreVexLabelControl1 = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.Progress = New DevExpress.XtraEditors.ProgressBarControl()
        Me.pb_izlaz = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_update = New ObdaBex.Workspace.ElreVexSimpleButton()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Progress.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureEdit1
        '
        Me.PictureEdit1.EditValue = My.Resources.Resources.data_con_test_32
        Me.PictureEdit1.Location = New System.Drawing.Point(12, 12)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.AllowFocused = False
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ReadOnly = True
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Size = New System.Drawing.Size(49, 52)
        Me.PictureEdit1.TabIndex = 261
        '
        'LastAction
        '
        Me.LastAction.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LastAction.Location = New System.Drawing.Point(95, 28)
        Me.LastAction.Name = "LastAction"
        Me.LastAction.Size = New System.Drawing.Size(339, 23)
        Me.LastAction.TabIndex = 262
        Me.LastAction.Text = "POTREBAN JE UPDATE BAZE PODATAKA"
        '
        'ElreVexLabelControl1
        '
        Me.ElreVexLabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ElreVexLabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexLabelControl1.Location = New System.Drawing.Point(12, 70)
        Me.ElreVexLabelControl1.Name = "ElreVexLabelControl1"
        Me.ElreVexLabelControl1.Size = New System.Drawing.Size(446, 80)
        Me.ElreVexLabelControl1.TabIndex = 262
        Me.ElreVexLabelControl1.Text = "Za ispravan rad ove verzije sustava Centry potreban je update Vaše baze podataka." &
    vbCrLf & vbCrLf & "Ukoliko ne izvršite update baze podataka, Vaša aplikacija možda neće raditi " &
    "ispravno."
        '
        'Progress
        '
        Me.Progress.Location = New System.Drawing.Point(12, 172)
        Me.Progress.Name = "Progress"
        Me.Progress.Size = New System.Drawing.Size(446, 28)
        Me.Progress.TabIndex = 263
        Me.Progress.Visible = False
        '
        'pb_izlaz
        '
        Me.pb_izlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_izlaz.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_izlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.pb_izlaz.Image = My.Resources.Resources.exit_16
        Me.pb_izlaz.Location = New System.Drawing.Point(383, 177)
        Me.pb_izlaz.Name = "pb_izlaz"
        Me.pb_izlaz.Size = New System.Drawing.Size(75, 23)
        Me.pb_izlaz.TabIndex = 265
        Me.pb_izlaz.Text = "Izlaz"
        '
        'pb_update
        '
        Me.pb_update.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_update.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_update.Image = My.Resources.Resources.save_16
        Me.pb_update.Location = New System.Drawing.Point(248, 177)
        Me.pb_update.Name = "pb_update"
        Me.pb_update.Size = New System.Drawing.Size(129, 23)
        Me.pb_update.TabIndex = 264
        Me.pb_update.Text = "Napravi update"
        '
        'frmDatabaseUpgrade
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(470, 212)
        Me.ControlBox = False
        Me.Controls.Add(Me.pb_izlaz)
        Me.Controls.Add(Me.pb_update)
        Me.Controls.Add(Me.Progress)
        Me.Controls.Add(Me.ElreVexLabelControl1)
        Me.Controls.Add(Me.LastAction)
        Me.Controls.Add(Me.PictureEdit1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDatabaseUpgrade"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Database update"
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Progress.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LastAction As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents ElreVexLabelControl1 As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents Progress As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents pb_izlaz As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_update As ObdaBex.Workspace.ElreVexSimpleButton
End Class
