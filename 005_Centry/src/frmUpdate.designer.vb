<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUpdate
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
        Me.UpdateProgressBar = New DevExpress.XtraEditors.MarqueeProgressBarControl()
        Me.ElreVexLabelControl3 = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.UpdateInfoDescription = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.UpdateInfoCurrentVersion = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.ElreVexLabelControl6 = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.ElreVexLabelControl5 = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.UpdateInfoDate = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.ElreVexLabelControl8 = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.UpdateInfoVersion = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.pb_izlaz = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.pb_download_update = New ObdaBex.Workspace.ElreVexSimpleButton()
        CType(Me.UpdateProgressBar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UpdateProgressBar
        '
        Me.UpdateProgressBar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UpdateProgressBar.EditValue = 0
        Me.UpdateProgressBar.Location = New System.Drawing.Point(84, 225)
        Me.UpdateProgressBar.Name = "UpdateProgressBar"
        Me.UpdateProgressBar.Size = New System.Drawing.Size(357, 15)
        Me.UpdateProgressBar.TabIndex = 15
        Me.UpdateProgressBar.Visible = False
        '
        'ElreVexLabelControl3
        '
        Me.ElreVexLabelControl3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ElreVexLabelControl3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexLabelControl3.Location = New System.Drawing.Point(82, 22)
        Me.ElreVexLabelControl3.Name = "ElreVexLabelControl3"
        Me.ElreVexLabelControl3.Padding = New System.Windows.Forms.Padding(5)
        Me.ElreVexLabelControl3.Size = New System.Drawing.Size(359, 36)
        Me.ElreVexLabelControl3.TabIndex = 4
        Me.ElreVexLabelControl3.Text = "Postoji nova verzija Centry sustava. Kliknite na update za instalaciju nove vezije" &
    "."
        '
        'UpdateInfoDescription
        '
        Me.UpdateInfoDescription.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UpdateInfoDescription.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.UpdateInfoDescription.Location = New System.Drawing.Point(87, 121)
        Me.UpdateInfoDescription.Name = "UpdateInfoDescription"
        Me.UpdateInfoDescription.Size = New System.Drawing.Size(117, 13)
        Me.UpdateInfoDescription.TabIndex = 8
        Me.UpdateInfoDescription.Text = "---"
        '
        'UpdateInfoCurrentVersion
        '
        Me.UpdateInfoCurrentVersion.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.UpdateInfoCurrentVersion.Location = New System.Drawing.Point(173, 102)
        Me.UpdateInfoCurrentVersion.Name = "UpdateInfoCurrentVersion"
        Me.UpdateInfoCurrentVersion.Size = New System.Drawing.Size(12, 13)
        Me.UpdateInfoCurrentVersion.TabIndex = 9
        Me.UpdateInfoCurrentVersion.Text = "---"
        '
        'ElreVexLabelControl6
        '
        Me.ElreVexLabelControl6.Location = New System.Drawing.Point(87, 102)
        Me.ElreVexLabelControl6.Name = "ElreVexLabelControl6"
        Me.ElreVexLabelControl6.Size = New System.Drawing.Size(83, 13)
        Me.ElreVexLabelControl6.TabIndex = 10
        Me.ElreVexLabelControl6.Text = "Trenutna verzija:"
        '
        'ElreVexLabelControl5
        '
        Me.ElreVexLabelControl5.Location = New System.Drawing.Point(87, 64)
        Me.ElreVexLabelControl5.Name = "ElreVexLabelControl5"
        Me.ElreVexLabelControl5.Size = New System.Drawing.Size(36, 13)
        Me.ElreVexLabelControl5.TabIndex = 11
        Me.ElreVexLabelControl5.Text = "Verzija:"
        '
        'UpdateInfoDate
        '
        Me.UpdateInfoDate.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.UpdateInfoDate.Location = New System.Drawing.Point(127, 83)
        Me.UpdateInfoDate.Name = "UpdateInfoDate"
        Me.UpdateInfoDate.Size = New System.Drawing.Size(15, 13)
        Me.UpdateInfoDate.TabIndex = 12
        Me.UpdateInfoDate.Text = "---"
        '
        'ElreVexLabelControl8
        '
        Me.ElreVexLabelControl8.Location = New System.Drawing.Point(87, 83)
        Me.ElreVexLabelControl8.Name = "ElreVexLabelControl8"
        Me.ElreVexLabelControl8.Size = New System.Drawing.Size(35, 13)
        Me.ElreVexLabelControl8.TabIndex = 13
        Me.ElreVexLabelControl8.Text = "Datum:"
        '
        'UpdateInfoVersion
        '
        Me.UpdateInfoVersion.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.UpdateInfoVersion.Location = New System.Drawing.Point(127, 64)
        Me.UpdateInfoVersion.Name = "UpdateInfoVersion"
        Me.UpdateInfoVersion.Size = New System.Drawing.Size(15, 13)
        Me.UpdateInfoVersion.TabIndex = 14
        Me.UpdateInfoVersion.Text = "---"
        '
        'pb_izlaz
        '
        Me.pb_izlaz.AllowFocus = False
        Me.pb_izlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_izlaz.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_izlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.pb_izlaz.Image = My.Resources.Resources.exit_32
        Me.pb_izlaz.Location = New System.Drawing.Point(342, 255)
        Me.pb_izlaz.Name = "pb_izlaz"
        Me.pb_izlaz.Size = New System.Drawing.Size(99, 35)
        Me.pb_izlaz.TabIndex = 305
        Me.pb_izlaz.Text = "Izlaz"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.EditValue = My.Resources.Resources.territory_48
        Me.PictureEdit1.Location = New System.Drawing.Point(12, 12)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.AllowFocused = False
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ReadOnly = True
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Size = New System.Drawing.Size(49, 52)
        Me.PictureEdit1.TabIndex = 306
        '
        'pb_download_update
        '
        Me.pb_download_update.AllowFocus = False
        Me.pb_download_update.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_download_update.Image = My.Resources.Resources.inbox_into32
        Me.pb_download_update.Location = New System.Drawing.Point(203, 255)
        Me.pb_download_update.Name = "pb_download_update"
        Me.pb_download_update.Size = New System.Drawing.Size(133, 35)
        Me.pb_download_update.TabIndex = 5
        Me.pb_download_update.Text = "Update..."
        '
        'frmUpdate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.pb_izlaz
        Me.ClientSize = New System.Drawing.Size(453, 302)
        Me.ControlBox = False
        Me.Controls.Add(Me.UpdateProgressBar)
        Me.Controls.Add(Me.pb_izlaz)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.ElreVexLabelControl3)
        Me.Controls.Add(Me.UpdateInfoDescription)
        Me.Controls.Add(Me.pb_download_update)
        Me.Controls.Add(Me.UpdateInfoCurrentVersion)
        Me.Controls.Add(Me.ElreVexLabelControl6)
        Me.Controls.Add(Me.ElreVexLabelControl5)
        Me.Controls.Add(Me.UpdateInfoDate)
        Me.Controls.Add(Me.ElreVexLabelControl8)
        Me.Controls.Add(Me.UpdateInfoVersion)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmUpdate"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Centry update"
        CType(Me.UpdateProgressBar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents UpdateProgressBar As DevExpress.XtraEditors.MarqueeProgressBarControl
    Friend WithEvents ElreVexLabelControl3 As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents UpdateInfoDescription As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents pb_download_update As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents UpdateInfoCurrentVersion As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents ElreVexLabelControl6 As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents ElreVexLabelControl5 As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents UpdateInfoDate As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents ElreVexLabelControl8 As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents UpdateInfoVersion As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents pb_izlaz As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
End Class
