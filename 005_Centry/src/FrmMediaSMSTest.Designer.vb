<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMediaSMSTest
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
        Me.pb_izlaz = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.lblSMSLength = New DevExpress.XtraEditors.LabelControl()
        Me.SMSMessageText = New DevExpress.XtraEditors.MemoEdit()
        Me.lbl = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.pb_send = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.SMSPhoneNumber = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.lblPhoneNumber = New ObdaBex.Workspace.ElreVexSpaceLabel()
        CType(Me.SMSMessageText.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SMSPhoneNumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pb_izlaz
        '
        Me.pb_izlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_izlaz.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_izlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.pb_izlaz.Image = My.Resources.Resources.exit_16
        Me.pb_izlaz.Location = New System.Drawing.Point(608, 202)
        Me.pb_izlaz.Name = "pb_izlaz"
        Me.pb_izlaz.Size = New System.Drawing.Size(75, 23)
        Me.pb_izlaz.TabIndex = 101
        Me.pb_izlaz.Text = "Izlaz"
        '
        'lblSMSLength
        '
        Me.lblSMSLength.Location = New System.Drawing.Point(125, 167)
        Me.lblSMSLength.Name = "lblSMSLength"
        Me.lblSMSLength.Size = New System.Drawing.Size(6, 13)
        Me.lblSMSLength.TabIndex = 336
        Me.lblSMSLength.Text = "0"
        '
        'SMSMessageText
        '
        Me.SMSMessageText.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SMSMessageText.Location = New System.Drawing.Point(125, 38)
        Me.SMSMessageText.Name = "SMSMessageText"
        Me.SMSMessageText.Size = New System.Drawing.Size(557, 121)
        Me.SMSMessageText.TabIndex = 1
        '
        'lbl
        '
        Me.lbl.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lbl.FillEmptySpace = True
        Me.lbl.Location = New System.Drawing.Point(12, 39)
        Me.lbl.Name = "lbl"
        Me.lbl.Size = New System.Drawing.Size(107, 13)
        Me.lbl.TabIndex = 335
        Me.lbl.Text = "Poruka"
        '
        'pb_send
        '
        Me.pb_send.AllowFocus = False
        Me.pb_send.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_send.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_send.Image = My.Resources.Resources.ios_sms_16
        Me.pb_send.Location = New System.Drawing.Point(527, 202)
        Me.pb_send.Name = "pb_send"
        Me.pb_send.Size = New System.Drawing.Size(75, 23)
        Me.pb_send.TabIndex = 100
        Me.pb_send.Text = "Pošalji"
        '
        'SMSPhoneNumber
        '
        Me.SMSPhoneNumber.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SMSPhoneNumber.EnterMoveNextControl = True
        Me.SMSPhoneNumber.Location = New System.Drawing.Point(125, 12)
        Me.SMSPhoneNumber.Name = "SMSPhoneNumber"
        Me.SMSPhoneNumber.Properties.MaxLength = 100
        Me.SMSPhoneNumber.Size = New System.Drawing.Size(557, 20)
        Me.SMSPhoneNumber.TabIndex = 0
        '
        'lblPhoneNumber
        '
        Me.lblPhoneNumber.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblPhoneNumber.FillEmptySpace = True
        Me.lblPhoneNumber.Location = New System.Drawing.Point(12, 15)
        Me.lblPhoneNumber.Name = "lblPhoneNumber"
        Me.lblPhoneNumber.Size = New System.Drawing.Size(107, 13)
        Me.lblPhoneNumber.TabIndex = 0
        Me.lblPhoneNumber.Text = "Telefon"
        '
        'frmMediaSMSTest
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.pb_izlaz
        Me.ClientSize = New System.Drawing.Size(695, 237)
        Me.Controls.Add(Me.SMSPhoneNumber)
        Me.Controls.Add(Me.lblPhoneNumber)
        Me.Controls.Add(Me.pb_izlaz)
        Me.Controls.Add(Me.lblSMSLength)
        Me.Controls.Add(Me.SMSMessageText)
        Me.Controls.Add(Me.lbl)
        Me.Controls.Add(Me.pb_send)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMediaSMSTest"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SMS Test"
        CType(Me.SMSMessageText.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SMSPhoneNumber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pb_izlaz As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents lblSMSLength As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SMSMessageText As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents lbl As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents pb_send As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents SMSPhoneNumber As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents lblPhoneNumber As ObdaBex.Workspace.ElreVexSpaceLabel
End Class
