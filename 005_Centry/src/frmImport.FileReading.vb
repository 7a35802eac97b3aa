' Reads a CSV or Excel import file into a DataTable according to the import definition selected in
' chooserImportProc, then fills the preview grid and the change-validation grid. ReadFile builds
' one column per definition field, adds _existing/_new column pairs for fields whose changes must
' be confirmed, loads and type-checks each data row, and runs CheckTableErrors for the import
' type. The form-level counters, FieldList, the identifier fields and dtImportData are all reset
' and refilled here. Later steps read them. SetValidatedValues must run after the grid is bound,
' because it copies existing values back wherever a _new flag is False.
Imports System.IO
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Xpo.DB.Helpers
Imports ObdaBex.Functions.Functions

Partial Public Class frmImport
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns an empty string on success, otherwise a message for the user; any exception is
    ''' caught and its message returned. The counters are reset first so that a second read does not
    ''' add to the totals of the previous file.
    ''' </summary>
    Private Function ReadFile(file As String) As String
        Try
            errorNumber = 0
            rowErrorCount = 0
            importRowsCount = 0
            dtImportData = New DataTable
            Dim SQL As String
            Dim dr As DataRow = Nothing
            SQL = "SELECT * FROM import_definition WHERE id = " & chooserImportProc.ID
            dr = Common.GetDataRow(SQL)
            importType = dr.Item("import_type").ToString
            documentTransactionType = dr.Item("import_type_option").ToString
            SQL = "SELECT * FROM getImportDefinitionFields(" & chooserImportProc.ID & ")"
            dtProcedureFields = Common.GetDataTable(SQL)

            Dim SeparatorZnakova As String
            Dim number_of_rows As Integer
            Dim aktivnaKolona As Integer
            Dim columnType As Type = Nothing
            Dim fieldIterator As Integer = 0
            Dim fieldName As String = ""
            Dim dc As DataColumn = Nothing

            If dtProcedureFields.Rows.Count = 0 Then
                ShowMessage("Ne postoje polja za prikaz.", "")
            End If
            number_of_rows = IIf(Not IsDBNull(dr.Item("header_rows")), dr.Item("header_rows"), 1)
            Dim fileType As String
            fileType = dr.Item("file_type")

            FieldList = New List(Of FieldDefinition)
            ' Columns are named fld1, fld2, … in the order of the definition rows. A title such as
            ' "person.name" gives the table name "person". If several fields carry the same
            ' identificator code, the last one wins.
            For Each R As Object In dtProcedureFields.Rows
                fieldIterator += 1
                fieldName = "fld" & Trim(fieldIterator.ToString)
                Dim fieldTitle As String = R("field").ToString
                Dim tableName As String = ""
                If fieldTitle.Contains(".") Then
                    tableName = fieldTitle.Substring(0, fieldTitle.IndexOf("."))
                End If
                Dim F As New FieldDefinition(fieldName, fieldTitle, tableName, R)
                FieldList.Add(F)
                columnType = getDataType(fieldName)
                F.DataType = columnType
                dc = New DataColumn(fieldName, columnType)
                dtImportData.Columns.Add(dc)
                If DBNullStr(F.GetRowValue("identificator")) = "P" Then
                    identificatorDocument = F.GetRowValue("field").ToString
                    identificatorDocumentType = F.DataType
                ElseIf DBNullStr(F.GetRowValue("identificator")) = "O" Then
                    identificatorPerson = F.GetRowValue("field").ToString
                    identificatorPersonType = F.DataType
                End If
            Next
            ' This runs as a second pass because ChangeValidation depends on identificatorPerson
            ' and identificatorDocument, which are only known once every field has been processed.
            ' Each such field gains a typed fldN_existing column and a Boolean fldN_new column.
            For Each F As FieldDefinition In FieldList
                If DBNullBool(F.Row.Item("change_validation")) Then
                    If (Not String.IsNullOrEmpty(identificatorPerson) AndAlso (F.TableName = "person" Or F.TableName = "person_type" Or F.TableName = "city")) Then
                        F.ChangeValidation = True
                    ElseIf (Not String.IsNullOrEmpty(identificatorDocument) AndAlso F.TableName = "document") Then
                        F.ChangeValidation = True
                    End If
                End If
                If F.ChangeValidation Then
                    dc = New DataColumn(F.FieldName & "_existing", F.DataType)
                    dtImportData.Columns.Add(dc)
                    dc = New DataColumn(F.FieldName & "_new", GetType(Boolean))
                    dtImportData.Columns.Add(dc)
                End If
            Next

            ' The error text and the change flag are added after all field columns. Their names
            ' are looked up by string later, so renaming them breaks the grid filter and the
            ' column removal further down.
            dtImportData.Columns.Add("Greške", GetType(String))
            dtImportData.Columns.Add("show_change_validation", GetType(Boolean))
            view_data.Columns.Clear()

            Dim aktivanRed As Integer = 0
            If fileType = "csv" Then
                SeparatorZnakova = DBNullStr(dr.Item("delimiter"))
                ' The file is decoded with code page 1250. Any CR or LF characters left after the
                ' split are stripped from each piece below.
                Dim SR As StreamReader = New StreamReader(file, System.Text.Encoding.GetEncoding(1250))
                Dim RedoviIzDatoteke() As String
                RedoviIzDatoteke = SR.ReadToEnd.Split(Environment.NewLine)
                SR.Close()
                Dim RedoviZaImport() As String = Nothing
                Dim drIS As DataRow = Nothing
                For Each RedIzDatoteke As String In RedoviIzDatoteke
                    Dim hasChange As Boolean = False
                    RedIzDatoteke = RedIzDatoteke.Replace(vbLf, "")
                    RedIzDatoteke = RedIzDatoteke.Replace(vbCr, "")
                    ' The first number_of_rows lines are discarded whatever their content. An
                    ' empty line after the header adds no row.
                    If number_of_rows > 0 And aktivanRed < number_of_rows Then
                        RedIzDatoteke = RedIzDatoteke.Remove(0, RedIzDatoteke.Length)
                        aktivanRed += 1
                    Else
                        RedoviZaImport = RedIzDatoteke.Split(SeparatorZnakova)
                        drIS = dtImportData.NewRow

                        If RedIzDatoteke = String.Empty Then
                            number_of_rows = 0
                        Else
                            For Each fieldDef As FieldDefinition In FieldList
                                ' column_position is 1-based, so position 3 reads index 2. A line
                                ' with too few separated values aborts the whole read with a
                                ' structure message.
                                aktivnaKolona = CInt(fieldDef.GetRowValue("column_position")) - 1
                                If RedoviZaImport.Count <= aktivnaKolona Then
                                    Return "Struktura datoteke nije ispravna."
                                End If

                                ' A value that fails CheckValueType becomes DBNull. An empty value
                                ' is not reported as an error. rowErrorCount rises only on a row's
                                ' first bad value, while errorNumber rises on each one: two bad
                                ' values in one row give +1 and +2.
                                If Not CheckValueType(fieldDef.ColumnName, Trim(RedoviZaImport(aktivnaKolona)), drIS) Then
                                    drIS(fieldDef.ColumnName) = DBNull.Value
                                    If Trim(RedoviZaImport(aktivnaKolona)) <> "" Then
                                        If DBNullStr(drIS("Greške")) = "" Then
                                            rowErrorCount += 1
                                        End If
                                        ' The column number in the message is 1-based again,
                                        ' matching the Excel branch.
                                        drIS("Greške") &= "Vrijednost """ & Trim(RedoviZaImport(aktivnaKolona)) & """ nije ispravna u stupcu " & aktivnaKolona + 1 & "."
                                        errorNumber += 1
                                    End If
                                End If
                                ' hasChange marks the row for the validation grid if any
                                ' change-validated field reports a difference from the stored
                                ' value.
                                If fieldDef.ChangeValidation Then
                                    If CheckChangeValidationValue(drIS, fieldDef) Then
                                        hasChange = True
                                    End If
                                End If
                            Next
                            drIS("show_change_validation") = hasChange
                            dtImportData.Rows.Add(drIS)
                        End If
                    End If
                Next
            End If
            If fileType = "xls" Then
                Dim objApp As Object
                Dim objSheet As Object
                Dim drIS As DataRow = Nothing

                ' Excel is driven through late-bound automation. The Finally block quits the
                ' application even when reading fails, so no Excel process is left running.
                objApp = CreateObject("Excel.Application")
                Try
                    objApp.UserControl = True
                    objSheet = objApp.Workbooks.Open(file).WorkSheets(1)
                    Dim currentRow As Integer
                    currentRow = number_of_rows + 1
                    ' Reading stops at the first row whose column 1 is blank, so a gap in that
                    ' column ends the import early. Here column_position is used directly as the
                    ' 1-based Excel column.
                    While Trim(objSheet.Cells(currentRow, 1).Text) <> ""
                        Dim hasChange As Boolean = False
                        drIS = dtImportData.NewRow
                        For Each fieldDef As FieldDefinition In FieldList
                            aktivnaKolona = fieldDef.GetRowValue("column_position")

                            If Not CheckValueType(fieldDef.ColumnName, Trim(objSheet.Cells(currentRow, aktivnaKolona).Text), drIS) Then
                                drIS(fieldDef.ColumnName) = DBNull.Value
                                If Trim(objSheet.Cells(currentRow, aktivnaKolona).Text) <> "" Then
                                    If DBNullStr(drIS("Greške")) = "" Then
                                        rowErrorCount += 1
                                    End If
                                    drIS("Greške") &= "Vrijednost """ & Trim(objSheet.Cells(currentRow, aktivnaKolona).Text) & """ nije ispravna u stupcu " & aktivnaKolona & "."
                                    errorNumber += 1
                                End If
                            End If
                        Next
                        For Each fieldDef As FieldDefinition In FieldList
                            If fieldDef.ChangeValidation Then
                                If CheckChangeValidationValue(drIS, fieldDef) Then
                                    hasChange = True
                                End If
                            End If
                        Next
                        currentRow += 1
                        drIS("show_change_validation") = hasChange
                        dtImportData.Rows.Add(drIS)
                    End While

                Finally
                    objSheet = Nothing
                    objApp.Quit()
                    objApp = Nothing
                End Try
            End If

            ' The copy keeps the Greške column for the preview grid. CheckTableErrors works on
            ' this copy, and its result becomes dtImportData.
            Dim dtPregledDatotekeGreske As DataTable = dtImportData.Copy()

            importRowsCount = dtImportData.Rows.Count
            lblRowsCount.Text = importRowsCount
            If importType = "predmeti" Then
                dtImportData = CheckTableErrors(dtPregledDatotekeGreske, identificatorDocument, identificatorDocumentType, "document")
            ElseIf importType = "kontakti" Then
                dtImportData = CheckTableErrors(dtPregledDatotekeGreske, identificatorPerson, identificatorPersonType, "person")
            ElseIf importType = "uplate" Or importType = "dug" Then
                If DBNullStr(identificatorDocument) = "" Then
                    Return "Nije odabran identifikator za predmet."
                End If
                dtImportData = CheckTableErrors(dtPregledDatotekeGreske, identificatorDocument, identificatorDocumentType, "document_payment")
            End If

            grid_data.DataSource = dtPregledDatotekeGreske
            view_data.Columns("show_change_validation").Visible = False

            Select Case importType
                Case "predmeti"
                    ' The column counts shown per import type come from FieldList, not from the
                    ' grid.
                    lblColumnNumber.Text = GetColumnCount(view_data)
                Case "kontakti"
                    lblColumnNumber.Text = GetColumnCount(view_data, "person") + GetColumnCount(view_data, "person_data")
                Case "dug"
                    lblColumnNumber.Text = GetColumnCount(view_data, "document_transaction")
                Case "uplate"
                    lblColumnNumber.Text = GetColumnCount(view_data, "document_payment")
            End Select

            lblFileName3.Text = fileDialogDatoteka.Text
            ' Importable rows are all rows minus rows with at least one error. For example, 10
            ' rows with 3 bad rows shows 7.
            lblRowNumber.Text = (importRowsCount - rowErrorCount).ToString
            lblImportProcedure.Text = chooserImportProc.Text

            If errorNumber > 0 Then
                lblErrors.Text = "Broj grešaka: " & errorNumber & ". Redovi s greškama neće biti importirani."
            Else
                lblErrors.Text = ""
            End If
            ' errorNumber is converted to Boolean, so any nonzero count makes the label visible.
            lblErrors.Visible = errorNumber

            SetColumnCaptions(view_data)
            ' The validation grid binds dtImportData without the error text. Only the preview grid
            ' shows the Greške column.
            dtImportData.Columns.Remove("Greške")
            view_data_validation.Columns.Clear()
            grid_data_validation.DataSource = dtImportData
            view_data.BestFitColumns()
            Dim gc As DevExpress.XtraGrid.Columns.GridColumn
            For ci = view_data_validation.VisibleColumns.Count - 1 To 0 Step -1
                gc = view_data_validation.VisibleColumns(ci)
                If gc.FieldName.StartsWith("fld") Then
                    SetDefaultCaptions(gc, False)
                Else
                    SetDefaultCaptions(gc, True)
                End If

                ' Only the Boolean _new columns are editable, so the user can accept or reject
                ' each proposed change. The _existing/_new pairs are pinned to the right edge.
                If gc.FieldName.Contains("_new") AndAlso IsBoolColumn(gc) Then
                    gc.OptionsColumn.AllowEdit = True
                    gc.OptionsColumn.AllowFocus = True
                    gc.OptionsColumn.ReadOnly = False
                Else
                    gc.OptionsColumn.AllowEdit = False
                    gc.OptionsColumn.AllowFocus = False
                    gc.OptionsColumn.ReadOnly = True
                End If

                If gc.FieldName.Contains("_new") Or gc.FieldName.Contains("_existing") Then
                    gc.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Right
                End If
                gc.Width = gc.GetBestWidth() + 10

            Next
            ' The filter shows only rows with at least one detected change. Hiding the filter
            ' editor and panel keeps the user from clearing it, and labelValidationRows counts
            ' only the filtered rows.
            view_data_validation.ActiveFilterCriteria = New DevExpress.Data.Filtering.BinaryOperator("show_change_validation", True)
            view_data_validation.Columns("show_change_validation").Visible = False
            view_data_validation.OptionsFilter.AllowFilterEditor = False
            view_data_validation.OptionsView.ShowFilterPanelMode = ShowFilterPanelMode.Never
            ' This is called after binding, so rows whose changes are not flagged show the stored
            ' values.
            SetValidatedValues(dtImportData)
            labelFileNameValidation.Text = fileDialogDatoteka.Text
            labelValidationRows.Text = view_data_validation.RowCount.ToString
            Return ""
        Catch ex As Exception
            Return ex.Message
        End Try
    End Function

    ''' <summary>
    ''' Without a table name this returns every field. Otherwise it counts fields whose FieldName,
    ''' up to the first dot, equals tableName. Names without a dot never match.
    ''' </summary>
    Private Function GetColumnCount(ByRef view As GridView, Optional tableName As String = "") As Integer
        If tableName = "" Then
            Return FieldList.Count
        Else
            Dim brojac As Integer = 0
            For Each f As FieldDefinition In FieldList
                If f.FieldName.IndexOf(".") <> -1 AndAlso tableName = f.FieldName.Substring(0, f.FieldName.IndexOf(".")) Then
                    brojac += 1
                End If
            Next
            Return brojac
        End If
    End Function

    ''' <summary>
    ''' This gives every column of the view the default caption with the False option, the same as
    ''' applied to the fld columns of the validation grid.
    ''' </summary>
    Private Sub SetColumnCaptions(ByRef view As GridView)
        For Each column As DevExpress.XtraGrid.Columns.GridColumn In view.Columns
            SetDefaultCaptions(column, False)
        Next
    End Sub

    ''' <summary>
    ''' The first loop checks whether any _new column exists, so tables without change validation
    ''' are left untouched.
    ''' </summary>
    Private Sub SetValidatedValues(ByRef dt As DataTable)
        Dim newExists As Boolean
        For Each column As DataColumn In dt.Columns
            If column.ColumnName.Contains("_new") Then
                newExists = True
                Exit For
            End If
        Next

        If newExists Then
            For Each row As DataRow In dt.Rows
                For Each column As DataColumn In dt.Columns
                    If column.ColumnName.Contains("_new") Then
                        ' An unflagged change is reverted. For "fld3_new" the prefix is "fld3",
                        ' and the value of fld3_existing is written into the column that
                        ' GetColumnNameFromFieldList returns for fld3.
                        If row.Item(column) = False Then
                            Dim fieldName As String
                            fieldName = column.ColumnName.Substring(0, column.ColumnName.IndexOf("_new"))
                            Dim columnFieldName As String = GetColumnNameFromFieldList(fieldName)
                            row.Item(columnFieldName) = row.Item(fieldName & "_existing")
                        End If
                    End If
                Next
            Next
        End If
    End Sub

End Class
