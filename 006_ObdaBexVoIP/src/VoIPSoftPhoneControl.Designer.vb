<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VoIPSoftPhoneControl
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.ElreVexGroupControl2 = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.MicrophoneMute = New ObdaBex.Workspace.ElreVexCheckEdit()
        Me.MicrophoneVolume = New DevExpress.XtraEditors.TrackBarControl()
        Me.ElreVexGroupControl1 = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.AudioMute = New ObdaBex.Workspace.ElreVexCheckEdit()
        Me.AudioVolume = New DevExpress.XtraEditors.TrackBarControl()
        Me.BM = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_call = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_transfer = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_hold = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_record = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_settings = New ObdaBex.Workspace.ElreVexDropDownButton()
        Me.PopupSettings = New DevExpress.XtraBars.PopupControlContainer(Me.components)
        Me.pb_do_not_disturb = New ObdaBex.Workspace.ElreVexCheckButton()
        Me.pb_hangup = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        CType(Me.ElreVexGroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexGroupControl2.SuspendLayout()
        CType(Me.MicrophoneMute.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MicrophoneVolume, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MicrophoneVolume.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexGroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexGroupControl1.SuspendLayout()
        CType(Me.AudioMute.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AudioVolume, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AudioVolume.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupSettings, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PopupSettings.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ElreVexGroupControl2
        '
        Me.ElreVexGroupControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ElreVexGroupControl2.Controls.Add(Me.MicrophoneMute)
        Me.ElreVexGroupControl2.Controls.Add(Me.MicrophoneVolume)
        Me.ElreVexGroupControl2.Location = New System.Drawing.Point(3, 81)
        Me.ElreVexGroupControl2.Name = "ElreVexGroupControl2"
        Me.ElreVexGroupControl2.Size = New System.Drawing.Size(413, 76)
        Me.ElreVexGroupControl2.TabIndex = 1
        Me.ElreVexGroupControl2.Text = "Microphone volume control"
        '
        'MicrophoneMute
        '
        Me.MicrophoneMute.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MicrophoneMute.Location = New System.Drawing.Point(338, 24)
        Me.MicrophoneMute.Name = "MicrophoneMute"
        Me.MicrophoneMute.Properties.Caption = "Mute"
        Me.MicrophoneMute.Size = New System.Drawing.Size(68, 20)
        Me.MicrophoneMute.TabIndex = 2
        '
        'MicrophoneVolume
        '
        Me.MicrophoneVolume.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MicrophoneVolume.EditValue = Nothing
        Me.MicrophoneVolume.Location = New System.Drawing.Point(5, 24)
        Me.MicrophoneVolume.Name = "MicrophoneVolume"
        Me.MicrophoneVolume.Properties.LabelAppearance.Options.UseTextOptions = True
        Me.MicrophoneVolume.Properties.LabelAppearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.MicrophoneVolume.Properties.Maximum = 100
        Me.MicrophoneVolume.Properties.TickStyle = System.Windows.Forms.TickStyle.None
        Me.MicrophoneVolume.Size = New System.Drawing.Size(327, 45)
        Me.MicrophoneVolume.TabIndex = 0
        '
        'ElreVexGroupControl1
        '
        Me.ElreVexGroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ElreVexGroupControl1.Controls.Add(Me.AudioMute)
        Me.ElreVexGroupControl1.Controls.Add(Me.AudioVolume)
        Me.ElreVexGroupControl1.Location = New System.Drawing.Point(3, 3)
        Me.ElreVexGroupControl1.Name = "ElreVexGroupControl1"
        Me.ElreVexGroupControl1.Size = New System.Drawing.Size(413, 76)
        Me.ElreVexGroupControl1.TabIndex = 1
        Me.ElreVexGroupControl1.Text = "Speaker volume control"
        '
        'AudioMute
        '
        Me.AudioMute.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AudioMute.Location = New System.Drawing.Point(340, 24)
        Me.AudioMute.Name = "AudioMute"
        Me.AudioMute.Properties.Caption = "Mute"
        Me.AudioMute.Size = New System.Drawing.Size(66, 20)
        Me.AudioMute.TabIndex = 2
        '
        'AudioVolume
        '
        Me.AudioVolume.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AudioVolume.EditValue = Nothing
        Me.AudioVolume.Location = New System.Drawing.Point(5, 24)
        Me.AudioVolume.Name = "AudioVolume"
        Me.AudioVolume.Properties.LabelAppearance.Options.UseTextOptions = True
        Me.AudioVolume.Properties.LabelAppearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.AudioVolume.Properties.Maximum = 100
        Me.AudioVolume.Properties.TickStyle = System.Windows.Forms.TickStyle.None
        Me.AudioVolume.Size = New System.Drawing.Size(327, 45)
        Me.AudioVolume.TabIndex = 0
        '
        'BM
        '
        Me.BM.DockControls.Add(Me.barDockControlTop)
        Me.BM.DockControls.Add(Me.barDockControlBottom)
        Me.BM.DockControls.Add(Me.barDockControlLeft)
        Me.BM.DockControls.Add(Me.barDockControlRight)
        Me.BM.Form = Me
        Me.BM.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2})
        Me.BM.MaxItemId = 2
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BM
        Me.barDockControlTop.Size = New System.Drawing.Size(436, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 223)
        Me.barDockControlBottom.Manager = Me.BM
        Me.barDockControlBottom.Size = New System.Drawing.Size(436, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BM
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 223)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(436, 0)
        Me.barDockControlRight.Manager = Me.BM
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 223)
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "cvbcvbcvbc"
        Me.BarButtonItem1.Id = 0
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "bbbbbbbbbbbbbb"
        Me.BarButtonItem2.Id = 1
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'pb_call
        '
        Me.pb_call.AllowFocus = False
        Me.pb_call.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_call.ImageOptions.Image = My.Resources.Resources.phone_call_32
        Me.pb_call.Location = New System.Drawing.Point(0, 0)
        Me.pb_call.Margin = New System.Windows.Forms.Padding(0)
        Me.pb_call.Name = "pb_call"
        Me.pb_call.Size = New System.Drawing.Size(40, 40)
        Me.pb_call.TabIndex = 128
        Me.pb_call.ToolTip = "Pozovi/odgovori"
        '
        'pb_transfer
        '
        Me.pb_transfer.AllowFocus = False
        Me.pb_transfer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_transfer.ImageOptions.Image = My.Resources.Resources.phone_transfer_32
        Me.pb_transfer.Location = New System.Drawing.Point(80, 0)
        Me.pb_transfer.Margin = New System.Windows.Forms.Padding(0)
        Me.pb_transfer.Name = "pb_transfer"
        Me.pb_transfer.Size = New System.Drawing.Size(40, 40)
        Me.pb_transfer.TabIndex = 128
        Me.pb_transfer.ToolTip = "Prosljedi poziv"
        '
        'pb_hold
        '
        Me.pb_hold.AllowFocus = False
        Me.pb_hold.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_hold.ImageOptions.Image = My.Resources.Resources.phone_call_mute_32
        Me.pb_hold.Location = New System.Drawing.Point(120, 0)
        Me.pb_hold.Margin = New System.Windows.Forms.Padding(0)
        Me.pb_hold.Name = "pb_hold"
        Me.pb_hold.Size = New System.Drawing.Size(40, 40)
        Me.pb_hold.TabIndex = 128
        Me.pb_hold.ToolTip = "Stavi na čekanje"
        '
        'pb_record
        '
        Me.pb_record.AllowFocus = False
        Me.pb_record.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_record.ImageOptions.Image = My.Resources.Resources.phone_record_32
        Me.pb_record.Location = New System.Drawing.Point(160, 0)
        Me.pb_record.Margin = New System.Windows.Forms.Padding(0)
        Me.pb_record.Name = "pb_record"
        Me.pb_record.Size = New System.Drawing.Size(40, 40)
        Me.pb_record.TabIndex = 128
        Me.pb_record.ToolTip = "Snimanje poziva"
        '
        'pb_settings
        '
        Me.pb_settings.AllowFocus = False
        Me.pb_settings.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_settings.DropDownArrowStyle = DevExpress.XtraEditors.DropDownArrowStyle.Show
        Me.pb_settings.DropDownControl = Me.PopupSettings
        Me.pb_settings.ImageOptions.Image = My.Resources.Resources.phone_settings_32
        Me.pb_settings.Location = New System.Drawing.Point(240, 0)
        Me.pb_settings.Margin = New System.Windows.Forms.Padding(0)
        Me.pb_settings.Name = "pb_settings"
        Me.pb_settings.Size = New System.Drawing.Size(40, 40)
        Me.pb_settings.TabIndex = 129
        Me.pb_settings.ToolTip = "Postavke"
        '
        'PopupSettings
        '
        Me.PopupSettings.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PopupSettings.Controls.Add(Me.ElreVexGroupControl2)
        Me.PopupSettings.Controls.Add(Me.ElreVexGroupControl1)
        Me.PopupSettings.Location = New System.Drawing.Point(3, 50)
        Me.PopupSettings.Manager = Me.BM
        Me.PopupSettings.Name = "PopupSettings"
        Me.PopupSettings.Size = New System.Drawing.Size(421, 162)
        Me.PopupSettings.TabIndex = 136
        Me.PopupSettings.Visible = False
        '
        'pb_do_not_disturb
        '
        Me.pb_do_not_disturb.AllowFocus = False
        Me.pb_do_not_disturb.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_do_not_disturb.ImageOptions.Image = My.Resources.Resources.phone_dnd_32
        Me.pb_do_not_disturb.Location = New System.Drawing.Point(200, 0)
        Me.pb_do_not_disturb.Margin = New System.Windows.Forms.Padding(0)
        Me.pb_do_not_disturb.Name = "pb_do_not_disturb"
        Me.pb_do_not_disturb.Size = New System.Drawing.Size(40, 40)
        Me.pb_do_not_disturb.TabIndex = 131
        Me.pb_do_not_disturb.Text = "DND"
        Me.pb_do_not_disturb.ToolTip = "Ne smetaj"
        '
        'pb_hangup
        '
        Me.pb_hangup.AllowFocus = False
        Me.pb_hangup.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_hangup.ImageOptions.Image = My.Resources.Resources.phone_cancel_32
        Me.pb_hangup.Location = New System.Drawing.Point(40, 0)
        Me.pb_hangup.Margin = New System.Windows.Forms.Padding(0)
        Me.pb_hangup.Name = "pb_hangup"
        Me.pb_hangup.Size = New System.Drawing.Size(40, 40)
        Me.pb_hangup.TabIndex = 130
        Me.pb_hangup.ToolTip = "Završi poziv"
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.AutoSize = True
        Me.FlowLayoutPanel1.Controls.Add(Me.pb_call)
        Me.FlowLayoutPanel1.Controls.Add(Me.pb_hangup)
        Me.FlowLayoutPanel1.Controls.Add(Me.pb_transfer)
        Me.FlowLayoutPanel1.Controls.Add(Me.pb_hold)
        Me.FlowLayoutPanel1.Controls.Add(Me.pb_record)
        Me.FlowLayoutPanel1.Controls.Add(Me.pb_do_not_disturb)
        Me.FlowLayoutPanel1.Controls.Add(Me.pb_settings)
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(436, 40)
        Me.FlowLayoutPanel1.TabIndex = 141
        '
        'VoIPSoftPhoneControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Controls.Add(Me.PopupSettings)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "VoIPSoftPhoneControl"
        Me.Size = New System.Drawing.Size(436, 223)
        CType(Me.ElreVexGroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexGroupControl2.ResumeLayout(False)
        Me.ElreVexGroupControl2.PerformLayout()
        CType(Me.MicrophoneMute.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MicrophoneVolume.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MicrophoneVolume, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexGroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexGroupControl1.ResumeLayout(False)
        Me.ElreVexGroupControl1.PerformLayout()
        CType(Me.AudioMute.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AudioVolume.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AudioVolume, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupSettings, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PopupSettings.ResumeLayout(False)
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ElreVexGroupControl2 As Workspace.ElreVexGroupControl
    Friend WithEvents MicrophoneMute As Workspace.ElreVexCheckEdit
    Friend WithEvents MicrophoneVolume As DevExpress.XtraEditors.TrackBarControl
    Friend WithEvents ElreVexGroupControl1 As Workspace.ElreVexGroupControl
    Friend WithEvents AudioMute As Workspace.ElreVexCheckEdit
    Friend WithEvents AudioVolume As DevExpress.XtraEditors.TrackBarControl
    Friend WithEvents pb_call As Workspace.ElreVexSimpleButton
    Friend WithEvents pb_transfer As Workspace.ElreVexSimpleButton
    Friend WithEvents pb_hold As Workspace.ElreVexSimpleButton
    Friend WithEvents pb_record As Workspace.ElreVexSimpleButton
    Friend WithEvents pb_settings As Workspace.ElreVexDropDownButton
    Friend WithEvents BM As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PopupSettings As DevExpress.XtraBars.PopupControlContainer
    Friend WithEvents pb_hangup As Workspace.ElreVexSimpleButton
    Friend WithEvents pb_do_not_disturb As Workspace.ElreVexCheckButton
    Friend WithEvents FlowLayoutPanel1 As FlowLayoutPanel
End Class
