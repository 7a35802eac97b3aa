' Fills the project search date range from quick links and sends right-click menus on the project
' grids to one shared print menu. The three link handlers choose Day, Week or Month, and
' ProjectSetSearchDate writes both date editors from the current clock. Each grid view's popup
' handler stores its grid and chart in CurrentFocusedGrid and CurrentFocusedChart before opening
' the menu. The print item later reads those fields, so it uses the grid and chart from the most
' recent popup.
Imports ObdaBex.Workspace
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraCharts
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Partial Public Class frmStatistics
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Project"

    Private Enum SearchDateType As Short
        Day
        Week
        Month
    End Enum

    ''' <summary>
    ''' Both edges are set from Now, so they keep the current time of day rather than midnight.
    ''' </summary>
    Private Sub ProjectSetSearchDate(ByVal SearchDate As SearchDateType)

        Select Case SearchDate

            Case SearchDateType.Day
                Me.project_date_from.EditValue = Now()
                Me.project_date_to.EditValue = Now()
            Case SearchDateType.Week
                ' Shifts DayOfWeek so Monday is 0 and Sunday is 6. On a Wednesday (3) this gives
                ' 2, so the range runs from Now minus 2 days to Now plus 4 days, which is Monday
                ' to Sunday.
                Dim daysFromMonday As Integer = (CInt(Now.DayOfWeek) + 6) Mod 7
                Me.project_date_from.EditValue = Now.AddDays(-daysFromMonday)
                Me.project_date_to.EditValue = Now.AddDays(6 - daysFromMonday)
            Case SearchDateType.Month
                Dim daysInMonth As Integer = System.DateTime.DaysInMonth(Now.Year, Now.Month)
                ' Subtracting Day minus 1 lands on the 1st. On the 15th of a 30-day month the
                ' range runs from Now minus 14 days to Now plus 15 days, which is the 1st to the
                ' 30th.
                Me.project_date_from.EditValue = Now.AddDays(-Now.Day + 1)
                Me.project_date_to.EditValue = Now.AddDays(DateTime.DaysInMonth(Now.Year, Now.Month) - Now.Day)
        End Select

    End Sub


    Private Sub LinkProjectDateDay_OpenLink(sender As Object, e As OpenLinkEventArgs) Handles LinkProjectDateDay.OpenLink
        ProjectSetSearchDate(SearchDateType.Day)
    End Sub

    Private Sub LinkProjectDateWeek_OpenLink(sender As Object, e As OpenLinkEventArgs) Handles LinkProjectDateWeek.OpenLink
        ProjectSetSearchDate(SearchDateType.Week)
    End Sub

    Private Sub ElreVexHyperLinkEdit1_OpenLink(sender As Object, e As OpenLinkEventArgs) Handles ElreVexHyperLinkEdit1.OpenLink
        ProjectSetSearchDate(SearchDateType.Month)
    End Sub

    ''' <summary>
    ''' Must run before the print item is clicked, because that handler only reads the two fields
    ''' stored here. The menu opens at the current screen mouse position.
    ''' </summary>
    Private Sub ShowPrintPopUpMenu(ByVal FocusedGrid As GridControl, ByVal FocusedChart As ChartControl)
        CurrentFocusedGrid = FocusedGrid
        CurrentFocusedChart = FocusedChart
        PrintPopUpMenu.ShowPopup(MousePosition)
    End Sub

    Private Sub PrintPopUpMenuPrint_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles PrintPopUpMenuPrint.ItemClick
        ' The print title is "Ispis - " followed by the form caption label's current text.
        PrintGrid(CurrentFocusedGrid, "Ispis - " & CaptionLabel.Text, False, Nothing, CurrentFocusedChart, Nothing)
    End Sub

    Private Sub ProjectStatisticsView_PopupMenuShowing(sender As Object, e As PopupMenuShowingEventArgs) Handles ProjectStatisticsView.PopupMenuShowing
        ShowPrintPopUpMenu(ProjectStatisticsGrid, ProjectStatisticsGraph)
    End Sub

    Private Sub ProjectActionView_PopupMenuShowing(sender As Object, e As PopupMenuShowingEventArgs) Handles ProjectActionView.PopupMenuShowing
        ShowPrintPopUpMenu(ProjectActionGrid, ProjectActionGraph)
    End Sub

    Private Sub ProjectStatusView_PopupMenuShowing(sender As Object, e As PopupMenuShowingEventArgs) Handles ProjectStatusView.PopupMenuShowing
        ShowPrintPopUpMenu(ProjectStatusGrid, ProjectStatusGraph)
    End Sub

    ''' <summary>
    ''' The synthetic, analytics and recap views all pass the same ProjectUserActionGraph as their
    ''' chart.
    ''' </summary>
    Private Sub ProjectUserActionSinteticView_PopupMenuShowing(sender As Object, e As PopupMenuShowingEventArgs) Handles ProjectUserActionSinteticView.PopupMenuShowing
        ShowPrintPopUpMenu(ProjectUserActionSinteticGrid, ProjectUserActionGraph)
    End Sub

    Private Sub ProjectUserActionAnaliticsView_PopupMenuShowing(sender As Object, e As PopupMenuShowingEventArgs) Handles ProjectUserActionAnaliticsView.PopupMenuShowing
        ShowPrintPopUpMenu(ProjectUserActionAnaliticsGrid, ProjectUserActionGraph)
    End Sub

    Private Sub ProjectUserActionRecapView_PopupMenuShowing(sender As Object, e As PopupMenuShowingEventArgs) Handles ProjectUserActionRecapView.PopupMenuShowing
        ShowPrintPopUpMenu(ProjectUserActionRecapGrid, ProjectUserActionGraph)
    End Sub


#End Region

End Class
