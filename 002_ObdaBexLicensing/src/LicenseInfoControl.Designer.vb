<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class LicenseInfoControl
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.LicensePanel = New DevExpress.XtraEditors.GroupControl
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.LicenseNumber = New DevExpress.XtraEditors.LabelControl
        Me.LicenseType = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.LicenseButton = New DevExpress.XtraEditors.SimpleButton
        Me.pb_copy = New DevExpress.XtraEditors.SimpleButton
        Me.ApplicationImage = New DevExpress.XtraEditors.PictureEdit
        CType(Me.LicensePanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LicensePanel.SuspendLayout()
        CType(Me.ApplicationImage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LicensePanel
        '
        Me.LicensePanel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LicensePanel.Appearance.Options.UseBackColor = True
        Me.LicensePanel.Controls.Add(Me.LabelControl2)
        Me.LicensePanel.Controls.Add(Me.LicenseNumber)
        Me.LicensePanel.Controls.Add(Me.LicenseType)
        Me.LicensePanel.Controls.Add(Me.LabelControl1)
        Me.LicensePanel.Controls.Add(Me.pb_copy)
        Me.LicensePanel.Controls.Add(Me.LicenseButton)
        Me.LicensePanel.Controls.Add(Me.ApplicationImage)
        Me.LicensePanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LicensePanel.Location = New System.Drawing.Point(0, 0)
        Me.LicensePanel.Name = "LicensePanel"
        Me.LicensePanel.Size = New System.Drawing.Size(468, 102)
        Me.LicensePanel.TabIndex = 0
        Me.LicensePanel.Text = "Licenca"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(64, 48)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(58, 13)
        Me.LabelControl2.TabIndex = 7
        Me.LabelControl2.Text = "Broj licence:"
        '
        'LicenseNumber
        '
        Me.LicenseNumber.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LicenseNumber.Location = New System.Drawing.Point(130, 48)
        Me.LicenseNumber.Name = "LicenseNumber"
        Me.LicenseNumber.Size = New System.Drawing.Size(5, 13)
        Me.LicenseNumber.TabIndex = 7
        Me.LicenseNumber.Text = "-"
        '
        'LicenseType
        '
        Me.LicenseType.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LicenseType.Location = New System.Drawing.Point(130, 27)
        Me.LicenseType.Name = "LicenseType"
        Me.LicenseType.Size = New System.Drawing.Size(5, 13)
        Me.LicenseType.TabIndex = 7
        Me.LicenseType.Text = "-"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(64, 27)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(53, 13)
        Me.LabelControl1.TabIndex = 7
        Me.LabelControl1.Text = "Tip licence:"
        '
        'LicenseButton
        '
        Me.LicenseButton.AllowFocus = False
        Me.LicenseButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LicenseButton.Location = New System.Drawing.Point(64, 71)
        Me.LicenseButton.Name = "LicenseButton"
        Me.LicenseButton.Size = New System.Drawing.Size(184, 23)
        Me.LicenseButton.TabIndex = 6
        Me.LicenseButton.Text = "Unos licence..."
        '
        'pb_copy
        '
        Me.pb_copy.AllowFocus = False
        Me.pb_copy.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_copy.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_copy.Image = My.Resources.Resources.copy_16
        Me.pb_copy.Location = New System.Drawing.Point(435, 43)
        Me.pb_copy.Name = "pb_copy"
        Me.pb_copy.Size = New System.Drawing.Size(28, 23)
        Me.pb_copy.TabIndex = 6
        Me.pb_copy.Visible = False
        '
        'ApplicationImage
        '
        Me.ApplicationImage.EditValue = My.Resources.Resources.key
        Me.ApplicationImage.Location = New System.Drawing.Point(5, 24)
        Me.ApplicationImage.Name = "ApplicationImage"
        Me.ApplicationImage.Properties.AllowFocused = False
        Me.ApplicationImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ApplicationImage.Properties.Appearance.Options.UseBackColor = True
        Me.ApplicationImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ApplicationImage.Properties.ShowMenu = False
        Me.ApplicationImage.Size = New System.Drawing.Size(42, 42)
        Me.ApplicationImage.TabIndex = 4
        '
        'LicenseInfoControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.LicensePanel)
        Me.Name = "LicenseInfoControl"
        Me.Size = New System.Drawing.Size(468, 102)
        CType(Me.LicensePanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LicensePanel.ResumeLayout(False)
        Me.LicensePanel.PerformLayout()
        CType(Me.ApplicationImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LicensePanel As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LicenseType As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LicenseButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ApplicationImage As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LicenseNumber As DevExpress.XtraEditors.LabelControl
    Friend WithEvents pb_copy As DevExpress.XtraEditors.SimpleButton

End Class
