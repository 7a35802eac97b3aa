<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDocumentResponsibleSet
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
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit
        Me.pb_izlaz = New ObdaBex.Workspace.ElreVexSimpleButton
        Me.pb_spremi = New ObdaBex.Workspace.ElreVexSimpleButton
        Me.ElreVexSpaceLabel40 = New ObdaBex.Workspace.ElreVexSpaceLabel
        Me.ElreVexSpaceLabel1 = New ObdaBex.Workspace.ElreVexSpaceLabel
        Me.ElreVexSpaceLabel2 = New ObdaBex.Workspace.ElreVexSpaceLabel
        Me.CaseCount = New DevExpress.XtraEditors.LabelControl
        Me.SearchGroup = New Centry.ChooserControl
        Me.SearchUser = New Centry.ChooserControl
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureEdit1
        '
        Me.PictureEdit1.EditValue = My.Resources.Resources.user_into_32
        Me.PictureEdit1.Location = New System.Drawing.Point(12, 12)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.AllowFocused = False
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ReadOnly = True
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Size = New System.Drawing.Size(49, 52)
        Me.PictureEdit1.TabIndex = 314
        '
        'pb_izlaz
        '
        Me.pb_izlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_izlaz.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_izlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.pb_izlaz.Image = My.Resources.Resources.exit_16
        Me.pb_izlaz.Location = New System.Drawing.Point(433, 94)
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
        Me.pb_spremi.Location = New System.Drawing.Point(270, 94)
        Me.pb_spremi.Name = "pb_spremi"
        Me.pb_spremi.Size = New System.Drawing.Size(157, 23)
        Me.pb_spremi.TabIndex = 100
        Me.pb_spremi.Text = "Promjeni rješavatelja"
        '
        'ElreVexSpaceLabel40
        '
        Me.ElreVexSpaceLabel40.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel40.FillEmptySpace = True
        Me.ElreVexSpaceLabel40.Location = New System.Drawing.Point(78, 37)
        Me.ElreVexSpaceLabel40.Name = "ElreVexSpaceLabel40"
        Me.ElreVexSpaceLabel40.Size = New System.Drawing.Size(122, 13)
        Me.ElreVexSpaceLabel40.TabIndex = 319
        Me.ElreVexSpaceLabel40.Text = "Rješavatelj"
        '
        'ElreVexSpaceLabel1
        '
        Me.ElreVexSpaceLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel1.FillEmptySpace = True
        Me.ElreVexSpaceLabel1.Location = New System.Drawing.Point(78, 63)
        Me.ElreVexSpaceLabel1.Name = "ElreVexSpaceLabel1"
        Me.ElreVexSpaceLabel1.Size = New System.Drawing.Size(122, 13)
        Me.ElreVexSpaceLabel1.TabIndex = 319
        Me.ElreVexSpaceLabel1.Text = "Grupa"
        Me.ElreVexSpaceLabel1.Visible = False
        '
        'ElreVexSpaceLabel2
        '
        Me.ElreVexSpaceLabel2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel2.FillEmptySpace = True
        Me.ElreVexSpaceLabel2.Location = New System.Drawing.Point(78, 12)
        Me.ElreVexSpaceLabel2.Name = "ElreVexSpaceLabel2"
        Me.ElreVexSpaceLabel2.Size = New System.Drawing.Size(122, 13)
        Me.ElreVexSpaceLabel2.TabIndex = 319
        Me.ElreVexSpaceLabel2.Text = "Odabranih predmeta"
        '
        'CaseCount
        '
        Me.CaseCount.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CaseCount.Location = New System.Drawing.Point(206, 12)
        Me.CaseCount.Name = "CaseCount"
        Me.CaseCount.Size = New System.Drawing.Size(15, 13)
        Me.CaseCount.TabIndex = 320
        Me.CaseCount.Text = "---"
        '
        'SearchGroup
        '
        Me.SearchGroup.CentryAddNewAllowed = False
        Me.SearchGroup.CentryDataObjectType = mdlEnumerators.DataObjectType.Group
        Me.SearchGroup.CentryEnabledEntry = True
        Me.SearchGroup.CentryEnabledFinder = True
        Me.SearchGroup.CentryReadOnly = False
        Me.SearchGroup.CentryRemoveAllowed = True
        Me.SearchGroup.CentryShowOnlyButton = False
        Me.SearchGroup.CentryWhere = ""
        Me.SearchGroup.ID = Nothing
        Me.SearchGroup.Location = New System.Drawing.Point(206, 60)
        Me.SearchGroup.Name = "SearchGroup"
        Me.SearchGroup.Size = New System.Drawing.Size(302, 20)
        Me.SearchGroup.TabIndex = 1
        Me.SearchGroup.Visible = False
        '
        'SearchUser
        '
        Me.SearchUser.CentryAddNewAllowed = False
        Me.SearchUser.CentryDataObjectType = mdlEnumerators.DataObjectType.User
        Me.SearchUser.CentryEnabledEntry = True
        Me.SearchUser.CentryEnabledFinder = True
        Me.SearchUser.CentryReadOnly = False
        Me.SearchUser.CentryRemoveAllowed = True
        Me.SearchUser.CentryShowOnlyButton = False
        Me.SearchUser.CentryWhere = ""
        Me.SearchUser.ID = Nothing
        Me.SearchUser.Location = New System.Drawing.Point(206, 34)
        Me.SearchUser.Name = "SearchUser"
        Me.SearchUser.Size = New System.Drawing.Size(302, 20)
        Me.SearchUser.TabIndex = 0
        '
        'frmDocumentResponsibleSet
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(520, 129)
        Me.Controls.Add(Me.CaseCount)
        Me.Controls.Add(Me.ElreVexSpaceLabel1)
        Me.Controls.Add(Me.ElreVexSpaceLabel2)
        Me.Controls.Add(Me.ElreVexSpaceLabel40)
        Me.Controls.Add(Me.SearchGroup)
        Me.Controls.Add(Me.SearchUser)
        Me.Controls.Add(Me.pb_izlaz)
        Me.Controls.Add(Me.pb_spremi)
        Me.Controls.Add(Me.PictureEdit1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDocumentResponsibleSet"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Rješavatelj predmeta"
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents pb_izlaz As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_spremi As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents SearchUser As Centry.ChooserControl
    Friend WithEvents ElreVexSpaceLabel40 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents SearchGroup As Centry.ChooserControl
    Friend WithEvents ElreVexSpaceLabel1 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel2 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents CaseCount As DevExpress.XtraEditors.LabelControl
End Class
