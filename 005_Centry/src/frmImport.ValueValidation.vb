Imports ObdaBex.Functions
Imports Centry.mdlVariables
Imports Centry.mdlFunctions
Imports System.Data.SqlClient
Imports System.Data.SqlTypes
Imports System.Globalization
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports ObdaBex.VoIP
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Card
Imports System.Security.Cryptography
Imports Newtonsoft.Json
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.ViewInfo
Imports DevExpress.XtraEditors.Controls
Imports ObdaBex.Functions.Functions
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports Microsoft.SqlServer.Server
Imports System.Data.OleDb
Imports DevExpress.XtraPrinting

Partial Public Class frmImport
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Checks imported grid rows against the database. CheckChangeValidationValue fetches the value
    ''' already stored for a field and records whether the import would change it. CheckValueType
    ''' tests a raw value against the SQL type of the target column and writes the converted value
    ''' into the row. getDataType maps that same column type to a .NET type. The last two share one
    ''' way of splitting a mapped 'table.column' name and redirecting foreign-key and contact
    ''' columns to lookup tables, and results go into companion row columns named after the field
    ''' with '_existing' and '_new' suffixes, so the row's table must already contain them.
    ''' </summary>
    Private Function CheckChangeValidationValue(ByRef dr As DataRow, ByVal fd As FieldDefinition) As Boolean
        Dim query As String = ""
        Dim columnName As String = ""
        Dim columnNameExcel As String = ""

        ' Each case finds the import column that holds the person or document identifier and
        ' builds a single-row lookup of fd.FieldName keyed on it. Fields not on person or document
        ' are reached through the matching person's foreign key.
        Select Case fd.TableName

            Case "person"
                columnName = GetColumnNameFromFieldList(identificatorPerson)

                ' With no mapped identifier column, or an empty identifier, the record cannot be
                ' matched, so the row is marked new and reported as unchanged.
                If String.IsNullOrEmpty(columnName) OrElse String.IsNullOrEmpty(DBNullStr(dr(columnName))) Then
                    dr(fd.FieldName + "_new") = True
                    Return False

                Else
                    If String.IsNullOrEmpty(columnName) Then

                        Return True

                    End If

                    ' String and DateTime identifiers are quoted with single quotes doubled, so
                    ' O'Brien becomes 'O''Brien'. Every other identifier type goes through
                    ' ToSqlNumericLiteral.
                    If (identificatorPersonType = GetType(String) Or identificatorPersonType = GetType(DateTime)) Then

                        query = "SELECT TOP 1 " & fd.FieldName & " FROM person WHERE " & identificatorPerson & " = '" & CStr(dr(columnName)).Replace("'", "''") & "'"

                    Else

                        query = "SELECT TOP 1 " & fd.FieldName & " FROM person WHERE " & identificatorPerson & " = " & ToSqlNumericLiteral(dr(columnName))

                    End If
                End If

            ' Same pattern as the person case, but keyed on the document identifier and its mapped
            ' import column.
            Case "document"
                columnName = GetColumnNameFromFieldList(identificatorDocument)

                If String.IsNullOrEmpty(columnName) OrElse String.IsNullOrEmpty(DBNullStr(dr(columnName))) Then
                    dr(fd.FieldName + "_new") = True
                    Return False
                Else
                    If String.IsNullOrEmpty(columnName) Then

                        Return True

                    End If

                    If (identificatorDocumentType = GetType(String) Or identificatorDocumentType = GetType(DateTime)) Then

                        query = "SELECT TOP 1 " & fd.FieldName & " FROM document WHERE " & identificatorDocument & " = '" & CStr(dr(columnName)).Replace("'", "''") & "'"

                    Else

                        query = "SELECT TOP 1 " & fd.FieldName & " FROM document WHERE " & identificatorDocument & " = " & ToSqlNumericLiteral(dr(columnName))

                    End If

                End If
            ' Joins on person.person_type_id = person_type.id, so the value returned belongs to
            ' the type of the person matched by the identifier.
            Case "person_type"
                columnName = GetColumnNameFromFieldList(identificatorPerson)

                If String.IsNullOrEmpty(columnName) OrElse String.IsNullOrEmpty(DBNullStr(dr(columnName))) Then
                    dr(fd.FieldName + "_new") = True
                    Return False
                End If

                If (identificatorPersonType = GetType(String) Or identificatorPersonType = GetType(DateTime)) Then

                    query = "SELECT TOP 1 " & fd.FieldName & " FROM person_type INNER JOIN person on person.person_type_id = person_type.id WHERE " & identificatorPerson & " = '" & CStr(dr(columnName)).Replace("'", "''") & "'"

                Else

                    query = "SELECT TOP 1 " & fd.FieldName & " FROM person_type INNER JOIN person on person.person_type_id = person_type.id WHERE " & identificatorPerson & " = " & ToSqlNumericLiteral(dr(columnName))

                End If
            ' Joins on person.city_id, so the value returned belongs to the matched person's city,
            ' not its residence city.
            Case "city"
                columnName = GetColumnNameFromFieldList(identificatorPerson)

                If String.IsNullOrEmpty(columnName) OrElse String.IsNullOrEmpty(DBNullStr(dr(columnName))) Then
                    dr(fd.FieldName + "_new") = True
                    Return False
                Else
                    If (identificatorPersonType = GetType(String) Or identificatorPersonType = GetType(DateTime)) Then

                        query = "SELECT TOP 1 " & fd.FieldName & " FROM city INNER JOIN person on person.city_id = city.id WHERE " & identificatorPerson & " = '" & CStr(dr(columnName)).Replace("'", "''") & "'"

                    Else

                        query = "SELECT TOP 1 " & fd.FieldName & " FROM city INNER JOIN person on person.city_id = city.id WHERE " & identificatorPerson & " = " & ToSqlNumericLiteral(dr(columnName))

                    End If
                End If

        End Select
        ' A whitespace-only identifier gets past the empty checks above and a query is built, but
        ' the method stops here and leaves the '_new' flag as it was.
        If String.IsNullOrWhiteSpace(DBNullStr(dr(columnName))) Then
            Return False
        End If

        ' When no row matches, the result is stored as DBNull so the '_existing' column can hold
        ' it.
        Dim val As Object = Common.GetSingleValue(query)
        If val Is Nothing Then
            val = System.DBNull.Value

        End If
        dr(fd.FieldName + "_existing") = val

        ' A change is reported only when both the stored and the imported value are non-empty and
        ' their string forms differ. For example, stored 'Zagreb' with imported 'Split' sets
        ' '_new' to False and returns True. When no match is found and 'Split' is imported, '_new'
        ' is set to True and the method returns False. Because values are compared as text, values
        ' that differ only in formatting count as different.
        If Not dr(fd.FieldName + "_existing").ToString() = dr(fd.ColumnName).ToString() AndAlso Not dr(fd.ColumnName).ToString() = "" AndAlso Not dr(fd.FieldName + "_existing").ToString() = "" Then
            dr(fd.FieldName + "_new") = False
            Return True

        Else
            dr(fd.FieldName + "_new") = True
            Return False
        End If

    End Function
    ''' <summary>
    ''' Writes the value as an invariant-culture decimal literal when it parses as one, so "1,234.5"
    ''' becomes 1234.5. Otherwise it falls back to a quoted string with single quotes doubled, so
    ''' the WHERE clause stays well-formed.
    ''' </summary>
    Private Shared Function ToSqlNumericLiteral(ByVal value As Object) As String
        Dim number As Decimal
        If Decimal.TryParse(Convert.ToString(value, CultureInfo.InvariantCulture), NumberStyles.Number, CultureInfo.InvariantCulture, number) Then
            Return number.ToString(CultureInfo.InvariantCulture)
        End If
        Return "'" & Convert.ToString(value).Replace("'", "''") & "'"
    End Function
    ''' <summary>
    ''' Checks the value against the SQL type of the database column behind import column
    ''' columnName. When the value fits, the converted value is stored in dr(columnName) and True is
    ''' returned. Any mismatch or exception returns False and leaves the row as it was. SQL types
    ''' not listed below fall through to False.
    ''' </summary>
    Private Function CheckValueType(ByVal columnName As String, ByVal value As String, ByRef dr As DataRow) As Boolean
        Try
            Dim fieldName = GetFieldNameFromFieldList(columnName)
            ' fieldName is split at its first dot, so 'person.City_id' gives table 'person' and
            ' column 'City_id' before lowercasing. A name without a dot makes Substring(0, -1)
            ' throw, which ends in the outer Catch as False.
            Dim column_name = fieldName.Substring(fieldName.IndexOf(".") + 1, fieldName.Length - (fieldName.IndexOf(".") + 1))
            Dim table_name As String = fieldName.Substring(0, fieldName.IndexOf("."))

            column_name = column_name.ToLower()
            table_name = table_name.ToLower()

            ' Foreign-key columns are checked against the text column of their lookup table rather
            ' than the id. For example, city_id and residence_city_id check against city.name, and
            ' both zipcode columns check against city.zip. telefon, mobitel and email keep their
            ' own table but check its name column.
            If column_name = "debtor_position_id" Then
                column_name = "name"
                table_name = "debtor_position"
            ElseIf column_name = "status_id" Then
                column_name = "name"
                table_name = "status"
            ElseIf column_name = "city_id" Then
                column_name = "name"
                table_name = "city"
            ElseIf column_name = "residence_city_id" Then
                column_name = "name"
                table_name = "city"
            ElseIf column_name = "zipcode" Then
                column_name = "zip"
                table_name = "city"
            ElseIf column_name = "residence_zipcode" Then
                column_name = "zip"
                table_name = "city"
            ElseIf column_name = "person_type_id" Then
                column_name = "name"
                table_name = "person_type"
            ElseIf column_name = "telefon" Or column_name = "mobitel" Or column_name = "email" Then
                column_name = "name"
            End If

            Dim query As String = "select data_type from information_schema.columns where table_name = '" & table_name & "' and column_name = '" & column_name & "'"

            Dim datatype As String = Common.GetSingleValue(query)
            ' A text value is accepted unless it is longer than character_maximum_length. For
            ' example, nvarchar(50) rejects a 51-character value. Max-length types report -1 and
            ' so accept any length.
            If datatype = "nvarchar" Or datatype = "varchar" Or datatype = "char" Or datatype = "nchar" Or datatype = "ntext" Or datatype = "text" Then
                query = "select character_maximum_length from information_schema.columns where table_name = '" & table_name & "' and column_name = '" & column_name & "'"

                Dim maxLength As Integer = Common.GetSingleValue(query)

                If maxLength >= 0 AndAlso value.Length > maxLength Then
                    Return False

                Else
                    dr(columnName) = value
                    Return True

                End If
            ElseIf datatype = "numeric" Then
                ' Precision and scale come back as one row. ConvertToPrecScale throws
                ' SqlTruncateException when the value needs more integer digits than precision
                ' minus scale allows; for example, 12345.6 needs five integer digits but
                ' numeric(5,2) allows three. The unadjusted decimal is what gets stored in the
                ' row.
                query = "SELECT NUMERIC_PRECISION, NUMERIC_SCALE FROM INFORMATION_SCHEMA.COLUMNS where table_name = '" & table_name & "' and column_name = '" & column_name & "'"
                Dim dt As DataRow = Common.GetDataRow(query)

                Dim dec As Decimal = ToNumberExt(value)
                Dim sqlDec As New SqlDecimal(dec)

                Try
                    sqlDec = SqlDecimal.ConvertToPrecScale(sqlDec, CInt(DBNullLong(dt(0))), CInt(DBNullLong(dt(1))))
                    dr(columnName) = dec

                    Return True

                Catch ex As SqlTruncateException

                    Return False
                End Try

            ElseIf datatype = "int" Then
                Dim i As Integer = ToNumberExt(value)

                If i > Integer.MaxValue Or i < -2147483647 Then

                    Return False

                Else
                    dr(columnName) = i
                    Return True

                End If
            ElseIf datatype = "bigint" Then
                Dim i As Long = ToNumberExt(value)

                If i > Long.MaxValue Or i < -9223372036854775807 Then

                    Return False

                Else
                    dr(columnName) = i
                    Return True

                End If
            ElseIf datatype = "smallint" Then
                Dim i As Integer = ToNumberExt(value)

                ' The smallint range is checked as -32767 to 32767, and the tinyint range below as
                ' 0 to 255. For example, 300 passes for smallint but is rejected for tinyint.
                If i > 32767 Or i < -32767 Then
                    Return False

                Else
                    dr(columnName) = i
                    Return True

                End If
            ElseIf datatype = "tinyint" Then
                Dim i As Integer = ToNumberExt(value)

                If i > 255 Or i < 0 Then
                    Return False

                Else
                    dr(columnName) = i
                    Return True

                End If

            ElseIf datatype = "float" Or datatype = "decimal" Then
                ' float and decimal columns get no range or scale check, so any value ToNumberExt
                ' converts is stored.
                Dim i As Decimal = ToNumberExt(value)

                dr(columnName) = i
                Return True
            ElseIf datatype = "datetime" Or datatype = "date" Or datatype = "timestamp" Or datatype = "smalldatetime" Then
                Dim date_tmp As DateTime

                ' The value must parse under the current culture and fall strictly after 1 January
                ' 1753, the lower bound of SQL Server datetime. Midnight on that exact day is
                ' therefore rejected. The literal reads the same in either day-month order.
                If DateTime.TryParse(value, date_tmp) AndAlso Date.Compare(date_tmp, CDate("1-1-1753")) > 0 Then
                    dr(columnName) = date_tmp
                    Return True

                Else
                    Return False

                End If
            ElseIf datatype = "bit" Then
                ' 'da' and 'ne' in any case, and '1' and '0', are rewritten to 'true' and 'false'.
                ' Boolean.TryParse then also accepts 'True' or 'FALSE' in any case, and anything
                ' else returns False.
                If value.ToLower() = "da" Or value = "1" Then
                    value = "true"
                ElseIf value.ToLower() = "ne" Or value = "0" Then
                    value = "false"
                End If
                Dim b As Boolean

                If Boolean.TryParse(value, b) Then
                    dr(columnName) = b
                    Return True
                Else
                    Return False

                End If
            End If
        Catch ex As Exception
            Return False
        End Try

    End Function
    ''' <summary>
    ''' Maps the SQL type of the column behind columnName to a .NET type, using the same
    ''' table.column split and lookup redirection as CheckValueType. Every numeric SQL type maps to
    ''' Decimal, and an unrecognised or missing type returns Nothing.
    ''' </summary>
    Private Function getDataType(ByVal columnName As String) As Type
        Dim fieldName = GetFieldNameFromFieldList(columnName)
        Dim column_name = fieldName.Substring(fieldName.IndexOf(".") + 1, fieldName.Length - (fieldName.IndexOf(".") + 1))
        Dim table_name As String = fieldName.Substring(0, fieldName.IndexOf("."))

        column_name = column_name.ToLower()
        table_name = table_name.ToLower()

        ' This mapping must stay identical to the one in CheckValueType so that both methods
        ' inspect the same database column for a given import column.
        If column_name = "debtor_position_id" Then
            column_name = "name"
            table_name = "debtor_position"
        ElseIf column_name = "status_id" Then
            column_name = "name"
            table_name = "status"
        ElseIf column_name = "city_id" Then
            column_name = "name"
            table_name = "city"
        ElseIf column_name = "residence_city_id" Then
            column_name = "name"
            table_name = "city"
        ElseIf column_name = "zipcode" Then
            column_name = "zip"
            table_name = "city"
        ElseIf column_name = "residence_zipcode" Then
            column_name = "zip"
            table_name = "city"
        ElseIf column_name = "person_type_id" Then
            column_name = "name"
            table_name = "person_type"
        ElseIf column_name = "telefon" Or column_name = "mobitel" Or column_name = "email" Then
            column_name = "name"
        End If


        Dim query As String = "select data_type from information_schema.columns where table_name = '" & table_name & "' and column_name = '" & column_name & "'"
        ' When the column is not found, no listed type matches and the method falls through to
        ' Nothing.
        Dim datatype As String = Common.GetSingleValue(query)
        If datatype = "nvarchar" Or datatype = "varchar" Or datatype = "char" Or datatype = "nchar" Or datatype = "ntext" Or datatype = "text" Then

            Return GetType(String)
        ElseIf datatype = "numeric" Or datatype = "int" Or datatype = "bigint" Or datatype = "smallint" Or datatype = "tinyint" Or datatype = "decimal" Or datatype = "float" Then

            Return GetType(Decimal)
        ElseIf datatype = "datetime" Or datatype = "date" Or datatype = "timestamp" Or datatype = "smalldatetime" Then

            Return GetType(DateTime)
        ElseIf datatype = "bit" Then

            Return GetType(Boolean)
        End If

        Return Nothing

    End Function

End Class
