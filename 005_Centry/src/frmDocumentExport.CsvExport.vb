' Exports the selected documents to a CSV file whose columns come from the active template's
' fields. FillDocDataTableCSV turns each template row into a SELECT item and chooses which views,
' aggregate subqueries and OUTER APPLY lookups to join. It limits the rows to the Documents ids
' and the report filter, runs the query, and can fill an interest column through SetInterest. It
' also records each caption's configured position in lstColumnPositions, which WriteHeaderCSV and
' WriteRowsCSV read to leave empty columns for gaps, so it must run before them.
' btnExportCsv_Click drives that order, and the other helpers handle date filter fields and
' labels.
Imports ObdaBex.Database
Imports ObdaBex.Workspace
Imports ObdaBex.Workspace.Classes
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports System.ComponentModel
Imports System.IO


Imports ObdaBex.Database.Types

Imports ObdaBex.Functions

Partial Public Class frmDocumentExport
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns Nothing when the template has no fields; otherwise returns the query result with the
    ''' two internal id columns removed, one column per template caption.
    ''' </summary>
    Private Function FillDocDataTableCSV() As DataTable
        Dim dtTemp As DataTable = New DataTable
        Dim DP As New DataTable

        Dim parameters() As DatabaseLayerParameter = Nothing

        dtTemp.NewRow()

        Dim fieldName As String = ""
        Dim fieldCaption As String = ""
        Dim fieldPosition As Integer
        Dim interestColumnCaption As String = ""

        ' The GUID suffix keeps these internal id aliases from clashing with a template caption,
        ' because captions become column aliases in the same SELECT.
        Dim documentIdColumnName As String = "document_id_" & System.Guid.NewGuid().ToString()
        Dim documentPersonIdColumnName As String = "document_person_id_" & System.Guid.NewGuid().ToString()

        Dim day As Date

        Dim splitters() As Char = New Char() {","}

        Dim sJoinPart As String = ""
        Dim sQuery As String = "SELECT "

        ' Rebuilt on every call, so the CSV writers always see the positions of the fields used
        ' for the current table.
        lstColumnPositions = New List(Of ColumnPosition)

        Try
            ' An empty template gives Nothing, which btnExportCsv_Click treats as a reason to stop
            ' before asking for a file name.
            If viewActiveTemplateFields.RowCount = 0 Then Return Nothing

            ' The field flags record which sources the selected fields need; the matching joined
            ' flags below make sure each join is added at most once.
            Dim fieldPerson As Boolean = False
            Dim fieldTransactions As Boolean = False
            Dim fieldPayments As Boolean = False
            Dim fieldActions As Boolean = False
            Dim fieldCommunications As Boolean = False
            Dim fieldCommunicationCounts As Boolean = False
            Dim fieldActionCounts As Boolean = False
            Dim fieldTransactionSum As Boolean = False
            Dim fieldPaymentSum As Boolean = False
            Dim fieldLastAction As Boolean = False
            Dim fieldContactResult As Boolean = False
            Dim fieldLastContactResult As Boolean = False
            Dim fieldAnnuity As Boolean = False
            Dim fieldInterest As Boolean = False

            Dim lockedDebt As Boolean = False
            Dim lockedSettlement As Boolean = False
            Dim joinedPerson As Boolean = False
            Dim joinedCityPerson As Boolean = False
            Dim joinedCityPersonResidence As Boolean = False
            Dim joinedTransactions As Boolean = False
            Dim joinedPayments As Boolean = False
            Dim joinedActions As Boolean = False
            Dim joinedLastAction As Boolean = False
            Dim joinedContactResult As Boolean = False
            Dim joinedLastContactResult As Boolean = False
            Dim joinCommunicationCounts As Boolean = False
            Dim joinActionCounts As Boolean = False
            Dim joinTransactionSums As Boolean = False
            Dim joinPaymentSums As Boolean = False
            Dim joinCommunications As Boolean = False
            Dim joinAnnuity As Boolean = False

            ' The document id is always selected first so that SetInterest can pass it to the
            ' interest calculation; it is removed again before the table is returned.
            sQuery += "vwDocument.id AS [" + documentIdColumnName + "], "
            For i As Integer = 0 To viewActiveTemplateFields.RowCount - 1
                fieldName = viewActiveTemplateFields.GetRowCellValue(i, "field_name").ToString()
                fieldCaption = viewActiveTemplateFields.GetRowCellValue(i, "caption").ToString()
                fieldPosition = viewActiveTemplateFields.GetRowCellValue(i, "position")
                ' The caption is written inside square brackets as an alias, so a closing bracket
                ' is doubled to keep the identifier valid; for example "Debt]x" becomes [Debt]]x].
                Dim captionAlias As String = fieldCaption.Replace("]", "]]")

                ' Most per-person sources (actions, communications, counts, contact results,
                ' annuities) are joined through vwDocumentPerson.id, so those prefixes also set
                ' fieldPerson and force the person join.
                If fieldName.StartsWith("Person") Then
                    fieldPerson = True
                ElseIf fieldName.StartsWith("vwDocumentPerson.") Then
                    fieldPerson = True
                ElseIf fieldName.StartsWith("vwDocumentTransaction.") Then
                    fieldTransactions = True
                ElseIf fieldName.StartsWith("vwDocumentPayment.") Then
                    fieldPayments = True
                ElseIf fieldName.StartsWith("vwDocumentAction.") Then
                    fieldPerson = True
                    fieldActions = True
                ElseIf fieldName.StartsWith("vwCommunication.") Then
                    fieldPerson = True
                    fieldCommunications = True
                ElseIf fieldName.StartsWith("communication_total.") Then
                    fieldPerson = True
                    fieldCommunicationCounts = True
                ElseIf fieldName.StartsWith("action_total.") Then
                    fieldPerson = True
                    fieldActionCounts = True
                ElseIf fieldName.StartsWith("transaction_total.") Then
                    fieldTransactionSum = True
                ElseIf fieldName.StartsWith("payment_total.") Then
                    fieldPaymentSum = True
                ElseIf fieldName.StartsWith("last_action.") Then
                    fieldPerson = True
                    fieldLastAction = True
                ElseIf fieldName.StartsWith("vwDocumentPersonContactResult.") Then
                    fieldPerson = True
                    fieldContactResult = True
                ElseIf fieldName.StartsWith("last_contact_result.") Then
                    fieldPerson = True
                    fieldLastContactResult = True
                ElseIf fieldName.StartsWith("annuity.") Then
                    fieldPerson = True
                    fieldAnnuity = True
                End If


                ' A non-Nothing result is read as a column name in res(0) and a table in res(1);
                ' the field is then selected as table.column, and its table is left-joined on its
                ' id.
                Dim res() As String = GetRealColumnName(fieldName)

                If Not res Is Nothing Then

                    ' City columns are read from a city table joined on the person's city id. The
                    ' alias c is for the postal address and rc for the residence; the flags keep
                    ' each join from being added twice.
                    If (fieldName = "Person.zipcode" Or fieldName = "Person.city_id") And Not joinedCityPerson Then
                        sJoinPart += " LEFT JOIN city " + "c" + " ON c.id = Person.city_id"
                        joinedCityPerson = True
                    End If

                    If (fieldName = "Person.residence_zipcode" Or fieldName = "Person.residence_city_id") And Not joinedCityPersonResidence Then
                        sJoinPart += " LEFT JOIN city rc ON rc.id = Person.residence_city_id"
                        joinedCityPersonResidence = True
                    End If

                    If (fieldName = "vwDocumentPersonContactResult.annuity_count" Or fieldName = "vwDocumentPersonContactResult.annuity_amount" Or fieldName = "vwDocumentPersonContactResult.annuity_date") And Not joinAnnuity Then
                        sQuery += res(1) + "." + res(0) + " AS [" + captionAlias + "],"
                        sJoinPart += " LEFT JOIN " + res(1) + " ON " + res(1) + ".id = " + fieldName
                        joinAnnuity = True
                    End If

                    ' The four city fields are left out here because they are selected from the c
                    ' or rc alias further down. currency.currency_id is not selected at all in
                    ' this branch.
                    If fieldName <> "Person.zipcode" And fieldName <> "Person.city_id" And fieldName <> "Person.residence_zipcode" And fieldName <> "Person.residence_city_id" And fieldName <> "currency.currency_id" Then
                        sQuery += res(1) + "." + res(0) + " AS [" + captionAlias + "],"

                        sJoinPart += " LEFT JOIN " + res(1) + " ON " + res(1) + ".id = " + fieldName
                    End If
                Else

                    ' Fields without a real-column mapping go into the SQL as they are, except for
                    ' the cases below, which are rewritten into expressions.
                    Select Case fieldName
                        Case "action_total.action_count"
                            ' The aggregate subqueries are left-joined, so a document with no
                            ' matching rows would give NULL; isnull turns that into 0 in the
                            ' export.
                            fieldName = "isnull(action_total.action_count,0)"
                        Case "communication_total.call_count"
                            fieldName = "isnull(communication_total.call_count,0)"
                        Case "communication_total.sms_count"
                            fieldName = "isnull(communication_total.sms_count,0)"
                        Case "communication_total.mail_count"
                            fieldName = "isnull(communication_total.mail_count,0)"
                        Case "communication_total.total_count"
                            fieldName = "isnull(communication_total.total_count,0)"
                        Case "transaction_total.transaction_sum"
                            fieldName = "isnull(transaction_total.transaction_sum,0)"
                        Case "transaction_total.transaction_count"
                            fieldName = "isnull(transaction_total.transaction_count,0)"
                        Case "payment_total.payment_sum"
                            fieldName = "isnull(payment_total.payment_sum,0)"
                        Case "payment_total.payment_count"
                            fieldName = "isnull(payment_total.payment_count,0)"
                        Case "vwDocumentTransaction.active"
                            ' The active flag of a transaction is shown as the text DA or NE
                            ' instead of 1 or 0.
                            fieldName = "CASE WHEN vwDocumentTransaction.active = 1 THEN 'DA' ELSE 'NE' END"

                        ' Worked example: debt 1000, payment_amount 400, commission_fee 10 give
                        ' balance 600, payment_provision 40, balance_provision 60,
                        ' payment_provision_client 360 and balance_provision_client 540.
                        Case "vwDocumentPerson.balance"
                            fieldName = "(vwDocumentPerson.debt - vwDocumentPerson.payment_amount)"
                        Case "vwDocumentPerson.payment_provision"
                            fieldName = "(vwDocumentPerson.payment_amount * vwDocumentPerson.commission_fee/100)"
                        Case "vwDocumentPerson.balance_provision"
                            fieldName = "((vwDocumentPerson.debt - vwDocumentPerson.payment_amount) * vwDocumentPerson.commission_fee/100)"
                        Case "vwDocumentPerson.payment_provision_client"
                            fieldName = "(vwDocumentPerson.payment_amount * (1-(vwDocumentPerson.commission_fee/100)))"
                        Case "vwDocumentPerson.balance_provision_client"
                            fieldName = "((vwDocumentPerson.debt - vwDocumentPerson.payment_amount) * (1 - (vwDocumentPerson.commission_fee/100)))"
                        ' Interest cannot be computed in SQL, so a 0.00 placeholder column is
                        ' selected and its caption is kept for SetInterest to overwrite after the
                        ' query.
                        Case "vwDocumentPerson.interest"
                            fieldName = "0.00"
                            fieldInterest = True
                            interestColumnCaption = fieldCaption
                    End Select
                    sQuery += fieldName + " AS [" + captionAlias + "],"
                End If

                ' This runs after fieldName may have been rewritten, so only the unmodified city
                ' field names reach it; the value is taken from the joined city alias using the
                ' column name in res(0).
                If fieldName = "Person.zipcode" Or fieldName = "Person.city_id" Then
                    sQuery += "c" + "." + res(0) + " AS [" + captionAlias + "],"
                    joinedCityPerson = True
                End If

                If fieldName = "Person.residence_zipcode" Or fieldName = "Person.residence_city_id" Then
                    sQuery += "rc" + "." + res(0) + " AS [" + captionAlias + "],"
                    joinedCityPersonResidence = True
                End If

                dtTemp.Columns.Add(fieldCaption)

                ' Positions are keyed by caption, so the writers find the first entry whose
                ' caption matches a result column.
                lstColumnPositions.Add(New ColumnPosition With {.ColumnName = fieldCaption, .ColumnPosition = fieldPosition})
            Next

            ' Fixed joins go into sFromPart and per-field joins into sJoinPart, and sFromPart
            ' comes first in the final query. This order lets the city and mapped-table joins
            ' refer to Person and vwDocumentPerson.
            Dim sFromPart As String = " FROM"
            Dim sWherePart As String = ""

            sFromPart += " vwDocument"

            ''Person // Debtor
            If fieldPerson And Not joinedPerson Then
                ' The document-person id is selected only when the person join exists; SetInterest
                ' needs it to group rows by person.
                sQuery += "vwDocumentPerson.id AS [" + documentPersonIdColumnName + "],"
                sFromPart += " LEFT JOIN vwDocumentPerson on vwDocumentPerson.document_id = vwDocument.id LEFT JOIN Person on vwDocumentPerson.person_id = Person.id"
                joinedPerson = True
            End If

            ''Transakcije
            If fieldTransactions And Not joinedTransactions Then
                sFromPart += " LEFT JOIN vwDocumentTransaction on vwDocumentTransaction.document_id = vwDocument.id"
                joinedTransactions = True
            End If

            ''Uplate
            If fieldPayments And Not joinedPayments Then
                sFromPart += " LEFT JOIN vwDocumentPayment on vwDocumentPayment.document_id = vwDocument.id"
                joinedPayments = True
            End If

            ''Aktivnosti
            If fieldActions And Not joinedActions Then
                ' Actions hang off the document-person row, so this join relies on the person join
                ' that every vwDocumentAction field also triggers.
                sFromPart += " LEFT JOIN vwDocumentAction on vwDocumentAction.document_person_id = vwDocumentPerson.id"
                joinedActions = True
            End If

            ''Zadnja Aktivnost
            If fieldLastAction And Not joinedLastAction Then
                ' OUTER APPLY with top 1 ordered by action_date descending gives the most recent
                ' action per document person. Persons without actions still appear, with NULL
                ' values.
                sFromPart += " OUTER APPLY (select top 1 id, user_display_name, description, action_name, action_date, action_full_name from vwDocumentAction where document_person_id = vwDocumentPerson.id order by action_date desc) last_action"
                joinedLastAction = True
            End If

            ''Kontakt
            If fieldContactResult And Not joinedContactResult Then
                sFromPart += " LEFT JOIN vwDocumentPersonContactResult on vwDocumentPerson.id = vwDocumentPersonContactResult.document_person_id "
                joinedContactResult = True
            End If

            ''zadnji Kontakt
            If fieldLastContactResult And Not joinedLastContactResult Then
                sFromPart += " OUTER APPLY (select top 1 id, contact_result_name, contact_date, outcome, comment  from vwDocumentPersonContactResult  where document_person_id = vwDocumentPerson.id order by contact_date desc) last_contact_result"
                joinedLastContactResult = True
            End If

            ''Komunakcije
            If fieldCommunications And Not joinCommunications Then
                sFromPart += " LEFT JOIN vwCommunication on vwCommunication.document_person_id = vwDocumentPerson.id"
                joinCommunications = True
            End If

            ''broj trasakcija
            If fieldTransactionSum And Not joinTransactionSums Then
                ' Counts and sums only active transactions of type G where dug_pot is 0, one row
                ' per document; sum(1) counts the matching rows.
                sFromPart += " LEFT JOIN (select sum(1) transaction_count, sum(amount) transaction_sum, document_id from document_transaction where dug_pot = 0 and isnull(transaction_type,'') = 'G' and isnull(active,0) = 1 group by document_id) transaction_total on transaction_total.document_id = vwDocument.id"
                joinTransactionSums = True
            End If

            ''broj uplata
            If fieldPaymentSum And Not joinPaymentSums Then
                ' Only active payments are counted and summed, per document.
                sFromPart += "  LEFT JOIN (select sum(1) payment_count, sum(amount) payment_sum, document_id from Document_payment where isnull(active,0) = 1 group by document_id) payment_total on payment_total.document_id = vwDocument.id"
                joinPaymentSums = True
            End If

            ''ukupno komunikacija
            If fieldCommunicationCounts And Not joinCommunicationCounts Then
                ' Each communication type is counted separately per document, plus a total of all
                ' types, and only communications linked to a document person are included.
                sFromPart += " LEFT JOIN (select sum(case when type = 'MAIL' then 1 else 0 end) mail_count, sum(case when type = 'SMS' then 1 else 0 end) sms_count, sum(case when type = 'CALL' then 1 else 0 end) call_count, sum(1) total_count, document_id FROM Communication where document_person_id is not null GROUP BY document_id) communication_total on communication_total.document_id = vwDocument.id"
                joinCommunicationCounts = True
            End If

            ''Broj radnji
            If fieldActionCounts And Not joinActionCounts Then
                sFromPart += " LEFT JOIN (select sum(1) action_count, document_id from document_action where document_person_id is not null group by document_id) action_total on action_total.document_id = vwDocument.id"
                joinActionCounts = True
            End If

            ''Obteznice
            If fieldAnnuity And Not joinAnnuity Then
                ' Picks the earliest annuity by annuity_date for each document person, and
                ' annuity_count counts all of that person's annuities through a correlated
                ' subquery.
                sFromPart += " OUTER APPLY (select top 1 dpa1.id, dpa1.annuity_amount, dpa1.annuity_date, (select count(dpa2.id) from Document_person_annuity dpa2 WHERE dpa2.document_person_id = vwDocumentPerson.id) as annuity_count FROM Document_person_annuity dpa1 where dpa1.document_person_id = vwDocumentPerson.id order by dpa1.annuity_date) annuity"
                joinActionCounts = True
            End If

            ' All document ids are sent as one comma-separated string parameter and expanded in
            ' SQL by dbo.split, so the statement text does not grow with the number of documents.
            Dim sDocuments As String = String.Join(",", Documents)
            AddDabaseLayerParameter(parameters, "document_ids", DatabaseLayerDBType.String, sDocuments)
            sWherePart = " WHERE vwDocument.id in (SELECT items from dbo.split(@document_ids, ','))"

            ' These conditions sit in WHERE rather than in the join, so a document without an
            ' active G transaction (or an active payment, below) fails the isnull test and is
            ' dropped from the result, not listed with empty columns.
            If fieldTransactions Then
                sWherePart += " AND isnull(vwDocumentTransaction.active,0) = 1 AND isnull(vwDocumentTransaction.transaction_type,'') = 'G'"
            End If

            If fieldPayments Then
                sWherePart += " AND isnull(vwDocumentPayment.active,0) = 1"
            End If

            ' Any report filter adds its own AND clauses, and its parameters are copied into the
            ' same parameter array so that they go with the query.
            If ElreVexFilterReport.ElreVexFilterFields IsNot Nothing Then
                sWherePart += ElreVexFilterReport.GetFilterWherePart("AND")
                Dim filterParameters() As DatabaseLayerParameter = ElreVexFilterReport.GetFilterParameters()

                If filterParameters IsNot Nothing Then

                    For Each param As DatabaseLayerParameter In filterParameters
                        AddDabaseLayerParameter(parameters, param.ParameterName, param.LayerDBType, param.Value)
                    Next
                End If
            End If

            ' Every select item ends with a comma, so cutting the last character removes the one
            ' left after the final item.
            sQuery = Mid(sQuery, 1, sQuery.Length - 1)
            sQuery = sQuery + sFromPart + sJoinPart + sWherePart

            ' The column list built earlier in dtTemp is replaced here by the query result, whose
            ' columns are named by the caption aliases.
            dtTemp = Common.GetDataTable(sQuery, parameters)

            ' SetInterest must run before the id columns are removed, because it reads both of
            ' them.
            If fieldInterest Then
                SetInterest(dtTemp, interestColumnCaption, documentIdColumnName, documentPersonIdColumnName)
            End If

            ' The person id column exists only when the person join was added, while the document
            ' id column is always selected and can be removed unconditionally.
            If dtTemp.Columns.Contains(documentPersonIdColumnName) Then
                dtTemp.Columns.Remove(documentPersonIdColumnName)
            End If
            dtTemp.Columns.Remove(documentIdColumnName)

        Catch ex As Exception
            Throw ex
        End Try

        Return dtTemp
    End Function

    ''' <summary>
    ''' Overwrites the placeholder interest column in each row with an amount computed per document
    ''' person; a Nothing table is ignored.
    ''' </summary>
    Private Sub SetInterest(ByRef dt As DataTable, columnCaption As String, documentIdColumnName As String, documentPersonIdColumnName As String)
        If dt Is Nothing Then
            Exit Sub
        End If

        Dim previousDocumentPersonId As Long = 0

        Dim documentPersonColumn As New DataColumn
        Dim drs As DataRow()
        ' Sorting by document-person id puts each person's rows next to each other, so the costly
        ' calculation runs once per person. For example, ids 7, 7, 9 cause two calculations.
        drs = dt.Select("", documentPersonIdColumnName + " ASC")

        Dim currentInterest As Decimal = 0.0

        For Each dr As DataRow In drs
            ' A row without a person id gets no calculation of its own and takes whatever
            ' currentInterest already holds, which starts at 0.
            If Not IsDBNull(dr(documentPersonIdColumnName)) Then

                Dim DocumentId As Long = CLng(dr(documentIdColumnName))
                Dim DocumentPersonId = CLng(dr(documentPersonIdColumnName))

                ' The person's locked-debt, settlement and discount settings are loaded and passed
                ' to InterestClass before the calculation for this row's document.
                If (DocumentPersonId <> previousDocumentPersonId) Then
                    ' Treba da se promeni  Interes 

                    sSQL = "SELECT locked_debt, settlement_amount, settlement_date, payment_discount FROM document_person WHERE id = @document_person_id"

                    Dim params() As DatabaseLayerParameter = Nothing
                    AddDabaseLayerParameter(params, "document_person_id", DatabaseLayerDBType.String, DocumentPersonId)
                    Dim drPerson As DataRow = Common.GetDataRow(sSQL, params)
                    Dim lockedDebt As Boolean = DBNullBool(drPerson("locked_debt"))
                    Dim settlementAmount As Decimal = DBNullDec(drPerson("settlement_amount"))
                    Dim settlementDate As Date = DBNullDate(drPerson("settlement_date"))
                    Dim paymentDiscount As Decimal = DBNullDec(drPerson("payment_discount"))

                    ' The calculation is dated at the current moment, so running the same export
                    ' at another time can give different interest.
                    Dim calc = New InterestClass(Now)
                    calc.LockedDebt = lockedDebt
                    calc.SettlementAmount = settlementAmount
                    calc.SettlementDate = settlementDate
                    calc.PaymentDiscount = paymentDiscount

                    calc.CalculateInterestForCase(DocumentId, Nothing)

                    ' Only the interest sum is written to the table.
                    currentInterest = calc.GetInterestSum()
                    Dim documentPaymentsum As Decimal = calc.GetPaymentSum()
                    Dim personDebt As Decimal = calc.GetDebt()
                End If
                ' Remembering the last id is what lets the following rows of the same person reuse
                ' currentInterest.
                previousDocumentPersonId = DocumentPersonId

            End If

            ' dt.Select returns rows of dt itself, so this assignment changes the table the caller
            ' gets back.
            dr(columnCaption) = currentInterest
        Next

    End Sub

    ''' <summary>
    ''' Only the action date and contact date fields get a filter field; any other field name
    ''' returns without changing the filter list.
    ''' </summary>
    Private Sub GenerateFilterField(fieldName As String, fieldCaption As String)
        If fieldName <> "vwDocumentAction.action_date" AndAlso fieldName <> "vwDocumentPersonContactResult.contact_date" Then Exit Sub

        Dim filterField As New ElreVexFilterField
        filterField.FieldName = fieldName
        filterField.Caption = fieldCaption

        SetFilterFieldType(filterField)

        ElreVexFilterReport.ElreVexFilterFields.Add(filterField)
    End Sub

    ''' <summary>
    ''' Searches from the end and removes only the first match found, which is the last matching
    ''' entry in the list.
    ''' </summary>
    Private Sub RemoveFilterField(fieldName As String)
        For i As Integer = ElreVexFilterReport.ElreVexFilterFields.Count - 1 To 0 Step -1
            Dim elrevexFilterField = ElreVexFilterReport.ElreVexFilterFields(i)

            If elrevexFilterField.FieldName = fieldName Then
                ElreVexFilterReport.ElreVexFilterFields.Remove(elrevexFilterField)
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' The two date fields get fixed local captions; any other field name is returned unchanged as
    ''' its own caption.
    ''' </summary>
    Private Function GetFilterFieldCaption(ByVal fieldname As String) As String
        Dim result As String

        If fieldname = "vwDocumentAction.action_date" Then
            result = "Datum radnje"
        ElseIf fieldname = "vwDocumentPersonContactResult.contact_date" Then
            result = "Datum kontakta"
        Else
            result = fieldname
        End If

        Return result
    End Function

    ''' <summary>
    ''' The date fields become a ranged filter (from greater-or-equal to less-or-equal, typed
    ''' DateTime); everything else becomes a text equality filter.
    ''' </summary>
    Private Sub SetFilterFieldType(ByRef field As ElreVexFilterField)
        If field.FieldName = "vwDocumentAction.action_date" OrElse field.FieldName = "vwDocumentPersonContactResult.contact_date" Then
            field.FilterType = Enumerators.ElreVexFilterColumnType.Date
            field.ColumnType = DatabaseLayerDBType.DateTime
            field.Compare1 = Enumerators.ElreVexFilterCompareType.GreaterOrEqual
            field.Compare2 = Enumerators.ElreVexFilterCompareType.LessOrEqual
            field.RangedValue = True
        Else
            field.FilterType = Enumerators.ElreVexFilterColumnType.Text
            field.Compare1 = Enumerators.ElreVexFilterCompareType.Equal
            field.ColumnType = DatabaseLayerDBType.String
        End If
    End Sub

    ''' <summary>
    ''' Closing from the bar sets DialogResult to Cancel so the caller can tell no export was
    ''' confirmed.
    ''' </summary>
    Private Sub barBtnClose1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnClose1.ItemClick
        DialogResult = DialogResult.Cancel
        Close()
    End Sub

    ''' <summary>
    ''' The data is built before the save dialog opens, so an empty template ends the click without
    ''' asking for a file.
    ''' </summary>
    Private Sub btnExportCsv_Click(sender As Object, e As EventArgs) Handles btnExportCsv.Click
        ClearDataTableData(dtDocument)
        Dim SaveFileDialog1 As New SaveFileDialog
        SaveFileDialog1.Filter = "csv files (*.csv)|*.csv|All files (*.*)|*.*"
        SaveFileDialog1.FilterIndex = 1

        ' A query error is rethrown from FillDocDataTableCSV and is not handled in this handler.
        dtDocument = FillDocDataTableCSV()
        'cancel if no data
        If dtDocument Is Nothing Then Exit Sub

        Dim sFile As String = ""
        Dim sRowCount As String = 0

        If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            sFile = SaveFileDialog1.FileName

            ' Encoding comes from the lookup when a value is chosen, otherwise UTF-8; False means
            ' an existing file is overwritten.
            Dim csvStream As New StreamWriter(sFile, False, System.Text.Encoding.GetEncoding(IIf(lookUpEncoding.EditValue IsNot Nothing, lookUpEncoding.EditValue, "utf-8")))

            If sFile IsNot Nothing OrElse sFile <> "" Then
                ' An empty separator box falls back to a semicolon, and header and rows use the
                ' same separator so their columns line up.
                WriteHeaderCSV(dtDocument, csvStream, IIf(txtSeperator.Text <> "", txtSeperator.Text, ";"))
                Try
                    WriteRowsCSV(dtDocument, csvStream, IIf(txtSeperator.Text <> "", txtSeperator.Text, ";"))
                Catch ex As Exception
                    ' WriteRowsCSV reports the error and rethrows it; the stream is closed here
                    ' and the completion dialog is skipped.
                    csvStream.Close()
                    Exit Sub
                End Try

                csvStream.Close()
            End If

            ' If the user confirms, Process.Start opens the file with the application the shell
            ' has registered for it.
            Dim frmDialog As New frmDialog("Export je završio", "Export podataka je završio." + vbNewLine + "Prikazati datoteku?", "Prikaži")
            If frmDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
                Process.Start(sFile)
            End If

        End If

    End Sub

    ''' <summary>
    ''' Empties the rows of the table passed in; the later assignments change only the local
    ''' parameter.
    ''' </summary>
    Private Sub ClearDataTableData(dt As DataTable)
        If dt Is Nothing Then Exit Sub
        dt.Clear()
        dt = Nothing
        dt = New DataTable
    End Sub

    ''' <summary>
    ''' Shows how many document ids were given to the form.
    ''' </summary>
    Private Sub SetStatistics()
        lblDocumentCountInput.Text = Documents.Length.ToString()
    End Sub

    Private Sub ClearStatistics()
        lblDocumentCountInput.Text = "-"
        lblSelectedFieldsCount.Text = "-"
    End Sub

    ''' <summary>
    ''' Header cells are placed by their configured positions. For example, captions A, B, C at
    ''' positions 1, 2, 5 give "A;B;;;C", leaving columns 3 and 4 empty. Errors are reported and not
    ''' rethrown.
    ''' </summary>
    Private Sub WriteHeaderCSV(ByVal dt As DataTable, ByRef stream As StreamWriter, Optional ByVal sep As String = "")
        Try

            Dim result As New Text.StringBuilder
            Dim row_position As Integer = 0
            Dim sprt As String = ""

            For Each col As DataColumn In dt.Columns

                row_position += 1
                ' Each result column is matched to its template entry by caption, since the query
                ' aliases were built from the same captions.
                Dim Position = lstColumnPositions.Find(Function(p) p.ColumnName = col.ColumnName)

                ' row_position counts output columns; when the configured position is ahead,
                ' separators are added for each skipped column, and the counter jumps to that
                ' position.
                If row_position = Position.ColumnPosition Then
                    result.Append(sprt).Append(col.ColumnName)
                    sprt = sep
                Else

                    ' If the configured position is not ahead of the counter, this loop does not
                    ' run, and the column simply follows the previous one.
                    For i As Integer = 1 To Position.ColumnPosition - row_position
                        result.Append(sprt)
                        sprt = sep
                    Next

                    result.Append(sprt).Append(col.ColumnName)
                    sprt = sep

                    row_position = Position.ColumnPosition
                End If
            Next
            stream.WriteLine(result.ToString())
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same position padding as WriteHeaderCSV, so data cells stay under their headers;
    ''' every value is quoted.
    ''' </summary>
    Private Sub WriteRowsCSV(ByVal dt As DataTable, ByRef stream As StreamWriter, Optional ByVal sep As String = "")
        Dim result As Text.StringBuilder = Nothing
        Try
            Dim row_position As Integer = 0
            Dim str_row As String = ""
            Dim sprt As String = ""

            For Each row As DataRow In dt.Rows
                sprt = ""
                row_position = 0

                ' A new builder and reset counters for each row keep separators and padding from
                ' carrying over between lines.
                result = New Text.StringBuilder

                For Each col As DataColumn In dt.Columns
                    str_row = row(col.ColumnName).ToString()
                    ' Newlines inside values would split a CSV record, so CR, LF and CRLF are each
                    ' replaced by two spaces.
                    str_row = str_row.Replace(vbNewLine, "  ").Replace(vbLf, "  ").Replace(vbCr, "  ") ''LF je newline u hex-u pa smo ga replacali da se ne pojavljuje u csv da ne zbunjuje korisnike

                    ' Boolean columns are written as Da or Ne, and the text Indeterminate becomes
                    ' an empty cell.
                    If col.DataType = GetType(Boolean) Then
                        If str_row = "Indeterminate" Then
                            str_row = ""
                        ElseIf str_row = "True" Then
                            str_row = "Da"
                        ElseIf str_row = "False" Then
                            str_row = "Ne"
                        End If
                    End If

                    ' Doubling the quotes and wrapping the value in quotes lets separators and
                    ' quotes appear inside a cell.
                    str_row = str_row.Replace("""", """""")
                    ' A value with a leading zero is written as a formula, for example 01234
                    ' becomes ="01234", so a spreadsheet shows the zero instead of reading the
                    ' value as a number.
                    If str_row.StartsWith("0") Then
                        str_row = "=""" + str_row + """"
                    Else
                        str_row = """" + str_row + """"
                    End If
                    row_position += 1
                    ' Entries are found by caption, so when two template rows share a caption,
                    ' both columns use the first entry's position.
                    Dim Position = lstColumnPositions.Find(Function(p) p.ColumnName = col.ColumnName)

                    If row_position = Position.ColumnPosition Then
                        result.Append(sprt).Append(str_row)
                        sprt = sep
                    Else

                        For i As Integer = 1 To Position.ColumnPosition - row_position
                            result.Append(sprt)
                            sprt = sep
                        Next

                        result.Append(sprt).Append(str_row)
                        sprt = sep

                        row_position = Position.ColumnPosition
                    End If
                Next
                stream.WriteLine(result.ToString())
            Next
        Catch ex As Exception
            Errors.Message(ex, True)
            ' Rethrowing after the message lets btnExportCsv_Click close the stream and skip the
            ' completion dialog.
            Throw
        End Try

    End Sub

    ''' <summary>
    ''' Opening a template is left to TemplateOpen.
    ''' </summary>
    Private Sub barBtnChooseTemplate_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnChooseTemplate.ItemClick
        TemplateOpen()
    End Sub

End Class
