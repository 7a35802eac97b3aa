' Small stand-in for the DevExpress.XtraScheduler.Localization namespace, written from the callers in this repository.
' The active localizer gives the texts the scheduler shows (its menu captions); a subclass may replace any of them.
Namespace DevExpress.XtraScheduler.Localization
    Public Enum SchedulerStringId : MessageBox_Recur : MessageBox_SingleDay : MenuCmd_NewAppointment : MenuCmd_NewAllDayEvent : MenuCmd_NewRecurringAppointment : MenuCmd_OpenAppointment : MenuCmd_DeleteAppointment : MenuCmd_GotoToday : MenuCmd_GotoThisDay : End Enum
    Public Class SchedulerLocalizer
        Public Shared Property Active As SchedulerLocalizer = New SchedulerLocalizer
        Public Overridable Function GetLocalizedString(id As SchedulerStringId) As String
            Select Case id
                Case SchedulerStringId.MessageBox_Recur : Return "Every {0}"
                Case SchedulerStringId.MessageBox_SingleDay : Return "On {0}"
                Case SchedulerStringId.MenuCmd_NewAppointment : Return "New Appointment"
                Case SchedulerStringId.MenuCmd_NewAllDayEvent : Return "New All Day Event"
                Case SchedulerStringId.MenuCmd_NewRecurringAppointment : Return "New Recurring Appointment"
                Case SchedulerStringId.MenuCmd_OpenAppointment : Return "Open"
                Case SchedulerStringId.MenuCmd_DeleteAppointment : Return "Delete"
                Case SchedulerStringId.MenuCmd_GotoToday : Return "Go to Today"
                Case Else : Return "Go to This Day"
            End Select
        End Function
    End Class
End Namespace
