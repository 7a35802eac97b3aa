<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NaudioUserControl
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
        Me.components = New System.ComponentModel.Container()
        Me.TC = New DevExpress.XtraEditors.TrackBarControl()
        Me.lblTimeInfo = New DevExpress.XtraEditors.LabelControl()
        Me.lblTrackName = New DevExpress.XtraEditors.LabelControl()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.pb_stop = New DevExpress.XtraEditors.SimpleButton()
        Me.pb_pause = New DevExpress.XtraEditors.SimpleButton()
        Me.pb_play = New DevExpress.XtraEditors.SimpleButton()
        Me.WavePanel = New DevExpress.XtraEditors.PanelControl()
        Me.P1 = New System.Windows.Forms.PictureBox()
        Me.FileNameCaptionPanel = New DevExpress.XtraEditors.PanelControl()
        CType(Me.TC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.WavePanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.WavePanel.SuspendLayout()
        CType(Me.P1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FileNameCaptionPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FileNameCaptionPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'TC
        '
        Me.TC.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TC.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TC.EditValue = Nothing
        Me.TC.Location = New System.Drawing.Point(102, 0)
        Me.TC.Name = "TC"
        Me.TC.Properties.AutoSize = False
        Me.TC.Properties.LabelAppearance.Options.UseTextOptions = True
        Me.TC.Properties.LabelAppearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TC.Properties.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TC.Size = New System.Drawing.Size(351, 35)
        Me.TC.TabIndex = 8
        Me.TC.Visible = False
        '
        'lblTimeInfo
        '
        Me.lblTimeInfo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTimeInfo.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblTimeInfo.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblTimeInfo.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblTimeInfo.Location = New System.Drawing.Point(459, 9)
        Me.lblTimeInfo.Name = "lblTimeInfo"
        Me.lblTimeInfo.Size = New System.Drawing.Size(116, 16)
        Me.lblTimeInfo.TabIndex = 9
        Me.lblTimeInfo.Text = "0:00/0:00"
        '
        'lblTrackName
        '
        Me.lblTrackName.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblTrackName.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.EllipsisCharacter
        Me.lblTrackName.AutoEllipsis = True
        Me.lblTrackName.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblTrackName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTrackName.Location = New System.Drawing.Point(0, 0)
        Me.lblTrackName.Name = "lblTrackName"
        Me.lblTrackName.Size = New System.Drawing.Size(584, 17)
        Me.lblTrackName.TabIndex = 11
        Me.lblTrackName.Text = "[Track name]"
        '
        'Timer1
        '
        '
        'PanelControl1
        '
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.pb_stop)
        Me.PanelControl1.Controls.Add(Me.pb_pause)
        Me.PanelControl1.Controls.Add(Me.pb_play)
        Me.PanelControl1.Controls.Add(Me.TC)
        Me.PanelControl1.Controls.Add(Me.lblTimeInfo)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(584, 35)
        Me.PanelControl1.TabIndex = 13
        '
        'pb_stop
        '
        Me.pb_stop.AllowFocus = False
        Me.pb_stop.Dock = System.Windows.Forms.DockStyle.Left
        Me.pb_stop.Enabled = False
        Me.pb_stop.Image = Global.Centry.My.Resources.Resources.media_stop_16
        Me.pb_stop.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.pb_stop.Location = New System.Drawing.Point(64, 0)
        Me.pb_stop.Name = "pb_stop"
        Me.pb_stop.Size = New System.Drawing.Size(32, 35)
        Me.pb_stop.TabIndex = 7
        '
        'pb_pause
        '
        Me.pb_pause.AllowFocus = False
        Me.pb_pause.Dock = System.Windows.Forms.DockStyle.Left
        Me.pb_pause.Enabled = False
        Me.pb_pause.Image = Global.Centry.My.Resources.Resources.media_pause_16
        Me.pb_pause.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.pb_pause.Location = New System.Drawing.Point(32, 0)
        Me.pb_pause.Name = "pb_pause"
        Me.pb_pause.Size = New System.Drawing.Size(32, 35)
        Me.pb_pause.TabIndex = 6
        '
        'pb_play
        '
        Me.pb_play.AllowFocus = False
        Me.pb_play.Dock = System.Windows.Forms.DockStyle.Left
        Me.pb_play.Enabled = False
        Me.pb_play.Image = Global.Centry.My.Resources.Resources.media_play_16
        Me.pb_play.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.pb_play.Location = New System.Drawing.Point(0, 0)
        Me.pb_play.Name = "pb_play"
        Me.pb_play.Size = New System.Drawing.Size(32, 35)
        Me.pb_play.TabIndex = 1
        '
        'WavePanel
        '
        Me.WavePanel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.WavePanel.Controls.Add(Me.P1)
        Me.WavePanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WavePanel.Location = New System.Drawing.Point(0, 52)
        Me.WavePanel.Name = "WavePanel"
        Me.WavePanel.Size = New System.Drawing.Size(584, 167)
        Me.WavePanel.TabIndex = 13
        '
        'P1
        '
        Me.P1.BackColor = System.Drawing.Color.Transparent
        Me.P1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.P1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.P1.Location = New System.Drawing.Point(0, 0)
        Me.P1.Name = "P1"
        Me.P1.Size = New System.Drawing.Size(584, 167)
        Me.P1.TabIndex = 12
        Me.P1.TabStop = False
        '
        'FileNameCaptionPanel
        '
        Me.FileNameCaptionPanel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.FileNameCaptionPanel.Controls.Add(Me.lblTrackName)
        Me.FileNameCaptionPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.FileNameCaptionPanel.Location = New System.Drawing.Point(0, 35)
        Me.FileNameCaptionPanel.Name = "FileNameCaptionPanel"
        Me.FileNameCaptionPanel.Size = New System.Drawing.Size(584, 17)
        Me.FileNameCaptionPanel.TabIndex = 13
        '
        'NaudioUserControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.WavePanel)
        Me.Controls.Add(Me.FileNameCaptionPanel)
        Me.Controls.Add(Me.PanelControl1)
        Me.Name = "NaudioUserControl"
        Me.Size = New System.Drawing.Size(584, 219)
        CType(Me.TC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.WavePanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.WavePanel.ResumeLayout(False)
        CType(Me.P1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FileNameCaptionPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FileNameCaptionPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pb_play As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pb_pause As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pb_stop As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TC As DevExpress.XtraEditors.TrackBarControl
    Friend WithEvents lblTimeInfo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblTrackName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents P1 As System.Windows.Forms.PictureBox
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents WavePanel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents FileNameCaptionPanel As DevExpress.XtraEditors.PanelControl
End Class
