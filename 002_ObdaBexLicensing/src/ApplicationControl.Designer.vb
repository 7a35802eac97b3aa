<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ApplicationControl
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
        Me.ApplicationPanel = New DevExpress.XtraEditors.PanelControl()
        Me.ApplicationImage = New DevExpress.XtraEditors.PictureEdit()
        Me.ApplicationName = New DevExpress.XtraEditors.LabelControl()
        Me.ApplicationDescription = New DevExpress.XtraEditors.LabelControl()
        Me.ApplicationManufacturer = New DevExpress.XtraEditors.LabelControl()
        CType(Me.ApplicationPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ApplicationPanel.SuspendLayout()
        CType(Me.ApplicationImage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ApplicationPanel
        '
        Me.ApplicationPanel.Controls.Add(Me.ApplicationManufacturer)
        Me.ApplicationPanel.Controls.Add(Me.ApplicationDescription)
        Me.ApplicationPanel.Controls.Add(Me.ApplicationName)
        Me.ApplicationPanel.Controls.Add(Me.ApplicationImage)
        Me.ApplicationPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ApplicationPanel.Location = New System.Drawing.Point(0, 0)
        Me.ApplicationPanel.Name = "ApplicationPanel"
        Me.ApplicationPanel.Size = New System.Drawing.Size(498, 76)
        Me.ApplicationPanel.TabIndex = 0
        '
        'ApplicationImage
        '
        Me.ApplicationImage.EditValue = My.Resources.Resources.key
        Me.ApplicationImage.Location = New System.Drawing.Point(5, 5)
        Me.ApplicationImage.Name = "ApplicationImage"
        Me.ApplicationImage.Properties.AllowFocused = False
        Me.ApplicationImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ApplicationImage.Properties.Appearance.Options.UseBackColor = True
        Me.ApplicationImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ApplicationImage.Properties.ShowMenu = False
        Me.ApplicationImage.Size = New System.Drawing.Size(64, 64)
        Me.ApplicationImage.TabIndex = 0
        '
        'ApplicationName
        '
        Me.ApplicationName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ApplicationName.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ApplicationName.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ApplicationName.Location = New System.Drawing.Point(75, 6)
        Me.ApplicationName.Name = "ApplicationName"
        Me.ApplicationName.Size = New System.Drawing.Size(418, 20)
        Me.ApplicationName.TabIndex = 1
        Me.ApplicationName.Text = "-"
        '
        'ApplicationDescription
        '
        Me.ApplicationDescription.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ApplicationDescription.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ApplicationDescription.Location = New System.Drawing.Point(75, 30)
        Me.ApplicationDescription.Name = "ApplicationDescription"
        Me.ApplicationDescription.Size = New System.Drawing.Size(418, 20)
        Me.ApplicationDescription.TabIndex = 2
        '
        'ApplicationManufacturer
        '
        Me.ApplicationManufacturer.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ApplicationManufacturer.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ApplicationManufacturer.Location = New System.Drawing.Point(75, 53)
        Me.ApplicationManufacturer.Name = "ApplicationManufacturer"
        Me.ApplicationManufacturer.Size = New System.Drawing.Size(418, 16)
        Me.ApplicationManufacturer.TabIndex = 3
        '
        'ApplicationControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.ApplicationPanel)
        Me.Name = "ApplicationControl"
        Me.Size = New System.Drawing.Size(498, 76)
        CType(Me.ApplicationPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ApplicationPanel.ResumeLayout(False)
        CType(Me.ApplicationImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ApplicationPanel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents ApplicationImage As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents ApplicationName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ApplicationDescription As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ApplicationManufacturer As DevExpress.XtraEditors.LabelControl

End Class
