<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDelete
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
        Me.btnDelete = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.btnCancel = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.lblPassword = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.txtPassword = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.CaptionText = New DevExpress.XtraEditors.LabelControl()
        CType(Me.txtPassword.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnDelete
        '
        Me.btnDelete.AllowFocus = False
        Me.btnDelete.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDelete.Image = My.Resources.Resources.save_16
        Me.btnDelete.Location = New System.Drawing.Point(389, 86)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnDelete.TabIndex = 1
        Me.btnDelete.Text = "Obriši"
        '
        'btnCancel
        '
        Me.btnCancel.AllowFocus = False
        Me.btnCancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Image = My.Resources.Resources.exit_16
        Me.btnCancel.Location = New System.Drawing.Point(470, 86)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "Odustani"
        '
        'lblPassword
        '
        Me.lblPassword.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblPassword.FillEmptySpace = True
        Me.lblPassword.Location = New System.Drawing.Point(12, 90)
        Me.lblPassword.Name = "lblPassword"
        Me.lblPassword.Size = New System.Drawing.Size(69, 13)
        Me.lblPassword.TabIndex = 25
        Me.lblPassword.Text = "Lozinka"
        '
        'txtPassword
        '
        Me.txtPassword.Location = New System.Drawing.Point(87, 87)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.Properties.MaxLength = 20
        Me.txtPassword.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(9679)
        Me.txtPassword.Size = New System.Drawing.Size(215, 20)
        Me.txtPassword.TabIndex = 4
        '
        'CaptionText
        '
        Me.CaptionText.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CaptionText.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.EllipsisCharacter
        Me.CaptionText.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.CaptionText.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.CaptionText.Location = New System.Drawing.Point(8, 8)
        Me.CaptionText.Name = "CaptionText"
        Me.CaptionText.Size = New System.Drawing.Size(539, 72)
        Me.CaptionText.TabIndex = 26
        Me.CaptionText.Text = "...Caption..."
        '
        'frmDelete
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(555, 124)
        Me.ControlBox = False
        Me.Controls.Add(Me.CaptionText)
        Me.Controls.Add(Me.txtPassword)
        Me.Controls.Add(Me.lblPassword)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnDelete)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDelete"
        Me.Padding = New System.Windows.Forms.Padding(5)
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Delete"
        CType(Me.txtPassword.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnDelete As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents btnCancel As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents lblPassword As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents txtPassword As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents CaptionText As DevExpress.XtraEditors.LabelControl
End Class
