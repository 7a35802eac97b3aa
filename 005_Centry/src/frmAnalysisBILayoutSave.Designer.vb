<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAnalysisBILayoutSave
    Inherits DevExpress.XtraEditors.XtraForm

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.rg_save_as = New DevExpress.XtraEditors.RadioGroup()
        Me.lbl_save_as = New DevExpress.XtraEditors.LabelControl()
        Me.pb_save = New DevExpress.XtraEditors.SimpleButton()
        Me.pb_cancel = New DevExpress.XtraEditors.SimpleButton()
        Me.txt_layout_name = New DevExpress.XtraEditors.TextEdit()
        Me.lbl_layout_name = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.lbl_validation = New DevExpress.XtraEditors.LabelControl()
        Me.memo_layout_description = New DevExpress.XtraEditors.MemoEdit()
        Me.lbl_layout_description = New DevExpress.XtraEditors.LabelControl()
        CType(Me.rg_save_as.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_layout_name.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.memo_layout_description.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'rg_save_as
        '
        Me.rg_save_as.Location = New System.Drawing.Point(13, 169)
        Me.rg_save_as.Name = "rg_save_as"
        Me.rg_save_as.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rg_save_as.Properties.Appearance.Options.UseBackColor = True
        Me.rg_save_as.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.rg_save_as.Size = New System.Drawing.Size(260, 69)
        Me.rg_save_as.TabIndex = 0
        '
        'lbl_save_as
        '
        Me.lbl_save_as.Location = New System.Drawing.Point(13, 145)
        Me.lbl_save_as.Name = "lbl_save_as"
        Me.lbl_save_as.Size = New System.Drawing.Size(56, 13)
        Me.lbl_save_as.TabIndex = 1
        Me.lbl_save_as.Text = "Spremi kao:"
        '
        'pb_save
        '
        Me.pb_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pb_save.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_save.Image = My.Resources.Resources.save_16
        Me.pb_save.Location = New System.Drawing.Point(115, 246)
        Me.pb_save.Name = "pb_save"
        Me.pb_save.Size = New System.Drawing.Size(75, 23)
        Me.pb_save.TabIndex = 2
        Me.pb_save.Text = "Spremi"
        '
        'pb_cancel
        '
        Me.pb_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_cancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_cancel.Image = My.Resources.Resources.exit_16
        Me.pb_cancel.Location = New System.Drawing.Point(196, 244)
        Me.pb_cancel.Name = "pb_cancel"
        Me.pb_cancel.Size = New System.Drawing.Size(75, 23)
        Me.pb_cancel.TabIndex = 3
        Me.pb_cancel.Text = "Izlaz"
        '
        'txt_layout_name
        '
        Me.txt_layout_name.Location = New System.Drawing.Point(107, 20)
        Me.txt_layout_name.Name = "txt_layout_name"
        Me.txt_layout_name.Size = New System.Drawing.Size(166, 20)
        Me.txt_layout_name.TabIndex = 4
        '
        'lbl_layout_name
        '
        Me.lbl_layout_name.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lbl_layout_name.FillEmptySpace = True
        Me.lbl_layout_name.Location = New System.Drawing.Point(11, 23)
        Me.lbl_layout_name.Name = "lbl_layout_name"
        Me.lbl_layout_name.Size = New System.Drawing.Size(89, 13)
        Me.lbl_layout_name.TabIndex = 222
        Me.lbl_layout_name.Text = "Naziv"
        '
        'lbl_validation
        '
        Me.lbl_validation.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl_validation.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lbl_validation.Location = New System.Drawing.Point(12, 3)
        Me.lbl_validation.Name = "lbl_validation"
        Me.lbl_validation.Size = New System.Drawing.Size(140, 14)
        Me.lbl_validation.TabIndex = 223
        Me.lbl_validation.Text = "Niste upisali ime pregleda."
        Me.lbl_validation.Visible = False
        '
        'memo_layout_description
        '
        Me.memo_layout_description.Location = New System.Drawing.Point(13, 72)
        Me.memo_layout_description.Name = "memo_layout_description"
        Me.memo_layout_description.Size = New System.Drawing.Size(260, 58)
        Me.memo_layout_description.TabIndex = 224
        '
        'lbl_layout_description
        '
        Me.lbl_layout_description.Location = New System.Drawing.Point(13, 53)
        Me.lbl_layout_description.Name = "lbl_layout_description"
        Me.lbl_layout_description.Size = New System.Drawing.Size(25, 13)
        Me.lbl_layout_description.TabIndex = 225
        Me.lbl_layout_description.Text = "Opis:"
        '
        'frmAnalysisBILayoutSave
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 281)
        Me.Controls.Add(Me.lbl_layout_description)
        Me.Controls.Add(Me.memo_layout_description)
        Me.Controls.Add(Me.lbl_validation)
        Me.Controls.Add(Me.lbl_layout_name)
        Me.Controls.Add(Me.txt_layout_name)
        Me.Controls.Add(Me.pb_cancel)
        Me.Controls.Add(Me.pb_save)
        Me.Controls.Add(Me.lbl_save_as)
        Me.Controls.Add(Me.rg_save_as)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAnalysisBILayoutSave"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Spremi pregled"
        CType(Me.rg_save_as.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_layout_name.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.memo_layout_description.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents rg_save_as As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents lbl_save_as As DevExpress.XtraEditors.LabelControl
    Friend WithEvents pb_save As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pb_cancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txt_layout_name As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbl_layout_name As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents lbl_validation As DevExpress.XtraEditors.LabelControl
    Friend WithEvents memo_layout_description As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents lbl_layout_description As DevExpress.XtraEditors.LabelControl
End Class
