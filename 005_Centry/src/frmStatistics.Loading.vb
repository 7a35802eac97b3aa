' Shows live document statistics on two tabs: an overall view refreshed on a timer, and a
' per-project view that is refreshed on demand. Form load clears the overall labels, starts a
' one-second timer and fills the project list. The timer counts seconds and, once the user-set
' interval is reached, rebuilds the overall totals, the per-project grid and graph, and the list
' of locked documents. Choosing a project, changing the date range or pressing refresh calls
' GetProjectStatistics. That method fills the project totals and the action, status and
' user-action grids, and CountRecap derives the summed user-action views.
Imports DevExpress.XtraEditors, DevExpress.XtraNavBar
Imports CentryInterface
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Columns
Imports ObdaBex.Functions.Functions
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Stores
Imports DevExpress.Utils.Frames
Imports DevExpress.XtraBars
Partial Public Class frmStatistics
    Inherits XtraForm

    ''' <summary>
    ''' Closing with Cancel tells a caller that opened the form with ShowDialog that nothing was
    ''' chosen.
    ''' </summary>
    Private Sub barBtnClose_ItemClick(sender As Object, e As ItemClickEventArgs) Handles barBtnClose.ItemClick
        DialogResult = System.Windows.Forms.DialogResult.Cancel
        Close()

    End Sub

    Private Sub frmStatistics_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ClearGeneralStatistics()
        SetGeneralTimer()
        ' The counter is set after the timer starts and far above a typical interval. The first
        ' tick raises it to 101, so when RefreshSeconds is 101 or less the overall statistics load
        ' one second after opening instead of waiting a full interval.
        iGeneralTimerElapsed = 100
        GetProjectList()

    End Sub

    Private Sub SetGeneralTimer()
        ' Each tick is 1000 ms, so iGeneralTimerElapsed counts seconds since the last refresh.
        GeneralTimer.Interval = 1000
        GeneralTimer.Enabled = True
        GeneralTimer.Start()
    End Sub

    Private Sub GeneralTimer_Tick(sender As Object, e As EventArgs) Handles GeneralTimer.Tick

        iGeneralTimerElapsed += 1
        RefreshElapsed.Text = iGeneralTimerElapsed.ToString

        RefreshPending.Text = (RefreshSeconds.Value - iGeneralTimerElapsed).ToString

        ' With RefreshSeconds at 30, ticks only update the counters until the elapsed value
        ' reaches 30. The data is then reloaded and the counter reset, so the queries run every 30
        ' seconds.
        If iGeneralTimerElapsed < RefreshSeconds.Value Then
            Exit Sub
        End If

        RefreshLastTime.Text = Format(Now(), "dd.MM.yyyy HH:mm:ss")
        iGeneralTimerElapsed = 0

        ClearGeneralStatistics()

        ' SUM(1) counts every document. Each CASE sum counts the documents with one
        ' document_position value. On an empty table SUM yields NULL, not 0, so the values go
        ' through DBNullLong before use.
        Dim query As String = " SELECT SUM(1) AS total, SUM(CASE WHEN document_position=1 THEN 1 ELSE 0 END) AS obrada, SUM(CASE WHEN document_position=2 THEN 1 ELSE 0 END) AS potvrda, SUM(CASE WHEN document_position=3 THEN 1 ELSE 0 END) AS calling_centar, SUM(CASE WHEN document_position=9 THEN 1 ELSE 0 END) AS zavrseno FROM document"

        Dim row As DataRow = Common.GetDataRow(query)
        If row IsNot Nothing Then
            Dim total As Integer = DBNullLong(row.Item("total"))
            Dim calling_centar As Integer = DBNullLong(row.Item("calling_centar"))
            Dim zavrseno As Integer = DBNullLong(row.Item("zavrseno"))

            Dim PostoObrada As Decimal = 0
            ' The guard prevents division by zero. For example, 40 finished out of 160 gives
            ' PostoObrada 25, shown as "25.00%".
            If total > 0 Then
                Dim postoCalling As Decimal = calling_centar / total * 100
                PostoObrada = zavrseno / total * 100
            End If

            ' The "#,##" pattern groups thousands, so 1234 shows as "1,234" with the culture's
            ' separator. Zero formats as empty text rather than "0".
            DocStatisticsUkupno.Text = Format(total, "#,##")
            DocStatisticsObrada.Text = Format(DBNullLong(row.Item("obrada")), "#,##")
            DocStatisticsPotvrda.Text = Format(DBNullLong(row.Item("potvrda")), "#,##")
            DocStatisticsCall.Text = Format(calling_centar, "#,##")
            DocStatisticsFinish.Text = Format(zavrseno, "#,##") & " (" & Format(PostoObrada, "#,##0.00") & "%)"
        End If

        query = " SELECT p.id, p.name, SUM(1) AS total, SUM(CASE WHEN document_position=1 THEN 1 ELSE 0 END) AS obrada, SUM(CASE WHEN document_position=2 THEN 1 ELSE 0 END) AS potvrda, SUM(CASE WHEN document_position=3 THEN 1 ELSE 0 END) AS calling_centar, SUM(CASE WHEN document_position=9 THEN 1 ELSE 0 END) AS zavrseno FROM document d INNER JOIN project p ON d.project_id = p.id GROUP BY p.id, p.name  ORDER BY p.name"
        Dim table As DataTable = Common.GetDataTable(query)
        If table IsNot Nothing Then
            ' The percentage is a computed column added to the fetched table, so the grid can bind
            ' it like a database column.
            table.Columns.Add("zavrseno_posto", GetType(Decimal))
            For Each row In table.Rows
                If DBNullLong(row.Item("total")) <> 0 Then
                    ' VB's "/" divides as floating point even on whole numbers. For example, 7
                    ' finished of 9 gives 77.777…, which rounds to 77.78.
                    row.Item("zavrseno_posto") = Math.Round(row.Item("zavrseno") / row.Item("total") * 100, 2)
                Else
                    row.Item("zavrseno_posto") = 0
                End If
            Next
        End If
        ' Assigned even when the table is Nothing, which empties the grid.
        ProjectStatisticsGrid.DataSource = table

        ' UNION ALL gives the graph up to two rows per project, one per series label. A project
        ' with no position-9 documents has no second row, because WHERE drops its documents before
        ' grouping. ORDER BY 2 sorts by the name column.
        query = " SELECT p.id, p.name, 'Ukupno' AS series, SUM(1) AS value  FROM document d INNER JOIN project p ON d.project_id = p.id  GROUP BY p.id, p.name " &
                " UNION ALL " &
                " SELECT p.id, p.name, 'Završeno' AS series, SUM(1) AS value  FROM document d INNER JOIN project p ON d.project_id = p.id  WHERE document_position=9  GROUP BY p.id, p.name  ORDER BY 2"

        Me.ProjectStatisticsGraph.DataSource = Common.GetDataTable(query)

        ' Lists the documents that currently hold a lock, with the locking user. ISNULL keeps a
        ' missing name or surname from turning the whole concatenation NULL. The inner join leaves
        ' out locks whose lock_user matches no user.
        query = " SELECT d.name AS document_name, ISNULL(u.name, '') + ' ' + ISNULL(u.surname,'') AS user_name, d.lock_start FROM document d INNER JOIN users u ON d.lock_user=u.id " &
                " WHERE d.lock_start IS NOT NULL"
        GridStatisticsUser.DataSource = Common.GetDataTable(query)

    End Sub

    ''' <summary>
    ''' The "-" placeholders stay visible when the totals query returns no row.
    ''' </summary>
    Private Sub ClearGeneralStatistics()
        DocStatisticsUkupno.Text = "-"
        DocStatisticsObrada.Text = "-"
        DocStatisticsPotvrda.Text = "-"
        DocStatisticsCall.Text = "-"
        DocStatisticsFinish.Text = "-"
    End Sub

    Private Sub RefreshSeconds_EditValueChanged(sender As Object, e As EventArgs) Handles RefreshSeconds.EditValueChanged
        ' Keeps the refresh interval at five seconds or more by writing the floor back into the
        ' editor.
        If RefreshSeconds.Value <= 5 Then
            RefreshSeconds.Value = 5
        End If
    End Sub

    Private Sub cbProjectActive_CheckedChanged(sender As Object, e As EventArgs) Handles cbProjectActive.CheckedChanged
        GetProjectList()
    End Sub

    Private Sub GetProjectList()
        ' When cbProjectActive is checked, only projects whose active flag is 1 are listed, and a
        ' NULL flag counts as inactive.
        Dim query As String = "SELECT id, name FROM project"
        If cbProjectActive.Checked Then
            query += " WHERE ISNULL(active,0)=1"
        End If
        Dim table As DataTable = Common.GetDataTable(query)
        ProjectList.DataSource = table
    End Sub
    Private Sub ProjectList_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ProjectList.SelectedIndexChanged
        ' SelectedValue can be Nothing, for example while the list has no rows, so nothing is
        ' loaded then.
        If ProjectList.SelectedValue Is Nothing Then
            Exit Sub
        End If
        GetProjectStatistics(ProjectList.SelectedValue)
    End Sub

    Private Sub ClearProjectStatistics()
        ProjectStatisticsUkupno.Text = "-"
        ProjectStatisticsObrada.Text = "-"
        ProjectStatisticsPotvrda.Text = "-"
        ProjectStatisticsCall.Text = "-"
        ProjectStatisticsFinish.Text = "-"
        ProjectActionGrid.DataSource = Nothing
        ProjectStatusGrid.DataSource = Nothing
    End Sub

    ''' <summary>
    ''' An ID of 0 means "use the current list selection". If no positive ID results, the project
    ''' view is left cleared.
    ''' </summary>
    Private Sub GetProjectStatistics(Optional ID As Integer = 0)

        ClearProjectStatistics()
        If ID <= 0 AndAlso Not ProjectList.SelectedValue Is Nothing Then
            ID = ProjectList.SelectedValue
        End If
        If ID <= 0 Then
            Exit Sub
        End If

        ' DateFilter is a template whose {0} is filled with the date column of each query. For
        ' example, String.Format(DateFilter, "da.action_date") yields " AND
        ' dbo.trunc(da.action_date) BETWEEN … AND …". An empty bound falls back to a fixed far
        ' date, so BETWEEN always gets both ends.
        Dim DateFilter As String = " AND dbo.trunc({0}) BETWEEN " & IIf(project_date_from.EditValue Is Nothing, "'2000/01/01'", DBFormatDateSQL(project_date_from.DateTime, True)) & " AND " & IIf(project_date_to.EditValue Is Nothing, "'2100/01/01'", DBFormatDateSQL(project_date_to.DateTime, True))

        ' These totals cover all of the project's documents; only the action, status and
        ' user-action queries use the date range.
        Dim query As String = " SELECT SUM(1) AS total, SUM(CASE WHEN document_position=1 THEN 1 ELSE 0 END) AS obrada, SUM(CASE WHEN document_position=2 THEN 1 ELSE 0 END) AS potvrda, SUM(CASE WHEN document_position=3 THEN 1 ELSE 0 END) AS calling_centar, SUM(CASE WHEN document_position=9 THEN 1 ELSE 0 END) AS zavrseno FROM document WHERE project_id=" & ID.ToString
        Dim row As DataRow = Common.GetDataRow(query)
        Dim table As DataTable

        If Not row Is Nothing Then
            Dim total As Integer = DBNullLong(row.Item("total"))
            Dim calling_centar As Integer = DBNullLong(row.Item("calling_centar"))
            Dim zavrseno As Integer = DBNullLong(row.Item("zavrseno"))

            Dim PostoObrada As Decimal = 0
            If total > 0 Then
                Dim postoCalling As Decimal = calling_centar / total * 100
                PostoObrada = zavrseno / total * 100
            End If

            ProjectStatisticsUkupno.Text = Format(total, "#,##")
            ProjectStatisticsObrada.Text = Format(DBNullLong(row.Item("obrada")), "#,##")
            ProjectStatisticsPotvrda.Text = Format(DBNullLong(row.Item("potvrda")), "#,##")
            ProjectStatisticsCall.Text = Format(calling_centar, "#,##")
            ProjectStatisticsFinish.Text = Format(zavrseno, "#,##") & " (" & Format(PostoObrada, "#,##0.00") & "%)"
        End If

        query = " SELECT a.id, a.name, 1 as series, SUM(1) AS count " &
            " FROM document d INNER JOIN document_action da ON d.id=da.document_id INNER JOIN action a ON da.action_id=a.id" &
            " WHERE d.project_id=" & ID.ToString &
            String.Format(DateFilter, "da.action_date") &
            " GROUP BY a.id, a.name "
        ProjectActionGrid.DataSource = Common.GetDataTable(query)
        ' The graph shares the grid's DataTable, so both show the same rows.
        ProjectActionGraph.DataSource = ProjectActionGrid.DataSource

        query = " SELECT s.id, s.name, 1 as series, SUM(1) AS count " &
            " FROM document d INNER JOIN document_status ds ON d.id=ds.document_id INNER JOIN status s ON ds.status_id=s.id " &
            " WHERE d.project_id=" & ID.ToString &
            String.Format(DateFilter, "ds.datum") &
            " GROUP BY s.id, s.name "
        ProjectStatusGrid.DataSource = Common.GetDataTable(query)
        ProjectStatusGraph.DataSource = ProjectStatusGrid.DataSource


        ' Returns one row per user and action pair with its count. CountRecap then folds these
        ' rows into per-user and per-action totals.
        query = " SELECT u.id, u.display_name as name, a.id AS action_id, a.name AS action_name, 1 as series, SUM(1) AS count  " &
            " FROM document d INNER JOIN document_action da ON d.id=da.document_id " &
            " INNER JOIN action a ON da.action_id=a.id " &
            " INNER JOIN vwUsers u ON da.user_id =u.id " &
            " WHERE d.project_id=" & ID.ToString &
            String.Format(DateFilter, "da.action_date") &
            " GROUP BY u.id, u.display_name, a.id, a.name "
        table = Common.GetDataTable(query)
        ProjectUserActionAnaliticsGrid.DataSource = table

        ' For example, rows (user 7, action 2, 3), (user 7, action 5, 4) and (user 9, action 2, 1)
        ' give user totals 7→7 and 9→1 here. Keyed by action, they give 2→4 and 5→4, with action
        ' ids and names placed in the id and name columns.
        ProjectUserActionSinteticGrid.DataSource = CountRecap(table, "id", "name")

        Dim recapAnaliticsRecap As DataTable = CountRecap(table, "action_id", "action_name")
        ProjectUserActionRecapGrid.DataSource = recapAnaliticsRecap

        ' The graph starts on the per-user totals. The tab handler below switches it when another
        ' page is shown.
        ProjectUserActionGraph.DataSource = ProjectUserActionSinteticGrid.DataSource
    End Sub

    ''' <summary>
    ''' The per-user / per-action rows of the project's actions summed by one key: a row per distinct
    ''' value of IdColumn (in the order first met) with its name and the sum of count, in the layout
    ''' of the rows (id, name, series, count).
    ''' </summary>
    Friend Shared Function CountRecap(table As DataTable, IdColumn As String, NameColumn As String) As DataTable
        Dim found As Boolean = False
        ' Clone copies only the columns, not the rows. The two action columns are then removed, so
        ' the input table must have action_id and action_name or Remove throws.
        Dim recap As DataTable = table.Clone
        recap.Columns.Remove("action_id")
        recap.Columns.Remove("action_name")

        For Each row In table.Rows
            found = False
            ' Linear search, so the cost grows with rows times distinct keys.
            For Each recapRow As DataRow In recap.Rows
                ' The comparison is made on untyped Objects through late binding, so ids of
                ' different numeric types still match by value.
                If row.Item(IdColumn) = recapRow("id") Then
                    recapRow("count") += row.Item("count")
                    found = True
                    Exit For
                End If
            Next
            If Not found Then
                Dim newRow As DataRow
                newRow = recap.NewRow
                newRow.Item("id") = row.Item(IdColumn)
                newRow.Item("name") = row.Item(NameColumn)
                newRow.Item("count") = row.Item("count")
                recap.Rows.Add(newRow)
            End If
        Next
        Return recap
    End Function

    Private Sub ProjectUserActionTC_SelectedPageChanged(sender As Object, e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles ProjectUserActionTC.SelectedPageChanged
        ' Keeps the shared graph bound to the same table as the grid on the visible tab.
        If e.Page Is ProjectUserActionSinteticPage Then
            ProjectUserActionGraph.DataSource = ProjectUserActionSinteticGrid.DataSource
        ElseIf e.Page Is ProjectUserActionAnaliticsPage Then
            ProjectUserActionGraph.DataSource = ProjectUserActionAnaliticsGrid.DataSource
        ElseIf e.Page Is ProjectUserActionRecapPage Then
            ProjectUserActionGraph.DataSource = ProjectUserActionRecapGrid.DataSource

        End If
    End Sub

    Private Sub pb_project_refresh_Click(sender As Object, e As EventArgs) Handles pb_project_refresh.Click
        GetProjectStatistics(0)
    End Sub

    Private Sub ProjectHyperlinkEdit_OpenLink(sender As Object, e As OpenLinkEventArgs) Handles ProjectHyperlinkEdit.OpenLink
        ' Takes the project id from the first selected row of the overall project grid.
        ShowProject(ProjectStatisticsView.GetDataRow(ProjectStatisticsView.GetSelectedRows(0))("id"))
    End Sub

    Private Sub ShowProject(ProjectID As Integer)
        ' Reloads the list, which honours the active filter, then selects the matching item. That
        ' selection fires SelectedIndexChanged and loads the project. If the project is filtered
        ' out, nothing is selected.
        TC.SelectedTabPage = PageProject
        GetProjectList()

        For i = 0 To ProjectList.ItemCount - 1
            If CType(ProjectList.GetItem(i), DataRowView).Row.Item("id") = ProjectID Then
                ProjectList.SetSelected(i, True)
                Exit For
            End If
        Next
    End Sub

    Private Sub project_date_from_EditValueChanged(sender As Object, e As EventArgs) Handles project_date_from.EditValueChanged
        ' Each date edit reloads the statistics for the project currently selected in the list.
        GetProjectStatistics(0)
    End Sub

    Private Sub project_date_to_EditValueChanged(sender As Object, e As EventArgs) Handles project_date_to.EditValueChanged
        GetProjectStatistics(0)
    End Sub
End Class
