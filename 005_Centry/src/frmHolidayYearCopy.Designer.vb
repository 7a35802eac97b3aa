<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHolidayYearCopy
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
        Me.ElreVexLabelControl1 = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.ElreVexLabelControl2 = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.combo_source_year = New ObdaBex.Workspace.ElreVexComboBoxEdit()
        Me.spin_destination_year = New DevExpress.XtraEditors.SpinEdit()
        Me.pb_copy = New DevExpress.XtraEditors.SimpleButton()
        Me.pb_cancel = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.combo_source_year.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spin_destination_year.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ElreVexLabelControl1
        '
        Me.ElreVexLabelControl1.Location = New System.Drawing.Point(12, 12)
        Me.ElreVexLabelControl1.Name = "ElreVexLabelControl1"
        Me.ElreVexLabelControl1.Size = New System.Drawing.Size(76, 13)
        Me.ElreVexLabelControl1.TabIndex = 0
        Me.ElreVexLabelControl1.Text = "Izvorna godina:"
        '
        'ElreVexLabelControl2
        '
        Me.ElreVexLabelControl2.Location = New System.Drawing.Point(12, 38)
        Me.ElreVexLabelControl2.Name = "ElreVexLabelControl2"
        Me.ElreVexLabelControl2.Size = New System.Drawing.Size(88, 13)
        Me.ElreVexLabelControl2.TabIndex = 1
        Me.ElreVexLabelControl2.Text = "Odredišna godina:"
        '
        'combo_source_year
        '
        Me.combo_source_year.DataSource = Nothing
        Me.combo_source_year.DisplayMember = ""
        Me.combo_source_year.Location = New System.Drawing.Point(106, 9)
        Me.combo_source_year.Name = "combo_source_year"
        Me.combo_source_year.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.combo_source_year.SelectedValue = Nothing
        Me.combo_source_year.SelectedValueStr = Nothing
        Me.combo_source_year.Size = New System.Drawing.Size(166, 20)
        Me.combo_source_year.TabIndex = 1
        Me.combo_source_year.ValueMember = ""
        '
        'spin_destination_year
        '
        Me.spin_destination_year.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spin_destination_year.Location = New System.Drawing.Point(106, 35)
        Me.spin_destination_year.Name = "spin_destination_year"
        Me.spin_destination_year.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spin_destination_year.Properties.IsFloatValue = False
        Me.spin_destination_year.Properties.Mask.EditMask = "F0"
        Me.spin_destination_year.Size = New System.Drawing.Size(166, 20)
        Me.spin_destination_year.TabIndex = 2
        '
        'pb_copy
        '
        Me.pb_copy.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_copy.Image = My.Resources.Resources.copy_16
        Me.pb_copy.Location = New System.Drawing.Point(116, 61)
        Me.pb_copy.Name = "pb_copy"
        Me.pb_copy.Size = New System.Drawing.Size(75, 23)
        Me.pb_copy.TabIndex = 101
        Me.pb_copy.Text = "Kopiraj"
        '
        'pb_cancel
        '
        Me.pb_cancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.pb_cancel.Image = My.Resources.Resources.exit_16
        Me.pb_cancel.Location = New System.Drawing.Point(197, 61)
        Me.pb_cancel.Name = "pb_cancel"
        Me.pb_cancel.Size = New System.Drawing.Size(75, 23)
        Me.pb_cancel.TabIndex = 102
        Me.pb_cancel.Text = "Izlaz"
        '
        'frmHolidayYearCopy
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.pb_cancel
        Me.ClientSize = New System.Drawing.Size(284, 90)
        Me.Controls.Add(Me.pb_cancel)
        Me.Controls.Add(Me.pb_copy)
        Me.Controls.Add(Me.spin_destination_year)
        Me.Controls.Add(Me.combo_source_year)
        Me.Controls.Add(Me.ElreVexLabelControl2)
        Me.Controls.Add(Me.ElreVexLabelControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmHolidayYearCopy"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Kopiranje praznika"
        CType(Me.combo_source_year.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spin_destination_year.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ElreVexLabelControl1 As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents ElreVexLabelControl2 As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents combo_source_year As ObdaBex.Workspace.ElreVexComboBoxEdit
    Friend WithEvents spin_destination_year As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents pb_copy As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pb_cancel As DevExpress.XtraEditors.SimpleButton
End Class
