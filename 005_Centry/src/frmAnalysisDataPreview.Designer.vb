<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAnalysisDataPreview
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
        Me.gridDataPreview = New ObdaBex.Workspace.ElreVexGridControl()
        Me.viewDataPreview = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.panelTop = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.lblTitle = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.ElreVexPanelControl1 = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.ElreVexPanelControl2 = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.btnClose = New ObdaBex.Workspace.ElreVexSimpleButton()
        CType(Me.gridDataPreview, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.viewDataPreview, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.panelTop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelTop.SuspendLayout()
        CType(Me.ElreVexPanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexPanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gridDataPreview
        '
        Me.gridDataPreview.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gridDataPreview.Location = New System.Drawing.Point(5, 94)
        Me.gridDataPreview.MainView = Me.viewDataPreview
        Me.gridDataPreview.Name = "gridDataPreview"
        Me.gridDataPreview.Size = New System.Drawing.Size(908, 516)
        Me.gridDataPreview.TabIndex = 0
        Me.gridDataPreview.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.viewDataPreview})
        '
        'viewDataPreview
        '
        Me.viewDataPreview.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
        Me.viewDataPreview.GridControl = Me.gridDataPreview
        Me.viewDataPreview.Name = "viewDataPreview"
        Me.viewDataPreview.OptionsBehavior.Editable = False
        Me.viewDataPreview.OptionsBehavior.ReadOnly = True
        Me.viewDataPreview.OptionsCustomization.AllowFilter = False
        Me.viewDataPreview.OptionsFilter.AllowColumnMRUFilterList = False
        Me.viewDataPreview.OptionsFilter.AllowFilterEditor = False
        Me.viewDataPreview.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.viewDataPreview.OptionsFilter.AllowMRUFilterList = False
        Me.viewDataPreview.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.viewDataPreview.OptionsView.ShowGroupPanel = False
        Me.viewDataPreview.OptionsView.ShowIndicator = False
        '
        'panelTop
        '
        Me.panelTop.Controls.Add(Me.lblTitle)
        Me.panelTop.Controls.Add(Me.ElreVexPanelControl1)
        Me.panelTop.Controls.Add(Me.ElreVexPanelControl2)
        Me.panelTop.Controls.Add(Me.btnClose)
        Me.panelTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.panelTop.Location = New System.Drawing.Point(5, 5)
        Me.panelTop.Name = "panelTop"
        Me.panelTop.Size = New System.Drawing.Size(908, 89)
        Me.panelTop.TabIndex = 220
        '
        'lblTitle
        '
        Me.lblTitle.Appearance.Font = New System.Drawing.Font("Tahoma", 18.0!)
        Me.lblTitle.Location = New System.Drawing.Point(14, 9)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(198, 29)
        Me.lblTitle.TabIndex = 218
        Me.lblTitle.Text = "Pregleda podataka"
        '
        'ElreVexPanelControl1
        '
        Me.ElreVexPanelControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ElreVexPanelControl1.Location = New System.Drawing.Point(14, 45)
        Me.ElreVexPanelControl1.Name = "ElreVexPanelControl1"
        Me.ElreVexPanelControl1.Size = New System.Drawing.Size(882, 2)
        Me.ElreVexPanelControl1.TabIndex = 215
        '
        'ElreVexPanelControl2
        '
        Me.ElreVexPanelControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ElreVexPanelControl2.Location = New System.Drawing.Point(14, 75)
        Me.ElreVexPanelControl2.Name = "ElreVexPanelControl2"
        Me.ElreVexPanelControl2.Size = New System.Drawing.Size(882, 2)
        Me.ElreVexPanelControl2.TabIndex = 216
        '
        'btnClose
        '
        Me.btnClose.AllowFocus = False
        Me.btnClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Image = My.Resources.Resources.exit_16
        Me.btnClose.Location = New System.Drawing.Point(14, 49)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 1
        Me.btnClose.Text = "Izlaz"
        '
        'frmAnalysisDataPreview
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(918, 615)
        Me.ControlBox = False
        Me.Controls.Add(Me.gridDataPreview)
        Me.Controls.Add(Me.panelTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAnalysisDataPreview"
        Me.Padding = New System.Windows.Forms.Padding(5)
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Pregled podataka"
        CType(Me.gridDataPreview, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.viewDataPreview, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.panelTop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelTop.ResumeLayout(False)
        Me.panelTop.PerformLayout()
        CType(Me.ElreVexPanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexPanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gridDataPreview As ObdaBex.Workspace.ElreVexGridControl
    Friend WithEvents viewDataPreview As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents panelTop As ObdaBex.Workspace.ElreVexPanelControl
    Friend WithEvents lblTitle As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents ElreVexPanelControl1 As ObdaBex.Workspace.ElreVexPanelControl
    Friend WithEvents ElreVexPanelControl2 As ObdaBex.Workspace.ElreVexPanelControl
    Friend WithEvents btnClose As ObdaBex.Workspace.ElreVexSimpleButton
End Class
