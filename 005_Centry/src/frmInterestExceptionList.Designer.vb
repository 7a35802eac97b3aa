<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInterestExceptionList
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
        Me.pb_close = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_add = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_edit = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_delete = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.lbl_interest_name = New DevExpress.XtraEditors.LabelControl()
        Me.gcInterestExceptions = New DevExpress.XtraGrid.GridControl()
        Me.gvInterestExceptions = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.ColHolidayId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColDateFrom = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColDateTo = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.gcInterestExceptions, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvInterestExceptions, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pb_close
        '
        Me.pb_close.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_close.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_close.Image = My.Resources.Resources.exit_16
        Me.pb_close.Location = New System.Drawing.Point(297, 181)
        Me.pb_close.Name = "pb_close"
        Me.pb_close.Size = New System.Drawing.Size(75, 23)
        Me.pb_close.TabIndex = 104
        Me.pb_close.Text = "Izlaz"
        '
        'pb_add
        '
        Me.pb_add.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_add.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_add.Image = My.Resources.Resources.document_add_16
        Me.pb_add.Location = New System.Drawing.Point(12, 181)
        Me.pb_add.Name = "pb_add"
        Me.pb_add.Size = New System.Drawing.Size(75, 23)
        Me.pb_add.TabIndex = 101
        Me.pb_add.Text = "Dodaj"
        '
        'pb_edit
        '
        Me.pb_edit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_edit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_edit.Image = My.Resources.Resources.document_edit_16
        Me.pb_edit.Location = New System.Drawing.Point(93, 181)
        Me.pb_edit.Name = "pb_edit"
        Me.pb_edit.Size = New System.Drawing.Size(75, 23)
        Me.pb_edit.TabIndex = 102
        Me.pb_edit.Text = "Izmjeni"
        '
        'pb_delete
        '
        Me.pb_delete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_delete.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_delete.Image = My.Resources.Resources.document_delete_16
        Me.pb_delete.Location = New System.Drawing.Point(174, 181)
        Me.pb_delete.Name = "pb_delete"
        Me.pb_delete.Size = New System.Drawing.Size(75, 23)
        Me.pb_delete.TabIndex = 103
        Me.pb_delete.Text = "Obriši"
        '
        'lbl_interest_name
        '
        Me.lbl_interest_name.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl_interest_name.Location = New System.Drawing.Point(12, 9)
        Me.lbl_interest_name.Name = "lbl_interest_name"
        Me.lbl_interest_name.Size = New System.Drawing.Size(76, 16)
        Me.lbl_interest_name.TabIndex = 106
        Me.lbl_interest_name.Text = "Vrsta kamate"
        '
        'gcInterestExceptions
        '
        Me.gcInterestExceptions.Location = New System.Drawing.Point(12, 34)
        Me.gcInterestExceptions.MainView = Me.gvInterestExceptions
        Me.gcInterestExceptions.Name = "gcInterestExceptions"
        Me.gcInterestExceptions.Size = New System.Drawing.Size(360, 141)
        Me.gcInterestExceptions.TabIndex = 107
        Me.gcInterestExceptions.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvInterestExceptions})
        '
        'gvInterestExceptions
        '
        Me.gvInterestExceptions.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.ColHolidayId, Me.ColDateFrom, Me.ColDateTo})
        Me.gvInterestExceptions.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.gvInterestExceptions.GridControl = Me.gcInterestExceptions
        Me.gvInterestExceptions.Name = "gvInterestExceptions"
        Me.gvInterestExceptions.OptionsBehavior.Editable = False
        Me.gvInterestExceptions.OptionsBehavior.ReadOnly = True
        Me.gvInterestExceptions.OptionsCustomization.AllowFilter = False
        Me.gvInterestExceptions.OptionsFilter.AllowColumnMRUFilterList = False
        Me.gvInterestExceptions.OptionsFilter.AllowFilterEditor = False
        Me.gvInterestExceptions.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.gvInterestExceptions.OptionsFilter.AllowMRUFilterList = False
        Me.gvInterestExceptions.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.gvInterestExceptions.OptionsSelection.MultiSelect = True
        Me.gvInterestExceptions.OptionsView.ShowGroupPanel = False
        Me.gvInterestExceptions.OptionsView.ShowIndicator = False
        Me.gvInterestExceptions.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.ColDateFrom, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'ColHolidayId
        '
        Me.ColHolidayId.Caption = "Id"
        Me.ColHolidayId.FieldName = "id"
        Me.ColHolidayId.Name = "ColHolidayId"
        '
        'ColDateFrom
        '
        Me.ColDateFrom.Caption = "Od datuma"
        Me.ColDateFrom.DisplayFormat.FormatString = "d"
        Me.ColDateFrom.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.ColDateFrom.FieldName = "date_from"
        Me.ColDateFrom.Name = "ColDateFrom"
        Me.ColDateFrom.Visible = True
        Me.ColDateFrom.VisibleIndex = 0
        '
        'ColDateTo
        '
        Me.ColDateTo.Caption = "Do datuma"
        Me.ColDateTo.DisplayFormat.FormatString = "d"
        Me.ColDateTo.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.ColDateTo.FieldName = "date_to"
        Me.ColDateTo.Name = "ColDateTo"
        Me.ColDateTo.Visible = True
        Me.ColDateTo.VisibleIndex = 1
        '
        'frmInterestExceptionList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.pb_close
        Me.ClientSize = New System.Drawing.Size(384, 211)
        Me.Controls.Add(Me.gcInterestExceptions)
        Me.Controls.Add(Me.lbl_interest_name)
        Me.Controls.Add(Me.pb_delete)
        Me.Controls.Add(Me.pb_edit)
        Me.Controls.Add(Me.pb_add)
        Me.Controls.Add(Me.pb_close)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmInterestExceptionList"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Datumske iznimke"
        CType(Me.gcInterestExceptions, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvInterestExceptions, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents pb_close As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_add As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_edit As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_delete As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents lbl_interest_name As DevExpress.XtraEditors.LabelControl
    Friend WithEvents gcInterestExceptions As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvInterestExceptions As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ColHolidayId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColDateFrom As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColDateTo As DevExpress.XtraGrid.Columns.GridColumn
End Class
