<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMediaCallChoose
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
        Me.NC = New DevExpress.XtraNavBar.NavBarControl()
        Me.GroupOptions = New DevExpress.XtraNavBar.NavBarGroup()
        CType(Me.NC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pb_izlaz
        '
        Me.pb_izlaz.AllowFocus = False
        Me.pb_izlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_izlaz.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_izlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.pb_izlaz.Image = Global.Centry.My.Resources.Resources.exit_16
        Me.pb_izlaz.Location = New System.Drawing.Point(65, 268)
        Me.pb_izlaz.Name = "pb_izlaz"
        Me.pb_izlaz.Size = New System.Drawing.Size(75, 23)
        Me.pb_izlaz.TabIndex = 102
        Me.pb_izlaz.Text = "Izlaz"
        '
        'NC
        '
        Me.NC.ActiveGroup = Me.GroupOptions
        Me.NC.Dock = System.Windows.Forms.DockStyle.Top
        Me.NC.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.GroupOptions})
        Me.NC.HideGroupCaptions = True
        Me.NC.LinkSelectionMode = DevExpress.XtraNavBar.LinkSelectionModeType.OneInControl
        Me.NC.Location = New System.Drawing.Point(0, 0)
        Me.NC.Name = "NC"
        Me.NC.OptionsNavPane.AllowOptionsMenuItem = True
        Me.NC.OptionsNavPane.ExpandedWidth = 215
        Me.NC.OptionsNavPane.ShowExpandButton = False
        Me.NC.OptionsNavPane.ShowOverflowButton = False
        Me.NC.OptionsNavPane.ShowOverflowPanel = False
        Me.NC.OptionsNavPane.ShowSplitter = False
        Me.NC.ShowGroupHint = False
        Me.NC.Size = New System.Drawing.Size(215, 266)
        Me.NC.TabIndex = 325
        Me.NC.Text = "NavBarControl1"
        Me.NC.View = New DevExpress.XtraNavBar.ViewInfo.SkinNavigationPaneViewInfoRegistrator()
        '
        'GroupOptions
        '
        Me.GroupOptions.Caption = "Odaberite telefonski broj"
        Me.GroupOptions.Expanded = True
        Me.GroupOptions.Name = "GroupOptions"
        Me.GroupOptions.NavigationPaneVisible = False
        Me.GroupOptions.SelectedLinkIndex = 7
        '
        'frmMediaCallChoose
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.pb_izlaz
        Me.ClientSize = New System.Drawing.Size(215, 303)
        Me.ControlBox = False
        Me.Controls.Add(Me.NC)
        Me.Controls.Add(Me.pb_izlaz)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMediaCallChoose"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.NC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents pb_izlaz As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents NC As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents GroupOptions As DevExpress.XtraNavBar.NavBarGroup
End Class
