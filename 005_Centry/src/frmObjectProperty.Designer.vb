<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmObjectProperty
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
        Me.pb_select = New DevExpress.XtraEditors.SimpleButton()
        Me.pb_unselect = New DevExpress.XtraEditors.SimpleButton()
        Me.groupObjectPropertyDef = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.pb_select_all = New DevExpress.XtraEditors.SimpleButton()
        Me.gridObjectPropertyDef = New ObdaBex.Workspace.ElreVexGridControl()
        Me.viewObjectPropertyDef = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.check_object_property = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.pb_unselect_all = New DevExpress.XtraEditors.SimpleButton()
        Me.groupObjectProperty = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.gridObjectProperty = New ObdaBex.Workspace.ElreVexGridControl()
        Me.ViewObjectProperty = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.pb_cancel = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_save = New ObdaBex.Workspace.ElreVexSimpleButton()
        CType(Me.groupObjectPropertyDef, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupObjectPropertyDef.SuspendLayout()
        CType(Me.gridObjectPropertyDef, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.viewObjectPropertyDef, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.check_object_property, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.groupObjectProperty, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupObjectProperty.SuspendLayout()
        CType(Me.gridObjectProperty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewObjectProperty, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pb_select
        '
        Me.pb_select.AllowFocus = False
        Me.pb_select.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_select.Image = Global.Centry.My.Resources.Resources.arrow_left_24
        Me.pb_select.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.pb_select.Location = New System.Drawing.Point(370, 200)
        Me.pb_select.Name = "pb_select"
        Me.pb_select.Size = New System.Drawing.Size(40, 23)
        Me.pb_select.TabIndex = 1
        '
        'pb_unselect
        '
        Me.pb_unselect.AllowFocus = False
        Me.pb_unselect.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_unselect.Image = Global.Centry.My.Resources.Resources.arrow_right_24
        Me.pb_unselect.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.pb_unselect.Location = New System.Drawing.Point(370, 229)
        Me.pb_unselect.Name = "pb_unselect"
        Me.pb_unselect.Size = New System.Drawing.Size(40, 23)
        Me.pb_unselect.TabIndex = 2
        '
        'groupObjectPropertyDef
        '
        Me.groupObjectPropertyDef.Controls.Add(Me.pb_select_all)
        Me.groupObjectPropertyDef.Controls.Add(Me.gridObjectPropertyDef)
        Me.groupObjectPropertyDef.Location = New System.Drawing.Point(416, 12)
        Me.groupObjectPropertyDef.Name = "groupObjectPropertyDef"
        Me.groupObjectPropertyDef.Size = New System.Drawing.Size(356, 513)
        Me.groupObjectPropertyDef.TabIndex = 205
        Me.groupObjectPropertyDef.Text = "Definirani atributi"
        '
        'pb_select_all
        '
        Me.pb_select_all.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_select_all.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.pb_select_all.Location = New System.Drawing.Point(5, 483)
        Me.pb_select_all.Name = "pb_select_all"
        Me.pb_select_all.Size = New System.Drawing.Size(85, 25)
        Me.pb_select_all.TabIndex = 4
        Me.pb_select_all.Text = "Odaberi sve"
        '
        'gridObjectPropertyDef
        '
        Me.gridObjectPropertyDef.Dock = System.Windows.Forms.DockStyle.Top
        Me.gridObjectPropertyDef.Location = New System.Drawing.Point(2, 20)
        Me.gridObjectPropertyDef.MainView = Me.viewObjectPropertyDef
        Me.gridObjectPropertyDef.Name = "gridObjectPropertyDef"
        Me.gridObjectPropertyDef.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.check_object_property})
        Me.gridObjectPropertyDef.Size = New System.Drawing.Size(352, 457)
        Me.gridObjectPropertyDef.TabIndex = 102
        Me.gridObjectPropertyDef.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.viewObjectPropertyDef})
        '
        'viewObjectPropertyDef
        '
        Me.viewObjectPropertyDef.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn2, Me.GridColumn1, Me.GridColumn5})
        Me.viewObjectPropertyDef.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.None
        Me.viewObjectPropertyDef.GridControl = Me.gridObjectPropertyDef
        Me.viewObjectPropertyDef.Name = "viewObjectPropertyDef"
        Me.viewObjectPropertyDef.OptionsCustomization.AllowFilter = False
        Me.viewObjectPropertyDef.OptionsCustomization.AllowSort = False
        Me.viewObjectPropertyDef.OptionsFilter.AllowColumnMRUFilterList = False
        Me.viewObjectPropertyDef.OptionsFilter.AllowFilterEditor = False
        Me.viewObjectPropertyDef.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.viewObjectPropertyDef.OptionsFilter.AllowMRUFilterList = False
        Me.viewObjectPropertyDef.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.viewObjectPropertyDef.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.viewObjectPropertyDef.OptionsView.ShowGroupPanel = False
        Me.viewObjectPropertyDef.OptionsView.ShowIndicator = False
        '
        'GridColumn2
        '
        Me.GridColumn2.ColumnEdit = Me.check_object_property
        Me.GridColumn2.FieldName = "checked"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.ShowCaption = False
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 0
        Me.GridColumn2.Width = 40
        '
        'check_object_property
        '
        Me.check_object_property.AutoHeight = False
        Me.check_object_property.Name = "check_object_property"
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Naziv"
        Me.GridColumn1.FieldName = "name"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.OptionsColumn.ReadOnly = True
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 150
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Oznaka"
        Me.GridColumn5.FieldName = "code"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.OptionsColumn.AllowEdit = False
        Me.GridColumn5.OptionsColumn.ReadOnly = True
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 1
        Me.GridColumn5.Width = 96
        '
        'pb_unselect_all
        '
        Me.pb_unselect_all.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_unselect_all.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.pb_unselect_all.Location = New System.Drawing.Point(262, 483)
        Me.pb_unselect_all.Name = "pb_unselect_all"
        Me.pb_unselect_all.Size = New System.Drawing.Size(85, 25)
        Me.pb_unselect_all.TabIndex = 3
        Me.pb_unselect_all.Text = "Ukloni sve"
        '
        'groupObjectProperty
        '
        Me.groupObjectProperty.Controls.Add(Me.gridObjectProperty)
        Me.groupObjectProperty.Controls.Add(Me.pb_unselect_all)
        Me.groupObjectProperty.Location = New System.Drawing.Point(12, 12)
        Me.groupObjectProperty.Name = "groupObjectProperty"
        Me.groupObjectProperty.Size = New System.Drawing.Size(352, 513)
        Me.groupObjectProperty.TabIndex = 206
        Me.groupObjectProperty.Text = "Odabrani atributi"
        '
        'gridObjectProperty
        '
        Me.gridObjectProperty.Dock = System.Windows.Forms.DockStyle.Top
        Me.gridObjectProperty.Location = New System.Drawing.Point(2, 20)
        Me.gridObjectProperty.MainView = Me.ViewObjectProperty
        Me.gridObjectProperty.Name = "gridObjectProperty"
        Me.gridObjectProperty.Size = New System.Drawing.Size(348, 457)
        Me.gridObjectProperty.TabIndex = 206
        Me.gridObjectProperty.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.ViewObjectProperty})
        '
        'ViewObjectProperty
        '
        Me.ViewObjectProperty.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn4, Me.GridColumn6})
        Me.ViewObjectProperty.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.None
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
        'pb_cancel
        '
        Me.pb_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_cancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.pb_cancel.Image = Global.Centry.My.Resources.Resources.exit_16
        Me.pb_cancel.Location = New System.Drawing.Point(697, 532)
        Me.pb_cancel.Name = "pb_cancel"
        Me.pb_cancel.Size = New System.Drawing.Size(75, 23)
        Me.pb_cancel.TabIndex = 208
        Me.pb_cancel.Text = "Izlaz"
        '
        'pb_save
        '
        Me.pb_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_save.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_save.Image = Global.Centry.My.Resources.Resources.save_16
        Me.pb_save.Location = New System.Drawing.Point(616, 532)
        Me.pb_save.Name = "pb_save"
        Me.pb_save.Size = New System.Drawing.Size(75, 23)
        Me.pb_save.TabIndex = 207
        Me.pb_save.Text = "Spremi"
        '
        'frmObjectProperty
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.pb_cancel
        Me.ClientSize = New System.Drawing.Size(784, 561)
        Me.Controls.Add(Me.pb_cancel)
        Me.Controls.Add(Me.pb_save)
        Me.Controls.Add(Me.groupObjectProperty)
        Me.Controls.Add(Me.pb_select)
        Me.Controls.Add(Me.groupObjectPropertyDef)
        Me.Controls.Add(Me.pb_unselect)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmObjectProperty"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Određivanje atributa"
        CType(Me.groupObjectPropertyDef, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupObjectPropertyDef.ResumeLayout(False)
        CType(Me.gridObjectPropertyDef, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.viewObjectPropertyDef, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.check_object_property, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.groupObjectProperty, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupObjectProperty.ResumeLayout(False)
        CType(Me.gridObjectProperty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewObjectProperty, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pb_select As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pb_unselect As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents groupObjectPropertyDef As ObdaBex.Workspace.ElreVexGroupControl
    Friend WithEvents pb_select_all As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents gridObjectPropertyDef As ObdaBex.Workspace.ElreVexGridControl
    Friend WithEvents viewObjectPropertyDef As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents pb_unselect_all As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents groupObjectProperty As ObdaBex.Workspace.ElreVexGroupControl
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents check_object_property As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gridObjectProperty As ObdaBex.Workspace.ElreVexGridControl
    Friend WithEvents ViewObjectProperty As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents pb_cancel As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_save As ObdaBex.Workspace.ElreVexSimpleButton
End Class
