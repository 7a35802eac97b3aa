' Computes late-payment interest for one document by replaying its active payments, in date order,
' against its principal debits held in in-memory DataTables. CalculateInterestForCase loads the
' debits into StavkaTable and the payments into UplataTable, builds the empty ObracunKamataTable
' schema, loads the rate rows, and then calls CalculateInterest. For each payment,
' CalculateInterest charges interest on every principal slice still unpaid at that payment's date,
' settles that interest first with ZatvoriKamatuUplatom, and applies the remainder to principal,
' oldest-due first. Each step appends generated rows to StavkaTable through ObracunInsert, and the
' Sum/Table helpers filter those rows, so the order in which rows are inserted changes later
' results.
Imports ObdaBex.Database
Imports System.Data.SqlClient
Imports ObdaBex.Workspace
Imports ObdaBex.Functions
Imports ObdaBex.Database.Types

Public Class InterestClass
    Public Sub New()
    End Sub

    ''' <summary>
    ''' A default Date (year 1) or a missing value falls back to today's date, so the replay always
    ''' has a real cut-off day.
    ''' </summary>
    Public Sub New(ByVal DatumSim As Date)
        If Is_Nothing(DatumSim) OrElse DatumSim.Year <= 1 Then
            DatumSimulacije = Now.Date
        Else
            DatumSimulacije = DatumSim
        End If
    End Sub

#Region " PUBLIC ACCESSORS "
    ''' <summary>
    ''' Cut-off for the replay: interest periods are capped at this date, and any leftover
    ''' overpayment is booked on it.
    ''' </summary>
    Public Property DatumSimulacije As Date

    ''' <summary>
    ''' UplataTable holds the payments, StavkaTable holds the debits plus every generated
    ''' interest/closing row, and ObracunKamataTable holds the per-period interest detail whose
    ''' interest_amount column is summed into the result.
    ''' </summary>
    Public Property UplataTable As System.Data.DataTable = Nothing
    Public Property StavkaTable As System.Data.DataTable = Nothing
    Public Property ObracunKamataTable As System.Data.DataTable = Nothing

    'Povećanje duga do unesenog iznosa , npr do obročnog plana (maksimalni iznos za naplatu uplatom)
    Public Property MaximumPayment As Decimal = 0

    'Popust koji se daje nikako ne treba ulaziti u obračun kamate, ali za nagodbu koja ima ulogu popusta po nagodbi se koristi !!!
    Public Property PaymentDiscount As Decimal?
    ''' <summary>
    ''' Both amount and date must be set, with the amount above 0, before the settlement replaces
    ''' all loaded debits.
    ''' </summary>
    Public Property SettlementAmount As Decimal?
    Public Property SettlementDate As Date? = Nothing

    ''' <summary>
    ''' When set, payments neither close interest nor charge new interest; they only reduce
    ''' principal.
    ''' </summary>
    Public Property LockedDebt As Boolean = False

    Public Property DodumentId As Long?

    Public Property DocumentPersonId As Long?


#End Region ' PUBLIC ACCESSORS

    Private Function IsLockedDebt() As Boolean
        If LockedDebt Then
            Return True
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' True ako je uneseni iznos nagodbe veći od 0 i imamo unesen datum nagodbe
    ''' </summary>
    ''' <returns></returns>
    Private Function IsSettlementAgreed() As Boolean
        If SettlementAmount.HasValue Then
            If SettlementAmount > 0 Then
                If SettlementDate.HasValue Then
                    Return True
                End If
            End If
        End If

        Return False
    End Function

    ''' <summary>
    ''' Turns a percent discount into a multiplier: PaymentDiscount 10 gives 1 - 10/100 = 0.9, so a
    ''' 1000 debit becomes 900.00. A missing, zero or negative discount gives 1.
    ''' </summary>
    Private Function GetPaymentDiscountProduct() As Decimal
        If PaymentDiscount.HasValue Then
            If PaymentDiscount > 0 Then
                ' Pretvori popust u postotak
                Dim discount = PaymentDiscount / 100 ' Pretvori u postotak

                ' Izračunaj umnožak s jedan minus postotak popusta
                Dim product = 1 - discount ' Oduzimanje umjesto množenja
                Return product
            End If
        End If

        Return 1

    End Function

    ''' <summary>
    ''' Removes the synthetic payment row added by MakeFakeUplata. Earlier runs leave rows already
    ''' marked Deleted, so those are skipped.
    ''' </summary>
    Private Sub ClearFakeUplata()
        If UplataTable IsNot Nothing Then
            If UplataTable.Rows.Count > 0 Then
                Dim Row As DataRow = Nothing
                ' Iterates backwards because deleting a row that was added and never accepted
                ' removes it from the collection, which would shift the indexes of the rows still
                ' ahead in a forward loop.
                For i As Integer = UplataTable.Rows.Count - 1 To 0 Step -1
                    Row = UplataTable.Rows(i)
                    If Row.RowState <> DataRowState.Deleted Then
                        If DBNullBool(Row.Item("fake")) Then
                            UplataTable.Rows(i).Delete()
                        End If
                    End If
                Next
            End If
        End If
    End Sub

    ''' <summary>
    ''' Ako ne postoje uplate nakon utvrđenog datuma, tada radimo fake uplatu, kako bi bar jednom prošli kroz sheemu od zasnivanja do danas
    ''' </summary>
    Private Function MakeFakeUplata() As Decimal
        ' Synthetic payment amount, large enough to cover any debt so the replay reaches the
        ' simulation date. CalculateInterest later subtracts it again through PocUplata.
        Dim Uplata As Decimal = 999999999999D

        For Each Row As DataRow In UplataTable.Rows
            If Row.RowState <> DataRowState.Deleted Then
                ' Any real payment on or after the cut-off already carries the replay that far, so
                ' no synthetic row is added and 0 is returned.
                If DatumSimulacije <= Row.Item("payment_date") Then
                    Return 0
                End If
            End If
        Next

        Dim NewUplataRow As DataRow = UplataTable.NewRow
        NewUplataRow.Item("payment_date") = DatumSimulacije
        NewUplataRow.Item("fake") = True
        NewUplataRow.Item("amount") = Uplata
        UplataTable.Rows.Add(NewUplataRow)


        Return Uplata
    End Function
    ''' <summary>
    ''' Entry point: it loads the data for the document, then delegates to CalculateInterest and
    ''' returns the total interest. It returns 0 when the document has no document_person row.
    ''' </summary>
    Public Function CalculateInterestForCase(DocumentId As Long, Optional DocumentPersonId As Long? = Nothing) As Decimal
        ' Ispuni staticke vrijednosti potrebne u nastavku obračuna
        ' -------------------------------------------------------
        Me.DodumentId = DocumentId
        Me.DocumentPersonId = DocumentPersonId
        Dim Sql As String = ""
        Dim NewParameter() As DatabaseLayerParameter = Nothing
        Dim Red As DataRow = Nothing

        ' Without an explicit person, the first document_person row of the document is used. Its
        ' id also selects the interest rate schedule through GetInterestId.
        If Not Me.DocumentPersonId.HasValue Then
            Sql = "SELECT TOP 1 id FROM document_person WHERE document_id = @document_id"
            AddDabaseLayerParameter(NewParameter, "document_id", DatabaseLayerDBType.Number, DocumentId)
            Me.DocumentPersonId = DBNullNothing(Common.GetSingleValue(Sql, NewParameter))
        End If


        If Me.DocumentPersonId Is Nothing Then
            Return 0
        End If



        ' The parameter array is reset because the person lookup above may already have added
        ' document_id, and a second entry would duplicate it.
        NewParameter = Nothing
        AddDabaseLayerParameter(NewParameter, "document_id", DatabaseLayerDBType.Number, DocumentId)

        ' OVDJE DOLAZI DO DOBIJANJA SVIH INFORMACIJA NEOPHODNIH ZA OBRAČUN KAMATE
        Sql = " SELECT id, transaction_date, value_date, interest_date, interest_is_calculated, amount, name, " + _
              "transaction_type, document_transaction_id, dug_pot, position  " + _
              "FROM Document_transaction " + _
              "WHERE dug_pot=0 AND active=1 AND " + _
              "document_id=@document_id"
        ' Only active debit rows (dug_pot=0) are loaded. Credits are produced later by the replay
        ' itself.
        Me.StavkaTable = Common.GetDataTable(Sql, NewParameter)
        For Each Red In Me.StavkaTable.Rows
            ' The discount scales every loaded debit before any interest is computed, so interest
            ' is charged on the reduced amounts.
            Red.Item("amount") = Math.Round(Red.Item("amount") * GetPaymentDiscountProduct(), 2)
        Next

        ' A settlement discards all loaded debits and substitutes one principal row dated on the
        ' settlement date, so interest only runs from that date on the settlement amount.
        If IsSettlementAgreed() Then
            ' Nagodba od stranke, za slijedeće kalkulacije računamo da nemamo glavnice ni kamate
            ' Svi iznosi koji smo imali da bi smo vršili obračun kamate i glavnice više ne postoje
            ' Već uplaćene iznose zadržavamo i dalje zato jer su bitne kod smanjivanja duga na prvo dospjelu uplatu
            StavkaTable.Clear()

            ' A ovdje unesemo samo iznos nagodbe koji je bitan kod obračuna kašnjenja uplata, 
            ' gdje se vrši podmirenje dugova glavnice dospjelim uplatama
            Red = StavkaTable.NewRow
            Red.Item("id") = 0
            Red.Item("transaction_date") = SettlementDate
            Red.Item("value_date") = SettlementDate
            Red.Item("interest_date") = SettlementDate
            Red.Item("interest_is_calculated") = True
            Red.Item("amount") = SettlementAmount
            Red.Item("name") = "Nagodba"
            Red.Item("transaction_type") = "G"
            Red.Item("dug_pot") = 0
            Red.Item("position") = 1
            StavkaTable.Rows.Add(Red)

        End If

        ' The fake column is added as 0 here, which lets the synthetic payment be told apart and
        ' deleted later.
        Sql = " SELECT id, payment_date, person_id, amount, active, CAST(0 AS BIT) AS fake, description " + _
              " FROM Document_payment " + _
              "WHERE active=1 AND " + _
              "document_id=@document_id"
        ' This query reuses the document_id parameter. The array is reset only after this point,
        ' for head_id.
        Me.UplataTable = Common.GetDataTable(Sql, NewParameter)

        ' Schema for the interest detail rows, which are copied from the InterestCalculationClass
        ' output at each charge.
        Me.ObracunKamataTable = New System.Data.DataTable

        With ObracunKamataTable.Columns
            .Add("id", GetType(Int32))
            .Add("position", GetType(Int32))
            .Add("description")
            .Add("date_from", GetType(Date))
            .Add("date_to", GetType(Date))
            .Add("days", GetType(Int32))
            .Add("amount", GetType(Decimal))
            .Add("interest_amount", GetType(Decimal))
            .Add("mark")
            .Add("mark1")
            .Add("rate", GetType(Decimal))
            .Add("interest_type")
            .Add("interest_type1")
            .Add("document_transaction_id", GetType(Int32))
        End With
        ' When no interest head is found, InterestBodyTable keeps its previous value and the
        ' calculator receives that table.
        Me.iInterestHead = GetInterestId(Me.DocumentPersonId)
        If Me.iInterestHead IsNot Nothing Then
            NewParameter = Nothing
            AddDabaseLayerParameter(NewParameter, "head_id", DatabaseLayerDBType.Number, iInterestHead)
            Sql = " SELECT id, item_date, mark, interest_type, rate, counted " +
                  " FROM interest_body " +
                  "WHERE interest_head_id = @head_id " +
                  " ORDER BY item_date ASC"
            Me.InterestBodyTable = Common.GetDataTable(Sql, NewParameter)

        End If


        ' TU POČINJE OBRAČUN KAMATE
        ' -------------------------

        Return CalculateInterest()
    End Function
    ''' <summary>
    ''' Rate schedule rows ordered by item_date, passed to InterestCalculationClass as KamataLista.
    ''' </summary>
    Private InterestBodyTable As DataTable = Nothing
    Private iInterestHead As Long?

    ''' <summary>
    ''' Runs the replay and returns GetInterestSum. If any exception occurs it is passed to Message
    ''' and the function returns the Decimal default, 0.
    ''' </summary>
    Private Function CalculateInterest() As Decimal
        Try
            ' Clear Old interest calculations
            If ObracunKamataTable IsNot Nothing Then
                ' Clears the detail rows of a previous run so that GetInterestSum counts only this
                ' run.
                For i As Integer = ObracunKamataTable.Rows.Count - 1 To 0 Step -1
                    ObracunKamataTable.Rows(i).Delete()
                Next
            End If

            Dim Red As DataRow = Nothing

            If StavkaTable IsNot Nothing Then
                For i As Integer = StavkaTable.Rows.Count - 1 To 0 Step -1
                    Red = StavkaTable.Rows(i)
                    '' DODANI SU TROŠKOVI U OBRAČUN KAMATE
                    '' DODANO SU PARAMETRI U IF IZRAZ
                    If Red.RowState <> DataRowState.Deleted AndAlso (DBNullStr(Red.Item("transaction_type")) = "K" OrElse DBNullStr(Red.Item("transaction_type")) = "G" AndAlso DBNullLong(Red.Item("dug_pot")) = 1 OrElse DBNullStr(Red.Item("transaction_type")) = "P" AndAlso DBNullLong(Red.Item("dug_pot")) = 1) Then
                        StavkaTable.Rows(i).Delete()
                    End If
                Next
                ' Delete all previous interests and fakeUplata from previous calculations
                ClearFakeUplata()
            End If

            ' DEKLARACIJA MODULA ZA KAMATE
            Dim Posao As InterestCalculationClass = New InterestCalculationClass
            ' DEKLARACIJA VARIJABLI
            Dim PocUplata As Decimal
            Dim Uplata As Decimal = 0
            Dim DatumUplate As Date = Nothing
            Dim Pozicija As Integer = 0
            Dim zUplata As Decimal = 0
            Dim fUplata As Decimal = 0
            Dim obrGL As DataTable = Nothing
            Dim KamataIznos As Decimal = 0
            Dim KamataSum As Decimal = 0
            Dim lockedDebIteration As Boolean = False
            Dim kamataOpis As String = ""
            Dim uplataOpis As String = ""

            ' PocUplata is either 0 or the synthetic amount. It is subtracted from the final
            ' remainder to detect a real overpayment.
            PocUplata = MakeFakeUplata()

            ' SPECIFIC FOR PERSON
            ' ------------------------
            Dim personFilter() As String = New String(0) {}
            ' personFilter holds a single empty string, so the inner loop below runs exactly once
            ' per payment with IdPerson = 0.
            Dim IdPerson As Integer = 0

            ' Payments are processed in ascending date order. The synthetic row carries the
            ' cut-off date, so it comes last unless a real payment shares that date.
            For Each r As DataRow In UplataTable.Select("", "payment_date ASC")
                If r.RowState <> DataRowState.Deleted Then
                    ' Money left over from the previous payment is carried forward and added to
                    ' this one.
                    Uplata = r.Item("amount") + Uplata
                    DatumUplate = CDate(r.Item("payment_date"))
                    lockedDebIteration = DBNullBool(r.Item("fake"))

                    For Each eID As String In personFilter
                        If eID <> "" Then
                            IdPerson = CInt(eID)
                        Else
                            IdPerson = 0
                        End If

                        If Uplata = 0 Then
                            Exit For
                        End If

                        ' The synthetic payment never closes interest in this first step, and
                        ' neither does a locked debt. Interest already charged at earlier dates is
                        ' settled before any new charge.
                        If Not lockedDebIteration AndAlso Not IsLockedDebt() Then

                            Uplata = ZatvoriKamatuUplatom("K", Uplata, DatumUplate, Pozicija, uplataOpis, IdPerson)
                        End If

                        If (Uplata > 0) Then
                            Dim zObrGL As Decimal = 0D

                            ' GETOBRACUNDUGSUM po zapisanom datumu uplate ! ! ! 
                            ' OVDE SE RAČUNA MAKSIMALAN IZNOS GLAVNICE koja može da se preplati na datum 
                            zObrGL = GetObracunDugSum("G", DatumUplate, IdPerson, True)

                            ' GETOBRACUNPOTSUM po zapisanom datumu uplate  ! ! !
                            ' OVDE SE RAČUNA SUMA UPLATA KOJE SU ZATVARALE GLAVNICU
                            fUplata = GetObracunPotSum("G", DatumUplate, IdPerson, True)

                            ' Principal due up to this date exceeds the principal already closed,
                            ' so some slices are still unpaid and accrue interest up to this
                            ' payment date.
                            If (zObrGL > fUplata) Then
                                If Not LockedDebt Then
                                    Dim pocKamata As Date = Nothing
                                    zUplata = 0
                                    ' Debit rows are returned ordered by value_date then
                                    ' interest_date, which gives the first-due-first allocation
                                    ' below.
                                    obrGL = GetObracunDugTable("G", DatumUplate, IdPerson, True)

                                    If (obrGL IsNot Nothing) Then
                                        ' * IZDVAJANJE KOMADA NASTALOG PROIZVODA PO PRVOJ DOSPJELOJ UPLATI
                                        '	- IDEMO OD VEKTORA velicine-nastalog dug po prvim dospelim uplatama
                                        For Each r1 As DataRow In obrGL.Rows
                                            ' zUplata is the running total of due principal and
                                            ' fUplata the total already paid. For rows 100 and 200
                                            ' with 150 paid: the first row gives 100, which is not
                                            ' above 150; the second gives 300 > 150, so the unpaid
                                            ' slice is 300 - 150 = 150.
                                            If (zUplata + r1.Item("amount") > fUplata) Then
                                                ' *  IZBOR ZAJEDNICKOG DELA PROIZVODA (IZMEDJU GLAVNICE I PRVE NAREDNE UPLATE)
                                                zUplata = zUplata + r1.Item("amount")
                                                ' Here KamataIznos is the unpaid principal slice on
                                                ' which interest accrues, not an interest amount.
                                                ' fUplata is then advanced so that the next row's
                                                ' slice is measured on its own.
                                                KamataIznos = zUplata - fUplata
                                                fUplata = fUplata + KamataIznos

                                                Pozicija += 1
                                                If DBNullBool(r1.Item("interest_is_calculated")) AndAlso Not IsLockedDebt() Then

                                                    ' Interest starts the day after the last interest
                                                    ' charged for this principal row, or, if none was
                                                    ' charged, at the row's own interest or transaction
                                                    ' date.
                                                    pocKamata = GetMaxObracunDugKamataDatum(DatumUplate, r1.Item("id"))
                                                    ' This reassigns DatumUplate for the rest of this
                                                    ' iteration, so the later closings are also dated at
                                                    ' the cut-off.
                                                    If (DatumUplate > DatumSimulacije) Then
                                                        DatumUplate = DatumSimulacije
                                                    End If

                                                    ' The calculator is cleared and given one structure
                                                    ' row per slice, so GetKamataSum covers only this
                                                    ' principal slice and period.
                                                    Posao.KamatnaLista = InterestBodyTable
                                                    Posao.ClearKamataStructure()
                                                    Posao.AddKamataStructureRow(r1.Item("id"), pocKamata, DatumUplate, KamataIznos, 0, DBNullStr(r1.Item("name")), 0)

                                                    KamataSum = Posao.GetKamataSum()

                                                    If KamataSum > 0 Then
                                                        Pozicija += 1
                                                        kamataOpis = "Kamata na " & DBNullStr(r1.Item("name")) & " iznosa " & Format(KamataIznos, "n2") & " za razdoblje " & Format(pocKamata, "dd.MM.yyyy") & " do " & Format(DatumUplate, "dd.MM.yyyy")
                                                        ' Books the interest as a K debit linked to the
                                                        ' principal row id. ZatvoriKamatuUplatom and
                                                        ' GetMaxObracunDugKamataDatum later find it through
                                                        ' that link.
                                                        ObracunInsert(r1.Item("id"), "K", 0, DatumUplate, KamataSum, kamataOpis, , , , Pozicija, IdPerson)

                                                        ' The period breakdown of this charge is appended to
                                                        ' ObracunKamataTable. The sum of these rows is the
                                                        ' value the method returns.
                                                        Dim dtKamata As DataTable = Posao.GetKamata()
                                                        Dim drKamata As DataRow = Nothing
                                                        For Each rKamata As DataRow In dtKamata.Rows
                                                            drKamata = ObracunKamataTable.NewRow
                                                            drKamata.Item("description") = rKamata.Item("description")
                                                            drKamata.Item("date_from") = rKamata.Item("date_from")
                                                            drKamata.Item("date_to") = rKamata.Item("date_to")
                                                            drKamata.Item("days") = rKamata.Item("days")
                                                            drKamata.Item("amount") = rKamata.Item("amount")
                                                            drKamata.Item("interest_amount") = rKamata.Item("interest_amount")
                                                            drKamata.Item("mark") = Trim(rKamata.Item("mark"))
                                                            drKamata.Item("mark1") = Trim(rKamata.Item("mark1"))
                                                            drKamata.Item("rate") = rKamata.Item("rate")
                                                            drKamata.Item("interest_type") = Trim(rKamata.Item("interest_type"))
                                                            drKamata.Item("interest_type1") = Trim(rKamata.Item("interest_type1"))
                                                            drKamata.Item("position") = rKamata.Item("position")
                                                            drKamata.Item("document_transaction_id") = rKamata.Item("id")
                                                            ObracunKamataTable.Rows.Add(drKamata)
                                                        Next
                                                    End If
                                                End If
                                            Else
                                                zUplata = zUplata + r1.Item("amount")
                                            End If
                                        Next
                                    End If

                                    ' The newly charged interest is closed again from the same
                                    ' payment, before principal. The synthetic payment skips this
                                    ' step, so interest up to the cut-off stays open.
                                    If Not lockedDebIteration Then

                                        Uplata = ZatvoriKamatuUplatom("K", Uplata, DatumUplate, Pozicija, uplataOpis, IdPerson)
                                    End If
                                End If
                            End If

                            ' The remainder closes principal. The synthetic payment closes
                            ' nothing, so its amount stays in Uplata for the overpayment check.
                            If (Uplata > 0) AndAlso Not lockedDebIteration Then
                                Dim zObrGL1 As Decimal = 0D

                                zObrGL1 = GetObracunDugSum("G", DatumUplate, IdPerson, True)
                                fUplata = GetObracunPotSum("G", DatumUplate, IdPerson, True)

                                If (zObrGL1 > fUplata) Then
                                    '	- IDEMO OD VEKTORA velicine-nastalog dug po prvim dospelim uplatama
                                    zUplata = 0
                                    obrGL = GetObracunDugTable("G", DatumUplate, IdPerson, True)

                                    If (obrGL IsNot Nothing) Then

                                        'COMPLETE AMMOUNT OF DEBT

                                        ' * IZDVAJANJE KOMADA NASTALOG PROIZVODA PO PRVOJ DOSPJELOJ UPLATI
                                        '	- IDEMO OD VEKTORA velicine-nastalog dug po prvim dospelim uplatama
                                        For Each r1 As DataRow In obrGL.Rows
                                            ' This uses the same first-due slicing as above, but
                                            ' each slice is capped by what is left of the payment:
                                            ' with a slice of 150 and 100 remaining, 100 is booked
                                            ' and the remainder reaches 0.
                                            If (zUplata + r1.Item("amount") > fUplata AndAlso Uplata > 0D) Then
                                                ' *  IZBOR ZAJEDNICKOG DELA PROIZVODA (IZMEDJU GLAVNICE I PRVE NAREDNE UPLATE)
                                                zUplata = zUplata + r1.Item("amount")
                                                If (zUplata - fUplata) >= Uplata Then
                                                    KamataIznos = Uplata
                                                Else
                                                    KamataIznos = zUplata - fUplata
                                                End If
                                                fUplata = fUplata + KamataIznos

                                                Pozicija += 1
                                                '*   ZATVARANJE GLAVNICE UPLATOM
                                                ObracunInsert(r1.Item("id"), "G", 1, DatumUplate, KamataIznos, DBNullStr(r1.Item("name")), , , , Pozicija, IdPerson)

                                                Uplata = Uplata - KamataIznos
                                            Else
                                                zUplata = zUplata + r1.Item("amount")
                                            End If

                                            ' Once the payment is used up, the later principal
                                            ' rows stay open for the next payment.
                                            If Uplata <= 0 Then Exit For
                                        Next
                                    End If


                                End If
                            End If

                        End If

                    Next
                End If
            Next


            '*	4. PREPLATA
            If Uplata - PocUplata > 0 Then
                ' Only the part above the synthetic amount is a real overpayment. It is booked as
                ' a P credit on the cut-off date.
                Uplata = Uplata - PocUplata
                ObracunInsert(0, "P", 1, DatumSimulacije, Uplata, "Preplata", , , , Pozicija, 0)
                Uplata = 0
            End If

            ' The synthetic payment is removed, so UplataTable holds only loaded payments after
            ' the run.
            ClearFakeUplata()

            Return GetInterestSum()

        Catch ex As Exception
            Message(ex, True)
        End Try
    End Function

    ''' <summary>
    ''' Sums the non-deleted payment amounts of the table passed in.
    ''' </summary>
    Private Function GetSumUplata(ByVal UplataTable As System.Data.DataTable) As Decimal
        GetSumUplata = 0
        For Each xRow As DataRow In UplataTable.Rows
            If xRow.RowState <> DataRowState.Deleted Then
                GetSumUplata = GetSumUplata + xRow.Item("amount")
            End If
        Next
    End Function

    ''' <summary>
    ''' Applies the payment to outstanding rows of type Vrsta that are due by DatumUplate, first due
    ''' first, adding a credit row for each amount applied. Returns the unused remainder. Pozicija
    ''' is ByRef so that position numbers keep rising across callers.
    ''' </summary>
    Public Function ZatvoriKamatuUplatom(ByVal Vrsta As String, ByVal Uplata As Decimal, ByVal DatumUplate As Date, ByRef Pozicija As Integer, ByVal UplataOpis As String, ByVal ZatvaranjeID As Integer) As Decimal
        ZatvoriKamatuUplatom = Uplata

        If ZatvoriKamatuUplatom > 0 Then
            ' ****************************************************************************
            ' *	3. ZATVARANJE KAMATE   -   ZATVARANJE KAMATE SA KASNIM UPLATAMA 
            ' ****************************************************************************
            Dim zObrGL As Decimal = GetObracunDugSum(Vrsta, DatumUplate, ZatvaranjeID, True)

            ' When nothing matches the date filter, both sums fall back to all rows of that type,
            ' so the due comparison does not depend on the date.
            Dim fObrGL As Decimal = GetObracunPotSum(Vrsta, DatumUplate, ZatvaranjeID, True)

            Dim KamataIznos As Decimal = 0D
            Dim zUplata As Decimal = 0D
            Dim obrGL As DataTable = Nothing
            If (zObrGL > fObrGL) Then
                ' *	3.3 IZDVAJANJE KOMADA NASTALOG PROIZVODA PO PRVOJ DOSPJELOJ UPLATI ( na velièinu nastalog proizvoda )
                '	- IDEMO OD VEKTORA velicine-nastalog dug po prvim dospelim uplatama
                zUplata = 0
                ' This always reads K debits, whatever Vrsta is, while the sums above use Vrsta.
                ' Every caller passes "K".
                obrGL = GetObracunDugTable("K", DatumUplate, ZatvaranjeID, True)

                If (obrGL IsNot Nothing) Then
                    For Each r1 As DataRow In obrGL.Rows
                        ' The credit is linked to the interest row's document_transaction_id,
                        ' which is the principal id, not the interest row's own id.
                        If (zUplata + r1.Item("amount") > fObrGL AndAlso ZatvoriKamatuUplatom > 0D) Then
                            ' *  IZBOR ZAJEDNICKOG DELA PROIZVODA (IZMEDJU GLAVNICE I PRVE NAREDNE UPLATE)
                            zUplata = zUplata + r1.Item("amount")
                            If (zUplata - fObrGL) >= ZatvoriKamatuUplatom Then
                                KamataIznos = ZatvoriKamatuUplatom
                            Else
                                KamataIznos = zUplata - fObrGL
                            End If
                            fObrGL = fObrGL + KamataIznos
                            ' The position counter is increased before each insert, so generated
                            ' rows are numbered in the order they were booked.
                            Pozicija += 1
                            ' *  ZATVARANJE KAMATE UPLATOM
                            ObracunInsert(r1.Item("document_transaction_id"), Vrsta, 1, DatumUplate, KamataIznos, UplataOpis, , , , Pozicija, ZatvaranjeID)

                            ' The function's return variable doubles as the running remainder of
                            ' the payment.
                            ZatvoriKamatuUplatom = ZatvoriKamatuUplatom - KamataIznos
                        Else
                            zUplata = zUplata + r1.Item("amount")
                        End If

                        If ZatvoriKamatuUplatom <= 0 Then Exit For

                    Next
                End If
            End If
        End If
    End Function


    ''' <summary>
    ''' Appends one generated row to StavkaTable and returns it. DatumOd, Glavnica and BrojRacuna
    ''' are not written. ZatvaranjeID is not stored, and a negative ParentID leaves
    ''' document_transaction_id empty.
    ''' </summary>
    Public Function ObracunInsert(ByVal ParentID As Int32, ByVal Vrsta As String, ByVal DugPot As Integer, ByVal Datum As Date, ByVal Iznos As Decimal, ByVal Opis As String, Optional ByVal DatumOd As Date = Nothing, Optional ByVal Glavnica As Decimal = 0, Optional ByVal BrojRacuna As String = "", Optional ByVal Poz As Integer = 0, Optional ByVal ZatvaranjeID As Integer = 0) As DataRow
        ObracunInsert = StavkaTable.NewRow

        ' Callers use 0 for rows without a parent, such as the overpayment row, and 0 is still
        ' stored.
        If ParentID >= 0 Then
            ObracunInsert.Item("document_transaction_id") = ParentID
        End If

        ObracunInsert.Item("transaction_type") = Vrsta
        ObracunInsert.Item("transaction_date") = Datum
        ObracunInsert.Item("value_date") = Datum
        ObracunInsert.Item("interest_date") = Datum

        ObracunInsert.Item("dug_pot") = DugPot
        ObracunInsert.Item("interest_date") = Datum

        ObracunInsert.Item("amount") = Iznos
        ObracunInsert.Item("name") = Opis
        ObracunInsert.Item("position") = Poz
        StavkaTable.Rows.Add(ObracunInsert)
    End Function

    ''' <summary>
    ''' dug_pot 0 selects debits (amounts owed). GetObracunPotSum uses 1 for the credits that closed
    ''' them.
    ''' </summary>
    Public Function GetObracunDugSum(ByVal Vrsta As String, ByVal DatumUplate As Date?, ByVal ZatvaranjeID As Integer, _
                                     ByVal UseZatvaranje As Boolean) As Decimal
        Return GetObracunSum(Vrsta, 0, DatumUplate, ZatvaranjeID, UseZatvaranje)
    End Function

    Public Function GetObracunPotSum(ByVal Vrsta As String, ByVal DatumUplate As Date?, ByVal ZatvaranjeID As Integer, _
                                     ByVal UseZatvaranje As Boolean) As Decimal
        Return GetObracunSum(Vrsta, 1, DatumUplate, ZatvaranjeID, UseZatvaranje)
    End Function

    ''' <summary>
    ''' Sums amount over StavkaTable rows matching type, side and interest_date up to the given
    ''' date.
    ''' </summary>
    Public Function GetObracunSum(ByVal Vrsta As String, ByVal DugPot As Integer, ByVal DatumUplate As Date?, ByVal ZatvaranjeID As Integer, _
                                  ByVal UseZatvaranje As Boolean) As Decimal

        ' A missing date becomes today plus 100 years, so every row passes the date condition.
        If Not DatumUplate.HasValue Then
            DatumUplate = Date.Now.Date.AddYears(100)

        End If
        Dim Filter As String
        Dim dr As DataRow

        ' vraca glavnicu
        GetObracunSum = 0
        Filter = CreateObracunFilter(Vrsta, DugPot, DatumUplate.Value, ZatvaranjeID, UseZatvaranje)

        ' If no row is due by the date, the date condition is dropped and every row of that type
        ' and side is summed.
        If StavkaTable.Select(Filter).Length <= 0 Then
            Filter = CreateObracunFilter(Vrsta, DugPot, DatumUplate.Value, ZatvaranjeID, UseZatvaranje, True)
        End If

        For Each dr In StavkaTable.Select(Filter)
            If dr.RowState <> DataRowState.Deleted Then
                GetObracunSum = GetObracunSum + CDec(dr.Item("amount"))
            End If
        Next
    End Function

    ''' <summary>
    ''' The filter uses only side, type and date. ZatvaranjeID and UseZatvaranje do not change it.
    ''' </summary>
    Public Function CreateObracunFilter(ByVal Vrsta As String, ByVal DugPot As Integer, ByVal DatumUplate As Date, ByVal ZatvaranjeID As Integer, ByVal UseZatvaranje As Boolean, Optional IgnoreDate As Boolean = False) As String
        Dim Filter As String = "dug_pot=" & DugPot.ToString & " AND transaction_type='" & Vrsta & "'"

        ' IgnoreDate is the fallback used by the callers when the dated filter matches nothing.
        If Not IgnoreDate AndAlso Not Is_Nothing(DatumUplate) Then
            Filter = Filter + " AND interest_date<=" & CreateDateSQL(DatumUplate)
        End If

        Return Filter
    End Function


    Public Function GetObracunDugTable(ByVal Vrsta As String, ByVal DatumUplate As Date, ByVal ZatvaranjeID As Integer, ByVal UseZatvaranje As Boolean) As System.Data.DataTable
        Return GetObracunTable(Vrsta, 0, DatumUplate, ZatvaranjeID, UseZatvaranje)
    End Function

    Public Function GetObracunPotTable(ByVal Vrsta As String, ByVal DatumUplate As Date, ByVal ZatvaranjeID As Integer, ByVal UseZatvaranje As Boolean) As System.Data.DataTable
        Return GetObracunTable(Vrsta, 1, DatumUplate, ZatvaranjeID, UseZatvaranje)
    End Function

    ''' <summary>
    ''' Returns a copy, so the callers can walk the matching rows without seeing rows that later
    ''' ObracunInsert calls add to StavkaTable.
    ''' </summary>
    Public Function GetObracunTable(ByVal Vrsta As String, ByVal DugPot As Integer, ByVal DatumUplate As Date, ByVal ZatvaranjeID As Integer, ByVal UseZatvaranje As Boolean) As System.Data.DataTable
        Dim dr As DataRow
        Dim dt As System.Data.DataTable = StavkaTable.Clone

        ' Only the default view's sort is set here, and Select does not use it. The order of the
        ' copy comes from the sort argument below.
        StavkaTable.DefaultView.Sort = "transaction_date"
        Dim Filter As String = CreateObracunFilter(Vrsta, DugPot, DatumUplate, ZatvaranjeID, UseZatvaranje)

        ' Ako nema redaka kriterij filtra postavi na da kriterij datuma ne vrijedi
        If StavkaTable.Select(Filter).Length <= 0 Then
            Filter = CreateObracunFilter(Vrsta, DugPot, DatumUplate, ZatvaranjeID, UseZatvaranje, True)
        End If

        ' Izvrši filtriranje i import redova u privremenu tabelu
        For Each dr In StavkaTable.Select(Filter, "value_date, interest_date")
            ' Rows keep the value_date, interest_date order of the Select, and the callers rely on
            ' this for first-due allocation.
            If dr.RowState <> DataRowState.Deleted Then
                dt.ImportRow(dr)
            End If
        Next

        dt.DefaultView.Sort = "value_date"
        GetObracunTable = dt
    End Function

    ''' <summary>
    ''' Formats the date as a quoted day/month/year literal for DataTable filter expressions, with
    ''' no leading zeros.
    ''' </summary>
    Private Function CreateDateSQL(ByVal Datum As Date) As String
        Return "'" & Datum.Day.ToString & "/" & Datum.Month.ToString & "/" & Datum.Year.ToString & "'"
    End Function

    ''' <summary>
    ''' Finds the date from which new interest on principal row ParentID starts, looking only at
    ''' rows dated up to DatumUplate.
    ''' </summary>
    Public Function GetMaxObracunDugKamataDatum(ByVal DatumUplate As Date, ByVal ParentID As Integer) As Date
        GetMaxObracunDugKamataDatum = Nothing
        Dim filter As String = ""
        Dim dr As DataRow
        Dim dt As DateTime = Nothing

        ' NE BI SMJELO DA ZAVISI OD SIMULACIJE
        filter = "dug_pot=0 AND transaction_type='K' AND transaction_date <= " + CreateDateSQL(DatumUplate) + " AND " +
             "document_transaction_id = " + ParentID.ToString

        ' Keeps the latest transaction_date among the K debits already charged for this principal.
        For Each dr In StavkaTable.Select(filter)
            If dr.RowState <> DataRowState.Deleted Then
                GetMaxObracunDugKamataDatum = CDate(dr.Item("transaction_date"))
                If Is_Nothing(dt) Then
                    dt = GetMaxObracunDugKamataDatum
                ElseIf dt < GetMaxObracunDugKamataDatum Then
                    dt = GetMaxObracunDugKamataDatum
                End If
            End If
        Next
        ' MAKSIMALAN DATUM OD KAMATE
        If Not Is_Nothing(dt) Then
            ' Interest charged through a day ends on that day, so the next period starts one day
            ' later and no day is counted twice.
            dt = dt.AddDays(1)
        Else
            ' NE BI SMJELO DA ZAVISI OD SIMULACIJE
            filter = "dug_pot=0 AND transaction_type='G' AND transaction_date<=" + CreateDateSQL(DatumUplate) + " AND " + _
                     "id=" + ParentID.ToString
            ' This runs only when no interest has yet been charged for the principal. It then
            ' falls back to the principal row's interest_date, or to its transaction_date if
            ' interest_date is empty.
            For Each dr In StavkaTable.Select(filter)
                If dr.RowState <> DataRowState.Deleted Then
                    ' DATUM OD KOG SE RAČUNA PRVA KAMATA
                    If Not Is_Nothing(dr.Item("interest_date")) Then
                        GetMaxObracunDugKamataDatum = CDate(dr.Item("interest_date"))
                    Else
                        GetMaxObracunDugKamataDatum = CDate(dr.Item("transaction_date"))

                    End If
                    If Is_Nothing(dt) Then
                        dt = GetMaxObracunDugKamataDatum
                    ElseIf dt < GetMaxObracunDugKamataDatum Then
                        dt = GetMaxObracunDugKamataDatum
                    End If
                End If
            Next
        End If
        GetMaxObracunDugKamataDatum = dt
    End Function

    Private Function IsStavkaRowValid(ByVal DatumOd As Object, ByVal DatumDo As Object, ByVal Glavnica As Object) As Boolean
        If TypeOf (DatumOd) Is DBNull OrElse TypeOf (DatumDo) Is DBNull OrElse TypeOf (Glavnica) Is DBNull Then
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Passing no date makes GetObracunSum include every principal debit, with no date limit.
    ''' </summary>
    Public Function GetInitialDebtSum() As Decimal
        GetInitialDebtSum = GetObracunDugSum("G", Nothing, 0, True)
    End Function

    ''' <summary>
    ''' Result of a calculation: the total interest_amount of all non-deleted detail rows. It
    ''' returns 0 before the first run.
    ''' </summary>
    Public Function GetInterestSum() As Decimal
        Dim dblIznos As Decimal

        If ObracunKamataTable Is Nothing Then Return 0

        dblIznos = 0

        For Each xRow As DataRow In ObracunKamataTable.Rows
            If xRow.RowState <> DataRowState.Deleted Then
                dblIznos = dblIznos + xRow.Item("interest_amount")
            End If
        Next

        GetInterestSum = dblIznos
    End Function

    ''' <summary>
    ''' Totals the amounts of the non-deleted payments. It returns 0 when no calculation has built
    ''' ObracunKamataTable.
    ''' </summary>
    Public Function GetPaymentSum() As Decimal
        Dim dblIznos As Decimal

        If ObracunKamataTable Is Nothing Then Return 0

        dblIznos = 0

        For Each xRow As DataRow In UplataTable.Rows
            If xRow.RowState <> DataRowState.Deleted Then
                dblIznos = dblIznos + xRow.Item("amount")
            End If
        Next

        GetPaymentSum = dblIznos
    End Function

    ' Svi slogovi koji nisu izbrisani, pribrajaju se ukupnom dugu ovisno o tipu
    ' Ako je dug (dug_pot=0), dug se povećava, u suprotnom se potraživanje smanjuje, 
    '  dakle imamo formulu 1-2*dug_pot  koja daje +1 za dug i -1 za potraživanje
    Public Function GetDebt() As Decimal
        Dim dblIznos As Decimal = 0

        If StavkaTable Is Nothing Then
            Return 0
        End If

        For Each xRow As DataRow In StavkaTable.Rows
            If xRow.RowState <> DataRowState.Deleted Then
                ' For debits of 1000 and 200 and credits of 700, this gives 1000 + 200 - 700 =
                ' 500.
                dblIznos += ((1 - 2 * xRow.Item("dug_pot")) * xRow.Item("amount"))
            End If
        Next

        Return dblIznos
    End Function

End Class
