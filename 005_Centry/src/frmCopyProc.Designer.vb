<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCopyProc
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
        Me.panelTop = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.btnSave = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.lblTitle = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.ElreVexPanelControl1 = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.ElreVexPanelControl2 = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.btnClose = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.groupProcedure = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.gridImportProc = New DevExpress.XtraGrid.GridControl()
        Me.viewImportProc = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.repItemCheckEdit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.panelButtonContainer = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.btnUncheckAll = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.btnSelectAll = New ObdaBex.Workspace.ElreVexSimpleButton()
        CType(Me.panelTop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelTop.SuspendLayout()
        CType(Me.ElreVexPanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexPanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.groupProcedure, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupProcedure.SuspendLayout()
        CType(Me.gridImportProc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.viewImportProc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.repItemCheckEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.panelButtonContainer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelButtonContainer.SuspendLayout()
        Me.SuspendLayout()
        '
        'panelTop
        '
        Me.panelTop.Controls.Add(Me.btnSave)
        Me.panelTop.Controls.Add(Me.lblTitle)
        Me.panelTop.Controls.Add(Me.ElreVexPanelControl1)
        Me.panelTop.Controls.Add(Me.ElreVexPanelControl2)
        Me.panelTop.Controls.Add(Me.btnClose)
        Me.panelTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.panelTop.Location = New System.Drawing.Point(5, 5)
        Me.panelTop.Name = "panelTop"
        Me.panelTop.Size = New System.Drawing.Size(639, 89)
        Me.panelTop.TabIndex = 221
        '
        'btnSave
        '
        Me.btnSave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSave.Image = My.Resources.Resources.save_16
        Me.btnSave.Location = New System.Drawing.Point(95, 49)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 0
        Me.btnSave.Text = "Spremi"
        '
        'lblTitle
        '
        Me.lblTitle.Appearance.Font = New System.Drawing.Font("Tahoma", 18.0!)
        Me.lblTitle.Location = New System.Drawing.Point(14, 9)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(215, 29)
        Me.lblTitle.TabIndex = 218
        Me.lblTitle.Text = "Kopiranje procedure"
        '
        'ElreVexPanelControl1
        '
        Me.ElreVexPanelControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ElreVexPanelControl1.Location = New System.Drawing.Point(14, 45)
        Me.ElreVexPanelControl1.Name = "ElreVexPanelControl1"
        Me.ElreVexPanelControl1.Size = New System.Drawing.Size(613, 2)
        Me.ElreVexPanelControl1.TabIndex = 215
        '
        'ElreVexPanelControl2
        '
        Me.ElreVexPanelControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ElreVexPanelControl2.Location = New System.Drawing.Point(14, 75)
        Me.ElreVexPanelControl2.Name = "ElreVexPanelControl2"
        Me.ElreVexPanelControl2.Size = New System.Drawing.Size(613, 2)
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
        Me.btnClose.TabIndex = 4
        Me.btnClose.Text = "Izlaz"
        '
        'groupProcedure
        '
        Me.groupProcedure.Controls.Add(Me.gridImportProc)
        Me.groupProcedure.Controls.Add(Me.panelButtonContainer)
        Me.groupProcedure.Dock = System.Windows.Forms.DockStyle.Fill
        Me.groupProcedure.Location = New System.Drawing.Point(5, 94)
        Me.groupProcedure.Name = "groupProcedure"
        Me.groupProcedure.Size = New System.Drawing.Size(639, 556)
        Me.groupProcedure.TabIndex = 222
        Me.groupProcedure.Text = "Importne procedure"
        '
        'gridImportProc
        '
        Me.gridImportProc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gridImportProc.Location = New System.Drawing.Point(2, 57)
        Me.gridImportProc.MainView = Me.viewImportProc
        Me.gridImportProc.Name = "gridImportProc"
        Me.gridImportProc.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.repItemCheckEdit})
        Me.gridImportProc.Size = New System.Drawing.Size(635, 497)
        Me.gridImportProc.TabIndex = 7
        Me.gridImportProc.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.viewImportProc, Me.GridView1})
        '
        'viewImportProc
        '
        Me.viewImportProc.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn3, Me.GridColumn5, Me.GridColumn1, Me.GridColumn2, Me.GridColumn4, Me.GridColumn6})
        Me.viewImportProc.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.viewImportProc.GridControl = Me.gridImportProc
        Me.viewImportProc.Name = "viewImportProc"
        Me.viewImportProc.OptionsCustomization.AllowFilter = False
        Me.viewImportProc.OptionsFilter.AllowColumnMRUFilterList = False
        Me.viewImportProc.OptionsFilter.AllowFilterEditor = False
        Me.viewImportProc.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.viewImportProc.OptionsFilter.AllowMRUFilterList = False
        Me.viewImportProc.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.viewImportProc.OptionsView.ColumnAutoWidth = False
        Me.viewImportProc.OptionsView.EnableAppearanceEvenRow = True
        Me.viewImportProc.OptionsView.EnableAppearanceOddRow = True
        Me.viewImportProc.OptionsView.ShowGroupPanel = False
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "id"
        Me.GridColumn3.FieldName = "id"
        Me.GridColumn3.Name = "GridColumn3"
        '
        'GridColumn5
        '
        Me.GridColumn5.ColumnEdit = Me.repItemCheckEdit
        Me.GridColumn5.FieldName = "check"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.OptionsColumn.ShowCaption = False
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 0
        Me.GridColumn5.Width = 33
        '
        'repItemCheckEdit
        '
        Me.repItemCheckEdit.AutoHeight = False
        Me.repItemCheckEdit.Name = "repItemCheckEdit"
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Naziv"
        Me.GridColumn1.FieldName = "name"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.OptionsColumn.ReadOnly = True
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 1
        Me.GridColumn1.Width = 149
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Opis"
        Me.GridColumn2.FieldName = "description"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.OptionsColumn.ReadOnly = True
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 2
        Me.GridColumn2.Width = 149
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Tip"
        Me.GridColumn4.FieldName = "type"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowEdit = False
        Me.GridColumn4.OptionsColumn.ReadOnly = True
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 3
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "GridColumn6"
        Me.GridColumn6.FieldName = "project_id"
        Me.GridColumn6.Name = "GridColumn6"
        '
        'GridView1
        '
        Me.GridView1.GridControl = Me.gridImportProc
        Me.GridView1.Name = "GridView1"
        '
        'panelButtonContainer
        '
        Me.panelButtonContainer.Controls.Add(Me.btnUncheckAll)
        Me.panelButtonContainer.Controls.Add(Me.btnSelectAll)
        Me.panelButtonContainer.Dock = System.Windows.Forms.DockStyle.Top
        Me.panelButtonContainer.Location = New System.Drawing.Point(2, 21)
        Me.panelButtonContainer.Name = "panelButtonContainer"
        Me.panelButtonContainer.Size = New System.Drawing.Size(635, 36)
        Me.panelButtonContainer.TabIndex = 8
        '
        'btnUncheckAll
        '
        Me.btnUncheckAll.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnUncheckAll.Image = My.Resources.Resources.uncheck_all_16
        Me.btnUncheckAll.Location = New System.Drawing.Point(108, 6)
        Me.btnUncheckAll.Name = "btnUncheckAll"
        Me.btnUncheckAll.Size = New System.Drawing.Size(102, 23)
        Me.btnUncheckAll.TabIndex = 0
        Me.btnUncheckAll.Text = "Makni oznake"
        '
        'btnSelectAll
        '
        Me.btnSelectAll.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSelectAll.Image = My.Resources.Resources.check_all_16
        Me.btnSelectAll.Location = New System.Drawing.Point(12, 6)
        Me.btnSelectAll.Name = "btnSelectAll"
        Me.btnSelectAll.Size = New System.Drawing.Size(90, 23)
        Me.btnSelectAll.TabIndex = 0
        Me.btnSelectAll.Text = "Označi sve"
        '
        'frmCopyProc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(649, 655)
        Me.ControlBox = False
        Me.Controls.Add(Me.groupProcedure)
        Me.Controls.Add(Me.panelTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCopyProc"
        Me.Padding = New System.Windows.Forms.Padding(5)
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Importne procedure"
        CType(Me.panelTop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelTop.ResumeLayout(False)
        Me.panelTop.PerformLayout()
        CType(Me.ElreVexPanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexPanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.groupProcedure, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupProcedure.ResumeLayout(False)
        CType(Me.gridImportProc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.viewImportProc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.repItemCheckEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.panelButtonContainer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelButtonContainer.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents panelTop As ObdaBex.Workspace.ElreVexPanelControl
    Friend WithEvents lblTitle As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents ElreVexPanelControl1 As ObdaBex.Workspace.ElreVexPanelControl
    Friend WithEvents ElreVexPanelControl2 As ObdaBex.Workspace.ElreVexPanelControl
    Friend WithEvents btnClose As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents groupProcedure As ObdaBex.Workspace.ElreVexGroupControl
    Friend WithEvents gridImportProc As DevExpress.XtraGrid.GridControl
    Friend WithEvents viewImportProc As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents repItemCheckEdit As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents panelButtonContainer As ObdaBex.Workspace.ElreVexPanelControl
    Friend WithEvents btnSelectAll As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnSave As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents btnUncheckAll As ObdaBex.Workspace.ElreVexSimpleButton
End Class
