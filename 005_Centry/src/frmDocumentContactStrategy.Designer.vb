<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDocumentContactStrategy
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
        Me.contact_strategy = New ChooserControl()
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
        Me.txtCaseCount.TabIndex = 330
        Me.txtCaseCount.Text = "---"
        '
        'ElreVexSpaceLabel2
        '
        Me.ElreVexSpaceLabel2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel2.FillEmptySpace = True
        Me.ElreVexSpaceLabel2.Location = New System.Drawing.Point(12, 12)
        Me.ElreVexSpaceLabel2.Name = "ElreVexSpaceLabel2"
        Me.ElreVexSpaceLabel2.Size = New System.Drawing.Size(122, 13)
        Me.ElreVexSpaceLabel2.TabIndex = 328
        Me.ElreVexSpaceLabel2.Text = "Odabranih predmeta"
        '
        'ElreVexSpaceLabel40
        '
        Me.ElreVexSpaceLabel40.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel40.FillEmptySpace = True
        Me.ElreVexSpaceLabel40.Location = New System.Drawing.Point(12, 42)
        Me.ElreVexSpaceLabel40.Name = "ElreVexSpaceLabel40"
        Me.ElreVexSpaceLabel40.Size = New System.Drawing.Size(143, 13)
        Me.ElreVexSpaceLabel40.TabIndex = 329
        Me.ElreVexSpaceLabel40.Text = "Strategija kontaktiranja"
        '
        'contact_strategy
        '
        Me.contact_strategy.CentryAddNewAllowed = False
        Me.contact_strategy.CentryAutoFetchDataOnPopup = True
        Me.contact_strategy.CentryDataObjectType = Centry.mdlEnumerators.DataObjectType.ContactStrategy
        Me.contact_strategy.CentryEnabledEntry = True
        Me.contact_strategy.CentryEnabledFinder = True
        Me.contact_strategy.CentryReadOnly = False
        Me.contact_strategy.CentryReadOnlyShowLabel = False
        Me.contact_strategy.CentryRemoveAllowed = True
        Me.contact_strategy.CentryShowOnlyButton = False
        Me.contact_strategy.CentryWhere = ""
        Me.contact_strategy.ID = CType(Nothing, Long?)
        Me.contact_strategy.Location = New System.Drawing.Point(159, 39)
        Me.contact_strategy.Name = "contact_strategy"
        Me.contact_strategy.Size = New System.Drawing.Size(302, 20)
        Me.contact_strategy.TabIndex = 325
        '
        'pb_spremi
        '
        Me.pb_spremi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_spremi.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_spremi.Image = Global.Centry.My.Resources.Resources.save_16
        Me.pb_spremi.Location = New System.Drawing.Point(305, 71)
        Me.pb_spremi.Name = "pb_spremi"
        Me.pb_spremi.Size = New System.Drawing.Size(75, 23)
        Me.pb_spremi.TabIndex = 326
        Me.pb_spremi.Text = "Spremi"
        '
        'pb_izlaz
        '
        Me.pb_izlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_izlaz.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_izlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.pb_izlaz.Image = Global.Centry.My.Resources.Resources.exit_16
        Me.pb_izlaz.Location = New System.Drawing.Point(386, 71)
        Me.pb_izlaz.Name = "pb_izlaz"
        Me.pb_izlaz.Size = New System.Drawing.Size(75, 23)
        Me.pb_izlaz.TabIndex = 327
        Me.pb_izlaz.Text = "Izlaz"
        '
        'frmDocumentContactStrategy
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(473, 102)
        Me.ControlBox = False
        Me.Controls.Add(Me.pb_spremi)
        Me.Controls.Add(Me.pb_izlaz)
        Me.Controls.Add(Me.txtCaseCount)
        Me.Controls.Add(Me.ElreVexSpaceLabel2)
        Me.Controls.Add(Me.ElreVexSpaceLabel40)
        Me.Controls.Add(Me.contact_strategy)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDocumentContactStrategy"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Strategija kontaktiranja"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents pb_spremi As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_izlaz As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents txtCaseCount As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ElreVexSpaceLabel2 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel40 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents contact_strategy As ChooserControl
End Class
