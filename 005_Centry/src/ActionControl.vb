''' <summary>
''' Shows the actions tied to a document or to a document person in a grid, loading rows from
''' vwDocumentAction filtered by whichever of the two ids is set. Setting either id re-evaluates
''' which toolbar buttons are enabled, and Initialize loads the list only when the control itself is
''' enabled. New and edit open frmDocumentAction and then patch only the affected grid row through
''' CreateGridRow instead of reloading everything, while delete removes records from document_action
''' and their grid rows one by one. Edit and delete first write an event log entry, linked to the
''' action's document when its id can be read.
''' </summary>
Public Class ActionControl
    Dim CurrentActionAlias As String = ""
    Dim CurrentActionTable As String = "document_action"
    Dim CurrentActionQuery As String = "SELECT * FROM vwDocumentAction"
    Dim CurrentActionWhere As String = ""
    Dim CurrentActionOrderBy As String = "ORDER BY action_date DESC "

    ''' <summary>
    ''' ID dokumenta.
    ''' </summary>
    Public Property DocumentId As Long?
        Set(value As Long?)
            _DocumentId = value
            ' Button state is recomputed on every assignment, including assignment of Nothing, so
            ' clearing both ids disables the buttons again.
            Visiblity()
        End Set
        Get
            Return _DocumentId
        End Get
    End Property

    ''' <summary>
    ''' ID povezane osobe.
    ''' </summary>
    Public Property DocumentPersonId As Long?
        Set(value As Long?)
            _DocumentPersonId = value
            If Not Me.DocumentId.HasValue Then
                Dim whereCondition As String = ""
                Dim databaseLayerParameters() As ObdaBex.Database.DatabaseLayerParameter = Nothing
                If Me.DocumentPersonId.HasValue Then
                    AddDabaseLayerParameter(databaseLayerParameters, "document_person_id", ObdaBex.Database.Types.DatabaseLayerDBType.Number, Me.DocumentPersonId.Value)
                    whereCondition &= " AND document_person_id=@document_person_id"
                End If
            End If
            ' Runs whether or not a document id is set, so a person id alone is enough to enable
            ' the buttons.
            Visiblity()
        End Set
        Get
            Return _DocumentPersonId
        End Get
    End Property
    Private _DocumentId As Long?
    Private _DocumentPersonId As Long?

    ''' <summary>
    ''' Vidljivost kontrola.
    ''' </summary>
    Private Sub Visiblity()
        'show/hide
        Dim show As Boolean = (_DocumentId.HasValue OrElse _DocumentPersonId.HasValue)

        ' Buttons are enabled when at least one of the two ids has a value; the print button is
        ' not touched here and stays as the designer left it.
        pb_action_new.Enabled = show
        pb_action_edit.Enabled = show
        pb_action_delete.Enabled = show
        pb_action_refresh.Enabled = show
    End Sub

    ''' <summary>
    ''' Inicijalizacija podataka.
    ''' </summary>
    Public Sub Initialize()
        ' When the control is disabled the grid keeps whatever data source it had before.
        If Me.Enabled Then
            ActionList()
        End If
    End Sub

    ''' <summary>
    ''' Izvještaj.
    ''' </summary>
    Private Sub ActionList()
        'query
        Dim query As String = CurrentActionQuery & " WHERE "

        'parameters
        Dim whereCondition As String = ""
        Dim databaseLayerParameters() As ObdaBex.Database.DatabaseLayerParameter = Nothing

        ' Both filters can apply at once; each appends its own " AND" clause and a matching
        ' numeric parameter.
        If Me.DocumentPersonId.HasValue Then
            AddDabaseLayerParameter(databaseLayerParameters, "document_person_id", ObdaBex.Database.Types.DatabaseLayerDBType.Number, Me.DocumentPersonId.Value)
            whereCondition &= " AND document_person_id=@document_person_id"
        End If

        If Me.DocumentId.HasValue Then
            AddDabaseLayerParameter(databaseLayerParameters, "document_id", ObdaBex.Database.Types.DatabaseLayerDBType.Number, Me.DocumentId.Value)
            whereCondition &= " AND document_id=@document_id"
        End If

        ' Mid from position 5 drops the leading " AND" (four characters), e.g. " AND
        ' document_id=@document_id" becomes " document_id=@document_id", which then follows the "
        ' WHERE " already in the query.
        whereCondition = Mid(whereCondition, 5)
        query &= whereCondition

        'load data
        ActionGrid.DataSource = Common.GetDataTable(query, databaseLayerParameters)
    End Sub

    ''' <summary>
    ''' Nova radnja.
    ''' </summary>
    Private Sub ActionNew()
        Try

            Dim actionId As Long? = Nothing

            ' The person id wins when both are set; the new action is linked by passing that
            ' column name and value to EditRecord.
            If Me.DocumentPersonId.HasValue Then
                actionId = EditRecord(New frmDocumentAction, Nothing, Nothing, "document_person_id", Me.DocumentPersonId.Value.ToString)
            Else
                actionId = EditRecord(New frmDocumentAction, Nothing, Nothing, "document_id", Me.DocumentId.Value.ToString)
            End If

            ' A returned id means a record was saved; the single new row is fetched with
            ' CurrentActionQuery in INSERT mode, and its handle is found by the "id" column so it
            ' can be focused.
            If actionId.HasValue Then
                CreateGridRow(ActionGrid, Nothing, CurrentActionQuery, CInt(actionId.Value), mdlEnumerators.eActionMode.INSERT, CurrentActionAlias)
                ActionView.ClearSelection()
                Dim rowIndex As Integer = GetGridViewRowIndex(ActionView, CStr(actionId.Value), "id")
                ActionView.FocusedRowHandle = rowIndex
                ActionView.Focus()
            End If
        Catch ex As Exception
            Message(ex, True)
        End Try
    End Sub


    ''' <summary>
    ''' Izmijeni radnju.
    ''' </summary>
    Private Sub ActionEdit()
        Try
            ' Only the first selected row is opened, even when several are selected.
            If (ActionView.SelectedRowsCount <= 0) Then Exit Sub

            Dim dataRow As DataRow = ActionView.GetDataRow(ActionView.GetSelectedRows()(0))
            Dim actionId As Long? = dataRow("id")
            Dim documentId As Long
            ' The action's document id is read from document_action; when it parses, the log entry
            ' is tied to that document with "case", otherwise it gets 0 and an empty string.
            If Long.TryParse(Common.GetSingleValue("document_action", "document_id", CStr(actionId.Value), "", "").ToString, documentId) Then
                CreateEventLog(DataObjectType.DocumentAction, eActionMode.OPEN, actionId.Value, documentId, "case")
            Else
                CreateEventLog(DataObjectType.DocumentAction, eActionMode.OPEN, actionId.Value, 0L, "")
            End If
            ' The same variable receives the editor's result; no value means nothing was saved and
            ' the grid stays as it was.
            actionId = EditRecord(New frmDocumentAction, actionId, Nothing)

            If actionId.HasValue Then
                'update grid

                CreateGridRow(ActionGrid, dataRow, CurrentActionQuery, CInt(actionId.Value), mdlEnumerators.eActionMode.UPDATE, CurrentActionAlias)
                ' The first selected row is refreshed and selected again so the updated values
                ' show in the grid.
                ActionView.RefreshRow(ActionView.GetSelectedRows()(0))
                Me.ActionView.SelectRow(ActionView.GetSelectedRows()(0))
            End If
        Catch ex As Exception
            Message(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Obriši radnju.
    ''' </summary>
    Private Sub ActionDelete()
        Try
            If (ActionView.SelectedRowsCount <= 0) Then Exit Sub

            'validation
            If MsgBox("OBRISATI OZNAČENE RADNJE?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub

            'check lists
            Dim row() As String = GetGridViewListArray(ActionView, "id", True)
            Dim rowHandle As Integer = 0
            Dim instanceId As Integer = 0

            ' Each id string converts to Integer here; processing stops at the first id whose
            ' delete reports no affected rows, so later rows remain in both the table and the
            ' grid.
            For Each instanceId In row
                'get index
                rowHandle = GetGridViewRowIndex(ActionView, CStr(instanceId), "id")

                Dim documentId As Long
                If Long.TryParse(Common.GetSingleValue("document_action", "document_id", CStr(instanceId), "", "").ToString, documentId) Then
                    ' The log entry is written before the delete, so it exists even when the
                    ' delete then affects no rows.
                    CreateEventLog(DataObjectType.DocumentAction, eActionMode.DELETE, instanceId, documentId, "case")
                Else
                    CreateEventLog(DataObjectType.DocumentAction, eActionMode.DELETE, instanceId, 0L, "")
                End If

                'delete data
                If Common.DeleteDataRow(Me.CurrentActionTable, instanceId.ToString, "") <= 0 Then Exit Sub

                'delete row
                ActionView.DeleteRow(rowHandle)
            Next
        Catch ex As Exception
            Message(ex, True)
        End Try
    End Sub

    Private Sub ActionView_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles ActionView.KeyDown
        'enter - edit
        If e.KeyCode = Keys.Enter Then
            ' Enter edits the selected action and Delete removes the selected actions, the same as
            ' the toolbar buttons.
            ActionEdit()
        End If

        'delete
        If e.KeyCode = Keys.Delete Then
            ActionDelete()
        End If
    End Sub

    Private Sub ActionView_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles ActionView.MouseDown
        If e.Button = MouseButtons.Left Then
            ' Only a left double click opens the editor; single clicks fall through to normal grid
            ' selection.
            If e.Clicks = 2 Then
                ActionEdit()
            End If
        End If
    End Sub

    Private Sub pb_action_new_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_action_new.ItemClick
        ActionNew()
    End Sub

    Private Sub pb_action_edit_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_action_edit.ItemClick
        ActionEdit()
    End Sub

    Private Sub pb_action_delete_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_action_delete.ItemClick
        ActionDelete()
    End Sub

    Private Sub pb_action_refresh_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_action_refresh.ItemClick
        ' Reloads the full list with the current ids without checking Enabled, unlike Initialize.
        ActionList()
    End Sub

    Private Sub pb_action_print_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_action_print.ItemClick
        ' Prints the grid as currently shown, with its filtering and sorting.
        PrintGrid(ActionGrid, "Ispis - radnje", True, Nothing, Nothing, Nothing)
    End Sub
End Class
