' Shows a window of scheduler reminder alerts and lets the user snooze, cancel or open them.
' OnReminderAlert rebuilds the list L1 from an alert's notifications, wrapping each appointment in
' clsAppointment. It fills the interval combo Podsjetnik on first use and then shows the form.
' Podsjeti, Otkazi and OtvoriStavku act on the selected items (Otkazi optionally on all of them)
' and remove handled items from L1. Otkazi also clears the reminder flag of the calendar row in
' the database, and the form calls Close once L1 is empty.
Imports DevExpress.XtraScheduler
Imports ObdaBex.Database
Imports ObdaBex.Database.Types

Public Class frmCustomReminderForm

    ''' <summary>
    ''' Gates opening an item: OtvoriStavku exits while it is False, and OnReminderAlert sets the
    ''' visibility of pb_otvori from it.
    ''' </summary>
    Private _CanOpen As Boolean = False
    Private _SchedulerStorage As DevExpress.XtraScheduler.SchedulerStorage

    Public Sub New(Sender As DevExpress.XtraScheduler.SchedulerStorage)
        InitializeComponent()
    End Sub


    Public Property SchedulerStorage() As DevExpress.XtraScheduler.SchedulerStorage
        Get
            Return _SchedulerStorage
        End Get
        Set(value As DevExpress.XtraScheduler.SchedulerStorage)
            _SchedulerStorage = value
        End Set
    End Property


    ''' <summary>
    ''' Rebuilds the list from scratch on every alert, so items from an earlier alert that are not
    ''' in this one disappear from the window.
    ''' </summary>
    Public Overridable Sub OnReminderAlert(e As DevExpress.XtraScheduler.ReminderEventArgs)
        Dim NovaStavka As Boolean, CheckCarta As Boolean

        Try
            L1.Items.Clear()
            NovaStavka = True
            CheckCarta = False
            Dim Stavka As clsAppointment = Nothing

            For i As Integer = 0 To e.AlertNotifications.Count - 1
                NovaStavka = True

                ' Because L1 was just cleared, this inner search only finds duplicates within the
                ' same notification batch; a repeated Id updates the existing wrapper instead of
                ' adding a second row.
                For Each Stavka In L1.Items
                    If e.AlertNotifications(i).ActualAppointment.Id.Equals(Stavka.Id) Then                  'Identičan podsjetnik već postoji u listboxu,
                        Stavka.Appointment = e.AlertNotifications(i).ActualAppointment                      'Ažuriranje stavke podsjetnika
                        NovaStavka = False
                        Exit For
                    End If
                Next

                If NovaStavka Then
                    L1.Items.Add(New clsAppointment(e.AlertNotifications(i).ActualAppointment))
                    CheckCarta = True
                End If
            Next

            ' The combo is filled only once per form instance. Index 4 is the fifth item added by
            ' CreateReminderItems ("5 minuta"), so reordering that list changes the default
            ' snooze. Setting SelectedIndex also raises Podsjetnik_SelectedIndexChanged.
            If Podsjetnik.Properties.Items.Count <= 0 Then Call CreateReminderItems(Podsjetnik) : Podsjetnik.SelectedIndex = 4
            ' Show is called even if the form is currently hidden or minimized by the FormClosing
            ' handler. The title is updated after the list is final so the count matches.
            Me.Show()
            Call WindowText()
            pb_otvori.Visible = _CanOpen

        Catch ex As Exception
            Call Message(ex, True)
        End Try
    End Sub


    ''' <summary>
    ''' Snoozes each selected reminder by the interval chosen in Podsjetnik, then drops it from the
    ''' list.
    ''' </summary>
    Private Sub Podsjeti()
        Try
            ' Sized to the selection count; with no selection this is an empty array and the loop
            ' below does nothing.
            Dim Appid(L1.SelectedIndices.Count - 1) As Integer
            Dim Num As Integer = Nothing, Stavka As Appointment = Nothing, StartTime As DateTime = Nothing, R As DevExpress.XtraScheduler.Reminder = Nothing

            L1.SelectedIndices.CopyTo(Appid, 0)
            ' Walking the copied indices from last to first means that, for indices in ascending
            ' order, each RemoveAt leaves the lower indices still to be processed pointing at the
            ' right items.
            For i As Integer = Appid.Length - 1 To 0 Step -1
                Num = Appid(i)
                With DirectCast(L1.Items(Num), clsAppointment)
                    Stavka = .Appointment
                    ' SetAppointmentReminder receives the appointment's id, start, end and the
                    ' ReminderType of the chosen combo item; its returned DateTime becomes the new
                    ' alert time.
                    StartTime = SetAppointmentReminder(Stavka.Id, Stavka.Start, Stavka.End, DirectCast(Podsjetnik.SelectedItem, ReminderItemClass).ItemType)
                    ' Clearing before adding leaves the appointment with exactly one reminder,
                    ' firing at StartTime.
                    .Appointment.Reminders.Clear()
                    R = .Appointment.CreateNewReminder()
                    R.AlertTime = StartTime
                    .Appointment.Reminders.Add(R)
                    L1.Items.RemoveAt(Num)
                End With
            Next

            If L1.Items.Count <= 0 Then
                Me.Close()
            End If

        Catch ex As Exception
            Call Message(ex, True)
        End Try
    End Sub


    ''' <summary>
    ''' Keeps only the list items whose Id appears in ReminderId and removes every other one; a
    ''' Nothing or empty array empties the list. On Error Resume Next makes any failing statement
    ''' skip to the next one instead of raising.
    ''' </summary>
    Public Sub RemoveSolvedItems(ReminderId() As Long)
        On Error Resume Next

        If ReminderId Is Nothing OrElse ReminderId.Length <= 0 Then
            L1.Items.Clear()                                                                            'Prazni se cijeli listboxcontrol
        Else
            Dim IsSolved As Boolean = False                                                             'Je li se zapis riješio
            Dim Item As clsAppointment = Nothing

            ' Backwards so that RemoveAt(i) does not shift the items not yet visited.
            For i As Integer = L1.ItemCount - 1 To 0 Step -1                                            'Iteriranje kroz stavke unatrag
                Item = L1.Items(i)
                IsSolved = False

                For Each ID As Long In ReminderId
                    If ID.Equals(Item.Id) Then
                        IsSolved = True
                        Exit For                                                                        'Zapis s tim ID-em postoji, ne briše se
                    End If
                Next

                If Not IsSolved Then L1.Items.RemoveAt(i)                                               'Zapis se ne nalazi u rješenima, briše se
            Next
        End If
    End Sub

    Private Sub L1_MouseDoubleClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles L1.MouseDoubleClick
        Call OtvoriStavku()
    End Sub

    ''' <summary>
    ''' Shows the subject and start of a single selected item, or the selection count for several,
    ''' and enables the action buttons only when something is selected (pb_otkazi_sve only when the
    ''' list is not empty).
    ''' </summary>
    Private Sub L1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles L1.SelectedIndexChanged
        On Error Resume Next
        Dim Stavka As clsAppointment = Nothing

        If L1.SelectedItems.Count = 1 Then
            Stavka = L1.SelectedItem
            Title1.Text = Stavka.ToString
            Title2.Text = "Početak: " & Format(Stavka.StartDate, "dd.MM.yyyy HH:mm")
        Else
            Title1.Text = "Označenih podsjetnika: " & L1.SelectedItems.Count
            Title2.Text = ""
        End If

        pb_otkazi_podsjetnik.Enabled = L1.SelectedItems.Count > 0
        pb_podsjeti.Enabled = L1.SelectedItems.Count > 0
        Podsjetnik.Enabled = L1.SelectedItems.Count > 0
        pb_otvori.Enabled = L1.SelectedItems.Count > 0
        pb_otkazi_sve.Enabled = L1.Items.Count > 0
        Call WindowText()
    End Sub


    Private Sub Podsjetnik_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles Podsjetnik.SelectedIndexChanged
        Try
            If L1.Items.Count <= 0 Then                                                                     'Ako se u L1 ne nalaze stavke, prozor se zatvara ukoliko je podsjetnik istekao
                ' Setting DialogResult ends the form only when it was opened with ShowDialog;
                ' OnReminderAlert opens it with Show.
                Me.DialogResult = Windows.Forms.DialogResult.OK
            End If

        Catch ex As Exception
            Call Message(ex, True)
        End Try
    End Sub


    ''' <summary>
    ''' Cancels reminders: every list item when Svi is True, otherwise only the selected ones. Each
    ''' cancelled item has its in-memory reminders cleared, its calendar row updated through
    ''' RemoveAppointmentReminder, and is removed from L1.
    ''' </summary>
    Private Sub Otkazi(Optional ByVal Svi As Boolean = False)
        Try
            Dim Stavka As clsAppointment = Nothing

            If Svi Then                                                                                     'Otkazuju se svi podsjetnici
                ' Iterates from the end so RemoveAt does not shift items still to be visited.
                For i As Integer = L1.Items.Count - 1 To 0 Step -1
                    Stavka = DirectCast(L1.Items(i), clsAppointment)
                    ' Cancelling all also clears the appointment's in-memory reminders. The
                    ' selected-only branch below does the same.
                    Stavka.Appointment.Reminders.Clear()
                    Call RemoveAppointmentReminder(Stavka.Appointment.Id)
                    L1.Items.RemoveAt(i)
                Next
            Else
                Dim iAppID(L1.SelectedIndices.Count - 1) As Integer
                Dim iAppCurrentIndex As Integer = Nothing

                L1.SelectedIndices.CopyTo(iAppID, 0)                                                        'Otkazuje se samo podsjetnik na izabranim stavkama
                ' Same reverse walk over copied selected indices as in Podsjeti, so removals do
                ' not invalidate the remaining indices.
                For i As Integer = iAppID.Length - 1 To 0 Step -1
                    iAppCurrentIndex = iAppID(i)
                    Stavka = DirectCast(L1.Items(iAppCurrentIndex), clsAppointment)
                    Stavka.Appointment.Reminders.Clear()
                    Call RemoveAppointmentReminder(Stavka.Appointment.Id)
                    L1.Items.RemoveAt(iAppCurrentIndex)
                Next
            End If

            If L1.Items.Count <= 0 Then                                                                     'Ako se u L1 ne nalaze stavke, prozor se zatvara
                Me.Close()
            End If

        Catch ex As Exception
            Call Message(ex, True)
        End Try
    End Sub


    Private Sub pb_otkazi_sve_Click(sender As System.Object, e As System.EventArgs) Handles pb_otkazi_sve.Click
        Call Otkazi(True)
    End Sub


    Private Sub pb_otkazi_podsjetnik_Click(sender As System.Object, e As System.EventArgs) Handles pb_otkazi_podsjetnik.Click
        Call Otkazi()
    End Sub


    Private Sub pb_podsjeti_Click(sender As System.Object, e As System.EventArgs) Handles pb_podsjeti.Click
        Call Podsjeti()
    End Sub


    ''' <summary>
    ''' Sets the title with Croatian pluralisation: exactly 1 gives "1 podsjetnik", any other count,
    ''' including 0, gives e.g. "3 podsjetnika".
    ''' </summary>
    Private Sub WindowText()
        Try
            If L1.Items.Count = 1 Then
                Me.Text = "1 podsjetnik"
            Else
                Me.Text = L1.Items.Count & " podsjetnika"
            End If

        Catch ex As Exception
            Call Message(ex, True)
        End Try
    End Sub

    Private Sub frmCustomReminderForm_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        On Error Resume Next

        ' Cancelling every user close request keeps this instance alive so OnReminderAlert can show it
        ' again. The Me.Close() calls elsewhere therefore only reach this handler, which minimizes
        ' or hides the form.
        If e.CloseReason <> CloseReason.UserClosing Then Exit Sub
        ' Closes for other reasons, such as shutdown or the application exiting, pass the test
        ' above and are not cancelled.
        e.Cancel = True                                                                                 'Onemogućava se pravo zatvaranje prozora (X ne radi)

        If L1.Items.Count > 0 Then                                                                      'Ako postoje podsjetnici u listi, minimizira se prozor
            Me.WindowState = FormWindowState.Minimized
        Else
            Me.Hide()                                                                                   'Inače se sakriva
        End If
    End Sub

    Private Sub frmCustomReminderForm_Load(sender As Object, e As System.EventArgs) Handles Me.Load
    End Sub

    Private Sub pb_otvori_Click(sender As System.Object, e As System.EventArgs) Handles pb_otvori.Click
        Call OtvoriStavku()
    End Sub

    ''' <summary>
    ''' Opens only the first selected item, and only when _CanOpen is True and its appointment has
    ''' CustomFields. The item leaves the list only when EditRecord returns a value; a Nothing
    ''' result keeps it.
    ''' </summary>
    Private Sub OtvoriStavku()
        Try
            If L1.SelectedIndices.Count <= 0 OrElse Not _CanOpen Then Exit Sub
            Dim Stavka As clsAppointment = Nothing
            Dim iAppID(L1.SelectedIndices.Count - 1) As Integer
            Dim iAppCurrentIndex As Integer = Nothing
            Dim EID As Long? = Nothing

            L1.SelectedIndices.CopyTo(iAppID, 0)

            ' Index 0 of the copied SelectedIndices is the item opened; any further selected items
            ' are ignored.
            iAppCurrentIndex = iAppID(0)                                                                    'Otvara se prva označena stavka

            Stavka = DirectCast(L1.Items(iAppCurrentIndex), clsAppointment)
            If Stavka.Appointment.CustomFields Is Nothing Then Return
            EID = EditRecord(New frmCalendar, Stavka.Appointment.Id, AppMainForm)

            If EID.HasValue Then L1.Items.RemoveAt(iAppCurrentIndex)
        Catch ex As Exception
            Call Message(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Fills Combo with the 22 snooze choices in a fixed order. OnReminderAlert relies on that
    ''' order through SelectedIndex = 4, and Podsjeti reads the ReminderType from the chosen item.
    ''' </summary>
    Public Sub CreateReminderItems(Combo As DevExpress.XtraEditors.ComboBoxEdit)
        Try
            With Combo.Properties.Items
                .Add(New ReminderItemClass("15 minuta prije početka", ReminderType.PRIJEPOCETKA_15))
                .Add(New ReminderItemClass("10 minuta prije početka", ReminderType.PRIJEPOCETKA_10))
                .Add(New ReminderItemClass("5 minuta prije početka", ReminderType.PRIJEPOCETKA_5))
                .Add(New ReminderItemClass("0 minuta", ReminderType.MIN_0))
                .Add(New ReminderItemClass("5 minuta", ReminderType.MIN_5))
                .Add(New ReminderItemClass("10 minuta", ReminderType.MIN_10))
                .Add(New ReminderItemClass("15 minuta", ReminderType.MIN_15))
                .Add(New ReminderItemClass("30 minuta", ReminderType.MIN_30))
                .Add(New ReminderItemClass("1 sat", ReminderType.SAT_1))
                .Add(New ReminderItemClass("2 sata", ReminderType.SAT_2))
                .Add(New ReminderItemClass("3 sata", ReminderType.SAT_3))
                .Add(New ReminderItemClass("4 sata", ReminderType.SAT_4))
                .Add(New ReminderItemClass("5 sati", ReminderType.SAT_5))
                .Add(New ReminderItemClass("6 sati", ReminderType.SAT_6))
                .Add(New ReminderItemClass("7 sati", ReminderType.SAT_7))
                .Add(New ReminderItemClass("8 sati", ReminderType.SAT_8))
                .Add(New ReminderItemClass("9 sati", ReminderType.SAT_9))
                .Add(New ReminderItemClass("10 sati", ReminderType.SAT_10))
                .Add(New ReminderItemClass("11 sati", ReminderType.SAT_11))
                .Add(New ReminderItemClass("0,5 dana", ReminderType.DAN_05))
                .Add(New ReminderItemClass("1 dan", ReminderType.DAN_1))
                .Add(New ReminderItemClass("2 dana", ReminderType.DAN_2))
            End With

        Catch ex As Exception
            Call Message(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Clears the reminder column of the calendar row with this Id; a failure is reported through
    ''' Message rather than thrown to the caller.
    ''' </summary>
    Public Sub RemoveAppointmentReminder(Id As Long)
        Try
            Dim Par() As DatabaseLayerParameter = Nothing

            ' The id is passed as the @id parameter rather than concatenated into the SQL text.
            Call AddDabaseLayerParameter(Par, "id", DatabaseLayerDBType.Number, Id)

            Dim SQL As String = "UPDATE calendar SET reminder=0 WHERE id=@id"
            Common.ExecuteSQL(SQL, Par)

        Catch ex As Exception
            Call Message(ex, True)
        End Try
    End Sub


    ''' <summary>
    ''' List item wrapper. Id is copied from the appointment at construction and is the key used for
    ''' duplicate checks in OnReminderAlert and for matching in RemoveSolvedItems.
    ''' </summary>
    Private Class clsAppointment
        Public Appointment As DevExpress.XtraScheduler.Appointment
        Public Id As Long

        Public Sub New(Appointment As DevExpress.XtraScheduler.Appointment)
            Me.Appointment = Appointment
            Me.Id = Appointment.Id
        End Sub

        Public Overrides Function ToString() As String
            ' Line feeds in the subject become semicolons so a multi-line subject fits on one list
            ' row, e.g. "Sastanak" + vbLf + "Soba 2" shows as "Sastanak;Soba 2".
            Return Appointment.Subject.Replace(vbLf, ";")
        End Function

        Public Function StartDate() As DateTime
            Return Appointment.Start
        End Function
    End Class

End Class
