<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDocumentPersonDeactivate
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
        Me.ElreVexPictureEdit1 = New ObdaBex.Workspace.ElreVexPictureEdit
        Me.pb_izlaz = New ObdaBex.Workspace.ElreVexSimpleButton
        Me.pb_spremi = New ObdaBex.Workspace.ElreVexSimpleButton
        Me.lblCurrency = New ObdaBex.Workspace.ElreVexSpaceLabel
        Me.InactivityReason = New Centry.ChooserControl
        CType(Me.ElreVexPictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ElreVexPictureEdit1
        '
        Me.ElreVexPictureEdit1.EditValue = My.Resources.Resources.user_48
        Me.ElreVexPictureEdit1.Location = New System.Drawing.Point(12, 12)
        Me.ElreVexPictureEdit1.Name = "ElreVexPictureEdit1"
        Me.ElreVexPictureEdit1.Properties.AllowFocused = False
        Me.ElreVexPictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ElreVexPictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.ElreVexPictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ElreVexPictureEdit1.Size = New System.Drawing.Size(53, 58)
        Me.ElreVexPictureEdit1.TabIndex = 205
        '
        'pb_izlaz
        '
        Me.pb_izlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_izlaz.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_izlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.pb_izlaz.Image = My.Resources.Resources.exit_16
        Me.pb_izlaz.Location = New System.Drawing.Point(465, 81)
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
        Me.pb_spremi.Location = New System.Drawing.Point(314, 81)
        Me.pb_spremi.Name = "pb_spremi"
        Me.pb_spremi.Size = New System.Drawing.Size(145, 23)
        Me.pb_spremi.TabIndex = 100
        Me.pb_spremi.Text = "Deaktiviraj osobu"
        '
        'lblCurrency
        '
        Me.lblCurrency.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblCurrency.FillEmptySpace = True
        Me.lblCurrency.Location = New System.Drawing.Point(84, 34)
        Me.lblCurrency.Name = "lblCurrency"
        Me.lblCurrency.Size = New System.Drawing.Size(166, 13)
        Me.lblCurrency.TabIndex = 206
        Me.lblCurrency.Text = "Razlog neaktivnosti"
        '
        'InactivityReason
        '
        Me.InactivityReason.CentryAddNewAllowed = False
        Me.InactivityReason.CentryDataObjectType = mdlEnumerators.DataObjectType.InactivityReason
        Me.InactivityReason.CentryEnabledEntry = True
        Me.InactivityReason.CentryEnabledFinder = True
        Me.InactivityReason.CentryReadOnly = False
        Me.InactivityReason.CentryReadOnlyShowLabel = False
        Me.InactivityReason.CentryRemoveAllowed = True
        Me.InactivityReason.CentryShowOnlyButton = False
        Me.InactivityReason.CentryWhere = ""
        Me.InactivityReason.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.InactivityReason.ID = CType(Nothing, Long?)
        Me.InactivityReason.Location = New System.Drawing.Point(256, 32)
        Me.InactivityReason.Name = "InactivityReason"
        Me.InactivityReason.Size = New System.Drawing.Size(284, 20)
        Me.InactivityReason.TabIndex = 0
        '
        'frmDocumentPersonDeactivate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.pb_izlaz
        Me.ClientSize = New System.Drawing.Size(552, 116)
        Me.Controls.Add(Me.lblCurrency)
        Me.Controls.Add(Me.InactivityReason)
        Me.Controls.Add(Me.ElreVexPictureEdit1)
        Me.Controls.Add(Me.pb_izlaz)
        Me.Controls.Add(Me.pb_spremi)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDocumentPersonDeactivate"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Deaktivacija osobe u predmetu"
        CType(Me.ElreVexPictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ElreVexPictureEdit1 As ObdaBex.Workspace.ElreVexPictureEdit
    Friend WithEvents pb_izlaz As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_spremi As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents lblCurrency As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents InactivityReason As Centry.ChooserControl
End Class
