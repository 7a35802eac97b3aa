' Edits one person's part in a case document through a tabbed control. Host-set feature flags
' decide which pages, panels and child controls are shown or enabled, icons show the person's
' activity and debt lock, and a calculator dialog rewrites the annuity table. The host assigns
' SID, Id, PersonId, ProjectObjectProperty and Annuity. A new Id reloads the ActionCtrl, BC and
' ResultCtrl children, and PersonId together with PersonTabVisible loads PersonCtrl. Field edits,
' lookups, the activity and lock toggles and the annuity dialog all pass through ChangeHappened,
' which raises SomethingChanged with SID so the host can tell which record changed.
Imports ObdaBex.Workspace
Imports DevExpress.Utils.Menu
Imports ObdaBex.Functions

Public Class DocumentPersonEditControl


    ''' <summary>
    ''' Raised with the write-only SID, so the host must assign SID first or it receives an empty
    ''' Guid and cannot match the change to a record.
    ''' </summary>
    Public Event SomethingChanged(SID As System.Guid)
    Public Event PersonEditClicked(SID As System.Guid)
    ''' <summary>
    ''' Passes on FinanceDebtCalculator's interest table unchanged, together with the calculator's
    ''' own sender and event args.
    ''' </summary>
    Public Event InterestChanged(sender As Object, e As System.EventArgs, InterestTable As DataTable)

    Private _SID As Guid
    Private _Id As Long?
    Private _PersonId As Long?
    Private _Active As Boolean = True
    Private _InactivityReasonId As Long?
    Private _LockedDebt As Boolean = False
    Private _InactivityReasonName As String
    Private _Annuity As DataTable
    Private _PersonTabVisible As Boolean


    Private _CaseCount As Integer
    Private _DataCheckRequested As Boolean = False
    ''' <summary>
    ''' Feature flags that drive page visibility and child enabling, and Visibility dereferences
    ''' them, so this must be set before Initialize or before the payment type changes.
    ''' </summary>
    Private _ProjectObjectProperty As ObjectPropertyViewModel

    <System.ComponentModel.Browsable(False)> WriteOnly Property SID As Guid
        Set(value As Guid)
            _SID = value
        End Set
    End Property


    <System.ComponentModel.Browsable(False)> Public Property Id As Long?
        Get
            Return _Id
        End Get
        Set(Value As Long?)
            ' The old value is kept so children reload only on a real change. For example, Nothing
            ' to 5 reloads all three children, 5 to 5 does nothing, and 5 to Nothing skips the
            ' block, leaving the children on id 5.
            Dim OldValue = _Id
            _Id = Value
            If _Id.HasValue Then

                If Not OldValue.HasValue OrElse _Id.Value <> OldValue.Value Then
                    ' Each child gets the id before its initializer runs, since the initializer
                    ' works from that id.
                    Me.ActionCtrl.DocumentPersonId = _Id
                    Me.ActionCtrl.Initialize()

                    Me.BC.DocumentPersonId = _Id
                    Me.BC.Inicijaliziraj()

                    Me.ResultCtrl.DocumentPersonId = _Id
                    Me.ResultCtrl.Initialize()

                End If
            End If
        End Set
    End Property


    <System.ComponentModel.Browsable(False)> Public Property PersonId As Long?
        Get
            Return _PersonId
        End Get
        Set(Value As Long?)
            _PersonId = Value
            ' Together with the PersonTabVisible setter and Initialize, this makes whichever of
            ' PersonId or PersonTabVisible is set last trigger the PersonCtrl load.
            InitializePersonCtrl()
        End Set
    End Property

    <System.ComponentModel.Browsable(False)> Public Property Active As Boolean
        Get
            Return _Active
        End Get
        Set(Value As Boolean)
            ' The icon shows the state, and when inactive the tooltip shows the reason name.
            ' Activating clears only the tooltip and leaves InactivityReasonId as it was.
            _Active = Value
            If (_Active) Then
                Me.pb_active_person.Image = My.Resources.check_16
                Me.pb_active_person.ToolTip = ""
            Else
                Me.pb_active_person.Image = My.Resources.delete_16
                Me.pb_active_person.ToolTip = InactivityReasonName
            End If
           
        End Set
    End Property

    <System.ComponentModel.Browsable(False)> Public Property InactivityReasonId As Long?
        Get
            Return _InactivityReasonId
        End Get
        Set(Value As Long?)
            _InactivityReasonId = Value
        End Set
    End Property

    <System.ComponentModel.Browsable(False)> Public Property LockedDebt As Boolean
        Get
            Return _LockedDebt
        End Get
        Set(Value As Boolean)
            _LockedDebt = Value
            If (_LockedDebt) Then
                Me.pb_locked_debt.Image = My.Resources.lock_32
            Else
                Me.pb_locked_debt.Image = My.Resources.lock_open_32
            End If

        End Set
    End Property

    <System.ComponentModel.Browsable(False)> Public Property InactivityReasonName As String
        Get
            Return _InactivityReasonName
        End Get
        Set(Value As String)
            _InactivityReasonName = Value
            ' The tooltip changes only while inactive, so a name set on an active person shows up
            ' later, when Active turns False.
            If (Not Active) Then
                Me.pb_active_person.ToolTip = _InactivityReasonName
            End If

        End Set
    End Property

    <System.ComponentModel.Browsable(False)> Public Property Annuity As System.Data.DataTable
        Get
            Return _Annuity
        End Get
        Set(Value As System.Data.DataTable)
            _Annuity = Value
        End Set
    End Property

    Public Property PersonTabVisible As Boolean
        Get
            Return _PersonTabVisible
        End Get
        Set(Value As Boolean)
            _PersonTabVisible = Value
            ' Sets the page directly because Visibility also reads this flag, and then tries to
            ' load the person control now that the tab may be shown.
            Me.PagePerson.PageVisible = _PersonTabVisible
            InitializePersonCtrl()
        End Set
    End Property

    <System.ComponentModel.Browsable(False)> Public Property CaseCount As Integer
        Get
            Return _CaseCount
        End Get
        Set(Value As Integer)
            _CaseCount = Value
            ' The cases button is enabled only when the person has more than one case: a count of
            ' 1 leaves it disabled showing "1", and a count of 3 enables it showing "3".
            If _CaseCount > 1 Then
                Me.pb_person_cases.Enabled = True
            Else
                Me.pb_person_cases.Enabled = False
            End If
            Me.pb_person_cases.Text = _CaseCount.ToString
        End Set
    End Property

    Public Property DataCheckRequested As Boolean
        Get
            Return _DataCheckRequested
        End Get
        Set(Value As Boolean)
            _DataCheckRequested = Value
            ' Only True changes the UI, disabling the button and showing a red notice. Assigning
            ' False leaves the button and label as they are.
            If _DataCheckRequested Then
                Me.pb_person_check.Enabled = False
                Me.LabelPersonCheck.Text = "Osoba je u procesu provjere podataka"
                Me.LabelPersonCheck.ForeColor = Color.Red
            End If
        End Set
    End Property


    <System.ComponentModel.Browsable(False)> Public Property ProjectObjectProperty As ObjectPropertyViewModel
        Get
            Return _ProjectObjectProperty
        End Get
        Set(Value As ObjectPropertyViewModel)
            _ProjectObjectProperty = Value


            ' Enables each child control from its own flag, using the same flag names Visibility
            ' uses for the matching pages, then recomputes the page layout.
            Me.Calendar.Enabled = ProjectObjectProperty.IsEnabled("CASE_CALENDAR_DATA")
            Me.BC.Enabled = ProjectObjectProperty.IsEnabled("CASE_FILES")
            Me.CC.Enabled = ProjectObjectProperty.IsEnabled("CASE_COMMUNICATION")
            Me.ResultCtrl.Enabled = ProjectObjectProperty.IsEnabled("CASE_CONTACT_RESULT_DATA")
            Me.ActionCtrl.Enabled = ProjectObjectProperty.IsEnabled("CASE_ACTION_DATA")
            Me.DocumentationCtrl.Enabled = ProjectObjectProperty.IsEnabled("CASE_DOCUMENTATION")

            Visibility()

        End Set
    End Property

    Public Sub Initialize()
        Visibility()
        InitializePersonCtrl()
    End Sub

    Public Sub SetCaption(Text As String)
        Me.PersonNameCaption.Text = Text
    End Sub

    Private Sub PaymentDiscount_ValueChanged(sender As Object, e As EventArgs) Handles PaymentDiscount.ValueChanged, CommissionFee.ValueChanged

    End Sub

    ''' <summary>
    ''' Hides every page first and then reapplies each one from PersonTabVisible or its feature
    ''' flag, so the result depends only on the current flags and not on the earlier layout.
    ''' </summary>
    Private Sub Visibility()
        Me.PagePerson.PageVisible = False
        Me.PageDebt.PageVisible = False
        Me.PageAction.PageVisible = False
        Me.PageContactResult.PageVisible = False
        Me.PageCommunication.PageVisible = False
        Me.PageDocument.PageVisible = False
        Me.PageCalendar.PageVisible = False
        Me.PageDocumentation.PageVisible = False

        Me.PagePerson.PageVisible = Me.PersonTabVisible
        Me.PageDebt.PageVisible = (ProjectObjectProperty.IsEnabled("CASE_FINANCIAL_DATA"))
        Me.PageAction.PageVisible = (ProjectObjectProperty.IsEnabled("CASE_ACTION_DATA"))
        Me.PageContactResult.PageVisible = (ProjectObjectProperty.IsEnabled("CASE_CONTACT_RESULT_DATA"))
        Me.PageCommunication.PageVisible = (ProjectObjectProperty.IsEnabled("CASE_COMMUNICATION"))
        Me.PageDocument.PageVisible = (ProjectObjectProperty.IsEnabled("CASE_FILES"))
        Me.PageCalendar.PageVisible = (ProjectObjectProperty.IsEnabled("CASE_CALENDAR_DATA"))
        Me.PageDocumentation.PageVisible = ProjectObjectProperty.IsEnabled("CASE_DOCUMENTATION")
        Me.PanelDebtSettings.Visible = (ProjectObjectProperty.IsEnabled("CASE_DEBT_SETTINGS"))
        Me.PanelDebtCalculator.Visible = (ProjectObjectProperty.IsEnabled("CASE_FINANCIAL_CALCULATOR"))


        ' The annuity panel shows only for payment type "A". EditValue must be non-null here, or
        ' ToString fails.
        Me.PanelAnnuity.Visible = If(Me.opt_payment_type.EditValue.ToString = "A", True, False)


        ' Counts the annuity rows that are not deleted and takes the amount of the first such row.
        ' For rows [Deleted, 100, 120], Brojac ends at 2 and Iznos at 100, shown as "2" and
        ' "100.00" in the current culture's format.
        Dim Brojac = 0
        Dim Iznos As Decimal = 0
        If Not Annuity Is Nothing Then
            For Each Red As DataRow In Annuity.Rows
                If Red.RowState <> DataRowState.Deleted Then
                    Brojac += 1
                    If Brojac = 1 Then
                        Iznos = CDec(Red.Item("annuity_amount"))
                    End If
                End If
            Next
        End If

        Me.AnnuityRateCount.Text = Format(Brojac, "d0")
        Me.AnnuityRateAmount.Text = Format(Iznos, "n2")
    End Sub

    Private Sub opt_payment_type_SelectedIndexChanged(sender As Object, e As EventArgs) Handles opt_payment_type.SelectedIndexChanged
        ' Recomputes visibility before reporting the change, so the annuity panel follows the new
        ' payment type.
        Visibility()
        ChangeHappened()
    End Sub

    Private Sub pb_person_edit_Click(sender As Object, e As EventArgs) Handles pb_person_edit.Click
        RaiseEvent PersonEditClicked(_SID)
    End Sub

    Private Sub ChangeHappened()
        RaiseEvent SomethingChanged(_SID)
    End Sub

    Private Sub MaximumPayment_EditValueChanged(sender As Object, e As EventArgs) Handles MaximumPayment.EditValueChanged
        ChangeHappened()
    End Sub

    Private Sub SettlementAmount_EditValueChanged(sender As Object, e As EventArgs) Handles SettlementAmount.EditValueChanged
        ChangeHappened()
    End Sub

    Private Sub SettlementDate_EditValueChanged(sender As Object, e As EventArgs) Handles SettlementDate.EditValueChanged
        ChangeHappened()
    End Sub

    Private Sub PaymentDeadline_EditValueChanged(sender As Object, e As EventArgs) Handles PaymentDeadline.EditValueChanged
        ChangeHappened()
    End Sub

    Private Sub Currency_OnIdChanged(sender As Object, e As EventArgs) Handles DebtorPosition.OnIdChanged, Currency.OnIdChanged
        ChangeHappened()
    End Sub


    Private Sub PaymentDiscount_EditValueChanged(sender As Object, e As EventArgs) Handles CommissionFee.EditValueChanged, PaymentDiscount.EditValueChanged
        ChangeHappened()
    End Sub

    Private Sub pb_active_person_Click(sender As Object, e As EventArgs) Handles pb_active_person.Click
        ChangePersonActivity()
    End Sub


    Private Sub ChangePersonActivity()
        ' An active person is deactivated through a reason dialog, and an inactive one is
        ' reactivated after a Yes/No prompt. Cancelling either one exits before ChangeHappened and
        ' the event log, so nothing is reported.
        If (Me.Active) Then
            Dim frm As New frmDocumentPersonDeactivate
            If frm.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' The reason is stored before Active is set to False so the Active setter can put
                ' the reason name in the tooltip.
                Me.InactivityReasonId = frm.InactivityReason.ID
                Me.InactivityReasonName = frm.InactivityReason.Text
                Me.Active = False
            Else
                Exit Sub
            End If
        Else
            If MsgBox("Aktivirati osobu u predmetu?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = vbYes Then
                Me.Active = True
            Else
                Exit Sub
            End If


        End If
        ChangeHappened()

        ' Logs an update for this document person using Id.Value, so Id must already be set when
        ' the icon is clicked.
        CreateEventLog(Centry.mdlEnumerators.DataObjectType.DocumentPerson, Centry.mdlEnumerators.eActionMode.UPDATE, Me.Id.Value, 0, "")
    End Sub

    Private Sub pb_locked_debt_Click(sender As Object, e As EventArgs) Handles pb_locked_debt.Click
        ChangeLockedDebt()
    End Sub


    Private Sub ChangeLockedDebt()


        ' Flips the lock each click. The LockedDebt setter swaps the icon, and the change is then
        ' reported.
        Me.LockedDebt = Not Me.LockedDebt
        ChangeHappened()
    End Sub

    Private Sub pb_annuity_calc_Click(sender As Object, e As EventArgs) Handles pb_annuity_calc.Click
        Dim frm As New frmDocumentPersonAnnuityCalc
        ' The dialog starts from the current debt and from the live annuity rows, read in table
        ' order. This relies on Annuity being assigned.
        frm.Debt = FinanceDebtCalculator.GetDebt
        Dim AnnuityList As New List(Of DocumentPersonAnnuityPrototypeViewModel)
        For Each Red As DataRow In Annuity.Rows
            If Red.RowState <> DataRowState.Deleted Then
                AnnuityList.Add(New DocumentPersonAnnuityPrototypeViewModel(DBNullLong(Red.Item("annuity_position")), DBNullDate(Red.Item("annuity_date")), DBNullDec(Red.Item("annuity_amount"))))
            End If

        Next

        frm.AnnuityList = AnnuityList
        If frm.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            AnnuityList = frm.AnnuityList
            ' Runs backwards because deleting an Added row removes it from the collection. Going
            ' backwards keeps the remaining indexes valid, while loaded rows stay in the table as
            ' Deleted for the later save.
            For Brojac As Integer = Annuity.Rows.Count - 1 To 0 Step -1
                If Annuity.Rows(Brojac).RowState <> DataRowState.Deleted Then
                    Annuity.Rows(Brojac).Delete()
                End If
            Next

            Dim Row1 As DataRow = Nothing
            ' Rebuilds the schedule from the dialog's list, one new row for each prototype,
            ' keeping the position, date and amount it returned.
            For Each Prototype As DocumentPersonAnnuityPrototypeViewModel In AnnuityList
                Row1 = Me.Annuity.NewRow


                Row1.Item("annuity_position") = Prototype.Position
                Row1.Item("annuity_date") = Prototype.Date
                Row1.Item("annuity_amount") = Prototype.Amount

                Annuity.Rows.Add(Row1)
            Next
            ChangeHappened()
            ' Refreshes the annuity count and first-rate labels from the rebuilt rows.
            Visibility()

        End If
    End Sub

    Private Sub pb_person_cases_Click(sender As Object, e As EventArgs) Handles pb_person_cases.Click


        ' Loads the person's case list only when a person is assigned, handing PersonId to
        ' PersonCase before initializing it.
        If PersonId.HasValue Then
            Me.PersonCase.PersonId = Me.PersonId
            Me.PersonCase.Initialize()
        End If

    End Sub

    Private Sub pb_calendar_new_Click(sender As Object, e As EventArgs) Handles pb_calendar_new.Click
        Me.Calendar.AddNewCalendar()
    End Sub


    Private Sub pb_person_check_Click(sender As Object, e As EventArgs) Handles pb_person_check.Click
        Try
            If MsgBox("Označiti osobu za provjeru podataka?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) <> vbYes Then
                Exit Sub
            End If
            ' DataCheckRequested is set only when marking succeeds. Any exception is reported
            ' through Errors.Message instead of being passed up.
            If mdlPerson.MarkPersonForDataCheck(PersonId, True) Then
                DataCheckRequested = True
            End If

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub


    ''' <summary>
    ''' Each send from CommControl (email, SMS or voice) refreshes CC's list so the new message
    ''' appears.
    ''' </summary>
    Private Sub CommControl_EmailSent(sender As Object, e As EventArgs, MailId() As Long) Handles CommControl.EmailSent
        Me.CC.RefreshList()
    End Sub

    Private Sub CommControl_SMSSent(sender As Object, e As EventArgs, ListOfId() As Long) Handles CommControl.SMSSent
        Me.CC.RefreshList()
    End Sub

    Private Sub CommControl_VoiceSent(sender As Object, e As EventArgs, ListOfId() As Long) Handles CommControl.VoiceSent
        Me.CC.RefreshList()
    End Sub

    Private Sub InitializePersonCtrl()
        ' Skips loading in the designer, without a person, or while the person tab is hidden. It
        ' also skips when PersonCtrl already holds the same id, which avoids reloading the same
        ' person.
        If DesignMode Then Exit Sub
        If Not Me.PersonId.HasValue Then Exit Sub
        If Not Me.PersonTabVisible Then Exit Sub
        If Me.PersonCtrl.PersonId.HasValue AndAlso Me.PersonCtrl.PersonId.HasValue AndAlso Me.PersonCtrl.PersonId.Equals(Me.PersonId) Then Exit Sub
        Me.PersonCtrl.PersonId = Me.PersonId
    End Sub

    Private Sub PersonCtrl_DataAdded(sender As Object, e As EventArgs) Handles PersonCtrl.DataAdded
        ' New data from PersonCtrl refreshes CommControl's list.
        Me.CommControl.RefreshList()
    End Sub

    Private Sub SettlementType_OnIdChanged(sender As Object, e As EventArgs) Handles SettlementType.OnIdChanged
        ChangeHappened()
    End Sub

    Private Sub BidRejectionReason_OnIdChanged(sender As Object, e As EventArgs) Handles BidRejectionReason.OnIdChanged
        ChangeHappened()
    End Sub

    Private Sub BidRejectionStrategy_OnIdChanged(sender As Object, e As EventArgs) Handles BidRejectionStrategy.OnIdChanged
        ChangeHappened()
    End Sub

    Private Sub Comment_EditValueChanged(sender As Object, e As EventArgs) Handles Comment.EditValueChanged
        ChangeHappened()
    End Sub

    Private Sub FinanceDebtCalculator_InterestChanged(ByVal sender As System.Object, ByVal e As System.EventArgs, ObracunKamataTable As System.Data.DataTable) Handles FinanceDebtCalculator.InterestChanged
        RaiseEvent InterestChanged(sender, e, ObracunKamataTable)
    End Sub
End Class
