<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class InformationControl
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
        Me.InformationTitle = New DevExpress.XtraEditors.LabelControl()
        Me.LabelInformationText = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'InformationTitle
        '
        Me.InformationTitle.Appearance.BackColor = System.Drawing.Color.SkyBlue
        Me.InformationTitle.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.InformationTitle.Dock = System.Windows.Forms.DockStyle.Top
        Me.InformationTitle.Location = New System.Drawing.Point(2, 2)
        Me.InformationTitle.Name = "InformationTitle"
        Me.InformationTitle.Padding = New System.Windows.Forms.Padding(5, 2, 5, 2)
        Me.InformationTitle.Size = New System.Drawing.Size(558, 19)
        Me.InformationTitle.TabIndex = 0
        Me.InformationTitle.Text = "InformationTitle"
        Me.InformationTitle.Visible = False
        '
        'LabelInformationText
        '
        Me.LabelInformationText.Appearance.BackColor = System.Drawing.Color.AntiqueWhite
        Me.LabelInformationText.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelInformationText.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelInformationText.Location = New System.Drawing.Point(2, 21)
        Me.LabelInformationText.Name = "LabelInformationText"
        Me.LabelInformationText.Padding = New System.Windows.Forms.Padding(5, 2, 5, 2)
        Me.LabelInformationText.Size = New System.Drawing.Size(558, 127)
        Me.LabelInformationText.TabIndex = 0
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.LabelInformationText)
        Me.PanelControl1.Controls.Add(Me.InformationTitle)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(562, 150)
        Me.PanelControl1.TabIndex = 1
        '
        'InformationControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.PanelControl1)
        Me.Name = "InformationControl"
        Me.Size = New System.Drawing.Size(562, 150)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents InformationTitle As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelInformationText As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl

End Class
