' Backs a dialog for entering or editing one tariff charge on a document, priced from a tariff
' definition and a tax rate valid on the chosen date. The Intializing flag stays True until Load
' finishes, so ID-change events raised while the record binds do not overwrite stored price and
' tax values. After that, picking a tariff fills currency, price, quantity and tax, and every edit
' feeds Recalculate. Saving logs an event against the record's case when one can be found.
Imports ObdaBex.Functions
Imports ObdaBex.Database
Imports Centry.mdlEnumerators

Public Class frmDocumentTariff
    Private Intializing As Boolean = True

    Private Sub pb_spremi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_spremi.Click
        ' AndAlso binds tighter than OrElse, so this rejects a missing date, or a row with neither
        ' a free-text name nor a chosen tariff.
        If TariffName.Text = "" AndAlso Not Tariff.IdExists OrElse Datum.EditValue Is Nothing Then
            MsgBox("Odredite tarifu i datum troška.")
            Datum.Focus()
            Return
        End If
        ' The free-text name is kept only when no tariff is chosen.
        If Tariff.IdExists Then TariffName.Text = ""
        ' The mode is fixed before saving, because a successful insert gives the record a key and
        ' it would then look like an update.
        Dim actionMode As eActionMode
        If TM.PrimaryKeyValue <> "" Then
            actionMode = eActionMode.UPDATE
        Else
            actionMode = eActionMode.INSERT
        End If
        ' Only a non-negative result from the save counts as success and closes the dialog with
        ' OK.
        If TM.Command(TransactionManager.CommandType.Save) >= 0 Then
            Dim CaseId As Long
            ' A document_id that does not parse as a number is logged with case 0 and an empty
            ' link type.
            If Long.TryParse(Common.GetSingleValue(TM.TableViewName, "document_id", TM.PrimaryKeyValue, "", "").ToString, CaseId) Then
                CreateEventLog(DataObjectType.DocumentTariff, actionMode, CLng(TM.PrimaryKeyValue), CaseId, "case")
            Else
                CreateEventLog(DataObjectType.DocumentTariff, actionMode, CLng(TM.PrimaryKeyValue), 0, "")
            End If
            DialogResult = Windows.Forms.DialogResult.OK
        End If
    End Sub

    Private Sub frmDocumentTariff_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' A new record defaults to today, which also sets the date used to look up tariff and tax
        ' definitions.
        If TM.PrimaryKeyValue = "" Then
            Datum.DateTime = Now.Date
        Else
            Dim CaseId As Long
            If Long.TryParse(Common.GetSingleValue(TM.TableViewName, "document_id", TM.PrimaryKeyValue, "", "").ToString, CaseId) Then
                CreateEventLog(DataObjectType.DocumentTariff, eActionMode.OPEN, CLng(TM.PrimaryKeyValue), CaseId, "case")
            Else
                CreateEventLog(DataObjectType.DocumentTariff, eActionMode.OPEN, CLng(TM.PrimaryKeyValue), 0, "")
            End If
        End If
        ' From here on, tariff and tax changes rewrite the price fields.
        Intializing = False
    End Sub

    Private Sub Tax_OnIdChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tax.OnIdChanged
        If Not Intializing Then
            SetTaxRate()
            Recalculate()
        End If
        Visibility()
    End Sub

    Private Sub TM_TM_Post_Bind(ByVal source As Object, ByVal e As ObdaBex.Database.TransactionManager.DataSetEventArgs) Handles TM.TM_Post_Bind
        Visibility()
        Recalculate()
        If TM.PrimaryKeyValue <> "" Then
            ' A charge that is already invoiced can still be viewed but not saved.
            pb_spremi.Enabled = Not IsDocumentTariffInvoiced(CLng(TM.PrimaryKeyValue))
        End If
    End Sub

    Private Sub Tariff_OnIdChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tariff.OnIdChanged
        Visibility()
        If Not Intializing Then GetTariff()
    End Sub

    Private Sub Visibility()
        Try
            If Tariff.IdExists Then
            End If
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' A saved record reads its document from the table; a new one takes the default the
    ''' transaction manager was given.
    ''' </summary>
    Private Function GetCaseId() As Integer
        If TM.PrimaryKeyValue <> "" Then
            Return DBNullLong(Common.GetSingleValue("document_tariff", "document_id", TM.PrimaryKeyValue, "", ""))
        Else
            Return DBNullLong(TM.GetDefaultValue("document_id"))
        End If
    End Function

    Private Sub GetTariff()
        Try
            If Not Tariff.IdExists Then Return
            If Intializing Then Return
            ' The definition depends on the tariff, the charge date and the case's debt amount.
            Dim t As TariffViewModel = GetTariffDefinition(Tariff.ID, Datum.DateTime, GetCaseDebtAmount(GetCaseId()))
            If t Is Nothing Then Return
            With t
                If .CurrencyId IsNot Nothing Then Currency.ID = .CurrencyId
                Price.Value = .Amount
                ' A zero quantity becomes 1 so the filled price gives a non-zero amount.
                If Quantity.Value = 0 Then Quantity.Value = 1
                If .TaxId IsNot Nothing Then
                    Tax.ID = .TaxId
                    SetTaxRate()
                End If
            End With
            Recalculate()
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub SetTaxRate()
        Dim taxObject As TaxViewModel = GetTaxDefinition(Tax.ID, Datum.DateTime)
        If taxObject IsNot Nothing Then
            TaxRate.Value = taxObject.Rate
        Else
            ' With no tax definition for that date, the rate falls back to 0 and no tax is
            ' charged.
            TaxRate.Value = 0
        End If
    End Sub

    Private Sub Recalculate()
        Try
            ' Example: price 50 × quantity 2 = 100; at rate 25, tax = 25 and total = 100 × 1.25 =
            ' 125.
            Dim amountValue = Price.Value * Quantity.Value
            Dim taxAmountValue = amountValue * TaxRate.Value / 100
            Dim totalValue = amountValue * (1 + TaxRate.Value / 100)

            Amount.Value = amountValue
            TaxAmount.Value = taxAmountValue
            Total.Value = totalValue
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub Quantity_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Quantity.EditValueChanged
        Recalculate()
    End Sub

    Private Sub Price_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Price.EditValueChanged
        Recalculate()
    End Sub
End Class
