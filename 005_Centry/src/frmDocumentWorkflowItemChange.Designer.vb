<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDocumentWorkflowItemChange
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
        LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        pb_izlaz = New ObdaBex.Workspace.ElreVexSimpleButton()
        LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        lblCurrentWorkflowItem = New ObdaBex.Workspace.ElreVexLabelControl()
        PreviousL1 = New ObdaBex.Workspace.ElreVexListBoxControl()
        NextL1 = New ObdaBex.Workspace.ElreVexListBoxControl()
        pb_previous = New ObdaBex.Workspace.ElreVexSimpleButton()
        pb_next = New ObdaBex.Workspace.ElreVexSimpleButton()
        CType(PreviousL1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(NextL1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl1.LineLocation = DevExpress.XtraEditors.LineLocation.Bottom
        Me.LabelControl1.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Vertical
        Me.LabelControl1.LineVisible = True
        Me.LabelControl1.Location = New System.Drawing.Point(12, 12)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(248, 18)
        Me.LabelControl1.TabIndex = 334
        Me.LabelControl1.Text = "Prethodna točka"
        '
        'pb_izlaz
        '
        Me.pb_izlaz.AllowFocus = False
        Me.pb_izlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pb_izlaz.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_izlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.pb_izlaz.Image = Global.Centry.My.Resources.Resources.exit_16
        Me.pb_izlaz.Location = New System.Drawing.Point(350, 198)
        Me.pb_izlaz.Name = "pb_izlaz"
        Me.pb_izlaz.Size = New System.Drawing.Size(75, 23)
        Me.pb_izlaz.TabIndex = 331
        Me.pb_izlaz.Text = "Izlaz"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl3.LineLocation = DevExpress.XtraEditors.LineLocation.Bottom
        Me.LabelControl3.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Vertical
        Me.LabelControl3.LineVisible = True
        Me.LabelControl3.Location = New System.Drawing.Point(266, 12)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(248, 18)
        Me.LabelControl3.TabIndex = 334
        Me.LabelControl3.Text = "Trenutna točka"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelControl4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl4.LineLocation = DevExpress.XtraEditors.LineLocation.Bottom
        Me.LabelControl4.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Vertical
        Me.LabelControl4.LineVisible = True
        Me.LabelControl4.Location = New System.Drawing.Point(520, 12)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(248, 18)
        Me.LabelControl4.TabIndex = 334
        Me.LabelControl4.Text = "Sljedeća točka"
        '
        'lblCurrentWorkflowItem
        '
        Me.lblCurrentWorkflowItem.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblCurrentWorkflowItem.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblCurrentWorkflowItem.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCurrentWorkflowItem.Location = New System.Drawing.Point(266, 36)
        Me.lblCurrentWorkflowItem.Name = "lblCurrentWorkflowItem"
        Me.lblCurrentWorkflowItem.Size = New System.Drawing.Size(248, 13)
        Me.lblCurrentWorkflowItem.TabIndex = 336
        Me.lblCurrentWorkflowItem.Text = "-------------"
        '
        'PreviousL1
        '
        Me.PreviousL1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PreviousL1.Appearance.Options.UseFont = True
        Me.PreviousL1.DisplayMember = "name"
        Me.PreviousL1.Location = New System.Drawing.Point(12, 36)
        Me.PreviousL1.Name = "PreviousL1"
        Me.PreviousL1.SelectedValueStr = Nothing
        Me.PreviousL1.Size = New System.Drawing.Size(248, 135)
        Me.PreviousL1.TabIndex = 337
        Me.PreviousL1.ValueMember = "id"
        '
        'NextL1
        '
        Me.NextL1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NextL1.Appearance.Options.UseFont = True
        Me.NextL1.DisplayMember = "name"
        Me.NextL1.Location = New System.Drawing.Point(520, 36)
        Me.NextL1.Name = "NextL1"
        Me.NextL1.SelectedValueStr = Nothing
        Me.NextL1.Size = New System.Drawing.Size(248, 135)
        Me.NextL1.TabIndex = 337
        Me.NextL1.ValueMember = "id"
        '
        'pb_previous
        '
        Me.pb_previous.AllowFocus = False
        Me.pb_previous.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_previous.Location = New System.Drawing.Point(266, 148)
        Me.pb_previous.Name = "pb_previous"
        Me.pb_previous.Size = New System.Drawing.Size(75, 23)
        Me.pb_previous.TabIndex = 338
        Me.pb_previous.Text = "<< Pomakni"
        '
        'pb_next
        '
        Me.pb_next.AllowFocus = False
        Me.pb_next.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_next.Location = New System.Drawing.Point(439, 148)
        Me.pb_next.Name = "pb_next"
        Me.pb_next.Size = New System.Drawing.Size(75, 23)
        Me.pb_next.TabIndex = 338
        Me.pb_next.Text = "Pomakni >>"
        '
        'frmDocumentWorkflowItemChange
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.pb_izlaz
        Me.ClientSize = New System.Drawing.Size(791, 233)
        Me.Controls.Add(Me.pb_next)
        Me.Controls.Add(Me.pb_previous)
        Me.Controls.Add(Me.NextL1)
        Me.Controls.Add(Me.PreviousL1)
        Me.Controls.Add(Me.lblCurrentWorkflowItem)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.pb_izlaz)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDocumentWorkflowItemChange"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Promjena točke dijagrama"
        CType(PreviousL1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NextL1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents pb_izlaz As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblCurrentWorkflowItem As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents PreviousL1 As ObdaBex.Workspace.ElreVexListBoxControl
    Friend WithEvents NextL1 As ObdaBex.Workspace.ElreVexListBoxControl
    Friend WithEvents pb_previous As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_next As ObdaBex.Workspace.ElreVexSimpleButton
End Class
