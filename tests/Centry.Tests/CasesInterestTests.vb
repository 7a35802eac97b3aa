Imports System.Globalization
Imports System.Reflection
Imports System.Threading
Imports Centry
Imports Xunit

''' <summary>
''' The interest a case's debt earns: InterestCalculationClass on a rate list and a debt list,
''' InterestClass booking interest and payments into the case's ledger.
''' </summary>
Public Class CasesInterestTests
    Implements IDisposable

    Private ReadOnly culture As CultureInfo = Thread.CurrentThread.CurrentCulture

    Public Sub New()
        ' The ledger filters its dates as d/M/yyyy text, as the program's Croatian locale reads them.
        Thread.CurrentThread.CurrentCulture = New CultureInfo("hr-HR")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Thread.CurrentThread.CurrentCulture = culture
    End Sub

    ''' <summary>interest_body rows: item_date, mark (G yearly, M monthly, D daily), interest_type (J simple, K compound), rate.</summary>
    Private Shared Function Rates(ParamArray rows As Object()()) As DataTable
        Dim t As New DataTable
        t.Columns.Add("item_date", GetType(Date))
        t.Columns.Add("mark")
        t.Columns.Add("interest_type")
        t.Columns.Add("rate", GetType(Decimal))
        t.Columns.Add("counted", GetType(Boolean))
        For Each r In rows
            t.Rows.Add(r(0), r(1), r(2), r(3), False)
        Next
        Return t
    End Function

    Private Shared Function Calculation(rateList As DataTable, dateFrom As Date, dateTo As Date, amount As Decimal) As InterestCalculationClass
        Dim calc As New InterestCalculationClass With {.KamatnaLista = rateList}
        calc.AddKamataStructureRow("7", dateFrom, dateTo, amount, 0, "Glavnica")
        Return calc
    End Function

    <Fact> Public Sub SimpleYearlyRate_IsSplitByCalendarYearAndRateChange()
        Dim calc = Calculation(Rates({#1/1/2019#, "G", "J", 10D}, {#7/1/2020#, "G", "J", 5D}), #12/1/2019#, #12/31/2020#, 1000D)
        Dim rows = calc.GetKamata().Rows
        ' 2019: 31 of 365 days at 10 %; 2020 (366 days): 182 days at 10 %, then 184 days at 5 %.
        Assert.Equal({31, 182, 184}, rows.Cast(Of DataRow).Select(Function(r) CInt(r("days"))).ToArray)
        Assert.Equal({8.49D, 49.73D, 25.14D}, rows.Cast(Of DataRow).Select(Function(r) CDec(r("interest_amount"))).ToArray)
        Assert.Equal(83.36D, calc.GetKamataSum())
    End Sub

    <Fact> Public Sub CompoundMonthlyRate_AddsEachMonthsInterestToThePrincipal()
        Dim calc = Calculation(Rates({#1/1/2021#, "m", "k", 1D}), #1/16/2021#, #3/31/2021#, 1000D)
        Dim rows = calc.GetKamata().Rows.Cast(Of DataRow).ToArray
        ' January counts 16 of 31 days; February and March whole months on the grown principal.
        Assert.Equal({16, 28, 31}, rows.Select(Function(r) CInt(r("days"))).ToArray)
        Assert.Equal({1000D, 1005.16D, 1015.21D}, rows.Select(Function(r) CDec(r("amount"))).ToArray)
        Assert.Equal({5.16D, 10.05D, 10.15D}, rows.Select(Function(r) CDec(r("interest_amount"))).ToArray)
        Assert.Equal("M", rows(0)("mark1"))
    End Sub

    <Fact> Public Sub CompoundDailyRate_BooksOneRowOfOneDayPerDay()
        Dim calc = Calculation(Rates({#1/1/2021#, "D", "K", 0.1D}), #3/1/2021#, #3/3/2021#, 1000D)
        Dim rows = calc.GetKamata().Rows.Cast(Of DataRow).ToArray
        ' 0.1 % a day, each day's interest added to the principal before the next day.
        Assert.Equal({1, 1, 1}, rows.Select(Function(r) CInt(r("days"))).ToArray)
        Assert.Equal({1000D, 1001D, 1002D}, rows.Select(Function(r) CDec(r("amount"))).ToArray)
    End Sub

    <Fact> Public Sub NoRateInForceAtTheStart_GivesNoInterest()
        Dim calc = Calculation(Rates({#1/1/2022#, "G", "J", 10D}), #6/1/2021#, #6/30/2022#, 1000D)
        Assert.Equal(0, calc.GetKamata().Rows.Count)
        Assert.Equal(0D, calc.GetKamataSum())
    End Sub

    ''' <summary>
    ''' InterestClass as CalculateInterestForCase leaves it after reading the case (claims, payments,
    ''' rates); the reading itself needs SQL Server, so the tables are handed in and the calculation
    ''' that follows is run.
    ''' </summary>
    Private Shared Function CaseLedger(claim As Decimal, claimDate As Date, payments As Object()(), simulation As Date, locked As Boolean, Optional ByRef reported As Decimal = 0D) As InterestClass
        Dim ic As New InterestClass(simulation) With {.LockedDebt = locked}
        ic.StavkaTable = New DataTable
        With ic.StavkaTable.Columns
            .Add("id", GetType(Integer)) : .Add("transaction_date", GetType(Date)) : .Add("value_date", GetType(Date))
            .Add("interest_date", GetType(Date)) : .Add("interest_is_calculated", GetType(Boolean)) : .Add("amount", GetType(Decimal))
            .Add("name") : .Add("transaction_type") : .Add("document_transaction_id", GetType(Integer))
            .Add("dug_pot", GetType(Integer)) : .Add("position", GetType(Integer))
        End With
        ic.StavkaTable.Rows.Add(11, claimDate, claimDate, claimDate, True, claim, "Račun 1", "G", DBNull.Value, 0, 1)
        ic.UplataTable = New DataTable
        With ic.UplataTable.Columns
            .Add("id", GetType(Integer)) : .Add("payment_date", GetType(Date)) : .Add("person_id", GetType(Integer))
            .Add("amount", GetType(Decimal)) : .Add("active", GetType(Boolean)) : .Add("fake", GetType(Boolean)) : .Add("description")
        End With
        For Each p In payments
            ic.UplataTable.Rows.Add(p(0), p(1), 1, p(2), True, False, "")
        Next
        ic.ObracunKamataTable = New DataTable
        With ic.ObracunKamataTable.Columns
            .Add("id", GetType(Int32)) : .Add("position", GetType(Int32)) : .Add("description") : .Add("date_from", GetType(Date))
            .Add("date_to", GetType(Date)) : .Add("days", GetType(Int32)) : .Add("amount", GetType(Decimal))
            .Add("interest_amount", GetType(Decimal)) : .Add("mark") : .Add("mark1") : .Add("rate", GetType(Decimal))
            .Add("interest_type") : .Add("interest_type1") : .Add("document_transaction_id", GetType(Int32))
        End With
        Dim flags = BindingFlags.Instance Or BindingFlags.NonPublic
        GetType(InterestClass).GetField("InterestBodyTable", flags).SetValue(ic, Rates({#1/1/2019#, "G", "J", 10D}))
        reported = CDec(GetType(InterestClass).GetMethod("CalculateInterest", flags).Invoke(ic, Nothing))
        Return ic
    End Function

    <Fact> Public Sub Payment_ClosesInterestFirst_ThenPrincipal_AndInterestRunsOnTheRestToTheSimulationDate()
        Dim ic = CaseLedger(1000D, #1/1/2020#, {New Object() {1, #7/1/2020#, 500D}}, #12/31/2020#, False)
        ' 1 Jan - 1 Jul: 183 of 366 days on 1000 = 50.00; the payment of 500 closes that interest and
        ' 450 of the principal; 2 Jul - 31 Dec: 183 days on the 550 left = 27.50.
        Assert.Equal(77.5D, ic.GetInterestSum)
        Assert.Equal(500D, ic.GetPaymentSum)
        Assert.Equal(577.5D, ic.GetDebt)
        Assert.Equal(#7/2/2020#, ic.GetMaxObracunDugKamataDatum(#12/1/2020#, 11))
        ' The stand-in payment that carried the interest to the simulation date is gone again.
        Assert.Equal(1, ic.UplataTable.Rows.Count)
    End Sub

    <Fact> Public Sub TheCalculation_ReportsTheInterestItBooked()
        Dim reported As Decimal
        Dim ic = CaseLedger(1000D, #1/1/2020#, {New Object() {1, #7/1/2020#, 500D}}, #12/31/2020#, False, reported)
        Assert.Equal(77.5D, reported)
    End Sub

    <Fact> Public Sub LockedDebt_EarnsNoInterest_AndAnOverpaymentIsBookedAsSuch()
        Dim ic = CaseLedger(300D, #1/1/2020#, {New Object() {1, #3/1/2020#, 200D}, New Object() {2, #4/1/2020#, 150D}}, #12/31/2020#, True)
        Assert.Equal(0D, ic.GetInterestSum)
        ' 300 owed, 350 paid: the principal is closed and 50 stands as overpayment ("P", paid side).
        Assert.Equal(-50D, ic.GetDebt)
        Assert.Equal(50D, ic.GetObracunPotSum("P", Nothing, 0, True))
    End Sub

    <Fact> Public Sub DebtCalculator_ReadsTheCaseFromSqlServer_AndEndsThereWithoutOne()
        Dim saved = mdlVariables.Common
        ' As the login leaves it when SQL Server on this machine cannot be reached.
        mdlVariables.Common = New ObdaBex.Database.DatabaseLayer(ObdaBex.Database.DatabaseLayer.eDatabaseType.SqlServer)
        Try
            Assert.Throws(Of SqlClient.SqlException)(Sub() mdlVariables.Common.Connect("localhost", "centry", "centry", "Centry", "Connect Timeout=1"))
            Using calc As New DebtCalculator With {.OriginalDebt = 1000D}
                ' The case hands its id over, which recalculates: the interest calculation reads the case.
                Assert.Throws(Of SqlClient.SqlException)(Sub() calc.DocumentId = 42)
            End Using
        Finally
            mdlVariables.Common = saved
        End Try
    End Sub

End Class
