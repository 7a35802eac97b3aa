<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmDocumentDelay
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.optDelay = New ObdaBex.Workspace.ElreVexRadioGroup()
        Me.PanelTimeDelay = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.ElreVexLabelControl3 = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.ElreVexLabelControl2 = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.ElreVexLabelControl1 = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.DelayDay = New ObdaBex.Workspace.ElreVexCalcEdit()
        Me.DelayHour = New ObdaBex.Workspace.ElreVexCalcEdit()
        Me.DelayMinute = New ObdaBex.Workspace.ElreVexCalcEdit()
        Me.PanelDateDelay = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.DelayDate = New ObdaBex.Workspace.ElreVexDateEdit()
        Me.pb_izlaz = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_spremi = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.LabelCaption = New DevExpress.XtraEditors.LabelControl()
        CType(Me.optDelay.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelTimeDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelTimeDelay.SuspendLayout()
        CType(Me.DelayDay.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DelayHour.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DelayMinute.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelDateDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelDateDelay.SuspendLayout()
        CType(Me.DelayDate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DelayDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'optDelay
        '
        Me.optDelay.Location = New System.Drawing.Point(12, 12)
        Me.optDelay.Name = "optDelay"
        Me.optDelay.Properties.AllowFocused = False
        Me.optDelay.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.optDelay.Properties.Appearance.Options.UseFont = True
        Me.optDelay.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("T", "Vremenski pomak"), New DevExpress.XtraEditors.Controls.RadioGroupItem("D", "Na određeni datum")})
        Me.optDelay.Size = New System.Drawing.Size(441, 25)
        Me.optDelay.TabIndex = 0
        '
        'PanelTimeDelay
        '
        Me.PanelTimeDelay.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelTimeDelay.Controls.Add(Me.ElreVexLabelControl3)
        Me.PanelTimeDelay.Controls.Add(Me.ElreVexLabelControl2)
        Me.PanelTimeDelay.Controls.Add(Me.ElreVexLabelControl1)
        Me.PanelTimeDelay.Controls.Add(Me.DelayDay)
        Me.PanelTimeDelay.Controls.Add(Me.DelayHour)
        Me.PanelTimeDelay.Controls.Add(Me.DelayMinute)
        Me.PanelTimeDelay.Location = New System.Drawing.Point(12, 67)
        Me.PanelTimeDelay.Name = "PanelTimeDelay"
        Me.PanelTimeDelay.Size = New System.Drawing.Size(441, 34)
        Me.PanelTimeDelay.TabIndex = 1
        Me.PanelTimeDelay.Visible = False
        '
        'ElreVexLabelControl3
        '
        Me.ElreVexLabelControl3.Location = New System.Drawing.Point(353, 10)
        Me.ElreVexLabelControl3.Name = "ElreVexLabelControl3"
        Me.ElreVexLabelControl3.Size = New System.Drawing.Size(24, 13)
        Me.ElreVexLabelControl3.TabIndex = 1
        Me.ElreVexLabelControl3.Text = "dana"
        '
        'ElreVexLabelControl2
        '
        Me.ElreVexLabelControl2.Location = New System.Drawing.Point(249, 10)
        Me.ElreVexLabelControl2.Name = "ElreVexLabelControl2"
        Me.ElreVexLabelControl2.Size = New System.Drawing.Size(17, 13)
        Me.ElreVexLabelControl2.TabIndex = 1
        Me.ElreVexLabelControl2.Text = "sati"
        '
        'ElreVexLabelControl1
        '
        Me.ElreVexLabelControl1.Location = New System.Drawing.Point(130, 10)
        Me.ElreVexLabelControl1.Name = "ElreVexLabelControl1"
        Me.ElreVexLabelControl1.Size = New System.Drawing.Size(32, 13)
        Me.ElreVexLabelControl1.TabIndex = 1
        Me.ElreVexLabelControl1.Text = "minuta"
        '
        'DelayDay
        '
        Me.DelayDay.EnterMoveNextControl = True
        Me.DelayDay.Location = New System.Drawing.Point(272, 5)
        Me.DelayDay.Name = "DelayDay"
        Me.DelayDay.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DelayDay.Properties.Appearance.Options.UseFont = True
        Me.DelayDay.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DelayDay.Properties.DisplayFormat.FormatString = "d0"
        Me.DelayDay.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.DelayDay.Properties.EditFormat.FormatString = "d0"
        Me.DelayDay.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.DelayDay.Properties.Mask.EditMask = "d0"
        Me.DelayDay.Properties.Precision = 0
        Me.DelayDay.Size = New System.Drawing.Size(75, 22)
        Me.DelayDay.TabIndex = 4
        '
        'DelayHour
        '
        Me.DelayHour.EnterMoveNextControl = True
        Me.DelayHour.Location = New System.Drawing.Point(168, 5)
        Me.DelayHour.Name = "DelayHour"
        Me.DelayHour.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DelayHour.Properties.Appearance.Options.UseFont = True
        Me.DelayHour.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DelayHour.Properties.DisplayFormat.FormatString = "d0"
        Me.DelayHour.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.DelayHour.Properties.EditFormat.FormatString = "d0"
        Me.DelayHour.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.DelayHour.Properties.Mask.EditMask = "d0"
        Me.DelayHour.Properties.Precision = 0
        Me.DelayHour.Size = New System.Drawing.Size(75, 22)
        Me.DelayHour.TabIndex = 3
        '
        'DelayMinute
        '
        Me.DelayMinute.EnterMoveNextControl = True
        Me.DelayMinute.Location = New System.Drawing.Point(49, 5)
        Me.DelayMinute.Name = "DelayMinute"
        Me.DelayMinute.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DelayMinute.Properties.Appearance.Options.UseFont = True
        Me.DelayMinute.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DelayMinute.Properties.DisplayFormat.FormatString = "d0"
        Me.DelayMinute.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.DelayMinute.Properties.EditFormat.FormatString = "d0"
        Me.DelayMinute.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.DelayMinute.Properties.Mask.EditMask = "d0"
        Me.DelayMinute.Properties.Precision = 0
        Me.DelayMinute.Size = New System.Drawing.Size(75, 22)
        Me.DelayMinute.TabIndex = 2
        '
        'PanelDateDelay
        '
        Me.PanelDateDelay.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelDateDelay.Controls.Add(Me.DelayDate)
        Me.PanelDateDelay.Location = New System.Drawing.Point(12, 107)
        Me.PanelDateDelay.Name = "PanelDateDelay"
        Me.PanelDateDelay.Size = New System.Drawing.Size(441, 33)
        Me.PanelDateDelay.TabIndex = 10
        Me.PanelDateDelay.Visible = False
        '
        'DelayDate
        '
        Me.DelayDate.ElreVexDateType = ObdaBex.Workspace.Enumerators.ElreVexDateFormatType.DateAndShortTime
        Me.DelayDate.EditValue = Nothing
        Me.DelayDate.EnterMoveNextControl = True
        Me.DelayDate.Location = New System.Drawing.Point(108, 5)
        Me.DelayDate.Name = "DelayDate"
        Me.DelayDate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DelayDate.Properties.Appearance.Options.UseFont = True
        Me.DelayDate.Properties.Appearance.Options.UseTextOptions = True
        Me.DelayDate.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.DelayDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DelayDate.Properties.Mask.EditMask = "g"
        Me.DelayDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.DelayDate.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.DelayDate.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.DelayDate.Size = New System.Drawing.Size(213, 22)
        Me.DelayDate.TabIndex = 11
        '
        'pb_izlaz
        '
        Me.pb_izlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_izlaz.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_izlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.pb_izlaz.Image = My.Resources.Resources.exit_16
        Me.pb_izlaz.Location = New System.Drawing.Point(378, 158)
        Me.pb_izlaz.Name = "pb_izlaz"
        Me.pb_izlaz.Size = New System.Drawing.Size(75, 23)
        Me.pb_izlaz.TabIndex = 103
        Me.pb_izlaz.Text = "Izlaz"
        '
        'pb_spremi
        '
        Me.pb_spremi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_spremi.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_spremi.Image = My.Resources.Resources.save_16
        Me.pb_spremi.Location = New System.Drawing.Point(260, 158)
        Me.pb_spremi.Name = "pb_spremi"
        Me.pb_spremi.Size = New System.Drawing.Size(112, 23)
        Me.pb_spremi.TabIndex = 102
        Me.pb_spremi.Text = "Izvrši pomak"
        '
        'LabelCaption
        '
        Me.LabelCaption.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelCaption.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelCaption.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelCaption.LineLocation = DevExpress.XtraEditors.LineLocation.Bottom
        Me.LabelCaption.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Horizontal
        Me.LabelCaption.LineVisible = True
        Me.LabelCaption.Location = New System.Drawing.Point(12, 43)
        Me.LabelCaption.Name = "LabelCaption"
        Me.LabelCaption.Size = New System.Drawing.Size(441, 18)
        Me.LabelCaption.TabIndex = 327
        Me.LabelCaption.Text = "Izvršite vremenski pomak"
        '
        'frmDocumentDelay
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.pb_izlaz
        Me.ClientSize = New System.Drawing.Size(465, 193)
        Me.Controls.Add(Me.LabelCaption)
        Me.Controls.Add(Me.pb_izlaz)
        Me.Controls.Add(Me.pb_spremi)
        Me.Controls.Add(Me.PanelDateDelay)
        Me.Controls.Add(Me.PanelTimeDelay)
        Me.Controls.Add(Me.optDelay)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDocumentDelay"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Pomak vremena"
        CType(Me.optDelay.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelTimeDelay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelTimeDelay.ResumeLayout(False)
        Me.PanelTimeDelay.PerformLayout()
        CType(Me.DelayDay.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DelayHour.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DelayMinute.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelDateDelay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelDateDelay.ResumeLayout(False)
        CType(Me.DelayDate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DelayDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents optDelay As ObdaBex.Workspace.ElreVexRadioGroup
    Friend WithEvents PanelTimeDelay As ObdaBex.Workspace.ElreVexPanelControl
    Friend WithEvents PanelDateDelay As ObdaBex.Workspace.ElreVexPanelControl
    Friend WithEvents pb_izlaz As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_spremi As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents ElreVexLabelControl3 As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents ElreVexLabelControl2 As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents ElreVexLabelControl1 As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents DelayDay As ObdaBex.Workspace.ElreVexCalcEdit
    Friend WithEvents DelayHour As ObdaBex.Workspace.ElreVexCalcEdit
    Friend WithEvents DelayMinute As ObdaBex.Workspace.ElreVexCalcEdit
    Friend WithEvents DelayDate As ObdaBex.Workspace.ElreVexDateEdit
    Friend WithEvents LabelCaption As DevExpress.XtraEditors.LabelControl
End Class
