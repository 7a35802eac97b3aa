<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWorkRecord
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmWorkRecord))
        Me.date_work_date = New ObdaBex.Workspace.ElreVexDateEdit()
        Me.ElreVexLabelControl1 = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.ElreVexLabelControl2 = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.ElreVexLabelControl3 = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.spin_work_hour = New DevExpress.XtraEditors.SpinEdit()
        Me.TM = New ObdaBex.Database.TransactionManager(Me.components)
        Me.pb_cancel = New DevExpress.XtraEditors.SimpleButton()
        Me.pb_save = New DevExpress.XtraEditors.SimpleButton()
        Me.chooser_employee = New Centry.ChooserControl()
        Me.UserId = New Centry.ChooserControl()
        CType(Me.date_work_date.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.date_work_date.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spin_work_hour.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'date_work_date
        '
        Me.date_work_date.EditValue = Nothing
        Me.date_work_date.EnterMoveNextControl = True
        Me.date_work_date.Location = New System.Drawing.Point(66, 9)
        Me.date_work_date.Name = "date_work_date"
        Me.date_work_date.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.date_work_date.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.date_work_date.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.date_work_date.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.date_work_date.Size = New System.Drawing.Size(206, 20)
        Me.date_work_date.TabIndex = 1
        Me.TM.SettmBindableProperty(Me.date_work_date, "EditValue")
        Me.TM.SettmColumnName(Me.date_work_date, "work_date")
        Me.TM.SettmDataFormatString(Me.date_work_date, "")
        Me.TM.SettmDataFormatting(Me.date_work_date, ObdaBex.Database.TransactionManager.DataFormatting.None)
        Me.TM.SettmDefaultValue(Me.date_work_date, "")
        Me.TM.SettmGroupBy(Me.date_work_date, "")
        Me.TM.SettmHaving(Me.date_work_date, "")
        Me.TM.SettmNullValue(Me.date_work_date, "")
        Me.TM.SettmSelectExpression(Me.date_work_date, "")
        Me.TM.SettmUseInInsert(Me.date_work_date, True)
        Me.TM.SettmUseInSelect(Me.date_work_date, True)
        Me.TM.SettmUseInUpdate(Me.date_work_date, True)
        '
        'ElreVexLabelControl1
        '
        Me.ElreVexLabelControl1.Location = New System.Drawing.Point(12, 12)
        Me.ElreVexLabelControl1.Name = "ElreVexLabelControl1"
        Me.ElreVexLabelControl1.Size = New System.Drawing.Size(35, 13)
        Me.ElreVexLabelControl1.TabIndex = 1
        Me.ElreVexLabelControl1.Text = "Datum:"
        Me.TM.SettmBindableProperty(Me.ElreVexLabelControl1, "")
        Me.TM.SettmColumnName(Me.ElreVexLabelControl1, "")
        Me.TM.SettmDataFormatString(Me.ElreVexLabelControl1, "")
        Me.TM.SettmDefaultValue(Me.ElreVexLabelControl1, "")
        Me.TM.SettmGroupBy(Me.ElreVexLabelControl1, "")
        Me.TM.SettmHaving(Me.ElreVexLabelControl1, "")
        Me.TM.SettmNullValue(Me.ElreVexLabelControl1, "")
        Me.TM.SettmSelectExpression(Me.ElreVexLabelControl1, "")
        '
        'ElreVexLabelControl2
        '
        Me.ElreVexLabelControl2.Location = New System.Drawing.Point(12, 38)
        Me.ElreVexLabelControl2.Name = "ElreVexLabelControl2"
        Me.ElreVexLabelControl2.Size = New System.Drawing.Size(45, 13)
        Me.ElreVexLabelControl2.TabIndex = 2
        Me.ElreVexLabelControl2.Text = "Djelatnik:"
        Me.TM.SettmBindableProperty(Me.ElreVexLabelControl2, "")
        Me.TM.SettmColumnName(Me.ElreVexLabelControl2, "")
        Me.TM.SettmDataFormatString(Me.ElreVexLabelControl2, "")
        Me.TM.SettmDefaultValue(Me.ElreVexLabelControl2, "")
        Me.TM.SettmGroupBy(Me.ElreVexLabelControl2, "")
        Me.TM.SettmHaving(Me.ElreVexLabelControl2, "")
        Me.TM.SettmNullValue(Me.ElreVexLabelControl2, "")
        Me.TM.SettmSelectExpression(Me.ElreVexLabelControl2, "")
        '
        'ElreVexLabelControl3
        '
        Me.ElreVexLabelControl3.Location = New System.Drawing.Point(12, 64)
        Me.ElreVexLabelControl3.Name = "ElreVexLabelControl3"
        Me.ElreVexLabelControl3.Size = New System.Drawing.Size(47, 13)
        Me.ElreVexLabelControl3.TabIndex = 3
        Me.ElreVexLabelControl3.Text = "Sati rada:"
        Me.TM.SettmBindableProperty(Me.ElreVexLabelControl3, "")
        Me.TM.SettmColumnName(Me.ElreVexLabelControl3, "")
        Me.TM.SettmDataFormatString(Me.ElreVexLabelControl3, "")
        Me.TM.SettmDefaultValue(Me.ElreVexLabelControl3, "")
        Me.TM.SettmGroupBy(Me.ElreVexLabelControl3, "")
        Me.TM.SettmHaving(Me.ElreVexLabelControl3, "")
        Me.TM.SettmNullValue(Me.ElreVexLabelControl3, "")
        Me.TM.SettmSelectExpression(Me.ElreVexLabelControl3, "")
        '
        'spin_work_hour
        '
        Me.spin_work_hour.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spin_work_hour.EnterMoveNextControl = True
        Me.spin_work_hour.Location = New System.Drawing.Point(66, 61)
        Me.spin_work_hour.Name = "spin_work_hour"
        Me.spin_work_hour.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spin_work_hour.Properties.DisplayFormat.FormatString = "n2"
        Me.spin_work_hour.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spin_work_hour.Properties.EditFormat.FormatString = "n2"
        Me.spin_work_hour.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spin_work_hour.Properties.Mask.EditMask = "n2"
        Me.spin_work_hour.Properties.MaxValue = New Decimal(New Integer() {24, 0, 0, 0})
        Me.spin_work_hour.Size = New System.Drawing.Size(206, 20)
        Me.spin_work_hour.TabIndex = 3
        Me.TM.SettmBindableProperty(Me.spin_work_hour, "EditValue")
        Me.TM.SettmColumnName(Me.spin_work_hour, "work_hour")
        Me.TM.SettmDataFormatString(Me.spin_work_hour, "")
        Me.TM.SettmDataFormatting(Me.spin_work_hour, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        Me.TM.SettmDefaultValue(Me.spin_work_hour, "")
        Me.TM.SettmGroupBy(Me.spin_work_hour, "")
        Me.TM.SettmHaving(Me.spin_work_hour, "")
        Me.TM.SettmNullValue(Me.spin_work_hour, "")
        Me.TM.SettmSelectExpression(Me.spin_work_hour, "")
        Me.TM.SettmUseInInsert(Me.spin_work_hour, True)
        Me.TM.SettmUseInSelect(Me.spin_work_hour, True)
        Me.TM.SettmUseInUpdate(Me.spin_work_hour, True)
        '
        'TM
        '
        Me.TM.Common = Nothing
        Me.TM.DefaultValues = Nothing
        Me.TM.PrimaryKey = "id"
        Me.TM.PrimaryKeyFunction = Nothing
        Me.TM.PrimaryKeyType = ObdaBex.Database.Types.DatabaseLayerDBType.Number
        Me.TM.PrimaryKeyValue = Nothing
        Me.TM.Query = Nothing
        Me.TM.TableViewName = "work_track"
        '
        'pb_cancel
        '
        Me.pb_cancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.pb_cancel.Image = Global.Centry.My.Resources.Resources.exit_16
        Me.pb_cancel.Location = New System.Drawing.Point(197, 87)
        Me.pb_cancel.Name = "pb_cancel"
        Me.pb_cancel.Size = New System.Drawing.Size(75, 23)
        Me.pb_cancel.TabIndex = 102
        Me.pb_cancel.Text = "Izlaz"
        Me.TM.SettmBindableProperty(Me.pb_cancel, "")
        Me.TM.SettmColumnName(Me.pb_cancel, "")
        Me.TM.SettmDataFormatString(Me.pb_cancel, "")
        Me.TM.SettmDefaultValue(Me.pb_cancel, "")
        Me.TM.SettmGroupBy(Me.pb_cancel, "")
        Me.TM.SettmHaving(Me.pb_cancel, "")
        Me.TM.SettmNullValue(Me.pb_cancel, "")
        Me.TM.SettmSelectExpression(Me.pb_cancel, "")
        '
        'pb_save
        '
        Me.pb_save.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_save.Image = Global.Centry.My.Resources.Resources.save_16
        Me.pb_save.Location = New System.Drawing.Point(116, 87)
        Me.pb_save.Name = "pb_save"
        Me.pb_save.Size = New System.Drawing.Size(75, 23)
        Me.pb_save.TabIndex = 101
        Me.pb_save.Text = "Spremi"
        Me.TM.SettmBindableProperty(Me.pb_save, "")
        Me.TM.SettmColumnName(Me.pb_save, "")
        Me.TM.SettmDataFormatString(Me.pb_save, "")
        Me.TM.SettmDefaultValue(Me.pb_save, "")
        Me.TM.SettmGroupBy(Me.pb_save, "")
        Me.TM.SettmHaving(Me.pb_save, "")
        Me.TM.SettmNullValue(Me.pb_save, "")
        Me.TM.SettmSelectExpression(Me.pb_save, "")
        '
        'chooser_employee
        '
        Me.chooser_employee.CentryAddNewAllowed = True
        Me.chooser_employee.CentryAutoFetchDataOnPopup = True
        Me.chooser_employee.CentryDataObjectType = mdlEnumerators.DataObjectType.User
        Me.chooser_employee.CentryEnabledEntry = True
        Me.chooser_employee.CentryEnabledFinder = True
        Me.chooser_employee.CentryReadOnly = False
        Me.chooser_employee.CentryReadOnlyShowLabel = False
        Me.chooser_employee.CentryRemoveAllowed = True
        Me.chooser_employee.CentryShowOnlyButton = False
        Me.chooser_employee.CentryWhere = ""
        Me.chooser_employee.ID = Nothing
        Me.chooser_employee.IDArray = CType(resources.GetObject("chooser_employee.IDArray"), System.Collections.Generic.List(Of Long))
        Me.chooser_employee.Location = New System.Drawing.Point(66, 35)
        Me.chooser_employee.Margin = New System.Windows.Forms.Padding(4)
        Me.chooser_employee.MultiSelect = False
        Me.chooser_employee.Name = "chooser_employee"
        Me.chooser_employee.Size = New System.Drawing.Size(206, 20)
        Me.chooser_employee.TabIndex = 2
        Me.TM.SettmBindableProperty(Me.chooser_employee, "ID")
        Me.TM.SettmColumnName(Me.chooser_employee, "employee_id")
        Me.TM.SettmDataFormatString(Me.chooser_employee, "")
        Me.TM.SettmDataFormatting(Me.chooser_employee, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        Me.TM.SettmDefaultValue(Me.chooser_employee, "")
        Me.TM.SettmGroupBy(Me.chooser_employee, "")
        Me.TM.SettmHaving(Me.chooser_employee, "")
        Me.TM.SettmNullValue(Me.chooser_employee, "")
        Me.TM.SettmSelectExpression(Me.chooser_employee, "")
        Me.TM.SettmUseInInsert(Me.chooser_employee, True)
        Me.TM.SettmUseInSelect(Me.chooser_employee, True)
        Me.TM.SettmUseInUpdate(Me.chooser_employee, True)
        '
        'UserId
        '
        Me.UserId.CentryAddNewAllowed = True
        Me.UserId.CentryAutoFetchDataOnPopup = True
        Me.UserId.CentryDataObjectType = mdlEnumerators.DataObjectType.User
        Me.UserId.CentryEnabledEntry = True
        Me.UserId.CentryEnabledFinder = True
        Me.UserId.CentryReadOnly = False
        Me.UserId.CentryReadOnlyShowLabel = False
        Me.UserId.CentryRemoveAllowed = True
        Me.UserId.CentryShowOnlyButton = False
        Me.UserId.CentryWhere = ""
        Me.UserId.ID = Nothing
        Me.UserId.IDArray = CType(resources.GetObject("UserId.IDArray"), System.Collections.Generic.List(Of Long))
        Me.UserId.Location = New System.Drawing.Point(12, 92)
        Me.UserId.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.UserId.MultiSelect = False
        Me.UserId.Name = "UserId"
        Me.UserId.Size = New System.Drawing.Size(83, 20)
        Me.UserId.TabIndex = 0
        Me.TM.SettmBindableProperty(Me.UserId, "ID")
        Me.TM.SettmColumnName(Me.UserId, "user_id")
        Me.TM.SettmDataFormatString(Me.UserId, "")
        Me.TM.SettmDataFormatting(Me.UserId, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        Me.TM.SettmDefaultValue(Me.UserId, "")
        Me.TM.SettmGroupBy(Me.UserId, "")
        Me.TM.SettmHaving(Me.UserId, "")
        Me.TM.SettmNullValue(Me.UserId, "")
        Me.TM.SettmSelectExpression(Me.UserId, "")
        Me.TM.SettmUseInInsert(Me.UserId, True)
        Me.TM.SettmUseInSelect(Me.UserId, True)
        Me.TM.SettmUseInUpdate(Me.UserId, True)
        Me.UserId.Visible = False
        '
        'frmWorkRecord
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.pb_cancel
        Me.ClientSize = New System.Drawing.Size(284, 117)
        Me.Controls.Add(Me.UserId)
        Me.Controls.Add(Me.chooser_employee)
        Me.Controls.Add(Me.pb_save)
        Me.Controls.Add(Me.pb_cancel)
        Me.Controls.Add(Me.spin_work_hour)
        Me.Controls.Add(Me.ElreVexLabelControl3)
        Me.Controls.Add(Me.ElreVexLabelControl2)
        Me.Controls.Add(Me.ElreVexLabelControl1)
        Me.Controls.Add(Me.date_work_date)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmWorkRecord"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Evidencija rada"
        Me.TM.SettmBindableProperty(Me, "")
        Me.TM.SettmColumnName(Me, "")
        Me.TM.SettmDataFormatString(Me, "")
        Me.TM.SettmDefaultValue(Me, "")
        Me.TM.SettmGroupBy(Me, "")
        Me.TM.SettmHaving(Me, "")
        Me.TM.SettmNullValue(Me, "")
        Me.TM.SettmSelectExpression(Me, "")
        CType(Me.date_work_date.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.date_work_date.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spin_work_hour.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents date_work_date As ObdaBex.Workspace.ElreVexDateEdit
    Friend WithEvents ElreVexLabelControl1 As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents ElreVexLabelControl2 As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents ElreVexLabelControl3 As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents spin_work_hour As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents pb_cancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pb_save As DevExpress.XtraEditors.SimpleButton
    Public WithEvents TM As ObdaBex.Database.TransactionManager
    Friend WithEvents chooser_employee As ChooserControl
    Friend WithEvents UserId As ChooserControl
End Class
