<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDocumentImplementationActivity
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtCaseCount = New DevExpress.XtraEditors.LabelControl()
        Me.ElreVexSpaceLabel2 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel40 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.implementation_activity = New Centry.ChooserControl()
        Me.pb_spremi = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_izlaz = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.SuspendLayout()
        '
        'txtCaseCount
        '
        Me.txtCaseCount.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtCaseCount.Location = New System.Drawing.Point(140, 12)
        Me.txtCaseCount.Name = "txtCaseCount"
        Me.txtCaseCount.Size = New System.Drawing.Size(15, 13)
        Me.txtCaseCount.TabIndex = 324
        Me.txtCaseCount.Text = "---"
        '
        'ElreVexSpaceLabel2
        '
        Me.ElreVexSpaceLabel2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel2.FillEmptySpace = True
        Me.ElreVexSpaceLabel2.Location = New System.Drawing.Point(12, 12)
        Me.ElreVexSpaceLabel2.Name = "ElreVexSpaceLabel2"
        Me.ElreVexSpaceLabel2.Size = New System.Drawing.Size(122, 13)
        Me.ElreVexSpaceLabel2.TabIndex = 322
        Me.ElreVexSpaceLabel2.Text = "Odabranih predmeta"
        '
        'ElreVexSpaceLabel40
        '
        Me.ElreVexSpaceLabel40.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel40.FillEmptySpace = True
        Me.ElreVexSpaceLabel40.Location = New System.Drawing.Point(12, 42)
        Me.ElreVexSpaceLabel40.Name = "ElreVexSpaceLabel40"
        Me.ElreVexSpaceLabel40.Size = New System.Drawing.Size(129, 13)
        Me.ElreVexSpaceLabel40.TabIndex = 323
        Me.ElreVexSpaceLabel40.Text = "Realizacija aktivnosti"
        '
        'implementation_activity
        '
        Me.implementation_activity.CentryAddNewAllowed = False
        Me.implementation_activity.CentryAutoFetchDataOnPopup = True
        Me.implementation_activity.CentryDataObjectType = Centry.mdlEnumerators.DataObjectType.ImplementationActivity
        Me.implementation_activity.CentryEnabledEntry = True
        Me.implementation_activity.CentryEnabledFinder = True
        Me.implementation_activity.CentryReadOnly = False
        Me.implementation_activity.CentryReadOnlyShowLabel = False
        Me.implementation_activity.CentryRemoveAllowed = True
        Me.implementation_activity.CentryShowOnlyButton = False
        Me.implementation_activity.CentryWhere = ""
        Me.implementation_activity.ID = Nothing
        Me.implementation_activity.Location = New System.Drawing.Point(147, 39)
        Me.implementation_activity.Name = "implementation_activity"
        Me.implementation_activity.Size = New System.Drawing.Size(302, 20)
        Me.implementation_activity.TabIndex = 1
        '
        'pb_spremi
        '
        Me.pb_spremi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_spremi.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_spremi.Image = Global.Centry.My.Resources.Resources.save_16
        Me.pb_spremi.Location = New System.Drawing.Point(293, 74)
        Me.pb_spremi.Name = "pb_spremi"
        Me.pb_spremi.Size = New System.Drawing.Size(75, 23)
        Me.pb_spremi.TabIndex = 101
        Me.pb_spremi.Text = "Spremi"
        '
        'pb_izlaz
        '
        Me.pb_izlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_izlaz.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_izlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.pb_izlaz.Image = Global.Centry.My.Resources.Resources.exit_16
        Me.pb_izlaz.Location = New System.Drawing.Point(374, 74)
        Me.pb_izlaz.Name = "pb_izlaz"
        Me.pb_izlaz.Size = New System.Drawing.Size(75, 23)
        Me.pb_izlaz.TabIndex = 102
        Me.pb_izlaz.Text = "Izlaz"
        '
        'frmDocumentImplementationActivity
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(459, 104)
        Me.ControlBox = False
        Me.Controls.Add(Me.pb_spremi)
        Me.Controls.Add(Me.pb_izlaz)
        Me.Controls.Add(Me.txtCaseCount)
        Me.Controls.Add(Me.ElreVexSpaceLabel2)
        Me.Controls.Add(Me.ElreVexSpaceLabel40)
        Me.Controls.Add(Me.implementation_activity)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDocumentImplementationActivity"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Realizacija aktivnosti"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtCaseCount As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ElreVexSpaceLabel2 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel40 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents implementation_activity As Centry.ChooserControl
    Friend WithEvents pb_izlaz As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_spremi As ObdaBex.Workspace.ElreVexSimpleButton
End Class
