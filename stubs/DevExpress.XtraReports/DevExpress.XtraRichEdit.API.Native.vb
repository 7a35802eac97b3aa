' Small stand-in for the DevExpress.XtraRichEdit.API.Native namespace, written from the callers in this repository.
' The document of a RichEditControl: its text is the RichTextBox's (positions are offsets in it); images and
' tables stand at offsets beside it. HTML coming in becomes text (line breaks kept, tags dropped) with its
' embedded data-URI images; HTML going out is the text with those images and tables put back in place.
Imports System.IO
Imports System.Net
Imports System.Text
Imports System.Text.RegularExpressions
Imports DevExpress.Office.Utils

Namespace DevExpress.XtraRichEdit.API.Native
    Public Enum AutoFitBehaviorType : FixedColumnWidth : AutoFitToContents : AutoFitToWindow : End Enum
    Public Enum TableBorderLineStyle : None : [Single] : Thick : [Double] : Dotted : Dashed : End Enum

    Public Class DocumentPosition
        Friend ReadOnly Offset As Integer
        Friend Sub New(offset As Integer)
            Me.Offset = offset
        End Sub
        Public Function ToInt() As Integer
            Return Offset
        End Function
        Public Overrides Function ToString() As String
            Return Offset.ToString()
        End Function
    End Class
    Public Class DocumentRange
        Friend Sub New(first As Integer, last As Integer)
            Start = New DocumentPosition(first) : [End] = New DocumentPosition(last)
        End Sub
        Public ReadOnly Property Start As DocumentPosition
        Public ReadOnly Property [End] As DocumentPosition
        Public ReadOnly Property Length As Integer
            Get
                Return [End].Offset - Start.Offset
            End Get
        End Property
        Public Function Contains(pos As DocumentPosition) As Boolean
            Return pos.Offset >= Start.Offset AndAlso pos.Offset <= [End].Offset
        End Function
    End Class

    Public Class SubDocument
        Friend ReadOnly Owner As RichEditControl
        Friend ReadOnly Objects As New List(Of KeyValuePair(Of Integer, Object))
        Friend Sub New(owner As RichEditControl)
            Me.Owner = owner : Images = New DocumentImageCollection(Me) : Tables = New TableCollection(Me)
        End Sub
        Public ReadOnly Property Images As DocumentImageCollection
        Public ReadOnly Property Tables As TableCollection
        Public ReadOnly Property Range As DocumentRange
            Get
                Return New DocumentRange(0, Owner.Box.TextLength)
            End Get
        End Property
        Friend Sub Clear()
            Objects.Clear()
        End Sub
        Friend Sub Place(offset As Integer, item As Object)
            Dim i = Objects.FindIndex(Function(o) o.Key > offset)
            Objects.Insert(If(i < 0, Objects.Count, i), New KeyValuePair(Of Integer, Object)(offset, item))
        End Sub
        Public Function AppendText(text As String) As DocumentRange
            Dim start = Owner.Box.TextLength
            Owner.Box.AppendText(text)
            Return New DocumentRange(start, Owner.Box.TextLength)
        End Function
        ''' <summary>
        ''' HTML import keeps only text, line breaks, tab-separated table cells and base64 data-URI
        ''' images in this stub, and drops formatting, links and linked images, unlike DevExpress,
        ''' which imports HTML as formatted content with real tables.
        ''' </summary>
        Public Function AppendHtmlText(html As String) As DocumentRange
            Dim start = Owner.Box.TextLength, sb As New StringBuilder
            html = Regex.Replace(If(html, ""), "<(head|style|script)\b.*?</\1\s*>|<!--.*?-->", "", RegexOptions.Singleline Or RegexOptions.IgnoreCase)
            For Each m As Match In Regex.Matches(html, "<(/?)(\w+)([^>]*)>|<[^>]*>|[^<]+")
                If Not m.Value.StartsWith("<") Then
                    sb.Append(WebUtility.HtmlDecode(Regex.Replace(m.Value, "\s+", " ")))
                    Continue For
                End If
                Select Case m.Groups(2).Value.ToLowerInvariant()
                    Case "br" : sb.Append(vbLf)
                    Case "p", "div", "tr", "li", "table", "h1", "h2", "h3", "h4", "h5", "h6", "hr"
                        If sb.Length > 0 AndAlso sb(sb.Length - 1) = vbTab Then sb.Length -= 1
                        If sb.Length > 0 AndAlso sb(sb.Length - 1) <> vbLf Then sb.Append(vbLf)
                    Case "td", "th"
                        If m.Groups(1).Value = "/" Then sb.Append(vbTab)
                    Case "img"
                        Dim src = Regex.Match(m.Groups(3).Value, "src\s*=\s*[""']data:[^;,]*;base64,([^""']+)", RegexOptions.IgnoreCase)
                        If src.Success Then
                            Try
                                Dim img = Image.FromStream(New MemoryStream(Convert.FromBase64String(src.Groups(1).Value)))
                                Place(start + sb.Length, New DocumentImage(Me, OfficeImage.CreateImage(img)))
                            Catch ex As Exception When TypeOf ex Is FormatException OrElse TypeOf ex Is ArgumentException
                            End Try
                        End If
                End Select
            Next
            Owner.Box.AppendText(sb.ToString())
            Return New DocumentRange(start, Owner.Box.TextLength)
        End Function
        Public Function GetText(range As DocumentRange) As String
            Dim text = Owner.Box.Text, a = Math.Min(range.Start.Offset, text.Length)
            Return text.Substring(a, Math.Min(range.End.Offset, text.Length) - a)
        End Function
        ''' <summary>
        ''' Export here is the plain text with line breaks as &lt;br&gt;, plus the placed images and
        ''' tables, and carries no character or paragraph formatting, unlike DevExpress, whose HTML
        ''' export keeps the document's formatting.
        ''' </summary>
        Public Function GetHtmlText(range As DocumentRange) As String
            Dim text = Owner.Box.Text, last = Math.Min(range.End.Offset, text.Length), pos = Math.Min(range.Start.Offset, last)
            Dim sb As New StringBuilder("<html><head><meta charset=""utf-8""></head><body>")
            Dim put = Sub(upTo As Integer)
                          sb.Append(WebUtility.HtmlEncode(text.Substring(pos, upTo - pos)).Replace(vbCr, "").Replace(vbLf, "<br>")) : pos = upTo
                      End Sub
            For Each o In Objects.Where(Function(x) x.Key >= range.Start.Offset AndAlso x.Key <= range.End.Offset)
                put(Math.Max(pos, Math.Min(o.Key, last)))
                If TypeOf o.Value Is DocumentImage Then
                    sb.Append("<img src=""data:image/png;base64,").Append(Convert.ToBase64String(CType(o.Value, DocumentImage).Image.GetImageBytesSafe(OfficeImageFormat.Png))).Append("""/>")
                Else
                    sb.Append(CType(o.Value, Table).Html())
                End If
            Next
            put(last)
            Return sb.Append("</body></html>").ToString()
        End Function
    End Class
    Public Class Document : Inherits SubDocument
        Friend Sub New(owner As RichEditControl)
            MyBase.New(owner)
        End Sub
        Public Property CaretPosition As DocumentPosition
            Get
                Return New DocumentPosition(Owner.Box.SelectionStart)
            End Get
            Set(value As DocumentPosition)
                Owner.Box.Select(value.Offset, 0)
            End Set
        End Property
    End Class

    Public Class DocumentImage
        Private ReadOnly doc As SubDocument
        Friend Sub New(doc As SubDocument, image As OfficeImage)
            Me.doc = doc : Me.Image = image
        End Sub
        Public ReadOnly Property Image As OfficeImage
        Public ReadOnly Property Range As DocumentRange
            Get
                Dim at = doc.Objects.First(Function(o) o.Value Is Me).Key : Return New DocumentRange(at, at)
            End Get
        End Property
    End Class
    Public Class ReadOnlyDocumentImageCollection : Inherits ObjectModel.ReadOnlyCollection(Of DocumentImage)
        Friend Sub New(items As IList(Of DocumentImage))
            MyBase.New(items)
        End Sub
    End Class
    Public Class DocumentImageCollection
        Private ReadOnly doc As SubDocument
        Friend Sub New(doc As SubDocument)
            Me.doc = doc
        End Sub
        Public Function [Get](range As DocumentRange) As ReadOnlyDocumentImageCollection
            Return New ReadOnlyDocumentImageCollection(doc.Objects.Where(Function(o) TypeOf o.Value Is DocumentImage AndAlso o.Key >= range.Start.Offset AndAlso o.Key <= range.End.Offset).Select(Function(o) CType(o.Value, DocumentImage)).ToList())
        End Function
        ''' <summary>
        ''' In this stub the image is kept beside the text and takes no place in it, so text offsets
        ''' do not move, unlike DevExpress, where an inserted picture becomes part of the document
        ''' content.
        ''' </summary>
        Public Function Insert(pos As DocumentPosition, image As Image) As DocumentImage
            Dim d As New DocumentImage(doc, OfficeImage.CreateImage(image)) : doc.Place(pos.Offset, d) : Return d
        End Function
    End Class

    Public Class TableCollection
        Private ReadOnly doc As SubDocument
        Friend Sub New(doc As SubDocument)
            Me.doc = doc
        End Sub
        Public Function Create(pos As DocumentPosition, rowCount As Integer, columnCount As Integer, Optional autoFit As AutoFitBehaviorType = AutoFitBehaviorType.AutoFitToContents) As Table
            ' The table is kept beside the text and its cells hold no content, so its HTML gives
            ' empty cells, unlike DevExpress, where Create inserts a table with editable cells
            ' into the document content.
            Dim t As New Table(rowCount, columnCount, autoFit) : doc.Place(pos.Offset, t) : Return t
        End Function
    End Class
    Public Class Table
        Private ReadOnly columns As Integer, autoFit As AutoFitBehaviorType
        Public ReadOnly Property Rows As New List(Of TableRow)
        Public ReadOnly Property Borders As New TableBorders
        Friend Sub New(rowCount As Integer, columnCount As Integer, autoFit As AutoFitBehaviorType)
            columns = columnCount : Me.autoFit = autoFit
            For i = 1 To rowCount : Rows.Add(New TableRow) : Next
        End Sub
        Public ReadOnly Property FirstRow As TableRow
            Get
                Return Rows.FirstOrDefault()
            End Get
        End Property
        Friend Function Html() As String
            Dim css = String.Join(";", {"top", "bottom", "left", "right"}.Select(Function(side, i) "border-" & side & ":" & {Borders.Top, Borders.Bottom, Borders.Left, Borders.Right}(i).Css()))
            Dim cells = String.Concat(Enumerable.Repeat("<td style=""" & css & """></td>", columns))
            Return "<table style=""border-collapse:collapse" & If(autoFit = AutoFitBehaviorType.AutoFitToWindow, ";width:100%", "") & """>" &
                String.Concat(Rows.Select(Function(r) "<tr" & If(r.Height > 0, " style=""height:" & r.Height.ToString(Globalization.CultureInfo.InvariantCulture) & "pt""", "") & ">" & cells & "</tr>")) & "</table>"
        End Function
    End Class
    Public Class TableRow
        Public Property Height As Single
    End Class
    Public Class TableBorders
        Public ReadOnly Property Top As New TableBorder
        Public ReadOnly Property Bottom As New TableBorder
        Public ReadOnly Property Left As New TableBorder
        Public ReadOnly Property Right As New TableBorder
    End Class
    Public Class TableBorder
        Public Property LineStyle As TableBorderLineStyle = TableBorderLineStyle.Single
        Public Property LineThickness As Single = 0.5F
        Public Property LineColor As Color = Color.Black
        Friend Function Css() As String
            If LineStyle = TableBorderLineStyle.None Then Return "none"
            Return LineThickness.ToString(Globalization.CultureInfo.InvariantCulture) & "pt " & If(LineStyle = TableBorderLineStyle.Double, "double", If(LineStyle = TableBorderLineStyle.Dotted, "dotted", If(LineStyle = TableBorderLineStyle.Dashed, "dashed", "solid"))) & " " & ColorTranslator.ToHtml(LineColor)
        End Function
    End Class
End Namespace
