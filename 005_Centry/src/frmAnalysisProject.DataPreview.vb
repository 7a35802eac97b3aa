' Runs the query text into a modal preview dialog and records the handle of the row being added in
' either the filter grid or the fields grid.
Partial Public Class frmAnalysisProject
    Inherits ObdaBex.Workspace.ElreVexEditForm

    Private Sub btnDataPreview_Click(sender As Object, e As EventArgs) Handles btnDataPreview.Click
        ' Empty or DBNull query text opens no dialog.
        If memoEditQuery.EditValue IsNot Nothing AndAlso Not IsDBNull(memoEditQuery.EditValue) AndAlso memoEditQuery.Text <> "" Then
            Dim _frmDataPreview As New frmAnalysisDataPreview()
            ' The table is set before ShowDialog so the dialog opens with data.
            _frmDataPreview.dtPreview = mdlVariables.Common.GetDataTable(CStr(memoEditQuery.EditValue))
            _frmDataPreview.ShowDialog()
        End If
    End Sub

#Region "GRID PROJECT FIELDS"

    Private Sub viewProjectFields_InitNewRow(sender As Object, e As DevExpress.XtraGrid.Views.Grid.InitNewRowEventArgs) Handles viewProjectFilter.InitNewRow, viewProjectFields.InitNewRow
        ' Both views share this handler, so newRowHandle holds whichever view last began a new
        ' row.
        newRowHandle = e.RowHandle
    End Sub

#End Region
End Class
