<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmContentTypeChooser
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
        Me.gcContentType = New DevExpress.XtraGrid.GridControl()
        Me.gvContentType = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.ColumnId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColumnName1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColumnName2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ElreVexLabelControl1 = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.pb_close = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_save = New ObdaBex.Workspace.ElreVexSimpleButton()
        CType(Me.gcContentType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvContentType, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gcContentType
        '
        Me.gcContentType.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.gcContentType.Location = New System.Drawing.Point(12, 34)
        Me.gcContentType.MainView = Me.gvContentType
        Me.gcContentType.Name = "gcContentType"
        Me.gcContentType.Size = New System.Drawing.Size(360, 293)
        Me.gcContentType.TabIndex = 12
        Me.gcContentType.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvContentType})
        '
        'gvContentType
        '
        Me.gvContentType.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.ColumnId, Me.ColumnName1, Me.ColumnName2})
        Me.gvContentType.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.gvContentType.GridControl = Me.gcContentType
        Me.gvContentType.Name = "gvContentType"
        Me.gvContentType.OptionsBehavior.Editable = False
        Me.gvContentType.OptionsBehavior.ReadOnly = True
        Me.gvContentType.OptionsCustomization.AllowFilter = False
        Me.gvContentType.OptionsFilter.AllowColumnMRUFilterList = False
        Me.gvContentType.OptionsFilter.AllowFilterEditor = False
        Me.gvContentType.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.gvContentType.OptionsFilter.AllowMRUFilterList = False
        Me.gvContentType.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.gvContentType.OptionsSelection.MultiSelect = True
        Me.gvContentType.OptionsView.ShowGroupPanel = False
        Me.gvContentType.OptionsView.ShowIndicator = False
        '
        'ColumnId
        '
        Me.ColumnId.Caption = "Id"
        Me.ColumnId.FieldName = "id"
        Me.ColumnId.Name = "ColumnId"
        '
        'ColumnName1
        '
        Me.ColumnName1.Caption = "Naziv"
        Me.ColumnName1.FieldName = "name"
        Me.ColumnName1.Name = "ColumnName1"
        Me.ColumnName1.Visible = True
        Me.ColumnName1.VisibleIndex = 0
        Me.ColumnName1.Width = 200
        '
        'ColumnName2
        '
        Me.ColumnName2.Caption = "Oznaka"
        Me.ColumnName2.FieldName = "code"
        Me.ColumnName2.Name = "ColumnName2"
        Me.ColumnName2.Visible = True
        Me.ColumnName2.VisibleIndex = 1
        '
        'ElreVexLabelControl1
        '
        Me.ElreVexLabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.ElreVexLabelControl1.Location = New System.Drawing.Point(12, 12)
        Me.ElreVexLabelControl1.Name = "ElreVexLabelControl1"
        Me.ElreVexLabelControl1.Size = New System.Drawing.Size(183, 16)
        Me.ElreVexLabelControl1.TabIndex = 13
        Me.ElreVexLabelControl1.Text = "Odaberite vrstu dokumenta."
        '
        'pb_close
        '
        Me.pb_close.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_close.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_close.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.pb_close.Image = My.Resources.Resources.exit_16
        Me.pb_close.Location = New System.Drawing.Point(297, 333)
        Me.pb_close.Name = "pb_close"
        Me.pb_close.Size = New System.Drawing.Size(75, 23)
        Me.pb_close.TabIndex = 104
        Me.pb_close.Text = "Izlaz"
        '
        'pb_save
        '
        Me.pb_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_save.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_save.Image = My.Resources.Resources.save_16
        Me.pb_save.Location = New System.Drawing.Point(216, 333)
        Me.pb_save.Name = "pb_save"
        Me.pb_save.Size = New System.Drawing.Size(75, 23)
        Me.pb_save.TabIndex = 103
        Me.pb_save.Text = "Nastavi"
        '
        'frmContentTypeChooser
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.pb_close
        Me.ClientSize = New System.Drawing.Size(384, 361)
        Me.Controls.Add(Me.pb_close)
        Me.Controls.Add(Me.pb_save)
        Me.Controls.Add(Me.ElreVexLabelControl1)
        Me.Controls.Add(Me.gcContentType)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmContentTypeChooser"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Odabir vrste dokumenta"
        CType(Me.gcContentType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvContentType, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents gcContentType As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvContentType As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ColumnId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColumnName1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColumnName2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ElreVexLabelControl1 As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents pb_close As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_save As ObdaBex.Workspace.ElreVexSimpleButton
End Class
