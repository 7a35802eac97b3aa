''' <summary>
''' Dialog that asks for exactly one of a user or a group as responsible for the documents in
''' DocArr, and closes with OK only when one of them is chosen. On load, the document ids are copied
''' into a uniquely named global temporary table and joined to Document. When they all share one
''' non-null implementation_activity_id, that value is preset as the user ID.
''' </summary>
Public Class frmDocumentResponsibleSet
    Public Property DocArr() As String()

    Private Sub pb_spremi_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_spremi.Click
        Try
            ' Both filled or both empty is rejected, so only a single choice closes the form with
            ' OK.
            If (SearchUser.IdExists AndAlso SearchGroup.IdExists) OrElse (SearchUser.IdExists = False AndAlso SearchGroup.IdExists = False) Then
                MsgBox("Odaberite ili korisnika ili grupu.")
            Else
                Me.DialogResult = Windows.Forms.DialogResult.OK
            End If
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub frmDocumentResponsibleSet_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim sql As String = ""
        Dim dt As DataTable

        If Not DocArr Is Nothing Then
            ' A fresh GUID per load keeps the global temporary table name unique across concurrent
            ' dialogs, and the table is dropped once the query has run.
            Dim tempTable As String = "##tempDocuments_" + Guid.NewGuid().ToString("N")
            sql = "create table " + tempTable + "(id bigint)"
            Common.ExecuteSQL(sql)

            sql = ""
            For Each doc As String In DocArr
                Dim docId As Long
                If Long.TryParse(doc, docId) Then
                    ' Entries that are not whole numbers are skipped, so only parsed ids reach the
                    ' table.
                    sql += "INSERT INTO " + tempTable + " VALUES(" + docId.ToString(Globalization.CultureInfo.InvariantCulture) + ") "
                End If
            Next

            Common.ExecuteSQL(sql)

            sql = "SELECT DISTINCT implementation_activity_id FROM Document INNER JOIN " + tempTable + " ON Document.id = " + tempTable + ".id"
            dt = Common.GetDataTable(sql)

            sql = "DROP TABLE " + tempTable
            Common.ExecuteSQL(sql)

            ' For example, activities 5 and 5 give one row and preset 5, but 5 and 7 give two rows
            ' and nothing is preset.
            If dt.Rows.Count = 1 AndAlso dt.Rows(0)(0) IsNot DBNull.Value Then
                SearchUser.ID = CType(dt.Rows(0)(0), Long)
            End If
        End If
    End Sub
End Class
