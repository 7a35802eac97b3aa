' Loads the current document's status rows into StatusGrid by filtering CurrentStatusQuery on
' document_id and binding the returned table.
Imports ObdaBex.Workspace
Imports ObdaBex.Database
Imports ObdaBex.Functions
Imports ObdaBex.Widgets
Imports ObdaBex.Utilities
Imports ObdaBex.Licensing
Imports DevExpress.Office.History
Imports DevExpress.Office.Utils

Partial Public Class frmDocument
    Inherits ObdaBex.Workspace.ElreVexEditForm

    Private Sub StatusList()
        ' An empty primary key becomes "document_id=NULL", which matches no rows in SQL, so the
        ' grid is left empty.
        Dim sqlQuery As String = CurrentStatusQuery & " WHERE document_id=" & IIf(TM.PrimaryKeyValue = "", "NULL", TM.PrimaryKeyValue)
        StatusGrid.DataSource = Common.GetDataTable(sqlQuery)
    End Sub
End Class
