<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmDocumentExportTemplate
    Inherits ObdaBex.Workspace.ElreVexEditForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim FilterField1 As ObdaBex.Workspace.Classes.ElreVexFilterField = New ObdaBex.Workspace.Classes.ElreVexFilterField()
        Me.ElreVexGroupControl1 = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.SearchFilter = New ObdaBex.Workspace.ElreVexFilterControl()
        Me.grd_export_templates = New DevExpress.XtraGrid.GridControl()
        Me.view_templates = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.pb_odaberi = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_izlaz = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.grd_export_template_fields = New DevExpress.XtraGrid.GridControl()
        Me.view_template_fields = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        CType(Me.ElreVexGroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexGroupControl1.SuspendLayout()
        CType(Me.grd_export_templates, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.view_templates, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grd_export_template_fields, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.view_template_fields, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ElreVexGroupControl1
        '
        Me.ElreVexGroupControl1.Controls.Add(Me.SearchFilter)
        Me.ElreVexGroupControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.ElreVexGroupControl1.Location = New System.Drawing.Point(0, 0)
        Me.ElreVexGroupControl1.Name = "ElreVexGroupControl1"
        Me.ElreVexGroupControl1.Padding = New System.Windows.Forms.Padding(5)
        Me.ElreVexGroupControl1.Size = New System.Drawing.Size(793, 110)
        Me.ElreVexGroupControl1.TabIndex = 27
        Me.ElreVexGroupControl1.Text = "Pretraga"
        '
        'SearchFilter
        '
        Me.SearchFilter.ElreVexDatabaseLayer = Nothing
        Me.SearchFilter.ElreVexFilterColumns = 1
        FilterField1.Caption = "Naziv"
        FilterField1.ChooserCustomDisplayField = ""
        FilterField1.ChooserCustomPrimaryKey = ""
        FilterField1.ChooserCustomQuery = Nothing
        FilterField1.ChooserCustomTableName = ""
        FilterField1.ChooserDataTable = ObdaBex.Workspace.Enumerators.ElreVexDataTableType.None
        FilterField1.ChooserDropDownSize = New System.Drawing.Size(0, 0)
        FilterField1.ChooserShowGridHeader = False
        FilterField1.ColumnType = ObdaBex.Database.Types.DatabaseLayerDBType.String
        FilterField1.Compare1 = ObdaBex.Workspace.Enumerators.ElreVexFilterCompareType.Equal
        FilterField1.Compare2 = ObdaBex.Workspace.Enumerators.ElreVexFilterCompareType.Equal
        FilterField1.FieldName = "name"
        FilterField1.FilterType = ObdaBex.Workspace.Enumerators.ElreVexFilterColumnType.Text
        FilterField1.Format = Nothing
        FilterField1.Level = ObdaBex.Workspace.Enumerators.ElreVexFilterLevelType.Level0
        FilterField1.NumberDecimals = 0
        FilterField1.Visible = True
        FilterField1.Width = 200
        Me.SearchFilter.ElreVexFilterFields.Add(FilterField1)
        Me.SearchFilter.ElreVexSearchPanelBorderVisible = False
        Me.SearchFilter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SearchFilter.Location = New System.Drawing.Point(7, 25)
        Me.SearchFilter.Name = "SearchFilter"
        Me.SearchFilter.Size = New System.Drawing.Size(779, 78)
        Me.SearchFilter.TabIndex = 0
        '
        'grd_export_templates
        '
        Me.grd_export_templates.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grd_export_templates.Location = New System.Drawing.Point(0, 0)
        Me.grd_export_templates.MainView = Me.view_templates
        Me.grd_export_templates.Name = "grd_export_templates"
        Me.grd_export_templates.Size = New System.Drawing.Size(461, 284)
        Me.grd_export_templates.TabIndex = 28
        Me.grd_export_templates.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.view_templates})
        '
        'view_templates
        '
        Me.view_templates.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn3, Me.GridColumn5, Me.GridColumn4, Me.GridColumn6})
        Me.view_templates.DetailTabHeaderLocation = CType(1, DevExpress.XtraTab.TabHeaderLocation)
        Me.view_templates.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.view_templates.GridControl = Me.grd_export_templates
        Me.view_templates.GroupPanelText = "Predložak"
        Me.view_templates.Name = "view_templates"
        Me.view_templates.OptionsBehavior.Editable = False
        Me.view_templates.OptionsBehavior.ReadOnly = True
        Me.view_templates.OptionsCustomization.AllowFilter = False
        Me.view_templates.OptionsFilter.AllowColumnMRUFilterList = False
        Me.view_templates.OptionsFilter.AllowFilterEditor = False
        Me.view_templates.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.view_templates.OptionsFilter.AllowMRUFilterList = False
        Me.view_templates.OptionsSelection.EnableAppearanceFocusedCell = False
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Naziv"
        Me.GridColumn3.FieldName = "name"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 0
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Separator"
        Me.GridColumn5.FieldName = "separator"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 2
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Datum"
        Me.GridColumn4.FieldName = "time_stamp"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 1
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Aktivan"
        Me.GridColumn6.FieldName = "active"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 3
        '
        'pb_odaberi
        '
        Me.pb_odaberi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_odaberi.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_odaberi.Image = My.Resources.Resources.save_16
        Me.pb_odaberi.Location = New System.Drawing.Point(549, 400)
        Me.pb_odaberi.Name = "pb_odaberi"
        Me.pb_odaberi.Size = New System.Drawing.Size(75, 23)
        Me.pb_odaberi.TabIndex = 102
        Me.pb_odaberi.Text = "Odaberi"
        '
        'pb_izlaz
        '
        Me.pb_izlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_izlaz.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_izlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.pb_izlaz.Image = My.Resources.Resources.exit_16
        Me.pb_izlaz.Location = New System.Drawing.Point(711, 400)
        Me.pb_izlaz.Name = "pb_izlaz"
        Me.pb_izlaz.Size = New System.Drawing.Size(75, 23)
        Me.pb_izlaz.TabIndex = 103
        Me.pb_izlaz.Text = "Izlaz"
        '
        'grd_export_template_fields
        '
        Me.grd_export_template_fields.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grd_export_template_fields.Location = New System.Drawing.Point(0, 0)
        Me.grd_export_template_fields.MainView = Me.view_template_fields
        Me.grd_export_template_fields.Name = "grd_export_template_fields"
        Me.grd_export_template_fields.Size = New System.Drawing.Size(327, 284)
        Me.grd_export_template_fields.TabIndex = 104
        Me.grd_export_template_fields.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.view_template_fields})
        '
        'view_template_fields
        '
        Me.view_template_fields.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2})
        Me.view_template_fields.DetailTabHeaderLocation = CType(1, DevExpress.XtraTab.TabHeaderLocation)
        Me.view_template_fields.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.view_template_fields.GridControl = Me.grd_export_template_fields
        Me.view_template_fields.GroupPanelText = "Polja"
        Me.view_template_fields.Name = "view_template_fields"
        Me.view_template_fields.OptionsBehavior.Editable = False
        Me.view_template_fields.OptionsBehavior.ReadOnly = True
        Me.view_template_fields.OptionsCustomization.AllowFilter = False
        Me.view_template_fields.OptionsFilter.AllowColumnMRUFilterList = False
        Me.view_template_fields.OptionsFilter.AllowFilterEditor = False
        Me.view_template_fields.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.view_template_fields.OptionsFilter.AllowMRUFilterList = False
        Me.view_template_fields.OptionsSelection.EnableAppearanceFocusedCell = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Naziv"
        Me.GridColumn1.FieldName = "caption"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Pozicija"
        Me.GridColumn2.FieldName = "position"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Image = My.Resources.Resources.delete_16
        Me.SimpleButton1.Location = New System.Drawing.Point(630, 400)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(75, 23)
        Me.SimpleButton1.TabIndex = 106
        Me.SimpleButton1.Text = "Obriši"
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.SplitContainerControl1.Location = New System.Drawing.Point(0, 110)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        '
        'SplitContainerControl1.Panel1
        '
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.grd_export_templates)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        '
        'SplitContainerControl1.Panel2
        '
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.grd_export_template_fields)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(793, 284)
        Me.SplitContainerControl1.SplitterPosition = 461
        Me.SplitContainerControl1.TabIndex = 107
        Me.SplitContainerControl1.Text = "SplitContainerControl1"
        '
        'frmDocumentExportTemplate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.pb_izlaz
        Me.ClientSize = New System.Drawing.Size(793, 430)
        Me.ControlBox = False
        Me.Controls.Add(Me.SplitContainerControl1)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.pb_odaberi)
        Me.Controls.Add(Me.pb_izlaz)
        Me.Controls.Add(Me.ElreVexGroupControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDocumentExportTemplate"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Export predložak"
        CType(Me.ElreVexGroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexGroupControl1.ResumeLayout(False)
        CType(Me.grd_export_templates, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.view_templates, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grd_export_template_fields, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.view_template_fields, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ElreVexGroupControl1 As ObdaBex.Workspace.ElreVexGroupControl
    Friend WithEvents SearchFilter As ObdaBex.Workspace.ElreVexFilterControl
    Friend WithEvents grd_export_templates As DevExpress.XtraGrid.GridControl
    Friend WithEvents view_templates As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents pb_odaberi As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_izlaz As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents grd_export_template_fields As DevExpress.XtraGrid.GridControl
    Friend WithEvents view_template_fields As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
End Class
