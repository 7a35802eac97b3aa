<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAbout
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAbout))
        Me.ElreVexScrollableControl1 = New ObdaBex.Workspace.ElreVexScrollableControl
        Me.pictureBoxCentry = New System.Windows.Forms.PictureBox
        Me.InfoVersion = New ObdaBex.Workspace.ElreVexLabelControl
        Me.InfoManufacturer = New ObdaBex.Workspace.ElreVexHyperLinkEdit
        Me.ElreVexScrollableControl1.SuspendLayout()
        CType(Me.pictureBoxCentry, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InfoManufacturer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ElreVexScrollableControl1
        '
        Me.ElreVexScrollableControl1.Controls.Add(Me.InfoManufacturer)
        Me.ElreVexScrollableControl1.Controls.Add(Me.InfoVersion)
        Me.ElreVexScrollableControl1.Controls.Add(Me.pictureBoxCentry)
        Me.ElreVexScrollableControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ElreVexScrollableControl1.Location = New System.Drawing.Point(0, 0)
        Me.ElreVexScrollableControl1.Name = "ElreVexScrollableControl1"
        Me.ElreVexScrollableControl1.Size = New System.Drawing.Size(919, 595)
        Me.ElreVexScrollableControl1.TabIndex = 0
        '
        'pictureBoxCentry
        '
        Me.pictureBoxCentry.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pictureBoxCentry.BackColor = System.Drawing.Color.Transparent
        Me.pictureBoxCentry.Image = CType(resources.GetObject("pictureBoxCentry.Image"), System.Drawing.Image)
        Me.pictureBoxCentry.InitialImage = CType(resources.GetObject("pictureBoxCentry.InitialImage"), System.Drawing.Image)
        Me.pictureBoxCentry.Location = New System.Drawing.Point(12, 12)
        Me.pictureBoxCentry.Name = "pictureBoxCentry"
        Me.pictureBoxCentry.Size = New System.Drawing.Size(895, 180)
        Me.pictureBoxCentry.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pictureBoxCentry.TabIndex = 60
        Me.pictureBoxCentry.TabStop = False
        '
        'InfoVersion
        '
        Me.InfoVersion.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.InfoVersion.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.InfoVersion.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.InfoVersion.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.InfoVersion.Location = New System.Drawing.Point(12, 198)
        Me.InfoVersion.Name = "InfoVersion"
        Me.InfoVersion.Size = New System.Drawing.Size(895, 21)
        Me.InfoVersion.TabIndex = 61
        Me.InfoVersion.Text = "Version"
        '
        'InfoManufacturer
        '
        Me.InfoManufacturer.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.InfoManufacturer.EditValue = "Copyright Example Software"
        Me.InfoManufacturer.Location = New System.Drawing.Point(12, 225)
        Me.InfoManufacturer.Name = "InfoManufacturer"
        Me.InfoManufacturer.Properties.AllowFocused = False
        Me.InfoManufacturer.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.InfoManufacturer.Properties.Appearance.Options.UseBackColor = True
        Me.InfoManufacturer.Properties.Appearance.Options.UseTextOptions = True
        Me.InfoManufacturer.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.InfoManufacturer.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.InfoManufacturer.Size = New System.Drawing.Size(895, 18)
        Me.InfoManufacturer.TabIndex = 62
        '
        'frmAbout
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(919, 595)
        Me.Controls.Add(Me.ElreVexScrollableControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmAbout"
        Me.Text = "O programu"
        Me.ElreVexScrollableControl1.ResumeLayout(False)
        CType(Me.pictureBoxCentry, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InfoManufacturer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ElreVexScrollableControl1 As ObdaBex.Workspace.ElreVexScrollableControl
    Friend WithEvents pictureBoxCentry As System.Windows.Forms.PictureBox
    Friend WithEvents InfoVersion As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents InfoManufacturer As ObdaBex.Workspace.ElreVexHyperLinkEdit
End Class
