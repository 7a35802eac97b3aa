<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDocumentProjectChange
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
        Me.txtCaseCount = New DevExpress.XtraEditors.LabelControl
        Me.lblCaseCount = New ObdaBex.Workspace.ElreVexSpaceLabel
        Me.pb_izlaz = New ObdaBex.Workspace.ElreVexSimpleButton
        Me.pb_spremi = New ObdaBex.Workspace.ElreVexSimpleButton
        Me.ElreVexSpaceLabel1 = New ObdaBex.Workspace.ElreVexSpaceLabel
        Me.ElreVexSpaceLabel2 = New ObdaBex.Workspace.ElreVexSpaceLabel
        Me.ElreVexSpaceLabel3 = New ObdaBex.Workspace.ElreVexSpaceLabel
        Me.WorkflowItem = New Centry.ChooserControl
        Me.Status = New Centry.ChooserControl
        Me.Project = New Centry.ChooserControl
        Me.SuspendLayout()
        '
        'txtCaseCount
        '
        Me.txtCaseCount.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtCaseCount.Location = New System.Drawing.Point(140, 12)
        Me.txtCaseCount.Name = "txtCaseCount"
        Me.txtCaseCount.Size = New System.Drawing.Size(15, 13)
        Me.txtCaseCount.TabIndex = 331
        Me.txtCaseCount.Text = "---"
        '
        'lblCaseCount
        '
        Me.lblCaseCount.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblCaseCount.FillEmptySpace = True
        Me.lblCaseCount.Location = New System.Drawing.Point(12, 12)
        Me.lblCaseCount.Name = "lblCaseCount"
        Me.lblCaseCount.Size = New System.Drawing.Size(122, 13)
        Me.lblCaseCount.TabIndex = 330
        Me.lblCaseCount.Text = "Odabranih predmeta"
        '
        'pb_izlaz
        '
        Me.pb_izlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_izlaz.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_izlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.pb_izlaz.Image = My.Resources.Resources.exit_16
        Me.pb_izlaz.Location = New System.Drawing.Point(350, 139)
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
        Me.pb_spremi.Location = New System.Drawing.Point(269, 139)
        Me.pb_spremi.Name = "pb_spremi"
        Me.pb_spremi.Size = New System.Drawing.Size(75, 23)
        Me.pb_spremi.TabIndex = 100
        Me.pb_spremi.Text = "Promjeni"
        '
        'ElreVexSpaceLabel1
        '
        Me.ElreVexSpaceLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel1.FillEmptySpace = True
        Me.ElreVexSpaceLabel1.Location = New System.Drawing.Point(12, 38)
        Me.ElreVexSpaceLabel1.Name = "ElreVexSpaceLabel1"
        Me.ElreVexSpaceLabel1.Size = New System.Drawing.Size(122, 13)
        Me.ElreVexSpaceLabel1.TabIndex = 330
        Me.ElreVexSpaceLabel1.Text = "Projekt"
        '
        'ElreVexSpaceLabel2
        '
        Me.ElreVexSpaceLabel2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel2.FillEmptySpace = True
        Me.ElreVexSpaceLabel2.Location = New System.Drawing.Point(12, 64)
        Me.ElreVexSpaceLabel2.Name = "ElreVexSpaceLabel2"
        Me.ElreVexSpaceLabel2.Size = New System.Drawing.Size(122, 13)
        Me.ElreVexSpaceLabel2.TabIndex = 330
        Me.ElreVexSpaceLabel2.Text = "Status"
        '
        'ElreVexSpaceLabel3
        '
        Me.ElreVexSpaceLabel3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel3.FillEmptySpace = True
        Me.ElreVexSpaceLabel3.Location = New System.Drawing.Point(12, 91)
        Me.ElreVexSpaceLabel3.Name = "ElreVexSpaceLabel3"
        Me.ElreVexSpaceLabel3.Size = New System.Drawing.Size(122, 13)
        Me.ElreVexSpaceLabel3.TabIndex = 330
        Me.ElreVexSpaceLabel3.Text = "Točka dijagrama"
        '
        'WorkflowItem
        '
        Me.WorkflowItem.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WorkflowItem.CentryAddNewAllowed = False
        Me.WorkflowItem.CentryAutoFetchDataOnPopup = True
        Me.WorkflowItem.CentryDataObjectType = mdlEnumerators.DataObjectType.WorkflowItem
        Me.WorkflowItem.CentryEnabledEntry = True
        Me.WorkflowItem.CentryEnabledFinder = True
        Me.WorkflowItem.CentryReadOnly = False
        Me.WorkflowItem.CentryReadOnlyShowLabel = False
        Me.WorkflowItem.CentryRemoveAllowed = True
        Me.WorkflowItem.CentryShowOnlyButton = False
        Me.WorkflowItem.CentryWhere = ""
        Me.WorkflowItem.Enabled = False
        Me.WorkflowItem.ID = CType(Nothing, Long?)
        Me.WorkflowItem.Location = New System.Drawing.Point(140, 87)
        Me.WorkflowItem.Name = "WorkflowItem"
        Me.WorkflowItem.Size = New System.Drawing.Size(285, 20)
        Me.WorkflowItem.TabIndex = 2
        '
        'Status
        '
        Me.Status.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Status.CentryAddNewAllowed = False
        Me.Status.CentryAutoFetchDataOnPopup = True
        Me.Status.CentryDataObjectType = mdlEnumerators.DataObjectType.Status
        Me.Status.CentryEnabledEntry = True
        Me.Status.CentryEnabledFinder = True
        Me.Status.CentryReadOnly = False
        Me.Status.CentryReadOnlyShowLabel = False
        Me.Status.CentryRemoveAllowed = True
        Me.Status.CentryShowOnlyButton = False
        Me.Status.CentryWhere = ""
        Me.Status.ID = CType(Nothing, Long?)
        Me.Status.Location = New System.Drawing.Point(140, 61)
        Me.Status.Name = "Status"
        Me.Status.Size = New System.Drawing.Size(285, 20)
        Me.Status.TabIndex = 1
        '
        'Project
        '
        Me.Project.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Project.CentryAddNewAllowed = False
        Me.Project.CentryAutoFetchDataOnPopup = True
        Me.Project.CentryDataObjectType = mdlEnumerators.DataObjectType.Project
        Me.Project.CentryEnabledEntry = True
        Me.Project.CentryEnabledFinder = True
        Me.Project.CentryReadOnly = False
        Me.Project.CentryReadOnlyShowLabel = False
        Me.Project.CentryRemoveAllowed = False
        Me.Project.CentryShowOnlyButton = False
        Me.Project.CentryWhere = ""
        Me.Project.ID = CType(Nothing, Long?)
        Me.Project.Location = New System.Drawing.Point(140, 35)
        Me.Project.Name = "Project"
        Me.Project.Size = New System.Drawing.Size(285, 20)
        Me.Project.TabIndex = 0
        '
        'frmDocumentProjectChange
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.pb_izlaz
        Me.ClientSize = New System.Drawing.Size(433, 170)
        Me.ControlBox = False
        Me.Controls.Add(Me.WorkflowItem)
        Me.Controls.Add(Me.Status)
        Me.Controls.Add(Me.ElreVexSpaceLabel3)
        Me.Controls.Add(Me.Project)
        Me.Controls.Add(Me.ElreVexSpaceLabel2)
        Me.Controls.Add(Me.txtCaseCount)
        Me.Controls.Add(Me.ElreVexSpaceLabel1)
        Me.Controls.Add(Me.lblCaseCount)
        Me.Controls.Add(Me.pb_izlaz)
        Me.Controls.Add(Me.pb_spremi)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDocumentProjectChange"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Promjena projekta"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtCaseCount As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblCaseCount As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents pb_izlaz As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_spremi As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents Project As Centry.ChooserControl
    Friend WithEvents ElreVexSpaceLabel1 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel2 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents Status As Centry.ChooserControl
    Friend WithEvents ElreVexSpaceLabel3 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents WorkflowItem As Centry.ChooserControl
End Class
