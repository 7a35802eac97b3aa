''' <summary>
''' Dialog that checks a payment date and a non-zero amount, stores both, and closes with OK so the
''' caller can then read them through PAmount and PDate.
''' </summary>
Public Class frmInputInvoicePayment

    Private Sub pb_save_Click(sender As Object, e As EventArgs) Handles pb_save.Click
        Try
            If PaymentDate.EditValue Is Nothing Then
                MsgBox("Odredite datum.", MsgBoxStyle.Critical)
                Return
            End If

            If PaymentAmount.EditValue Is Nothing Then
                MsgBox("Odredite iznos uplate.", MsgBoxStyle.Critical)
                Return
            End If

            Dim AmountValue As Decimal = 0
            ' Text is parsed with the current culture; a failed parse leaves 0, so input like
            ' "abc" is rejected by the zero check.
            If TypeOf PaymentAmount.EditValue Is String Then
                Decimal.TryParse(PaymentAmount.EditValue.ToString, Globalization.NumberStyles.Any, Globalization.CultureInfo.CurrentCulture, AmountValue)
            Else
                AmountValue = PaymentAmount.EditValue
            End If
            ' Only zero is refused here; a negative amount passes through.
            If AmountValue = 0 Then
                MsgBox("Odredite iznos uplate.", MsgBoxStyle.Critical)
                Return
            End If

            _PAmount = AmountValue
            _PDate = PaymentDate.EditValue
            ' Setting DialogResult closes a modal dialog with OK, after both backing fields have
            ' been filled.
            Me.DialogResult = Windows.Forms.DialogResult.OK
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Private _PAmount As Decimal
    Public ReadOnly Property PAmount() As Decimal
        Get
            Return _PAmount
        End Get
    End Property

    Private _PDate As Date
    Public ReadOnly Property PDate() As Date
        Get
            Return _PDate
        End Get
    End Property

End Class
