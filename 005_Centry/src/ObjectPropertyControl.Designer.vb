<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ObjectPropertyControl
    Inherits System.Windows.Forms.UserControl

    'UserControl esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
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

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.pb_edit = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.gridObjectProperty = New ObdaBex.Workspace.ElreVexGridControl()
        Me.ViewObjectProperty = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.gridObjectProperty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewObjectProperty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.pb_edit)
        Me.GroupControl1.Controls.Add(Me.gridObjectProperty)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(258, 290)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "Atributi"
        '
        'pb_edit
        '
        Me.pb_edit.AllowFocus = False
        Me.pb_edit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pb_edit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_edit.Image = My.Resources.Resources.document_edit_16
        Me.pb_edit.Location = New System.Drawing.Point(5, 262)
        Me.pb_edit.Name = "pb_edit"
        Me.pb_edit.Size = New System.Drawing.Size(75, 23)
        Me.pb_edit.TabIndex = 101
        Me.pb_edit.Text = "Uredi"
        '
        'gridObjectProperty
        '
        Me.gridObjectProperty.Dock = System.Windows.Forms.DockStyle.Top
        Me.gridObjectProperty.Location = New System.Drawing.Point(2, 20)
        Me.gridObjectProperty.MainView = Me.ViewObjectProperty
        Me.gridObjectProperty.Name = "gridObjectProperty"
        Me.gridObjectProperty.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1})
        Me.gridObjectProperty.Size = New System.Drawing.Size(254, 236)
        Me.gridObjectProperty.TabIndex = 207
        Me.gridObjectProperty.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.ViewObjectProperty})
        '
        'ViewObjectProperty
        '
        Me.ViewObjectProperty.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn4, Me.GridColumn6})
        Me.ViewObjectProperty.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.ViewObjectProperty.GridControl = Me.gridObjectProperty
        Me.ViewObjectProperty.Name = "ViewObjectProperty"
        Me.ViewObjectProperty.OptionsCustomization.AllowFilter = False
        Me.ViewObjectProperty.OptionsCustomization.AllowSort = False
        Me.ViewObjectProperty.OptionsFilter.AllowColumnMRUFilterList = False
        Me.ViewObjectProperty.OptionsFilter.AllowFilterEditor = False
        Me.ViewObjectProperty.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.ViewObjectProperty.OptionsFilter.AllowMRUFilterList = False
        Me.ViewObjectProperty.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.ViewObjectProperty.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.ViewObjectProperty.OptionsView.ShowGroupPanel = False
        Me.ViewObjectProperty.OptionsView.ShowIndicator = False
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Naziv"
        Me.GridColumn4.FieldName = "name"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowEdit = False
        Me.GridColumn4.OptionsColumn.ReadOnly = True
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 0
        Me.GridColumn4.Width = 150
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Oznaka"
        Me.GridColumn6.FieldName = "code"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.OptionsColumn.AllowEdit = False
        Me.GridColumn6.OptionsColumn.ReadOnly = True
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 1
        Me.GridColumn6.Width = 96
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        '
        'ObjectPropertyControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.GroupControl1)
        Me.Enabled = False
        Me.Name = "ObjectPropertyControl"
        Me.Size = New System.Drawing.Size(258, 290)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.gridObjectProperty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewObjectProperty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents gridObjectProperty As ObdaBex.Workspace.ElreVexGridControl
    Friend WithEvents ViewObjectProperty As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents pb_edit As ObdaBex.Workspace.ElreVexSimpleButton
End Class
