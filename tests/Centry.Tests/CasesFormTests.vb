Imports System.Globalization
Imports System.IO
Imports System.Threading
Imports Centry
Imports Xunit

''' <summary>
''' The rules the case and work forms apply before anything reaches the database: the annuity
''' (instalment) schedule of a case, the tariff cost line's sums, the work tracking multi entry and
''' files dropped on a case's document controls.
''' </summary>
Public Class CasesFormTests
    Implements IDisposable

    ''' <summary>
    ''' The thread's culture before the test is captured here. xunit builds a fresh instance for
    ''' each test, so each test changes the culture in the constructor and gets it back in Dispose.
    ''' </summary>
    Private ReadOnly culture As CultureInfo = Thread.CurrentThread.CurrentCulture

    Public Sub New()
        ' Every test of the class runs under hr-HR, the locale under which the messages, titles
        ' and decimal entries asserted below are produced and read.
        Thread.CurrentThread.CurrentCulture = New CultureInfo("hr-HR")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Thread.CurrentThread.CurrentCulture = culture
    End Sub

    ''' <summary>
    ''' Controls.Find with True searches nested containers as well. Single throws when the name
    ''' matches no control or more than one, so a renamed or duplicated control fails the test at
    ''' once.
    ''' </summary>
    Private Shared Function Find(Of T As Control)(form As Form, name As String) As T
        Return DirectCast(form.Controls.Find(name, True).Single, T)
    End Function

    ''' <summary>A click as the user's (OnClick raises Click on a shown form).</summary>
    Private Shared Sub Click(button As Button)
        ' OnClick is protected on Button, so reflection with NonPublic is needed to call it from
        ' outside the class.
        GetType(Button).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(button, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Opens the calculator on the debt and fixes the first date at 31 Jan 2024. It lets setUp
    ''' enter a count or an amount, presses the given calculate button and requires the save button
    ''' to be enabled. ToArray copies the rows before Using disposes the form.
    ''' </summary>
    Private Shared Function Schedule(debt As Decimal, setUp As Action(Of Form), button As String) As DocumentPersonAnnuityPrototypeViewModel()
        Using form As New frmDocumentPersonAnnuityCalc With {.Debt = debt}
            form.Show()
            Find(Of DevExpress.XtraEditors.DateEdit)(form, "Datum").EditValue = #1/31/2024#
            setUp(form)
            Click(Find(Of Button)(form, button))
            Assert.True(Find(Of Button)(form, "pb_spremi").Enabled)
            Return form.AnnuityList.ToArray
        End Using
    End Function

    ''' <summary>
    ''' Over 3 instalments, 1000.4 gives 333 for each of the first two, and the last takes 1000.4 -
    ''' 666 = 334.4. Dates count from 31 Jan, not from the previous row: February clamps to the 29th
    ''' (2024 is a leap year), yet March returns to the 31st.
    ''' </summary>
    <Fact> Public Sub Annuity_ByNumberOfInstalments_LastOneTakesTheRest_DatesMonthlyFromTheFirst()
        Dim rows = Schedule(1000.4D, Sub(f) Find(Of DevExpress.XtraEditors.CalcEdit)(f, "BrojRata").EditValue = 3D, "pb_calc_amount")
        Assert.Equal({333D, 333D, 334.4D}, rows.Select(Function(r) r.Amount).ToArray)
        Assert.Equal({#1/31/2024#, #2/29/2024#, #3/31/2024#}, rows.Select(Function(r) r.Date).ToArray)
        Assert.Equal({1, 2, 3}, rows.Select(Function(r) r.Position).ToArray)
    End Sub

    ''' <summary>
    ''' Instalments of 300 on 1000 give four rows, and the fourth is only the 100 still owed.
    ''' </summary>
    <Fact> Public Sub Annuity_ByInstalmentAmount_LastOneIsCappedAtWhatIsOwed()
        Dim rows = Schedule(1000D, Sub(f) Find(Of DevExpress.XtraEditors.CalcEdit)(f, "IznosRate").EditValue = 300D, "pb_calc_number")
        Assert.Equal({300D, 300D, 300D, 100D}, rows.Select(Function(r) r.Amount).ToArray)
    End Sub

    ''' <summary>
    ''' 1000.6 / 7 ≈ 142.94 rounds up to 143; six of those make 858, leaving 142.6 for the seventh.
    ''' 1000 / 10.6 ≈ 94.3 needs 95 rows, the last being 1000 - 94 × 10.6 = 3.6, so the rows sum
    ''' exactly to the debt.
    ''' </summary>
    <Fact> Public Sub Annuity_RowsCoverTheWholeDebt_WhenAFractionRoundsUp()
        Dim rows = Schedule(1000.6D, Sub(f) Find(Of DevExpress.XtraEditors.CalcEdit)(f, "BrojRata").EditValue = 7D, "pb_calc_amount")
        Assert.Equal({143D, 143D, 143D, 143D, 143D, 143D, 142.6D}, rows.Select(Function(r) r.Amount).ToArray)
        rows = Schedule(1000D, Sub(f) Find(Of DevExpress.XtraEditors.CalcEdit)(f, "IznosRate").EditValue = 10.6D, "pb_calc_number")
        Assert.Equal(95, rows.Length)
        Assert.Equal(1000D, rows.Sum(Function(r) r.Amount))
    End Sub

    ''' <summary>
    ''' The form is never shown, yet setting rate, quantity and price is expected to recompute the
    ''' sums: 3 × 10 = 30, 25 % of it is 7.5, and the total is 37.5.
    ''' </summary>
    <Fact> Public Sub Tariff_AmountTaxAndTotal_FollowPriceQuantityAndRate()
        Using form As New frmDocumentTariff
            Find(Of DevExpress.XtraEditors.CalcEdit)(form, "TaxRate").EditValue = 25D
            Find(Of DevExpress.XtraEditors.CalcEdit)(form, "Quantity").EditValue = 3D
            Find(Of DevExpress.XtraEditors.CalcEdit)(form, "Price").EditValue = 10D
            Assert.Equal(30D, Find(Of DevExpress.XtraEditors.CalcEdit)(form, "Amount").Value)
            Assert.Equal(7.5D, Find(Of DevExpress.XtraEditors.CalcEdit)(form, "TaxAmount").Value)
            Assert.Equal(37.5D, Find(Of DevExpress.XtraEditors.CalcEdit)(form, "Total").Value)
        End Using
    End Sub

    ''' <summary>
    ''' With nothing filled in, save must stop on the missing type. Exactly one modal window goes
    ''' through the guard, and DialogResult stays None, which keeps the dialog open.
    ''' </summary>
    <Fact> Public Sub CaseDocumentation_SaveWithoutAType_KeepsTheDialogOpen()
        Using guard As New ModalGuard, form As New frmDocumentDocumentation
            form.Show()
            Click(Find(Of Button)(form, "pb_save"))
            Assert.Single(guard.Shown)
            Assert.Equal(DialogResult.None, form.DialogResult)
        End Using
    End Sub

    ''' <summary>
    ''' WorkDates is Shared and needs no form. All days of Fri 1 to Mon 4 March give 4; working days
    ''' keep only Friday and Monday, and a 10:00 start still yields a midnight date.
    ''' </summary>
    <Fact> Public Sub WorkTrackMultiEntry_TakesEveryDayOfTheRange_OrItsWorkingDays()
        ' Friday 1 March to Monday 4 March 2024.
        Assert.Equal(4, frmWorkTrackMultiEntry.WorkDates(#3/1/2024#, #3/4/2024#, False).Count)
        Assert.Equal({#3/1/2024#, #3/4/2024#}, frmWorkTrackMultiEntry.WorkDates(#3/1/2024 10:00:00 AM#, #3/4/2024#, True).ToArray)
    End Sub

    ''' <summary>
    ''' ValidateEntry returns the message of the first rule that fails, checked in this order: date
    ''' order, chosen employees, at least one working day. It returns an empty string when all pass.
    ''' </summary>
    <Fact> Public Sub WorkTrackMultiEntry_StopsAtTheFirstFaultInTabOrder()
        Using form As New frmWorkTrackMultiEntry
            Dim dateFrom = Find(Of DevExpress.XtraEditors.DateEdit)(form, "date_from")
            Dim dateTo = Find(Of DevExpress.XtraEditors.DateEdit)(form, "date_to")
            dateFrom.EditValue = #3/4/2024#
            dateTo.EditValue = #3/1/2024#
            Assert.Equal("Datum do ne može biti prije datuma od.", form.ValidateEntry)
            dateTo.EditValue = #3/10/2024#
            Assert.Equal("Odaberite djelatnike.", form.ValidateEntry)
            ' A weekend alone holds no working day.
            Find(Of ChooserControl)(form, "chooser_employee").IDArray = New List(Of Long) From {5}
            ' 9 and 10 March 2024 are Saturday and Sunday.
            dateFrom.EditValue = #3/9/2024#
            Assert.Equal("U odabranom razdoblju nema radnih dana.", form.ValidateEntry)
            ' A start on Friday 8 March adds one working day, so every rule passes.
            dateFrom.EditValue = #3/8/2024#
            Assert.Equal("", form.ValidateEntry)
        End Using
    End Sub

    ''' <summary>
    ''' Both drop formats report through the same DroppedByteArrayAvailable event as a name and
    ''' bytes, and got keeps them in arrival order.
    ''' </summary>
    <Fact> Public Sub DroppedFiles_AndAnOutlookVirtualFile_ArriveAsNameAndBytes()
        Dim got As New List(Of String)
        Dim drop As New DragDropProcess(New Panel)
        AddHandler drop.DroppedByteArrayAvailable, Sub(s, name, bytes) got.Add(name & "=" & Text.Encoding.ASCII.GetString(bytes))

        Dim file = Path.Combine(Path.GetTempPath, "centry-drop-" & Guid.NewGuid.ToString("N") & ".txt")
        IO.File.WriteAllText(file, "claim")
        Try
            ' The list holds a file and the temp folder itself; only the file is expected to
            ' arrive, so the folder raises no event.
            Dim files As New DataObject(DataFormats.FileDrop, {file, Path.GetTempPath})
            drop.ProcessDrop(files)
        Finally
            ' The file is deleted only after ProcessDrop returns, so its bytes have to be read
            ' during the drop.
            IO.File.Delete(file)
        End Try

        ' FILEGROUPDESCRIPTORW with one 592-byte descriptor whose name starts at byte 72.
        Dim descriptor(4 + 592 - 1) As Byte
        BitConverter.GetBytes(1).CopyTo(descriptor, 0)
        Text.Encoding.Unicode.GetBytes("Opomena.msg").CopyTo(descriptor, 4 + 72)
        Dim mail As New DataObject
        ' The virtual file comes as two entries, a descriptor that names it and FileContents with
        ' its bytes, with nothing on disk.
        mail.SetData("FileGroupDescriptorW", New MemoryStream(descriptor))
        mail.SetData("FileContents", New MemoryStream(Text.Encoding.ASCII.GetBytes("mail")))
        drop.ProcessDrop(mail)

        Assert.Equal({Path.GetFileName(file) & "=claim", "Opomena.msg=mail"}, got.ToArray)
    End Sub

    ''' <summary>
    ''' The project must be chosen and cases can be ticked. The project is set to 5 before the rows
    ''' arrive, so the rows stand for that project's cases.
    ''' </summary>
    <Fact> Public Sub PersonCases_ClearingTheChosenProject_LeavesNoTicksOfItsCases()
        Using host As New Form, cases As New PersonCaseControl With {.MustChooseProject = True, .CanCheckData = True}
            host.Controls.Add(cases)
            host.Show()
            Dim project = DirectCast(GetPrivate(cases, "Project"), DevExpress.XtraEditors.LookUpEdit)
            project.EditValue = 5L
            ' The chosen project's cases as the list loads them, one of them ticked.
            cases._PersonId = 7
            Dim rows As New DataTable
            rows.Columns.Add("document_id", GetType(Long)) : rows.Columns.Add("column_check_data", GetType(Boolean))
            rows.Rows.Add(11L, True) : rows.Rows.Add(12L, False)
            DirectCast(GetPrivate(cases, "Grid"), DevExpress.XtraGrid.GridControl).DataSource = rows
            Assert.Equal({11L}, cases.GetCheckedCases)

            ' Clearing the project must drop both the tick and the listed cases, so nothing of the
            ' old project can still be acted on.
            project.EditValue = Nothing
            Assert.Equal(0, cases.CheckedCasesCount)
            Assert.Equal(0, cases.GetCaseCount)
        End Using
    End Sub

    ''' <summary>
    ''' The form sits 200 pixels down. After the filter gains a field and the form shrinks by 40,
    ''' the grid must keep a positive height and end inside the client area.
    ''' </summary>
    <Fact> Public Sub ContentList_AwayFromTheTopOfTheScreen_KeepsItsGridInsideTheForm()
        Using form As New frmContentList With {.StartPosition = FormStartPosition.Manual, .Location = New Point(20, 200)}
            form.Show()
            ' A type's field in the filter, as a type change adds it; then the form is resized.
            Find(Of ObdaBex.Workspace.ElreVexFilterControl)(form, "SearchFilter").ElreVexFilterFields.Add(
                New ObdaBex.Workspace.ElreVexFilterField With {.Caption = "Naziv", .FieldName = "text1", .Visible = True, .Width = 200, .LabelWidth = 80,
                    .ColumnType = ObdaBex.Database.Types.DatabaseLayerDBType.String, .FilterType = ObdaBex.Workspace.Enumerators.ElreVexFilterColumnType.Text})
            form.Height -= 40
            Dim grid = Find(Of DevExpress.XtraGrid.GridControl)(form, "gcContent")
            Assert.InRange(grid.Bottom, grid.Top + 1, form.ClientSize.Height)
        End Using
    End Sub

    <Fact> Public Sub Reminders_DueOnTheStorage_AreListedOncePerAppointment_WithFiveMinutesOffered()
        ' Reminders are checked every 50 ms, so the wait loop below sees the alert soon.
        Using storage As New DevExpress.XtraScheduler.SchedulerStorage With {.RemindersCheckInterval = 50}
            Using form As New frmCustomReminderForm(storage)
                ' As frmMain hands the storage's alerts to its reminder window.
                AddHandler storage.ReminderAlert, Sub(s, e) form.OnReminderAlert(e)
                For Each subject In {"Poziv dužniku", "Rok plaćanja"}
                    Dim apt = storage.CreateAppointment(DevExpress.XtraScheduler.AppointmentType.Normal)
                    apt.SetId(CLng(storage.Appointments.Count + 1)) ' calendar ids are bigint
                    apt.Subject = subject
                    ' A start one minute ago makes each reminder due at the first check.
                    apt.Start = Now.AddMinutes(-1)
                    apt.Reminders.Add(apt.CreateNewReminder())
                    storage.Appointments.Add(apt)
                Next
                ' A second reminder of the first appointment falls due in the same alert.
                storage.Appointments(0).Reminders.Add(storage.Appointments(0).CreateNewReminder())

                Dim list = Find(Of DevExpress.XtraEditors.ListBoxControl)(form, "L1")
                Dim until = Now.AddSeconds(5)
                ' The alert comes through the message loop, so DoEvents pumps it. After five
                ' seconds the loop gives up, and the asserts then fail on an empty list.
                While list.Items.Count = 0 AndAlso Now < until
                    Application.DoEvents()
                    Thread.Sleep(20)
                End While
                ' Three reminders fall due, yet each appointment's subject is listed once and the
                ' title counts two.
                Assert.Equal({"Poziv dužniku", "Rok plaćanja"}, list.Items.Cast(Of Object).Select(Function(i) i.ToString).ToArray)
                Assert.Equal("2 podsjetnika", form.Text)
                Assert.Equal("5 minuta", Find(Of DevExpress.XtraEditors.ComboBoxEdit)(form, "Podsjetnik").SelectedItem.ToString)
            End Using
        End Using
    End Sub

End Class
