' Edits one debt transaction of a document in a dialog. On load it either prefills a new record
' from the document's currency and an optional copied row, or logs that an existing record was
' opened. Saving checks the required fields, runs TM's Save command and, on success, writes an
' event log entry with the record's document id and closes with OK. Focus-loss handlers chain the
' dates: Datum fills DatumDospijeca, which fills DatumKamate shifted by iDanaKamate days. Buttons
' look up a payment entity by IBAN and compute a minimum charge from a percentage.
Imports ObdaBex.Database
Imports ObdaBex.Workspace
Imports DevExpress.XtraEditors

Public Class frmDocumentDebt
    ''' <summary>
    ''' Days added to DatumDospijeca to propose DatumKamate; the default of 1 is replaced on load by
    ''' the finance_value_date_add config value.
    ''' </summary>
    Dim iDanaKamate As Integer = 1
    ''' <summary>
    ''' Set by the caller before the form is shown; when the form opens on a new record, its columns
    ''' prefill the editors so an existing debt can be duplicated.
    ''' </summary>
    Public CopiedRow As DataRow = Nothing

    Private Sub frmDocumentDebt_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        iDanaKamate = ObdaBex.Functions.Functions.DBNullLong(mdlVariables.Common.GetSingleValue("config", "finance_value_date_add", "", "", ""))
        ' An empty PrimaryKeyValue means a new record, so defaults are set and nothing is logged;
        ' otherwise the open is logged.
        If TM.PrimaryKeyValue = "" Then
            Call mdlFunctions.SetChooserValue(Currency, mdlFunctions.GetDocumentCurrency(TM.GetDefaultValue("document_id")))
            If Not CopiedRow Is Nothing Then
                Naziv.Text = ObdaBex.Functions.Functions.DBNullStr(CopiedRow.Item("name"))
                Datum.EditValue = ObdaBex.Functions.Functions.DBNullDate(CopiedRow.Item("transaction_date"))
                DatumDospijeca.EditValue = ObdaBex.Functions.Functions.DBNullDate(CopiedRow.Item("value_date"))
                DatumKamate.EditValue = ObdaBex.Functions.Functions.DBNullDate(CopiedRow.Item("interest_date"))
                Iznos.EditValue = ObdaBex.Functions.Functions.DBNullDec(CopiedRow.Item("amount"))
                ' The copied row's currency overrides the document currency set just above.
                Currency.ID = ObdaBex.Functions.Functions.DBNullNothing(CopiedRow.Item("currency_id"))
                ElreVexCheckEdit1.EditValue = ObdaBex.Functions.Functions.DBNullBool(CopiedRow.Item("interest_is_calculated"))
                ElreVexCheckEdit2.EditValue = ObdaBex.Functions.Functions.DBNullBool(CopiedRow.Item("active"))
                PaymentIBAN.Text = ObdaBex.Functions.Functions.DBNullStr(CopiedRow.Item("payment_iban"))
                ElreVexTextEdit3.Text = ObdaBex.Functions.Functions.DBNullStr(CopiedRow.Item("payment_model"))
                ElreVexTextEdit1.Text = ObdaBex.Functions.Functions.DBNullStr(CopiedRow.Item("payment_reference_number"))
                PaymentEntity.ID = ObdaBex.Functions.Functions.DBNullNothing(CopiedRow.Item("payment_entity_id"))
            End If
        Else
            Dim lngDocumentID As Long
            ' The record's document_id is read back from the view; when it parses, the log links
            ' that document with "case", otherwise it logs document 0 and an empty tag.
            If Long.TryParse(mdlVariables.Common.GetSingleValue(TM.TableViewName, "document_id", TM.PrimaryKeyValue, "", "").ToString(), lngDocumentID) = True Then
                CreateEventLog(mdlEnumerators.DataObjectType.DocumentTransaction, mdlEnumerators.eActionMode.OPEN, CLng(TM.PrimaryKeyValue), lngDocumentID, "case")
            Else
                CreateEventLog(mdlEnumerators.DataObjectType.DocumentTransaction, mdlEnumerators.eActionMode.OPEN, CLng(TM.PrimaryKeyValue), 0, "")
            End If
        End If
    End Sub

    Private Sub pb_spremi_Click(sender As Object, e As EventArgs) Handles pb_spremi.Click
        ' Name, all three dates and a nonzero Iznos are required; a negative Iznos passes.
        If Trim(Naziv.Text) = "" OrElse Datum.EditValue Is Nothing OrElse DatumDospijeca.EditValue Is Nothing OrElse DatumKamate.EditValue Is Nothing OrElse Iznos.Value = 0 Then
            MsgBox("Popunite sve podatke.", vbCritical)
            Exit Sub
        End If

        ' The mode is taken before saving because after an insert the key is filled, and the log
        ' below reads that key.
        Dim intActionMode As Centry.mdlEnumerators.eActionMode
        If TM.PrimaryKeyValue <> "" Then
            intActionMode = Centry.mdlEnumerators.eActionMode.UPDATE
        Else
            intActionMode = Centry.mdlEnumerators.eActionMode.INSERT
        End If

        ' Only a non-negative Save result counts as success; otherwise the form stays open and
        ' nothing is logged.
        If TM.Command(ObdaBex.Database.TransactionManager.CommandType.Save) >= 0 Then
            Dim lngBrojDocumenta As Long
            ' Same document_id lookup as on load, now with the save's action mode.
            If Long.TryParse(mdlVariables.Common.GetSingleValue(TM.TableViewName, "document_id", TM.PrimaryKeyValue, "", "").ToString(), lngBrojDocumenta) = True Then
                CreateEventLog(mdlEnumerators.DataObjectType.DocumentTransaction, intActionMode, CLng(TM.PrimaryKeyValue), lngBrojDocumenta, "case")
            Else
                CreateEventLog(mdlEnumerators.DataObjectType.DocumentTransaction, intActionMode, CLng(TM.PrimaryKeyValue), 0, "")
            End If
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
        End If
    End Sub

    Private Sub Datum_LostFocus(sender As Object, e As EventArgs) Handles Datum.LostFocus
        Try
            'Automatski prepiši datum
            If IsDateDefined(Datum) = True AndAlso IsDateDefined(DatumDospijeca) = False Then
                ' Datum is copied only into an empty DatumDospijeca, so a due date the user
                ' entered is never overwritten.
                DatumDospijeca.EditValue = Datum.EditValue
            End If
        Catch exp As Exception
            Errors.Message(exp, True)
        End Try
    End Sub

    Private Sub DatumDospijeca_EditValueChanged(sender As Object, e As EventArgs) Handles DatumDospijeca.EditValueChanged

    End Sub

    Private Sub DatumDospijeca_LostFocus(sender As Object, e As EventArgs) Handles DatumDospijeca.LostFocus
        Try
            'Automatski prepiši datum kamate
            If IsDateDefined(DatumDospijeca) = True AndAlso IsDateDefined(DatumKamate) = False Then
                ' Example: DatumDospijeca on day 10 with iDanaKamate 1 gives DatumKamate on day
                ' 11; an existing DatumKamate is kept.
                DatumKamate.EditValue = DatumDospijeca.DateTime.AddDays(iDanaKamate)
            End If
        Catch exp As Exception
            Errors.Message(exp, True)
        End Try
    End Sub

    Private Sub SearchPaymentEntity_Click(sender As Object, e As EventArgs) Handles SearchPaymentEntity.Click
        If PaymentIBAN.Text <> "" Then
            Dim lngPaymentEntityID As Long? = mdlCase.GetPaymentEntityByIBAN(PaymentIBAN.Text)
            ' The found entity is applied only if none is chosen yet and the IBAN matched;
            ' otherwise the control is left unchanged.
            If PaymentEntity.IdExists = False AndAlso lngPaymentEntityID.HasValue = True Then
                PaymentEntity.ID = lngPaymentEntityID
            End If
        End If
    End Sub

    ''' <summary>
    ''' Example: Iznos 2000 and MinimumChargePercent 5 give 2000 * 0.05 = 100.
    ''' </summary>
    Private Sub MinimumChargeAmountCalculate_Click(sender As Object, e As EventArgs) Handles MinimumChargeAmountCalculate.Click
        'Izračun minimalne naknade
        MinimumChargeAmount.Value = Iznos.Value * (MinimumChargePercent.Value / 100)
    End Sub
End Class
