' Builds a repayment schedule for Debt and shows it in Grid. The user either enters an installment
' count, and the debt is split evenly, or enters an installment amount, and the number of
' installments is derived. Each row falls due one calendar month after the previous one, starting
' from Datum or from today. A successful calculation replaces AnnuityList and enables pb_spremi,
' which closes the form with OK so the caller can read AnnuityList.
Imports DevExpress.Utils

Public Class frmDocumentPersonAnnuityCalc

    Private _Debt As Decimal = 0

    Public Property Debt As Decimal
        Set(value As Decimal)
            _Debt = value
            ' The "n2" format shows two decimals with group separators.
            Iznos.Text = Format(Debt, "n2")
        End Set
        Get
            Return _Debt
        End Get
    End Property

    Public Property AnnuityList As List(Of DocumentPersonAnnuityPrototypeViewModel)
        Set(value As List(Of DocumentPersonAnnuityPrototypeViewModel))
            _AnnuityList = value
            ' Assigning the list rebinds the grid right away.
            SetGridData()
        End Set
        Get
            Return _AnnuityList
        End Get
    End Property

    Private _AnnuityList As List(Of DocumentPersonAnnuityPrototypeViewModel)

    Private Sub SetGridData()
        Grid.DataSource = _AnnuityList
    End Sub

    Private Sub pb_calc_amount_Click(sender As Object, e As EventArgs) Handles pb_calc_amount.Click
        Try
            Dim OLista As List(Of DocumentPersonAnnuityPrototypeViewModel)

            Dim BrojRata As Integer = Convert.ToInt32(Me.BrojRata.Value)
            ' The lower bound also keeps the integer division below from dividing by zero.
            If BrojRata < 1 OrElse BrojRata > 999 Then
                ShowMessage("Neispravno unešen broj rata.", "")
                Return
            End If

            OLista = New List(Of DocumentPersonAnnuityPrototypeViewModel)

            ' CLng rounds Debt to a whole number, and the integer division then drops the
            ' remainder. For example, Debt 1000.50 over 3 rows gives CLng 1000 and 333 per row.
            ' The running total reaches 999, so the last row becomes 334.50.
            Dim amount As Decimal = CLng(Debt) \ BrojRata

            Dim Position As Integer
            Dim RataDatumDospijeca As Date
            Dim IznosPlaceno As Decimal = 0

            Dim BazniDatumDospijeca As Date
            If Not (Datum.EditValue Is Nothing) Then
                BazniDatumDospijeca = Datum.DateTime
            Else
                BazniDatumDospijeca = Now.Date
            End If

            For position = 1 To BrojRata
                IznosPlaceno = IznosPlaceno + amount
                ' DateAdd by months clamps to the end of a shorter month, so a base date of Jan 31
                ' gives Feb 28 or 29.
                RataDatumDospijeca = DateAdd(DateInterval.Month, position - 1, BazniDatumDospijeca)

                ' The last row takes up the difference between the whole amounts and Debt, so the
                ' rows always add up to Debt.
                If (position = BrojRata) Then
                    If (IznosPlaceno <> Debt) Then
                        amount = amount + (Debt - IznosPlaceno)
                    End If
                End If

                OLista.Add(New DocumentPersonAnnuityPrototypeViewModel(position, RataDatumDospijeca, amount))
            Next

            AnnuityList = OLista

            SetGridData()

            pb_spremi.Enabled = True
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub pb_calc_number_Click(sender As Object, e As EventArgs) Handles pb_calc_number.Click
        Try
            Dim OLista As List(Of DocumentPersonAnnuityPrototypeViewModel)

            Dim InstallmentAmount As Decimal = Me.IznosRate.Value
            ' Rejecting amounts below 1 also keeps the division below from dividing by zero.
            If InstallmentAmount < 1 Then
                ShowMessage("Neispravno unešen iznos rate.", "")
                Return
            End If

            ' The count is rounded up when the division leaves a remainder. For example, Debt 1000
            ' at 300 gives 3, then 3×300 < 1000 makes it 4.
            Dim RataCount As Integer = CInt(Math.Floor(Debt / InstallmentAmount))

            If RataCount * InstallmentAmount < Debt Then RataCount += 1
            OLista = New List(Of DocumentPersonAnnuityPrototypeViewModel)

            Dim BazniDatumDospijeca As Date
            If Not (Datum.EditValue Is Nothing) Then
                BazniDatumDospijeca = Datum.DateTime
            Else
                BazniDatumDospijeca = Now.Date
            End If

            Dim RataDatumDospijeca As Date
            Dim PostojeciIznos As Decimal = 0
            Dim IznosRate As Decimal = 0
            For Position = 1 To RataCount
                IznosRate = InstallmentAmount
                RataDatumDospijeca = DateAdd(DateInterval.Month, Position - 1, BazniDatumDospijeca)

                ' The final row is cut down to what remains, so in the example above the fourth
                ' row is 100.
                If PostojeciIznos + IznosRate > Debt Then IznosRate = Debt - PostojeciIznos

                PostojeciIznos = PostojeciIznos + IznosRate
                If IznosRate > 0 Then OLista.Add(New DocumentPersonAnnuityPrototypeViewModel(Position, RataDatumDospijeca, IznosRate))

            Next

            AnnuityList = OLista

            SetGridData()

            pb_spremi.Enabled = True
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub pb_spremi_Click(sender As Object, e As EventArgs) Handles pb_spremi.Click
        ' Setting DialogResult closes the modal form, and the caller can then read AnnuityList.
        DialogResult = DialogResult.OK
    End Sub
End Class
