' Lets the user search documents, pick one of them and one of its linked persons, then save the
' recording of a call history record against that pair. A search builds a WHERE clause from the
' filled text boxes plus an organization filter and loads at most 100 rows from vwDocument into
' the grid. Selecting a row preselects the document's earliest linked person and limits the person
' picker to that document's persons. Saving reads the call history row identified by
' CallHistoryId, so the caller must set it first; it then stores the sound file, records the call
' and closes the form with OK.
Imports ObdaBex.Database
Imports ObdaBex.Functions

Public Class frmDocumentCommunicationSave
    Public Property CallHistoryId As Nullable(Of Long)
    ''' <summary>
    ''' Holds the query template with a {0} slot; SearchProc resets it on each search because
    ''' String.Format overwrites it.
    ''' </summary>
    Dim SearchQuery As String = ""
    Private Sub pb_search_clear_Click(sender As Object, e As EventArgs) Handles pb_search_clear.Click
        SearchPersonName.Text = ""
        SearchCaseNumber.Text = ""
        SearchMidfielderNumber.Text = ""
    End Sub

    Private Sub pb_search_Click(sender As Object, e As EventArgs) Handles pb_search.Click
        SearchProc()
    End Sub

    Private Sub SearchProc()
        ShowWaitForm("Pretraga u tijeku", "", Me)
        Try
            ' The {0} slot receives either the WHERE clause or an empty string, so with no filters
            ' the top 100 rows are returned.
            SearchQuery = "SELECT TOP 100 * FROM vwDocument {0}"
            Dim where As String = ""
            Dim Parameters As DatabaseLayerParameter() = Nothing
            If Trim(SearchPersonName.Text) <> "" Then
                AddDabaseLayerParameter(Parameters, "name", Types.DatabaseLayerDBType.String, Trim(SearchPersonName.Text))
                ' Each filter is added with a leading " AND " so that the first one can be cut off
                ' later without tracking which filter came first.
                where = where & " AND id IN (SELECT document_id FROM vwDocumentPerson WHERE name LIKE '%' + @name + '%')"
            End If
            If Trim(SearchCaseNumber.Text) <> "" Then
                AddDabaseLayerParameter(Parameters, "case_number", Types.DatabaseLayerDBType.String, Trim(SearchCaseNumber.Text))
                where = where & " AND case_number LIKE '%' + @case_number + '%'"
            End If
            If Trim(SearchMidfielderNumber.Text) <> "" Then
                AddDabaseLayerParameter(Parameters, "midfielder_number", Types.DatabaseLayerDBType.String, Trim(SearchMidfielderNumber.Text))
                where = where & " AND midfielder_number LIKE '%' + @midfielder_number + '%'"
            End If

            where = where & mdlCase.GetOrganizationSQL("AND", "organization_id", "", mdlEnumerators.ProgramItemType.CASE)
            If where <> "" Then
                ' Mid from position 5 drops the first four characters, " AND": for example " AND
                ' case_number LIKE ..." becomes " case_number LIKE ...", which then follows "
                ' WHERE ".
                where = " WHERE " & Mid(where, 5)
            End If
            SearchQuery = String.Format(SearchQuery, where)
            Dim dt As DataTable = Common.GetDataTable(SearchQuery, Parameters)
            Grid.DataSource = dt
            ' The wait form is closed before focus moves to the grid, and the Catch branch closes
            ' it as well, so it never stays open.
            KillWaitForm()

            If View.RowCount > 0 Then
                Grid.Focus()
                View.Focus()
            End If
        Catch ex As Exception
            KillWaitForm()
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub SearchPersonName_KeyDown(sender As Object, e As KeyEventArgs) Handles SearchPersonName.KeyDown
        If e.KeyCode = Keys.Return Then
            SearchProc()
        End If
    End Sub

    Private Sub SearchMidfielderNumber_KeyDown(sender As Object, e As KeyEventArgs) Handles SearchMidfielderNumber.KeyDown
        If e.KeyCode = Keys.Return Then
            SearchProc()
        End If
    End Sub

    Private Sub SearchCaseNumber_KeyDown(sender As Object, e As KeyEventArgs) Handles SearchCaseNumber.KeyDown
        If e.KeyCode = Keys.Return Then
            SearchProc()
        End If
    End Sub

    Private Sub View_SelectionChanged(sender As Object, e As DevExpress.Data.SelectionChangedEventArgs) Handles View.SelectionChanged
        SetCasePerson()
    End Sub
    Private Sub SetCasePerson()
        Try
            ' The picker is disabled first, so it stays disabled on every early exit and on any
            ' exception.
            SearchCasePerson.Enabled = False
            If View.SelectedRowsCount <= 0 Then
                Exit Sub
            End If
            Dim DocumentId As Integer = CInt(Functions.DBNullLong(View.GetDataRow(View.GetSelectedRows(0))("id")))
            ' The document's earliest linked person, ordered by time_stamp, becomes the default
            ' choice.
            Dim SelectSQL As String = "SELECT TOP 1 person_id FROM document_person WHERE document_id=" & DocumentId.ToString & " ORDER BY time_stamp ASC"
            Dim PersonId As Integer = CInt(Functions.DBNullLong(Common.GetSingleValue(SelectSQL)))
            If PersonId > 0 Then
                SearchCasePerson.ID = PersonId
            Else
                ' With no linked person the selection is cleared and the picker stays disabled, so
                ' saving later stops at "Odaberite osobu."
                SearchCasePerson.ID = Nothing
                Exit Sub
            End If
            ' Restricts the picker's choices to the persons linked to the selected document.
            SearchCasePerson.CentryWhere = " id IN (SELECT person_id FROM document_person WHERE document_id=" & DocumentId.ToString & ")"
            SearchCasePerson.Enabled = True

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub
    ''' <summary>
    ''' Returns the id of the selected grid row, which is a document id, or Nothing when no row is
    ''' selected.
    ''' </summary>
    Private Function GetCustomCase() As Nullable(Of Long)
        If View.SelectedRowsCount <= 0 Then
            Return Nothing
        End If
        Return Functions.DBNullLong(View.GetDataRow(View.GetSelectedRows(0))("id"))
    End Function
    ''' <summary>
    ''' Returns the picker's person only while a document row is selected.
    ''' </summary>
    Private Function GetCustomCasePerson() As Nullable(Of Long)
        If GetCustomCase() Is Nothing OrElse GetCustomCase() Is Nothing Then
            Return Nothing
        End If
        Return SearchCasePerson.ID
    End Function

    Private Sub pb_spremi_Click(sender As Object, e As EventArgs) Handles pb_spremi.Click
        Try
            If GetCustomCase() Is Nothing OrElse GetCustomCase() Is Nothing Then
                MsgBox("Odaberite predmet.")
                Exit Sub
            End If
            If GetCustomCasePerson() Is Nothing OrElse GetCustomCasePerson() Is Nothing Then
                MsgBox("Odaberite osobu.")
                Exit Sub
            End If

            Dim SQL As String = "SELECT * FROM Call_history WHERE id = @id "
            Dim DatabaseLayerParameter As DatabaseLayerParameter() = Nothing
            ' Accessing CallHistoryId.Value throws if the property was never set; the exception is
            ' reported through Errors.Message and nothing is saved.
            AddDabaseLayerParameter(DatabaseLayerParameter, "id", Types.DatabaseLayerDBType.Number, CallHistoryId.Value)
            Dim dr As DataRow = Common.GetDataRow(SQL, DatabaseLayerParameter)
            If dr Is Nothing Then
                MsgBox("Ne postoji povijest poziva.")
                Exit Sub
            End If
            Dim sound_file As String = Functions.DBNullStr(dr("sound_file"))
            Dim HasInDirection As Boolean = Functions.DBNullStr(dr("direction")) = "IN"
            Dim start_time As Date = CDate(Functions.DBNullDate(dr("start_time")))
            Dim end_time As Date = CDate(Functions.DBNullDate(dr("end_time")))
            Dim from_to As String = Functions.DBNullStr(dr("from_to"))
            Dim local_number As String = Functions.DBNullStr(dr("local_number"))
            Dim state As String = Functions.DBNullStr(dr("state"))

            ' Without a recording the call is not saved at all.
            If sound_file = "" Then
                MsgBox("Ne postoji snimka poziva.")
                Exit Sub
            End If

            ' The id returned for the stored file is passed to SaveCall as the call's recorded
            ' file.
            Dim case_recorded_file As Nullable(Of Long) = VoIPFunctions.SaveRecordedFile(sound_file, False)

            VoIPFunctions.SaveCall(GetCustomCase().Value, GetCustomCasePerson().Value, Nothing, HasInDirection, start_time, end_time, from_to, local_number, state, case_recorded_file, False)

            ' Reached only after SaveCall returns; it closes a modal form with OK.
            DialogResult = Windows.Forms.DialogResult.OK
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try

    End Sub

End Class
