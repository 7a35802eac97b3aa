<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWorkTrackMultiEntry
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.date_from = New ObdaBex.Workspace.ElreVexDateEdit()
        Me.date_to = New ObdaBex.Workspace.ElreVexDateEdit()
        Me.ElreVexLabelControl1 = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.ElreVexLabelControl2 = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.ElreVexLabelControl3 = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.ElreVexLabelControl4 = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.chooser_employee = New Centry.ChooserControl("chooser_employee", mdlEnumerators.DataObjectType.User, True, False, True, True, True)
        Me.spin_work_hour = New DevExpress.XtraEditors.SpinEdit()
        Me.check_work_days = New DevExpress.XtraEditors.CheckEdit()
        Me.pb_save = New DevExpress.XtraEditors.SimpleButton()
        Me.pb_cancel = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.date_from.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.date_to.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spin_work_hour.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.check_work_days.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ElreVexLabelControl1
        '
        Me.ElreVexLabelControl1.Location = New System.Drawing.Point(12, 12)
        Me.ElreVexLabelControl1.Name = "ElreVexLabelControl1"
        Me.ElreVexLabelControl1.Text = "Od datuma:"
        '
        'date_from
        '
        Me.date_from.EditValue = Nothing
        Me.date_from.EnterMoveNextControl = True
        Me.date_from.Location = New System.Drawing.Point(86, 9)
        Me.date_from.Name = "date_from"
        Me.date_from.Size = New System.Drawing.Size(206, 20)
        Me.date_from.TabIndex = 1
        '
        'ElreVexLabelControl2
        '
        Me.ElreVexLabelControl2.Location = New System.Drawing.Point(12, 38)
        Me.ElreVexLabelControl2.Name = "ElreVexLabelControl2"
        Me.ElreVexLabelControl2.Text = "Do datuma:"
        '
        'date_to
        '
        Me.date_to.EditValue = Nothing
        Me.date_to.EnterMoveNextControl = True
        Me.date_to.Location = New System.Drawing.Point(86, 35)
        Me.date_to.Name = "date_to"
        Me.date_to.Size = New System.Drawing.Size(206, 20)
        Me.date_to.TabIndex = 2
        '
        'ElreVexLabelControl3
        '
        Me.ElreVexLabelControl3.Location = New System.Drawing.Point(12, 64)
        Me.ElreVexLabelControl3.Name = "ElreVexLabelControl3"
        Me.ElreVexLabelControl3.Text = "Djelatnici:"
        '
        'chooser_employee
        '
        Me.chooser_employee.Location = New System.Drawing.Point(86, 61)
        Me.chooser_employee.Size = New System.Drawing.Size(206, 20)
        Me.chooser_employee.TabIndex = 3
        '
        'ElreVexLabelControl4
        '
        Me.ElreVexLabelControl4.Location = New System.Drawing.Point(12, 90)
        Me.ElreVexLabelControl4.Name = "ElreVexLabelControl4"
        Me.ElreVexLabelControl4.Text = "Sati rada:"
        '
        'spin_work_hour
        '
        Me.spin_work_hour.EditValue = New Decimal(New Integer() {8, 0, 0, 0})
        Me.spin_work_hour.EnterMoveNextControl = True
        Me.spin_work_hour.Location = New System.Drawing.Point(86, 87)
        Me.spin_work_hour.Name = "spin_work_hour"
        Me.spin_work_hour.Properties.DisplayFormat.FormatString = "n2"
        Me.spin_work_hour.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spin_work_hour.Properties.EditFormat.FormatString = "n2"
        Me.spin_work_hour.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spin_work_hour.Properties.MaxValue = New Decimal(New Integer() {24, 0, 0, 0})
        Me.spin_work_hour.Size = New System.Drawing.Size(206, 20)
        Me.spin_work_hour.TabIndex = 4
        '
        'check_work_days
        '
        Me.check_work_days.EditValue = True
        Me.check_work_days.Location = New System.Drawing.Point(84, 113)
        Me.check_work_days.Name = "check_work_days"
        Me.check_work_days.Properties.Caption = "Samo radni dani (bez subote i nedjelje)"
        Me.check_work_days.Size = New System.Drawing.Size(208, 19)
        Me.check_work_days.TabIndex = 5
        '
        'pb_save
        '
        Me.pb_save.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_save.Image = Global.Centry.My.Resources.Resources.save_16
        Me.pb_save.Location = New System.Drawing.Point(136, 140)
        Me.pb_save.Name = "pb_save"
        Me.pb_save.Size = New System.Drawing.Size(75, 23)
        Me.pb_save.TabIndex = 101
        Me.pb_save.Text = "Spremi"
        '
        'pb_cancel
        '
        Me.pb_cancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.pb_cancel.Image = Global.Centry.My.Resources.Resources.exit_16
        Me.pb_cancel.Location = New System.Drawing.Point(217, 140)
        Me.pb_cancel.Name = "pb_cancel"
        Me.pb_cancel.Size = New System.Drawing.Size(75, 23)
        Me.pb_cancel.TabIndex = 102
        Me.pb_cancel.Text = "Izlaz"
        '
        'frmWorkTrackMultiEntry
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.pb_cancel
        Me.ClientSize = New System.Drawing.Size(304, 172)
        Me.Controls.Add(Me.pb_cancel)
        Me.Controls.Add(Me.pb_save)
        Me.Controls.Add(Me.check_work_days)
        Me.Controls.Add(Me.spin_work_hour)
        Me.Controls.Add(Me.ElreVexLabelControl4)
        Me.Controls.Add(Me.chooser_employee)
        Me.Controls.Add(Me.ElreVexLabelControl3)
        Me.Controls.Add(Me.date_to)
        Me.Controls.Add(Me.ElreVexLabelControl2)
        Me.Controls.Add(Me.date_from)
        Me.Controls.Add(Me.ElreVexLabelControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmWorkTrackMultiEntry"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Evidencija rada - višestruki unos"
        CType(Me.date_from.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.date_to.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spin_work_hour.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.check_work_days.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents date_from As ObdaBex.Workspace.ElreVexDateEdit
    Friend WithEvents date_to As ObdaBex.Workspace.ElreVexDateEdit
    Friend WithEvents ElreVexLabelControl1 As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents ElreVexLabelControl2 As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents ElreVexLabelControl3 As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents ElreVexLabelControl4 As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents chooser_employee As Centry.ChooserControl
    Friend WithEvents spin_work_hour As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents check_work_days As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents pb_save As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pb_cancel As DevExpress.XtraEditors.SimpleButton
End Class
