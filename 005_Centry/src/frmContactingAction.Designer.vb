<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmContactingAction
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmContactingAction))
        Me.Action = New Centry.ChooserControl()
        Me.ElreVexSpaceLabel8 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ActionDate = New ObdaBex.Workspace.ElreVexDateEdit()
        Me.ElreVexSpaceLabel2 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.pb_close = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_save = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.ActionDescription = New ObdaBex.Workspace.ElreVexMemoEdit()
        Me.ElreVexSpaceLabel1 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        CType(Me.ActionDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ActionDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ActionDescription.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Action
        '
        Me.Action.CentryAddNewAllowed = True
        Me.Action.CentryAutoFetchDataOnPopup = True
        Me.Action.CentryDataObjectType = Centry.DataObjectType.Action
        Me.Action.CentryEnabledEntry = True
        Me.Action.CentryEnabledFinder = True
        Me.Action.CentryReadOnly = False
        Me.Action.CentryReadOnlyShowLabel = False
        Me.Action.CentryRemoveAllowed = True
        Me.Action.CentryShowOnlyButton = False
        Me.Action.CentryWhere = ""
        Me.Action.ID = Nothing
        Me.Action.IDArray = CType(resources.GetObject("Action.IDArray"), System.Collections.Generic.List(Of Long))
        Me.Action.Location = New System.Drawing.Point(113, 9)
        Me.Action.MultiSelect = False
        Me.Action.Name = "Action"
        Me.Action.Size = New System.Drawing.Size(300, 20)
        Me.Action.TabIndex = 1
        '
        'ElreVexSpaceLabel8
        '
        Me.ElreVexSpaceLabel8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel8.FillEmptySpace = True
        Me.ElreVexSpaceLabel8.Location = New System.Drawing.Point(12, 13)
        Me.ElreVexSpaceLabel8.Name = "ElreVexSpaceLabel8"
        Me.ElreVexSpaceLabel8.Size = New System.Drawing.Size(95, 13)
        Me.ElreVexSpaceLabel8.TabIndex = 312
        Me.ElreVexSpaceLabel8.Text = "Radnja"
        '
        'ActionDate
        '
        Me.ActionDate.EditValue = Nothing
        Me.ActionDate.Location = New System.Drawing.Point(113, 35)
        Me.ActionDate.Name = "ActionDate"
        Me.ActionDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ActionDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ActionDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.ActionDate.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.ActionDate.Size = New System.Drawing.Size(150, 20)
        Me.ActionDate.TabIndex = 2
        '
        'ElreVexSpaceLabel2
        '
        Me.ElreVexSpaceLabel2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel2.FillEmptySpace = True
        Me.ElreVexSpaceLabel2.Location = New System.Drawing.Point(12, 39)
        Me.ElreVexSpaceLabel2.Name = "ElreVexSpaceLabel2"
        Me.ElreVexSpaceLabel2.Size = New System.Drawing.Size(95, 13)
        Me.ElreVexSpaceLabel2.TabIndex = 314
        Me.ElreVexSpaceLabel2.Text = "Datum"
        '
        'pb_close
        '
        Me.pb_close.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_close.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_close.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.pb_close.Image = My.Resources.Resources.exit_16
        Me.pb_close.Location = New System.Drawing.Point(372, 144)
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
        Me.pb_save.Location = New System.Drawing.Point(291, 144)
        Me.pb_save.Name = "pb_save"
        Me.pb_save.Size = New System.Drawing.Size(75, 23)
        Me.pb_save.TabIndex = 101
        Me.pb_save.Text = "Spremi"
        '
        'ActionDescription
        '
        Me.ActionDescription.Location = New System.Drawing.Point(113, 61)
        Me.ActionDescription.Name = "ActionDescription"
        Me.ActionDescription.Properties.MaxLength = 4000
        Me.ActionDescription.Size = New System.Drawing.Size(300, 66)
        Me.ActionDescription.TabIndex = 3
        '
        'ElreVexSpaceLabel1
        '
        Me.ElreVexSpaceLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel1.FillEmptySpace = True
        Me.ElreVexSpaceLabel1.Location = New System.Drawing.Point(12, 64)
        Me.ElreVexSpaceLabel1.Name = "ElreVexSpaceLabel1"
        Me.ElreVexSpaceLabel1.Size = New System.Drawing.Size(95, 13)
        Me.ElreVexSpaceLabel1.TabIndex = 318
        Me.ElreVexSpaceLabel1.Text = "Opis radnje"
        '
        'frmContactingAction
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.pb_close
        Me.ClientSize = New System.Drawing.Size(455, 174)
        Me.Controls.Add(Me.ActionDescription)
        Me.Controls.Add(Me.ElreVexSpaceLabel1)
        Me.Controls.Add(Me.pb_close)
        Me.Controls.Add(Me.pb_save)
        Me.Controls.Add(Me.ActionDate)
        Me.Controls.Add(Me.ElreVexSpaceLabel2)
        Me.Controls.Add(Me.Action)
        Me.Controls.Add(Me.ElreVexSpaceLabel8)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmContactingAction"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Radnja"
        CType(Me.ActionDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ActionDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ActionDescription.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Action As ChooserControl
    Friend WithEvents ElreVexSpaceLabel8 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ActionDate As ObdaBex.Workspace.ElreVexDateEdit
    Friend WithEvents ElreVexSpaceLabel2 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents pb_close As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_save As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents ActionDescription As ObdaBex.Workspace.ElreVexMemoEdit
    Friend WithEvents ElreVexSpaceLabel1 As ObdaBex.Workspace.ElreVexSpaceLabel
End Class
