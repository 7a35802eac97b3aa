''' <summary>
''' Searches documents by contact phone number, shows the matches in Grid, and passes the chosen
''' document's id to an optional callback before closing with OK. Initialize sets the callback and
''' the project filter, and these are read on every search and on every selection. Trazi builds and
''' runs the query. Otvori acts on the selected row; Enter or a double-click in View calls it, and
''' so does a search that returns exactly one row while a callback is set.
''' </summary>
Friend Class frmPhoneEntry

    Private CallbackFunction As PhoneSearchDelegate = Nothing
    Private OnlyActiveProjects As Boolean = False

    Public Overloads Sub Initialize(Optional ByVal Callback As PhoneSearchDelegate = Nothing, Optional ByVal OnlyActiveProjects As Boolean = False)
        CallbackFunction = Callback
        Me.OnlyActiveProjects = OnlyActiveProjects
    End Sub

    Private Sub pb_trazi_Click(sender As System.Object, e As System.EventArgs) Handles pb_trazi.Click
        Trazi()
    End Sub

    Private Sub PhoneSearch_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles PhoneSearch.KeyDown
        If (e.KeyCode = Keys.Enter) Then
            Trazi()
        End If
    End Sub

    Private Sub Trazi()
        Try
            ' A blank or whitespace-only entry runs no query and leaves the grid showing its
            ' previous results.
            If Trim(PhoneSearch.Text) = "" Then
                Exit Sub
            End If
            ' Spaces and dashes are removed from both the stored phone and the typed value, so
            ' typing "012-345" matches a stored "012 345 678" as a substring.
            Dim sSQL As String = "SELECT d.id, dc.contact_phone AS phone, d.name, p.name AS project_name " & _
                     " FROM document d INNER JOIN Document_contact dc ON d.id=dc.document_id " & _
                     " INNER JOIN project p ON d.project_id=p.id " & _
                     " WHERE " + AddPhoneSearchReplace("dc.contact_phone") + " LIKE '%' + " & AddPhoneSearchReplace("@phone") & " + '%' "
            ' ISNULL counts projects whose active value is null as inactive, so those projects are
            ' excluded.
            If (OnlyActiveProjects) Then
                sSQL += " AND ISNULL(p.active,0)=1"
            End If
            Dim Parameters(0) As ObdaBex.Database.DatabaseLayerParameter
            Parameters(0) = New ObdaBex.Database.DatabaseLayerParameter("@phone", ObdaBex.Database.Types.DatabaseLayerDBType.String)
            Parameters(0).Value = Trim(PhoneSearch.Text)
            Dim Dt As DataTable = Common.GetDataTable(sSQL, Parameters)
            ' Dt, from the call above, is the table used for the single-match check below.
            Grid.DataSource = Common.GetDataTable(sSQL, Parameters)
            ' When there is a single match and a callback is set, the first row is selected and
            ' opened without further input.
            If Dt IsNot Nothing AndAlso Dt.Rows.Count = 1 AndAlso CallbackFunction IsNot Nothing Then
                View.SelectRow(0)
                Otvori()
            End If

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Function AddPhoneSearchReplace(ByVal Field As String) As String
        Return String.Format("REPLACE(REPLACE({0},' ',''),'-','')", Field)
    End Function

    Private Sub View_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles View.KeyDown
        If e.KeyCode = Keys.Enter Then
            Otvori()
        End If
    End Sub

    Private Sub View_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles View.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left AndAlso e.Clicks = 2 Then
            Otvori()
        End If
    End Sub

    Private Sub Otvori()
        ' If no row is selected, nothing happens and the dialog stays open.
        If View.SelectedRowsCount > 0 Then
            Dim R As DataRow = View.GetDataRow(View.GetSelectedRows(0))

            If CallbackFunction IsNot Nothing Then
                ' The id column is d.id from the search query.
                CallbackFunction(CInt(R("id")), New EventArgs())
            End If

            DialogResult = Windows.Forms.DialogResult.OK
        End If
    End Sub
End Class
