<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmContactingCase
    Inherits ObdaBex.Workspace.ElreVexEditForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Potrebno za Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NAPOMENA: sljedeća procedura obvezna je za Windows Form Designer
    'Može se mijenjati pomoću alata Windows Form Designer.  
    'Nemojte to mijenjati s pomoću uređivača koda.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmContactingCase))
        Me.ElreVexLabelControl1 = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.chooserProject = New Centry.ChooserControl()
        Me.ElreVexSpaceLabel10 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.pb_close = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_save = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.SuspendLayout()
        '
        'ElreVexLabelControl1
        '
        Me.ElreVexLabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.ElreVexLabelControl1.Location = New System.Drawing.Point(12, 12)
        Me.ElreVexLabelControl1.Name = "ElreVexLabelControl1"
        Me.ElreVexLabelControl1.Size = New System.Drawing.Size(119, 16)
        Me.ElreVexLabelControl1.TabIndex = 14
        Me.ElreVexLabelControl1.Text = "Odaberite projekt."
        '
        'chooserProject
        '
        Me.chooserProject.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chooserProject.CentryAddNewAllowed = False
        Me.chooserProject.CentryAutoFetchDataOnPopup = True
        Me.chooserProject.CentryDataObjectType = Centry.mdlEnumerators.DataObjectType.Project
        Me.chooserProject.CentryEnabledEntry = True
        Me.chooserProject.CentryEnabledFinder = True
        Me.chooserProject.CentryReadOnly = False
        Me.chooserProject.CentryReadOnlyShowLabel = False
        Me.chooserProject.CentryRemoveAllowed = True
        Me.chooserProject.CentryShowOnlyButton = False
        Me.chooserProject.CentryWhere = ""
        Me.chooserProject.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chooserProject.ID = Nothing
        Me.chooserProject.IDArray = CType(resources.GetObject("chooserProject.IDArray"), System.Collections.Generic.List(Of Long))
        Me.chooserProject.Location = New System.Drawing.Point(110, 44)
        Me.chooserProject.MultiSelect = False
        Me.chooserProject.Name = "chooserProject"
        Me.chooserProject.Size = New System.Drawing.Size(436, 20)
        Me.chooserProject.TabIndex = 1
        '
        'ElreVexSpaceLabel10
        '
        Me.ElreVexSpaceLabel10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel10.FillEmptySpace = True
        Me.ElreVexSpaceLabel10.Location = New System.Drawing.Point(12, 48)
        Me.ElreVexSpaceLabel10.Name = "ElreVexSpaceLabel10"
        Me.ElreVexSpaceLabel10.Size = New System.Drawing.Size(92, 13)
        Me.ElreVexSpaceLabel10.TabIndex = 325
        Me.ElreVexSpaceLabel10.Text = "Projekt"
        '
        'pb_close
        '
        Me.pb_close.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_close.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_close.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.pb_close.Image = My.Resources.Resources.exit_16
        Me.pb_close.Location = New System.Drawing.Point(471, 78)
        Me.pb_close.Name = "pb_close"
        Me.pb_close.Size = New System.Drawing.Size(75, 23)
        Me.pb_close.TabIndex = 102
        Me.pb_close.Text = "Izlaz"
        '
        'pb_save
        '
        Me.pb_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_save.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_save.Image = My.Resources.Resources.save_16
        Me.pb_save.Location = New System.Drawing.Point(343, 78)
        Me.pb_save.Name = "pb_save"
        Me.pb_save.Size = New System.Drawing.Size(122, 23)
        Me.pb_save.TabIndex = 101
        Me.pb_save.Text = "Napravi predmet"
        '
        'frmContactingCase
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.pb_close
        Me.ClientSize = New System.Drawing.Size(558, 110)
        Me.Controls.Add(Me.pb_close)
        Me.Controls.Add(Me.pb_save)
        Me.Controls.Add(Me.chooserProject)
        Me.Controls.Add(Me.ElreVexSpaceLabel10)
        Me.Controls.Add(Me.ElreVexLabelControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmContactingCase"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Napravi predmet..."
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ElreVexLabelControl1 As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents chooserProject As Centry.ChooserControl
    Friend WithEvents ElreVexSpaceLabel10 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents pb_close As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_save As ObdaBex.Workspace.ElreVexSimpleButton
End Class
