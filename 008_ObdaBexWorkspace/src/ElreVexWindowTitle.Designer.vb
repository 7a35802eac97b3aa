<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ElreVexWindowTitle
    Inherits DevExpress.XtraEditors.XtraUserControl

    'Control overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Control Designer
    Private components As System.ComponentModel.IContainer

    ' NOTE: The following procedure is required by the Component Designer
    ' It can be modified using the Component Designer.  Do not modify it
    ' using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.PanelTitle = New DevExpress.XtraEditors.PanelControl()
        Me.TitleImage = New DevExpress.XtraEditors.PictureEdit()
        Me.TitleCaption = New DevExpress.XtraEditors.LabelControl()
        CType(Me.PanelTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelTitle.SuspendLayout()
        CType(Me.TitleImage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelTitle
        '
        Me.PanelTitle.Appearance.BackColor = System.Drawing.Color.White
        Me.PanelTitle.Appearance.Options.UseBackColor = True
        Me.PanelTitle.Controls.Add(Me.TitleImage)
        Me.PanelTitle.Controls.Add(Me.TitleCaption)
        Me.PanelTitle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelTitle.Location = New System.Drawing.Point(0, 0)
        Me.PanelTitle.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PanelTitle.Name = "PanelTitle"
        Me.PanelTitle.Size = New System.Drawing.Size(477, 42)
        Me.PanelTitle.TabIndex = 0
        '
        'TitleImage
        '
        Me.TitleImage.Location = New System.Drawing.Point(5, 5)
        Me.TitleImage.Name = "TitleImage"
        Me.TitleImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.TitleImage.Properties.Appearance.Options.UseBackColor = True
        Me.TitleImage.Properties.NullText = " "
        Me.TitleImage.Properties.ReadOnly = True
        Me.TitleImage.Properties.ShowMenu = False
        Me.TitleImage.Size = New System.Drawing.Size(32, 32)
        Me.TitleImage.TabIndex = 1
        '
        'TitleCaption
        '
        Me.TitleCaption.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TitleCaption.Appearance.Options.UseFont = True
        Me.TitleCaption.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.TitleCaption.Location = New System.Drawing.Point(47, 12)
        Me.TitleCaption.Name = "TitleCaption"
        Me.TitleCaption.Size = New System.Drawing.Size(15, 19)
        Me.TitleCaption.TabIndex = 0
        Me.TitleCaption.Text = "..."
        '
        'ElreVexWindowTitle
        '
        Me.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.PanelTitle)
        Me.Name = "ElreVexWindowTitle"
        Me.Size = New System.Drawing.Size(477, 42)
        CType(Me.PanelTitle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelTitle.ResumeLayout(False)
        Me.PanelTitle.PerformLayout()
        CType(Me.TitleImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PanelTitle As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TitleImage As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents TitleCaption As DevExpress.XtraEditors.LabelControl
End Class
