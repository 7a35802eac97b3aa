<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class VoIPSoftPhoneStatusMonitorControl
	Inherits DevExpress.XtraEditors.XtraUserControl

	'XtraUserControl overrides dispose to clean up the component list.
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
		Me.MainPanel = New ObdaBex.Workspace.ElreVexPanelControl()
		Me.CurrentCallPanel = New System.Windows.Forms.Panel()
		Me.lblCallDurationInfo = New ObdaBex.Workspace.ElreVexLabelControl()
		Me.lblCallTypeInfo = New ObdaBex.Workspace.ElreVexLabelControl()
		Me.lblCallInfo = New ObdaBex.Workspace.ElreVexLabelControl()
		Me.lblStatusInfo = New ObdaBex.Workspace.ElreVexLabelControl()
		Me.SeparatorControl1 = New DevExpress.XtraEditors.SeparatorControl()
		Me.PanelFlags = New ObdaBex.Workspace.ElreVexPanelControl()
		Me.lblPhoneLineInfo = New ObdaBex.Workspace.ElreVexLabelControl()
		Me.InfoMute = New ObdaBex.Workspace.ElreVexLabelControl()
		Me.InfoRec = New ObdaBex.Workspace.ElreVexLabelControl()
		Me.InfoDND = New ObdaBex.Workspace.ElreVexLabelControl()
		CType(Me.MainPanel, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.MainPanel.SuspendLayout()
		Me.CurrentCallPanel.SuspendLayout()
		CType(Me.SeparatorControl1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.PanelFlags, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.PanelFlags.SuspendLayout()
		Me.SuspendLayout()
		'
		'MainPanel
		'
		Me.MainPanel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
		Me.MainPanel.Controls.Add(Me.CurrentCallPanel)
		Me.MainPanel.Controls.Add(Me.SeparatorControl1)
		Me.MainPanel.Controls.Add(Me.PanelFlags)
		Me.MainPanel.Dock = System.Windows.Forms.DockStyle.Fill
		Me.MainPanel.Location = New System.Drawing.Point(0, 0)
		Me.MainPanel.Name = "MainPanel"
		Me.MainPanel.Size = New System.Drawing.Size(303, 212)
		Me.MainPanel.TabIndex = 2
		'
		'CurrentCallPanel
		'
		Me.CurrentCallPanel.Controls.Add(Me.lblCallDurationInfo)
		Me.CurrentCallPanel.Controls.Add(Me.lblCallTypeInfo)
		Me.CurrentCallPanel.Controls.Add(Me.lblCallInfo)
		Me.CurrentCallPanel.Controls.Add(Me.lblStatusInfo)
		Me.CurrentCallPanel.Dock = System.Windows.Forms.DockStyle.Top
		Me.CurrentCallPanel.Location = New System.Drawing.Point(0, 30)
		Me.CurrentCallPanel.Name = "CurrentCallPanel"
		Me.CurrentCallPanel.Padding = New System.Windows.Forms.Padding(5, 0, 5, 0)
		Me.CurrentCallPanel.Size = New System.Drawing.Size(303, 75)
		Me.CurrentCallPanel.TabIndex = 7
		'
		'lblCallDurationInfo
		'
		Me.lblCallDurationInfo.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.lblCallDurationInfo.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
		Me.lblCallDurationInfo.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
		Me.lblCallDurationInfo.Dock = System.Windows.Forms.DockStyle.Top
		Me.lblCallDurationInfo.LineColor = System.Drawing.Color.Silver
		Me.lblCallDurationInfo.LineLocation = DevExpress.XtraEditors.LineLocation.Bottom
		Me.lblCallDurationInfo.Location = New System.Drawing.Point(5, 48)
		Me.lblCallDurationInfo.Name = "lblCallDurationInfo"
		Me.lblCallDurationInfo.Size = New System.Drawing.Size(293, 16)
		Me.lblCallDurationInfo.TabIndex = 2
		Me.lblCallDurationInfo.Text = "DurationInfo"
		'
		'lblCallTypeInfo
		'
		Me.lblCallTypeInfo.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.lblCallTypeInfo.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
		Me.lblCallTypeInfo.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
		Me.lblCallTypeInfo.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
		Me.lblCallTypeInfo.Dock = System.Windows.Forms.DockStyle.Top
		Me.lblCallTypeInfo.LineColor = System.Drawing.Color.Silver
		Me.lblCallTypeInfo.LineLocation = DevExpress.XtraEditors.LineLocation.Bottom
		Me.lblCallTypeInfo.Location = New System.Drawing.Point(5, 32)
		Me.lblCallTypeInfo.Name = "lblCallTypeInfo"
		Me.lblCallTypeInfo.Size = New System.Drawing.Size(293, 16)
		Me.lblCallTypeInfo.TabIndex = 1
		Me.lblCallTypeInfo.Text = "CallType"
		'
		'lblCallInfo
		'
		Me.lblCallInfo.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.lblCallInfo.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
		Me.lblCallInfo.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
		Me.lblCallInfo.ElreVexCopyMenuVisible = True
		Me.lblCallInfo.Dock = System.Windows.Forms.DockStyle.Top
		Me.lblCallInfo.LineColor = System.Drawing.Color.Silver
		Me.lblCallInfo.LineLocation = DevExpress.XtraEditors.LineLocation.Bottom
		Me.lblCallInfo.Location = New System.Drawing.Point(5, 16)
		Me.lblCallInfo.Name = "lblCallInfo"
		Me.lblCallInfo.Size = New System.Drawing.Size(293, 16)
		Me.lblCallInfo.TabIndex = 1
		Me.lblCallInfo.Text = "CallInfo"
		'
		'lblStatusInfo
		'
		Me.lblStatusInfo.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.lblStatusInfo.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
		Me.lblStatusInfo.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
		Me.lblStatusInfo.Dock = System.Windows.Forms.DockStyle.Top
		Me.lblStatusInfo.LineColor = System.Drawing.Color.Silver
		Me.lblStatusInfo.LineLocation = DevExpress.XtraEditors.LineLocation.Bottom
		Me.lblStatusInfo.Location = New System.Drawing.Point(5, 0)
		Me.lblStatusInfo.Name = "lblStatusInfo"
		Me.lblStatusInfo.Size = New System.Drawing.Size(293, 16)
		Me.lblStatusInfo.TabIndex = 0
		Me.lblStatusInfo.Text = "StatusInfo"
		'
		'SeparatorControl1
		'
		Me.SeparatorControl1.Dock = System.Windows.Forms.DockStyle.Top
		Me.SeparatorControl1.Location = New System.Drawing.Point(0, 20)
		Me.SeparatorControl1.Name = "SeparatorControl1"
		Me.SeparatorControl1.Padding = New System.Windows.Forms.Padding(0)
		Me.SeparatorControl1.Size = New System.Drawing.Size(303, 10)
		Me.SeparatorControl1.TabIndex = 6
		'
		'PanelFlags
		'
		Me.PanelFlags.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
		Me.PanelFlags.Controls.Add(Me.lblPhoneLineInfo)
		Me.PanelFlags.Controls.Add(Me.InfoMute)
		Me.PanelFlags.Controls.Add(Me.InfoRec)
		Me.PanelFlags.Controls.Add(Me.InfoDND)
		Me.PanelFlags.Dock = System.Windows.Forms.DockStyle.Top
		Me.PanelFlags.Location = New System.Drawing.Point(0, 0)
		Me.PanelFlags.Name = "PanelFlags"
		Me.PanelFlags.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
		Me.PanelFlags.Size = New System.Drawing.Size(303, 20)
		Me.PanelFlags.TabIndex = 5
		'
		'lblPhoneLineInfo
		'
		Me.lblPhoneLineInfo.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.lblPhoneLineInfo.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
		Me.lblPhoneLineInfo.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.EllipsisCharacter
		Me.lblPhoneLineInfo.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
		Me.lblPhoneLineInfo.Dock = System.Windows.Forms.DockStyle.Fill
		Me.lblPhoneLineInfo.LineColor = System.Drawing.Color.Silver
		Me.lblPhoneLineInfo.LineLocation = DevExpress.XtraEditors.LineLocation.Bottom
		Me.lblPhoneLineInfo.Location = New System.Drawing.Point(83, 0)
		Me.lblPhoneLineInfo.Name = "lblPhoneLineInfo"
		Me.lblPhoneLineInfo.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
		Me.lblPhoneLineInfo.Size = New System.Drawing.Size(220, 20)
		Me.lblPhoneLineInfo.TabIndex = 1
		Me.lblPhoneLineInfo.Text = "PhoneLineInfo"
		'
		'InfoMute
		'
		Me.InfoMute.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		Me.InfoMute.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
		Me.InfoMute.Dock = System.Windows.Forms.DockStyle.Left
		Me.InfoMute.Location = New System.Drawing.Point(57, 0)
		Me.InfoMute.Name = "InfoMute"
		Me.InfoMute.Size = New System.Drawing.Size(26, 20)
		Me.InfoMute.TabIndex = 6
		Me.InfoMute.Text = "MUT"
		'
		'InfoRec
		'
		Me.InfoRec.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		Me.InfoRec.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
		Me.InfoRec.Dock = System.Windows.Forms.DockStyle.Left
		Me.InfoRec.Location = New System.Drawing.Point(31, 0)
		Me.InfoRec.Name = "InfoRec"
		Me.InfoRec.Size = New System.Drawing.Size(26, 20)
		Me.InfoRec.TabIndex = 5
		Me.InfoRec.Text = "REC"
		'
		'InfoDND
		'
		Me.InfoDND.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		Me.InfoDND.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
		Me.InfoDND.Dock = System.Windows.Forms.DockStyle.Left
		Me.InfoDND.Location = New System.Drawing.Point(5, 0)
		Me.InfoDND.Name = "InfoDND"
		Me.InfoDND.Size = New System.Drawing.Size(26, 20)
		Me.InfoDND.TabIndex = 4
		Me.InfoDND.Text = "DND"
		'
		'VoIPSoftPhoneStatusMonitorControl
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.Controls.Add(Me.MainPanel)
		Me.Name = "VoIPSoftPhoneStatusMonitorControl"
		Me.Size = New System.Drawing.Size(303, 212)
		CType(Me.MainPanel, System.ComponentModel.ISupportInitialize).EndInit()
		Me.MainPanel.ResumeLayout(False)
		Me.CurrentCallPanel.ResumeLayout(False)
		CType(Me.SeparatorControl1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.PanelFlags, System.ComponentModel.ISupportInitialize).EndInit()
		Me.PanelFlags.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub

	Friend WithEvents lblStatusInfo As Workspace.ElreVexLabelControl
	Friend WithEvents lblCallTypeInfo As Workspace.ElreVexLabelControl
	Friend WithEvents MainPanel As Workspace.ElreVexPanelControl
	Friend WithEvents lblCallDurationInfo As Workspace.ElreVexLabelControl
	Friend WithEvents lblPhoneLineInfo As Workspace.ElreVexLabelControl
	Friend WithEvents lblCallInfo As Workspace.ElreVexLabelControl
	Friend WithEvents PanelFlags As Workspace.ElreVexPanelControl
	Friend WithEvents InfoDND As Workspace.ElreVexLabelControl
	Friend WithEvents InfoMute As Workspace.ElreVexLabelControl
	Friend WithEvents InfoRec As Workspace.ElreVexLabelControl
	Friend WithEvents SeparatorControl1 As DevExpress.XtraEditors.SeparatorControl
	Friend WithEvents CurrentCallPanel As Panel
End Class
