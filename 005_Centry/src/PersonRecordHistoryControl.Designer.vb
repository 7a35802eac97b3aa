<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PersonRecordHistoryControl
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.GridHistory = New DevExpress.XtraGrid.GridControl()
        Me.ViewHistory = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        CType(Me.GridHistory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewHistory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridHistory
        '
        Me.GridHistory.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridHistory.Location = New System.Drawing.Point(0, 0)
        Me.GridHistory.MainView = Me.ViewHistory
        Me.GridHistory.Name = "GridHistory"
        Me.GridHistory.Size = New System.Drawing.Size(801, 392)
        Me.GridHistory.TabIndex = 12
        Me.GridHistory.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.ViewHistory, Me.GridView2})
        '
        'ViewHistory
        '
        Me.ViewHistory.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn5, Me.GridColumn6, Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4})
        Me.ViewHistory.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.ViewHistory.GridControl = Me.GridHistory
        Me.ViewHistory.Name = "ViewHistory"
        Me.ViewHistory.OptionsBehavior.Editable = False
        Me.ViewHistory.OptionsBehavior.ReadOnly = True
        Me.ViewHistory.OptionsCustomization.AllowFilter = False
        Me.ViewHistory.OptionsFilter.AllowColumnMRUFilterList = False
        Me.ViewHistory.OptionsFilter.AllowFilterEditor = False
        Me.ViewHistory.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.ViewHistory.OptionsFilter.AllowMRUFilterList = False
        Me.ViewHistory.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.ViewHistory.OptionsView.EnableAppearanceEvenRow = True
        Me.ViewHistory.OptionsView.EnableAppearanceOddRow = True
        Me.ViewHistory.OptionsView.ShowGroupPanel = False
        Me.ViewHistory.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumn5, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Datum"
        Me.GridColumn5.DisplayFormat.FormatString = "dd.MM.yyyy HH:mm:ss"
        Me.GridColumn5.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn5.FieldName = "time_stamp"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.OptionsColumn.AllowEdit = False
        Me.GridColumn5.OptionsColumn.ReadOnly = True
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 0
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Promjenio"
        Me.GridColumn6.FieldName = "user_display_name"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.OptionsColumn.AllowEdit = False
        Me.GridColumn6.OptionsColumn.ReadOnly = True
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 1
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Adresa prebivališta"
        Me.GridColumn1.FieldName = "address"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.OptionsColumn.ReadOnly = True
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 2
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Mjesto prebivališta"
        Me.GridColumn2.FieldName = "city_name"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.OptionsColumn.ReadOnly = True
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 3
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Adresa stanovanja"
        Me.GridColumn3.FieldName = "residence_address"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.GridColumn3.OptionsColumn.ReadOnly = True
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 4
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Mjesto stanovanja"
        Me.GridColumn4.FieldName = "residence_city_name"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowEdit = False
        Me.GridColumn4.OptionsColumn.ReadOnly = True
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 5
        '
        'GridView2
        '
        Me.GridView2.GridControl = Me.GridHistory
        Me.GridView2.Name = "GridView2"
        '
        'PersonRecordHistoryControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.GridHistory)
        Me.Name = "PersonRecordHistoryControl"
        Me.Size = New System.Drawing.Size(801, 392)
        CType(Me.GridHistory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewHistory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GridHistory As DevExpress.XtraGrid.GridControl
    Friend WithEvents ViewHistory As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn

End Class
