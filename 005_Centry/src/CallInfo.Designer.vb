<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CallInfo
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.pnlPhoneNumber = New DevExpress.XtraEditors.PanelControl()
        Me.lblPhoneNumber = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.lbl_view = New DevExpress.XtraEditors.LabelControl()
        Me.lbl_Save = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.lblCallDuration = New DevExpress.XtraEditors.LabelControl()
        Me.lblCallDirection = New DevExpress.XtraEditors.LabelControl()
        Me.lblCallState = New DevExpress.XtraEditors.LabelControl()
        Me.lblCallDate = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.pb_view = New DevExpress.XtraEditors.SimpleButton()
        Me.pb_Save = New DevExpress.XtraEditors.SimpleButton()
        Me.pb_Call = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.pnlPhoneNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlPhoneNumber.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlPhoneNumber
        '
        Me.pnlPhoneNumber.Appearance.BorderColor = System.Drawing.Color.Silver
        Me.pnlPhoneNumber.Appearance.Options.UseBorderColor = True
        Me.pnlPhoneNumber.Controls.Add(Me.lblPhoneNumber)
        Me.pnlPhoneNumber.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlPhoneNumber.Location = New System.Drawing.Point(0, 0)
        Me.pnlPhoneNumber.Name = "pnlPhoneNumber"
        Me.pnlPhoneNumber.Size = New System.Drawing.Size(344, 24)
        Me.pnlPhoneNumber.TabIndex = 0
        '
        'lblPhoneNumber
        '
        Me.lblPhoneNumber.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPhoneNumber.Appearance.Options.UseFont = True
        Me.lblPhoneNumber.Location = New System.Drawing.Point(11, 5)
        Me.lblPhoneNumber.Name = "lblPhoneNumber"
        Me.lblPhoneNumber.Size = New System.Drawing.Size(81, 14)
        Me.lblPhoneNumber.TabIndex = 0
        Me.lblPhoneNumber.Text = "Phone number"
        '
        'PanelControl1
        '
        Me.PanelControl1.Appearance.BorderColor = System.Drawing.Color.Silver
        Me.PanelControl1.Appearance.Options.UseBorderColor = True
        Me.PanelControl1.Controls.Add(Me.lbl_view)
        Me.PanelControl1.Controls.Add(Me.lbl_Save)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.pb_view)
        Me.PanelControl1.Controls.Add(Me.pb_Save)
        Me.PanelControl1.Controls.Add(Me.pb_Call)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 24)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(344, 60)
        Me.PanelControl1.TabIndex = 1
        '
        'lbl_view
        '
        Me.lbl_view.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl_view.Appearance.Options.UseFont = True
        Me.lbl_view.Location = New System.Drawing.Point(275, 23)
        Me.lbl_view.Name = "lbl_view"
        Me.lbl_view.Size = New System.Drawing.Size(53, 16)
        Me.lbl_view.TabIndex = 1
        Me.lbl_view.Text = "Poslušaj"
        '
        'lbl_Save
        '
        Me.lbl_Save.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl_Save.Appearance.Options.UseFont = True
        Me.lbl_Save.Location = New System.Drawing.Point(166, 22)
        Me.lbl_Save.Name = "lbl_Save"
        Me.lbl_Save.Size = New System.Drawing.Size(44, 16)
        Me.lbl_Save.TabIndex = 1
        Me.lbl_Save.Text = "Spremi"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(61, 22)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(42, 16)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "Pozovi"
        '
        'PanelControl2
        '
        Me.PanelControl2.Appearance.BackColor = System.Drawing.Color.White
        Me.PanelControl2.Appearance.Options.UseBackColor = True
        Me.PanelControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl2.Controls.Add(Me.lblCallDuration)
        Me.PanelControl2.Controls.Add(Me.lblCallDirection)
        Me.PanelControl2.Controls.Add(Me.lblCallState)
        Me.PanelControl2.Controls.Add(Me.lblCallDate)
        Me.PanelControl2.Controls.Add(Me.LabelControl5)
        Me.PanelControl2.Controls.Add(Me.LabelControl4)
        Me.PanelControl2.Controls.Add(Me.LabelControl3)
        Me.PanelControl2.Controls.Add(Me.LabelControl2)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl2.Location = New System.Drawing.Point(0, 84)
        Me.PanelControl2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.PanelControl2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(344, 104)
        Me.PanelControl2.TabIndex = 2
        '
        'lblCallDuration
        '
        Me.lblCallDuration.Location = New System.Drawing.Point(72, 70)
        Me.lblCallDuration.Name = "lblCallDuration"
        Me.lblCallDuration.Size = New System.Drawing.Size(66, 13)
        Me.lblCallDuration.TabIndex = 7
        Me.lblCallDuration.Text = "LabelControl9"
        '
        'lblCallDirection
        '
        Me.lblCallDirection.Location = New System.Drawing.Point(72, 50)
        Me.lblCallDirection.Name = "lblCallDirection"
        Me.lblCallDirection.Size = New System.Drawing.Size(66, 13)
        Me.lblCallDirection.TabIndex = 6
        Me.lblCallDirection.Text = "LabelControl8"
        '
        'lblCallState
        '
        Me.lblCallState.Location = New System.Drawing.Point(72, 30)
        Me.lblCallState.Name = "lblCallState"
        Me.lblCallState.Size = New System.Drawing.Size(66, 13)
        Me.lblCallState.TabIndex = 5
        Me.lblCallState.Text = "LabelControl7"
        '
        'lblCallDate
        '
        Me.lblCallDate.Location = New System.Drawing.Point(72, 10)
        Me.lblCallDate.Name = "lblCallDate"
        Me.lblCallDate.Size = New System.Drawing.Size(66, 13)
        Me.lblCallDate.TabIndex = 4
        Me.lblCallDate.Text = "LabelControl6"
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(11, 70)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(44, 13)
        Me.LabelControl5.TabIndex = 3
        Me.LabelControl5.Text = "Trajanje:"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(11, 50)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(31, 13)
        Me.LabelControl4.TabIndex = 2
        Me.LabelControl4.Text = "Smjer:"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(11, 30)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(35, 13)
        Me.LabelControl3.TabIndex = 1
        Me.LabelControl3.Text = "Status:"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(11, 10)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(35, 13)
        Me.LabelControl2.TabIndex = 0
        Me.LabelControl2.Text = "Datum:"
        '
        'pb_view
        '
        Me.pb_view.AllowFocus = False
        Me.pb_view.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_view.ImageOptions.Image = My.Resources.Resources.announcement_32x32
        Me.pb_view.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.pb_view.Location = New System.Drawing.Point(225, 8)
        Me.pb_view.Name = "pb_view"
        Me.pb_view.Size = New System.Drawing.Size(44, 47)
        Me.pb_view.TabIndex = 0
        '
        'pb_Save
        '
        Me.pb_Save.AllowFocus = False
        Me.pb_Save.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_Save.ImageOptions.Image = My.Resources.Resources.next_32x32
        Me.pb_Save.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.pb_Save.Location = New System.Drawing.Point(116, 7)
        Me.pb_Save.Name = "pb_Save"
        Me.pb_Save.Size = New System.Drawing.Size(44, 47)
        Me.pb_Save.TabIndex = 0
        '
        'pb_Call
        '
        Me.pb_Call.AllowFocus = False
        Me.pb_Call.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_Call.ImageOptions.Image = My.Resources.Resources.phone_call_32
        Me.pb_Call.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.pb_Call.Location = New System.Drawing.Point(11, 7)
        Me.pb_Call.Name = "pb_Call"
        Me.pb_Call.Size = New System.Drawing.Size(44, 47)
        Me.pb_Call.TabIndex = 0
        '
        'CallInfo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.pnlPhoneNumber)
        Me.Name = "CallInfo"
        Me.Size = New System.Drawing.Size(344, 188)
        CType(Me.pnlPhoneNumber, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlPhoneNumber.ResumeLayout(False)
        Me.pnlPhoneNumber.PerformLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlPhoneNumber As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lblPhoneNumber As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pb_Call As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lblCallDuration As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblCallDirection As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblCallState As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblCallDate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbl_Save As DevExpress.XtraEditors.LabelControl
    Friend WithEvents pb_Save As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lbl_view As DevExpress.XtraEditors.LabelControl
    Friend WithEvents pb_view As DevExpress.XtraEditors.SimpleButton
End Class
