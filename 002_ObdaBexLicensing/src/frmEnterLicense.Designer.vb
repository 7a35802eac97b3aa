<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEnterLicense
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
        Me.LicenseInfo = New DevExpress.XtraEditors.LabelControl()
        Me.LicenseText = New DevExpress.XtraEditors.MemoEdit()
        Me.pb_exit = New DevExpress.XtraEditors.SimpleButton()
        Me.pb_save = New DevExpress.XtraEditors.SimpleButton()
        Me.pb_load = New DevExpress.XtraEditors.SimpleButton()
        Me.pb_paste = New DevExpress.XtraEditors.SimpleButton()
        Me.ApplicationImage = New DevExpress.XtraEditors.PictureEdit()
        CType(Me.LicenseText.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ApplicationImage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LicenseInfo
        '
        Me.LicenseInfo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LicenseInfo.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LicenseInfo.Location = New System.Drawing.Point(56, 12)
        Me.LicenseInfo.Name = "LicenseInfo"
        Me.LicenseInfo.Size = New System.Drawing.Size(364, 13)
        Me.LicenseInfo.TabIndex = 5
        Me.LicenseInfo.Text = "Unesite licencu za {0} u kućicu ispod."
        '
        'LicenseText
        '
        Me.LicenseText.Location = New System.Drawing.Point(8, 128)
        Me.LicenseText.Name = "LicenseText"
        Me.LicenseText.Properties.MaxLength = 1000
        Me.LicenseText.Size = New System.Drawing.Size(412, 123)
        Me.LicenseText.TabIndex = 7
        '
        'pb_exit
        '
        Me.pb_exit.AllowFocus = False
        Me.pb_exit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_exit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.pb_exit.Image = Global.ObdaBex.Licensing.My.Resources.Resources.exit_16
        Me.pb_exit.Location = New System.Drawing.Point(312, 267)
        Me.pb_exit.Name = "pb_exit"
        Me.pb_exit.Size = New System.Drawing.Size(108, 23)
        Me.pb_exit.TabIndex = 6
        Me.pb_exit.Text = "Izlaz"
        '
        'pb_save
        '
        Me.pb_save.AllowFocus = False
        Me.pb_save.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_save.Image = Global.ObdaBex.Licensing.My.Resources.Resources.save_16
        Me.pb_save.Location = New System.Drawing.Point(8, 267)
        Me.pb_save.Name = "pb_save"
        Me.pb_save.Size = New System.Drawing.Size(108, 23)
        Me.pb_save.TabIndex = 6
        Me.pb_save.Text = "Spremi licencu"
        '
        'pb_load
        '
        Me.pb_load.AllowFocus = False
        Me.pb_load.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_load.Image = Global.ObdaBex.Licensing.My.Resources.Resources.folder_add
        Me.pb_load.Location = New System.Drawing.Point(219, 99)
        Me.pb_load.Name = "pb_load"
        Me.pb_load.Size = New System.Drawing.Size(201, 23)
        Me.pb_load.TabIndex = 6
        Me.pb_load.Text = "Učitaj iz datoteke..."
        '
        'pb_paste
        '
        Me.pb_paste.AllowFocus = False
        Me.pb_paste.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_paste.Image = Global.ObdaBex.Licensing.My.Resources.Resources.paste
        Me.pb_paste.Location = New System.Drawing.Point(8, 99)
        Me.pb_paste.Name = "pb_paste"
        Me.pb_paste.Size = New System.Drawing.Size(205, 23)
        Me.pb_paste.TabIndex = 6
        Me.pb_paste.Text = "Zalijepi iz međuspremnika (clipboard)"
        '
        'ApplicationImage
        '
        Me.ApplicationImage.EditValue = Global.ObdaBex.Licensing.My.Resources.Resources.key
        Me.ApplicationImage.Location = New System.Drawing.Point(8, 11)
        Me.ApplicationImage.Name = "ApplicationImage"
        Me.ApplicationImage.Properties.AllowFocused = False
        Me.ApplicationImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ApplicationImage.Properties.Appearance.Options.UseBackColor = True
        Me.ApplicationImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ApplicationImage.Properties.ShowMenu = False
        Me.ApplicationImage.Size = New System.Drawing.Size(42, 42)
        Me.ApplicationImage.TabIndex = 4
        '
        'frmEnterLicense
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.pb_exit
        Me.ClientSize = New System.Drawing.Size(432, 302)
        Me.ControlBox = False
        Me.Controls.Add(Me.LicenseText)
        Me.Controls.Add(Me.pb_exit)
        Me.Controls.Add(Me.pb_save)
        Me.Controls.Add(Me.pb_load)
        Me.Controls.Add(Me.pb_paste)
        Me.Controls.Add(Me.LicenseInfo)
        Me.Controls.Add(Me.ApplicationImage)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmEnterLicense"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Unos licence"
        CType(Me.LicenseText.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ApplicationImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents pb_paste As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LicenseInfo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ApplicationImage As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents pb_load As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LicenseText As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents pb_save As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pb_exit As DevExpress.XtraEditors.SimpleButton
End Class
