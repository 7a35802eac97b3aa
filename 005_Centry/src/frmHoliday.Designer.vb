<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHoliday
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
        Me.ElreVexLabelControl1 = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.ElreVexLabelControl2 = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.txtHolidayName = New DevExpress.XtraEditors.TextEdit()
        Me.dpHolidayDate = New DevExpress.XtraEditors.DateEdit()
        Me.TM = New ObdaBex.Database.TransactionManager(Me.components)
        Me.pb_save = New DevExpress.XtraEditors.SimpleButton()
        Me.pb_cancel = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.txtHolidayName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dpHolidayDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dpHolidayDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ElreVexLabelControl1
        '
        Me.ElreVexLabelControl1.Location = New System.Drawing.Point(12, 12)
        Me.ElreVexLabelControl1.Name = "ElreVexLabelControl1"
        Me.ElreVexLabelControl1.Size = New System.Drawing.Size(35, 13)
        Me.ElreVexLabelControl1.TabIndex = 2
        Me.ElreVexLabelControl1.Text = "Datum:"
        TM.SettmBindableProperty(Me.ElreVexLabelControl1, "")
        TM.SettmColumnName(Me.ElreVexLabelControl1, "")
        TM.SettmDataFormatString(Me.ElreVexLabelControl1, "")
        TM.SettmDefaultValue(Me.ElreVexLabelControl1, "")
        TM.SettmGroupBy(Me.ElreVexLabelControl1, "")
        TM.SettmHaving(Me.ElreVexLabelControl1, "")
        TM.SettmNullValue(Me.ElreVexLabelControl1, "")
        TM.SettmSelectExpression(Me.ElreVexLabelControl1, "")
        '
        'ElreVexLabelControl2
        '
        Me.ElreVexLabelControl2.Location = New System.Drawing.Point(12, 38)
        Me.ElreVexLabelControl2.Name = "ElreVexLabelControl2"
        Me.ElreVexLabelControl2.Size = New System.Drawing.Size(30, 13)
        Me.ElreVexLabelControl2.TabIndex = 3
        Me.ElreVexLabelControl2.Text = "Naziv:"
        TM.SettmBindableProperty(Me.ElreVexLabelControl2, "")
        TM.SettmColumnName(Me.ElreVexLabelControl2, "")
        TM.SettmDataFormatString(Me.ElreVexLabelControl2, "")
        TM.SettmDefaultValue(Me.ElreVexLabelControl2, "")
        TM.SettmGroupBy(Me.ElreVexLabelControl2, "")
        TM.SettmHaving(Me.ElreVexLabelControl2, "")
        TM.SettmNullValue(Me.ElreVexLabelControl2, "")
        TM.SettmSelectExpression(Me.ElreVexLabelControl2, "")
        '
        'txtHolidayName
        '
        Me.txtHolidayName.Location = New System.Drawing.Point(53, 35)
        Me.txtHolidayName.Name = "txtHolidayName"
        Me.txtHolidayName.Size = New System.Drawing.Size(219, 20)
        Me.txtHolidayName.TabIndex = 2
        TM.SettmBindableProperty(Me.txtHolidayName, "")
        TM.SettmColumnName(Me.txtHolidayName, "holiday_name")
        TM.SettmDataFormatString(Me.txtHolidayName, "")
        TM.SettmDefaultValue(Me.txtHolidayName, "")
        TM.SettmGroupBy(Me.txtHolidayName, "")
        TM.SettmHaving(Me.txtHolidayName, "")
        TM.SettmNullValue(Me.txtHolidayName, "")
        TM.SettmSelectExpression(Me.txtHolidayName, "")
        TM.SettmUseInInsert(Me.txtHolidayName, True)
        TM.SettmUseInSelect(Me.txtHolidayName, True)
        TM.SettmUseInUpdate(Me.txtHolidayName, True)
        '
        'dpHolidayDate
        '
        Me.dpHolidayDate.EditValue = Nothing
        Me.dpHolidayDate.Location = New System.Drawing.Point(53, 9)
        Me.dpHolidayDate.Name = "dpHolidayDate"
        Me.dpHolidayDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dpHolidayDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dpHolidayDate.Size = New System.Drawing.Size(219, 20)
        Me.dpHolidayDate.TabIndex = 1
        TM.SettmBindableProperty(Me.dpHolidayDate, "EditValue")
        TM.SettmColumnName(Me.dpHolidayDate, "holiday_date")
        TM.SettmDataFormatString(Me.dpHolidayDate, "")
        TM.SettmDataFormatting(Me.dpHolidayDate, ObdaBex.Database.TransactionManager.DataFormatting.None)
        TM.SettmDefaultValue(Me.dpHolidayDate, "")
        TM.SettmGroupBy(Me.dpHolidayDate, "")
        TM.SettmHaving(Me.dpHolidayDate, "")
        TM.SettmNullValue(Me.dpHolidayDate, "")
        TM.SettmSelectExpression(Me.dpHolidayDate, "")
        TM.SettmUseInInsert(Me.dpHolidayDate, True)
        TM.SettmUseInSelect(Me.dpHolidayDate, True)
        TM.SettmUseInUpdate(Me.dpHolidayDate, True)
        '
        'TM
        '
        TM.Common = Nothing
        TM.DefaultValues = Nothing
        TM.PrimaryKey = "id"
        TM.PrimaryKeyFunction = Nothing
        TM.PrimaryKeyType = ObdaBex.Database.Types.DatabaseLayerDBType.Number
        TM.PrimaryKeyValue = Nothing
        TM.Query = Nothing
        TM.TableViewName = "config_holiday"
        '
        'pb_save
        '
        Me.pb_save.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_save.Image = My.Resources.Resources.save_16
        Me.pb_save.Location = New System.Drawing.Point(116, 61)
        Me.pb_save.Name = "pb_save"
        Me.pb_save.Size = New System.Drawing.Size(75, 23)
        Me.pb_save.TabIndex = 101
        Me.pb_save.Text = "Spremi"
        TM.SettmBindableProperty(Me.pb_save, "")
        TM.SettmColumnName(Me.pb_save, "")
        TM.SettmDataFormatString(Me.pb_save, "")
        TM.SettmDefaultValue(Me.pb_save, "")
        TM.SettmGroupBy(Me.pb_save, "")
        TM.SettmHaving(Me.pb_save, "")
        TM.SettmNullValue(Me.pb_save, "")
        TM.SettmSelectExpression(Me.pb_save, "")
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
        TM.SettmBindableProperty(Me.pb_cancel, "")
        TM.SettmColumnName(Me.pb_cancel, "")
        TM.SettmDataFormatString(Me.pb_cancel, "")
        TM.SettmDefaultValue(Me.pb_cancel, "")
        TM.SettmGroupBy(Me.pb_cancel, "")
        TM.SettmHaving(Me.pb_cancel, "")
        TM.SettmNullValue(Me.pb_cancel, "")
        TM.SettmSelectExpression(Me.pb_cancel, "")
        '
        'frmHoliday
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.pb_cancel
        Me.ClientSize = New System.Drawing.Size(284, 90)
        Me.Controls.Add(Me.pb_cancel)
        Me.Controls.Add(Me.pb_save)
        Me.Controls.Add(Me.dpHolidayDate)
        Me.Controls.Add(Me.txtHolidayName)
        Me.Controls.Add(Me.ElreVexLabelControl2)
        Me.Controls.Add(Me.ElreVexLabelControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmHoliday"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Praznik"
        TM.SettmBindableProperty(Me, "")
        TM.SettmColumnName(Me, "")
        TM.SettmDataFormatString(Me, "")
        TM.SettmDefaultValue(Me, "")
        TM.SettmGroupBy(Me, "")
        TM.SettmHaving(Me, "")
        TM.SettmNullValue(Me, "")
        TM.SettmSelectExpression(Me, "")
        CType(Me.txtHolidayName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dpHolidayDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dpHolidayDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ElreVexLabelControl1 As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents ElreVexLabelControl2 As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents txtHolidayName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents dpHolidayDate As DevExpress.XtraEditors.DateEdit
    Public WithEvents TM As ObdaBex.Database.TransactionManager
    Friend WithEvents pb_save As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pb_cancel As DevExpress.XtraEditors.SimpleButton
End Class
