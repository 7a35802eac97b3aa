' Shows a live board of active users with their latest status and how long they have held it, next
' to a count of users per status, both refreshed from the database every few seconds. Load opens
' the connection and starts the timer. Each tick stops the timer and runs both queries on a new
' thread, then hands the results to the UI thread, which merges them row by row into two cached
' tables bound to the grids and restarts the timer. The search buttons rebuild the user query and
' its parameters, which the next tick picks up.
Imports System.ComponentModel
Imports System.Threading
Imports DevExpress.XtraGrid.Views.Grid
Imports ObdaBex.Database
Imports ObdaBex.Database.Types

Public Class frmUserStatusHistory

    ''' <summary>
    ''' One connection, opened in Load and shared by every fetch thread; the timer's
    ''' stop-and-restart cycle keeps fetches from overlapping on it.
    ''' </summary>
    Dim con As DatabaseLayer
    ''' <summary>
    ''' Parameters for sSql; Nothing means the unfiltered query needs none, and Trazi rebuilds both
    ''' together.
    ''' </summary>
    Dim p() As DatabaseLayerParameter = Nothing
    ''' <summary>
    ''' Base list query, which Trazi replaces with filters appended, so it must end where a further
    ''' AND clause can follow. time_passed is whole minutes since the status was set: a status set
    ''' 90 minutes ago shows 90.
    ''' </summary>
    Dim sSql As String = "select u.id as userId, u.name + ' ' + u.surname as djelatnik, us.name as status_name, us.color, ush.time_stamp, datediff(minute, ush.time_stamp, getdate()) as time_passed from Users u left join UserStatusHistory ush on u.user_status_history_id = ush.id left join UserStatus us on us.id = ush.user_status_id WHERE u.active = 1 "
    ''' <summary>
    ''' This counts active users per status, the users the list above shows. Users with no status
    ''' fall into statusId 0, 'Nema status', with an empty color. The UNION ALL adds each status
    ''' with no users, matched by name, with a count of '0'.
    ''' </summary>
    Dim sSQL2 As String = "WITH statusUserNumber AS (select isnull(us.id, 0) as statusId, isnull(us.name, 'Nema status') as status, isnull(us.color, '') as color, count(*) as djelatnika from Users u left join UserStatusHistory ush on u.user_status_history_id = ush.id left join UserStatus us on us.id = ush.user_status_id WHERE u.active = 1 group by us.id, us.name, us.color) Select * from statusUserNumber UNION ALL " _
                + "select isnull(us.id, 0) as statusId, us.name as status,isnull(us.color, '') as boja, '0' as djelatnika from userstatus us where not exists (select 1 from statusUserNumber sun where sun.Status = us.name) "

    ''' <summary>
    ''' Cached tables bound to the grids. They are created once, as empty clones of the first
    ''' fetch's columns, and after that only updated in place, so the grids are never rebound.
    ''' </summary>
    Dim dtUsersStatus As DataTable = Nothing
    Dim dtStatusUserNUmber As DataTable = Nothing
    ''' <summary>
    ''' Set on the UI thread once the grids are bound; until then a fetch builds the caches.
    ''' </summary>
    Dim bInitialized As Boolean = False

    Private Sub frmUserStatusHistory_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        con = New DatabaseLayer(DatabaseLayer.eDatabaseType.SqlServer)
        con.Connect(Common.ConnectionString)
        ' The first tick comes after 100 ms so the grids fill almost at once; the tick then
        ' lengthens the interval for later refreshes.
        Timer1.Enabled = True
        Timer1.Interval = 100
        Timer1.Start()
    End Sub

    Private Sub frmUserStatusHistory_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        Timer1.Stop()
        Timer1.Enabled = False
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        ' Each tick starts a fresh thread so the two queries don't block the UI. All table and
        ' grid changes happen later, inside Invoke. The timer waits until that merge, so one fetch
        ' at a time uses the connection, and the query and its parameters are taken here, on the
        ' UI thread that Trazi changes them on.
        Timer1.Stop()
        Dim query As String = sSql, parameters As DatabaseLayerParameter() = p
        Dim bw2 As Thread = New Thread(Sub() GetUserStatuses(query, parameters))
        bw2.Start()

        ' Takes effect when the merge restarts the timer, so later refreshes come 3 seconds after
        ' each merge.
        Timer1.Interval = 3000
    End Sub

    Private Sub Initialize()
        Grid.DataSource = dtUsersStatus
        Grid2.DataSource = dtStatusUserNUmber
        bInitialized = True
    End Sub

    ''' <summary>
    ''' Runs on a worker thread: only the two queries and the first-time cloning happen here, and
    ''' everything touching the bound tables goes through Invoke.
    ''' </summary>
    Private Sub GetUserStatuses(query As String, parameters As DatabaseLayerParameter())
        Dim dt As DataTable, dtStatusUsers As DataTable
        Try
            dt = con.GetDataTable(query, parameters)
            dtStatusUsers = con.GetDataTable(sSQL2, parameters)
        Catch ex As Exception
            ' A failed fetch is reported, and the timer starts again on the UI thread so the
            ' refreshes go on, unless the form has closed meanwhile.
            Errors.Message(ex, True)
            If Not IsDisposed AndAlso IsHandleCreated Then Invoke(Sub() Timer1.Start())
            Return
        End Try

        If Not bInitialized Then
            ' Clone copies only the columns, so the caches start empty and the merge below fills
            ' them; this happens before Initialize binds them.
            dtUsersStatus = dt.Clone
            dtStatusUserNUmber = dtStatusUsers.Clone
        End If

        ' A form closed while the queries ran has no grids left to merge into.
        If IsDisposed OrElse Not IsHandleCreated Then Return
        Invoke(Sub()

                   If Not bInitialized Then Initialize()

                   ' Walks the cache backwards so RemoveAt does not shift rows not yet visited. A
                   ' cached user missing from the new result is removed, and one still present
                   ' gets its fields overwritten. Example: cached ids 1, 2, 3 and fetched ids 2,
                   ' 3, 4 leave 2 and 3 updated and 1 gone.
                   For i As Integer = dtUsersStatus.Rows.Count - 1 To 0 Step -1
                       Dim bFound As Boolean = False
                       For Each dr As DataRow In dt.Rows
                           If dr.Item("userId") = dtUsersStatus.Rows(i).Item("userId") Then
                               dtUsersStatus.Rows(i).Item("djelatnik") = dr.Item("djelatnik")
                               dtUsersStatus.Rows(i).Item("status_name") = dr.Item("status_name")
                               dtUsersStatus.Rows(i).Item("time_stamp") = dr.Item("time_stamp")
                               dtUsersStatus.Rows(i).Item("time_passed") = dr.Item("time_passed")
                               dtUsersStatus.Rows(i).Item("color") = dr.Item("color")
                               bFound = True
                               Exit For
                           End If

                       Next
                       If Not bFound Then dtUsersStatus.Rows.RemoveAt(i)
                   Next

                   ' Adds fetched users not yet cached at the end of the table, and writes matched
                   ' ones again. Continuing the example, 4 is imported, giving 2, 3, 4 with the
                   ' existing rows keeping their order.
                   For Each dr As DataRow In dt.Rows
                       Dim bFound As Boolean = False
                       For i As Integer = dtUsersStatus.Rows.Count - 1 To 0 Step -1
                           If dr.Item("userId") = dtUsersStatus.Rows(i).Item("userId") Then
                               dtUsersStatus.Rows(i).Item("djelatnik") = dr.Item("djelatnik")
                               dtUsersStatus.Rows(i).Item("status_name") = dr.Item("status_name")
                               dtUsersStatus.Rows(i).Item("time_stamp") = dr.Item("time_stamp")
                               dtUsersStatus.Rows(i).Item("time_passed") = dr.Item("time_passed")
                               dtUsersStatus.Rows(i).Item("color") = dr.Item("color")
                               bFound = True
                               Exit For
                           End If
                       Next
                       If Not bFound Then dtUsersStatus.ImportRow(dr)
                   Next

                   ' Same two-pass merge for the per-status counts, keyed by statusId, where 0
                   ' stands for users without a status.
                   For i As Integer = dtStatusUserNUmber.Rows.Count - 1 To 0 Step -1
                       Dim bFound As Boolean = False
                       For Each dr As DataRow In dtStatusUsers.Rows
                           If dr.Item("statusId") = dtStatusUserNUmber.Rows(i).Item("statusId") Then
                               dtStatusUserNUmber.Rows(i).Item("status") = dr.Item("status")
                               dtStatusUserNUmber.Rows(i).Item("djelatnika") = dr.Item("djelatnika")
                               dtStatusUserNUmber.Rows(i).Item("color") = dr.Item("color")
                               bFound = True
                               Exit For
                           End If

                       Next
                       If Not bFound Then dtStatusUserNUmber.Rows.RemoveAt(i)
                   Next

                   For Each dr As DataRow In dtStatusUsers.Rows
                       Dim bFound As Boolean = False
                       For i As Integer = dtStatusUserNUmber.Rows.Count - 1 To 0 Step -1
                           If dr.Item("statusId") = dtStatusUserNUmber.Rows(i).Item("statusId") Then
                               dtStatusUserNUmber.Rows(i).Item("status") = dr.Item("status")
                               dtStatusUserNUmber.Rows(i).Item("djelatnika") = dr.Item("djelatnika")
                               dtStatusUserNUmber.Rows(i).Item("color") = dr.Item("color")
                               bFound = True
                               Exit For
                           End If
                       Next
                       If Not bFound Then dtStatusUserNUmber.ImportRow(dr)
                   Next
                   ' Because the timer restarts only here, the interval counts from the end of the
                   ' merge, so a slow query delays the next refresh rather than stacking
                   ' refreshes.
                   Timer1.Start()
               End Sub)

    End Sub
    Private Sub pb_close_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_close.ItemClick
        Me.Close()
    End Sub

    Private Sub pb_print_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_print.ItemClick
        ' Prints only the user grid, with a title built from the form caption.
        Dim sTitle As String = "Ispis - " + Me.Text
        PrintGrid(Grid, sTitle, True, Nothing, Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Rebuilds the list query from the base text plus the chosen user and status filters, leaving
    ''' the per-status count query unchanged. The new text is read on the next tick.
    ''' </summary>
    Private Sub Trazi()
        ' Reset so a parameter from an earlier search does not carry over.
        p = Nothing

        sSql = "select u.id as userId, u.name + ' ' + u.surname as djelatnik, us.name as status_name, us.color, ush.time_stamp, datediff(minute, ush.time_stamp, getdate()) as time_passed from Users u left join UserStatusHistory ush on u.user_status_history_id = ush.id left join UserStatus us on us.id = ush.user_status_id WHERE u.active = 1"

        Try


            ' The user filter adds a WHERE fragment from SearchUsers plus its single parameter; an
            ' empty fragment adds neither.
            If SearchUsers.IDArray.Count > 0 Then
                Dim sWhere As String = SearchUsers.GetSQLWhere("u.id")
                If sWhere <> "" Then
                    sSql &= " AND " & sWhere
                    AddDabaseLayerParameter(p, SearchUsers.SQLParameter.ParameterName, DatabaseLayerDBType.String, SearchUsers.SQLParameter.Value)
                End If
            End If

            If SearchStatus.IdExists Then
                sSql &= " AND us.id = " & SearchStatus.ID
            End If

            ' Shortens the wait so the next refresh, using the new filters, comes 100 ms after the
            ' timer next runs instead of 3 seconds.
            Timer1.Interval = 100

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub pb_search_Click(sender As Object, e As EventArgs) Handles pb_search.Click
        Trazi()
    End Sub

    Private Sub pb_search_clear_Click(sender As Object, e As EventArgs) Handles pb_search_clear.Click
        ' Clears both pickers only; the current query keeps its filters until a search is run
        ' again.
        SearchUsers.ID = Nothing
        SearchStatus.ID = Nothing
    End Sub

    Private Sub View_RowStyle(sender As Object, e As RowStyleEventArgs) Handles View.RowStyle
        Dim View As GridView = CType(sender, GridView)
        ' Negative handles belong to group and other special rows, which keep their default look.
        If e.RowHandle >= 0 Then
            Dim category As String = View.GetRowCellDisplayText(e.RowHandle, View.Columns("color"))
            ' An empty color, as for users without a status, leaves the row unstyled. Otherwise
            ' the stored value is read as hex without '#', so FF0000 gives red, and the row is
            ' shaded diagonally from the ChangeColorBrightness result to the color itself.
            If category <> "" Then
                Dim c1 As Color = System.Drawing.ColorTranslator.FromHtml("#" & category)
                Dim c2 As Color = ChangeColorBrightness(c1, 0.5)
                e.Appearance.BackColor = c2
                e.Appearance.BackColor2 = c1
                e.Appearance.GradientMode = Drawing2D.LinearGradientMode.BackwardDiagonal
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same color styling for the per-status grid, driven by its own color column.
    ''' </summary>
    Private Sub View2_RowStyle(sender As Object, e As RowStyleEventArgs) Handles View2.RowStyle
        Dim View As GridView = CType(sender, GridView)
        If e.RowHandle >= 0 Then
            Dim category As String = View.GetRowCellDisplayText(e.RowHandle, View.Columns("color"))
            If category <> "" Then
                Dim c1 As Color = System.Drawing.ColorTranslator.FromHtml("#" & category)
                Dim c2 As Color = ChangeColorBrightness(c1, 0.5)
                e.Appearance.BackColor = c2
                e.Appearance.BackColor2 = c1
                e.Appearance.GradientMode = Drawing2D.LinearGradientMode.BackwardDiagonal
            End If
        End If
    End Sub


End Class
