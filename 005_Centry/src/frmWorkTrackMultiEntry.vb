Imports ObdaBex.Functions
Imports ObdaBex.Database

''' <summary>
''' Enters the same hours of work for several employees on every day of a date range at once:
''' one work_track row per employee and day, written in one transaction (frmWorkRecord enters one).
''' </summary>
Public Class frmWorkTrackMultiEntry

    ''' <summary>
    ''' The days from DateFrom to DateTo (both included); with WorkDaysOnly Saturdays and Sundays
    ''' are left out.
    ''' </summary>
    Public Shared Function WorkDates(DateFrom As Date, DateTo As Date, WorkDaysOnly As Boolean) As List(Of Date)
        Dim dates As New List(Of Date)
        Dim d As Date = DateFrom.Date
        While d <= DateTo.Date
            If Not WorkDaysOnly OrElse (d.DayOfWeek <> DayOfWeek.Saturday AndAlso d.DayOfWeek <> DayOfWeek.Sunday) Then dates.Add(d)
            d = d.AddDays(1)
        End While
        Return dates
    End Function

    ''' <summary>
    ''' The entry is checked field by field in tab order; the first fault is shown and stops it.
    ''' Returns the message, or "" when everything is filled in.
    ''' </summary>
    Public Function ValidateEntry() As String
        If date_from.EditValue Is Nothing OrElse IsDBNull(date_from.EditValue) Then Return "Upišite datum od."
        If date_to.EditValue Is Nothing OrElse IsDBNull(date_to.EditValue) Then Return "Upišite datum do."
        If CDate(date_to.EditValue) < CDate(date_from.EditValue) Then Return "Datum do ne može biti prije datuma od."
        If chooser_employee.IDArray Is Nothing OrElse chooser_employee.IDArray.Count = 0 Then Return "Odaberite djelatnike."
        If CDec(spin_work_hour.EditValue) <= 0 Then Return "Upišite sate rada."
        If WorkDates(CDate(date_from.EditValue), CDate(date_to.EditValue), CBool(check_work_days.EditValue)).Count = 0 Then Return "U odabranom razdoblju nema radnih dana."
        Return ""
    End Function

    Private Sub pb_save_Click(sender As Object, e As EventArgs) Handles pb_save.Click
        Try
            Dim sFault As String = ValidateEntry()
            If sFault <> "" Then
                ShowMessage(sFault, Me.Text)
                Exit Sub
            End If

            Dim dates As List(Of Date) = WorkDates(CDate(date_from.EditValue), CDate(date_to.EditValue), CBool(check_work_days.EditValue))
            Dim sSql As String = "INSERT INTO work_track (employee_id, work_date, work_hour, user_id) VALUES (@employee_id, @work_date, @work_hour, @user_id)"

            Common.BeginTransaction()
            Try
                For Each lEmployee As Long In chooser_employee.IDArray
                    For Each d As Date In dates
                        Dim cmd As DatabaseLayerParameter() = Nothing
                        AddDabaseLayerParameter(cmd, "employee_id", Types.DatabaseLayerDBType.Number, lEmployee)
                        AddDabaseLayerParameter(cmd, "work_date", Types.DatabaseLayerDBType.DateTime, d)
                        AddDabaseLayerParameter(cmd, "work_hour", Types.DatabaseLayerDBType.Number, CDec(spin_work_hour.EditValue))
                        AddDabaseLayerParameter(cmd, "user_id", Types.DatabaseLayerDBType.Number, LoggedUserID)
                        Common.ExecuteSQL(sSql, cmd)
                    Next
                Next
                Common.CommitTransaction()
            Catch
                Common.RollbackTransaction()
                Throw
            End Try

            Me.DialogResult = DialogResult.OK

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub frmWorkTrackMultiEntry_Load(sender As Object, e As EventArgs) Handles Me.Load
        date_from.EditValue = Today
        date_to.EditValue = Today
    End Sub

End Class
