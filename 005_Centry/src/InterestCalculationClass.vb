' Computes interest on the debt rows in DugovnaLista using the dated rates in KamatnaLista, and
' produces a detailed calculation table. GetKamata walks each debt row that has a nonzero amount
' and cuts its date span into calendar-year segments. It cuts each segment again wherever
' KamateZaRazdoblje reports a new rate. Each piece is priced by the rate's type and period mark
' and written out through AddObracun into ObracunKamateTB. Both input tables must be assigned, or
' built with the structure helpers, before GetKamata or GetKamataSum is called.
Imports ObdaBex.Functions

Public Class InterestCalculationClass
    ''' <summary>
    ''' Period marks. PretvoriKamatu maps "G", "M" and "D" to these, and the choice decides whether
    ''' the rate is spread over the year's days, applied per month fraction, or applied per day.
    ''' </summary>
    Private Enum eOznaka
        GODISNJA
        MJESECNA
        DNEVNA
    End Enum
    ''' <summary>
    ''' Interest types. "J" maps to JEDNOSTAVNA, "K" to KOMFORMNA, and any other code to
    ''' PROPORCIONALNA. KOMFORMNA is the only type that adds each computed interest back into the
    ''' principal.
    ''' </summary>
    Private Enum eTip
        JEDNOSTAVNA
        KOMFORMNA
        PROPORCIONALNA
    End Enum
    ''' <summary>
    ''' One rate entry, built from a KamatnaLista row by PretvoriKamatu. A mark other than G, M or D
    ''' leaves Oznaka at its GODISNJA default. Oznaka1 and Tip1 keep the raw uppercased codes so the
    ''' output can show them.
    ''' </summary>
    Private Class Kamata
        Public Datum As Date
        Public Stopa As Decimal
        Public Oznaka As eOznaka = eOznaka.GODISNJA
        Public Tip As eTip = eTip.PROPORCIONALNA
        Public Pripis As Boolean = False
        Public Oznaka1 As String
        Public Tip1 As String
    End Class

    ''' <summary>
    ''' Rate table. The code reads its item_date, rate, counted, mark and interest_type columns, and
    ''' KamateZaRazdoblje sets its DefaultView sort.
    ''' </summary>
    Private _KamatnaLista As DataTable
    Public Property KamatnaLista As DataTable
        Get
            Return _KamatnaLista
        End Get
        Set(ByVal value As DataTable)
            _KamatnaLista = value
        End Set
    End Property
    ''' <summary>
    ''' Debt rows to calculate on. The structure helpers give the table id, date_from, date_to,
    ''' amount, interest_amount, description and dug_pot columns, and GetKamata reads id,
    ''' description, amount, date_from and date_to.
    ''' </summary>
    Private _DugovnaLista As DataTable
    Public Property DugovnaLista As DataTable
        Get
            Return _DugovnaLista
        End Get
        Set(ByVal value As DataTable)
            _DugovnaLista = value
        End Set
    End Property
    ''' <summary>
    ''' Result table, recreated on every GetKamata call. AddObracun writes into it, so it stays
    ''' Nothing until GetKamata has run.
    ''' </summary>
    Private ObracunKamateTB As DataTable = Nothing
    ''' <summary>
    ''' An existing DugovnaLista is reused by removing its rows while keeping whatever columns it
    ''' already has, so a table assigned from outside keeps its own schema. The standard schema is
    ''' built only when no table exists. id and description are added without a type, so they hold
    ''' strings.
    ''' </summary>
    Public Function InitializeKamataStructure() As DataTable
        If DugovnaLista IsNot Nothing Then
            DugovnaLista.Clear()
            Return DugovnaLista
        End If
        DugovnaLista = New DataTable()
        With DugovnaLista
            .Columns.Add("id")
            .Columns.Add("date_from", GetType(Date))
            .Columns.Add("date_to", GetType(Date))
            .Columns.Add("amount", GetType(Decimal))
            .Columns.Add("interest_amount", GetType(Decimal))
            .Columns.Add("description")
            .Columns.Add("dug_pot", GetType(Short))
        End With
        Return DugovnaLista
    End Function
    ''' <summary>
    ''' Creates the debt list first when it is missing. Clearing a freshly built table is harmless,
    ''' so both paths return an empty table that has its columns.
    ''' </summary>
    Public Function ClearKamataStructure() As DataTable
        If DugovnaLista Is Nothing Then
            Call InitializeKamataStructure()
        End If
        DugovnaLista.Clear()
        Return DugovnaLista
    End Function
    ''' <summary>
    ''' Creates the debt table if needed, then hands the values to Functions.AddDataRow in the same
    ''' order as the columns defined in InitializeKamataStructure. That order must be kept if either
    ''' side changes.
    ''' </summary>
    Public Function AddKamataStructureRow(ByVal ID As String, ByVal DatumOd As Date, ByVal DatumDo As Date, ByVal Glavnica As Decimal, ByVal Kamata As Decimal, Optional ByVal Opis As String = "", Optional ByVal DugPot As Integer = 0) As DataRow
        If DugovnaLista Is Nothing Then
            Call InitializeKamataStructure()
        End If
        Return Functions.AddDataRow(DugovnaLista, ID, DatumOd, DatumDo, Glavnica, Kamata, Opis, DugPot)
    End Function
    ''' <summary>
    ''' Reruns the whole calculation on each call and totals interest_amount over every output row.
    ''' Returning Nothing from a Decimal function yields 0, so missing inputs, no output rows and a
    ''' real zero total all look the same to the caller.
    ''' </summary>
    Public Function GetKamataSum() As Decimal
        Dim ObracunKamataSum As DataTable = GetKamata()
        If ObracunKamataSum Is Nothing OrElse ObracunKamataSum.Rows.Count <= 0 Then Return Nothing
        Dim KamataSuma As Decimal = 0
        For Each dr As DataRow In ObracunKamataSum.Rows
            KamataSuma += dr("interest_amount")
        Next
        Return KamataSuma
    End Function
    ''' <summary>
    ''' Returns Nothing when either input table is missing. Each output row is one priced piece, and
    ''' position numbers the rate sub-periods in a running count across all debt rows.
    ''' </summary>
    Public Function GetKamata() As DataTable
        If KamatnaLista Is Nothing OrElse DugovnaLista Is Nothing Then Return Nothing
        ObracunKamateTB = New DataTable()
        With ObracunKamateTB.Columns
            .Add("id", GetType(Integer))
            .Add("position", GetType(Integer))
            .Add("description")
            .Add("date_from", GetType(Date))
            .Add("date_to", GetType(Date))
            .Add("days", GetType(Integer))
            .Add("amount", GetType(Decimal))
            .Add("interest_amount", GetType(Decimal))
            .Add("mark")
            .Add("mark1")
            .Add("rate", GetType(Decimal))
            .Add("interest_type")
            .Add("interest_type1")
        End With
        ' DatumDo carries over between passes of the year loop. At a year boundary the next
        ' segment starts the day after the previous segment's end, which is 31 December of the
        ' prior year.
        Dim Godina = 0
        Dim BrDanaUg = 0
        Dim BrDanaMj As Integer = 0
        Dim DDugovina As Collection = Nothing
        Dim DatumOd As Date = Nothing
        Dim DatumDo As Date = Nothing
        Dim GlavniznosObracuna As Decimal = 0
        Dim Kamata As Decimal = 0
        Dim KamataUkupno As Decimal = 0
        Dim KamataOd As Date = Nothing
        Dim KamataDo As Date = Nothing
        Dim BrojDana As Integer
        Dim DugovnaKamata As Kamata = Nothing
        Dim BrSlogaObracuna As Integer = 0
        Dim DugovnoOpis As String = ""
        Dim DugovnaId As Integer = 0
        ' Kamata and the running total restart for each debt row, but BrSlogaObracuna does not.
        For Each ddr As DataRow In DugovnaLista.Rows
            Kamata = 0
            KamataUkupno = 0
            DugovnoOpis = Functions.DBNullStr(ddr("description"))
            DugovnaId = ddr("id")
            ' Rows with a zero amount produce no output. The principal is reloaded here, so
            ' KOMFORMNA compounding never carries from one debt row to the next.
            If Not ddr("amount") = 0 Then
                GlavniznosObracuna = ddr("amount")
                DatumOd = ddr("date_from")
                Dim GodinaOd = Year(ddr("date_from"))
                Dim GodinaDo = Year(ddr("date_to"))
                ' Makes one segment per calendar year that the debt row touches. Example:
                ' 2023-11-15 to 2024-02-10 gives 2023-11-15..2023-12-31, priced on a 365-day year,
                ' and 2024-01-01..2024-02-10, priced on a 366-day year because 2024 is a leap
                ' year.
                For Godina = GodinaOd To GodinaDo
                    'Step 1
                    If Date.IsLeapYear(Godina) Then
                        BrDanaUg = 366
                    Else
                        BrDanaUg = 365
                    End If
                    If Year(ddr("date_from")) = Godina Then
                        DatumOd = ddr("date_from")
                    Else
                        DatumOd = DatumDo.AddDays(1)
                    End If
                    If Year(ddr("date_to")) = Godina Then
                        DatumDo = ddr("date_to")
                    Else
                        DatumDo = New Date(Godina, 12, 31)
                    End If
                    'Step 2
                    'Liste kamata
                    DDugovina = KamateZaRazdoblje(DatumOd, DatumDo)
                    ' When no rate is dated on or before the segment start, the method returns at
                    ' once with the rows built so far, so the remaining years and all later debt
                    ' rows get no output.
                    If DDugovina Is Nothing Then Return ObracunKamateTB
                    ' Each rate covers from the current DatumOd up to the day before the next
                    ' rate's date, and the last rate runs to the segment end. Example: segment
                    ' 2024-01-01..2024-06-30 with rates dated 2023-07-01 and 2024-04-01 gives
                    ' 2024-01-01..2024-03-31 and 2024-04-01..2024-06-30.
                    For K = 1 To DDugovina.Count
                        BrSlogaObracuna += 1
                        DugovnaKamata = DDugovina.Item(K)
                        If K < DDugovina.Count Then
                            DatumDo = CType(DDugovina.Item(K + 1), Kamata).Datum.AddDays(-1)
                        Else
                            If Year(ddr("date_to")) = Godina Then
                                DatumDo = ddr("date_to")
                            Else
                                DatumDo = New Date(Godina, 12, 31)
                            End If
                        End If
                        Select Case DugovnaKamata.Tip
                            Case eTip.JEDNOSTAVNA
                                Select Case DugovnaKamata.Oznaka
                                    Case eOznaka.GODISNJA
                                        ' Counts days inclusively and divides by the year's day
                                        ' base. Example: 1000 at 5% from 2024-01-01 to 2024-03-31
                                        ' is 91 days, and 0.05 × 91/366 × 1000 = 12.43.
                                        BrojDana = DateDiff(DateInterval.Day, DatumOd, DatumDo) + 1
                                        Kamata = Math.Round(DugovnaKamata.Stopa / 100 * (BrojDana / BrDanaUg) * GlavniznosObracuna, 2)
                                        KamataUkupno += Kamata
                                        Call AddObracun(DugovnaId, BrSlogaObracuna, DugovnoOpis, DatumOd, DatumDo, BrojDana, GlavniznosObracuna, Kamata, DugovnaKamata)
                                    Case eOznaka.MJESECNA
                                        ' Each month the sub-period touches is priced as the rate
                                        ' times the share of that month covered. Every such row
                                        ' carries the whole sub-period's dates, not the month's.
                                        ' Example: 1000 at 1% from 2024-01-15 to 2024-03-10 gives
                                        ' 17/31 → 5.48, 29/29 → 10.00 and 10/31 → 3.23.
                                        For Each dMj As Date In GetMjesecList(DatumOd, DatumDo)
                                            BrDanaMj = Date.DaysInMonth(dMj.Year, dMj.Month)
                                            If DatumOd.Month = dMj.Month AndAlso DatumOd.Year = dMj.Year Then
                                                BrojDana = BrDanaMj - DatumOd.Day + 1
                                            ElseIf DatumDo.Month = dMj.Month AndAlso DatumDo.Year = dMj.Year Then
                                                BrojDana = DatumDo.Day
                                            Else
                                                BrojDana = BrDanaMj
                                            End If
                                            ' Overrides the count when the sub-period sits inside
                                            ' one month; without this, the first-month branch
                                            ' would count through the month's end.
                                            If DatumOd.Year = DatumDo.Year AndAlso DatumOd.Month = DatumDo.Month Then
                                                BrojDana = (DatumDo.Day - DatumOd.Day) + 1
                                            End If
                                            Kamata = Math.Round(DugovnaKamata.Stopa / 100 * (BrojDana / BrDanaMj) * GlavniznosObracuna, 2)
                                            Call AddObracun(DugovnaId, BrSlogaObracuna, DugovnoOpis, DatumOd, DatumDo, BrojDana, GlavniznosObracuna, Kamata, DugovnaKamata)
                                            KamataUkupno += Kamata
                                        Next
                                        DatumOd = DatumDo.AddDays(1)
                                    Case eOznaka.DNEVNA
                                        BrojDana = DateDiff(DateInterval.Day, DatumOd, DatumDo) + 1
                                        ' Applies the rate per day, with no year base. Example:
                                        ' rate 0.05 for 10 days on 1000 gives 0.05/100 × 10 × 1000
                                        ' = 5.00.
                                        Kamata = Math.Round(DugovnaKamata.Stopa / 100 * BrojDana * GlavniznosObracuna, 2)
                                        Call AddObracun(DugovnaId, BrSlogaObracuna, DugovnoOpis, DatumOd, DatumDo, BrojDana, GlavniznosObracuna, Kamata, DugovnaKamata)
                                        KamataUkupno += Kamata
                                        DatumOd = DatumDo.AddDays(1)
                                End Select
                            Case eTip.KOMFORMNA
                                Select Case DugovnaKamata.Oznaka
                                    Case eOznaka.GODISNJA
                                        BrojDana = DateDiff(DateInterval.Day, DatumOd, DatumDo) + 1
                                        ' Applies compound growth over the year fraction. The
                                        ' interest then joins the principal, so later sub-periods
                                        ' and years of the same debt row compound on it. Example:
                                        ' 1000 at 10% for 183 of 366 days gives 1.1^0.5 − 1 ≈
                                        ' 0.0488, so 48.81 and a new principal of 1048.81.
                                        Kamata = Math.Round((((1 + DugovnaKamata.Stopa / 100) ^ (BrojDana / BrDanaUg)) - 1) * GlavniznosObracuna, 2)
                                        Call AddObracun(DugovnaId, BrSlogaObracuna, DugovnoOpis, DatumOd, DatumDo, BrojDana, GlavniznosObracuna, Kamata, DugovnaKamata)
                                        KamataUkupno += Kamata
                                        GlavniznosObracuna += Kamata
                                    Case eOznaka.MJESECNA
                                        ' Uses the same month split as the simple case, but the
                                        ' principal grows after every month, so each later month
                                        ' is priced on the enlarged amount.
                                        For Each dMj As Date In GetMjesecList(DatumOd, DatumDo)
                                            BrDanaMj = Date.DaysInMonth(dMj.Year, dMj.Month)
                                            If DatumOd.Month = dMj.Month AndAlso DatumOd.Year = dMj.Year Then
                                                BrojDana = BrDanaMj - DatumOd.Day + 1
                                            ElseIf DatumDo.Month = dMj.Month AndAlso DatumDo.Year = dMj.Year Then
                                                BrojDana = DatumDo.Day
                                            Else
                                                BrojDana = BrDanaMj
                                            End If
                                            If DatumOd.Year = DatumDo.Year AndAlso DatumOd.Month = DatumDo.Month Then
                                                BrojDana = (DatumDo.Day - DatumOd.Day) + 1
                                            End If
                                            Kamata = Math.Round(DugovnaKamata.Stopa / 100 * (BrojDana / BrDanaMj) * GlavniznosObracuna, 2)
                                            Call AddObracun(DugovnaId, BrSlogaObracuna, DugovnoOpis, DatumOd, DatumDo, BrojDana, GlavniznosObracuna, Kamata, DugovnaKamata)
                                            KamataUkupno += Kamata
                                            GlavniznosObracuna += Kamata
                                        Next
                                        DatumOd = DatumDo.AddDays(1)
                                    Case eOznaka.DNEVNA
                                        BrojDana = DateDiff(DateInterval.Day, DatumOd, DatumDo) + 1
                                        ' Writes one output row per day, each with days = 1 but
                                        ' the whole sub-period's dates. The principal grows every
                                        ' day, so a 30-day sub-period yields 30 rows on rising
                                        ' amounts.
                                        For i As Integer = 1 To BrojDana
                                            Kamata = Math.Round(DugovnaKamata.Stopa / 100 * 1 * GlavniznosObracuna, 2)
                                            Call AddObracun(DugovnaId, BrSlogaObracuna, DugovnoOpis, DatumOd, DatumDo, 1, GlavniznosObracuna, Kamata, DugovnaKamata)
                                            KamataUkupno += Kamata
                                            GlavniznosObracuna += Kamata
                                        Next
                                        DatumOd = DatumDo.AddDays(1)
                                End Select
                            Case eTip.PROPORCIONALNA
                                Select Case DugovnaKamata.Oznaka
                                    Case eOznaka.GODISNJA
                                        BrojDana = DateDiff(DateInterval.Day, DatumOd, DatumDo) + 1
                                        ' Uses the same year formula as KOMFORMNA but leaves the
                                        ' principal unchanged, so each sub-period is priced on the
                                        ' amount loaded for the debt row.
                                        Kamata = Math.Round(((1 + DugovnaKamata.Stopa / 100) ^ (BrojDana / BrDanaUg) - 1) * GlavniznosObracuna, 2)
                                        Call AddObracun(DugovnaId, BrSlogaObracuna, DugovnoOpis, DatumOd, DatumDo, BrojDana, GlavniznosObracuna, Kamata, DugovnaKamata)
                                        KamataUkupno += Kamata
                                    ' The monthly and daily pricing below matches the JEDNOSTAVNA
                                    ' cases exactly.
                                    Case eOznaka.MJESECNA
                                        For Each dMj As Date In GetMjesecList(DatumOd, DatumDo)
                                            BrDanaMj = Date.DaysInMonth(dMj.Year, dMj.Month)
                                            If DatumOd.Month = dMj.Month AndAlso DatumOd.Year = dMj.Year Then
                                                BrojDana = BrDanaMj - DatumOd.Day + 1
                                            ElseIf DatumDo.Month = dMj.Month AndAlso DatumDo.Year = dMj.Year Then
                                                BrojDana = DatumDo.Day
                                            Else
                                                BrojDana = BrDanaMj
                                            End If
                                            If DatumOd.Year = DatumDo.Year AndAlso DatumOd.Month = DatumDo.Month Then
                                                BrojDana = (DatumDo.Day - DatumOd.Day) + 1
                                            End If
                                            Kamata = Math.Round(DugovnaKamata.Stopa / 100 * (BrojDana / BrDanaMj) * GlavniznosObracuna, 2)
                                            Call AddObracun(DugovnaId, BrSlogaObracuna, DugovnoOpis, DatumOd, DatumDo, BrojDana, GlavniznosObracuna, Kamata, DugovnaKamata)
                                            KamataUkupno += Kamata
                                        Next
                                        DatumOd = DatumDo.AddDays(1)
                                    Case eOznaka.DNEVNA
                                        BrojDana = DateDiff(DateInterval.Day, DatumOd, DatumDo) + 1
                                        Kamata = Math.Round(DugovnaKamata.Stopa / 100 * BrojDana * GlavniznosObracuna, 2)
                                        Call AddObracun(DugovnaId, BrSlogaObracuna, DugovnoOpis, DatumOd, DatumDo, BrojDana, GlavniznosObracuna, Kamata, DugovnaKamata)
                                        KamataUkupno += Kamata
                                        DatumOd = DatumDo.AddDays(1)
                                End Select
                        End Select
                        ' Advances the start to the next rate's sub-period. After the last rate,
                        ' DatumOd is left for the year loop to reset.
                        If K < DDugovina.Count Then DatumOd = DatumDo.AddDays(1)
                    Next
                Next
            End If
        Next
        Return ObracunKamateTB
    End Function
    ''' <summary>
    ''' Needs ObracunKamateTB to exist already, as created by GetKamata. mark and interest_type
    ''' receive the enum members, while mark1 and interest_type1 receive the uppercased codes from
    ''' the rate row.
    ''' </summary>
    Private Sub AddObracun(ByVal ID As Integer, ByVal Poz As Integer, ByVal Opis As String, ByVal DatumOd As Date, ByVal DatumDo As Date, ByVal Dana As Integer, ByVal Glavnica As Decimal, ByVal KamataIznos As Decimal, ByVal cKamata As Kamata)
        Dim drKamate As DataRow = ObracunKamateTB.NewRow()
        drKamate("id") = ID
        drKamate("position") = Poz
        drKamate("description") = Opis
        drKamate("date_from") = DatumOd
        drKamate("date_to") = DatumDo
        drKamate("days") = Dana
        drKamate("amount") = Glavnica
        drKamate("interest_amount") = KamataIznos
        drKamate("mark") = cKamata.Oznaka
        drKamate("mark1") = cKamata.Oznaka1
        drKamate("rate") = cKamata.Stopa
        drKamate("interest_type") = cKamata.Tip
        drKamate("interest_type1") = cKamata.Tip1
        ObracunKamateTB.Rows.Add(drKamate)
    End Sub
    ''' <summary>
    ''' Returns the rates governing DatumOd..DatumDo in ascending date order, or Nothing when no
    ''' rate is dated on or before DatumOd. Example: rates dated 2023-01-01, 2023-07-01 and
    ''' 2024-04-01 with 2024-01-01..2024-12-31 give the 2023-07-01 and 2024-04-01 entries.
    ''' </summary>
    Private Function KamateZaRazdoblje(ByVal DatumOd As Date, ByVal DatumDo As Date) As Collection
        Dim DDugovina As New Collection
        ' Sets the starting floor for the search, so a rate dated on or before 1960-01-01 can
        ' never be picked as the starting rate.
        Dim DatumZadnjeKamate As Date = New Date(1960, 1, 1)
        Dim ZadnjaKamata As Kamata = Nothing
        ' The second pass reads this sorted DefaultView. The first pass reads Rows directly, where
        ' order does not matter because it keeps the latest qualifying date; with the strict
        ' comparison, the first row met wins among equal dates.
        KamatnaLista.DefaultView.Sort = "item_date asc"
        For Each kdr As DataRow In KamatnaLista.Rows
            If kdr("item_date") > DatumZadnjeKamate AndAlso kdr("item_date") <= DatumOd Then
                DatumZadnjeKamate = kdr("item_date")
                ZadnjaKamata = PretvoriKamatu(kdr)
            End If
        Next
        If ZadnjaKamata Is Nothing Then Return Nothing
        DDugovina.Add(ZadnjaKamata)
        ' Reading the sorted view adds later rates in ascending date order, which GetKamata relies
        ' on when it ends each sub-period the day before the next entry's date.
        For Each kdrv As DataRowView In KamatnaLista.DefaultView
            Dim kdr As DataRow = kdrv.Row
            If kdr("item_date") > ZadnjaKamata.Datum AndAlso kdr("item_date") <= DatumDo Then
                DDugovina.Add(PretvoriKamatu(kdr))
            End If
        Next
        Return DDugovina
    End Function
    ''' <summary>
    ''' Mark and type codes are compared after UCase, so lowercase codes map the same way.
    ''' </summary>
    Private Function PretvoriKamatu(ByRef KamatnaListaRow As DataRow) As Kamata
        Dim XKamata As New Kamata
        With XKamata
            .Datum = KamatnaListaRow("item_date")
            .Stopa = KamatnaListaRow("rate")
            .Pripis = Functions.DBNullBool(KamatnaListaRow("counted"))
            .Oznaka1 = UCase(KamatnaListaRow("mark"))
            .Tip1 = UCase(KamatnaListaRow("interest_type"))
            ' There is no Case Else, so an unknown mark keeps the GODISNJA default.
            Select Case UCase(KamatnaListaRow("mark"))
                Case "G"
                    .Oznaka = eOznaka.GODISNJA
                Case "M"
                    .Oznaka = eOznaka.MJESECNA
                Case "D"
                    .Oznaka = eOznaka.DNEVNA
            End Select
            Select Case UCase(KamatnaListaRow("interest_type"))
                Case "J"
                    .Tip = eTip.JEDNOSTAVNA
                Case "K"
                    .Tip = eTip.KOMFORMNA
                Case Else
                    .Tip = eTip.PROPORCIONALNA
            End Select
        End With
        Return XKamata
    End Function
    ''' <summary>
    ''' Returns the first day of each month from DatumOd's month through DatumDo's month, crossing
    ''' years. Example: 2023-11-20..2024-02-05 gives 2023-11-01, 2023-12-01, 2024-01-01 and
    ''' 2024-02-01. An end in an earlier month or year gives an empty collection.
    ''' </summary>
    Public Function GetMjesecList(ByVal DatumOd As Date, ByVal DatumDo As Date) As Collection
        Dim M1 As Integer = 0
        Dim M2 As Integer = 0
        Dim Datumi As New Collection
        For Godina = DatumOd.Year To DatumDo.Year
            If DatumOd.Year = Godina Then
                M1 = DatumOd.Month
            Else
                M1 = 1
            End If
            If DatumDo.Year = Godina Then
                M2 = DatumDo.Month
            Else
                M2 = 12
            End If
            For M = M1 To M2
                Datumi.Add(New Date(Godina, M, 1))
            Next
        Next
        Return Datumi
    End Function
End Class
