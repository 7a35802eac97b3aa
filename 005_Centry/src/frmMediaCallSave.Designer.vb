<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMediaCallSave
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
        Me.InfoPhoneNumber = New DevExpress.XtraEditors.LabelControl()
        Me.pb_spremi = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.InfoPerson = New DevExpress.XtraEditors.LabelControl()
        Me.InfoAddress = New DevExpress.XtraEditors.LabelControl()
        Me.ProjectGroup = New DevExpress.XtraEditors.GroupControl()
        Me.PCC = New Centry.PersonCaseControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.Ncontrol = New Centry.NaudioUserControl()
        Me.pb_person = New ObdaBex.Workspace.ElreVexSimpleButton()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProjectGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ProjectGroup.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        Me.SuspendLayout()
        '
        'pb_izlaz
        '
        Me.pb_izlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_izlaz.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_izlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.pb_izlaz.Image = My.Resources.Resources.exit_32
        Me.pb_izlaz.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.pb_izlaz.Location = New System.Drawing.Point(538, 460)
        Me.pb_izlaz.Name = "pb_izlaz"
        Me.pb_izlaz.Size = New System.Drawing.Size(99, 63)
        Me.pb_izlaz.TabIndex = 311
        '
        'InfoPhoneNumber
        '
        Me.InfoPhoneNumber.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.InfoPhoneNumber.Location = New System.Drawing.Point(58, 15)
        Me.InfoPhoneNumber.Name = "InfoPhoneNumber"
        Me.InfoPhoneNumber.Size = New System.Drawing.Size(120, 19)
        Me.InfoPhoneNumber.TabIndex = 310
        Me.InfoPhoneNumber.Text = "Phone Number"
        '
        'pb_spremi
        '
        Me.pb_spremi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_spremi.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_spremi.Image = My.Resources.Resources.save_32
        Me.pb_spremi.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.pb_spremi.Location = New System.Drawing.Point(433, 460)
        Me.pb_spremi.Name = "pb_spremi"
        Me.pb_spremi.Size = New System.Drawing.Size(99, 63)
        Me.pb_spremi.TabIndex = 309
        '
        'PictureEdit1
        '
        Me.PictureEdit1.EditValue = My.Resources.Resources.ios_call_centar_32
        Me.PictureEdit1.Location = New System.Drawing.Point(12, 3)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.AllowFocused = False
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ReadOnly = True
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Size = New System.Drawing.Size(43, 44)
        Me.PictureEdit1.TabIndex = 308
        '
        'InfoPerson
        '
        Me.InfoPerson.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.InfoPerson.Location = New System.Drawing.Point(12, 45)
        Me.InfoPerson.Name = "InfoPerson"
        Me.InfoPerson.Size = New System.Drawing.Size(50, 19)
        Me.InfoPerson.TabIndex = 310
        Me.InfoPerson.Text = "Osoba"
        '
        'InfoAddress
        '
        Me.InfoAddress.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.InfoAddress.Location = New System.Drawing.Point(12, 70)
        Me.InfoAddress.Name = "InfoAddress"
        Me.InfoAddress.Size = New System.Drawing.Size(57, 19)
        Me.InfoAddress.TabIndex = 310
        Me.InfoAddress.Text = "Adresa"
        '
        'ProjectGroup
        '
        Me.ProjectGroup.Controls.Add(Me.PCC)
        Me.ProjectGroup.Location = New System.Drawing.Point(12, 95)
        Me.ProjectGroup.Name = "ProjectGroup"
        Me.ProjectGroup.Size = New System.Drawing.Size(625, 238)
        Me.ProjectGroup.TabIndex = 313
        Me.ProjectGroup.Text = "Projekt i predmeti"
        '
        'PCC
        '
        Me.PCC.CanCheckData = True
        Me.PCC.CanRemoveProject = False
        Me.PCC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PCC.GridType = Centry.PersonCaseControl.PersonCaseGridType.VoIPCase
        Me.PCC.Location = New System.Drawing.Point(2, 20)
        Me.PCC.MustChooseProject = True
        Me.PCC.Name = "PCC"
        Me.PCC.PersonId = Nothing
        Me.PCC.ProjectChooseVisible = True
        Me.PCC.ProjectId = Nothing
        Me.PCC.ShowMainMenu = False
        Me.PCC.Size = New System.Drawing.Size(621, 216)
        Me.PCC.TabIndex = 312
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.Ncontrol)
        Me.GroupControl2.Location = New System.Drawing.Point(12, 339)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(625, 115)
        Me.GroupControl2.TabIndex = 313
        Me.GroupControl2.Text = "Zvučni zapis"
        '
        'Ncontrol
        '
        Me.Ncontrol.ChunkStream = Nothing
        Me.Ncontrol.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Ncontrol.FileName = Nothing
        Me.Ncontrol.FileStream2 = Nothing
        Me.Ncontrol.Location = New System.Drawing.Point(2, 20)
        Me.Ncontrol.Name = "Ncontrol"
        Me.Ncontrol.PlayerStatus = Centry.NaudioUserControl.PLAYER_STATUS.NONE
        Me.Ncontrol.Size = New System.Drawing.Size(621, 93)
        Me.Ncontrol.TabIndex = 0
        Me.Ncontrol.WaveFormVisible = True
        '
        'pb_person
        '
        Me.pb_person.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_person.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_person.Image = My.Resources.Resources.user_32
        Me.pb_person.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.pb_person.Location = New System.Drawing.Point(540, 15)
        Me.pb_person.Name = "pb_person"
        Me.pb_person.Size = New System.Drawing.Size(97, 63)
        Me.pb_person.TabIndex = 309
        Me.pb_person.ToolTip = "Odaberite osobu"
        '
        'frmMediaCallSave
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(649, 534)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.ProjectGroup)
        Me.Controls.Add(Me.pb_izlaz)
        Me.Controls.Add(Me.InfoAddress)
        Me.Controls.Add(Me.InfoPerson)
        Me.Controls.Add(Me.InfoPhoneNumber)
        Me.Controls.Add(Me.pb_person)
        Me.Controls.Add(Me.pb_spremi)
        Me.Controls.Add(Me.PictureEdit1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMediaCallSave"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Spremanje razgovora"
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProjectGroup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ProjectGroup.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pb_izlaz As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents InfoPhoneNumber As DevExpress.XtraEditors.LabelControl
    Friend WithEvents pb_spremi As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents InfoPerson As DevExpress.XtraEditors.LabelControl
    Friend WithEvents InfoAddress As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PCC As Centry.PersonCaseControl
    Friend WithEvents ProjectGroup As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Ncontrol As Centry.NaudioUserControl
    Friend WithEvents pb_person As ObdaBex.Workspace.ElreVexSimpleButton
End Class
