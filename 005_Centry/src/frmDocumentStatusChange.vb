''' <summary>
''' Loads the document IDs in DocArr into a uniquely named temporary table, finds their distinct
''' statuses, and preselects the Status control only when they all share one. Saving closes the
''' dialog with OK only after Status passes validation.
''' </summary>
Public Class frmDocumentStatusChange
    Public Property DocArr() As String()

    Private Sub pb_spremi_Click(sender As Object, e As EventArgs) Handles pb_spremi.Click
        Try
            If Not IsFieldValueValidWithMessage(Status) Then
                Exit Sub
            End If

            ' Setting DialogResult to OK closes the modal form and tells the caller to apply the
            ' chosen status.
            Me.DialogResult = Windows.Forms.DialogResult.OK

        Catch ex As Exception
            Message(ex, True)
        End Try
    End Sub

    Private Sub frmDocumentStatusChange_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim sql As String = ""
        If Not DocArr Is Nothing Then
            ' The GUID suffix keeps the global ## temporary table separate for each form instance.
            Dim tmpTable As String = "##tempDocuments_" & Guid.NewGuid().ToString("N")
            sql = "create table " & tmpTable & "(id bigint)"
            Common.ExecuteSQL(sql)

            sql = ""
            For Each val As String In DocArr
                Dim docId As Long
                If Long.TryParse(val, docId) Then
                    ' Entries that don't parse as Long are skipped, so only numeric IDs reach the
                    ' SQL text.
                    sql += "INSERT INTO " & tmpTable & " VALUES(" & docId.ToString() & ") "
                End If
            Next

            Common.ExecuteSQL(sql)
            sql = "SELECT DISTINCT status_id FROM Document INNER JOIN " & tmpTable & " ON Document.id = " & tmpTable & ".id"
            Dim Dt As DataTable = Common.GetDataTable(sql)
            sql = "DROP TABLE " & tmpTable
            Common.ExecuteSQL(sql)

            ' For example, documents with statuses 3 and 5 give two rows, so Status is left unset.
            If Dt.Rows.Count = 1 Then
                If Not IsDBNull(Dt.Rows(0)(0)) Then
                    Status.ID = Dt.Rows(0)(0)
                End If
            End If

        End If
    End Sub
End Class
