' Manages the persons linked to one document. Each person gets a navigation bar item and a docked
' editor panel, and its row is kept in a DataTable read from vwDocumentPerson. InitializeControl
' tears down any persons already shown, loads the rows for DocumentId, and builds a view model and
' editor for each row through AttachNewPerson and AddPersonTab. Editor edits come back through
' SomethingChanged into the view model and the matching row, and Save later writes these rows
' together with each person's annuity table. Rows and view models are paired by the SID Guid
' stored in an extra guid column. ProjectObjectProperty, and PaymentList unless StandAlone is set,
' must be assigned before persons are loaded, because adding a tab refreshes its finance
' calculator.
Imports System.ServiceModel.Description
Imports ObdaBex.Database.Types
Imports ObdaBex.Functions.Functions
Imports ObdaBex.Database
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraPivotGrid.ViewInfo
Imports DevExpress.Utils
Imports Centry.Media.Mail

Public Class DocumentPersonControl
    ''' <summary>
    ''' One view model per shown person, in the order the tabs were added; each entry owns its
    ''' DocumentPerson editor, which RemovePerson disposes.
    ''' </summary>
    Public PersonList As New List(Of DocumentPersonPrototypeViewModel)
    ''' <summary>
    ''' Rows of vwDocumentPerson for the current document plus a client-side guid column; deleted
    ''' rows stay in the table as Deleted until Save runs the delete procedure and drops them.
    ''' </summary>
    Dim DocumentPersonTB As DataTable = Nothing
    Dim SelectedPerson As DocumentPersonPrototypeViewModel
    ''' <summary>
    ''' Base SELECT over the view, kept so AddPersonTab can re-read a single newly inserted row with
    ''' the same column set InitializeControl used.
    ''' </summary>
    Dim DocumentPersonSQL As String = ""
    ''' <summary>
    ''' True only while InitializeControl removes the previous persons, so RemovePerson skips the
    ''' DELETE event log for tabs that are merely being cleared.
    ''' </summary>
    Private _ClearingTabs As Boolean = False

    Public Event CommunicationChanged(ByVal sender As Object, ByVal e As CommunicationEventArgs)
    Public Event PersonChanged(sender As Object, e As DocumentPersonEventArgs)
    ''' <summary>
    ''' Relayed unchanged from each person editor through OnInterestChanged.
    ''' </summary>
    Public Event InterestChanged(ByVal sender As Object, ByVal e As System.EventArgs, ByVal InterestTable As DataTable)

    Private _DocumentId As Nullable(Of Long)
    <ComponentModel.Browsable(False)> _
    Public Property DocumentId As Nullable(Of Long)
        Get
            Return _DocumentId
        End Get
        Set(ByVal value As Nullable(Of Long))
            ' The add and delete buttons follow whether a document is set; AddPersonEnabled and
            ' RemovePersonEnabled write the same buttons, so whichever setter runs last decides
            ' their state.
            _DocumentId = value
            Me.pb_person_add.Enabled = _DocumentId.HasValue
            Me.pb_person_delete.Enabled = _DocumentId.HasValue
        End Set
    End Property

    Private _ProjectObjectProperty As ObjectPropertyViewModel
    <ComponentModel.Browsable(False)> _
    Public Property ProjectObjectProperty As ObjectPropertyViewModel
        Get
            Return _ProjectObjectProperty
        End Get
        Set(ByVal value As ObjectPropertyViewModel)
            _ProjectObjectProperty = value
        End Set
    End Property

    Private _OriginalDebt As Decimal = Decimal.Zero
    <ComponentModel.Browsable(False)> _
    Public Property OriginalDebt As Decimal
        Get
            Return _OriginalDebt
        End Get
        Set(ByVal value As Decimal)
            _OriginalDebt = value
            ' Every shown person's calculator is recomputed against the new debt; with no persons
            ' loaded this does nothing.
            UpdateAllCalculators()
        End Set
    End Property

    Private _PaymentList As DataTable = Nothing
    <ComponentModel.Browsable(False)> _
    Public Property PaymentList As DataTable
        Get
            Return _PaymentList
        End Get
        Set(ByVal value As DataTable)
            ' Must hold rows with person_id and active columns unless StandAlone is set, because
            ' GetPersonPaymentList clones and filters this table.
            _PaymentList = value
            UpdateAllCalculators()
        End Set
    End Property

    Private _CommissionFee As Decimal = Decimal.Zero
    <ComponentModel.Browsable(False)> _
    Public Property CommissionFee As Decimal
        Get
            Return _CommissionFee
        End Get
        Set(ByVal value As Decimal)
            ' Used only as the commission_fee of rows inserted by AddPersonTab; existing persons
            ' keep their stored fee.
            _CommissionFee = value
        End Set
    End Property

    Private _MediaMailEnabled As Boolean = True
    Public Property MediaMailEnabled As Boolean
        Get
            Return _MediaMailEnabled
        End Get
        Set(ByVal value As Boolean)
            _MediaMailEnabled = value
            Me.pb_person_email.Enabled = _MediaMailEnabled
        End Set
    End Property

    Private _MediaSMSEnabled As Boolean = True
    Public Property MediaSMSEnabled As Boolean
        Get
            Return _MediaSMSEnabled
        End Get
        Set(ByVal value As Boolean)
            _MediaSMSEnabled = value
            Me.pb_person_sms.Enabled = _MediaSMSEnabled
        End Set
    End Property

    Private _MediaPhoneEnabled As Boolean = True
    Public Property MediaPhoneEnabled As Boolean
        Get
            Return _MediaPhoneEnabled
        End Get
        Set(ByVal value As Boolean)
            _MediaPhoneEnabled = value
            Me.pb_person_call.Enabled = _MediaPhoneEnabled
        End Set
    End Property

    Private _StandAlone As Boolean = False
    Public Property StandAlone As Boolean
        Get
            Return _StandAlone
        End Get
        Set(ByVal value As Boolean)
            ' When True, GetPersonPaymentList reloads the payments for DocumentId from the
            ' database on every calculator refresh instead of using the PaymentList given by the
            ' host.
            _StandAlone = value
        End Set
    End Property

    Private _PersonTabVisible As Boolean = False
    Public Property PersonTabVisible As Boolean
        Get
            Return _PersonTabVisible
        End Get
        Set(ByVal value As Boolean)
            ' Copied to each person editor on every calculator refresh, not at the moment it is
            ' set.
            _PersonTabVisible = value
        End Set
    End Property

    Private _AddPersonEnabled As Boolean = True
    Public Property AddPersonEnabled As Boolean
        Get
            Return _AddPersonEnabled
        End Get
        Set(ByVal value As Boolean)
            _AddPersonEnabled = value
            Me.pb_person_add.Enabled = _AddPersonEnabled
        End Set
    End Property

    Private _RemovePersonEnabled As Boolean = True
    Public Property RemovePersonEnabled As Boolean
        Get
            Return _RemovePersonEnabled
        End Get
        Set(ByVal value As Boolean)
            _RemovePersonEnabled = value
            Me.pb_person_delete.Enabled = _RemovePersonEnabled
        End Set
    End Property

    Private _MenuVisible As Boolean = True
    Public Property MenuVisible As Boolean
        Get
            Return _MenuVisible
        End Get
        Set(ByVal value As Boolean)
            _MenuVisible = value
            Me.MainMenu.Visible = _MenuVisible
        End Set
    End Property

    Public Sub InitializeControl()
        ' Handlers are detached before the tabs are removed, so stale editors and nav items no
        ' longer call back into this control.
        RemoveHandlers()

        Dim strSQL As String, dblparams As DatabaseLayerParameter()

        If PersonList IsNot Nothing AndAlso PersonList.Count > 0 Then
            _ClearingTabs = True
            Try
                ' Runs backwards because RemovePerson removes the entry from PersonList during the
                ' loop.
                For i = PersonList.Count - 1 To 0 Step -1
                    RemovePerson(PersonList(i))
                Next
            Finally
                _ClearingTabs = False
            End Try
        End If
        Me.DocumentPersonSQL = "SELECT id, document_id, person_id, active, inactivity_reason_id, delay_date, payment_grace_period, payment_discount, currency_id, payment_deadline, settlement_amount, settlement_date, maximum_payment, payment_type, annuity_count, commission_fee, locked_debt, debtor_position_id,  name, inactivity_reason_name, case_count, person_data_check_requested, settlement_type_id, bid_rejection_reason_id, bid_rejection_strategy_id, comment  FROM vwDocumentPerson "
        ' The query is built from DocumentPersonSQL, which is assigned just above, so AddPersonTab
        ' only works after this method has run once.
        strSQL = DocumentPersonSQL & " WHERE document_id=@document_id "
        dblparams = Nothing
        ' When no document is set, -1 is passed in place of the id.
        AddDabaseLayerParameter(dblparams, "document_id", DatabaseLayerDBType.Number, If(DocumentId, -1))
        DocumentPersonTB = Common.GetDataTable(strSQL, dblparams)
        ' The guid column exists only on the client; Save excludes it from the update, and
        ' AttachNewPerson fills it with each view model's SID.
        DocumentPersonTB.Columns.Add("guid", GetType(Guid))

        If DocumentPersonTB IsNot Nothing AndAlso DocumentPersonTB.Rows.Count > 0 Then
            For Each row As DataRow In DocumentPersonTB.Rows
                AttachNewPerson(row)
            Next
        End If

        If Me.NC.Items.Count > 0 Then
            ' Selecting the first link makes it the current person for GetSelectedPerson; it does
            ' not by itself make the editor panel visible.
            Me.NC.SelectedLink = Me.NC.Items(0).Links(0)
        End If

        ' Recomputes every loaded person once more now that the whole list exists.
        UpdateAllCalculators()
    End Sub

    Private Function GetAnnuityTable(ByVal DocumentPersonId As Nullable(Of Long)) As DataTable
        Dim dblParams As DatabaseLayerParameter()
        Dim strSQL As String
        strSQL = "SELECT * FROM document_person_annuity WHERE document_person_id=@document_person_id"
        dblParams = Nothing
        ' A missing id becomes 0, which the query simply matches against document_person_id.
        AddDabaseLayerParameter(dblParams, "document_person_id", DatabaseLayerDBType.Number, If(DocumentPersonId, 0))
        Return Common.GetDataTable(strSQL, dblParams)
    End Function


    ''' <summary>
    ''' Returns True as soon as one person has Changed set; removed persons are no longer in
    ''' PersonList, so a pending deletion alone does not count.
    ''' </summary>
    Public Function IsChanged() As Boolean
        For Each DocumentPerson In PersonList
            If DocumentPerson.Changed Then
                Return True
            End If
        Next
        Return False
    End Function

    Public Function Save() As Boolean
        Try
            Dim strSQL As String, DocumentPersonRow As DataRow, dblparams As DatabaseLayerParameter()

            DocumentPersonRow = Nothing
            For Each DocumentPerson In PersonList
                ' The row is looked up by the person's SID; GetDocumentPersonRow skips Deleted
                ' rows, so only rows of persons still shown are found here.
                DocumentPersonRow = GetDocumentPersonRow(DocumentPerson.SID)
                If DocumentPersonRow.RowState <> DataRowState.Deleted Then
                    ' The guid cell was filled with this same SID when the person was attached, so
                    ' this branch copies person_id and document_id onto each live row before it is
                    ' saved.
                    If DocumentPersonRow("guid").Equals(DocumentPerson.SID) Then
                        'documentPersonRow is new
                        DocumentPersonRow.Item("person_id") = DocumentPerson.PersonId
                        DocumentPersonRow.Item("document_id") = DocumentId.Value
                    End If
                    ' Changed is cleared only after the person's data is written. If a step throws,
                    ' any deletions already executed stay done.
                End If
            Next

            dblparams = Nothing
            ' One parameter is created and its value is replaced for each deleted row, so a single
            ' array serves every procedure call.
            AddDabaseLayerParameter(dblparams, "DocumentPersonId", DatabaseLayerDBType.Number, Nothing)
            ' Walks backwards because matched rows are removed from the collection while
            ' iterating.
            For i = DocumentPersonTB.Rows.Count - 1 To 0 Step -1
                If DocumentPersonTB.Rows(i).RowState = DataRowState.Deleted Then
                    ' A Deleted row only exposes its data through the Original version; reading
                    ' the current id would throw.
                    dblparams(0).Value = DBNullLong(DocumentPersonTB.Rows(i).Item("id", DataRowVersion.Original))
                    Common.ExecuteProc("DeleteCasePerson", dblparams)
                    ' The row is taken out of the table after the procedure has removed it, so
                    ' UpdateDataTable below does not try to delete it a second time.
                    DocumentPersonTB.Rows.RemoveAt(i)
                End If
            Next

            ' The listed columns come from the view or exist only on the client, so they are left
            ' out of the write to document_person.
            Common.UpdateDataTable("document_person", DocumentPersonTB, , {"name", "guid", "inactivity_reason_name", "person_data_check_requested", "case_count"})

            For Each DocumentPerson In PersonList
                DocumentPersonRow = GetDocumentPersonRow(DocumentPerson.SID)
                If DocumentPersonRow.RowState <> DataRowState.Deleted Then
                    ' Stamps each annuity row with the saved id of its person row before the
                    ' annuity table is written.
                    FillDataColumnWithValue(DocumentPerson.Annuity, "document_person_id", DocumentPersonRow.Item("id"))
                    Common.UpdateDataTable("document_person_annuity", DocumentPerson.Annuity, , {"guid"})
                    ' Changed is cleared only after both the person row and its annuities were
                    ' written; an exception jumps to the Catch and leaves it set.
                    DocumentPerson.Changed = False
                End If
            Next

            Save = True

        Catch ex As Exception
            ' Any failure is reported and Save returns False, but rows already deleted or updated
            ' stay written.
            Message(ex, True)
            Save = False
        End Try

    End Function

    Public Sub AddPerson()
        AddPersonTab()
    End Sub

    Private Function AttachNewPerson(ByVal row As DataRow) As DocumentPersonPrototypeViewModel
        Dim AnnuityTB As DataTable
        ' The annuity rows are loaded once here and passed by reference into the view model and
        ' then into the editor.
        AnnuityTB = GetAnnuityTable(row.Item("id"))
        Dim DP As DocumentPersonPrototypeViewModel = Me.AddPersonTab(New DocumentPersonPrototypeViewModel() With {.Id = DBNullLong(row.Item("id")),
                                                                                                                  .PersonId = DBNullLong(row.Item("person_id")),
                                                                                                                  .Name = DBNullStr(row.Item("name")),
                                                                                                                  .Active = DBNullBool(row.Item("active")),
                                                                                                                  .InactivityReasonId = DBNullNothing(row.Item("inactivity_reason_id")),
                                                                                                                  .InactivityReasonName = DBNullStr(row.Item("inactivity_reason_name")),
                                                                                                                  .DelayDate = DBNullNothing(row.Item("delay_date")),
                                                                                                                  .PaymentDiscount = DBNullNothing(row.Item("payment_discount")),
                                                                                                                  .CurrencyId = DBNullNothing(row.Item("currency_id")),
                                                                                                                  .PaymentDeadline = DBNullNothing(row.Item("payment_deadline")),
                                                                                                                  .SettlementAmount = DBNullNothing(row.Item("settlement_amount")),
                                                                                                                  .SettlementDate = DBNullNothing(row.Item("settlement_date")),
                                                                                                                  .MaximumPayment = DBNullNothing(row.Item("maximum_payment")),
                                                                                                                  .PaymentType = DBNullNothing(row.Item("payment_type")),
                                                                                                                  .AnnuityCount = DBNullNothing(row.Item("annuity_count")),
                                                                                                                  .CommissionFee = DBNullNothing(row.Item("commission_fee")),
                                                                                                                  .LockedDebt = DBNullNothing(row.Item("locked_debt")),
                                                                                                                  .Annuity = AnnuityTB,
                                                                                                                  .DebtorPositionId = DBNullNothing(row.Item("debtor_position_id")),
                                                                                                                  .CaseCount = DBNullLong(row.Item("case_count")),
                                                                                                                  .DataCheckRequested = DBNullBool(row.Item("person_data_check_requested")),
                                                                                                                  .SettlementTypeId = DBNullNothing(row.Item("settlement_type_id")),
                                                                                                                  .BidRejectionReasonId = DBNullNothing(row.Item("bid_rejection_reason_id")),
                                                                                                                  .BidRejectionStrategyId = DBNullNothing(row.Item("bid_rejection_strategy_id")),
                                                                                                                  .Comment = DBNullStr(row.Item("comment"))})
        ' Writes the view model's SID into the row so Save, RemovePerson and
        ' UpdateDocumentPersonRow can find this row again; the assignment happens after
        ' AddPersonTab has finished building the tab.
        row.Item("guid") = DP.SID

        Return DP
    End Function

    ''' <summary>
    ''' With no argument it asks the user for a person, inserts the link at once and then calls
    ''' itself through AttachNewPerson with the built view model; with an argument it only builds
    ''' the nav item and editor for that view model.
    ''' </summary>
    Private Function AddPersonTab(Optional P As DocumentPersonPrototypeViewModel = Nothing) As DocumentPersonPrototypeViewModel
        Dim PersonId As Nullable(Of Long)
        Dim DP As DocumentPersonPrototypeViewModel
        Dim strSQL As String, dblparams As DatabaseLayerParameter(), document_person_id As Object, dblrow As DataRow
        Dim NI As DevExpress.XtraNavBar.NavBarItem

        If P Is Nothing Then
            ' Returns with no tab when the picker yields no person or the person is already linked
            ' to this document.
            PersonId = GetPerson(True, , , True)
            If Not PersonId.HasValue Then
                Return Nothing
            Else
                ' Compares against PersonList only; persons removed in this session and not yet
                ' saved are gone from the list and can be picked again.
                If IsPersonExist(PersonId) Then
                    ShowMessage("Osoba postoji u predmetu. Nije dozvoljen višestruki unos.")
                    Return Nothing
                End If

                ' The row is inserted right away with defaults (active, unlocked debt, payment
                ' type "O", the control's CommissionFee); OUTPUT into a table variable returns the
                ' new identity through @param_out.
                strSQL = "DECLARE @ids TABLE(id BIGINT) " +
                        "INSERT INTO Document_person (document_id, person_id, active, locked_debt, payment_type, commission_fee) " +
                        " OUTPUT INSERTED.id INTO @ids " +
                        "VALUES (@document_id, @person_id, @active, @locked_debt, @payment_type, @commission_fee) " +
                        "SELECT TOP 1 @param_out=id FROM @ids;"
                dblparams = Nothing
                AddDabaseLayerParameter(dblparams, "document_id", DatabaseLayerDBType.Number, DBFormatNull(DocumentId))
                AddDabaseLayerParameter(dblparams, "person_id", DatabaseLayerDBType.Number, DBFormatNull(PersonId))
                AddDabaseLayerParameter(dblparams, "active", DatabaseLayerDBType.Boolean, True)
                AddDabaseLayerParameter(dblparams, "locked_debt", DatabaseLayerDBType.Boolean, False)
                AddDabaseLayerParameter(dblparams, "payment_type", DatabaseLayerDBType.Char, "O")
                AddDabaseLayerParameter(dblparams, "commission_fee", DatabaseLayerDBType.Number, CommissionFee)
                AddDabaseLayerParameter(dblparams, "param_out", DatabaseLayerDBType.Number, Nothing).Direction = ParameterDirection.Output

                Common.ExecuteSQL(strSQL, dblparams)

                ' A missing output value skips the insert event log; the re-read below then runs
                ' with a null id.
                document_person_id = DBNullNothing(GetDabaseLayerParameterValue(dblparams, "param_out"))
                If document_person_id IsNot Nothing Then
                    CreateEventLog(DataObjectType.DocumentPerson, eActionMode.INSERT, document_person_id)
                End If
                ' Re-reads the new row through the view so computed columns such as name and
                ' case_count are filled.
                strSQL = Me.DocumentPersonSQL & " WHERE id=@id "
                dblparams = Nothing
                AddDabaseLayerParameter(dblparams, "id", DatabaseLayerDBType.Number, IIf(document_person_id Is Nothing, Nothing, document_person_id))
                dblrow = Common.GetDataRow(strSQL, dblparams)
                ' The row is copied into DocumentPersonTB and so ends up in the Added state.
                Dim dr As DataRow = CopyDataRow(dblrow, Me.DocumentPersonTB)
                DP = AttachNewPerson(dr)

                ' Marks the copied row Unchanged after the guid was written; without this Save
                ' would insert it again, although the INSERT above already created it in the
                ' database.
                dr.AcceptChanges()

                Return DP
            End If

        Else
            NI = New DevExpress.XtraNavBar.NavBarItem()
            Me.NC.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {NI})
            Me.GroupPersons.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(NI)})
            ' The Tag holds the view model, which is how link clicks, selection and removal find
            ' the person again.
            NI.Tag = P
            ArrangeNavBarItem(NI, P)
            AddHandler NI.LinkClicked, AddressOf PersonLinkClicked
            ' All editors share MainPanel filled edge to edge, so ShowPersonControl shows one by
            ' hiding the others.
            Me.MainPanel.Controls.Add(P.DocumentPerson)
            P.DocumentPerson.Dock = DockStyle.Fill
            P.DocumentPerson.SID = P.SID
            With P.DocumentPerson
                .Id = P.Id
                .MaximumPayment.EditValue = P.MaximumPayment
                .SettlementAmount.EditValue = P.SettlementAmount
                .SettlementDate.EditValue = P.SettlementDate
                .PaymentDeadline.EditValue = P.PaymentDeadline
                .Currency.ID = P.CurrencyId
                .PaymentDiscount.EditValue = P.PaymentDiscount
                ' An unset payment type is shown as "O", matching the default used for new rows.
                .opt_payment_type.EditValue = If(P.PaymentType, "O")
                .CommissionFee.EditValue = P.CommissionFee
                .Active = P.Active
                .InactivityReasonId = P.InactivityReasonId
                .InactivityReasonName = P.InactivityReasonName
                .LockedDebt = P.LockedDebt
                .Annuity = P.Annuity
                .DebtorPosition.ID = P.DebtorPositionId
                .CaseCount = P.CaseCount
                ' The sub-controls are given the person and document ids before each Initialize
                ' call, so set any new id here before that call.
                .CommControl.PersonId = P.PersonId
                .CommControl.DocumentId = Me.DocumentId
                .CommControl.Initialize()
                .CC.PersonId = P.PersonId
                .CC.DocumentId = DocumentId
                .CC.Initialize()
                .Calendar.DocumentPersonId = P.Id
                .Calendar.Initialize()
                .DocumentationCtrl.DocumentId = DocumentId
                .DocumentationCtrl.Initialize()
                .DataCheckRequested = P.DataCheckRequested
                .SettlementType.ID = P.SettlementTypeId
                .BidRejectionReason.ID = P.BidRejectionReasonId
                .BidRejectionStrategy.ID = P.BidRejectionStrategyId
                .Comment.EditValue = P.Comment
                .ProjectObjectProperty = Me.ProjectObjectProperty
            End With

            P.DocumentPerson.Initialize()
            ' This runs before the person is added to PersonList, so ProjectObjectProperty and the
            ' payment source must already be available.
            UpdateFinanceCalculator(P)

            AddHandler P.DocumentPerson.SomethingChanged, AddressOf SomethingChanged
            AddHandler P.DocumentPerson.PersonEditClicked, AddressOf PersonEditClicked
            AddHandler P.DocumentPerson.InterestChanged, AddressOf OnInterestChanged

            PersonList.Add(P)
            SetPersonCaption(P)

            ' A person whose PersonId is unset gets selected at once; an existing person does not
            ' change the current selection.
            If P.PersonId Is Nothing Then
                SelectPerson(P)
            End If

            Return P
        End If


    End Function

    ''' <summary>
    ''' Inactive persons get a caption with the reason appended, e.g. Name "Debtor" and reason
    ''' "Moved" give "Debtor (Moved)", plus the deleted-person image.
    ''' </summary>
    Private Sub ArrangeNavBarItem(ByVal Item As DevExpress.XtraNavBar.NavBarItem, ByVal P As DocumentPersonPrototypeViewModel)
        If P.Active Then
            Item.Caption = P.Name
            Item.LargeImage = My.Resources.person_48
        Else
            Item.Caption = P.Name + " (" + P.InactivityReasonName + ")"
            Item.LargeImage = My.Resources.person_deleted_32
        End If
    End Sub

    Private Function IsPersonExist(ByVal PersonId As Long) As Boolean
        For Each P In PersonList
            ' A person with no PersonId compares to Nothing, which If treats as False, so such
            ' entries never match.
            If P.PersonId = PersonId Then
                Return True
            End If
        Next

        Return False
    End Function

    ''' <summary>
    ''' Mirrors the handlers added in AddPersonTab; RemoveHandler needs the same method addresses to
    ''' detach them.
    ''' </summary>
    Private Sub RemoveHandlers()
        For Each Item In PersonList
            RemoveHandler Item.DocumentPerson.SomethingChanged, AddressOf SomethingChanged
            RemoveHandler Item.DocumentPerson.PersonEditClicked, AddressOf PersonEditClicked
            RemoveHandler Item.DocumentPerson.InterestChanged, AddressOf OnInterestChanged
        Next
        For Each Item As DevExpress.XtraNavBar.NavBarItem In Me.NC.Items
            RemoveHandler Item.LinkClicked, AddressOf PersonLinkClicked
        Next

    End Sub

    Private Sub PersonLinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs)
        ' The Tag set in AddPersonTab is the view model passed on here.
        ShowPersonControl(e.Link.Item.Tag)
    End Sub

    Private Sub pb_person_add_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_person_add.ItemClick
        AddPersonTab()
    End Sub

    Private Sub pb_person_delete_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_person_delete.ItemClick
        ' Removes whichever person the nav bar currently has selected; with no selection
        ' RemovePerson returns at once.
        RemovePerson(GetSelectedPerson)
    End Sub

    Private Sub RemovePerson(ByVal P As DocumentPersonPrototypeViewModel)
        If P Is Nothing Then Exit Sub
        ' With no rows there is nothing to pair with P, so even its tab stays in place.
        If DocumentPersonTB Is Nothing OrElse DocumentPersonTB.Rows.Count = 0 Then Exit Sub
        Dim DocumentPersonRow As DataRow = Nothing, PersonTab As DevExpress.XtraNavBar.NavBarItem = Nothing
        For r = DocumentPersonTB.Rows.Count - 1 To 0 Step -1
            DocumentPersonRow = DocumentPersonTB.Rows(r)
            If DocumentPersonRow.RowState <> DataRowState.Deleted Then
                ' Only the row whose guid equals P's SID is handled; Exit For stops after the
                ' first match.
                If DocumentPersonRow("guid").Equals(P.SID) Then
                    For i = Me.NC.Items.Count - 1 To 0 Step -1
                        PersonTab = Me.NC.Items(i)
                        If PersonTab.Tag.Equals(P) Then
                            ' Removes the nav item whose Tag is this view model; the loop runs
                            ' backwards because items are removed while iterating.
                            Me.NC.Items.Remove(PersonTab)
                        End If
                    Next
                    If Not _ClearingTabs Then CreateEventLog(DataObjectType.DocumentPerson, eActionMode.DELETE, P.Id)
                    P.DocumentPerson.Dispose()
                    PersonList.Remove(P)
                    ' Delete on a row that is Unchanged leaves it as Deleted for Save to send
                    ' through DeleteCasePerson; rows added by AddPersonTab were accepted, so they
                    ' follow the same path.
                    DocumentPersonRow.Delete()
                    Exit For
                End If
            End If
        Next
    End Sub

    Private Sub ShowPersonControl(ByVal P As DocumentPersonPrototypeViewModel, Optional SelectLinkItem As Boolean = False)
        For Each Item As DevExpress.XtraNavBar.NavBarItem In Me.NC.Items
            ' Item.Tag must be set, as AddPersonTab does; the first matching item becomes the
            ' selected link.
            If Item.Tag.Equals(P) Then
                Me.NC.SelectedLink = Item.Links(0)
                Exit For
            End If
        Next

        For Each Item In PersonList
            ' Every editor is hidden before P's is shown, since all of them fill MainPanel.
            Item.DocumentPerson.Visible = False
        Next
        P.DocumentPerson.Visible = True

        ' SelectedPerson is written here only; GetSelectedPerson reads the nav bar selection
        ' instead.
        SelectedPerson = P
    End Sub

    Private Function GetSelectedPerson() As DocumentPersonPrototypeViewModel
        If Me.NC.SelectedLink Is Nothing Then
            Return Nothing
        Else
            Return Me.NC.SelectedLink.Item.Tag
        End If
    End Function

    ''' <summary>
    ''' Returns the first live row whose guid equals SID, or Nothing when the person's row has been
    ''' deleted or is absent.
    ''' </summary>
    Private Function GetDocumentPersonRow(ByVal SID As Guid) As DataRow
        For Each dblRow As DataRow In Me.DocumentPersonTB.Rows
            If dblRow.RowState <> DataRowState.Deleted Then
                If CType(dblRow("guid"), Guid) = SID Then
                    Return dblRow
                End If
            End If
        Next
        Return Nothing
    End Function

    Private Sub UpdateDocumentPersonRow(ByVal DocumentPerson As DocumentPersonPrototypeViewModel)
        ' Expects a live row for the person; the result is used without a Nothing check.
        Dim DocumentPersonRow As DataRow = GetDocumentPersonRow(DocumentPerson.SID)
        With DocumentPerson
            ' DelayDate and AnnuityCount are not read from the editor in SomethingChanged, so
            ' these two cells get the values loaded when the person was attached.
            DocumentPersonRow.Item("active") = .Active
            DocumentPersonRow.Item("inactivity_reason_id") = DBFormatNull(.InactivityReasonId)
            DocumentPersonRow.Item("delay_date") = DBFormatNull(.DelayDate)
            DocumentPersonRow.Item("payment_discount") = DBFormatNull(.PaymentDiscount)
            DocumentPersonRow.Item("currency_id") = DBFormatNull(.CurrencyId)
            DocumentPersonRow.Item("payment_deadline") = DBFormatNull(.PaymentDeadline)
            DocumentPersonRow.Item("settlement_amount") = DBFormatNull(.SettlementAmount)
            DocumentPersonRow.Item("settlement_date") = DBFormatNull(.SettlementDate)
            DocumentPersonRow.Item("maximum_payment") = DBFormatNull(.MaximumPayment)
            DocumentPersonRow.Item("payment_type") = DBFormatNull(.PaymentType)
            DocumentPersonRow.Item("annuity_count") = DBFormatNull(.AnnuityCount)
            DocumentPersonRow.Item("commission_fee") = DBFormatNull(.CommissionFee)
            DocumentPersonRow.Item("locked_debt") = DBFormatNull(.LockedDebt)
            DocumentPersonRow.Item("debtor_position_id") = DBFormatNull(.DebtorPositionId)
            DocumentPersonRow.Item("settlement_type_id") = DBFormatNull(.SettlementTypeId)
            DocumentPersonRow.Item("bid_rejection_reason_id") = DBFormatNull(.BidRejectionReasonId)
            DocumentPersonRow.Item("bid_rejection_strategy_id") = DBFormatNull(.BidRejectionStrategyId)
            DocumentPersonRow.Item("comment") = DBFormatNull(.Comment)
        End With
    End Sub

    ''' <summary>
    ''' Handles the editor's SomethingChanged event: copies the editor's values into the view model,
    ''' marks it Changed, mirrors them into the table row, then refreshes the calculator and the nav
    ''' item caption.
    ''' </summary>
    Private Sub SomethingChanged(ByVal SID As Guid)
        Dim DP As DocumentPersonPrototypeViewModel
        DP = GetDocumentPersonBySID(SID)
        DP.Changed = True
        With DP.DocumentPerson
            DP.Active = .Active
            DP.InactivityReasonId = .InactivityReasonId
            DP.InactivityReasonName = .InactivityReasonName
            DP.MaximumPayment = .MaximumPayment.Value
            DP.SettlementAmount = .SettlementAmount.Value
            DP.SettlementDate = .SettlementDate.EditValue
            DP.PaymentDeadline = .PaymentDeadline.EditValue
            DP.CurrencyId = .Currency.ID
            DP.PaymentDiscount = .PaymentDiscount.Value
            ' A blank payment type falls back to "O", as when the editor was filled.
            DP.PaymentType = If(.opt_payment_type.EditValue, "O")
            DP.CommissionFee = .CommissionFee.Value
            DP.LockedDebt = .LockedDebt
            DP.Annuity = .Annuity
            DP.DebtorPositionId = .DebtorPosition.ID
            DP.DataCheckRequested = .DataCheckRequested
            DP.SettlementTypeId = .SettlementType.ID
            DP.BidRejectionReasonId = .BidRejectionReason.ID
            DP.BidRejectionStrategyId = .BidRejectionStrategy.ID
            DP.Comment = .Comment.Text
        End With

        ' The row must be updated here, since Save writes DocumentPersonTB and not the view
        ' models.
        UpdateDocumentPersonRow(DP)
        UpdateFinanceCalculator(DP)
        ' The caption and image are redone because Active or the inactivity reason may have
        ' changed.
        ArrangeNavBarItem(GetNavBarItem(DP), DP)
    End Sub

    Private Sub UpdateAllCalculators()
        For Each DP In Me.PersonList
            UpdateFinanceCalculator(DP)
        Next
    End Sub

    Private Sub UpdateFinanceCalculator(ByVal P As DocumentPersonPrototypeViewModel)
        ' The CASE_FINANCIAL_CALCULATOR setting decides both whether the calculator is enabled and
        ' whether it and its label are visible.
        Dim DE As Boolean = Me.ProjectObjectProperty.IsEnabled("CASE_FINANCIAL_CALCULATOR")
        With P.DocumentPerson.FinanceDebtCalculator
            .Enabled = DE
            .MaximumPayment = P.MaximumPayment
            .PaymentDiscount = P.PaymentDiscount
            .SettlementAmount = P.SettlementAmount
            .SettlementDate = P.SettlementDate
            ' Gets the rows of this person, plus the rows with no person, taken from PaymentList.
            .PaymentList = GetPersonPaymentList(P.PersonId)
            .OriginalDebt = Me.OriginalDebt
            ' A missing fee is passed to the calculator as zero.
            .CommissionFee = If(P.CommissionFee, Decimal.Zero)
            .LockedDebt = P.LockedDebt
            .DocumentId = Me.DocumentId
            .Visible = DE
            P.DocumentPerson.lblFinantialCalculator.Visible = DE
            P.DocumentPerson.PersonTabVisible = PersonTabVisible
            P.DocumentPerson.PersonId = P.PersonId
            P.DocumentPerson.Calendar.DocumentPersonId = P.Id
            ' The calendar is given the person's id and re-initialized on every refresh, so each
            ' OriginalDebt or PaymentList assignment reloads every calendar too.
            P.DocumentPerson.Calendar.Initialize()
            ' Recalculate runs last, after every input above has been assigned.
            .Recalculate()
        End With
    End Sub

    Private Function GetPersonPaymentList(PersonId As Long) As DataTable
        Dim PersonPaymentTable As DataTable = Nothing

        If StandAlone Then
            ' FillPaymentList sets the backing field and not PaymentList; going through the setter
            ' would call UpdateAllCalculators, which would come back here and recurse without end.
            FillPaymentList()
        End If

        PersonPaymentTable = PaymentList.Clone()
        For Each row As DataRow In PaymentList.Rows
            ' A payment is kept when it has no person_id or belongs to this person, and only if
            ' active is true; e.g. rows for person 7, for person 9 and with no person, all active,
            ' give two rows for person 7.
            If (TypeOf row.Item("person_id") Is DBNull OrElse row.Item("person_id") = PersonId) AndAlso DBNullBool(row.Item("active")) Then
                PersonPaymentTable.ImportRow(row)
            End If
        Next

        Return PersonPaymentTable
    End Function

    Private Sub FillPaymentList()
        Dim dblParams As DatabaseLayerParameter(), strSQL As String
        '-------------payment-------------------------
        dblParams = Nothing
        ' Needs DocumentId to have a value; .Value throws otherwise.
        AddDabaseLayerParameter(dblParams, "id", DatabaseLayerDBType.Number, Me.DocumentId.Value)
        ' Only active payments are loaded; a null active counts as inactive.
        strSQL = "SELECT * FROM document_payment WHERE document_id=@id AND ISNULL(active,0)=1"
        _PaymentList = Common.GetDataTable(strSQL, dblParams)
    End Sub

    Private Sub PersonEditClicked(ByVal SID As Guid)
        Dim DP As DocumentPersonPrototypeViewModel
        DP = GetDocumentPersonBySID(SID)
        If DP Is Nothing Then Exit Sub
        ' Only when the edit dialog returns OK is the name re-read and shown again in the editor
        ' caption and the nav item.
        If EditPersonModal(DP.PersonId) = DialogResult.OK Then
            DP.Name = DBNullStr(GetPersonValue(DP.PersonId, "name"))
            SetPersonCaption(DP)
            ArrangeNavBarItem(GetNavBarItem(DP), DP)
        End If
    End Sub

    Private Function GetDocumentPersonBySID(ByVal SID As Guid) As DocumentPersonPrototypeViewModel
        For Each P As DocumentPersonPrototypeViewModel In Me.PersonList
            ' SIDs are unique per view model, so the first match is the only one.
            If P.SID.Equals(SID) Then
                Return P
            End If
        Next
        Return Nothing
    End Function

    Private Function GetNavBarItem(ByVal DocumentPerson As DocumentPersonPrototypeViewModel) As DevExpress.XtraNavBar.NavBarItem
        For Each NI As DevExpress.XtraNavBar.NavBarItem In Me.NC.Items
            ' Compares each item's Tag with the view model; returns Nothing if no item carries it.
            If NI.Tag.Equals(DocumentPerson) Then
                Return NI
            End If
        Next
        Return Nothing
    End Function

    Private Sub SetPersonCaption(ByVal DocumentPerson As DocumentPersonPrototypeViewModel)
        If DocumentPerson Is Nothing Then Exit Sub
        DocumentPerson.DocumentPerson.SetCaption(DocumentPerson.Name)
    End Sub

    Private Sub SelectPerson(ByVal P As DocumentPersonPrototypeViewModel)
        For Each NI As DevExpress.XtraNavBar.NavBarItem In Me.NC.Items
            ' Selects the link and shows P's editor for every item tagged with P.
            If NI.Tag.Equals(P) Then
                Me.NC.SelectedLink = NI.Links(0)
                ShowPersonControl(P)
            End If
        Next
    End Sub

    Private Sub pb_person_email_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_person_email.ItemClick

        Dim person As DocumentPersonPrototypeViewModel = Me.GetSelectedPerson
        If person Is Nothing Then Exit Sub
        ' The first number returned is sent on in CommunicationChanged; an empty or missing result
        ' raises nothing.
        Dim numbers As Long() = MailPrepareWithWindow(person.PersonId, Me.DocumentId)

        If numbers IsNot Nothing AndAlso numbers.Length > 0 Then
            RaiseEvent CommunicationChanged(Me, New CommunicationEventArgs(Me.DocumentId, person.PersonId, numbers(0)))
        End If

    End Sub

    Private Sub pb_person_call_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_person_call.ItemClick
    End Sub

    Public Function GetPersonList() As List(Of PersonPrototypeViewModel)
        Dim Result As List(Of PersonPrototypeViewModel)

        Result = New List(Of PersonPrototypeViewModel)

        For Each DP In PersonList
            ' Only the person ids are passed; each name is left empty.
            Result.Add(New PersonPrototypeViewModel(DP.PersonId, ""))
        Next

        Return Result
    End Function

    Private Sub OnInterestChanged(sender As Object, e As System.EventArgs, InterestTable As DataTable)
        RaiseEvent InterestChanged(sender, e, InterestTable)
    End Sub

    Private Sub pb_person_print_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_person_print.ItemClick
        Dim person As DocumentPersonPrototypeViewModel = Me.GetSelectedPerson
        If person Is Nothing Then Exit Sub
        ' The print call gets the document id as a one-element string array, so DocumentId must
        ' have a value here.
        Dim value As String() = GetStringArray({Me.DocumentId.Value.ToString})
        PrintSystem.mdlPrint.DocumentPrint(value, person.Id, True)
    End Sub
End Class
