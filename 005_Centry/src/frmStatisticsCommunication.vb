' Searches stored communication records (calls, SMS, mail and voice messages) and lets the user
' act on the rows they select in the grid. Trazi adds a parameterized WHERE clause to a fixed base
' query, built from the search controls, and binds the resulting DataTable to the grid. Every row
' action reads the grid's current selection and the columns of the bound rows, such as id, type,
' direction and document_id. Connecting to a case and disconnecting from it write to the database,
' then call Trazi again and restore the focused row, because the grid is rebuilt from a fresh
' query.
Imports CentryInterface
Imports Centry.Media.Utils
Imports ObdaBex.Functions.Functions


Public Class frmStatisticsCommunication
    Private CurrentAlias As String = ""
    Private CurrentTable As String = "communication"
    ''' <summary>
    ''' Base query for every search. The att_locked column turns a null attempt_locked into 0, and
    ''' lock and unlock later write this column straight into grid cells.
    ''' </summary>
    Private CurrentQuery As String = "SELECT *, isnull(attempt_locked,0) as att_locked FROM vwCommunication"
    Private CurrentWhere As String = ""
    Private CurrentOrderBy As String = ""

    ''' <summary>
    ''' Sets DialogResult to Cancel before closing, so a caller that opened the form with ShowDialog
    ''' receives Cancel.
    ''' </summary>
    Private Sub barBtnClose_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnClose.ItemClick
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()

    End Sub

    Private Sub pb_print_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_print.ItemClick
        Call mdlFunctions.PrintGrid(Grid, "Ispis - Statistika komunikacije", True, Nothing, Nothing, Nothing)


    End Sub

    ''' <summary>
    ''' Runs the search again with the current conditions.
    ''' </summary>
    Private Sub SearchFilter_OnFilter(sender As Object, e As EventArgs)
        Trazi()
    End Sub

    ''' <summary>
    ''' Builds the filter from each control and loads the grid. User text is always sent as a bound
    ''' parameter, never concatenated into the SQL; only the fixed type codes and fixed fragments
    ''' are written into the string. On any exception the wait form is closed and the error is
    ''' reported.
    ''' </summary>
    Private Sub Trazi()
        Try

            ' If no communication type is ticked, the grid is emptied and no query runs. This also
            ' ensures the IN list below is never empty.
            If Not SearchCheckCall.Checked And Not SearchCheckSMS.Checked And Not SearchCheckEmail.Checked And Not SearchCheckVoice.Checked Then
                Grid.DataSource = Nothing
                Exit Sub
            End If

            ShowWaitForm("Pretraga u tijeku", "", Me)

            Dim Query As String = CurrentQuery
            Dim Where As String = ""
            Dim WhereType As String = ""

            Dim SqlParams() As ObdaBex.Database.DatabaseLayerParameter = Nothing

            If Not SearchCheckCall.Checked And Not SearchCheckSMS.Checked And Not SearchCheckEmail.Checked And Not SearchCheckVoice.Checked Then
                Grid.DataSource = Nothing
                Exit Sub

            End If

            ' The IN list collects one quoted code per ticked type, each followed by a comma.
            WhereType = " AND [type] IN ("

            If SearchCheckCall.Checked Then
                WhereType = WhereType & "'CALL',"
            End If
            If SearchCheckSMS.Checked Then
                WhereType = WhereType & "'SMS',"
            End If
            If SearchCheckEmail.Checked Then
                WhereType = WhereType & "'MAIL',"
            End If
            If SearchCheckVoice.Checked Then
                WhereType = WhereType & "'VOICE',"
            End If

            ' Drops the trailing comma and closes the list. For example, with Call and SMS ticked,
            ' " AND [type] IN ('CALL','SMS'," becomes " AND [type] IN ('CALL','SMS')".
            WhereType = Mid(WhereType, 1, Len(WhereType) - 1) & ")"
            Where = Where & WhereType

            ' Substring match: '%' + @from_to + '%' finds the text anywhere in from_to.
            ' Whitespace-only input is treated as empty.
            If Not Trim(SearchFromTo.Text) = "" Then
                Where += " AND from_to LIKE '%' + @from_to + '%'"
                Call AddDabaseLayerParameter(SqlParams, "from_to", ObdaBex.Database.Types.DatabaseLayerDBType.String, SearchFromTo.Text)
            End If

            If Not Trim(SearchSubject.Text) = "" Then
                Where += " AND subject LIKE '%' + @subject + '%'"
                Call AddDabaseLayerParameter(SqlParams, "subject", ObdaBex.Database.Types.DatabaseLayerDBType.String, SearchSubject.Text)
            End If

            ' Both date bounds are inclusive, and each one applies only when its editor has a
            ' value.
            If SearchDateFrom.HasValue Then
                Where += " AND send_received>=@date_from"
                Call AddDabaseLayerParameter(SqlParams, "date_from", ObdaBex.Database.Types.DatabaseLayerDBType.DateTime, SearchDateFrom.DateTime)
            End If

            If SearchDateTo.HasValue Then
                Where += " AND send_received<=@date_to"
                Call AddDabaseLayerParameter(SqlParams, "date_to", ObdaBex.Database.Types.DatabaseLayerDBType.DateTime, SearchDateTo.DateTime)
            End If

            ' "P" keeps processed rows and "U" keeps unprocessed ones, with null counted as
            ' unprocessed. Any other value, including "A", adds no condition.
            Select Case DBNullStr(SearchProcessed.EditValue)
                Case "P"
                    Where += " AND ISNULL(processed,0)=1"
                Case "U"
                    Where += " AND ISNULL(processed,0)=0"
            End Select

            If SearchDirection.EditValue <> "ALL" Then
                Where += " AND direction=@direction"
                Call AddDabaseLayerParameter(SqlParams, "direction", ObdaBex.Database.Types.DatabaseLayerDBType.String, SearchDirection.EditValue)
            End If

            ' Filters by project indirectly: it keeps communications whose document belongs to the
            ' chosen project.
            If SearchProject.IdExists Then
                Where += " AND document_id IN (SELECT id FROM document WHERE project_id=@project_id)"
                Call AddDabaseLayerParameter(SqlParams, "project_id", ObdaBex.Database.Types.DatabaseLayerDBType.Number, SearchProject.ID)
            End If

            ' The user picker supplies both the WHERE fragment and the parameter name and value
            ' that the fragment uses. Nothing is added if it returns an empty fragment.
            If SearchUser.IdExists Then
                If Not SearchUser.GetSQLWhere("user_id") = "" Then
                    Where += " AND " & SearchUser.GetSQLWhere("user_id")
                    Call AddDabaseLayerParameter(SqlParams, SearchUser.SQLParameter.ParameterName, ObdaBex.Database.Types.DatabaseLayerDBType.String, SearchUser.SQLParameter.Value)
                End If
            End If


            ' "Svi" is the no-filter entry added in Load; any other status is matched as a
            ' substring of state.
            If Not Trim(SearchStatus.EditValue) = "Svi" Then
                Where += " AND state LIKE '%' + @state + '%'"
                Call AddDabaseLayerParameter(SqlParams, "state", ObdaBex.Database.Types.DatabaseLayerDBType.String, SearchStatus.EditValue)
            End If

            ' Every condition begins with " AND", and the type filter always exists at this point,
            ' so Mid(Where, 5) removes that first " AND". For example, " AND [type] IN ('CALL')"
            ' becomes " WHERE  [type] IN ('CALL')".
            If Not Where = "" Then
                Where = " WHERE " & Mid(Where, 5)
            End If
            Query = Query + Where

            Dim DTable As DataTable
            DTable = mdlVariables.Common.GetDataTable(Query, SqlParams)

            Grid.DataSource = DTable
            KillWaitForm()

        Catch ex As Exception
            KillWaitForm()
            Errors.Message(ex, True)
        End Try

    End Sub

    ''' <summary>
    ''' The play button passes True so that a CALL row plays its recording instead of opening the
    ''' media viewer.
    ''' </summary>
    Private Sub pb_play_ButtonClick(sender As System.Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles pb_play.ButtonClick
        CommunicationEdit(True)


    End Sub


    ''' <summary>
    ''' Ticks all four type filters; it does not run the search.
    ''' </summary>
    Private Sub pb_select_all_Click(sender As System.Object, e As System.EventArgs) Handles pb_select_all.Click
        SearchCheckCall.Checked = True
        SearchCheckSMS.Checked = True
        SearchCheckEmail.Checked = True
        SearchCheckVoice.Checked = True

    End Sub

    Private Sub pb_search_Click(sender As Object, e As EventArgs) Handles pb_search.Click
        Trazi()
    End Sub

    Private Sub pb_clear_Click(sender As System.Object, e As System.EventArgs) Handles pb_clear.Click
        OcistiUvjete()
    End Sub

    ''' <summary>
    ''' Resets the text, date, lookup and picker conditions to the values Trazi treats as "no
    ''' filter". The type checkboxes are left as they are, and the search is not rerun.
    ''' </summary>
    Private Sub OcistiUvjete()

        SearchFromTo.Text = ""
        SearchSubject.Text = ""
        SearchDateFrom.EditValue = Nothing
        SearchDateTo.EditValue = Nothing
        SearchProcessed.EditValue = "A"
        SearchDirection.EditValue = "ALL"
        SearchStatus.EditValue = "Svi"
        SearchProject.Clear()
        SearchUser.Clear()

    End Sub

    ''' <summary>
    ''' Fills the processed lookup with the codes A, P and U that Trazi switches on. It then lists
    ''' every distinct state found on CALL records as a status option, with "Svi" first as the
    ''' no-filter value.
    ''' </summary>
    Private Sub frmStatisticsCommunication_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Dim Tabela As New DataTable
        Tabela.Columns.Add("id")
        Tabela.Columns.Add("name")
        AddDataRow(Tabela, "A", "Bez uvjeta")
        AddDataRow(Tabela, "P", "Obrađeni")
        AddDataRow(Tabela, "U", "Neobrađeni")

        SearchProcessed.Properties.DataSource = Tabela
        SearchProcessed.EditValue = "A"

        Tabela = mdlVariables.Common.GetDataTable("select distinct state from Communication where type = 'CALL'")
        SearchStatus.Properties.Items.Add("Svi")
        For Each Row As DataRow In Tabela.Rows
            SearchStatus.Properties.Items.Add(Row.Item(0).ToString)
        Next
        SearchStatus.EditValue = "Svi"

    End Sub


    ''' <summary>
    ''' Replaces the grid's own popup with viewPopUpMenu. Edit and open-case are enabled only when
    ''' the click landed on a row.
    ''' </summary>
    Private Sub View_PopupMenuShowing(sender As Object, e As DevExpress.XtraGrid.Views.Grid.PopupMenuShowingEventArgs) Handles View.PopupMenuShowing

        Dim Enabled As Boolean = e.HitInfo.InRow

        barBtnCommunicationEdit.Enabled = Enabled
        barBtnOpenCase.Enabled = Enabled
        ' Resend starts disabled and is enabled only for an outgoing MAIL or SMS row under the
        ' cursor, which matches what CommunicationResend will actually send.
        btn_resend.Enabled = False

        If (e.HitInfo.InRow OrElse e.HitInfo.InRowCell) AndAlso View.GetDataRow(e.HitInfo.RowHandle) IsNot Nothing Then
            Dim DRow As DataRow = View.GetDataRow(e.HitInfo.RowHandle)
            Dim Direction As String = DBNullStr(DRow("direction"))
            Dim Type As String = DBNullStr(DRow("type"))

            If (Type = "MAIL" Or Type = "SMS") And Direction = "OUT" Then
                btn_resend.Enabled = True
            End If
        End If

        viewPopUpMenu.ShowPopup(Control.MousePosition)

        Select Case e.MenuType
            Case DevExpress.XtraGrid.Views.Grid.GridMenuType.Row
            Case DevExpress.XtraGrid.Views.Grid.GridMenuType.Column
            Case DevExpress.XtraGrid.Views.Grid.GridMenuType.Summary
            Case DevExpress.XtraGrid.Views.Grid.GridMenuType.Group
            Case DevExpress.XtraGrid.Views.Grid.GridMenuType.Footer
            Case DevExpress.XtraGrid.Views.Grid.GridMenuType.GroupPanel
        End Select

    End Sub

    Private Sub pb_list_export_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_list_export.ItemClick
        ExportFiles()
    End Sub


    ''' <summary>
    ''' Collects the id column of every selected row into a Long array, hands it to the media
    ''' export, and confirms once the export call returns. It does nothing when nothing is selected
    ''' or no ids were collected.
    ''' </summary>
    Private Sub ExportFiles()
        Try

            If View.SelectedRowsCount <= 0 Then Exit Sub

            Dim Ids() As Long

            Ids = Array2Long(GetGridViewListArray(View, "id", True))

            If Ids Is Nothing Then Exit Sub

            Centry.Media.Utils.mdlMediaUtils.ExportCommunicationFiles(Ids)

            ShowMessage("Spremanje završeno.", "")

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try

    End Sub


    Private Sub pb_list_print_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_list_print.ItemClick
        PrintGrid(Grid, "Ispis - Statistika komunikacije", True, Nothing, Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Enter on the grid opens the selected communication in the viewer, not the player.
    ''' </summary>
    Private Sub View_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles View.KeyDown

        If e.KeyCode = Keys.Enter Then
            CommunicationEdit()
        End If

    End Sub

    ''' <summary>
    ''' A left double-click opens the selected communication the same way Enter does.
    ''' </summary>
    Private Sub View_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles View.MouseDown

        If e.Button = Windows.Forms.MouseButtons.Left AndAlso e.Clicks = 2 Then

            CommunicationEdit()
        End If

    End Sub

    ''' <summary>
    ''' Acts only on the first selected row. For CALL it either plays the recording, when
    ''' PlayPressed is true, or opens the saved-media viewer. SMS and MAIL also pass the row's
    ''' person and document ids to the viewer, turning DBNull into Nothing. A type outside the four
    ''' cases does nothing.
    ''' </summary>
    Private Sub CommunicationEdit(Optional PlayPressed As Boolean = False)
        If View.SelectedRowsCount <= 0 Then Exit Sub

        Dim DRow As DataRow = View.GetDataRow(View.GetSelectedRows(0))

        Dim IdCommunication As Long = DRow("id")

        Select Case DBNullStr(DRow("type")).ToString.ToUpper
            Case "CALL"
                If PlayPressed Then
                    ' A CALL row with no recorded file name cannot be played, so the method
                    ' returns without a message.
                    If DBNullStr(DRow("file_name")) = "" Then Exit Sub

                    Dim FileName As String
                    FileName = FileSystem.mdlFileSystem.MakePathString(DRow("file_name"), "")

                    ' The path is checked on disk before playing so that the user sees a message
                    ' instead of a player error.
                    If Not FileSystem.mdlFileSystem.FileExists("", FileName) Then
                        ShowMessage("Datoteka ne postoji.", "")
                        Exit Sub
                    End If
                    PlayAudioFile(FileName, False)
                Else
                    Centry.Media.Utils.mdlMediaUtils.ViewSavedMedia(MediaType.PHONE_CALL, IdCommunication, Nothing, Nothing, Nothing, Nothing, Nothing)
                End If

            Case "SMS"
                Centry.Media.Utils.mdlMediaUtils.ViewSavedMedia(MediaType.SMS, IdCommunication, DBNullNothing(DRow("person_id")), DBNullNothing(DRow("document_id")), Nothing, Nothing, Nothing)
            Case "MAIL"
                Centry.Media.Utils.mdlMediaUtils.ViewSavedMedia(MediaType.EMAIL, IdCommunication, DBNullNothing(DRow("person_id")), DBNullNothing(DRow("document_id")), Nothing, Nothing, Nothing)
            Case "VOICE"
                Centry.Media.Utils.mdlMediaUtils.ViewSavedMedia(MediaType.VOICE_MESSAGE, IdCommunication, Nothing, Nothing, Nothing, Nothing, Nothing)

        End Select


    End Sub

    ''' <summary>
    ''' Resends every selected row, not just the first. Rows whose direction is not OUT are skipped,
    ''' and only MAIL and SMS rows are sent. Type and direction are compared in upper case.
    ''' </summary>
    Private Sub CommunicationResend()
        Dim DRow As DataRow = Nothing
        Dim Type As String = ""

        Try
            If View.SelectedRowsCount <= 0 Then Exit Sub

            Dim Index As Integer = View.GetSelectedRows(0)

            For Each RowHandle As Integer In View.GetSelectedRows
                DRow = View.GetDataRow(RowHandle)
                Type = UCase(DBNullStr(DRow("type")))
                If Not UCase(DBNullStr(DRow("direction"))) = "OUT" Then Continue For

                Select Case Type
                    Case "MAIL"
                        Centry.Media.Mail.mdlMediaMail.MailSend(DRow("id"), True)
                    Case "SMS"
                        Centry.Media.SMS.mdlMediaSMS.SMSSend(DRow("id"), True)
                End Select

            Next

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Unlocks each selected row on the server, then sets att_locked in the grid cell so that the
    ''' grid shows the change without a new query. Row handles without a data row are skipped.
    ''' </summary>
    Private Sub CommunicationUnlock()
        If View.SelectedRowsCount <= 0 Then Exit Sub

        For Each RowHandle As Integer In View.GetSelectedRows
            If View.GetDataRow(RowHandle) Is Nothing Then Continue For

            mdlFunctions.UnlockCommunication(DBNullLong(View.GetDataRow(RowHandle).Item("id")))
            View.SetRowCellValue(RowHandle, "att_locked", False)

        Next

    End Sub


    ''' <summary>
    ''' Mirrors CommunicationUnlock: it locks each selected record and marks the grid cell as
    ''' locked.
    ''' </summary>
    Private Sub CommunicationLock()
        If View.SelectedRowsCount <= 0 Then Exit Sub

        For Each RowHandle As Integer In View.GetSelectedRows
            If View.GetDataRow(RowHandle) Is Nothing Then Continue For

            mdlFunctions.LockCommunication(DBNullLong(View.GetDataRow(RowHandle).Item("id")))
            View.SetRowCellValue(RowHandle, "att_locked", True)

        Next

    End Sub


    ''' <summary>
    ''' Opens the document linked to the first selected row in a tabbed window and logs an OPEN
    ''' event for it. If no document is linked, it shows a message instead.
    ''' </summary>
    Private Sub OpenCase()
        If View.SelectedRowsCount <= 0 Then Exit Sub

        Dim DocumentId As String = DBNullStr(View.GetDataRow(View.GetSelectedRows(0))("document_id"))

        If Not DocumentId = "" Then
            CreateEventLog(DataObjectType.Document, eActionMode.OPEN, DocumentId, 0L, "")
            TabbedWindowItemOpenExt(New frmDocument, DocumentId, Nothing)
        Else
            ShowMessage("Komunikacija nije povezana s predmetom.", "")
        End If

    End Sub

    ''' <summary>
    ''' Links all selected communications to one document and person chosen through
    ''' GetDocumentPerson. It then adds any new mail or phone contacts from those rows to that
    ''' person's data and refreshes the grid.
    ''' </summary>
    Private Sub ConnectToCase()
        Try

            ShowWaitForm("Povezivanje u tijeku", "", Me)

            If View.SelectedRowsCount <= 0 Then
                KillWaitForm()
                Exit Sub
            End If

            Dim intFocusedRowIndex As Integer = View.FocusedRowHandle
            ' Copies the bound table and clears its rows, which keeps the column schema, so that
            ' only the selected rows can be imported into it.
            Dim MTable As DataTable = Grid.DataSource.copy
            MTable.Rows.Clear()

            Dim Ids As String = ""
            Dim SQL As String = ""

            For I As Integer = 0 To View.SelectedRowsCount - 1
                ' Negative handles, such as group rows, have no data row and are skipped.
                If Not View.GetSelectedRows(I) < 0 Then
                    MTable.ImportRow(View.GetDataRow(View.GetSelectedRows(I)))
                End If
            Next

            Dim IDDocument As Long = 0
            Dim IDPerson As Long = 0
            Dim IDDocumentPerson As Long = 0

            If MTable Is Nothing Then Exit Sub

            ' If every selected row shares exactly one non-null document_person_id, that value is
            ' passed to GetDocumentPerson; otherwise it receives 0.
            Dim DistinctDocumentPerson As IEnumerable(Of Object) = MTable.AsEnumerable().Select(Function(row) row("document_person_id")).Distinct()

            If DistinctDocumentPerson.Count = 1 AndAlso Not IsDBNull(DistinctDocumentPerson(0)) Then
                IDDocumentPerson = DBNullNothing(DistinctDocumentPerson(0))
            End If

            Dim Response = mdlFunctions.GetDocumentPerson(IDDocumentPerson)

            For Each Row As DataRow In MTable.Rows
                ' The ids are joined as "12,15,20" and split again in SQL by dbo.split, so one
                ' UPDATE covers every selected row.
                Ids = Ids & DBNullStr(Row("id")) & ","
            Next
            If Ids.Length > 0 Then Ids = Ids.Substring(0, Ids.Length - 1)


            ' The link is written only when the response holds exactly three entries; these are
            ' read by the keys document_id, person_id and document_person_id. Otherwise the wait
            ' form is closed and nothing is written.
            If Response.Count = 3 Then
                IDDocument = Response("document_id")
                IDPerson = Response("person_id")
                IDDocumentPerson = Response("document_person_id")

                Dim Params() As ObdaBex.Database.DatabaseLayerParameter = Nothing

                Call AddDabaseLayerParameter(Params, "document_id", ObdaBex.Database.Types.DatabaseLayerDBType.Number, IDDocument)
                Call AddDabaseLayerParameter(Params, "person_id", ObdaBex.Database.Types.DatabaseLayerDBType.Number, IDPerson)
                Call AddDabaseLayerParameter(Params, "document_person_id", ObdaBex.Database.Types.DatabaseLayerDBType.Number, IDDocumentPerson)
                Call AddDabaseLayerParameter(Params, "communication_ids", ObdaBex.Database.Types.DatabaseLayerDBType.String, Ids)

                SQL = "UPDATE Communication SET document_id = @document_id, document_person_id = @document_person_id, person_id = @person_id WHERE id IN (SELECT items from dbo.split(@communication_ids, ','))"
                Call mdlVariables.Common.ExecuteSQL(SQL, Params)

                ' dodavanje adrese/broja

                Dim Text As String
                Dim DataType As String = ""
                Dim Name_ As String = ""
                Dim Contact As String = ""

                ' CALL rows and rows with an empty type or empty from_to add no contact.
                For Each Row As DataRow In MTable.Rows
                    If Not (DBNullStr(Row("type")) = "") AndAlso Not (DBNullStr(Row("type")) = "CALL") Then
                        Text = DBNullStr(Row("from_to"))
                        If Text = "" Then Continue For
                        ' When from_to holds angle brackets, Name_ takes the text after the first
                        ' "<", with the last character dropped, and Contact takes the trimmed text
                        ' before "<". For example, "Office <0123>" gives Name_ "0123" and Contact
                        ' "Office". Without brackets, the whole trimmed text becomes Name_ and
                        ' Contact is empty.
                        If Text.Contains("<") And Text.Contains(">") Then
                            Name_ = Text.Substring(Text.IndexOf("<") + 1, Text.Length - Text.IndexOf("<") - 2).Trim
                            Contact = Text.Substring(0, Text.IndexOf("<")).Trim
                        Else
                            Name_ = Text.Trim
                            Contact = ""
                        End If

                        Dim RowParams() As ObdaBex.Database.DatabaseLayerParameter = Nothing
                        Call AddDabaseLayerParameter(RowParams, "person_id", ObdaBex.Database.Types.DatabaseLayerDBType.Number, IDPerson)
                        Call AddDabaseLayerParameter(RowParams, "name", ObdaBex.Database.Types.DatabaseLayerDBType.String, Name_)

                        SQL = "SELECT top 1 id FROM person_data WHERE person_id = @person_id AND name LIKE @name"
                        ' A new person_data row is inserted only when no existing row for this
                        ' person matches the name. The code E is used for MAIL and C for SMS and
                        ' VOICE.
                        If DBNullLong(mdlVariables.Common.GetSingleValue(SQL, RowParams)) = 0 Then
                            Select Case DBNullStr(Row("type"))
                                Case "MAIL"
                                    DataType = "E"
                                Case "SMS", "VOICE"
                                    DataType = "C"
                            End Select
                            Call AddDabaseLayerParameter(RowParams, "data_type", ObdaBex.Database.Types.DatabaseLayerDBType.String, DataType)
                            Call AddDabaseLayerParameter(RowParams, "contact", ObdaBex.Database.Types.DatabaseLayerDBType.String, Contact)
                            SQL = "INSERT INTO person_data (person_id, data_type, name, checked, valid, contact) VALUES(@person_id, @data_type, @name, 1, 1, @contact)"
                            Call mdlVariables.Common.ExecuteSQL(SQL, RowParams)
                        End If
                    End If
                Next
                KillWaitForm()
                Trazi()

            Else
                KillWaitForm()
            End If


            ' Trazi rebinds the grid and loses the selection, so the earlier focused handle is
            ' focused and selected again.
            View.ClearSelection()
            View.FocusedRowHandle = intFocusedRowIndex
            View.SelectRow(intFocusedRowIndex)
        Catch ex As Exception
            KillWaitForm()
            Errors.Message(ex, True)
        End Try


    End Sub

    ''' <summary>
    ''' Clears the document, document-person and person links on every selected communication with
    ''' one UPDATE over the comma-joined ids. It then reloads the grid and restores the focused row.
    ''' </summary>
    Private Sub DisconnectFromCase()
        Try
            If View.SelectedRowsCount <= 0 Then Exit Sub

            Dim intFocusedRowIndex As Integer = View.FocusedRowHandle
            Dim Ids As String = ""
            Dim SQL As String = ""

            For I As Integer = 0 To View.SelectedRowsCount - 1
                If Not View.GetSelectedRows(I) < 0 Then
                    Ids = Ids & View.GetDataRow(View.GetSelectedRows(I))("id") & ","
                End If
            Next
            If Not Ids = "" Then Ids = Ids.Substring(0, Ids.Length - 1)

            Dim Params() As ObdaBex.Database.DatabaseLayerParameter = Nothing
            Call AddDabaseLayerParameter(Params, "communication_ids", ObdaBex.Database.Types.DatabaseLayerDBType.String, Ids)

            SQL = "UPDATE Communication SET document_id = NULL, document_person_id =NULL, person_id = NULL WHERE id IN (SELECT items from dbo.split(@communication_ids, ','))"
            Call mdlVariables.Common.ExecuteSQL(SQL, Params)

            Trazi()
            View.ClearSelection()
            View.FocusedRowHandle = intFocusedRowIndex
            View.SelectRow(intFocusedRowIndex)
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub barBtnCommunicationEdit_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnCommunicationEdit.ItemClick
        CommunicationEdit(False)
    End Sub

    Private Sub barBtnOpenCase_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnOpenCase.ItemClick
        OpenCase()
    End Sub


    ''' <summary>
    ''' Only the displayed text of the body column changes: line breaks become spaces and the result
    ''' is trimmed, so each body fits on one grid line. The bound data is left unchanged.
    ''' </summary>
    Private Sub View_CustomDrawCell(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles View.CustomDrawCell
        If e.Column.FieldName = "body" Then
            Dim text As String = e.DisplayText
            e.DisplayText = e.DisplayText.Replace(vbCrLf, " ").Replace(vbCr, " ").Replace(vbLf, " ")
            e.DisplayText = Trim(e.DisplayText)
        End If

    End Sub

    Private Sub btn_unlock_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btn_unlock.ItemClick
        CommunicationUnlock()
    End Sub

    Private Sub btn_lock_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btn_lock.ItemClick
        CommunicationLock()
    End Sub

    Private Sub pb_connect_case_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_connect_case.ItemClick
        ConnectToCase()
    End Sub

    ''' <summary>
    ''' Removes the case link from the selected rows.
    ''' </summary>
    Private Sub BarButtonItem1_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        DisconnectFromCase()
    End Sub

    Private Sub btn_resend_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btn_resend.ItemClick
        CommunicationResend()
    End Sub
End Class
