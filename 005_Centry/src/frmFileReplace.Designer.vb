<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFileReplace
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
        Me.pb_spremi = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.Radnja = New ObdaBex.Workspace.ElreVexRadioGroup()
        Me.ElreVexLabelControl1 = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.NazivDatoteke = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.InfoFileName = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.lblNazivDatoteke = New ObdaBex.Workspace.ElreVexLabelControl()
        CType(Me.Radnja.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NazivDatoteke.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pb_izlaz
        '
        Me.pb_izlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_izlaz.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_izlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.pb_izlaz.Image = My.Resources.Resources.exit_16
        Me.pb_izlaz.Location = New System.Drawing.Point(228, 207)
        Me.pb_izlaz.Name = "pb_izlaz"
        Me.pb_izlaz.Size = New System.Drawing.Size(75, 23)
        Me.pb_izlaz.TabIndex = 101
        Me.pb_izlaz.Text = "Izlaz"
        '
        'pb_spremi
        '
        Me.pb_spremi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_spremi.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_spremi.Image = My.Resources.Resources.save_16
        Me.pb_spremi.Location = New System.Drawing.Point(147, 207)
        Me.pb_spremi.Name = "pb_spremi"
        Me.pb_spremi.Size = New System.Drawing.Size(75, 23)
        Me.pb_spremi.TabIndex = 100
        Me.pb_spremi.Text = "Nastavi"
        '
        'Radnja
        '
        Me.Radnja.EditValue = "2"
        Me.Radnja.Location = New System.Drawing.Point(12, 31)
        Me.Radnja.Name = "Radnja"
        Me.Radnja.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("1", "Prebriši postojeću datoteku"), New DevExpress.XtraEditors.Controls.RadioGroupItem("2", "Odredi novi naziv datoteke"), New DevExpress.XtraEditors.Controls.RadioGroupItem("3", "Indeksiraj datoteku (1..n)"), New DevExpress.XtraEditors.Controls.RadioGroupItem("4", "Nemoj napraviti ništa (preskoći)")})
        Me.Radnja.Size = New System.Drawing.Size(291, 102)
        Me.Radnja.TabIndex = 0
        '
        'ElreVexLabelControl1
        '
        Me.ElreVexLabelControl1.Location = New System.Drawing.Point(12, 12)
        Me.ElreVexLabelControl1.Name = "ElreVexLabelControl1"
        Me.ElreVexLabelControl1.Size = New System.Drawing.Size(241, 13)
        Me.ElreVexLabelControl1.TabIndex = 320
        Me.ElreVexLabelControl1.Text = "Postoji datoteka sa istim nazivom. Odredite akciju:"
        '
        'NazivDatoteke
        '
        Me.NazivDatoteke.Location = New System.Drawing.Point(12, 157)
        Me.NazivDatoteke.Name = "NazivDatoteke"
        Me.NazivDatoteke.Size = New System.Drawing.Size(291, 20)
        Me.NazivDatoteke.TabIndex = 1
        '
        'InfoFileName
        '
        Me.InfoFileName.Location = New System.Drawing.Point(12, 181)
        Me.InfoFileName.Name = "InfoFileName"
        Me.InfoFileName.Size = New System.Drawing.Size(208, 13)
        Me.InfoFileName.TabIndex = 320
        Me.InfoFileName.Text = "...................................................."
        '
        'lblNazivDatoteke
        '
        Me.lblNazivDatoteke.Location = New System.Drawing.Point(12, 139)
        Me.lblNazivDatoteke.Name = "lblNazivDatoteke"
        Me.lblNazivDatoteke.Size = New System.Drawing.Size(76, 13)
        Me.lblNazivDatoteke.TabIndex = 320
        Me.lblNazivDatoteke.Text = "Naziv datoteke:"
        '
        'frmFileReplace
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.pb_izlaz
        Me.ClientSize = New System.Drawing.Size(315, 242)
        Me.Controls.Add(Me.NazivDatoteke)
        Me.Controls.Add(Me.lblNazivDatoteke)
        Me.Controls.Add(Me.InfoFileName)
        Me.Controls.Add(Me.ElreVexLabelControl1)
        Me.Controls.Add(Me.Radnja)
        Me.Controls.Add(Me.pb_izlaz)
        Me.Controls.Add(Me.pb_spremi)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmFileReplace"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Postoji datoteka sa istim nazivom"
        Me.TopMost = True
        CType(Me.Radnja.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NazivDatoteke.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents pb_izlaz As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_spremi As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents Radnja As ObdaBex.Workspace.ElreVexRadioGroup
    Friend WithEvents ElreVexLabelControl1 As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents NazivDatoteke As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents InfoFileName As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents lblNazivDatoteke As ObdaBex.Workspace.ElreVexLabelControl
End Class
