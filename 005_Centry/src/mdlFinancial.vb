' Links tariffed interventions, the rows of Document_tariff, to active invoices.
' CreateDocumentTariffInvoice fills each item's document id and case number, and the invoice's
' person, from the database. It then opens frmInvoice on the prepared DocumentTariffInvoice
' through EditRecord and returns the invoice id the form ends with. IsDocumentTariffForInvoice and
' IsDocumentTariffInvoiced read invoice_head_id from the same table, where a positive value marks
' the row as already invoiced; the first also requires for_calculation to be true.
Imports ObdaBex.Database
Imports ObdaBex.Database.Types
Imports ObdaBex.Functions.Functions

Module mdlFinancial

    ''' <summary>
    ''' Creazione fattura attiva partire da intervento tariffato da collegare a documentazione fatturabile
    ''' </summary>
    ''' <param name="Invoice"></param>
    ''' <returns></returns>
    Public Function CreateDocumentTariffInvoice(Invoice As DocumentTariffInvoice) As Long?

        Try

            ' An invoice with no items opens no form and returns Nothing.
            If Invoice Is Nothing OrElse Invoice.Items Is Nothing OrElse Invoice.Items.Count = 0 Then Return Nothing

            Dim LayerParameterList As DatabaseLayerParameter() = Nothing
            ' The LEFT JOIN keeps the tariff row even without a document, and OUTER APPLY returns
            ' null person_id when the document has no linked person; TOP 1 has no ORDER BY, so
            ' which linked person is taken is not set by the query.
            Dim SQL As String = "SELECT d.id as document_id, d.case_number, dp.person_id " &
                                "FROM Document_tariff dt " &
                                "LEFT JOIN Document d on d.id = dt.document_id " &
                                "OUTER APPLY (SELECT TOP 1 dp.person_id FROM document_person dp WHERE d.id = dp.document_id) dp " &
                                "WHERE dt.id = @id"

            For Each DT As DocumentTariff In Invoice.Items

                ' Reset for each item so the query receives only this item's id parameter.
                LayerParameterList = Nothing

                AddDabaseLayerParameter(LayerParameterList, "id", DatabaseLayerDBType.Number, DT.Id)
                Dim DbRow As DataRow = Common.GetDataRow(SQL, LayerParameterList)

                ' If no Document_tariff row has this id, the item's DocumentId and CaseNumber are
                ' left as they were.
                If DbRow IsNot Nothing Then

                    DT.DocumentId = DBNullLong(DbRow("document_id"))
                    DT.CaseNumber = DBNullStr(DbRow("case_number"))
                    ' Overwritten by every entry with a linked person, so the invoice person comes
                    ' from the last such entry.
                    If Not IsDBNull(DbRow("person_id")) Then Invoice.PersonId = DBNullLong(DbRow("person_id"))

                End If

            Next

            Dim NewInvoice As New frmInvoice()

            NewInvoice.DTInvoice = Invoice

            ' The return value of EditRecord is not used; the result comes from the form's
            ' InvoiceID below.
            EditRecord(NewInvoice)

            ' A missing or non-positive InvoiceID, for example when no invoice was saved, gives
            ' Nothing.
            If NewInvoice.InvoiceID.HasValue AndAlso NewInvoice.InvoiceID.Value > 0 Then
                Return NewInvoice.InvoiceID.Value
            End If

            Return Nothing

        Catch ex As Exception
            Message(ex)
            Return Nothing
        End Try

    End Function

    ''' <summary>
    ''' Verifica se l'intervento tariffato può essere collegato a documentazione fatturabile
    ''' </summary>
    ''' <param name="DocumentTariffId"></param>
    ''' <returns></returns>
    Public Function IsDocumentTariffForInvoice(DocumentTariffId As Long?) As Boolean

        If Not DocumentTariffId.HasValue Then Return False

        ' The id is a Long, so joining it into the SQL text gives only digits and an optional
        ' minus sign.
        Dim SQL As String = "SELECT invoice_head_id, for_calculation FROM Document_Tariff WHERE id = " & DocumentTariffId.Value.ToString
        Dim DbRow As DataRow = Common.GetDataRow(SQL)
        If DbRow Is Nothing Then Return False

        ' Example: invoice_head_id 17 gives False here, while IsDocumentTariffInvoiced gives True
        ' for the same row.
        If DBNullLong(DbRow("invoice_head_id")) > 0 Then Return False
        ' A row that is not yet invoiced still qualifies only if for_calculation is true.
        If DBNullBool(DbRow("for_calculation")) = False Then Return False

        Return True

    End Function

    ''' <summary>
    ''' Verifica se l'intervento tariffato è già stato conteggiato
    ''' </summary>
    ''' <param name="DocumentTariffId"></param>
    ''' <returns></returns>
    Public Function IsDocumentTariffInvoiced(DocumentTariffId As Long?) As Boolean

        If Not DocumentTariffId.HasValue Then Return False

        Dim SQL As String = "SELECT invoice_head_id FROM Document_Tariff WHERE id = " & DocumentTariffId.Value.ToString
        Dim DbRow As DataRow = Common.GetDataRow(SQL)
        ' A null id or a missing row counts as not invoiced.
        If DbRow Is Nothing Then Return False

        Return DBNullLong(DbRow("invoice_head_id")) > 0

    End Function

End Module
