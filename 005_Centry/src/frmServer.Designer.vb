<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmServer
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
        Me.password = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.username = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.ElreVexSpaceLabel3 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel4 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexPictureEdit1 = New ObdaBex.Workspace.ElreVexPictureEdit()
        Me.catalog = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.ElreVexSpaceLabel2 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.server = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.ElreVexSpaceLabel1 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.pb_izlaz = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_spremi = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_test = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.ElreVexSpaceLabel5 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ConnectionName = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.Naziv = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.DocumentFolder = New ObdaBex.Workspace.ElreVexFileDialogControl()
        Me.ElreVexSpaceLabel6 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        CType(Me.password.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.username.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexPictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.catalog.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.server.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConnectionName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Naziv.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DocumentFolder.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'password
        '
        Me.password.EnterMoveNextControl = True
        Me.password.Location = New System.Drawing.Point(208, 122)
        Me.password.Name = "password"
        Me.password.Properties.MaxLength = 30
        Me.password.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(9679)
        Me.password.Size = New System.Drawing.Size(149, 20)
        Me.password.TabIndex = 4
        '
        'username
        '
        Me.username.EnterMoveNextControl = True
        Me.username.Location = New System.Drawing.Point(208, 96)
        Me.username.Name = "username"
        Me.username.Properties.MaxLength = 30
        Me.username.Size = New System.Drawing.Size(149, 20)
        Me.username.TabIndex = 3
        '
        'ElreVexSpaceLabel3
        '
        Me.ElreVexSpaceLabel3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel3.FillEmptySpace = True
        Me.ElreVexSpaceLabel3.Location = New System.Drawing.Point(86, 125)
        Me.ElreVexSpaceLabel3.Name = "ElreVexSpaceLabel3"
        Me.ElreVexSpaceLabel3.Size = New System.Drawing.Size(116, 13)
        Me.ElreVexSpaceLabel3.TabIndex = 118
        Me.ElreVexSpaceLabel3.Text = "Lozinka"
        '
        'ElreVexSpaceLabel4
        '
        Me.ElreVexSpaceLabel4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel4.FillEmptySpace = True
        Me.ElreVexSpaceLabel4.Location = New System.Drawing.Point(86, 99)
        Me.ElreVexSpaceLabel4.Name = "ElreVexSpaceLabel4"
        Me.ElreVexSpaceLabel4.Size = New System.Drawing.Size(116, 13)
        Me.ElreVexSpaceLabel4.TabIndex = 119
        Me.ElreVexSpaceLabel4.Text = "Korisnik"
        '
        'ElreVexPictureEdit1
        '
        Me.ElreVexPictureEdit1.EditValue = Global.Centry.My.Resources.Resources.database_48
        Me.ElreVexPictureEdit1.Location = New System.Drawing.Point(12, 12)
        Me.ElreVexPictureEdit1.Name = "ElreVexPictureEdit1"
        Me.ElreVexPictureEdit1.Properties.AllowFocused = False
        Me.ElreVexPictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ElreVexPictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.ElreVexPictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ElreVexPictureEdit1.Size = New System.Drawing.Size(57, 70)
        Me.ElreVexPictureEdit1.TabIndex = 117
        '
        'catalog
        '
        Me.catalog.EnterMoveNextControl = True
        Me.catalog.Location = New System.Drawing.Point(208, 70)
        Me.catalog.Name = "catalog"
        Me.catalog.Properties.MaxLength = 30
        Me.catalog.Size = New System.Drawing.Size(352, 20)
        Me.catalog.TabIndex = 2
        '
        'ElreVexSpaceLabel2
        '
        Me.ElreVexSpaceLabel2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel2.FillEmptySpace = True
        Me.ElreVexSpaceLabel2.Location = New System.Drawing.Point(86, 73)
        Me.ElreVexSpaceLabel2.Name = "ElreVexSpaceLabel2"
        Me.ElreVexSpaceLabel2.Size = New System.Drawing.Size(116, 13)
        Me.ElreVexSpaceLabel2.TabIndex = 116
        Me.ElreVexSpaceLabel2.Text = "Katalog"
        '
        'server
        '
        Me.server.EnterMoveNextControl = True
        Me.server.Location = New System.Drawing.Point(208, 44)
        Me.server.Name = "server"
        Me.server.Properties.MaxLength = 30
        Me.server.Size = New System.Drawing.Size(352, 20)
        Me.server.TabIndex = 1
        '
        'ElreVexSpaceLabel1
        '
        Me.ElreVexSpaceLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel1.FillEmptySpace = True
        Me.ElreVexSpaceLabel1.Location = New System.Drawing.Point(86, 47)
        Me.ElreVexSpaceLabel1.Name = "ElreVexSpaceLabel1"
        Me.ElreVexSpaceLabel1.Size = New System.Drawing.Size(116, 13)
        Me.ElreVexSpaceLabel1.TabIndex = 115
        Me.ElreVexSpaceLabel1.Text = "Server"
        '
        'pb_izlaz
        '
        Me.pb_izlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_izlaz.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_izlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.pb_izlaz.Image = Global.Centry.My.Resources.Resources.exit_16
        Me.pb_izlaz.Location = New System.Drawing.Point(483, 192)
        Me.pb_izlaz.Name = "pb_izlaz"
        Me.pb_izlaz.Size = New System.Drawing.Size(75, 23)
        Me.pb_izlaz.TabIndex = 101
        Me.pb_izlaz.Text = "Povratak"
        '
        'pb_spremi
        '
        Me.pb_spremi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_spremi.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_spremi.Image = Global.Centry.My.Resources.Resources.save_16
        Me.pb_spremi.Location = New System.Drawing.Point(402, 192)
        Me.pb_spremi.Name = "pb_spremi"
        Me.pb_spremi.Size = New System.Drawing.Size(75, 23)
        Me.pb_spremi.TabIndex = 100
        Me.pb_spremi.Text = "Spremi"
        '
        'pb_test
        '
        Me.pb_test.AllowFocus = False
        Me.pb_test.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pb_test.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_test.Image = Global.Centry.My.Resources.Resources.data_con_test_16
        Me.pb_test.Location = New System.Drawing.Point(12, 192)
        Me.pb_test.Name = "pb_test"
        Me.pb_test.Size = New System.Drawing.Size(75, 23)
        Me.pb_test.TabIndex = 105
        Me.pb_test.TabStop = False
        Me.pb_test.Text = "Test"
        '
        'ElreVexSpaceLabel5
        '
        Me.ElreVexSpaceLabel5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel5.FillEmptySpace = True
        Me.ElreVexSpaceLabel5.Location = New System.Drawing.Point(86, 21)
        Me.ElreVexSpaceLabel5.Name = "ElreVexSpaceLabel5"
        Me.ElreVexSpaceLabel5.Size = New System.Drawing.Size(116, 13)
        Me.ElreVexSpaceLabel5.TabIndex = 115
        Me.ElreVexSpaceLabel5.Text = "Naziv"
        '
        'ConnectionName
        '
        Me.ConnectionName.EnterMoveNextControl = True
        Me.ConnectionName.Location = New System.Drawing.Point(208, 18)
        Me.ConnectionName.Name = "ConnectionName"
        Me.ConnectionName.Properties.MaxLength = 30
        Me.ConnectionName.Size = New System.Drawing.Size(352, 20)
        Me.ConnectionName.TabIndex = 0
        '
        'Naziv
        '
        Me.Naziv.EnterMoveNextControl = True
        Me.Naziv.Location = New System.Drawing.Point(198, 22)
        Me.Naziv.Name = "Naziv"
        Me.Naziv.Properties.MaxLength = 30
        Me.Naziv.Size = New System.Drawing.Size(217, 20)
        Me.Naziv.TabIndex = 0
        '
        'DocumentFolder
        '
        Me.DocumentFolder.ElreVexControlType = ObdaBex.Workspace.Enumerators.ElrevexFileDialogControlType.FolderSelection
        Me.DocumentFolder.ElreVexFileDialogStyle = ObdaBex.Workspace.Enumerators.ElreVexFileDialogStyleType.SystemStyle
        Me.DocumentFolder.ElreVexFileFilter = Nothing
        Me.DocumentFolder.ElreVexFileRootFolder = Nothing
        Me.DocumentFolder.ElreVexShowFileRootFolder = False
        Me.DocumentFolder.Location = New System.Drawing.Point(208, 148)
        Me.DocumentFolder.Name = "DocumentFolder"
        Me.DocumentFolder.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.DocumentFolder.Size = New System.Drawing.Size(352, 20)
        Me.DocumentFolder.TabIndex = 5
        '
        'ElreVexSpaceLabel6
        '
        Me.ElreVexSpaceLabel6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel6.FillEmptySpace = True
        Me.ElreVexSpaceLabel6.Location = New System.Drawing.Point(86, 151)
        Me.ElreVexSpaceLabel6.Name = "ElreVexSpaceLabel6"
        Me.ElreVexSpaceLabel6.Size = New System.Drawing.Size(116, 13)
        Me.ElreVexSpaceLabel6.TabIndex = 118
        Me.ElreVexSpaceLabel6.Text = "Staza dokumenata"
        '
        'frmServer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.pb_izlaz
        Me.ClientSize = New System.Drawing.Size(570, 227)
        Me.ControlBox = False
        Me.Controls.Add(Me.DocumentFolder)
        Me.Controls.Add(Me.password)
        Me.Controls.Add(Me.username)
        Me.Controls.Add(Me.ElreVexSpaceLabel6)
        Me.Controls.Add(Me.ElreVexSpaceLabel3)
        Me.Controls.Add(Me.ElreVexSpaceLabel4)
        Me.Controls.Add(Me.ElreVexPictureEdit1)
        Me.Controls.Add(Me.catalog)
        Me.Controls.Add(Me.ElreVexSpaceLabel2)
        Me.Controls.Add(Me.ConnectionName)
        Me.Controls.Add(Me.ElreVexSpaceLabel5)
        Me.Controls.Add(Me.server)
        Me.Controls.Add(Me.ElreVexSpaceLabel1)
        Me.Controls.Add(Me.pb_izlaz)
        Me.Controls.Add(Me.pb_test)
        Me.Controls.Add(Me.pb_spremi)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmServer"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Server"
        CType(Me.password.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.username.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexPictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.catalog.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.server.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConnectionName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Naziv.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DocumentFolder.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents password As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents username As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents ElreVexSpaceLabel3 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel4 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexPictureEdit1 As ObdaBex.Workspace.ElreVexPictureEdit
    Friend WithEvents catalog As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents ElreVexSpaceLabel2 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents server As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents ElreVexSpaceLabel1 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents pb_izlaz As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_spremi As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_test As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents ElreVexSpaceLabel5 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ConnectionName As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents Naziv As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents DocumentFolder As ObdaBex.Workspace.ElreVexFileDialogControl
    Friend WithEvents ElreVexSpaceLabel6 As ObdaBex.Workspace.ElreVexSpaceLabel
End Class
