' Plain stand-in for Microsoft Excel, the host program the import starts with
' CreateObject("Excel.Application") to read a workbook. No Excel runs: a workbook (.xls or .xlsx)
' is read once, read-only, through the ExcelDataReader package, and each cell's Text is its value
' formatted by the cell's number format (ExcelNumberFormat package), as Excel would show it.
' Only the members the import calls: UserControl, Workbooks.Open, Worksheets(n), Cells(r, c).Text, Quit.
Imports System.Globalization
Imports System.IO
Imports System.Runtime.InteropServices

Namespace Excel
    <ComVisible(True), ProgId("Excel.Application")>
    Public Class Application
        Public Property UserControl As Boolean
        Public ReadOnly Property Workbooks As New Workbooks
        Public Sub Quit()
            Workbooks.Clear()
        End Sub
    End Class

    Public Class Workbooks
        Private ReadOnly _books As New List(Of Workbook)
        Public Function Open(ByVal Filename As String) As Workbook
            Dim book As New Workbook(Filename)
            _books.Add(book)
            Return book
        End Function
        Friend Sub Clear()
            _books.Clear()
        End Sub
    End Class

    Public Class Workbook
        Public ReadOnly Property Worksheets As New Sheets
        Friend Sub New(ByVal fileName As String)
            Using stream As FileStream = File.Open(fileName, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
                Using reader As ExcelDataReader.IExcelDataReader = ExcelDataReader.ExcelReaderFactory.CreateReader(stream)
                    Do
                        Dim sheet As New Worksheet
                        While reader.Read()
                            Dim row(reader.FieldCount - 1) As String
                            For i As Integer = 0 To reader.FieldCount - 1
                                row(i) = CellText(reader.GetValue(i), reader.GetNumberFormatString(i))
                            Next
                            sheet.Rows.Add(row)
                        End While
                        Worksheets.Add(sheet)
                    Loop While reader.NextResult()
                End Using
            End Using
        End Sub

        Private Shared Function CellText(ByVal value As Object, ByVal format As String) As String
            If value Is Nothing Then Return ""
            If TypeOf value Is String Then Return CStr(value)
            If TypeOf value Is Boolean Then Return If(CBool(value), "TRUE", "FALSE")
            Dim nf As New ExcelNumberFormat.NumberFormat(If(String.IsNullOrEmpty(format), "General", format))
            If nf.IsValid Then Return nf.Format(value, CultureInfo.CurrentCulture)
            Return Convert.ToString(value, CultureInfo.CurrentCulture)
        End Function
    End Class

    ''' The worksheets of a workbook, counted from 1 as in Excel.
    Public Class Sheets
        Inherits System.Collections.ObjectModel.Collection(Of Worksheet)
        Default Public Overloads ReadOnly Property Item(ByVal index As Integer) As Worksheet
            Get
                Return MyBase.Item(index - 1)
            End Get
        End Property
    End Class

    Public Class Worksheet
        Friend ReadOnly Rows As New List(Of String())
        Public ReadOnly Property Cells As New CellRange(Me)
    End Class

    ''' The cells of a sheet: Cells(row, column), both from 1; a cell outside the used range is empty.
    Public Class CellRange
        Private ReadOnly _sheet As Worksheet
        Friend Sub New(ByVal sheet As Worksheet)
            _sheet = sheet
        End Sub
        Default Public ReadOnly Property Item(ByVal row As Integer, ByVal column As Integer) As Range
            Get
                Dim text As String = ""
                If row >= 1 AndAlso row <= _sheet.Rows.Count AndAlso column >= 1 AndAlso column <= _sheet.Rows(row - 1).Length Then text = _sheet.Rows(row - 1)(column - 1)
                Return New Range(text)
            End Get
        End Property
    End Class

    Public Class Range
        Friend Sub New(ByVal text As String)
            Me.Text = text
        End Sub
        Public ReadOnly Property Text As String
    End Class
End Namespace
