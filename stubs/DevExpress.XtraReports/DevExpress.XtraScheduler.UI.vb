' Small stand-in for the DevExpress.XtraScheduler.UI namespace, written from the callers in this repository.
' The scheduler's bars and command items exist so that the designer files build, each with a caption made from
' its type's name; the bar controller joins its
' items to its SchedulerControl: new appointment, open, delete, navigation, today, view switches, print and
' preview act on it, the other items do nothing. The resource editors keep their scheduler only.
Imports System.ComponentModel
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraPrinting

Namespace DevExpress.XtraScheduler.UI
    Public Class SchedulerBar : Inherits Bar
        Public Property Control As SchedulerControl
    End Class
    Public Class SchedulerCommandButtonItem : Inherits BarButtonItem
        Public Sub New()
            Caption = DevExpress.XtraRichEdit.UI.CaptionOf(Me.GetType())
        End Sub
    End Class
    Public Class SchedulerCommandCheckItem : Inherits BarCheckItem
        Public Sub New()
            Caption = DevExpress.XtraRichEdit.UI.CaptionOf(Me.GetType())
        End Sub
    End Class
    Public Class SchedulerCommandSubItem : Inherits BarSubItem
        Public Sub New()
            Caption = DevExpress.XtraRichEdit.UI.CaptionOf(Me.GetType())
        End Sub
    End Class
    Public Class SchedulerCommandEditItem : Inherits BarEditItem
        Public Sub New()
            Caption = DevExpress.XtraRichEdit.UI.CaptionOf(Me.GetType())
        End Sub
    End Class
    Public Class ChangeAppointmentReminderItem : Inherits SchedulerCommandEditItem : End Class
    Public Class ChangeScaleWidthItem : Inherits SchedulerCommandEditItem
        Public Property UseCommandCaption As Boolean
    End Class
    Public Class AppointmentBar : Inherits SchedulerBar : End Class
    Public Class ArrangeBar : Inherits SchedulerBar : End Class
    Public Class GroupByBar : Inherits SchedulerBar : End Class
    Public Class LayoutBar : Inherits SchedulerBar : End Class
    Public Class NavigatorBar : Inherits SchedulerBar : End Class
    Public Class PrintBar : Inherits SchedulerBar : End Class
    Public Class TimeScaleBar : Inherits SchedulerBar : End Class
    Public Class DeleteAppointmentsItem : Inherits SchedulerCommandSubItem : End Class
    Public Class EditAppointmentQueryItem : Inherits SchedulerCommandSubItem : End Class
    Public Class ChangeAppointmentLabelItem : Inherits SchedulerCommandSubItem : End Class
    Public Class ChangeAppointmentStatusItem : Inherits SchedulerCommandSubItem : End Class
    Public Class SwitchTimeScalesItem : Inherits SchedulerCommandSubItem : End Class
    Public Class SwitchToDayViewItem : Inherits SchedulerCommandCheckItem : End Class
    Public Class SwitchToWorkWeekViewItem : Inherits SchedulerCommandCheckItem : End Class
    Public Class SwitchToWeekViewItem : Inherits SchedulerCommandCheckItem : End Class
    Public Class SwitchToFullWeekViewItem : Inherits SchedulerCommandCheckItem : End Class
    Public Class SwitchToMonthViewItem : Inherits SchedulerCommandCheckItem : End Class
    Public Class SwitchToTimelineViewItem : Inherits SchedulerCommandCheckItem : End Class
    Public Class SwitchToGanttViewItem : Inherits SchedulerCommandCheckItem : End Class
    Public Class GroupByNoneItem : Inherits SchedulerCommandCheckItem : End Class
    Public Class GroupByDateItem : Inherits SchedulerCommandCheckItem : End Class
    Public Class GroupByResourceItem : Inherits SchedulerCommandCheckItem : End Class
    Public Class SwitchCompressWeekendItem : Inherits SchedulerCommandCheckItem : End Class
    Public Class SwitchShowWorkTimeOnlyItem : Inherits SchedulerCommandCheckItem : End Class
    Public Class SwitchCellsAutoHeightItem : Inherits SchedulerCommandCheckItem : End Class
    Public Class SwitchTimeScalesCaptionItem : Inherits SchedulerCommandCheckItem : End Class
    Public Class ChangeSnapToCellsUIItem : Inherits SchedulerCommandCheckItem : End Class
    Public Class ToggleRecurrenceItem : Inherits SchedulerCommandCheckItem : End Class
    Public Class DeleteOccurrenceItem : Inherits SchedulerCommandButtonItem : End Class
    Public Class DeleteSeriesItem : Inherits SchedulerCommandButtonItem : End Class
    Public Class EditOccurrenceUICommandItem : Inherits SchedulerCommandButtonItem : End Class
    Public Class EditSeriesUICommandItem : Inherits SchedulerCommandButtonItem : End Class
    Public Class GotoTodayItem : Inherits SchedulerCommandButtonItem : End Class
    Public Class NavigateViewBackwardItem : Inherits SchedulerCommandButtonItem : End Class
    Public Class NavigateViewForwardItem : Inherits SchedulerCommandButtonItem : End Class
    Public Class NewAppointmentItem : Inherits SchedulerCommandButtonItem : End Class
    Public Class NewRecurringAppointmentItem : Inherits SchedulerCommandButtonItem : End Class
    Public Class OpenScheduleItem : Inherits SchedulerCommandButtonItem : End Class
    Public Class PrintItem : Inherits SchedulerCommandButtonItem : End Class
    Public Class PrintPageSetupItem : Inherits SchedulerCommandButtonItem : End Class
    Public Class PrintPreviewItem : Inherits SchedulerCommandButtonItem : End Class
    Public Class SaveScheduleItem : Inherits SchedulerCommandButtonItem : End Class
    Public Class SplitAppointmentItem : Inherits SchedulerCommandButtonItem : End Class
    Public Class ViewZoomInItem : Inherits SchedulerCommandButtonItem : End Class
    Public Class ViewZoomOutItem : Inherits SchedulerCommandButtonItem : End Class

    Public Class SchedulerBarController : Inherits Component : Implements ISupportInitialize
        Public Property Control As SchedulerControl
        Public ReadOnly Property BarItems As New ObjectModel.ObservableCollection(Of BarItem)
        Public Sub New()
            AddHandler BarItems.CollectionChanged, Sub(s, e)
                                                       If e.NewItems IsNot Nothing Then
                                                           For Each i As BarItem In e.NewItems : AddHandler i.ItemClick, AddressOf ItemClicked : Next
                                                       End If
                                                   End Sub
        End Sub
        ''' <summary>
        ''' Only the view switches and the new, new recurring, open, delete, today, back, forward,
        ''' print and preview items act in this stub, matched by their type's name; every other
        ''' item, such as zoom, grouping, label, status or time scale, does nothing when clicked,
        ''' while in DevExpress each item runs its scheduler command.
        ''' </summary>
        Private Sub ItemClicked(sender As Object, e As ItemClickEventArgs)
            Dim c = Control, name = e.Item.GetType().Name
            If c Is Nothing Then Return
            If name.StartsWith("SwitchTo") AndAlso name.EndsWith("ViewItem") Then c.ActiveViewType = CType([Enum].Parse(GetType(SchedulerViewType), name.Substring(8, name.Length - 16)), SchedulerViewType) : Return
            Select Case name
                Case "NewAppointmentItem" : c.ExecuteMenuCommand(SchedulerMenuItemId.NewAppointment)
                Case "NewRecurringAppointmentItem" : c.ExecuteMenuCommand(SchedulerMenuItemId.NewRecurringAppointment)
                Case "EditAppointmentQueryItem" : c.ExecuteMenuCommand(SchedulerMenuItemId.OpenAppointment)
                Case "DeleteAppointmentsItem" : c.ExecuteMenuCommand(SchedulerMenuItemId.DeleteAppointment)
                Case "GotoTodayItem" : c.ExecuteMenuCommand(SchedulerMenuItemId.GotoToday)
                Case "NavigateViewBackwardItem" : c.Start = c.Start.AddDays(-c.DayCount)
                Case "NavigateViewForwardItem" : c.Start = c.Start.AddDays(c.DayCount)
                Case "PrintPreviewItem" : Call New PrintableComponentLink(New PrintingSystem) With {.Component = c}.ShowPreview()
                Case "PrintItem" : Call New PrintableComponentLink(New PrintingSystem) With {.Component = c}.PrintDlg()
            End Select
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class RepositoryItemDuration : Inherits RepositoryItemComboBox
        Public Property DisabledStateText As String
        Public Property ShowEmptyItem As Boolean
    End Class
    ''' <summary>
    ''' These resource editors only keep their scheduler, so they show no resources, whereas
    ''' DevExpress fills them from the scheduler's resource storage.
    ''' </summary>
    Public Class ResourcesComboBoxControl : Inherits ComboBoxEdit
        Public Property SchedulerControl As SchedulerControl
    End Class
    Public Class ResourcesCheckedListBoxControl : Inherits CheckedListBoxControl
        Public Property SchedulerControl As SchedulerControl
    End Class
    Public Class ResourcesPopupCheckedListBoxControl : Inherits PopupContainerEdit
        Public ReadOnly Property ResourcesCheckedListBoxControl As New ResourcesCheckedListBoxControl
        Public Property SchedulerControl As SchedulerControl
    End Class
End Namespace
