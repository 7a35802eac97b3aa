Imports System.Drawing.Imaging
Imports System.Globalization
Imports System.IO
Imports System.Xml

''' <summary>
''' Kind of value a DataColumn holds, as the print system tells integers, dates and text apart.
''' </summary>
Public Enum eNativeColType
    ncString = 0
    ncInteger = 1
    ncDate = 2
    ncOther = 3
End Enum

''' <summary>
''' Shared helpers of Centry: conversions of database values (DBNull) to plain values and back,
''' small DataTable and XML helpers and the error message box. Callers write ObdaBex.Functions.X or
''' ObdaBex.Functions.Functions.X.
''' </summary>
Public Module Functions

#Region " DBNull conversions "

    ''' <summary>
    ''' Text of a database value: DBNull and Nothing become "", anything else its ToString.
    ''' </summary>
    Public Function DBNullStr(Value As Object) As String
        If Is_Null(Value) Then Return ""
        Return Value.ToString()
    End Function

    ''' <summary>
    ''' Whole number of a database value: DBNull, Nothing and values that are no number give 0.
    ''' </summary>
    Public Function DBNullLong(Value As Object) As Long
        If Is_Null(Value) Then Return 0
        If Not IsNumeric(Value) Then Return 0
        Return CLng(Value)
    End Function

    ''' <summary>
    ''' Decimal of a database value: DBNull, Nothing and values that are no number give 0.
    ''' </summary>
    Public Function DBNullDec(Value As Object) As Decimal
        If Is_Null(Value) OrElse Not IsNumeric(Value) Then Return 0D
        Return CDec(Value)
    End Function

    ''' <summary>
    ''' Boolean of a database value: True, a number other than 0 or the text "True" give True;
    ''' DBNull, Nothing and anything else give False.
    ''' </summary>
    Public Function DBNullBool(Value As Object) As Boolean
        If Is_Null(Value) Then Return False
        If TypeOf Value Is Boolean Then Return CBool(Value)
        If IsNumeric(Value) Then Return CDec(Value) <> 0D
        Dim result As Boolean
        Return Boolean.TryParse(Value.ToString().Trim(), result) AndAlso result
    End Function

    ''' <summary>
    ''' Date of a database value, or Nothing for DBNull, Nothing and values that are no date.
    ''' </summary>
    Public Function DBNullDate(Value As Object) As Object
        If Is_Null(Value) Then Return Nothing
        If TypeOf Value Is Date Then Return Value
        If Not IsDate(Value) Then Return Nothing
        Return CDate(Value)
    End Function

    ''' <summary>
    ''' The value itself, or Nothing for DBNull.
    ''' </summary>
    Public Function DBNullNothing(Value As Object) As Object
        If Value Is Nothing OrElse TypeOf Value Is DBNull Then Return Nothing
        Return Value
    End Function

    ''' <summary>
    ''' Integer of a database value, or no value for DBNull, Nothing and values that are no number.
    ''' </summary>
    Public Function DBNullableInt(Value As Object) As Integer?
        If Is_Null(Value) OrElse Not IsNumeric(Value) Then Return Nothing
        Return CInt(Value)
    End Function

    ''' <summary>
    ''' The value for a database field or parameter: Nothing (also an empty Nullable) and "" become
    ''' DBNull, anything else stays.
    ''' </summary>
    Public Function DBFormatNull(Value As Object) As Object
        If Value Is Nothing OrElse (TypeOf Value Is String AndAlso CStr(Value) = "") Then Return DBNull.Value
        Return Value
    End Function

    ''' <summary>
    ''' A date as a quoted SQL Server literal: 'yyyyMMdd' for the date only, otherwise with the time
    ''' ('yyyy-MM-ddTHH:mm:ss'); both forms read the same under every language setting.
    ''' </summary>
    Public Function DBFormatDateSQL(Value As Date, Optional DateOnly As Boolean = False) As String
        If DateOnly Then Return "'" & Value.ToString("yyyyMMdd", CultureInfo.InvariantCulture) & "'"
        Return "'" & Value.ToString("yyyy-MM-ddTHH:mm:ss", CultureInfo.InvariantCulture) & "'"
    End Function

    ''' <summary>
    ''' True for Nothing, DBNull, blank text and the empty date (Nothing as Date).
    ''' </summary>
    Public Function Is_Nothing(Value As Object) As Boolean
        If Is_Null(Value) Then Return True
        If TypeOf Value Is String Then Return CStr(Value).Trim() = ""
        If TypeOf Value Is Date Then Return CDate(Value) = Date.MinValue
        Return False
    End Function

    Private Function Is_Null(Value As Object) As Boolean
        Return Value Is Nothing OrElse TypeOf Value Is DBNull
    End Function

#End Region

#Region " Text "

    ''' <summary>
    ''' Number from imported text; both "1.234,56" and "1,234.56" read as 1234.56 (the last of "."
    ''' and "," is the decimal mark). Blank text gives 0.
    ''' </summary>
    Public Function ToNumberExt(Value As Object) As Decimal
        Dim text As String = DBNullStr(Value).Replace(" ", "").Trim()
        If text = "" Then Return 0D
        Dim mark As Integer = Math.Max(text.LastIndexOf("."c), text.LastIndexOf(","c))
        If mark >= 0 Then
            text = text.Substring(0, mark).Replace(".", "").Replace(",", "") & "." & text.Substring(mark + 1)
        End If
        Return Decimal.Parse(text, NumberStyles.Number, CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' Replaces every Find in the text with ReplaceWith; Nothing gives "".
    ''' </summary>
    Public Function ReplaceValue(Value As String, Find As String, ReplaceWith As String) As String
        If Value Is Nothing Then Return ""
        Return Value.Replace(Find, ReplaceWith)
    End Function

    ''' <summary>
    ''' The values as texts, DBNull and Nothing as "".
    ''' </summary>
    Public Function GetStringArray(ParamArray Values() As Object) As String()
        If Values Is Nothing Then Return New String() {}
        Return Values.Select(Function(v) DBNullStr(v)).ToArray()
    End Function

#End Region

#Region " DataTable "

    ''' <summary>
    ''' Sets the column of every row that is not deleted to the value (Nothing becomes DBNull).
    ''' </summary>
    Public Sub FillDataColumnWithValue(Table As DataTable, ColumnName As String, Value As Object)
        If Table Is Nothing Then Exit Sub
        For Each row As DataRow In Table.Rows
            If row.RowState <> DataRowState.Deleted Then row(ColumnName) = If(Value, DBNull.Value)
        Next
    End Sub

    ''' <summary>
    ''' New table with the distinct values of one column.
    ''' </summary>
    Public Function SelectDistinct(Table As DataTable, ColumnName As String) As DataTable
        Return Table.DefaultView.ToTable(True, ColumnName)
    End Function

    ''' <summary>
    ''' Adds a row with the values in column order (Nothing becomes DBNull) and returns it.
    ''' </summary>
    Public Function AddDataRow(Table As DataTable, ParamArray Values() As Object) As DataRow
        Dim row As DataRow = Table.NewRow()
        For i As Integer = 0 To Values.Length - 1
            row(i) = If(Values(i), DBNull.Value)
        Next
        Table.Rows.Add(row)
        Return row
    End Function

    ''' <summary>
    ''' Adds to the table a new row holding the values of the columns both have, and returns it.
    ''' </summary>
    Public Function CopyDataRow(Row As DataRow, Table As DataTable) As DataRow
        Dim newRow As DataRow = Table.NewRow()
        For Each col As DataColumn In Table.Columns
            If Row.Table.Columns.Contains(col.ColumnName) Then newRow(col) = Row(col.ColumnName)
        Next
        Table.Rows.Add(newRow)
        Return newRow
    End Function

    ''' <summary>
    ''' Replaces DBNull in every row by the empty value of its column (see RemoveDataRowDBNull).
    ''' </summary>
    Public Function RemoveDataTableDBNull(Table As DataTable) As DataTable
        If Table Is Nothing Then Return Nothing
        For Each row As DataRow In Table.Rows
            RemoveDataRowDBNull(row)
        Next
        Return Table
    End Function

    ''' <summary>
    ''' Replaces DBNull in the row by "" in text columns, 0 in number columns and False in boolean
    ''' columns; other columns keep DBNull. Nothing stays Nothing.
    ''' </summary>
    Public Function RemoveDataRowDBNull(Row As DataRow) As DataRow
        If Row Is Nothing OrElse Row.RowState = DataRowState.Deleted Then Return Row
        For Each col As DataColumn In Row.Table.Columns
            If Not Row.IsNull(col) OrElse col.ReadOnly Then Continue For
            If col.DataType Is GetType(String) Then
                Row(col) = ""
            ElseIf col.DataType Is GetType(Boolean) Then
                Row(col) = False
            ElseIf IsNumericType(col.DataType) Then
                Row(col) = Convert.ChangeType(0, col.DataType)
            End If
        Next
        Return Row
    End Function

    ''' <summary>
    ''' Integer columns (Byte to Int64) are ncInteger, dates ncDate, texts ncString, others ncOther.
    ''' </summary>
    Public Function NativeDataColType(Column As DataColumn) As eNativeColType
        Select Case Type.GetTypeCode(Column.DataType)
            Case TypeCode.Byte, TypeCode.SByte, TypeCode.Int16, TypeCode.UInt16, TypeCode.Int32, TypeCode.UInt32, TypeCode.Int64, TypeCode.UInt64
                Return eNativeColType.ncInteger
            Case TypeCode.DateTime
                Return eNativeColType.ncDate
            Case TypeCode.String, TypeCode.Char
                Return eNativeColType.ncString
        End Select
        Return eNativeColType.ncOther
    End Function

    Private Function IsNumericType(T As Type) As Boolean
        Select Case Type.GetTypeCode(T)
            Case TypeCode.Byte, TypeCode.SByte, TypeCode.Int16, TypeCode.UInt16, TypeCode.Int32, TypeCode.UInt32,
                 TypeCode.Int64, TypeCode.UInt64, TypeCode.Single, TypeCode.Double, TypeCode.Decimal
                Return True
        End Select
        Return False
    End Function

#End Region

#Region " Images, XML, messages "

    ''' <summary>
    ''' The image encoded in the given format.
    ''' </summary>
    Public Function ImageToByteArray(Image As Image, Format As ImageFormat) As Byte()
        Using ms As New MemoryStream()
            Image.Save(ms, Format)
            Return ms.ToArray()
        End Using
    End Function

    ''' <summary>
    ''' Inner text of the child element Name of the node, or DefaultValue when node or child is
    ''' missing.
    ''' </summary>
    Public Function ExtractNodeText(Node As XmlNode, Name As String, DefaultValue As String) As String
        If Node Is Nothing Then Return DefaultValue
        Dim child As XmlNode = Node.SelectSingleNode(Name)
        If child Is Nothing Then Return DefaultValue
        Return child.InnerText
    End Function

    ''' <summary>
    ''' New element Name of the document holding Value as text (Nothing as empty text).
    ''' </summary>
    Public Function CreateXMLElement(Document As XmlDocument, Name As String, Value As Object) As XmlElement
        Dim element As XmlElement = Document.CreateElement(Name)
        element.InnerText = DBNullStr(Value)
        Return element
    End Function

    ''' <summary>
    ''' Shows the error's message in a message box; Source, when given, is added below it.
    ''' </summary>
    Public Sub Message(ex As Exception, Optional Source As Object = "")
        Dim text As String = ex.Message
        If DBNullStr(Source) <> "" Then text &= vbCrLf & DBNullStr(Source)
        MessageBox.Show(text, Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub

#End Region

End Module
