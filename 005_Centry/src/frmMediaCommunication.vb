''' <summary>
''' Lets the user pick one communication medium (email, SMS, voice message or phone call), lists
''' matching communication records in one grid and searchable documents in another. Setting Media
''' drives the form: it enables only the chosen navigation item, takes the window title and icon
''' from that item, then calls Visiblity to rebuild the communication grid's columns and the query
''' fields. MediaSearch combines those fields into SQL, but it runs only when the search button is
''' clicked, so the grid keeps its old rows until then. The document grid's context menu offers the
''' send action that matches the current medium.
''' </summary>
Public Class frmMediaCommunication

#Region " HEADER "
    Private CurrentAlias As String = ""
    Private CurrentTable As String = ""
    ''' <summary>
    ''' Written by Visiblity and read by MediaSearch. They stay empty until Media is first changed.
    ''' </summary>
    Private CurrentQuery As String = ""
    Private CurrentWhere As String = ""
    Private CurrentOrderBy As String = ""

#End Region

#Region " MEDIA "
    ''' <summary>
    ''' Starts at the enum's zero value. Because the Media setter acts only on a change, assigning
    ''' that same value first does nothing.
    ''' </summary>
    Private mMedia As mdlEnumerators.MediaType
    Private mMediaAction As mdlEnumerators.MediaActionType
    Public Property Media() As mdlEnumerators.MediaType
        Get
            Return mMedia
        End Get
        Set(ByVal value As mdlEnumerators.MediaType)
            ' Acts only on a real change, so clicking the already active link does not rebuild
            ' columns or reset the icon.
            If (value <> mMedia) Then
                ' All four items are disabled first, so the Select below leaves exactly one
                ' enabled. A value outside the four cases leaves all of them disabled and
                ' SelectedLink unchanged.
                ItemEmail.Enabled = False
                ItemSMS.Enabled = False
                ItemVoice.Enabled = False
                ItemCall.Enabled = False
                ' The field must be assigned before the Select, because the Select reads Me.Media.
                mMedia = value

                Select Case Me.Media
                    Case MediaType.EMAIL
                        ItemEmail.Enabled = True
                        Me.NC.SelectedLink = ItemEmail.Links(0)
                    Case MediaType.SMS
                        ItemSMS.Enabled = True
                        Me.NC.SelectedLink = ItemSMS.Links(0)
                    Case MediaType.VOICE_MESSAGE
                        ItemVoice.Enabled = True
                        Me.NC.SelectedLink = ItemVoice.Links(0)
                    Case MediaType.PHONE_CALL
                        ItemCall.Enabled = True
                        Me.NC.SelectedLink = ItemCall.Links(0)
                End Select

                ' Uses the link chosen just above, so title and icon always match the enabled
                ' item.
                Me.Text = Me.NC.SelectedLink.Item.Caption

                ' Copies the item's small image into a Bitmap for IconFromBitmap. The copy is
                ' disposed when the Using block ends, after the icon has been built.
                Using bmpMedia As Bitmap = New Bitmap(Me.NC.SelectedLink.Item.SmallImage)
                    Me.Icon = IconFromBitmap(bmpMedia)
                End Using
                Me.ShowIcon = True

                ' Runs last so the columns and filter follow the new medium. It does not reload
                ' data.
                Visiblity()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Stored only; nothing in this form reads it.
    ''' </summary>
    Public Property MediaAction() As mdlEnumerators.MediaActionType
        Get
            Return mMediaAction
        End Get
        Set(ByVal value As mdlEnumerators.MediaActionType)
            mMediaAction = value
        End Set
    End Property
    Private Sub barBtnClose_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnClose.ItemClick
        ' Reports Cancel to a caller that opened the form with ShowDialog.
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub ItemEmail_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles ItemEmail.LinkClicked
        ' Each navigation link just sets Media, and the property setter does the rest.
        Media = MediaType.EMAIL
    End Sub

    Private Sub ItemSMS_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles ItemSMS.LinkClicked
        Media = MediaType.SMS
    End Sub

    Private Sub ItemVoice_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles ItemVoice.LinkClicked
        Media = MediaType.VOICE_MESSAGE
    End Sub

    Private Sub ItemCall_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles ItemCall.LinkClicked
        Media = MediaType.PHONE_CALL
    End Sub

    Private Sub Visiblity()
        ' Cleared first so the new medium's columns replace the old ones rather than being
        ' appended to them.
        MediaView.Columns.Clear()
        ' These four fields are what MediaSearch builds its statement from. Every medium reads
        ' vwCommunication; each case below sets its type filter, literal SQL text, not a parameter.
        CurrentQuery = "SELECT * FROM vwCommunication"
        CurrentTable = "communication"
        CurrentOrderBy = "send_received"
        Select Case Me.Media
            Case MediaType.EMAIL
                ' Email shows subject and body. SMS drops subject, and voice also drops body.
                Call AddViewColumn(MediaView, "Osoba", "document_name", 200, True, GridViewColumnType.Text, "", "", DevExpress.XtraGrid.ColumnSortMode.Default, 0)
                Call AddViewColumn(MediaView, "Smjer", "direction", 100, True, GridViewColumnType.Text, "", "", DevExpress.XtraGrid.ColumnSortMode.Default, 0)
                Call AddViewColumn(MediaView, "Poslan/primljen", "send_received", 100, True, GridViewColumnType.Text, "", "", DevExpress.XtraGrid.ColumnSortMode.Default, 0)
                Call AddViewColumn(MediaView, "Pošiljatelj/primatelj", "from_to", 200, True, GridViewColumnType.Text, "", "", DevExpress.XtraGrid.ColumnSortMode.Default, 0)
                Call AddViewColumn(MediaView, "Naslov", "subject", 150, True, GridViewColumnType.Text, "", "", DevExpress.XtraGrid.ColumnSortMode.Default, 0)
                Call AddViewColumn(MediaView, "Poruka", "body", 200, True, GridViewColumnType.Text, "", "", DevExpress.XtraGrid.ColumnSortMode.Default, 0)
                Call AddViewColumn(MediaView, "Obrađen", "processed", 80, True, GridViewColumnType.Text, "", "", DevExpress.XtraGrid.ColumnSortMode.Default, 0)
                Call AddViewColumn(MediaView, "Datum obrade", "date_processed", 80, True, GridViewColumnType.Text, "", "", DevExpress.XtraGrid.ColumnSortMode.Default, 0)

                ' Overwritten in each case. A Media value outside the four cases keeps the
                ' previous medium's filter.
                CurrentWhere = "type='MAIL'"
            Case MediaType.SMS
                Call AddViewColumn(MediaView, "Osoba", "document_name", 200, True, GridViewColumnType.Text, "", "", DevExpress.XtraGrid.ColumnSortMode.Default, 0)
                Call AddViewColumn(MediaView, "Smjer", "direction", 100, True, GridViewColumnType.Text, "", "", DevExpress.XtraGrid.ColumnSortMode.Default, 0)
                Call AddViewColumn(MediaView, "Poslan/primljen", "send_received", 100, True, GridViewColumnType.Text, "", "", DevExpress.XtraGrid.ColumnSortMode.Default, 0)
                Call AddViewColumn(MediaView, "Pošiljatelj/primatelj", "from_to", 200, True, GridViewColumnType.Text, "", "", DevExpress.XtraGrid.ColumnSortMode.Default, 0)
                Call AddViewColumn(MediaView, "Poruka", "body", 200, True, GridViewColumnType.Text, "", "", DevExpress.XtraGrid.ColumnSortMode.Default, 0)
                Call AddViewColumn(MediaView, "Obrađen", "processed", 80, True, GridViewColumnType.Text, "", "", DevExpress.XtraGrid.ColumnSortMode.Default, 0)
                Call AddViewColumn(MediaView, "Datum obrade", "date_processed", 80, True, GridViewColumnType.Text, "", "", DevExpress.XtraGrid.ColumnSortMode.Default, 0)
                CurrentWhere = "type='SMS'"
            Case MediaType.VOICE_MESSAGE
                Call AddViewColumn(MediaView, "Osoba", "document_name", 200, True, GridViewColumnType.Text, "", "", DevExpress.XtraGrid.ColumnSortMode.Default, 0)
                Call AddViewColumn(MediaView, "Smjer", "direction", 100, True, GridViewColumnType.Text, "", "", DevExpress.XtraGrid.ColumnSortMode.Default, 0)
                Call AddViewColumn(MediaView, "Poslan/primljen", "send_received", 100, True, GridViewColumnType.Text, "", "", DevExpress.XtraGrid.ColumnSortMode.Default, 0)
                Call AddViewColumn(MediaView, "Pošiljatelj/primatelj", "from_to", 200, True, GridViewColumnType.Text, "", "", DevExpress.XtraGrid.ColumnSortMode.Default, 0)
                Call AddViewColumn(MediaView, "Obrađen", "processed", 80, True, GridViewColumnType.Text, "", "", DevExpress.XtraGrid.ColumnSortMode.Default, 0)
                Call AddViewColumn(MediaView, "Datum obrade", "date_processed", 80, True, GridViewColumnType.Text, "", "", DevExpress.XtraGrid.ColumnSortMode.Default, 0)
                CurrentWhere = "type='VOICE'"
            Case MediaType.PHONE_CALL
                ' Adds no columns, so after the Clear above the grid has none defined by this
                ' method.
                CurrentWhere = "type='CALL'"
        End Select
    End Sub

    Private Sub MediaSearch()
        Try
            Dim SQLSearch As String = "{0} {1} {2}"
            Dim SQLWhere As String = ""
            Dim SQLOrderBy As String = CurrentOrderBy
            ' The leading space keeps ORDER BY apart from the WHERE text.
            If SQLOrderBy <> "" Then SQLOrderBy = " ORDER BY " & SQLOrderBy
            ' Each condition is prefixed with " AND ", and the next line cuts off the first four
            ' characters. Example: "type='SMS'" becomes " AND type='SMS'", then "WHERE
            ' type='SMS'". The full statement is "SELECT * FROM vwCommunication WHERE  type='SMS'
            ' ORDER BY send_received".
            If CurrentWhere <> "" Then SQLWhere = SQLWhere & " AND " & CurrentWhere
            If SQLWhere <> "" Then SQLWhere = "WHERE " & Mid(SQLWhere, 5)

            SQLSearch = String.Format(SQLSearch, CurrentQuery, SQLWhere, SQLOrderBy)
            ' Called without parameters; the type filter travels as literal SQL text.
            Dim ResultTable As DataTable = Common.GetDataTable(SQLSearch)
            MediaGrid.DataSource = ResultTable
        Catch ex As Exception
            ' On any failure the error is shown and the grid keeps its previous data source.
            Call Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub pb_search_Click(sender As Object, e As EventArgs) Handles pb_search.Click
        Call MediaSearch()
    End Sub
#End Region


#Region " INITIAL "

#End Region

#Region " FORM "

    Private Sub SearchFilter_OnFilter(sender As Object, e As EventArgs) Handles SearchFilter.OnFilter
        ' Reruns the document query each time the filter control raises OnFilter.
        Call DocumentSearch()
    End Sub

    Private Sub DocumentSearch()
        Try
            Dim SQL As String = ""
            SQL = "SELECT * FROM vwDocument {0} "

            ' The filter supplies the WHERE text and the matching parameter values on the next
            ' line, so the two calls must describe the same filter.
            SQL = String.Format(SQL, SearchFilter.GetFilterWherePart("WHERE"))
            Dim ResultTable As DataTable = Common.GetDataTable(SQL, SearchFilter.GetFilterParameters)
            DocumentGrid.DataSource = ResultTable
        Catch ex As Exception
            Call Errors.Message(ex, True)
        End Try
    End Sub


    Private Sub DocumentView_PopupMenuShowing(sender As Object, e As DevExpress.XtraGrid.Views.Grid.PopupMenuShowingEventArgs) Handles DocumentView.PopupMenuShowing
        ' True only when the right-click landed on a row. The send item is enabled only then,
        ' while the menu itself still opens.
        Dim _InRow As Boolean = e.HitInfo.InRow

        ' Each medium has its own popup menu. PHONE_CALL has no case, so no menu is shown for it.
        Select Case Me.Media
            Case MediaType.EMAIL
                DocumentSendEmail.Enabled = _InRow
                DocumentPopUpEmail.ShowPopup(MousePosition)
            Case MediaType.SMS
                DocumentSendSMS.Enabled = _InRow
                DocumentPopUpSMS.ShowPopup(MousePosition)
            Case MediaType.VOICE_MESSAGE
                DocumentSendVoice.Enabled = _InRow
                DocumentPopUpVoice.ShowPopup(MousePosition)
        End Select

    End Sub

    Private Sub DocumentSendEmail_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles DocumentSendEmail.ItemClick
        Try

            ' Collects the id column of the document rows. The Nothing check below keeps the count
            ' at zero when no array comes back.
            Dim itemsID() As String = GetGridViewListArray(DocumentView, "id", True)
            Dim ItemsCount As Integer = 0

            If Not itemsID Is Nothing Then
                ItemsCount = itemsID.Length
            End If

        Catch ex As Exception
            Call Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub DocumentPredmetOpen_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles DocumentPredmetOpen.ItemClick
        ' Does nothing when no row is selected.
        If DocumentView.SelectedRowsCount > 0 Then
            ' Assigned before TabbedWindowItemOpen is called, so that call runs after the new
            ' frmDocument is in place.
            Me.ElreVexEditFormReference = New frmDocument
            ' Takes only the first selected row, even when several are selected.
            Dim id As String = CStr(DocumentView.GetDataRow(DocumentView.GetSelectedRows()(0))("id"))
            Call TabbedWindowItemOpen(Nothing, New EventArgs, id, Nothing)
        End If
    End Sub

#End Region

End Class
