<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmDialog
    Inherits DevExpress.XtraEditors.XtraForm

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
        Me.pb_confirm = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_izlaz = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.lbl_prompt = New DevExpress.XtraEditors.LabelControl()
        Me.dialogPicture = New DevExpress.XtraEditors.PictureEdit()
        CType(Me.dialogPicture.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pb_confirm
        '
        Me.pb_confirm.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_confirm.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_confirm.Image = Global.Centry.My.Resources.Resources.save_16
        Me.pb_confirm.Location = New System.Drawing.Point(224, 65)
        Me.pb_confirm.Name = "pb_confirm"
        Me.pb_confirm.Size = New System.Drawing.Size(75, 23)
        Me.pb_confirm.TabIndex = 316
        Me.pb_confirm.Text = "Nastavi"
        '
        'pb_izlaz
        '
        Me.pb_izlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_izlaz.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_izlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.pb_izlaz.Image = Global.Centry.My.Resources.Resources.exit_16
        Me.pb_izlaz.Location = New System.Drawing.Point(305, 65)
        Me.pb_izlaz.Name = "pb_izlaz"
        Me.pb_izlaz.Size = New System.Drawing.Size(75, 23)
        Me.pb_izlaz.TabIndex = 317
        Me.pb_izlaz.Text = "Izlaz"
        '
        'lbl_prompt
        '
        Me.lbl_prompt.Location = New System.Drawing.Point(77, 12)
        Me.lbl_prompt.Name = "lbl_prompt"
        Me.lbl_prompt.Size = New System.Drawing.Size(26, 13)
        Me.lbl_prompt.TabIndex = 318
        Me.lbl_prompt.Text = "Tekst"
        '
        'dialogPicture
        '
        Me.dialogPicture.EditValue = Global.Centry.My.Resources.Resources.ImportExport_32
        Me.dialogPicture.Location = New System.Drawing.Point(12, 12)
        Me.dialogPicture.Name = "dialogPicture"
        Me.dialogPicture.Properties.AllowFocused = False
        Me.dialogPicture.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.dialogPicture.Properties.Appearance.Options.UseBackColor = True
        Me.dialogPicture.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.dialogPicture.Properties.ReadOnly = True
        Me.dialogPicture.Properties.ShowMenu = False
        Me.dialogPicture.Size = New System.Drawing.Size(49, 44)
        Me.dialogPicture.TabIndex = 319
        '
        'frmDialog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.pb_izlaz
        Me.ClientSize = New System.Drawing.Size(387, 93)
        Me.ControlBox = False
        Me.Controls.Add(Me.dialogPicture)
        Me.Controls.Add(Me.lbl_prompt)
        Me.Controls.Add(Me.pb_izlaz)
        Me.Controls.Add(Me.pb_confirm)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDialog"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Naslov"
        CType(Me.dialogPicture.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pb_confirm As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_izlaz As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents lbl_prompt As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dialogPicture As DevExpress.XtraEditors.PictureEdit

End Class
