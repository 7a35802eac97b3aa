' A user control that shows the workflow step a document is on and lets the user move the document
' to an earlier or later step through two popup menus. Setting DocumentId clears both loaded flags
' and reads the step name through a stored procedure. Each arrow click fills its menu from another
' procedure, but only while that menu's flag is false. Every menu item holds the target step id in
' its Tag, and MoveWorkflowItem passes that id to SetCaseWorkflowItem and then rereads the name.
' Clicking the name loads the document's workflow rows into the grid.
Imports ObdaBex.Database
Imports ObdaBex.Database.Types
Imports ObdaBex.Functions.Functions

''' <summary>
''' Shows a document's current workflow step. The previous and next menus are built on first click
''' and reused until a move or another DocumentId resets them.
''' </summary>
Public Class WorkflowDocumentItem
    ''' <summary>
    ''' False means the matching popup menu must be cleared and refilled from the database on the
    ''' next arrow click.
    ''' </summary>
    Private PreviousItemsLoaded As Boolean = False
    Private NextItemsLoaded As Boolean = False

    Dim mDocumentId As Long?
    Property DocumentId As Long?
        Get
            Return mDocumentId
        End Get
        Set(ByVal Value As Long?)
            mDocumentId = Value
            ' The flags are reset on every assignment, even when the value is unchanged, so both
            ' menus are rebuilt on their next click.
            RestartItems()
            If Not Me.DesignMode Then
                ' A null id clears the label but leaves the arrow buttons as they were; the click
                ' handlers still exit early when there is no id.
                If IsNothing(mDocumentId) Then
                    WorkflowItemName.Text = ""
                Else
                    ShowName()
                    pb_previous.Enabled = True
                    pb_next.Enabled = True
                End If
            End If
        End Set
    End Property

    Private Sub ShowName()
        Dim params As DatabaseLayerParameter() = New DatabaseLayerParameter(0) {}
        params(0) = New DatabaseLayerParameter("@DocumentId", DatabaseLayerDBType.Number)
        params(0).Value = mDocumentId.Value
        Dim Dt As DataTable = Common.ExecuteProc("GetDocumentWorkflowItem", params)
        ' If the procedure returns no table or no rows, the label keeps its previous text.
        If Dt IsNot Nothing AndAlso Dt.Rows.Count > 0 Then
            Dim Dr As DataRow = Dt.Rows(0)
            WorkflowItemName.Text = DBNullStr(Dr("name"))
        End If
    End Sub

    Private Sub RestartItems()
        PreviousItemsLoaded = False
        NextItemsLoaded = False
    End Sub

    Private Sub ClearMenu(ByVal Menu As DevExpress.XtraBars.PopupMenu)
        Dim Items As New List(Of DevExpress.XtraBars.BarItem)
        ' Items are collected before ClearLinks, because once the links are cleared the references
        ' needed to detach the handler and dispose each item are gone.
        For Each Link As DevExpress.XtraBars.BarItemLink In Menu.ItemLinks
            Items.Add(Link.Item)
        Next
        Menu.ClearLinks()
        For Each Item As DevExpress.XtraBars.BarItem In Items
            RemoveHandler Item.ItemClick, AddressOf MoveWorkflowItem
            ' Removing the item from BM as well as disposing it stops the bar manager from gaining
            ' a new set of items on every reload.
            BM.Items.Remove(Item)
            Item.Dispose()
        Next
    End Sub

    Private Sub WorkflowDocumentItem_SizeChanged(sender As Object, e As EventArgs) Handles Me.SizeChanged
        With PanelItem
            .Left = 0
            .Width = Me.Width
            ' Centres the panel vertically: with a control height of 40 and a panel height of 24,
            ' the top is 8.
            .Top = (Me.Height - .Height) / 2
        End With
    End Sub

    Private Sub pb_previous_Click(sender As Object, e As EventArgs) Handles pb_previous.Click
        Try
            If Not mDocumentId.HasValue Then Exit Sub
            If Not PreviousItemsLoaded Then
                ClearMenu(PopupMenuPrevious)
                Dim params As DatabaseLayerParameter() = Nothing
                AddDabaseLayerParameter(params, "DocumentId", DatabaseLayerDBType.Number, Me.DocumentId)
                Dim Dt As DataTable = Common.ExecuteProc("GetDocumentWorkflowPreviousItems", params)
                ' A null result leaves the menu empty and the flag false, so no popup is shown and
                ' the next click tries the load again.
                If Dt Is Nothing Then Exit Sub
                Dim BV As DevExpress.XtraBars.BarButtonItem = Nothing
                For Each Dr As DataRow In Dt.Rows
                    BV = New DevExpress.XtraBars.BarButtonItem(BM, DBNullStr(Dr("name")))
                    ' MoveWorkflowItem converts this Tag with CLng, so each row's id must convert
                    ' to Long.
                    BV.Tag = Dr("id")
                    BV.Glyph = My.Resources.star_yellow_16
                    BV.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
                    AddHandler BV.ItemClick, AddressOf MoveWorkflowItem
                    PopupMenuPrevious.ItemLinks.Add(BV)
                Next
                PreviousItemsLoaded = True
            End If
            ' The menu opens at the current mouse cursor.
            PopupMenuPrevious.ShowPopup(BM, Control.MousePosition)
        Catch EX As Exception
            Errors.Message(EX, True)
        End Try
    End Sub

    Private Sub pb_next_Click(sender As Object, e As EventArgs) Handles pb_next.Click
        Try
            If Not mDocumentId.HasValue Then Exit Sub
            If Not NextItemsLoaded Then
                ClearMenu(PopupMenuNext)
                Dim params As DatabaseLayerParameter() = Nothing
                AddDabaseLayerParameter(params, "DocumentId", DatabaseLayerDBType.Number, Me.DocumentId)
                Dim Dt As DataTable = Common.ExecuteProc("GetDocumentWorkflowNextItems", params)
                If Dt Is Nothing Then Exit Sub
                Dim BV As DevExpress.XtraBars.BarButtonItem = Nothing
                For Each Dr As DataRow In Dt.Rows
                    BV = New DevExpress.XtraBars.BarButtonItem(BM, DBNullStr(Dr("name")))
                    BV.Tag = Dr("id")
                    BV.Glyph = My.Resources.star_yellow_16
                    BV.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
                    AddHandler BV.ItemClick, AddressOf MoveWorkflowItem
                    PopupMenuNext.ItemLinks.Add(BV)
                Next
                NextItemsLoaded = True
            End If
            PopupMenuNext.ShowPopup(BM, Control.MousePosition)
        Catch EX As Exception
            Errors.Message(EX, True)
        End Try
    End Sub

    Private Sub MoveWorkflowItem(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        ' The flags are reset before the move, so both menus are rebuilt relative to the new step
        ' on their next click.
        RestartItems()
        Call SetCaseWorkflowItem(DocumentId.Value, CLng(e.Item.Tag))
        ShowName()
    End Sub

    Private Sub WorkflowItemName_Click(sender As Object, e As EventArgs) Handles WorkflowItemName.Click
        Try
            If Me.DesignMode Then Exit Sub
            If Not DocumentId.HasValue Then
                ' Without a document the grid is emptied rather than keeping another document's
                ' rows.
                Grid.DataSource = Nothing
                Exit Sub
            End If

            Dim params As DatabaseLayerParameter() = Nothing
            AddDabaseLayerParameter(params, "id", DatabaseLayerDBType.Number, DocumentId.Value)

            ' The document id is supplied as the @id parameter rather than joined into the SQL
            ' text.
            Dim SQL As String = "SELECT * FROM vwDocumentWorkflow WHERE document_id=@id"

            Grid.DataSource = Common.GetDataTable(SQL, params)
        Catch EX As Exception
            Errors.Message(EX, True)
        End Try
    End Sub
End Class
