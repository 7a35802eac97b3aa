<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmErrorMessage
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
        Me.ElreVexXtraTabControl1 = New ObdaBex.Workspace.ElreVexXtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.ErrorText = New ObdaBex.Workspace.ElreVexMemoEdit()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.SourceText = New ObdaBex.Workspace.ElreVexMemoEdit()
        Me.pb_email = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_copy = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_izlaz = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_spremi = New ObdaBex.Workspace.ElreVexSimpleButton()
        CType(Me.ElreVexXtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexXtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.ErrorText.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.SourceText.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ElreVexXtraTabControl1
        '
        Me.ElreVexXtraTabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ElreVexXtraTabControl1.Location = New System.Drawing.Point(12, 12)
        Me.ElreVexXtraTabControl1.Name = "ElreVexXtraTabControl1"
        Me.ElreVexXtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.ElreVexXtraTabControl1.Size = New System.Drawing.Size(654, 432)
        Me.ElreVexXtraTabControl1.TabIndex = 0
        Me.ElreVexXtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.ErrorText)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(648, 404)
        Me.XtraTabPage1.Text = "Greška"
        '
        'ErrorText
        '
        Me.ErrorText.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ErrorText.Location = New System.Drawing.Point(0, 0)
        Me.ErrorText.Name = "ErrorText"
        Me.ErrorText.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ErrorText.Properties.ReadOnly = True
        Me.ErrorText.Size = New System.Drawing.Size(648, 404)
        Me.ErrorText.TabIndex = 0
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.SourceText)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(648, 404)
        Me.XtraTabPage2.Text = "Izvor"
        '
        'SourceText
        '
        Me.SourceText.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SourceText.Location = New System.Drawing.Point(0, 0)
        Me.SourceText.Name = "SourceText"
        Me.SourceText.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SourceText.Properties.ReadOnly = True
        Me.SourceText.Size = New System.Drawing.Size(648, 404)
        Me.SourceText.TabIndex = 1
        '
        'pb_email
        '
        Me.pb_email.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pb_email.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_email.Location = New System.Drawing.Point(130, 450)
        Me.pb_email.Name = "pb_email"
        Me.pb_email.Size = New System.Drawing.Size(112, 23)
        Me.pb_email.TabIndex = 109
        Me.pb_email.Text = "Pošalji podršci"
        '
        'pb_copy
        '
        Me.pb_copy.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pb_copy.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_copy.Location = New System.Drawing.Point(12, 450)
        Me.pb_copy.Name = "pb_copy"
        Me.pb_copy.Size = New System.Drawing.Size(112, 23)
        Me.pb_copy.TabIndex = 108
        Me.pb_copy.Text = "Kopiraj u clipboard"
        '
        'pb_izlaz
        '
        Me.pb_izlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_izlaz.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_izlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.pb_izlaz.Image = My.Resources.Resources.exit_16
        Me.pb_izlaz.Location = New System.Drawing.Point(586, 450)
        Me.pb_izlaz.Name = "pb_izlaz"
        Me.pb_izlaz.Size = New System.Drawing.Size(75, 23)
        Me.pb_izlaz.TabIndex = 111
        Me.pb_izlaz.Text = "Izlaz"
        '
        'pb_spremi
        '
        Me.pb_spremi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_spremi.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_spremi.Image = My.Resources.Resources.save_16
        Me.pb_spremi.Location = New System.Drawing.Point(505, 450)
        Me.pb_spremi.Name = "pb_spremi"
        Me.pb_spremi.Size = New System.Drawing.Size(75, 23)
        Me.pb_spremi.TabIndex = 110
        Me.pb_spremi.Text = "Spremi"
        '
        'frmErrorMessage
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.pb_izlaz
        Me.ClientSize = New System.Drawing.Size(678, 485)
        Me.Controls.Add(Me.pb_izlaz)
        Me.Controls.Add(Me.pb_spremi)
        Me.Controls.Add(Me.pb_email)
        Me.Controls.Add(Me.pb_copy)
        Me.Controls.Add(Me.ElreVexXtraTabControl1)
        Me.Name = "frmErrorMessage"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Greška"
        CType(Me.ElreVexXtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexXtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.ErrorText.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.SourceText.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ElreVexXtraTabControl1 As ObdaBex.Workspace.ElreVexXtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents pb_email As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_copy As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_izlaz As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_spremi As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents ErrorText As ObdaBex.Workspace.ElreVexMemoEdit
    Friend WithEvents SourceText As ObdaBex.Workspace.ElreVexMemoEdit
End Class
