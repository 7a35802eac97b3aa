' Writes the rows of dtImportData into the database inside one transaction, taking a path chosen
' by importType. The "predmeti" path creates or updates documents and then writes their status,
' payment, transaction, person, person_data and document_person rows. The "kontakti" path writes
' persons, their contact data and optional document links. The "uplate" and "dug" paths add
' payment or transaction rows to documents that already exist, finding them by an identificator.
' Every path first records a Document_import row and gives each source row a newID, so that
' database ids can be matched back to the source rows. For each target table the code builds its
' own copy of the data: source columns are renamed through GetFieldNameFromFieldList, columns for
' other tables are dropped, and lookup texts such as status, city, person type and debtor position
' are replaced by ids, with missing entries inserted.
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports System.Data.OleDb
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.Controls
Imports ObdaBex.Workspace
Imports ObdaBex.Database
Imports ObdaBex.Utilities
Imports ObdaBex.Functions
Imports System.IO.File
Partial Public Class frmImport
    Inherits XtraForm

    ''' <summary>
    ''' Spremi expects dtImportData not to have been through it already. It adds the import_id,
    ''' project_id and newID columns, and later document_id and person_id. DataColumnCollection.Add
    ''' throws DuplicateNameException for a name that already exists, and the Catch turns that into
    ''' a rollback. The method also reads importType, the identificator names and types,
    ''' documentTransactionType and the chooser controls, so these must be set before it is called.
    ''' </summary>
    Private Sub Spremi()

        ' The wait form opened here is closed by KillWaitForm on the success path and again in the
        ' Catch, so neither exit from the Try leaves it open.
        ShowWaitForm("Importiranje u tijeku", "", Me)

        Dim decimalSeparator() As Char = {","c}
        Dim dtUpdate As DataTable
        Dim dc As DataColumn
        Dim sSQL As String = ""
        Dim sAlfa As String = ""
        Dim existing_id As Long
        ' new_id and existing_id are scratch values shared by every lookup below. new_id is set
        ' back to 0 before each lookup, so a lookup that is skipped reads as "no match".
        Dim new_id As Long

        ' importedDocuments is created anew on every call, so the list offered at the end holds
        ' only ids from this run. Ids are stored as strings and can repeat when several rows touch
        ' the same document.
        importedDocuments = New List(Of String)

        Dim affectedProjects As New List(Of String)
        Dim ProjectsFilter As String = ""

        ' ProjectsFilter stays empty unless projects were picked. It is used only by the "uplate"
        ' and "dug" document lookups, which search every project while it is empty. The other
        ' paths filter by chooserProjects.ID instead.
        If (chooserProjects.IDArray.Count > 0) Then
            ProjectsFilter = chooserProjects.GetSQLWhere("project_id")
        End If

        ' Every write from here down to CommitTransaction shares this transaction. A failure in
        ' any later table, for example the person_data insert, also undoes the Document_import row
        ' and any documents already written.
        Common.BeginTransaction()
        Try
            Dim importId As Integer
            ' The batch inserts the import header and, in the same call, copies SCOPE_IDENTITY()
            ' into @param_out. That gives the identity created by this insert in this scope, not
            ' one created by a trigger or another session.
            sSQL = "INSERT INTO Document_import (description, import_definition_id) VALUES (@description, @import_definition_id) SELECT @param_out=SCOPE_IDENTITY()"
            Dim parametersImport(2) As ObdaBex.Database.DatabaseLayerParameter
            parametersImport(0) = New ObdaBex.Database.DatabaseLayerParameter("@description", ObdaBex.Database.Types.DatabaseLayerDBType.String)
            parametersImport(0).Value = meDescription.Text
            parametersImport(1) = New ObdaBex.Database.DatabaseLayerParameter("@import_definition_id", ObdaBex.Database.Types.DatabaseLayerDBType.Number)
            ' The header records which import definition was chosen, taken from
            ' chooserImportProc.ID, next to the free-text description.
            parametersImport(1).Value = chooserImportProc.ID
            parametersImport(2) = New ObdaBex.Database.DatabaseLayerParameter("@param_out", ObdaBex.Database.Types.DatabaseLayerDBType.Number)
            parametersImport(2).Direction = ParameterDirection.Output
            ' The header is written only when the description value is not Nothing. Otherwise
            ' importId keeps its default of 0, and that 0 is what ends up in every import_id
            ' column below.
            If Not parametersImport(0).Value Is Nothing Then
                Common.ExecuteSQL(sSQL, parametersImport)
                ' The output parameter is read only after ExecuteSQL has run the batch; before
                ' that it holds no identity.
                importId = parametersImport(2).Value
            End If

            ' parametersIdentificator is built once and reused for every identificator lookup.
            ' Only its Value changes from row to row, so each lookup must set Value before calling
            ' GetSingleValue.
            Dim parametersIdentificator(0) As ObdaBex.Database.DatabaseLayerParameter
            parametersIdentificator(0) = New ObdaBex.Database.DatabaseLayerParameter("@identificator", ObdaBex.Database.Types.DatabaseLayerDBType.String)
            Dim parametersPersonData(0) As ObdaBex.Database.DatabaseLayerParameter
            ' parametersPersonData carries the contact text for the person_data existence checks,
            ' so the text itself never becomes part of the SQL string.
            parametersPersonData(0) = New ObdaBex.Database.DatabaseLayerParameter("@name", ObdaBex.Database.Types.DatabaseLayerDBType.String)

            ' These three helper columns travel with every copy of dtImportData. import_id and
            ' project_id are later renamed to real table fields. newID is the row key used to map
            ' database ids back to the source rows.
            dtImportData.Columns.Add("import_id", GetType(Long))
            dtImportData.Columns.Add("project_id", GetType(Long))
            dtImportData.Columns.Add("newID", GetType(Long))
            ' newID starts at 1 and follows row order: three source rows get 1, 2 and 3. If a copy
            ' loses row 2 to duplicate removal, it still carries 1 and 3. Matching by newID
            ' instead of by position therefore keeps the rows aligned.
            For i As Integer = 0 To dtImportData.Rows.Count - 1
                dtImportData.Rows(i)("newID") = i + 1
            Next
            ' import_id is given the header id from above. project_id is given the single project
            ' from chooserProjects.ID, the same project that later filters the document lookups on
            ' the "predmeti" and "kontakti" paths.
            FillDataColumnWithValue(dtImportData, "import_id", importId)
            FillDataColumnWithValue(dtImportData, "project_id", chooserProjects.ID)


            'dokumenti
            If (importType = "predmeti") Then

                ' Validated values are applied to dtImportData before any copy is taken, so every
                ' table built below sees them. Without a document identificator this step is
                ' skipped.
                If (identificatorDocument <> "") Then
                    SetValidatedValues(dtImportData)
                End If

                ' dtDocument is the document-level copy, reduced to one row per identificator
                ' value. dtImportData keeps every source row for the person-level tables that
                ' follow.
                Dim dtDocument As DataTable = dtImportData.Copy()
                'removing the duplicated rows of the document table
                If (identificatorDocument <> "") Then
                    RemoveTableDuplicates(dtDocument, "document", identificatorDocument, identificatorDocumentType)
                End If

                ' The three helper columns get a "document." prefix. The mapping loop below passes
                ' them through unchanged and then strips the prefix again, leaving import_id,
                ' project_id and newID as the column names.
                dtUpdate = dtDocument.Copy
                dtUpdate.Columns("import_id").ColumnName = "document.import_id"
                dtUpdate.Columns("project_id").ColumnName = "document.project_id"
                dtUpdate.Columns("newID").ColumnName = "document.newID"

                ' The loop runs from the last column to the first because columns are removed
                ' inside it. Removing column j shifts only higher indexes, which have already been
                ' visited, so dtUpdate.Columns(j) still points at the intended column.
                For j As Integer = dtUpdate.Columns.Count - 1 To 0 Step -1
                    dc = dtUpdate.Columns(j)
                    sAlfa = ""

                    'Removing the "new" and the "existing" columns
                    If dc.ColumnName.Contains("_new") Or dc.ColumnName.Contains("_existing") Or dc.ColumnName = "show_change_validation" Then
                        ' The "_new", "_existing" and show_change_validation columns are removed
                        ' by name from all three tables at once. As a result, no later copy of
                        ' dtImportData or dtDocument brings them into the status, payment,
                        ' transaction or person sections.
                        dtImportData.Columns.Remove(dc.ColumnName)
                        dtUpdate.Columns.Remove(dc.ColumnName)
                        dtDocument.Columns.Remove(dc.ColumnName)
                    Else

                        'Dont match the default "import_id" or "project_id", because those field names are the same in the database
                        If dc.ColumnName = "document.import_id" Or dc.ColumnName = "document.project_id" Or dc.ColumnName = "document.newID" Then
                            sAlfa = dc.ColumnName
                        Else
                            ' GetFieldNameFromFieldList gives the "table.field" text that the next
                            ' line splits at its first dot. If the result has no dot, IndexOf
                            ' returns -1, Substring(0, -1) throws ArgumentOutOfRangeException, and
                            ' the whole import is rolled back.
                            sAlfa = GetFieldNameFromFieldList(dc.ColumnName)
                        End If

                        ' Worked example of the split used in every section: in
                        ' "document_payment.payment_date" the dot is at index 16 and the length is
                        ' 29. Substring(0, 16) gives the prefix "document_payment", and
                        ' Substring(17, 12) gives the new name "payment_date". In this section
                        ' only columns with the "document" prefix are kept.
                        If sAlfa.Substring(0, sAlfa.IndexOf(".")) = "document" Then
                            dtUpdate.Columns(j).ColumnName = sAlfa.Substring(sAlfa.IndexOf(".") + 1, sAlfa.Length - sAlfa.IndexOf(".") - 1)
                        Else
                            ' Columns that map to other tables are removed from this copy only.
                            ' dtDocument still holds them, which is why the status, payment and
                            ' transaction sections below start again from dtDocument.
                            dtUpdate.Columns.Remove(dc)
                        End If


                    End If


                Next

                ' The id column is added empty before SetExistingRowsId is called with the
                ' document identificator and its type.
                dtUpdate.Columns.Add("id", GetType(Long))

                ' SetExistingRowsId must run after the mapping loop, because the table name and
                ' identificator it is given refer to database field names, which the columns only
                ' carry from this point on.
                SetExistingRowsId(dtUpdate, "document", identificatorDocument, identificatorDocumentType)
                ' "id" is passed as the key column, and newID is named in the array argument.
                ' newID has to stay in dtUpdate after this call, because the loops below match
                ' rows by it.
                Common.UpdateDataTable("document", dtUpdate, "id", New String() {"newID"}, Nothing, False, ObdaBex.Database.Types.DatabaseLayerDBType.Number)

                ' Each document row in dtUpdate adds its id here, so importedDocuments lists the
                ' written documents in dtUpdate row order.
                For Each row As DataRow In dtUpdate.Rows
                    importedDocuments.Add(row.Item("id").ToString())
                Next

                ' id is renamed to document_id so the value can be copied by name into dtDocument
                ' and dtImportData. Their new document_id columns are added without a type and are
                ' therefore String columns.
                dtUpdate.Columns("id").ColumnName = "document_id"
                dtDocument.Columns.Add("document_id")
                dtImportData.Columns.Add("document_id")

                ' columnName is the source column that feeds the document identificator field, and
                ' it is read for rows that still lack a document_id. identificatorDocument itself
                ' is a database field name that is placed directly into the WHERE text.
                Dim columnName As String = GetColumnNameFromFieldList(identificatorDocument)

                For Each row As Object In dtImportData.Rows
                    For Each row2 As Object In dtUpdate.Rows
                        ' A source row whose newID does not appear in dtUpdate, such as one
                        ' dropped by the duplicate removal, still has DBNull after this scan and
                        ' is handled by the lookup below.
                        If (row.Item("newID") = row2.Item("newID")) Then
                            row.Item("document_id") = row2.Item("document_id")
                        End If
                    Next
                    ' The fallback finds an existing document with the same identificator value
                    ' inside the chosen project, for example the document written for the first of
                    ' several duplicate rows. Concatenating with "" turns a DBNull cell into an
                    ' empty string for the parameter.
                    If identificatorDocument <> "" And IsDBNull(row.Item("document_id")) Then
                        parametersIdentificator(0).Value = row.Item(columnName) & ""
                        sSQL = "SELECT TOP 1 id FROM document WHERE " & identificatorDocument & " = @identificator AND project_id = " & chooserProjects.ID
                        row.Item("document_id") = Common.GetSingleValue(sSQL, parametersIdentificator)
                    End If
                Next


                'setting the document_id values for the duplicated rows
                For Each row As Object In dtDocument.Rows
                    ' The same matching is repeated for dtDocument, so its document_id column is
                    ' filled before the status, payment and transaction copies are taken from it.
                    For Each row2 As Object In dtUpdate.Rows
                        If (row.Item("newID") = row2.Item("newID")) Then
                            row.Item("document_id") = row2.Item("document_id")
                        End If
                    Next
                    If identificatorDocument <> "" And IsDBNull(row.Item("document_id")) Then
                        parametersIdentificator(0).Value = row.Item(columnName) & ""
                        sSQL = "SELECT TOP 1 id FROM document WHERE " & identificatorDocument & " = @identificator AND project_id = " & chooserProjects.ID
                        row.Item("document_id") = Common.GetSingleValue(sSQL, parametersIdentificator)
                    End If
                Next
                'end

                'status
                dtUpdate = dtDocument.Copy
                ' The status copy keeps document_id and import_id under "document_status." names
                ' and drops project_id and newID. All other columns survive only if they map to
                ' document_status.
                dtUpdate.Columns("document_id").ColumnName = "document_status.document_id"
                dtUpdate.Columns("import_id").ColumnName = "document_status.import_id"
                dtUpdate.Columns.Remove("project_id")
                dtUpdate.Columns.Remove("newID")

                For j As Integer = dtUpdate.Columns.Count - 1 To 0 Step -1
                    dc = dtUpdate.Columns(j)
                    sAlfa = ""
                    If dc.ColumnName = "document_status.import_id" Or dc.ColumnName = "document_status.document_id" Then
                        sAlfa = dc.ColumnName
                    Else
                        sAlfa = GetFieldNameFromFieldList(dc.ColumnName)
                    End If

                    If sAlfa.Substring(0, sAlfa.IndexOf(".")) = "document_status" Then
                        dtUpdate.Columns(j).ColumnName = sAlfa.Substring(sAlfa.IndexOf(".") + 1, sAlfa.Length - sAlfa.IndexOf(".") - 1)
                    Else
                        dtUpdate.Columns.Remove(dc)
                    End If

                Next

                ' The SELECT returns its id through GetSingleValue. The INSERT needs @param_out as
                ' an Output parameter to hand back SCOPE_IDENTITY(), which is why the direction is
                ' changed just before the insert.
                Dim parameterStatus(1) As ObdaBex.Database.DatabaseLayerParameter
                parameterStatus(0) = New ObdaBex.Database.DatabaseLayerParameter("@name", ObdaBex.Database.Types.DatabaseLayerDBType.String)
                parameterStatus(1) = New ObdaBex.Database.DatabaseLayerParameter("@param_out", ObdaBex.Database.Types.DatabaseLayerDBType.Number)
                parameterStatus(1).Direction = ParameterDirection.ReturnValue

                ' The status_id column holds status names from the file, which are replaced by
                ' Status ids. The loop runs backwards because rows are removed at index i inside
                ' it, and removing row i does not move the rows with lower indexes that are still
                ' to be visited.
                If dtUpdate.Columns.Contains("status_id") Then
                    For i As Integer = dtUpdate.Rows.Count - 1 To 0 Step -1
                        new_id = 0
                        parameterStatus(0).Value = dtUpdate.Rows(i).Item("status_id")
                        parameterStatus(1).Value = 0
                        sSQL = "SELECT TOP 1 id FROM Status WHERE name = @name"
                        If Not parameterStatus(0).Value Is Nothing Then
                            ' A name found in Status gives its id directly. The code treats 0 as
                            ' "no match" and then inserts the name as a new Status row.
                            new_id = Common.GetSingleValue(sSQL, parameterStatus)
                        End If

                        If new_id <> 0 Then
                            dtUpdate.Rows(i).Item("status_id") = new_id
                        Else
                            sSQL = "INSERT INTO Status (name) VALUES (@name) SELECT @param_out=SCOPE_IDENTITY()"
                            parameterStatus(0).Value = dtUpdate.Rows(i).Item("status_id")
                            parameterStatus(1).Direction = ParameterDirection.Output
                            If Not parameterStatus(0).Value Is Nothing Then
                                Common.ExecuteSQL(sSQL, parameterStatus)
                                ' The new identity replaces the name in the row. A later row with
                                ' the same name then finds it through the SELECT, because the
                                ' insert already ran inside the same open transaction.
                                new_id = parameterStatus(1).Value
                                dtUpdate.Rows(i).Item("status_id") = new_id
                            End If
                        End If

                        ' A row whose status_id still reads as 0 through DBNullLong after
                        ' resolution is removed, so no document_status row is written without a
                        ' status.
                        If DBNullLong(dtUpdate.Rows(i).Item("status_id")) = 0 Then
                            dtUpdate.Rows.RemoveAt(i)
                        End If

                    Next
                End If

                ' With only document_id and import_id left, the count is 2 and nothing is written.
                ' A single mapped document_status field raises the count to 3 and enables the
                ' write.
                If dtUpdate.Columns.Count > 2 Then
                    ' The id column is added only after the count test, so it never counts as one
                    ' of the fields that justify a write.
                    dtUpdate.Columns.Add("id", GetType(Long))
                    Common.UpdateDataTable("document_status", dtUpdate, "", Nothing, Nothing, False, ObdaBex.Database.Types.DatabaseLayerDBType.Number)
                End If


                'dokument uplata
                dtUpdate = dtDocument.Copy
                ' The payment copy follows the same pattern, keeping document_id and import_id
                ' under "document_payment." names and dropping project_id and newID.
                dtUpdate.Columns("document_id").ColumnName = "document_payment.document_id"
                dtUpdate.Columns("import_id").ColumnName = "document_payment.import_id"
                dtUpdate.Columns.Remove("project_id")
                dtUpdate.Columns.Remove("newID")

                ' GetColumnNameFromFieldList gives the source column mapped to
                ' document_payment.payment_date. If none is mapped, a column already carrying the
                ' full "document_payment.payment_date" name is added. The loop below keeps it
                ' without a lookup, and later it is filled with the current date.
                If Not dtUpdate.Columns.Contains(GetColumnNameFromFieldList("document_payment.payment_date")) Then
                    dtUpdate.Columns.Add("document_payment.payment_date", GetType(Date))
                End If

                For j As Integer = dtUpdate.Columns.Count - 1 To 0 Step -1
                    dc = dtUpdate.Columns(j)
                    sAlfa = ""
                    'dont match the default "import_id", "document_id" and "payment date" because the field names are the same in the database
                    If dc.ColumnName = "document_payment.import_id" Or dc.ColumnName = "document_payment.document_id" Or dc.ColumnName = "document_payment.payment_date" Then
                        sAlfa = dc.ColumnName
                    Else
                        sAlfa = GetFieldNameFromFieldList(dc.ColumnName)
                    End If

                    If sAlfa.Substring(0, sAlfa.IndexOf(".")) = "document_payment" Then
                        dtUpdate.Columns(j).ColumnName = sAlfa.Substring(sAlfa.IndexOf(".") + 1, sAlfa.Length - sAlfa.IndexOf(".") - 1)
                    Else
                        dtUpdate.Columns.Remove(dc)
                    End If

                Next
                Dim d As DateTime
                For Each row As DataRow In dtUpdate.Rows
                    ' Any payment_date text that Date.TryParse cannot read under the current
                    ' culture, including empty or DBNull cells passed through DBNullStr, is
                    ' replaced by today's date without a time part.
                    If Not Date.TryParse(DBNullStr(row.Item("payment_date")), d) Then
                        row.Item("payment_date") = DateTime.Now.Date
                    End If
                Next


                'Updating or inserting only if there are columns to insert other than "id"
                If dtUpdate.Columns.Count > 3 Then
                    dtUpdate.Columns.Add("id", GetType(Long))
                    Common.UpdateDataTable("document_payment", dtUpdate, "", Nothing, Nothing, False, ObdaBex.Database.Types.DatabaseLayerDBType.Number)
                End If

                'dokument dug
                dtUpdate = dtDocument.Copy
                ' The transaction copy is built the same way, under "document_transaction." names
                ' and again starting from dtDocument.
                dtUpdate.Columns("document_id").ColumnName = "document_transaction.document_id"
                dtUpdate.Columns("import_id").ColumnName = "document_transaction.import_id"
                dtUpdate.Columns.Remove("project_id")
                dtUpdate.Columns.Remove("newID")

                ' The three date columns are added under their full names when they are not
                ' mapped, so the date rules below can always read transaction_date, interest_date
                ' and value_date.
                If Not dtUpdate.Columns.Contains(GetColumnNameFromFieldList("document_transaction.transaction_date")) Then
                    dtUpdate.Columns.Add("document_transaction.transaction_date", GetType(Date))
                End If
                If Not dtUpdate.Columns.Contains(GetColumnNameFromFieldList("document_transaction.interest_date")) Then
                    dtUpdate.Columns.Add("document_transaction.interest_date", GetType(Date))
                End If
                If Not dtUpdate.Columns.Contains(GetColumnNameFromFieldList("document_transaction.value_date")) Then
                    dtUpdate.Columns.Add("document_transaction.value_date", GetType(Date))
                End If

                For j As Integer = dtUpdate.Columns.Count - 1 To 0 Step -1
                    dc = dtUpdate.Columns(j)
                    sAlfa = ""
                    'dont match the default "import_id", "document_id", "transaction_date", "value_date" and "interest_date"
                    If dc.ColumnName = "document_transaction.import_id" Or dc.ColumnName = "document_transaction.document_id" _
                        Or dc.ColumnName = "document_transaction.transaction_date" Or dc.ColumnName = "document_transaction.value_date" Or dc.ColumnName = "document_transaction.interest_date" Then
                        sAlfa = dc.ColumnName
                    Else
                        sAlfa = GetFieldNameFromFieldList(dc.ColumnName)
                    End If

                    If sAlfa.Substring(0, sAlfa.IndexOf(".")) = "document_transaction" Then
                        dtUpdate.Columns(j).ColumnName = sAlfa.Substring(sAlfa.IndexOf(".") + 1, sAlfa.Length - sAlfa.IndexOf(".") - 1)
                    Else
                        dtUpdate.Columns.Remove(dc)
                    End If
                Next

                Dim d1 As Date
                Dim d2 As Date
                Dim d3 As Date

                ' A date counts as present when Date.TryParse accepts its text. The branches fill
                ' missing dates from the others, with value_date as the usual source. Example: if
                ' only interest_date is present, value_date takes its value and then
                ' transaction_date takes value_date, so all three become equal.
                For Each row As DataRow In dtUpdate.Rows
                    'filling the interest date and the value date values
                    'if there are no interest and value dates
                    If (Date.TryParse(DBNullStr(row.Item("transaction_date")), d1)) And (Not Date.TryParse(DBNullStr(row.Item("value_date")), d2)) And (Not Date.TryParse(DBNullStr(row.Item("interest_date")), d3)) Then
                        row.Item("value_date") = row.Item("transaction_date")
                        row.Item("interest_date") = row.Item("value_date")
                        'if there is no interest date
                    ElseIf (Date.TryParse(DBNullStr(row.Item("transaction_date")), d1)) And (Date.TryParse(DBNullStr(row.Item("value_date")), d2)) And (Not Date.TryParse(DBNullStr(row.Item("interest_date")), d3)) Then
                        row.Item("interest_date") = row.Item("value_date")
                        'if there is only the value date
                    ElseIf (Not Date.TryParse(DBNullStr(row.Item("transaction_date")), d1)) And (Date.TryParse(DBNullStr(row.Item("value_date")), d2)) And (Not Date.TryParse(DBNullStr(row.Item("interest_date")), d3)) Then
                        row.Item("transaction_date") = row.Item("value_date")
                        row.Item("interest_date") = row.Item("value_date")
                        'if the transaction date is not provided
                    ElseIf (Not Date.TryParse(DBNullStr(row.Item("transaction_date")), d1)) And (Date.TryParse(DBNullStr(row.Item("value_date")), d2)) And (Date.TryParse(DBNullStr(row.Item("interest_date")), d3)) Then
                        row.Item("transaction_date") = row.Item("value_date")
                        'if only the interest date is provided
                    ElseIf (Not Date.TryParse(DBNullStr(row.Item("transaction_date")), d1)) And (Not Date.TryParse(DBNullStr(row.Item("value_date")), d2)) And (Date.TryParse(DBNullStr(row.Item("interest_date")), d3)) Then
                        row.Item("value_date") = row.Item("interest_date")
                        row.Item("transaction_date") = row.Item("value_date")
                        'if there are no dates
                    ElseIf (Not Date.TryParse(DBNullStr(row.Item("transaction_date")), d1)) And (Not Date.TryParse(DBNullStr(row.Item("value_date")), d2)) And (Not Date.TryParse(DBNullStr(row.Item("interest_date")), d3)) Then
                        ' When none of the dates parses, all three become today's date without a
                        ' time part, passed along through transaction_date and then value_date.
                        row.Item("transaction_date") = Date.Now.Date
                        row.Item("value_date") = row.Item("transaction_date")
                        row.Item("interest_date") = row.Item("value_date")
                    End If

                Next

                ' transaction_type is added after the date rules and set to "G". It therefore
                ' counts toward the column total tested next.
                dtUpdate.Columns.Add("transaction_type")
                FillDataColumnWithValue(dtUpdate, "transaction_type", "G")

                'Updating or inserting only if there are columns to insert other than "id" (dont count the "transaction_type" column)
                If dtUpdate.Columns.Count > 6 Then
                    dtUpdate.Columns.Add("id", GetType(Long))
                    Common.UpdateDataTable("document_transaction", dtUpdate, "", Nothing, Nothing, False, ObdaBex.Database.Types.DatabaseLayerDBType.Number)
                End If

                'osoba
                dtUpdate = dtImportData.Copy()
                If DBNullStr(identificatorPerson) <> "" Then
                    RemoveTableDuplicates(dtUpdate, "person", identificatorPerson, identificatorPersonType)
                End If

                ' import_id and newID pass through the mapping with a "person." prefix. project_id
                ' and document_id are removed beforehand because neither is written to person.
                dtUpdate.Columns("import_id").ColumnName = "person.import_id"
                dtUpdate.Columns("newID").ColumnName = "person.newID"
                dtUpdate.Columns.Remove("project_id")
                dtUpdate.Columns.Remove("document_id")

                For j As Integer = dtUpdate.Columns.Count - 1 To 0 Step -1
                    dc = dtUpdate.Columns(j)
                    sAlfa = ""
                    If dc.ColumnName = "person.import_id" Or dc.ColumnName = "person.newID" Then
                        sAlfa = dc.ColumnName
                    Else
                        sAlfa = GetFieldNameFromFieldList(dc.ColumnName)
                    End If

                    If sAlfa.Substring(0, sAlfa.IndexOf(".")) = "person" Then
                        dtUpdate.Columns(j).ColumnName = sAlfa.Substring(sAlfa.IndexOf(".") + 1, sAlfa.Length - sAlfa.IndexOf(".") - 1)
                    Else
                        dtUpdate.Columns.Remove(dc)
                    End If

                Next

                'Inserting the city and zipcode values (if the fields can be matched
                'with the "person.city_id" and "person.zipcode" columns

                Dim parametersCity(2) As ObdaBex.Database.DatabaseLayerParameter
                ' The three City parameters are passed together to every City statement, so
                ' whichever parameter a statement does not use still receives a value.
                parametersCity(0) = New ObdaBex.Database.DatabaseLayerParameter("@name", ObdaBex.Database.Types.DatabaseLayerDBType.String)
                parametersCity(1) = New ObdaBex.Database.DatabaseLayerParameter("@param_out", ObdaBex.Database.Types.DatabaseLayerDBType.Number)

                parametersCity(2) = New ObdaBex.Database.DatabaseLayerParameter("@zipcode", ObdaBex.Database.Types.DatabaseLayerDBType.String)

                ' Addresses arrive as text: city_id holds a city name and zipcode a postal code.
                ' Zipcode only means a lookup by zip, and a new City gets the name "----------".
                ' City only means a lookup by name, and a new City has no zip. Both means a lookup
                ' by zip, and a new City gets both values.
                If dtUpdate.Columns.Contains("zipcode") And Not dtUpdate.Columns.Contains("city_id") Then
                    ' With only a zipcode mapped, city_id does not exist yet, so it is added as an
                    ' untyped String column to receive the ids.
                    dtUpdate.Columns.Add("city_id")
                    For Each row As Object In dtUpdate.Rows
                        new_id = 0
                        parametersCity(2).Value = row.Item("zipcode")
                        parametersCity(1).Value = 0
                        ' The insert below always binds @name, so for cities created from a zip
                        ' code alone the name parameter carries the fixed "----------" text.
                        parametersCity(0).Value = "----------"
                        sSQL = "SELECT TOP 1 id FROM City WHERE zip = @zipcode"
                        If Not parametersCity(2).Value Is Nothing Then
                            new_id = Common.GetSingleValue(sSQL, parametersCity)
                        End If

                        If new_id <> 0 Then
                            row.Item("city_id") = new_id
                        Else
                            sSQL = "INSERT INTO City (zip, name) VALUES (@zipcode, @name) SELECT @param_out=SCOPE_IDENTITY()"
                            parametersCity(0).Value = "----------"
                            parametersCity(2).Value = row.Item("zipcode")
                            ' Switching @param_out to Output lets the SCOPE_IDENTITY() value be
                            ' read back right after ExecuteSQL.
                            parametersCity(1).Direction = ParameterDirection.Output
                            If Not parametersCity(2).Value Is Nothing Then
                                Common.ExecuteSQL(sSQL, parametersCity)
                                new_id = parametersCity(1).Value
                            End If
                            ' new_id is assigned even when the insert was skipped; in that case
                            ' the row gets the 0 left from the start of the iteration.
                            row.Item("city_id") = new_id
                        End If
                    Next
                ElseIf dtUpdate.Columns.Contains("city_id") And Not dtUpdate.Columns.Contains("zipcode") Then
                    For Each row As Object In dtUpdate.Rows
                        new_id = 0
                        parametersCity(0).Value = row.Item("city_id")
                        parametersCity(1).Value = 0
                        ' The zip parameter is set to "" because the whole parameter array goes to
                        ' a SELECT and an INSERT that use only @name.
                        parametersCity(2).Value = ""
                        sSQL = "SELECT TOP 1 id FROM City WHERE name = @name"
                        If Not parametersCity(0).Value Is Nothing Then
                            new_id = Common.GetSingleValue(sSQL, parametersCity)
                        End If

                        If new_id <> 0 Then
                            row.Item("city_id") = new_id
                        Else
                            sSQL = "INSERT INTO City (name) VALUES (@name) SELECT @param_out=SCOPE_IDENTITY()"
                            parametersCity(0).Value = row.Item("city_id")
                            parametersCity(2).Value = ""
                            parametersCity(1).Direction = ParameterDirection.Output
                            If Not parametersCity(0).Value Is Nothing Then
                                Common.ExecuteSQL(sSQL, parametersCity)
                                new_id = parametersCity(1).Value
                            End If
                            row.Item("city_id") = new_id
                        End If
                    Next
                ElseIf dtUpdate.Columns.Contains("city_id") And dtUpdate.Columns.Contains("zipcode") Then
                    For Each row As Object In dtUpdate.Rows
                        new_id = 0
                        parametersCity(0).Value = row.Item("city_id")
                        parametersCity(1).Value = 0
                        parametersCity(2).Value = row.Item("zipcode")
                        ' In the combined case the zip alone decides the match. An existing City
                        ' with the same zip is reused, and the name in the row is not compared
                        ' with it.
                        sSQL = "SELECT TOP 1 id FROM City WHERE zip = @zipcode"
                        If Not parametersCity(0).Value Is Nothing Or Not parametersCity(2).Value Is Nothing Then 'both columns must not be null for the insert query
                            new_id = Common.GetSingleValue(sSQL, parametersCity)
                        End If

                        If new_id <> 0 Then
                            row.Item("city_id") = new_id
                        Else
                            sSQL = "INSERT INTO City (zip, name) VALUES (@zipcode, @name) SELECT @param_out=SCOPE_IDENTITY()"
                            parametersCity(0).Value = row.Item("city_id")
                            parametersCity(2).Value = row.Item("zipcode")
                            parametersCity(1).Direction = ParameterDirection.Output
                            If Not parametersCity(0).Value Is Nothing Or Not parametersCity(2).Value Is Nothing Then
                                Common.ExecuteSQL(sSQL, parametersCity)
                                new_id = parametersCity(1).Value
                            End If
                            row.Item("city_id") = new_id
                        End If
                    Next
                End If

                ' The residence address follows the same three cases using residence_zipcode and
                ' residence_city_id.
                If dtUpdate.Columns.Contains("residence_zipcode") And Not dtUpdate.Columns.Contains("residence_city_id") Then
                    dtUpdate.Columns.Add("residence_city_id")
                    For Each row As DataRow In dtUpdate.Rows
                        new_id = 0
                        parametersCity(2).Value = row.Item("residence_zipcode")
                        parametersCity(1).Value = 0
                        parametersCity(0).Value = "----------"
                        sSQL = "SELECT TOP 1 id FROM City WHERE zip = @zipcode"
                        If Not parametersCity(2).Value Is Nothing Then
                            new_id = Common.GetSingleValue(sSQL, parametersCity)
                        End If

                        If new_id <> 0 Then
                            row.Item("residence_city_id") = new_id
                        Else
                            sSQL = "INSERT INTO City (zip, name) VALUES (@zipcode, @name) SELECT @param_out=SCOPE_IDENTITY()"
                            parametersCity(0).Value = "----------"
                            parametersCity(2).Value = row.Item("residence_zipcode")
                            parametersCity(1).Direction = ParameterDirection.Output
                            If Not parametersCity(2).Value Is Nothing Then
                                Common.ExecuteSQL(sSQL, parametersCity)
                                new_id = parametersCity(1).Value
                            End If
                            row.Item("residence_city_id") = new_id
                        End If
                    Next
                ElseIf dtUpdate.Columns.Contains("residence_city_id") And Not dtUpdate.Columns.Contains("residence_zipcode") Then
                    For Each row As DataRow In dtUpdate.Rows
                        new_id = 0
                        ' DBNullStr turns DBNull cells into text before they are sent as the name
                        ' parameter, which the first city block does not do.
                        parametersCity(0).Value = DBNullStr(row.Item("residence_city_id"))
                        parametersCity(1).Value = 0
                        parametersCity(2).Value = ""
                        sSQL = "SELECT TOP 1 id FROM City WHERE name = @name"
                        If Not parametersCity(0).Value Is Nothing Then
                            new_id = Common.GetSingleValue(sSQL, parametersCity)
                        End If

                        If new_id <> 0 Then
                            row.Item("residence_city_id") = new_id
                        Else
                            sSQL = "INSERT INTO City (name) VALUES (@name) SELECT @param_out=SCOPE_IDENTITY()"
                            parametersCity(0).Value = DBNullStr(row.Item("residence_city_id"))
                            parametersCity(2).Value = ""
                            parametersCity(1).Direction = ParameterDirection.Output
                            If Not parametersCity(0).Value Is Nothing Then
                                Common.ExecuteSQL(sSQL, parametersCity)
                                new_id = parametersCity(1).Value
                            End If
                            row.Item("residence_city_id") = new_id
                        End If
                    Next
                ElseIf dtUpdate.Columns.Contains("residence_city_id") And dtUpdate.Columns.Contains("residence_zipcode") Then
                    For Each row As DataRow In dtUpdate.Rows
                        new_id = 0
                        parametersCity(0).Value = DBNullStr(row.Item("residence_city_id"))
                        parametersCity(1).Value = 0
                        parametersCity(2).Value = DBNullStr(row.Item("residence_zipcode"))
                        sSQL = "SELECT TOP 1 id FROM City WHERE zip = @zipcode"
                        If Not parametersCity(0).Value Is Nothing Then
                            new_id = Common.GetSingleValue(sSQL, parametersCity)

                        End If

                        If new_id <> 0 Then
                            row.Item("residence_city_id") = new_id
                        Else
                            sSQL = "INSERT INTO City (zip, name) VALUES (@zipcode, @name) SELECT @param_out=SCOPE_IDENTITY()"
                            parametersCity(0).Value = DBNullStr(row.Item("residence_city_id"))
                            parametersCity(2).Value = DBNullStr(row.Item("residence_zipcode"))
                            parametersCity(1).Direction = ParameterDirection.Output
                            If Not parametersCity(0).Value Is Nothing Then
                                Common.ExecuteSQL(sSQL, parametersCity)
                                new_id = parametersCity(1).Value
                            End If
                            row.Item("residence_city_id") = new_id
                        End If
                    Next
                End If

                'The zipcode columns from the person table do not exist in the database
                If dtUpdate.Columns.Contains("zipcode") Then
                    dtUpdate.Columns.Remove("zipcode")
                End If
                If dtUpdate.Columns.Contains("residence_zipcode") Then
                    dtUpdate.Columns.Remove("residence_zipcode")
                End If

                'Inserting the person type if the field can be matched with the
                'person.person_type_id column
                Dim iMark As Long
                Dim parametersPT(2) As ObdaBex.Database.DatabaseLayerParameter
                parametersPT(0) = New ObdaBex.Database.DatabaseLayerParameter("@mark", ObdaBex.Database.Types.DatabaseLayerDBType.String)
                parametersPT(1) = New ObdaBex.Database.DatabaseLayerParameter("@param_out", ObdaBex.Database.Types.DatabaseLayerDBType.Number)
                parametersPT(2) = New ObdaBex.Database.DatabaseLayerParameter("@name", ObdaBex.Database.Types.DatabaseLayerDBType.String)

                ' iMark is the id of the Person_type whose mark is 'P'. The code treats 0 as "no
                ' such type" and then applies no default type.
                sSQL = "SELECT TOP 1 id FROM Person_type WHERE mark = 'P'"
                iMark = Common.GetSingleValue(sSQL)

                ' When person_type_id is mapped, a non-empty cell holds a type name that is looked
                ' up or inserted, and an empty cell falls back to iMark. When it is not mapped, a
                ' Long column filled with iMark is added instead.
                If dtUpdate.Columns.Contains("person_type_id") Then
                    For Each row As DataRow In dtUpdate.Rows
                        If DBNullStr(row.Item("person_type_id")) <> "" Then
                            new_id = 0
                            parametersPT(2).Value = row.Item("person_type_id")
                            parametersPT(1).Value = 0
                            parametersPT(0).Value = ""
                            sSQL = "SELECT TOP 1 id FROM Person_type WHERE name = @name"
                            If Not parametersPT(2).Value Is Nothing Then
                                new_id = Common.GetSingleValue(sSQL, parametersPT)
                            End If

                            If new_id <> 0 Then
                                row.Item("person_type_id") = new_id
                            Else
                                sSQL = "INSERT INTO Person_type (mark, name) VALUES (@mark, @name) SELECT @param_out=SCOPE_IDENTITY()"
                                parametersPT(2).Value = row.Item("person_type_id")
                                ' A new Person_type takes the first character of its name as its
                                ' mark, so "Xyz" gives "X". The enclosing branch requires a
                                ' non-empty DBNullStr value, so Substring(0, 1) always has a
                                ' character to take.
                                parametersPT(0).Value = row.Item("person_type_id").ToString.Substring(0, 1)
                                parametersPT(1).Direction = ParameterDirection.Output
                                If Not parametersPT(2).Value Is Nothing And Not parametersPT(0).Value Is Nothing Then
                                    Common.ExecuteSQL(sSQL, parametersPT)
                                    new_id = parametersPT(1).Value
                                End If
                                row.Item("person_type_id") = new_id
                            End If
                        Else
                            If iMark <> 0 Then
                                row.Item("person_type_id") = iMark
                            End If
                        End If
                    Next
                Else
                    ' Without a mapped type column and without a 'P' type in the database, no
                    ' person_type_id column is added, and the person write proceeds without it.
                    If iMark <> 0 Then
                        dtUpdate.Columns.Add("person_type_id", GetType(Long))
                        FillDataColumnWithValue(dtUpdate, "person_type_id", iMark)
                    End If
                End If

                ' As with documents, an empty id column is added before SetExistingRowsId is
                ' called with the person identificator. Persons are written only when a name
                ' column is mapped. Without one, the ids come only from the identificator lookup
                ' below.
                dtUpdate.Columns.Add("id", GetType(Long))
                SetExistingRowsId(dtUpdate, "person", identificatorPerson, identificatorPersonType)
                If dtUpdate.Columns.Contains("name") Then
                    Common.UpdateDataTable("person", dtUpdate, "id", New String() {"newID"}, Nothing, False, ObdaBex.Database.Types.DatabaseLayerDBType.Number)
                End If
                ' id is renamed to person_id so it can be copied by name into the new, untyped
                ' person_id column of dtImportData.
                dtUpdate.Columns("id").ColumnName = "person_id"
                dtImportData.Columns.Add("person_id")

                Dim columnName1 As String = GetColumnNameFromFieldList(identificatorPerson)

                ' Rows are matched by newID as for documents. The fallback looks up the person by
                ' identificator with no project condition, unlike the document lookup.
                For Each row As Object In dtImportData.Rows
                    For Each row2 As Object In dtUpdate.Rows
                        If (row.Item("newID") = row2.Item("newID")) Then
                            row.Item("person_id") = row2.Item("person_id")
                        End If
                    Next
                    If identificatorPerson <> "" And IsDBNull(row.Item("person_id")) Then
                        parametersIdentificator(0).Value = row.Item(columnName1) & ""
                        sSQL = "SELECT TOP 1 id FROM person WHERE " & identificatorPerson & " = @identificator"
                        row.Item("person_id") = Common.GetSingleValue(sSQL, parametersIdentificator)
                    End If
                Next

                'person data
                dtUpdate = dtImportData.Copy()
                dtUpdate.Columns("import_id").ColumnName = "person_data.import_id"
                dtUpdate.Columns("person_id").ColumnName = "person_data.person_id"
                dtUpdate.Columns.Remove("project_id")
                dtUpdate.Columns.Remove("document_id")
                dtUpdate.Columns.Remove("newId")

                For j As Integer = dtUpdate.Columns.Count - 1 To 0 Step -1
                    dc = dtUpdate.Columns(j)
                    sAlfa = ""
                    If dc.ColumnName = "person_data.import_id" Or dc.ColumnName = "person_data.person_id" Then
                        sAlfa = dc.ColumnName
                    Else
                        sAlfa = GetFieldNameFromFieldList(dc.ColumnName)
                    End If

                    If sAlfa.Substring(0, sAlfa.IndexOf(".")) = "person_data" Then
                        If sAlfa.Contains("telefon") Or sAlfa.Contains("mobitel") Or sAlfa.Contains("email") Then
                            ' Phone, mobile and email fields get the column index appended,
                            ' because several source columns can map to the same field. A telefon
                            ' field fed from columns 4 and 7 becomes "telefon4" and "telefon7";
                            ' DataColumnCollection would otherwise reject the second name. The
                            ' Contains checks below still recognise both.
                            dtUpdate.Columns(j).ColumnName = sAlfa.Substring(sAlfa.IndexOf(".") + 1, sAlfa.Length - sAlfa.IndexOf(".") - 1) & j.ToString
                        Else
                            dtUpdate.Columns(j).ColumnName = sAlfa.Substring(sAlfa.IndexOf(".") + 1, sAlfa.Length - sAlfa.IndexOf(".") - 1)
                        End If
                    Else
                        dtUpdate.Columns.Remove(dc)
                    End If
                Next

                'checking if the data rows exist in the database
                If dtUpdate.Columns.Count > 2 Then
                    ' dtPDSQL is built from scratch rather than copied from dtUpdate. One source
                    ' row can give several person_data rows, one per phone, mobile or email
                    ' column.
                    Dim dtPDSQL As New DataTable
                    dtPDSQL.Columns.Add("name", GetType(String))
                    dtPDSQL.Columns.Add("person_id", GetType(Long))
                    dtPDSQL.Columns.Add("id", GetType(Long))
                    dtPDSQL.Columns.Add("data_type", GetType(String))
                    dtPDSQL.Columns.Add("import_id", GetType(Long))

                    ' Every column of every row is tested, and rows whose person_id reads as 0 are
                    ' skipped. A column is treated as phone, mobile or email according to the
                    ' first of those words its name contains, and empty values are ignored.
                    For Each dRow As DataRow In dtUpdate.Rows
                        For Each dCol As DataColumn In dtUpdate.Columns
                            If DBNullLong(dRow.Item("person_id")) <> 0 Then
                                If dCol.ColumnName.Contains("telefon") AndAlso dRow.Item(dCol.ColumnName).ToString() <> "" Then
                                    parametersPersonData(0).Value = dRow.Item(dCol.ColumnName).ToString()
                                    ' The person id is concatenated into the SQL as a number,
                                    ' while the contact text goes through @name. The query only
                                    ' asks whether this person already has this exact value.
                                    sSQL = "SELECT TOP 1 id FROM person_data WHERE person_id= " & dRow.Item("person_id") & " AND name= @name"
                                    existing_id = Common.GetSingleValue(sSQL, parametersPersonData)

                                    ' A value is added only when neither the database nor dtPDSQL
                                    ' already has it for the same person, whatever its data_type.
                                    ' If the same number appears in a telefon and a mobitel
                                    ' column, only the first in column order is kept, with that
                                    ' column's data_type.
                                    If existing_id = 0 AndAlso (From rw As DataRow In dtPDSQL Where rw.Item("person_id") = dRow.Item("person_id") And rw.Item("name") = dRow.Item(dCol.ColumnName).ToString()).LongCount = 0 Then
                                        Dim drPDSQL As DataRow = dtPDSQL.NewRow
                                        drPDSQL.Item("person_id") = dRow.Item("person_id")
                                        drPDSQL.Item("name") = dRow.Item(dCol.ColumnName).ToString()
                                        ' data_type is "P" for telefon columns, "C" for mobitel
                                        ' and "E" for email, and each collected row carries
                                        ' importId.
                                        drPDSQL.Item("data_type") = "P"
                                        drPDSQL.Item("import_id") = importId
                                        dtPDSQL.Rows.Add(drPDSQL)
                                    End If

                                ElseIf dCol.ColumnName.Contains("mobitel") AndAlso dRow.Item(dCol.ColumnName).ToString() <> "" Then
                                    parametersPersonData(0).Value = dRow.Item(dCol.ColumnName).ToString()
                                    sSQL = "SELECT TOP 1 id FROM person_data WHERE person_id= " & dRow.Item("person_id") & " AND name= @name"
                                    existing_id = Common.GetSingleValue(sSQL, parametersPersonData)

                                    If existing_id = 0 AndAlso (From rw As DataRow In dtPDSQL Where rw.Item("person_id") = dRow.Item("person_id") And rw.Item("name") = dRow.Item(dCol.ColumnName).ToString()).LongCount = 0 Then
                                        Dim drPDSQL As DataRow = dtPDSQL.NewRow
                                        drPDSQL.Item("person_id") = dRow.Item("person_id")
                                        drPDSQL.Item("name") = dRow.Item(dCol.ColumnName).ToString()
                                        drPDSQL.Item("data_type") = "C"
                                        drPDSQL.Item("import_id") = importId
                                        dtPDSQL.Rows.Add(drPDSQL)
                                    End If
                                ElseIf dCol.ColumnName.Contains("email") AndAlso dRow.Item(dCol.ColumnName).ToString() <> "" Then
                                    parametersPersonData(0).Value = dRow.Item(dCol.ColumnName).ToString()
                                    sSQL = "SELECT TOP 1 id FROM person_data WHERE person_id= " & dRow.Item("person_id") & " AND name= @name"
                                    existing_id = Common.GetSingleValue(sSQL, parametersPersonData)

                                    If existing_id = 0 AndAlso (From rw As DataRow In dtPDSQL Where rw.Item("person_id") = dRow.Item("person_id") And rw.Item("name") = dRow.Item(dCol.ColumnName).ToString()).LongCount = 0 Then
                                        Dim drPDSQL As DataRow = dtPDSQL.NewRow
                                        drPDSQL.Item("person_id") = dRow.Item("person_id")
                                        drPDSQL.Item("name") = dRow.Item(dCol.ColumnName).ToString()
                                        drPDSQL.Item("data_type") = "E"
                                        drPDSQL.Item("import_id") = importId
                                        dtPDSQL.Rows.Add(drPDSQL)
                                    End If
                                End If
                            End If
                        Next
                    Next

                    ' All collected contact values are written in one call that passes "" as the
                    ' key argument, whereas the document and person writes pass "id".
                    Common.UpdateDataTable("person_data", dtPDSQL, "", Nothing, Nothing, False, ObdaBex.Database.Types.DatabaseLayerDBType.Number)

                End If


                'document person 
                dtUpdate = dtImportData.Copy
                dtUpdate.Columns("document_id").ColumnName = "document_person.document_id"
                dtUpdate.Columns("import_id").ColumnName = "document_person.import_id"
                dtUpdate.Columns("person_id").ColumnName = "document_person.person_id"
                dtUpdate.Columns.Remove("project_id")
                dtUpdate.Columns.Remove("newID")

                For j As Integer = dtUpdate.Columns.Count - 1 To 0 Step -1
                    dc = dtUpdate.Columns(j)
                    sAlfa = ""
                    If dc.ColumnName = "document_person.import_id" Or dc.ColumnName = "document_person.document_id" Or dc.ColumnName = "document_person.person_id" Then
                        sAlfa = dc.ColumnName
                    Else
                        sAlfa = GetFieldNameFromFieldList(dc.ColumnName)
                    End If

                    If sAlfa.Substring(0, sAlfa.IndexOf(".")) = "document_person" Then
                        dtUpdate.Columns(j).ColumnName = sAlfa.Substring(sAlfa.IndexOf(".") + 1, sAlfa.Length - sAlfa.IndexOf(".") - 1)
                    Else
                        dtUpdate.Columns.Remove(dc)
                    End If

                Next

                dtUpdate.Columns.Add("id", GetType(Long))

                ' hashTableDocumentPerson holds the keys already accepted in this run, and
                ' duplicateDocumentPersonRowsCollection collects rows to drop. Rows are removed
                ' only after the scan, because changing a DataRowCollection while For Each walks
                ' it throws InvalidOperationException.
                Dim hashTableDocumentPerson As Hashtable = New Hashtable
                Dim duplicateDocumentPersonRowsCollection As ArrayList = New ArrayList
                Dim parametersDebtorPosition(1) As ObdaBex.Database.DatabaseLayerParameter
                parametersDebtorPosition(0) = New ObdaBex.Database.DatabaseLayerParameter("@name", ObdaBex.Database.Types.DatabaseLayerDBType.String)
                parametersDebtorPosition(1) = New ObdaBex.Database.DatabaseLayerParameter("@param_out", ObdaBex.Database.Types.DatabaseLayerDBType.Number)

                ' When a debtor position is mapped, its text is first replaced by a
                ' debtor_position id, inserting unknown names. That id then becomes part of the
                ' duplicate key.
                If dtUpdate.Columns.Contains("debtor_position_id") Then
                    For Each row As Object In dtUpdate.Rows
                        new_id = 0
                        parametersDebtorPosition(0).Value = row.Item("debtor_position_id")
                        parametersDebtorPosition(1).Value = 0
                        sSQL = "SELECT TOP 1 id FROM debtor_position WHERE name = @name"
                        If Not parametersDebtorPosition(0).Value Is Nothing Then
                            new_id = Common.GetSingleValue(sSQL, parametersDebtorPosition)
                        End If

                        If new_id <> 0 Then
                            row.Item("debtor_position_id") = new_id
                        Else
                            sSQL = "INSERT INTO debtor_position (name) VALUES (@name) SELECT @param_out=SCOPE_IDENTITY()"
                            parametersDebtorPosition(0).Value = row.Item("debtor_position_id")
                            parametersDebtorPosition(1).Direction = ParameterDirection.Output
                            If Not parametersDebtorPosition(0).Value Is Nothing Then
                                Common.ExecuteSQL(sSQL, parametersDebtorPosition)
                                new_id = parametersDebtorPosition(1).Value
                            End If
                            row.Item("debtor_position_id") = new_id
                        End If
                    Next

                    For Each row As DataRow In dtUpdate.Rows
                        'document person
                        sSQL = "SELECT TOP 1 id FROM document_person WHERE document_id = " & DBNullLong(row.Item("document_id")) & " AND person_id = " & DBNullLong(row.Item("person_id")) & " AND debtor_position_id = " & DBNullLong(row.Item("debtor_position_id"))
                        existing_id = Common.GetSingleValue(sSQL)

                        If hashTableDocumentPerson.Contains(DBNullStr(row.Item("document_id")) & "_" & DBNullStr(row.Item("person_id")) & "_" & DBNullStr(row.Item("debtor_position_id"))) Or DBNullStr(row.Item("document_id")) = "" Or
                            DBNullStr(row.Item("person_id")) = "" Or existing_id <> 0 Then
                            duplicateDocumentPersonRowsCollection.Add(row)

                        Else
                            hashTableDocumentPerson.Add(DBNullStr(row.Item("document_id")) & "_" & DBNullStr(row.Item("person_id")) & "_" & DBNullStr(row.Item("debtor_position_id")), String.Empty)
                        End If
                    Next

                    For Each row As DataRow In duplicateDocumentPersonRowsCollection
                        dtUpdate.Rows.Remove(row)
                    Next

                Else
                    For Each row As DataRow In dtUpdate.Rows
                        'document person
                        sSQL = "SELECT TOP 1 id FROM document_person WHERE document_id = " & DBNullLong(row.Item("document_id")) & " AND person_id = " & DBNullLong(row.Item("person_id"))
                        existing_id = Common.GetSingleValue(sSQL)

                        If hashTableDocumentPerson.Contains(DBNullStr(row.Item("document_id")) & "_" & DBNullStr(row.Item("person_id"))) Or DBNullStr(row.Item("document_id")) = "" Or
                            DBNullStr(row.Item("person_id")) = "" Or existing_id <> 0 Then
                            duplicateDocumentPersonRowsCollection.Add(row)

                        Else
                            hashTableDocumentPerson.Add(DBNullStr(row.Item("document_id")) & "_" & DBNullStr(row.Item("person_id")), String.Empty)
                        End If
                    Next

                    For Each row As DataRow In duplicateDocumentPersonRowsCollection
                        dtUpdate.Rows.Remove(row)
                    Next

                End If

                ' The remaining links are written in one call, which ends the "predmeti" path.
                Common.UpdateDataTable("document_person", dtUpdate, "", Nothing, Nothing, False, ObdaBex.Database.Types.DatabaseLayerDBType.Number)
            End If

            'kontakti
            If (importType = "kontakti") Then
                ' The "kontakti" path writes persons without creating documents. Duplicate removal
                ' by the person identificator, and the validated values, apply only when that
                ' identificator is set, and only to this copy rather than to dtImportData.
                dtUpdate = dtImportData.Copy()
                If identificatorPerson <> "" Then
                    RemoveTableDuplicates(dtUpdate, "person", identificatorPerson, identificatorPersonType)
                    SetValidatedValues(dtUpdate)
                End If
                dtUpdate.Columns("import_id").ColumnName = "person.import_id"
                dtUpdate.Columns("newID").ColumnName = "person.newID"
                ' No document_id column exists yet on this path, so project_id is the only helper
                ' column removed before mapping.
                dtUpdate.Columns.Remove("project_id")

                For j As Integer = dtUpdate.Columns.Count - 1 To 0 Step -1
                    dc = dtUpdate.Columns(j)
                    sAlfa = ""

                    'Removing the "new" and the "existing" columns
                    If dc.ColumnName.Contains("_new") Or dc.ColumnName.Contains("_existing") Or dc.ColumnName = "show_change_validation" Then
                        ' Here the "_new" and "_existing" columns leave both dtImportData and the
                        ' copy, so the person_data and document copies made later from
                        ' dtImportData do not carry them.
                        dtImportData.Columns.Remove(dc.ColumnName)
                        dtUpdate.Columns.Remove(dc.ColumnName)
                    Else

                        'Dont match the default "import_id" or "newID", because those field names are the same in the database
                        If dc.ColumnName = "person.import_id" Or dc.ColumnName = "person.newID" Then
                            sAlfa = dc.ColumnName
                        Else
                            sAlfa = GetFieldNameFromFieldList(dc.ColumnName)
                        End If

                        If sAlfa.Substring(0, sAlfa.IndexOf(".")) = "person" Then
                            dtUpdate.Columns(j).ColumnName = sAlfa.Substring(sAlfa.IndexOf(".") + 1, sAlfa.Length - sAlfa.IndexOf(".") - 1)
                        Else
                            dtUpdate.Columns.Remove(dc)
                        End If

                    End If
                Next

                'Inserting the city and zipcode values (if the fields can be matched
                'with the "person.city_id" and "person.zipcode" columns

                Dim parametersCity(2) As ObdaBex.Database.DatabaseLayerParameter
                parametersCity(0) = New ObdaBex.Database.DatabaseLayerParameter("@name", ObdaBex.Database.Types.DatabaseLayerDBType.String)
                parametersCity(1) = New ObdaBex.Database.DatabaseLayerParameter("@param_out", ObdaBex.Database.Types.DatabaseLayerDBType.Number)
                parametersCity(2) = New ObdaBex.Database.DatabaseLayerParameter("@zipcode", ObdaBex.Database.Types.DatabaseLayerDBType.String)

                ' Addresses are handled exactly as on the document path: zip-only, name-only and
                ' combined cases for city_id and then residence_city_id, each turning text into
                ' City ids and inserting unknown entries.
                If dtUpdate.Columns.Contains("zipcode") And Not dtUpdate.Columns.Contains("city_id") Then
                    dtUpdate.Columns.Add("city_id")
                    For Each row As Object In dtUpdate.Rows
                        new_id = 0
                        parametersCity(2).Value = row.Item("zipcode")
                        parametersCity(1).Value = 0
                        parametersCity(0).Value = "----------"
                        sSQL = "SELECT TOP 1 id FROM City WHERE zip = @zipcode"
                        If Not parametersCity(2).Value Is Nothing Then
                            new_id = Common.GetSingleValue(sSQL, parametersCity)
                        End If

                        If new_id <> 0 Then
                            row.Item("city_id") = new_id
                        Else
                            sSQL = "INSERT INTO City (zip, name) VALUES (@zipcode, @name) SELECT @param_out=SCOPE_IDENTITY()"
                            parametersCity(0).Value = "----------"
                            parametersCity(2).Value = row.Item("zipcode")
                            parametersCity(1).Direction = ParameterDirection.Output
                            If Not parametersCity(2).Value Is Nothing Then
                                Common.ExecuteSQL(sSQL, parametersCity)
                                new_id = parametersCity(1).Value
                            End If
                            ' As on the document path, a skipped insert leaves 0 as the city id of
                            ' this row.
                            row.Item("city_id") = new_id
                        End If
                    Next
                ElseIf dtUpdate.Columns.Contains("city_id") And Not dtUpdate.Columns.Contains("zipcode") Then
                    For Each row As Object In dtUpdate.Rows
                        new_id = 0
                        parametersCity(0).Value = row.Item("city_id")
                        parametersCity(1).Value = 0
                        parametersCity(2).Value = ""
                        sSQL = "SELECT TOP 1 id FROM City WHERE name = @name"
                        If Not parametersCity(0).Value Is Nothing Then
                            new_id = Common.GetSingleValue(sSQL, parametersCity)
                        End If

                        If new_id <> 0 Then
                            row.Item("city_id") = new_id
                        Else
                            sSQL = "INSERT INTO City (name) VALUES (@name) SELECT @param_out=SCOPE_IDENTITY()"
                            parametersCity(0).Value = row.Item("city_id")
                            parametersCity(2).Value = ""
                            parametersCity(1).Direction = ParameterDirection.Output
                            If Not parametersCity(0).Value Is Nothing Then
                                Common.ExecuteSQL(sSQL, parametersCity)
                                new_id = parametersCity(1).Value
                            End If
                            row.Item("city_id") = new_id
                        End If
                    Next
                ElseIf dtUpdate.Columns.Contains("city_id") And dtUpdate.Columns.Contains("zipcode") Then
                    For Each row As Object In dtUpdate.Rows
                        new_id = 0
                        parametersCity(0).Value = row.Item("city_id")
                        parametersCity(1).Value = 0
                        parametersCity(2).Value = row.Item("zipcode")
                        sSQL = "SELECT TOP 1 id FROM City WHERE zip = @zipcode"
                        If Not parametersCity(0).Value Is Nothing Or Not parametersCity(2).Value Is Nothing Then 'both columns must not be null for the insert query
                            new_id = Common.GetSingleValue(sSQL, parametersCity)
                        End If

                        If new_id <> 0 Then
                            row.Item("city_id") = new_id
                        Else
                            sSQL = "INSERT INTO City (zip, name) VALUES (@zipcode, @name) SELECT @param_out=SCOPE_IDENTITY()"
                            parametersCity(0).Value = row.Item("city_id")
                            parametersCity(2).Value = row.Item("zipcode")
                            parametersCity(1).Direction = ParameterDirection.Output
                            If Not parametersCity(0).Value Is Nothing Or Not parametersCity(2).Value Is Nothing Then
                                Common.ExecuteSQL(sSQL, parametersCity)
                                new_id = parametersCity(1).Value
                            End If
                            row.Item("city_id") = new_id
                        End If
                    Next
                End If

                If dtUpdate.Columns.Contains("residence_zipcode") And Not dtUpdate.Columns.Contains("residence_city_id") Then
                    dtUpdate.Columns.Add("residence_city_id")
                    For Each row As DataRow In dtUpdate.Rows
                        new_id = 0
                        parametersCity(2).Value = row.Item("residence_zipcode")
                        parametersCity(1).Value = 0
                        parametersCity(0).Value = "----------"
                        sSQL = "SELECT TOP 1 id FROM City WHERE zip = @zipcode"
                        If Not parametersCity(2).Value Is Nothing Then
                            new_id = Common.GetSingleValue(sSQL, parametersCity)
                        End If

                        If new_id <> 0 Then
                            row.Item("residence_city_id") = new_id
                        Else
                            sSQL = "INSERT INTO City (zip, name) VALUES (@zipcode, @name) SELECT @param_out=SCOPE_IDENTITY()"
                            parametersCity(0).Value = "----------"
                            parametersCity(2).Value = row.Item("residence_zipcode")
                            parametersCity(1).Direction = ParameterDirection.Output
                            If Not parametersCity(2).Value Is Nothing Then
                                Common.ExecuteSQL(sSQL, parametersCity)
                                new_id = parametersCity(1).Value
                            End If
                            row.Item("residence_city_id") = new_id
                        End If
                    Next
                ElseIf dtUpdate.Columns.Contains("residence_city_id") And Not dtUpdate.Columns.Contains("residence_zipcode") Then
                    For Each row As DataRow In dtUpdate.Rows
                        new_id = 0
                        parametersCity(0).Value = DBNullStr(row.Item("residence_city_id"))
                        parametersCity(1).Value = 0
                        parametersCity(2).Value = ""
                        sSQL = "SELECT TOP 1 id FROM City WHERE name = @name"
                        If Not parametersCity(0).Value Is Nothing Then
                            new_id = Common.GetSingleValue(sSQL, parametersCity)
                        End If

                        If new_id <> 0 Then
                            row.Item("residence_city_id") = new_id
                        Else
                            sSQL = "INSERT INTO City (name) VALUES (@name) SELECT @param_out=SCOPE_IDENTITY()"
                            parametersCity(0).Value = DBNullStr(row.Item("residence_city_id"))
                            parametersCity(2).Value = ""
                            parametersCity(1).Direction = ParameterDirection.Output
                            If Not parametersCity(0).Value Is Nothing Then
                                Common.ExecuteSQL(sSQL, parametersCity)
                                new_id = parametersCity(1).Value
                            End If
                            row.Item("residence_city_id") = new_id
                        End If
                    Next
                ElseIf dtUpdate.Columns.Contains("residence_city_id") And dtUpdate.Columns.Contains("residence_zipcode") Then
                    For Each row As DataRow In dtUpdate.Rows
                        new_id = 0
                        parametersCity(0).Value = DBNullStr(row.Item("residence_city_id"))
                        parametersCity(1).Value = 0
                        parametersCity(2).Value = DBNullStr(row.Item("residence_zipcode"))
                        sSQL = "SELECT TOP 1 id FROM City WHERE zip = @zipcode"
                        If Not parametersCity(0).Value Is Nothing Then
                            new_id = Common.GetSingleValue(sSQL, parametersCity)
                        End If

                        If new_id <> 0 Then
                            row.Item("residence_city_id") = new_id
                        Else
                            sSQL = "INSERT INTO City (zip, name) VALUES (@zipcode, @name) SELECT @param_out=SCOPE_IDENTITY()"
                            parametersCity(0).Value = DBNullStr(row.Item("residence_city_id"))
                            parametersCity(2).Value = DBNullStr(row.Item("residence_zipcode"))
                            parametersCity(1).Direction = ParameterDirection.Output
                            If Not parametersCity(0).Value Is Nothing Then
                                Common.ExecuteSQL(sSQL, parametersCity)
                                new_id = parametersCity(1).Value
                            End If
                            row.Item("residence_city_id") = new_id
                        End If
                    Next
                End If

                'The zipcode columns from the person table do not exist in the database
                If dtUpdate.Columns.Contains("zipcode") Then
                    ' The zip columns are removed once they have been turned into city ids, so the
                    ' person write receives only person fields.
                    dtUpdate.Columns.Remove("zipcode")
                End If
                If dtUpdate.Columns.Contains("residence_zipcode") Then
                    dtUpdate.Columns.Remove("residence_zipcode")
                End If

                'Inserting the person type if the field can be matched with the
                'person.person_type_id column

                Dim iMark As Long
                Dim parametersPT(2) As ObdaBex.Database.DatabaseLayerParameter
                parametersPT(0) = New ObdaBex.Database.DatabaseLayerParameter("@mark", ObdaBex.Database.Types.DatabaseLayerDBType.String)
                parametersPT(1) = New ObdaBex.Database.DatabaseLayerParameter("@param_out", ObdaBex.Database.Types.DatabaseLayerDBType.Number)
                parametersPT(2) = New ObdaBex.Database.DatabaseLayerParameter("@name", ObdaBex.Database.Types.DatabaseLayerDBType.String)

                sSQL = "SELECT TOP 1 id FROM Person_type WHERE mark = 'P'"
                ' The 'P' person type gives the default type id here as well, with 0 meaning no
                ' default.
                iMark = Common.GetSingleValue(sSQL)

                If dtUpdate.Columns.Contains("person_type_id") Then
                    For Each row As DataRow In dtUpdate.Rows
                        If DBNullStr(row.Item("person_type_id")) <> "" Then
                            new_id = 0
                            parametersPT(2).Value = row.Item("person_type_id")
                            parametersPT(1).Value = 0
                            parametersPT(0).Value = ""
                            sSQL = "SELECT TOP 1 id FROM Person_type WHERE name = @name"
                            If Not parametersPT(2).Value Is Nothing Then
                                new_id = Common.GetSingleValue(sSQL, parametersPT)
                            End If

                            If new_id <> 0 Then
                                row.Item("person_type_id") = new_id
                            Else
                                sSQL = "INSERT INTO Person_type (mark, name) VALUES (@mark, @name) SELECT @param_out=SCOPE_IDENTITY()"
                                parametersPT(2).Value = row.Item("person_type_id")
                                ' The mark of a newly inserted type is the first character of its
                                ' name; the surrounding non-empty check ensures there is one.
                                parametersPT(0).Value = row.Item("person_type_id").ToString.Substring(0, 1)
                                parametersPT(1).Direction = ParameterDirection.Output
                                If Not parametersPT(2).Value Is Nothing And Not parametersPT(0).Value Is Nothing Then
                                    Common.ExecuteSQL(sSQL, parametersPT)
                                    new_id = parametersPT(1).Value
                                End If
                                row.Item("person_type_id") = new_id
                            End If
                        Else
                            If iMark <> 0 Then
                                row.Item("person_type_id") = iMark
                            End If
                        End If
                    Next
                Else
                    If iMark <> 0 Then
                        dtUpdate.Columns.Add("person_type_id", GetType(Long))
                        FillDataColumnWithValue(dtUpdate, "person_type_id", iMark)
                    End If
                End If

                ' The id column is added empty before SetExistingRowsId and the write. When no
                ' name column is mapped, nothing is written, and ids come only from the
                ' identificator lookup below.
                dtUpdate.Columns.Add("id", GetType(Long))
                SetExistingRowsId(dtUpdate, "person", identificatorPerson, identificatorPersonType)
                If dtUpdate.Columns.Contains("name") Then
                    Common.UpdateDataTable("person", dtUpdate, "id", New String() {"newID"}, Nothing, False, ObdaBex.Database.Types.DatabaseLayerDBType.Number)
                End If
                ' After renaming, person_id values are copied into dtImportData by newID, as on
                ' the document path.
                dtUpdate.Columns("id").ColumnName = "person_id"
                dtImportData.Columns.Add("person_id")

                Dim columnName As String = GetColumnNameFromFieldList(identificatorPerson)

                For Each row As Object In dtImportData.Rows
                    For Each row2 As Object In dtUpdate.Rows
                        If (row.Item("newID") = row2.Item("newID")) Then
                            row.Item("person_id") = row2.Item("person_id")
                        End If
                    Next
                    ' Rows still without a person id are looked up by the person identificator,
                    ' with no project condition.
                    If identificatorPerson <> "" And IsDBNull(row.Item("person_id")) Then
                        parametersIdentificator(0).Value = row.Item(columnName) & ""
                        sSQL = "SELECT TOP 1 id FROM person WHERE " & identificatorPerson & " = @identificator"
                        row.Item("person_id") = Common.GetSingleValue(sSQL, parametersIdentificator)
                    End If
                Next

                'person data
                dtUpdate = dtImportData.Copy()
                ' On this path dtImportData has no document_id column at this point, so only
                ' project_id and newID are removed from the person_data copy.
                dtUpdate.Columns("import_id").ColumnName = "person_data.import_id"
                dtUpdate.Columns("person_id").ColumnName = "person_data.person_id"
                dtUpdate.Columns.Remove("project_id")
                dtUpdate.Columns.Remove("newID")

                For j As Integer = dtUpdate.Columns.Count - 1 To 0 Step -1
                    dc = dtUpdate.Columns(j)
                    sAlfa = ""
                    If dc.ColumnName = "person_data.import_id" Or dc.ColumnName = "person_data.person_id" Then
                        sAlfa = dc.ColumnName
                    Else
                        sAlfa = GetFieldNameFromFieldList(dc.ColumnName)
                    End If

                    If sAlfa.Substring(0, sAlfa.IndexOf(".")) = "person_data" Then
                        If sAlfa.Contains("telefon") Or sAlfa.Contains("mobitel") Or sAlfa.Contains("email") Then
                            ' Phone, mobile and email columns again get the column index appended
                            ' so that several sources of the same field can sit side by side.
                            dtUpdate.Columns(j).ColumnName = sAlfa.Substring(sAlfa.IndexOf(".") + 1, sAlfa.Length - sAlfa.IndexOf(".") - 1) & j.ToString
                        Else
                            dtUpdate.Columns(j).ColumnName = sAlfa.Substring(sAlfa.IndexOf(".") + 1, sAlfa.Length - sAlfa.IndexOf(".") - 1)
                        End If
                    Else
                        dtUpdate.Columns.Remove(dc)
                    End If
                Next

                'checking if the data rows exist in the database
                If dtUpdate.Columns.Count > 2 Then
                    Dim dtPDSQL As New DataTable
                    dtPDSQL.Columns.Add("name", GetType(String))
                    dtPDSQL.Columns.Add("data_type", GetType(String))
                    dtPDSQL.Columns.Add("person_id", GetType(Long))
                    dtPDSQL.Columns.Add("import_id", GetType(Long))
                    dtPDSQL.Columns.Add("id", GetType(Long))

                    ' Contact values are collected with the same rules as on the document path:
                    ' skip rows without a person id, skip empty values, and skip values already
                    ' stored or already collected for that person.
                    For Each dRow As DataRow In dtUpdate.Rows
                        For Each dCol As DataColumn In dtUpdate.Columns
                            If (DBNullLong(dRow.Item("person_id"))) <> 0 Then
                                If dCol.ColumnName.Contains("telefon") AndAlso dRow.Item(dCol.ColumnName).ToString() <> "" Then
                                    parametersPersonData(0).Value = dRow.Item(dCol.ColumnName).ToString()
                                    sSQL = "SELECT TOP 1 id FROM person_data WHERE person_id= " & dRow.Item("person_id") & " AND name= @name"
                                    existing_id = Common.GetSingleValue(sSQL, parametersPersonData)

                                    If existing_id = 0 AndAlso (From rw As DataRow In dtPDSQL Where rw.Item("person_id") = dRow.Item("person_id") And rw.Item("name") = dRow.Item(dCol.ColumnName).ToString()).LongCount = 0 Then
                                        Dim drPDSQL As DataRow = dtPDSQL.NewRow
                                        drPDSQL.Item("person_id") = dRow.Item("person_id")
                                        drPDSQL.Item("name") = dRow.Item(dCol.ColumnName).ToString()
                                        drPDSQL.Item("data_type") = "P"
                                        drPDSQL.Item("import_id") = importId
                                        dtPDSQL.Rows.Add(drPDSQL)
                                    End If

                                ElseIf dCol.ColumnName.Contains("mobitel") AndAlso dRow.Item(dCol.ColumnName).ToString() <> "" Then
                                    parametersPersonData(0).Value = dRow.Item(dCol.ColumnName).ToString()
                                    sSQL = "SELECT TOP 1 id FROM person_data WHERE person_id= " & dRow.Item("person_id") & " AND name= @name"
                                    existing_id = Common.GetSingleValue(sSQL, parametersPersonData)

                                    If existing_id = 0 AndAlso (From rw As DataRow In dtPDSQL Where rw.Item("person_id") = dRow.Item("person_id") And rw.Item("name") = dRow.Item(dCol.ColumnName).ToString()).Any = 0 Then
                                        Dim drPDSQL As DataRow = dtPDSQL.NewRow
                                        drPDSQL.Item("person_id") = dRow.Item("person_id")
                                        drPDSQL.Item("name") = dRow.Item(dCol.ColumnName).ToString()
                                        drPDSQL.Item("data_type") = "C"
                                        drPDSQL.Item("import_id") = importId
                                        dtPDSQL.Rows.Add(drPDSQL)
                                    End If
                                ElseIf dCol.ColumnName.Contains("email") AndAlso dRow.Item(dCol.ColumnName).ToString() <> "" Then
                                    parametersPersonData(0).Value = dRow.Item(dCol.ColumnName).ToString()
                                    sSQL = "SELECT TOP 1 id FROM person_data WHERE person_id= " & dRow.Item("person_id") & " AND name= @name"
                                    existing_id = Common.GetSingleValue(sSQL, parametersPersonData)

                                    If existing_id = 0 AndAlso (From rw As DataRow In dtPDSQL Where rw.Item("person_id") = dRow.Item("person_id") And rw.Item("name") = dRow.Item(dCol.ColumnName).ToString()).Any = 0 Then
                                        Dim drPDSQL As DataRow = dtPDSQL.NewRow
                                        drPDSQL.Item("person_id") = dRow.Item("person_id")
                                        drPDSQL.Item("name") = dRow.Item(dCol.ColumnName).ToString()
                                        drPDSQL.Item("data_type") = "E"
                                        drPDSQL.Item("import_id") = importId
                                        dtPDSQL.Rows.Add(drPDSQL)
                                    End If
                                End If
                            End If
                        Next
                    Next

                    ' The collected contact rows are written together, still inside the open
                    ' transaction.
                    Common.UpdateDataTable("person_data", dtPDSQL, "", Nothing, Nothing, False, ObdaBex.Database.Types.DatabaseLayerDBType.Number)
                End If

                Dim columnName1 As String
                ' Persons are linked to documents only when a document identificator is mapped.
                ' Each row's document is looked up by that identificator inside
                ' chooserProjects.ID.
                If identificatorDocument <> "" Then
                    dtImportData.Columns.Add("document_id")
                    columnName1 = GetColumnNameFromFieldList(identificatorDocument)

                    For Each row As Object In dtImportData.Rows
                        ' The lookup runs for every source row, including rows that repeat a
                        ' person or a document; the repeats are filtered by the duplicate checks
                        ' below.
                        parametersIdentificator(0).Value = row.Item(columnName1) & ""
                        sSQL = "SELECT TOP 1 id FROM document WHERE " & identificatorDocument & " = @identificator AND project_id = " & chooserProjects.ID
                        row.Item("document_id") = Common.GetSingleValue(sSQL, parametersIdentificator)
                    Next

                    ' The document_person copy keeps document_id, import_id and person_id under
                    ' "document_person." names for the mapping loop, as on the document path.
                    dtUpdate = dtImportData.Copy
                    dtUpdate.Columns("document_id").ColumnName = "document_person.document_id"
                    dtUpdate.Columns("import_id").ColumnName = "document_person.import_id"
                    dtUpdate.Columns("person_id").ColumnName = "document_person.person_id"
                    dtUpdate.Columns.Remove("project_id")
                    dtUpdate.Columns.Remove("newID")

                    For j As Integer = dtUpdate.Columns.Count - 1 To 0 Step -1
                        dc = dtUpdate.Columns(j)
                        sAlfa = ""
                        If dc.ColumnName = "document_person.import_id" Or dc.ColumnName = "document_person.document_id" Or dc.ColumnName = "document_person.person_id" Then
                            sAlfa = dc.ColumnName
                        Else
                            sAlfa = GetFieldNameFromFieldList(dc.ColumnName)
                        End If

                        If sAlfa.Substring(0, sAlfa.IndexOf(".")) = "document_person" Then
                            dtUpdate.Columns(j).ColumnName = sAlfa.Substring(sAlfa.IndexOf(".") + 1, sAlfa.Length - sAlfa.IndexOf(".") - 1)
                        Else
                            dtUpdate.Columns.Remove(dc)
                        End If

                    Next
                    ' The id column is added before the duplicate checks and does not take part in
                    ' the duplicate key.
                    dtUpdate.Columns.Add("id", GetType(Long))

                    Dim hashTableDocumentPerson As Hashtable = New Hashtable
                    Dim duplicateDocumentPersonRowsCollection As ArrayList = New ArrayList
                    Dim parametersDebtorPosition(1) As ObdaBex.Database.DatabaseLayerParameter
                    parametersDebtorPosition(0) = New ObdaBex.Database.DatabaseLayerParameter("@name", ObdaBex.Database.Types.DatabaseLayerDBType.String)
                    parametersDebtorPosition(1) = New ObdaBex.Database.DatabaseLayerParameter("@param_out", ObdaBex.Database.Types.DatabaseLayerDBType.Number)

                    If dtUpdate.Columns.Contains("debtor_position_id") Then
                        For Each row As Object In dtUpdate.Rows
                            new_id = 0
                            ' DBNullStr is applied here, so a DBNull debtor position cell is sent
                            ' as "" instead of DBNull.
                            parametersDebtorPosition(0).Value = DBNullStr(row.Item("debtor_position_id"))
                            parametersDebtorPosition(1).Value = 0
                            sSQL = "SELECT TOP 1 id FROM debtor_position WHERE name = @name"
                            If Not parametersDebtorPosition(0).Value Is Nothing Then
                                new_id = Common.GetSingleValue(sSQL, parametersDebtorPosition)
                            End If

                            If new_id <> 0 Then
                                row.Item("debtor_position_id") = new_id
                            Else
                                sSQL = "INSERT INTO debtor_position (name) VALUES (@name) SELECT @param_out=SCOPE_IDENTITY()"
                                parametersDebtorPosition(0).Value = DBNullStr(row.Item("debtor_position_id"))
                                parametersDebtorPosition(1).Direction = ParameterDirection.Output
                                If Not parametersDebtorPosition(0).Value Is Nothing Then
                                    Common.ExecuteSQL(sSQL, parametersDebtorPosition)
                                    new_id = parametersDebtorPosition(1).Value
                                End If
                                row.Item("debtor_position_id") = new_id
                            End If
                        Next

                        For Each row As DataRow In dtUpdate.Rows
                            'document person
                            sSQL = "SELECT TOP 1 id FROM document_person WHERE document_id = " & DBNullLong(row.Item("document_id")) & " AND person_id = " & DBNullLong(row.Item("person_id")) & " AND debtor_position_id = " & DBNullLong(row.Item("debtor_position_id"))
                            existing_id = Common.GetSingleValue(sSQL)

                            If hashTableDocumentPerson.Contains(DBNullStr(row.Item("document_id")) & "_" & DBNullStr(row.Item("person_id")) & "_" & DBNullStr(row.Item("debtor_position_id"))) Or DBNullStr(row.Item("document_id")) = "" Or
                                DBNullStr(row.Item("person_id")) = "" Or existing_id <> 0 Then
                                duplicateDocumentPersonRowsCollection.Add(row)

                            Else
                                hashTableDocumentPerson.Add(DBNullStr(row.Item("document_id")) & "_" & DBNullStr(row.Item("person_id")) & "_" & DBNullStr(row.Item("debtor_position_id")), String.Empty)
                            End If
                        Next

                        For Each row As DataRow In duplicateDocumentPersonRowsCollection
                            dtUpdate.Rows.Remove(row)
                        Next

                    Else
                        For Each row As DataRow In dtUpdate.Rows
                            'document person
                            sSQL = "SELECT TOP 1 id FROM document_person WHERE document_id = " & DBNullLong(row.Item("document_id")) & " AND person_id = " & DBNullLong(row.Item("person_id"))
                            existing_id = Common.GetSingleValue(sSQL)

                            If hashTableDocumentPerson.Contains(DBNullStr(row.Item("document_id")) & "_" & DBNullStr(row.Item("person_id"))) Or DBNullStr(row.Item("document_id")) = "" Or
                                DBNullStr(row.Item("person_id")) = "" Or existing_id <> 0 Then
                                duplicateDocumentPersonRowsCollection.Add(row)

                            Else
                                hashTableDocumentPerson.Add(DBNullStr(row.Item("document_id")) & "_" & DBNullStr(row.Item("person_id")), String.Empty)
                            End If
                        Next

                        For Each row As DataRow In duplicateDocumentPersonRowsCollection
                            dtUpdate.Rows.Remove(row)
                        Next

                    End If


                    ' Only links that passed the duplicate checks add their document id.
                    ' importedDocuments lists documents newly linked to a person, and the same id
                    ' can appear several times.
                    For Each row As DataRow In dtUpdate.Rows
                        'document person
                        importedDocuments.Add(row.Item("document_id").ToString())
                    Next

                    Common.UpdateDataTable("document_person", dtUpdate, "", Nothing, Nothing, False, ObdaBex.Database.Types.DatabaseLayerDBType.Number)
                End If

            End If

            'uplate
            If (importType = "uplate") Then

                ' The "uplate" path adds payments to documents that already exist.
                ' document_payment.document_id is added as a Long column and filled by looking up
                ' each row's document by its identificator.
                dtUpdate = dtImportData.Copy()
                dtUpdate.Columns.Add("document_payment.document_id", GetType(Long))
                dtUpdate.Columns("import_id").ColumnName = "document_payment.import_id"
                dtUpdate.Columns.Remove("project_id")
                dtUpdate.Columns.Remove("newID")

                Dim columnName As String = GetColumnNameFromFieldList(identificatorDocument)
                Dim parametersD(1) As ObdaBex.Database.DatabaseLayerParameter

                For Each row As Object In dtUpdate.Rows
                    ' The parameters are created again for every row, and the identificator is
                    ' always sent as a string parameter.
                    parametersD(0) = New ObdaBex.Database.DatabaseLayerParameter("@project_id", ObdaBex.Database.Types.DatabaseLayerDBType.String)
                    parametersD(0).Value = chooserProjects.SQLParameter.Value
                    parametersD(1) = New ObdaBex.Database.DatabaseLayerParameter("@identificator", ObdaBex.Database.Types.DatabaseLayerDBType.String)
                    ' String and Date identificators are sent as their text. Any other type goes
                    ' through DBNullDec and then CStr, so a numeric cell holding 42 is sent as
                    ' "42".
                    If identificatorDocumentType Is GetType(String) Or identificatorDocumentType Is GetType(Date) Then
                        parametersD(1).Value = DBNullStr(row.Item(columnName))
                    Else
                        parametersD(1).Value = CStr(DBNullDec(row.Item(columnName)))
                    End If
                    ' ProjectsFilter, when set, is the WHERE fragment from
                    ' chooserProjects.GetSQLWhere("project_id"), so only documents in the selected
                    ' projects are searched. When it is empty, documents in every project are
                    ' searched.
                    sSQL = "SELECT TOP 1 id FROM document WHERE " & identificatorDocument & " = @identificator" & If(ProjectsFilter <> "", " AND " & ProjectsFilter, "")
                    row.Item("document_payment.document_id") = Common.GetSingleValue(sSQL, parametersD)
                Next

                'Inserting the payment date if the field can be matched with the
                'document_payment.payment_date column and inserting the current date
                'if the date is not or can not be provided
                If Not dtUpdate.Columns.Contains(GetColumnNameFromFieldList("document_payment.payment_date")) Then
                    dtUpdate.Columns.Add("document_payment.payment_date", GetType(Date))
                End If

                For j As Integer = dtUpdate.Columns.Count - 1 To 0 Step -1
                    dc = dtUpdate.Columns(j)
                    sAlfa = ""

                    'Removing the "new" and the "existing" columns
                    If dc.ColumnName.Contains("_new") Or dc.ColumnName.Contains("_existing") Or dc.ColumnName = "show_change_validation" Then
                        dtImportData.Columns.Remove(dc.ColumnName)
                        dtUpdate.Columns.Remove(dc.ColumnName)
                    Else

                        'Dont match the default "import_id", "document_id" and "date" columns, because the field names are the same in the database
                        If dc.ColumnName = "document_payment.import_id" Or dc.ColumnName = "document_payment.document_id" Or dc.ColumnName = "document_payment.payment_date" Then
                            sAlfa = dc.ColumnName
                        Else
                            sAlfa = GetFieldNameFromFieldList(dc.ColumnName)
                        End If

                        If sAlfa.Substring(0, sAlfa.IndexOf(".")) = "document_payment" Then
                            dtUpdate.Columns(j).ColumnName = sAlfa.Substring(sAlfa.IndexOf(".") + 1, sAlfa.Length - sAlfa.IndexOf(".") - 1)
                        Else
                            dtUpdate.Columns.Remove(dc)
                        End If

                    End If
                Next

                Dim d As DateTime
                For Each row As DataRow In dtUpdate.Rows
                    ' An unreadable or empty payment_date becomes today's date without a time
                    ' part.
                    If Not Date.TryParse(DBNullStr(row.Item("payment_date")), d) Then
                        row.Item("payment_date") = DateTime.Now.Date
                    End If
                Next

                ' FillDataColumnWithValue is called again to put importId into the renamed
                ' import_id column after mapping.
                FillDataColumnWithValue(dtUpdate, "import_id", importId)

                'Updating or inserting only if there are columns to insert other than "id"
                If dtUpdate.Columns.Count > 3 Then
                    dtUpdate.Columns.Add("id", GetType(Long))
                    Common.UpdateDataTable("document_payment", dtUpdate, "", Nothing, Nothing, False, ObdaBex.Database.Types.DatabaseLayerDBType.Number)
                End If


                ' These ids are collected even when the column check above skipped the write,
                ' because this loop does not depend on that check.
                For Each row As DataRow In dtUpdate.Rows
                    importedDocuments.Add(row.Item("document_id").ToString())
                Next


            End If

            'dug
            If (importType = "dug" AndAlso documentTransactionType <> "") Then
                dtUpdate = dtImportData.Copy()
                dtUpdate.Columns.Add("document_transaction.document_id", GetType(Long))
                dtUpdate.Columns("import_id").ColumnName = "document_transaction.import_id"
                dtUpdate.Columns.Remove("project_id")
                dtUpdate.Columns.Remove("newID")

                Dim columnName As String = GetColumnNameFromFieldList(identificatorDocument)
                Dim parametersD(1) As ObdaBex.Database.DatabaseLayerParameter

                For Each row As Object In dtUpdate.Rows
                    parametersD(0) = New ObdaBex.Database.DatabaseLayerParameter("@project_id", ObdaBex.Database.Types.DatabaseLayerDBType.String)
                    parametersD(0).Value = chooserProjects.SQLParameter.Value
                    parametersD(1) = New ObdaBex.Database.DatabaseLayerParameter("@identificator", ObdaBex.Database.Types.DatabaseLayerDBType.String)
                    If identificatorDocumentType Is GetType(String) Or identificatorDocumentType Is GetType(Date) Then
                        parametersD(1).Value = DBNullStr(row.Item(columnName))
                    Else
                        parametersD(1).Value = CStr(DBNullDec(row.Item(columnName)))
                    End If
                    sSQL = "SELECT TOP 1 id FROM document WHERE " & identificatorDocument & " = @identificator" & If(ProjectsFilter <> "", " AND " & ProjectsFilter, "")
                    ' The document id found for the row is needed by the deactivation below, so
                    ' the lookup and the deactivation happen together, one row at a time.
                    row.Item("document_transaction.document_id") = Common.GetSingleValue(sSQL, parametersD)

                    ' With documentTransactionType "iznos_jed", every existing transaction and
                    ' payment of the matched document is set to active = 0 before the new
                    ' transaction is inserted. This runs inside the same transaction, so a later
                    ' failure restores them.
                    If documentTransactionType = "iznos_jed" Then
                        sSQL = "UPDATE document_transaction SET active = 0 WHERE document_id = " & DBNullLong(row.Item("document_transaction.document_id"))
                        Common.ExecuteSQL(sSQL)

                        sSQL = "UPDATE document_payment SET active = 0 WHERE document_id = " & DBNullLong(row.Item("document_transaction.document_id"))
                        Common.ExecuteSQL(sSQL)
                    End If
                Next

                'Inserting the transaction, value or interest date if the fields can be matched with the
                'document_transaction.transaction_date, document_transaction.value_date or 
                'document_transaction.interest_date column
                If Not dtUpdate.Columns.Contains(GetColumnNameFromFieldList("document_transaction.transaction_date")) Then
                    dtUpdate.Columns.Add("document_transaction.transaction_date", GetType(Date))
                End If
                If Not dtUpdate.Columns.Contains(GetColumnNameFromFieldList("document_transaction.interest_date")) Then
                    dtUpdate.Columns.Add("document_transaction.interest_date", GetType(Date))
                End If
                If Not dtUpdate.Columns.Contains(GetColumnNameFromFieldList("document_transaction.value_date")) Then
                    dtUpdate.Columns.Add("document_transaction.value_date", GetType(Date))
                End If

                For j As Integer = dtUpdate.Columns.Count - 1 To 0 Step -1
                    dc = dtUpdate.Columns(j)
                    sAlfa = ""

                    'Removing the "new" and the "existing" columns
                    If dc.ColumnName.Contains("_new") Or dc.ColumnName.Contains("_existing") Or dc.ColumnName = "show_change_validation" Then
                        dtImportData.Columns.Remove(dc.ColumnName)
                        dtUpdate.Columns.Remove(dc.ColumnName)
                    Else

                        'Dont match the default "import_id" and "document_id" columns, because the field names are the same in the database
                        If dc.ColumnName = "document_transaction.import_id" Or dc.ColumnName = "document_transaction.document_id" _
                            Or dc.ColumnName = "document_transaction.transaction_date" Or dc.ColumnName = "document_transaction.value_date" Or dc.ColumnName = "document_transaction.interest_date" Then
                            sAlfa = dc.ColumnName
                        Else
                            sAlfa = GetFieldNameFromFieldList(dc.ColumnName)
                        End If

                        If sAlfa.Substring(0, sAlfa.IndexOf(".")) = "document_transaction" Then
                            dtUpdate.Columns(j).ColumnName = sAlfa.Substring(sAlfa.IndexOf(".") + 1, sAlfa.Length - sAlfa.IndexOf(".") - 1)
                        Else
                            dtUpdate.Columns.Remove(dc)
                        End If

                    End If
                Next

                Dim d1 As Date
                Dim d2 As Date
                Dim d3 As Date

                ' The same date rules apply as on the document path. d1, d2 and d3 only receive
                ' the parse results and are not read afterwards, so which variable receives which
                ' date makes no difference.
                For Each row As DataRow In dtUpdate.Rows
                    'filling the interest date and the value date values
                    'if there are no interest and value dates
                    If (Date.TryParse(DBNullStr(row.Item("transaction_date")), d1)) And (Not Date.TryParse(DBNullStr(row.Item("value_date")), d3)) And (Not Date.TryParse(DBNullStr(row.Item("interest_date")), d2)) Then
                        row.Item("value_date") = row.Item("transaction_date")
                        row.Item("interest_date") = row.Item("value_date")
                        'if there is no interest date
                    ElseIf (Date.TryParse(DBNullStr(row.Item("transaction_date")), d1)) And (Date.TryParse(DBNullStr(row.Item("value_date")), d3)) And (Not Date.TryParse(DBNullStr(row.Item("interest_date")), d2)) Then
                        row.Item("interest_date") = row.Item("value_date")
                        'if there is only the value date
                    ElseIf (Not Date.TryParse(DBNullStr(row.Item("transaction_date")), d1)) And (Date.TryParse(DBNullStr(row.Item("value_date")), d3)) And (Not Date.TryParse(DBNullStr(row.Item("interest_date")), d2)) Then
                        row.Item("transaction_date") = row.Item("value_date")
                        row.Item("interest_date") = row.Item("value_date")
                        'if the transaction date is not provided
                    ElseIf (Not Date.TryParse(DBNullStr(row.Item("transaction_date")), d1)) And (Date.TryParse(DBNullStr(row.Item("value_date")), d3)) And (Date.TryParse(DBNullStr(row.Item("interest_date")), d2)) Then
                        row.Item("transaction_date") = row.Item("value_date")
                        'if only the interest date is provided
                    ElseIf (Not Date.TryParse(DBNullStr(row.Item("transaction_date")), d1)) And (Not Date.TryParse(DBNullStr(row.Item("value_date")), d3)) And (Date.TryParse(DBNullStr(row.Item("interest_date")), d2)) Then
                        row.Item("value_date") = row.Item("interest_date")
                        row.Item("transaction_date") = row.Item("value_date")
                        'if there are no dates
                    ElseIf (Not Date.TryParse(DBNullStr(row.Item("transaction_date")), d1)) And (Not Date.TryParse(DBNullStr(row.Item("value_date")), d3)) And (Not Date.TryParse(DBNullStr(row.Item("interest_date")), d2)) Then
                        row.Item("transaction_date") = Date.Now.Date
                        row.Item("value_date") = row.Item("transaction_date")
                        row.Item("interest_date") = row.Item("value_date")
                    End If
                Next

                ' transaction_type "G" and importId are filled after mapping. The six fixed
                ' columns again require one more mapped document_transaction field before anything
                ' is written.
                dtUpdate.Columns.Add("transaction_type")
                FillDataColumnWithValue(dtUpdate, "transaction_type", "G")
                FillDataColumnWithValue(dtUpdate, "import_id", importId)

                'Updating or inserting only if there are columns to insert other than "id" (dont count the "transaction_type")
                If dtUpdate.Columns.Count > 6 Then
                    dtUpdate.Columns.Add("id", GetType(Long))
                    Common.UpdateDataTable("document_transaction", dtUpdate, "", Nothing, Nothing, False, ObdaBex.Database.Types.DatabaseLayerDBType.Number)
                End If

                ' Each row's document id is collected for the final list, as for payments.
                For Each row As DataRow In dtUpdate.Rows
                    importedDocuments.Add(row.Item("document_id").ToString())
                Next

            End If

            ' The commit happens only after the chosen path has finished, and the wait form is
            ' closed before any dialog appears.
            Common.CommitTransaction()
            KillWaitForm()

            ' When documents were touched, a dialog offers to show them. Choosing OK opens
            ' frmDocumentList in a new tab with the collected ids as its Documents array.
            If (importedDocuments.Count > 0) Then
                Dim dia As frmDialog = New frmDialog("Import je završio", "Import podataka je završio." & vbNewLine & "Prikazati listu predmeta?", "Prikaži")
                If dia.ShowDialog = DialogResult.OK Then
                    CreateTabbedWindow(New frmDocumentList() With {.Documents = importedDocuments.ToArray()}, "", True)
                End If
            Else
                MessageBox.Show("Import podataka je završio.")
            End If

            ' The form closes only after a successful import; after an exception it stays open.
            Me.Close()
        Catch ex As Exception
            ' The rollback runs only while a transaction object still exists. The message then
            ' shows the exception text followed by its Source.
            If Not Common.GetTransaction Is Nothing Then
                Common.RollbackTransaction()
            End If
            KillWaitForm()
            MessageBox.Show(ex.Message & "-" & ex.Source)

        End Try
    End Sub
End Class
