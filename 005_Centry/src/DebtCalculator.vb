' Works out and shows a debt breakdown on a user control: principal, discount, settlement,
' interest, payments, remaining debt and the commission split. The host sets amounts, rates and
' dates through properties. Only assigning DocumentId recalculates on its own; the other inputs
' take effect on the next Recalculate, refresh click or read of GetDebt. Each calculation asks
' InterestClass for the document's interest and payment sums as of the date in Datum, fills the
' labels, greys out figures that do not apply and raises InterestChanged. The payment sum shown
' comes from InterestClass, while PaymentList feeds the payment grid.
Imports Centry.Workspace
Imports ObdaBex.Workspace
Imports ObdaBex.Functions.Functions
Imports DevExpress.XtraCharts
Imports DevExpress.Utils.Drawing

Public Class DebtCalculator
    Inherits System.Windows.Forms.UserControl

    Public Event DateLockChanged(ByVal sender As Object, ByVal e As System.EventArgs, locked As Boolean)
    ''' <summary>
    ''' Raised at the end of every ShowDebt, after all labels are filled, with the interest table
    ''' InterestClass built for DocumentId.
    ''' </summary>
    Public Event InterestChanged(ByVal sender As Object, ByVal e As System.EventArgs, ByVal ObracunKamataTable As DataTable)

    Public Property DocumentId As Long?
        Get
            Return mDocumentId
        End Get
        Set(value As Long?)
            mDocumentId = value
            ' Assigning the id recalculates at once, so set the other inputs before it; otherwise
            ' the labels reflect the old inputs until the next Recalculate.
            Recalculate()
        End Set
    End Property
    Private mDocumentId As Long?

    <System.ComponentModel.DefaultValue(True)>
    Public Property PaymentVisible As Boolean
        Get
            Return mPaymentVisible
        End Get
        Set(value As Boolean)
            mPaymentVisible = value
            lblPaymentList.Visible = value
            PaymentGrid.Visible = value
        End Set
    End Property
    ''' <summary>
    ''' The initial value matches the DefaultValue attribute, so the designer does not serialize
    ''' True.
    ''' </summary>
    Private mPaymentVisible As Boolean = True

    Public Property PaymentList As DataTable
        Get
            Return _PaymentList
        End Get
        Set(value As DataTable)
            _PaymentList = value
            If Not _PaymentList Is Nothing Then
                ' The filter is built only when the table is assigned, so later changes to
                ' SettlementAmount or SettlementDate do not refilter the grid until the list is
                ' assigned again.
                _PaymentList.DefaultView.RowFilter = "payment_date>='" & StartPaymentDate.ToString & "'"
            End If

            PaymentGrid.DataSource = _PaymentList
        End Set
    End Property
    Private _PaymentList As DataTable = Nothing

    ''' <summary>
    ''' Dug koji mi ima se dostavlja u Debt-o kalkulator
    ''' </summary>
    Public Property OriginalDebt As Decimal
        Get
            Return _OriginalDebt
        End Get
        Set(value As Decimal)
            _OriginalDebt = value
        End Set
    End Property
    Private _OriginalDebt As Decimal

    ''' <summary>
    ''' Dostave se dugovani iznos
    ''' </summary>
    Public Property MaximumPayment As Decimal?
        Get
            Return _MaximumPayment
        End Get
        Set(value As Decimal?)
            _MaximumPayment = value
        End Set
    End Property
    Private _MaximumPayment As Decimal?

    ''' <summary>
    ''' Dostave se iznos popusta
    ''' </summary>
    Public Property PaymentDiscount As Decimal?
        Get
            Return _PaymentDiscount
        End Get
        Set(value As Decimal?)
            _PaymentDiscount = value
        End Set
    End Property
    Private _PaymentDiscount As Decimal?

    ''' <summary>
    ''' Dostavlja se nagodjeni iznos
    ''' </summary>
    Public Property SettlementAmount As Decimal?
        Get
            Return _SettlementAmount
        End Get
        Set(value As Decimal?)
            _SettlementAmount = value
        End Set
    End Property
    Private _SettlementAmount As Decimal?

    ''' <summary>
    ''' Dostavlja se datum shoda
    ''' </summary>
    Public Property SettlementDate As Date?
        Get
            Return _SettlementDate
        End Get
        Set(value As Date?)
            _SettlementDate = value
        End Set
    End Property
    Private _SettlementDate As Date?

    ''' <summary>
    ''' Dostavlja se procent provizije
    ''' </summary>
    Public Property CommissionFee As Decimal
        Get
            Return _CommissionFee
        End Get
        Set(value As Decimal)
            _CommissionFee = value
        End Set
    End Property
    Private _CommissionFee As Decimal

    ''' <summary>
    ''' Passed on to InterestClass, and greys out the interest labels in Visibility.
    ''' </summary>
    Public Property LockedDebt As Boolean = False

    ''' <summary>
    ''' Pocetni datum uzimanja obracuna uplate u dug
    ''' </summary>
    Private ReadOnly Property StartPaymentDate As Date
        Get
            ' The settlement date becomes the cutoff only when a positive settlement amount and a
            ' date are both set; a date with amount 0 keeps the 1900-01-01 cutoff, which takes in
            ' every payment.
            If SettlementAmount.HasValue AndAlso SettlementAmount.Value > 0 AndAlso SettlementDate.HasValue Then
                Return SettlementDate.Value

            End If

            Return New Date(1900, 1, 1)

        End Get
    End Property

    ''' <summary>
    ''' da ne poziva ShowDebt vise puta
    ''' ShowDebt vraca dug
    ''' </summary>
    Public ReadOnly Property GetDebt As Decimal
        Get
            ' Each read runs a full ShowDebt, which rewrites the labels and raises
            ' InterestChanged, and it skips the DesignMode and Enabled check that Recalculate
            ' makes.
            Return ShowDebt()

        End Get
    End Property

    Public Sub Recalculate()
        ' In the designer or while the control is disabled nothing is computed, so the labels keep
        ' their previous values.
        If Not DesignMode AndAlso Enabled Then
            ShowDebt()
        End If
    End Sub

    ''' <summary>
    ''' ShowDebt vraca dug
    ''' </summary>
    Private Function ShowDebt() As Decimal
        Dim ukupnaUplata As Decimal = 0
        Dim glavniDug As Decimal = OriginalDebt
        Dim postotakPopusta As Decimal = 0
        Dim visakDuga As Decimal = 0
        Dim ukupanDug As Decimal = 0
        Dim nagodbeniIznos As Decimal = 0
        Dim nagodbeniIznosPrimjenjen As Decimal = 0
        Dim dugSKamatom As Decimal = 0
        Dim iznosNaplacenaProvizija As Decimal = 0
        Dim iznosPreostalaProvizija As Decimal = 0
        Dim iznosNaplacenaProvizijaKlijent As Decimal = 0
        Dim iznosPreostalaProvizijaKlijent As Decimal = 0
        Dim iznosKamate As Decimal = 0
        Dim preostaliDug As Decimal = 0

        ' Interest is computed up to the date currently chosen in Datum.
        Dim _intCalc As New InterestClass(Datum.DateTime)
        _intCalc.LockedDebt = LockedDebt
        _intCalc.SettlementAmount = SettlementAmount
        _intCalc.SettlementDate = SettlementDate
        _intCalc.PaymentDiscount = PaymentDiscount
        With _intCalc
            .CalculateInterestForCase(DocumentId, Nothing)
            iznosKamate = .GetInterestSum
            ukupnaUplata = .GetPaymentSum
            ' The returned value comes from the formula further down, which overwrites this one.
            preostaliDug = .GetDebt

        End With

        ' A positive MaximumPayment replaces OriginalDebt as the principal; null or zero keeps
        ' OriginalDebt.
        If MaximumPayment IsNot Nothing AndAlso MaximumPayment > 0 Then
            glavniDug = MaximumPayment
        End If
        Iznos.Text = Format(glavniDug, "n2")

        LabelPopust.Text = "Otpust"
        If PaymentDiscount IsNot Nothing Then
            postotakPopusta = PaymentDiscount
            LabelPopust.Text = "Otpust " & Format(postotakPopusta, "n2") & "%"
            ' The discount is a percentage of the principal, rounded to cents: 1000 with 5 gives
            ' 50.00 off and 950.00 to pay. Decimal Math.Round rounds halves to even.
            visakDuga = Math.Round((glavniDug * postotakPopusta) / 100, 2)
        End If
        Popust.Text = Format(visakDuga, "n2")

        ukupanDug = glavniDug - visakDuga

        IznosSPopustom.Text = Format(ukupanDug, "n2")

        ' A settlement amount counts only together with a settlement date, which matches the
        ' greying done in Visibility.
        If SettlementDate IsNot Nothing Then
            nagodbeniIznos = If(SettlementAmount, 0)
        End If

        NagodjeniIznos.Text = Format(nagodbeniIznos, "n2")

        ' A positive settlement replaces the discounted principal; otherwise the discounted
        ' principal is used.
        If nagodbeniIznos > 0 Then
            nagodbeniIznosPrimjenjen = nagodbeniIznos

        Else
            nagodbeniIznosPrimjenjen = ukupanDug

        End If


        Kamata.Text = Format(iznosKamate, "n2")

        dugSKamatom = nagodbeniIznosPrimjenjen + iznosKamate
        Dug.Text = Format(dugSKamatom, "n2")

        Uplata.Text = Format(ukupnaUplata, "n2")
        ' Example: 950 discounted, no settlement, 30 interest gives 980; with 400 paid, 580
        ' remains. Nothing clamps this, so overpayment yields a negative remainder.
        preostaliDug = dugSKamatom - ukupnaUplata
        OstatakDuga.Text = Format(preostaliDug, "n2")

        iznosNaplacenaProvizija = Math.Round((ukupnaUplata * CommissionFee) / 100, 2)
        UplacenaProvizija.Text = Format(iznosNaplacenaProvizija, "n2")

        iznosPreostalaProvizija = Math.Round((preostaliDug * CommissionFee) / 100, 2)
        PreostalaProvizija.Text = Format(iznosPreostalaProvizija, "n2")

        iznosNaplacenaProvizijaKlijent = Math.Round(ukupnaUplata * (1 - (CommissionFee / 100)), 2)
        UplacenaProvizijaKlijent.Text = Format(iznosNaplacenaProvizijaKlijent, "n2")

        iznosPreostalaProvizijaKlijent = Math.Round(preostaliDug * (1 - (CommissionFee / 100)), 2)
        PreostalaProvizijaKlijent.Text = Format(iznosPreostalaProvizijaKlijent, "n2")

        Visibility()

        RaiseEvent InterestChanged(Me, New System.EventArgs, _intCalc.ObracunKamataTable)

        ' The remaining debt is returned to both Recalculate, which ignores it, and GetDebt.
        Return preostaliDug

    End Function

    Private Function GetPayment() As Decimal
        If PaymentList Is Nothing OrElse PaymentList.Rows.Count <= 0 Then
            ' Returning Nothing from a Decimal function yields 0.
            Return Nothing

        End If
        Dim uplaceno As Decimal = 0
        For Each _row As DataRow In PaymentList.Rows
            ' The same cutoff as the grid filter, so the sum covers the rows the grid shows;
            ' amounts pass through DBNullLong before being added.
            If _row("payment_date") >= StartPaymentDate Then
                uplaceno += DBNullLong(_row("amount"))

            End If
        Next

        Return uplaceno

    End Function


    Private Sub pb_refresh_Click(sender As System.Object, e As System.EventArgs) Handles pb_refresh.Click
        Recalculate()

    End Sub


    Private Sub Visibility()
        Dim LabelColor As System.Drawing.Color = System.Drawing.SystemColors.ControlText
        Dim SettlementColor As System.Drawing.Color = System.Drawing.SystemColors.ControlText
        Dim InterestColor As System.Drawing.Color = System.Drawing.SystemColors.ControlText
        ' With a settlement date, the principal and discount figures are greyed because the
        ' settlement replaces them; without one, the settlement figure is greyed instead.
        If SettlementDate IsNot Nothing Then
            LabelColor = System.Drawing.Color.Silver

        Else
            SettlementColor = System.Drawing.Color.Silver

        End If

        ' A locked debt greys the interest figure; the amount still enters the total.
        If LockedDebt Then
            InterestColor = System.Drawing.Color.Silver

        End If

        LabelIznos.ForeColor = LabelColor
        Iznos.ForeColor = LabelColor
        LabelPopust.ForeColor = LabelColor
        Popust.ForeColor = LabelColor
        LabelIznosSPopustom.ForeColor = LabelColor
        IznosSPopustom.ForeColor = LabelColor

        LabelNagodjeniIznos.ForeColor = SettlementColor
        NagodjeniIznos.ForeColor = SettlementColor

        LabelKamata.ForeColor = InterestColor
        Kamata.ForeColor = InterestColor

    End Sub

End Class
