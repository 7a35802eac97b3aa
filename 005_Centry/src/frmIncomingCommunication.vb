' Lists incoming SMS and e-mail communication records in a DevExpress grid and lets the user
' filter, view, mark read or unread, link to a case document, unlink, export and delete them.
' Trazi builds a parameterised query over vwCommunication from the search controls and rebinds the
' grid. Linking and unlinking call Trazi again afterwards, so the grid shows the updated database
' state. MarkAsRead and MarkAsUnread instead edit the bound rows in place, and DeleteMessages
' removes rows from the view directly. The unread flag drives the bold row font, the envelope
' image column and its sort, and the MarkedAsRead and MarkedAsUnread events.
Imports System.Runtime.CompilerServices
Imports ObdaBex.Database
Imports ObdaBex.Database.Types
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports ObdaBex.Functions
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Controls
Imports System.IO
Imports CentryInterface
Imports Centry.Media
Imports Centry.Media.Utils
Imports Centry.Media.Mail

Public Class frmIncomingCommunication

    Private CurrentAlias As String = ""
    Private CurrentTable As String = "communication"
    ''' <summary>
    ''' Base query that Trazi extends with a WHERE clause built from the search controls; it is
    ''' never modified, so each search starts from the unfiltered view.
    ''' </summary>
    Private CurrentQuery As String = "SELECT * FROM vwCommunication"
    Private CurrentWhere As String = ""
    Private CurrentOrderBy As String = ""

    ''' <summary>
    ''' Raised by MarkAsUnread after its loop, whether or not any selected row qualified for the
    ''' update.
    ''' </summary>
    Public Event MarkedAsUnread()
    ''' <summary>
    ''' Raised by MarkAsRead and also by CommunicationEdit after a record has been shown and its
    ''' unread value re-read.
    ''' </summary>
    Public Event MarkedAsRead()

    ' OBAVEZNE FUNKCIJE IZGLEDA
    Private Sub Trazi()
        ' Each condition is appended with a leading " AND" and the first one is stripped at the
        ' end, so the order in which filters are added does not matter. Every exit path removes
        ' the wait form.
        Try

            ' With neither message type ticked the IN list would be empty, so the grid is cleared
            ' instead of running a query.
            If SearchCheckSMS.Checked = False AndAlso SearchCheckEmail.Checked = False Then
                Grid.DataSource = Nothing
                Return
            End If

            ShowWaitForm("Pretraga u tijeku", "", Me)

            Dim MyQuery As String = CurrentQuery
            Dim MyWhere As String = ""
            Dim MyWhereType As String = ""
            Dim MyParams As DatabaseLayerParameter() = Nothing

            If SearchCheckSMS.Checked = False AndAlso SearchCheckEmail.Checked = False Then
                Grid.DataSource = Nothing
                Return
            End If

            MyWhereType = " AND [type] IN ("
            If SearchCheckSMS.Checked Then MyWhereType &= "'SMS',"
            If SearchCheckEmail.Checked Then MyWhereType &= "'MAIL',"
            ' Drops the trailing comma of the last added type. With both boxes ticked the text
            ' becomes " AND [type] IN ('SMS','MAIL')"; with only SMS it becomes " AND [type] IN
            ' ('SMS')".
            MyWhereType = Mid(MyWhereType, 1, Len(MyWhereType) - 1) & ")"

            MyWhere &= MyWhereType

            If Trim(SearchFromTo.Text) <> "" Then
                ' Spaces become SQL wildcards, so the words must appear in order but may be
                ' separated by other text: input "ab cd" gives the pattern '%ab%cd%'. The value
                ' travels as a parameter, and the wildcards are added in the SQL.
                Dim mys As String = Trim(SearchFromTo.Text).Replace(" ", "%")
                MyWhere &= " AND from_to LIKE '%' + @from_to + '%'"
                AddDabaseLayerParameter(MyParams, "from_to", DatabaseLayerDBType.String, mys)
            End If

            If Trim(SearchCase.Text) <> "" Then
                Dim mys As String = Trim(SearchCase.Text).Replace(" ", "%")
                ' Matches through the document table: a communication qualifies when its
                ' document_id belongs to a document whose case_number contains the text.
                MyWhere &= " AND document_id in (SELECT id from document where case_number LIKE '%' + @case_number + '%')"
                AddDabaseLayerParameter(MyParams, "case_number", DatabaseLayerDBType.String, mys)
            End If

            If Trim(SearchMessage.Text) <> "" Then
                Dim mys As String = Trim(SearchMessage.Text).Replace(" ", "%")
                ' Subject and body are joined with a space so one pattern can match either field.
                MyWhere &= " AND subject + ' ' + body LIKE '%' + @message + '%'"
                AddDabaseLayerParameter(MyParams, "message", DatabaseLayerDBType.String, mys)
            End If

            If SearchDateFrom.HasValue Then
                MyWhere &= " AND send_received>=@date_from"
                AddDabaseLayerParameter(MyParams, "date_from", DatabaseLayerDBType.DateTime, SearchDateFrom.DateTime)
            End If

            If SearchDateTo.HasValue Then
                MyWhere &= " AND send_received<=@date_to"
                AddDabaseLayerParameter(MyParams, "date_to", DatabaseLayerDBType.DateTime, SearchDateTo.DateTime)
            End If

            ' Always added, so this form only ever shows incoming records, whatever the other
            ' filters are.
            MyWhere &= " AND direction='IN' "

            ' Values other than the two handled strings add no condition, which leaves link status
            ' unfiltered.
            If Trim(SearchStatus.EditValue) <> "Sve" Then
                If Trim(SearchStatus.EditValue) = "Povezano" Then
                    MyWhere &= " AND document_person_id is not null"
                ElseIf Trim(SearchStatus.EditValue) = "Nepovezano" Then
                    MyWhere &= " AND document_person_id is null"
                End If
            End If

            If Trim(SearchUnread.EditValue) <> "Sve" Then
                If Trim(SearchUnread.EditValue) = "Nepročitano" Then
                    MyWhere &= " AND unread = 1"
                ElseIf Trim(SearchUnread.EditValue) = "Pročitano" Then
                    MyWhere &= " AND unread = 0"
                End If
            End If

            If MyWhere <> "" Then
                ' Mid from position 5 removes the leading " AND" of the first condition: " AND
                ' [type] IN (...)" becomes " WHERE  [type] IN (...)". MyWhere is never empty here,
                ' because the type and direction conditions are always added.
                MyWhere = " WHERE " & Mid(MyWhere, 5)
            End If
            MyQuery &= MyWhere

            Dim MyTable As DataTable = Common.GetDataTable(MyQuery, MyParams)
            Grid.DataSource = MyTable

            With View

                ' Sorting is reset after every bind so the newest received message is on top,
                ' regardless of any sort the user applied before.
                .BeginSort()
                .ClearSorting()
                .Columns("send_received").SortOrder = DevExpress.Data.ColumnSortOrder.Descending
                .EndSort()

            End With

            KillWaitForm()

        Catch ex As Exception
            KillWaitForm()
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub OcistiUvjete()

        SearchFromTo.Text = ""
        SearchCase.Text = ""
        SearchUnread.EditValue = "Sve"
        SearchMessage.Text = ""
        SearchDateFrom.EditValue = Nothing
        SearchDateTo.EditValue = Nothing
        SearchStatus.EditValue = "Sve"

    End Sub

    ''' <summary>
    ''' Dispatches on the row's type column to the matching media viewer. PlayPressed matters only
    ''' for CALL rows, where it plays the recorded file instead of opening the viewer.
    ''' </summary>
    Private Sub CommunicationEdit(Optional ByVal PlayPressed As Boolean = False)

        Try

            ' Only the first selected row is opened, even when several are selected.
            If View.SelectedRowsCount <= 0 Then Return

            Dim MyRow As DataRow = View.GetDataRow(View.GetSelectedRows(0))
            Dim MyId As Long = MyRow.Item("id")

            Select Case DBNullStr(MyRow.Item("type")).ToString.ToUpper

                Case "CALL"

                    If PlayPressed Then

                        If DBNullStr(MyRow.Item("file_name")) = "" Then Return
                        ' The stored file name is turned into a full path before the existence
                        ' check; a missing file shows a message and stops before the unread
                        ' refresh below.
                        Dim MyFile As String = FileSystem.mdlFileSystem.MakePathString(CStr(MyRow.Item("file_name")), "")
                        If Not FileSystem.mdlFileSystem.FileExists("", MyFile) Then
                            ShowMessage("Datoteka ne postoji.", "")
                            Return
                        End If

                        PlayAudioFile(MyFile, False)

                    Else

                        ViewSavedMedia(mdlEnumerators.MediaType.PHONE_CALL, MyId, Nothing, Nothing, Nothing, Nothing, Nothing)

                    End If

                Case "SMS"

                    ' SMS and MAIL pass the row's person and document ids so the viewer can show
                    ' the link; DBNullNothing is applied so database nulls are not passed as
                    ' DBNull.
                    ViewSavedMedia(mdlEnumerators.MediaType.Sms, MyId, DBNullNothing(MyRow.Item("person_id")), DBNullNothing(MyRow.Item("document_id")), Nothing, Nothing, Nothing)

                Case "MAIL"

                    ViewSavedMedia(mdlEnumerators.MediaType.EMAIL, MyId, DBNullNothing(MyRow.Item("person_id")), DBNullNothing(MyRow.Item("document_id")), Nothing, Nothing, Nothing)

                Case "VOICE"

                    ViewSavedMedia(mdlEnumerators.MediaType.VOICE_MESSAGE, MyId, Nothing, Nothing, Nothing, Nothing, Nothing)

            End Select

            Dim q As String

            Dim MyParams As DatabaseLayerParameter() = Nothing
            AddDabaseLayerParameter(MyParams, "id", DatabaseLayerDBType.Number, MyId)

            ' After the viewer returns, the unread value is read back from the database into the
            ' bound row. This lets the bold font and the envelope image follow any change made
            ' while viewing, without re-running the whole search.
            q = "SELECT unread FROM Communication WHERE id = @id"
            MyRow.Item("unread") = Common.GetSingleValue(q, MyParams)

            RaiseEvent MarkedAsRead()

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try

    End Sub

    ''' <summary>
    ''' Updates each qualifying selected row in the database and in the bound DataRow, so the grid
    ''' restyles without a re-query.
    ''' </summary>
    Private Sub MarkAsRead()

        Try

            Dim Row As DataRow = Nothing

            Dim s As String = ""
            Dim p As DatabaseLayerParameter() = Nothing
            Dim mt As String = ""

            If View.SelectedRowsCount <= 0 Then Return

            ' One parameter array is created once with an empty id and reused; only its value is
            ' replaced for each row before ExecuteSQL.
            AddDabaseLayerParameter(p, "id", DatabaseLayerDBType.Number, Nothing)
            For Each MyRow As Integer In View.GetSelectedRows()

                ' Uzmi parametre retka
                Row = View.GetDataRow(MyRow)

                mt = UCase(DBNullStr(Row.Item("type")))

                ' Izvrši operacije
                Select Case (UCase(DBNullStr(Row.Item("direction"))) = "IN") And (mt = "MAIL")

                    Case True

                        p(0).Value = DBNullLong(Row.Item("id"))
                        s = "UPDATE Communication SET unread = 0 WHERE id = @id"
                        Common.ExecuteSQL(s, p)

                        ' Setting the in-memory flag refreshes the unread image column and removes
                        ' the bold row style immediately.
                        Row.Item("unread") = False

                End Select
            Next

            RaiseEvent MarkedAsRead()

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try

    End Sub

    ''' <summary>
    ''' Mirror of MarkAsRead that sets unread to 1, with the same incoming-MAIL-only filter and
    ''' in-place row update.
    ''' </summary>
    Private Sub MarkAsUnread()

        Try

            Dim Row As DataRow = Nothing

            Dim s As String = ""
            Dim p As DatabaseLayerParameter() = Nothing
            Dim mt As String = ""

            If View.SelectedRowsCount <= 0 Then Return

            AddDabaseLayerParameter(p, "id", DatabaseLayerDBType.Number, Nothing)
            For Each MyRow As Integer In View.GetSelectedRows()

                ' Uzmi parametre retka
                Row = View.GetDataRow(MyRow)

                mt = UCase(DBNullStr(Row.Item("type")))

                ' Izvrši operacije
                Select Case (UCase(DBNullStr(Row.Item("direction"))) = "IN") And (mt = "MAIL")

                    Case True

                        p(0).Value = DBNullLong(Row.Item("id"))
                        s = "UPDATE Communication SET unread = 1 WHERE id = @id"
                        Common.ExecuteSQL(s, p)

                        Row.Item("unread") = True

                End Select
            Next

            RaiseEvent MarkedAsUnread()

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try

    End Sub

    ''' <summary>
    ''' Links the selected messages to a case person chosen through GetDocumentPerson, then records
    ''' each sender's contact on that person if it is not already present, and re-queries the grid.
    ''' </summary>
    Private Sub ConnectToCase()

        Try
            ShowWaitForm("Povezivanje u tijeku", "", Me)

            If View.SelectedRowsCount <= 0 Then
                KillWaitForm()
                Return
            End If

            Dim FocusedRowHandle As Integer = View.FocusedRowHandle

            ' Copying the bound table and clearing its rows keeps the column schema, which
            ' ImportRow needs to copy the selected rows into tb.
            Dim tb As DataTable = DirectCast(Grid.DataSource.copy(), DataTable)
            tb.Rows.Clear()
            Dim q As String = ""
            Dim ids As String = ""

            For index As Integer = 0 To View.SelectedRowsCount - 1
                ' Negative handles, such as group rows, are skipped so only real data rows are
                ' imported.
                If View.GetSelectedRows(index) >= 0 Then
                    tb.ImportRow(View.GetDataRow(View.GetSelectedRows(index)))
                End If
            Next

            Dim document_id As Long = 0
            Dim person_id As Long = 0
            Dim document_person_id As Long = 0
            If tb Is Nothing Then Return

            Dim person As Dictionary(Of String, Long)

            ' When every selected row already shares one non-null document_person_id, it is passed
            ' on to GetDocumentPerson. A mixed or empty link leaves 0, so no existing link is
            ' passed.
            Dim unique As IEnumerable(Of Object) = tb.AsEnumerable().[Select](Function(row) row("document_person_id")).Distinct()
            If unique.Count() = 1 AndAlso Not IsDBNull(unique(0)) Then
                document_person_id = DBNullNothing(unique(0))
            End If

            person = GetDocumentPerson(document_person_id)

            For Each row1 As DataRow In tb.Rows
                ids &= DBNullStr(row1("id")) & ","
            Next
            ' Removes the trailing comma, so three rows with ids 4, 9 and 12 give "4,9,12". That
            ' single string parameter is expanded on the server by dbo.split in the UPDATE.
            If ids.Length > 0 Then
                ids = ids.Substring(0, ids.Length - 1)
            End If

            ' The update proceeds only when the returned dictionary holds exactly three entries;
            ' any other count closes the wait form and changes nothing.
            If person.Count = 3 Then
                document_id = person("document_id")
                person_id = person("person_id")
                document_person_id = person("document_person_id")

                Dim p As DatabaseLayerParameter() = Nothing
                AddDabaseLayerParameter(p, "document_id", DatabaseLayerDBType.Number, document_id)
                AddDabaseLayerParameter(p, "person_id", DatabaseLayerDBType.Number, person_id)
                AddDabaseLayerParameter(p, "document_person_id", DatabaseLayerDBType.Number, document_person_id)
                AddDabaseLayerParameter(p, "communication_ids", DatabaseLayerDBType.String, ids)

                q = "UPDATE Communication SET document_id = @document_id, document_person_id = @document_person_id, person_id = @person_id WHERE id IN (SELECT items from dbo.split(@communication_ids, ','))"
                Common.ExecuteSQL(q, p)

                Dim cn_type As String = ""
                Dim cn_from_to As String = ""
                Dim cn_name As String = ""
                Dim cn_contact As String = ""

                For Each row As DataRow In tb.Rows

                    cn_from_to = DBNullStr(row("from_to"))
                    If cn_from_to <> "" Then

                        ' For a value such as "ABC <xyz>", IndexOf("<") is 4 and the length is 9.
                        ' The contact is Substring(5, 3) = "xyz", and the name is "ABC". This
                        ' assumes ">" is the last character. Without both brackets the whole
                        ' trimmed value is the contact and the name is empty.
                        If cn_from_to.Contains("<") And cn_from_to.Contains(">") Then
                            cn_contact = cn_from_to.Substring(cn_from_to.IndexOf("<") + 1, cn_from_to.Length - cn_from_to.IndexOf("<") - 2).Trim()
                            cn_name = cn_from_to.Substring(0, cn_from_to.IndexOf("<")).Trim()
                        Else
                            cn_contact = cn_from_to.Trim()
                            cn_name = ""
                        End If

                        Dim pc As DatabaseLayerParameter() = Nothing
                        AddDabaseLayerParameter(pc, "person_id", DatabaseLayerDBType.Number, person_id)
                        AddDabaseLayerParameter(pc, "name", DatabaseLayerDBType.String, cn_contact)

                        ' A contact is inserted only when the person has no person_data row whose
                        ' name matches the extracted address part. This keeps repeated links from
                        ' adding duplicates.
                        q = "SELECT top 1 id FROM person_data WHERE person_id = @person_id AND name LIKE @name"

                        If DBNullLong(Common.GetSingleValue(q, pc)) = 0 Then

                            ' Maps the message type to the single-letter data_type stored in
                            ' person_data.
                            Select Case DBNullStr(row("type"))
                                Case "MAIL"
                                    cn_type = "E"
                                Case "SMS"
                                    cn_type = "C"
                            End Select

                            ' These parameters are appended to the same array used by the lookup,
                            ' so the INSERT receives person_id and name as well as the two new
                            ' values.
                            AddDabaseLayerParameter(pc, "data_type", DatabaseLayerDBType.String, cn_type)
                            AddDabaseLayerParameter(pc, "contact", DatabaseLayerDBType.String, cn_name)

                            q = "INSERT INTO person_data (person_id, data_type, name, checked, valid, contact) VALUES(@person_id, @data_type, @name, 1, 1, @contact)"
                            Common.ExecuteSQL(q, pc)

                        End If
                    End If
                Next row
                ' The wait form is closed before Trazi, which opens its own wait form.
                KillWaitForm()
                Trazi()
            Else
                KillWaitForm()
            End If

            ' Restores the focused row handle after the grid has been rebound. After the re-query,
            ' that handle may refer to a different record.
            View.ClearSelection()
            View.FocusedRowHandle = FocusedRowHandle
            View.SelectRow(FocusedRowHandle)

        Catch ex As Exception
            KillWaitForm()
            Errors.Message(ex, True)
        End Try


    End Sub

    ''' <summary>
    ''' Clears the document, person and link columns on all selected records in one UPDATE, then
    ''' re-queries and restores the previous focus position.
    ''' </summary>
    Private Sub DisconnectFromCase()

        Try

            If View.SelectedRowsCount <= 0 Then Return

            Dim FocusedRowHandle As Integer = View.FocusedRowHandle
            Dim ids As String = ""
            Dim q As String = ""

            For index As Integer = 0 To View.SelectedRowsCount - 1
                If View.GetSelectedRows(index) >= 0 Then
                    ' Collects ids as a comma-separated list and skips negative handles; the
                    ' trailing comma is removed below before the list reaches dbo.split.
                    ids &= View.GetDataRow(View.GetSelectedRows(index))("id") & ","
                End If
            Next
            If ids <> "" Then ids = ids.Substring(0, ids.Length - 1)

            Dim p As DatabaseLayerParameter() = Nothing
            AddDabaseLayerParameter(p, "communication_ids", DatabaseLayerDBType.String, ids)

            q = "UPDATE Communication SET document_id = NULL, document_person_id =NULL, person_id = NULL WHERE id IN (SELECT items from dbo.split(@communication_ids, ','))"
            Common.ExecuteSQL(q, p)

            Trazi()
            View.ClearSelection()
            View.FocusedRowHandle = FocusedRowHandle
            View.SelectRow(FocusedRowHandle)

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try


    End Sub

    Private Sub OpenCase()

        Try

            If View.SelectedRowsCount <= 0 Then Return

            ' Uses the first selected row. An empty document_id means the message has no link, so
            ' a notice is shown instead of opening anything.
            Dim document_id As String = DBNullStr(View.GetDataRow(View.GetSelectedRows(0))("document_id"))

            If document_id <> "" Then
                ' The open action is logged before the document form is opened in a tab.
                CreateEventLog(mdlEnumerators.DataObjectType.Document, mdlEnumerators.eActionMode.OPEN, CLng(document_id), 0, "")
                TabbedWindowItemOpenExt(New frmDocument(), CLng(document_id), Nothing)
            Else
                ShowMessage("Poruka nije povezana s predmetom.", "")

            End If


        Catch ex As Exception
            Errors.Message(ex, True)
        End Try

    End Sub

    ''' <summary>
    ''' Runs only after the user confirms. The attached file names are collected and passed to
    ''' MailDelete, then each record goes through DeleteCommunicationItem and the rows are removed
    ''' from the view without a re-query.
    ''' </summary>
    Private Sub DeleteMessages()
        Try

            If View.SelectedRowsCount <= 0 Then Return

            If MsgBox("OBRISATI OZNAČENE PORUKE?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Return

            ShowWaitForm("Brisanje u tijeku", "", Me)


            Dim files As New List(Of String)


            Dim fn As String = ""
            Dim ids As String = ""

            For Each row As Integer In View.GetSelectedRows()
                ids &= DBNullStr(View.GetDataRow(row).Item("id")) & ","
            Next
            If ids <> "" Then ids = ids.Substring(0, ids.Length - 1)

            Dim q As String
            Dim dt As DataTable = Nothing
            Dim p As DatabaseLayerParameter() = Nothing

            AddDabaseLayerParameter(p, "communication_ids", DatabaseLayerDBType.String, ids)

            ' Only selected records with a file_id that joins to a files row contribute a name;
            ' others are simply absent from the result.
            q = "SELECT c.id, f.file_name from files f inner join Communication c on c.file_id = f.id where c.id in (SELECT items from dbo.split(@communication_ids, ','))"
            dt = Common.GetDataTable(q, p)

            If Not dt Is Nothing Then

                For Each r As DataRow In dt.Rows
                    ' MailDelete receives the file names without path or extension, so "msg01.eml"
                    ' is passed as "msg01".
                    fn = System.IO.Path.GetFileNameWithoutExtension(DBNullStr(r("file_name")))
                    files.Add(fn)
                Next

                MailDelete(files)

            End If

            For Each row As Integer In View.GetSelectedRows()
                ' The id is read as Long and then narrowed to Integer for DeleteCommunicationItem.
                DeleteCommunicationItem(CType(DBNullLong(View.GetDataRow(row).Item("id")), Integer))
            Next

            ' Removes the selected rows from the grid's data source, which saves a new search but
            ' leaves any filters unapplied to the remaining rows.
            View.DeleteSelectedRows()

            KillWaitForm()

        Catch ex As Exception
            KillWaitForm()
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub ExportFiles()

        Try

            If View.SelectedRowsCount <= 0 Then Return

            ' Collects the id column of the selected rows as a Long array; the completion message
            ' appears only when an array was returned.
            Dim ids() As Long = Array2Long(GetGridViewListArray(View, "id", True))
            If Not ids Is Nothing Then
                Media.Utils.mdlMediaUtils.ExportCommunicationFiles(ids)
                ShowMessage("Spremanje završeno.", "")
            End If

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try

    End Sub

    ' PREDEFINIRANE FUNKCIJE
    Private Sub DoRowDoubleClick(ByVal pt As Point)
        ' Opens the record only when the click hit a row or cell, so double-clicks on headers or
        ' empty grid space do nothing.
        Dim info As GridHitInfo = View.CalcHitInfo(pt)
        If info.InRow OrElse info.InRowCell Then
            CommunicationEdit()
        End If
    End Sub

    'FUNKCIJE GUMBOVA
    Private Sub pb_search_Click(sender As Object, e As EventArgs) Handles pb_search.Click
        Trazi()
    End Sub

    Private Sub pb_clear_Click(sender As Object, e As EventArgs) Handles pb_clear.Click
        OcistiUvjete()
    End Sub

    Private Sub pb_print_list_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_print_list.ItemClick
        PrintGrid(Grid, "Ispis - Dolazne poruke", True, Nothing, Nothing, Nothing)
    End Sub

    Private Sub pb_export_list_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_export_list.ItemClick
        ExportFiles()
    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarBtn_close.ItemClick
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarBtn_print.ItemClick
        PrintGrid(Grid, "Ispis - Dolazne poruke", True, Nothing, Nothing, Nothing)
    End Sub

    Private Sub pb_view_ItemClick_1(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_view.ItemClick
        CommunicationEdit()
    End Sub

    Private Sub pb_open_case_ItemClick_1(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_open_case.ItemClick
        OpenCase()
    End Sub

    Private Sub view_CustomDrawCell(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles View.CustomDrawCell
        ' Line breaks in the body are shown as spaces so each message fits on one grid line. CrLf
        ' is replaced first, so a CR-LF pair becomes one space instead of two.
        If e.Column.FieldName = "body" Then
            Dim s As String = e.DisplayText
            e.DisplayText = e.DisplayText.Replace(vbCrLf, " ").Replace(vbCr, " ").Replace(vbLf, " ")
            e.DisplayText = Trim(e.DisplayText)
        End If
    End Sub

    Private Sub View_CustomColumnSort(sender As Object, e As DevExpress.XtraGrid.Views.Base.CustomColumnSortEventArgs) Handles View.CustomColumnSort
        ' The image column has no sortable value, so sorting compares the underlying unread flag
        ' as text. "False" sorts before "True", so ascending order lists read messages first.
        If e.Column.FieldName = "unread_img" Then
            e.Handled = True
            Dim data1 As DataRowView = TryCast(Me.View.DataSource(e.ListSourceRowIndex1), DataRowView)
            Dim data2 As DataRowView = TryCast(Me.View.DataSource(e.ListSourceRowIndex2), DataRowView)

            e.Result = System.Collections.Comparer.Default.Compare(data1("unread").ToString, data2("unread").ToString)
        End If
    End Sub

    Private Sub View_DoubleClick(sender As Object, e As EventArgs) Handles View.DoubleClick
        Dim pt As Point = View.GridControl.PointToClient(MousePosition)
        DoRowDoubleClick(pt)
    End Sub
    Private Sub View_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles View.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            ViewPopUpMenu.ShowPopup(MousePosition)
        End If
    End Sub

    ''' <summary>
    ''' Supplies the image column's content on demand from the row's unread flag; set requests
    ''' (IsGetData False) are ignored.
    ''' </summary>
    Private Sub View_CustomUnboundColumnData(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.CustomColumnDataEventArgs) Handles View.CustomUnboundColumnData

        Dim drv As DataRowView = TryCast(e.Row, DataRowView)

        If e.Column.FieldName = "unread_img" Then

            Dim unread As Boolean = DBNullBool(drv.Item("unread"))

            If e.IsGetData Then
                If unread Then
                    e.Value = ImgUnread.Images("mail_unread_24.png")
                Else
                    e.Value = ImgUnread.Images("mail_read_24.png")
                End If
            End If

        End If

    End Sub

    Private Sub BarButtonItem4_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_mark_read.ItemClick
        MarkAsRead()
    End Sub

    Private Sub BarButtonItem5_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_mark_unread.ItemClick
        MarkAsUnread()
    End Sub

    ''' <summary>
    ''' Fills both filter combos, sets their starting values and runs the first search, so the grid
    ''' is populated when the form opens.
    ''' </summary>
    Private Sub frmIncomingCommunication_Load(sender As Object, e As EventArgs) Handles Me.Load

        SearchStatus.Properties.Items.Add("Svi")
        SearchStatus.Properties.Items.Add("Nepovezano")
        SearchStatus.Properties.Items.Add("Povezano")
        SearchStatus.EditValue = "Sve"

        SearchUnread.Properties.Items.Add("Sve")
        SearchUnread.Properties.Items.Add("Nepročitano")
        SearchUnread.Properties.Items.Add("Pročitano")

        SearchUnread.EditValue = "Sve"

        Trazi()

    End Sub

    Private Sub pb_connect_case_ItemClick_1(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_connect_case.ItemClick
        ConnectToCase()
    End Sub

    Private Sub BarButtonItem6_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarBtn_refresh.ItemClick
        OcistiUvjete()
        Trazi()
    End Sub

    Private Sub pb_delete_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_delete.ItemClick
        DeleteMessages()
    End Sub

    ''' <summary>
    ''' Pressing Enter in any search field runs the search, the same as the search button.
    ''' </summary>
    Private Sub SearchCommunication_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles SearchFromTo.KeyDown, SearchCase.KeyDown, SearchMessage.KeyDown, SearchDateFrom.KeyDown, SearchDateTo.KeyDown, SearchStatus.KeyDown, SearchUnread.KeyDown
        If e.KeyCode = Keys.Return Then
            Trazi()
        End If
    End Sub

    Private Sub BarBtn_open_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarBtn_open.ItemClick
        CommunicationEdit(False)
    End Sub

    Private Sub BarBtn_delete_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarBtn_delete.ItemClick
        DeleteMessages()
    End Sub

    Private Sub Grid_ProcessGridKey(sender As Object, e As KeyEventArgs) Handles Grid.ProcessGridKey
        ' The Delete key goes through DeleteMessages, which still asks for confirmation.
        If e.KeyData = Keys.Delete Then
            DeleteMessages()
        End If
    End Sub

    Private Sub pb_disconnect_case_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_disconnect_case.ItemClick
        DisconnectFromCase()
    End Sub

    Private Sub View_RowStyle(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowStyleEventArgs) Handles View.RowStyle
        Dim View As GridView = CType(sender, GridView)

        ' Negative handles belong to group and other non-data rows, which have no unread value to
        ' read.
        If e.RowHandle >= 0 Then

            ' Unread messages are drawn in bold. Because MarkAsRead, MarkAsUnread and
            ' CommunicationEdit update the bound row, the font changes without a re-query.
            If DBNullBool(View.GetRowCellValue(e.RowHandle, View.Columns("unread"))) Then
                e.Appearance.Font = New Font(e.Appearance.Font, FontStyle.Bold)
            End If

        End If
    End Sub
End Class
