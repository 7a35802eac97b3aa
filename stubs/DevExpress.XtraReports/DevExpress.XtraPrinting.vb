' Small stand-in for the DevExpress.XtraPrinting namespace, written from the callers in this repository.
' A link builds a plain document from its component: the rows of a grid, the nodes of a tree, the rows of a
' report's data, or a picture of any other control. The preview and the printer draw it as pages, and the
' exports write it to the file or stream they are given (CSV, text, HTML, MHT, RTF, XLS as Excel XML, XLSX,
' PDF, image). It is no report renderer: layouts, styles and page furniture are not drawn.
Imports System.ComponentModel
Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Imports System.IO
Imports System.IO.Compression
Imports System.Net
Imports System.Text

Namespace DevExpress.XtraPrinting
    Public Enum PrintingSystemCommand : None : Background : ClosePreview : Customize : DocumentMap : EditPageHF : [Exit] : ExportCsv : ExportFile : ExportGraphic : ExportHtm : ExportMht : ExportPdf : ExportRtf : ExportTxt : ExportXls : ExportXlsx : File : FillBackground : Find : FirstPage : HandTool : LastPage : Magnifier : MultiplePages : NextPage : Open : PageLayout : PageLayoutContinuous : PageLayoutFacing : PageSetup : Parameters : PreviousPage : Print : PrintDirect : Save : Scale : SendCsv : SendFile : SendGraphic : SendMht : SendPdf : SendRtf : SendTxt : SendXls : SendXlsx : ShowFirstPage : ShowHelp : ShowLastPage : ShowNextPage : ShowPrevPage : StopPageBuilding : View : Watermark : ZoomIn : ZoomOut : End Enum
    Public Enum CommandVisibility : None : Toolbar : Menu : All : End Enum
    Friend Enum ExportKind : Csv : Text : Html : Mht : Rtf : Xls : Xlsx : Pdf : Image : End Enum

    Public Delegate Sub PrintDocumentEventHandler(sender As Object, e As PrintDocumentEventArgs)
    Public Class PrintDocumentEventArgs : Inherits EventArgs
        Public Sub New(pd As PrintDocument)
            PrintDocument = pd
        End Sub
        Public ReadOnly Property PrintDocument As PrintDocument
    End Class

    ' One block of the document: a table (the first row is its header) or a picture. Each block starts a page.
    Friend Class DocumentPart
        Friend ReadOnly Rows As New List(Of String())
        Friend Picture As Image
        Friend Function Widths(width As Single) As Single()
            Dim w(Math.Max(0, Rows.Max(Function(r) r.Length)) - 1) As Single
            For Each r In Rows : For i = 0 To r.Length - 1 : w(i) = Math.Max(w(i), Math.Min(300, TextRenderer.MeasureText(r(i), Document.TextFont).Width + 6)) : Next : Next
            Dim total = w.Sum() : If total > width Then w = w.Select(Function(x) x * width / total).ToArray()
            Return w
        End Function
    End Class
    Friend Structure PageSlice : Friend Part As DocumentPart, First As Integer, Count As Integer : End Structure

    Public Class Document
        Friend Shared ReadOnly TextFont As New Font("Arial", 8.25F)
        Friend Const RowHeight As Integer = 18
        Friend ReadOnly Parts As New List(Of DocumentPart)
        ''' <summary>
        ''' Stored only: nothing here reads it, so pages are never scaled to fit a page count. In
        ''' DevExpress, a nonzero value shrinks the document to that many pages wide.
        ''' </summary>
        Public Property AutoFitToPagesWidth As Integer

        ' What a link or report prints: a grid, tree or list found in the control, a picture of any other control, or the rows of a list or data source.
        Friend Shared Function PartOf(source As Object, Optional member As String = "") As DocumentPart
            Dim p As New DocumentPart
            If TypeOf source Is System.Windows.Forms.Control Then
                Dim c = CType(source, System.Windows.Forms.Control), grid = Find(Of DataGridView)(c), tree = Find(Of TreeView)(c), lv = Find(Of ListView)(c)
                If grid IsNot Nothing Then
                    Dim cols = grid.Columns.Cast(Of DataGridViewColumn).Where(Function(x) x.Visible).OrderBy(Function(x) x.DisplayIndex).ToList()
                    p.Rows.Add(cols.Select(Function(x) x.HeaderText).ToArray())
                    For Each r As DataGridViewRow In grid.Rows
                        If Not r.IsNewRow Then p.Rows.Add(cols.Select(Function(x) Convert.ToString(r.Cells(x.Index).FormattedValue)).ToArray())
                    Next
                ElseIf tree IsNot Nothing Then
                    p.Rows.Add({tree.Name}) : AddNodes(p, tree.Nodes, "")
                ElseIf lv IsNot Nothing Then
                    p.Rows.Add(lv.Columns.Cast(Of ColumnHeader).Select(Function(h) h.Text).ToArray())
                    For Each i As ListViewItem In lv.Items : p.Rows.Add(i.SubItems.Cast(Of ListViewItem.ListViewSubItem).Select(Function(x) x.Text).ToArray()) : Next
                ElseIf c.Width > 0 AndAlso c.Height > 0 Then
                    Dim b As New Bitmap(c.Width, c.Height) : c.DrawToBitmap(b, New Rectangle(Point.Empty, c.Size)) : p.Picture = b
                End If
            ElseIf source IsNot Nothing Then
                If TypeOf source Is DataSet AndAlso member = "" AndAlso CType(source, DataSet).Tables.Count > 0 Then member = CType(source, DataSet).Tables(0).TableName
                Dim list = TryCast(ListBindingHelper.GetList(source, member), IList)
                If list IsNot Nothing Then
                    Dim props = ListBindingHelper.GetListItemProperties(list).Cast(Of PropertyDescriptor).ToList()
                    p.Rows.Add(props.Select(Function(d) d.DisplayName).ToArray())
                    For Each item In list : p.Rows.Add(props.Select(Function(d) Convert.ToString(d.GetValue(item))).ToArray()) : Next
                End If
            End If
            Return p
        End Function
        Private Shared Function Find(Of T As System.Windows.Forms.Control)(c As System.Windows.Forms.Control) As T
            If TypeOf c Is T Then Return CType(c, T)
            For Each child As System.Windows.Forms.Control In c.Controls
                Dim f = Find(Of T)(child) : If f IsNot Nothing Then Return f
            Next
            Return Nothing
        End Function
        Private Shared Sub AddNodes(p As DocumentPart, nodes As TreeNodeCollection, indent As String)
            For Each n As TreeNode In nodes : p.Rows.Add({indent & n.Text}) : AddNodes(p, n.Nodes, indent & "    ") : Next
        End Sub

        ' Tables are cut into pages of as many rows as fit, each page repeating the header; a picture takes a page.
        Friend Function Pages(area As Size) As List(Of PageSlice)
            Dim res As New List(Of PageSlice), per = Math.Max(1, area.Height \ RowHeight - 1)
            For Each p In Parts
                If p.Picture IsNot Nothing OrElse p.Rows.Count <= 1 Then res.Add(New PageSlice With {.Part = p, .First = 1}) : Continue For
                For i = 1 To p.Rows.Count - 1 Step per : res.Add(New PageSlice With {.Part = p, .First = i, .Count = Math.Min(per, p.Rows.Count - i)}) : Next
            Next
            If res.Count = 0 Then res.Add(New PageSlice)
            Return res
        End Function
        Friend Shared Sub Draw(g As Graphics, area As Rectangle, s As PageSlice)
            If s.Part Is Nothing Then Return
            Dim pic = s.Part.Picture
            If pic IsNot Nothing Then
                Dim k = Math.Min(1.0, Math.Min(area.Width / pic.Width, area.Height / pic.Height))
                g.DrawImage(pic, area.X, area.Y, CInt(pic.Width * k), CInt(pic.Height * k)) : Return
            End If
            If s.Part.Rows.Count = 0 Then Return
            Dim w = s.Part.Widths(area.Width), y As Single = area.Y
            Dim sf As New StringFormat With {.LineAlignment = StringAlignment.Center, .Trimming = StringTrimming.EllipsisCharacter, .FormatFlags = StringFormatFlags.NoWrap}
            For Each i In {0}.Concat(Enumerable.Range(s.First, s.Count))
                Dim r = s.Part.Rows(i), x As Single = area.X
                For c = 0 To w.Length - 1
                    Dim cell As New RectangleF(x, y, w(c), RowHeight)
                    If i = 0 Then g.FillRectangle(Brushes.Gainsboro, cell)
                    g.DrawRectangle(Pens.Gray, x, y, w(c), RowHeight)
                    If c < r.Length Then g.DrawString(r(c), TextFont, Brushes.Black, New RectangleF(x + 2, y, w(c) - 4, RowHeight), sf)
                    x += w(c)
                Next
                y += RowHeight
            Next
        End Sub

        Friend Sub Write(kind As ExportKind, stream As Stream, Optional format As ImageFormat = Nothing, Optional page As Rectangle = Nothing)
            If page.IsEmpty Then page = New Rectangle(100, 100, 627, 969)
            Select Case kind
                Case ExportKind.Csv, ExportKind.Text
                    Using w As New StreamWriter(stream, New UTF8Encoding(True), 4096, True)
                        Dim sep = If(kind = ExportKind.Csv, ",", vbTab)
                        For Each p In Parts : For Each r In p.Rows : w.WriteLine(String.Join(sep, r.Select(Function(c) If(kind = ExportKind.Csv AndAlso (c.Contains(sep) OrElse c.Contains("""") OrElse c.Contains(vbLf)), """" & c.Replace("""", """""") & """", c)))) : Next : Next
                    End Using
                Case ExportKind.Html : Put(stream, Encoding.UTF8.GetBytes(Html()))
                Case ExportKind.Mht
                    Dim body = Convert.ToBase64String(Encoding.UTF8.GetBytes(Html()), Base64FormattingOptions.InsertLineBreaks)
                    Put(stream, Encoding.ASCII.GetBytes("MIME-Version: 1.0" & vbCrLf & "Content-Type: multipart/related; boundary=""----=_NextPart_000""; type=""text/html""" & vbCrLf & vbCrLf &
                        "------=_NextPart_000" & vbCrLf & "Content-Type: text/html; charset=""utf-8""" & vbCrLf & "Content-Transfer-Encoding: base64" & vbCrLf & "Content-Location: file:///document.htm" & vbCrLf & vbCrLf &
                        body & vbCrLf & vbCrLf & "------=_NextPart_000--" & vbCrLf))
                Case ExportKind.Rtf : Put(stream, Encoding.ASCII.GetBytes(Rtf()))
                Case ExportKind.Xls : Put(stream, Encoding.UTF8.GetBytes(ExcelXml()))
                Case ExportKind.Xlsx : WriteXlsx(stream)
                Case ExportKind.Pdf : WritePdf(stream, page)
                Case ExportKind.Image
                    Dim pages = Me.Pages(page.Size), size = New Size(page.Width + 2 * page.X, page.Height + 2 * page.Y)
                    Using b As New Bitmap(size.Width, size.Height * pages.Count), g = Graphics.FromImage(b)
                        g.Clear(Color.White)
                        For i = 0 To pages.Count - 1 : Draw(g, New Rectangle(page.X, page.Y + i * size.Height, page.Width, page.Height), pages(i)) : Next
                        b.Save(stream, If(format, ImageFormat.Png))
                    End Using
            End Select
        End Sub
        Private Shared Sub Put(stream As Stream, bytes As Byte())
            stream.Write(bytes, 0, bytes.Length)
        End Sub
        Private Shared Function Png(img As Image) As Byte()
            Using m As New MemoryStream : img.Save(m, ImageFormat.Png) : Return m.ToArray() : End Using
        End Function

        Private Function Html() As String
            Dim sb As New StringBuilder("<html><head><meta charset=""utf-8""></head><body>")
            For Each p In Parts
                If p.Picture IsNot Nothing Then sb.Append("<img src=""data:image/png;base64,").Append(Convert.ToBase64String(Png(p.Picture))).Append("""/><br/>") : Continue For
                sb.Append("<table border=""1"" cellspacing=""0"" cellpadding=""2"">")
                For i = 0 To p.Rows.Count - 1
                    Dim tag = If(i = 0, "th", "td") : sb.Append("<tr>")
                    For Each c In p.Rows(i) : sb.Append("<" & tag & ">").Append(WebUtility.HtmlEncode(c)).Append("</" & tag & ">") : Next
                    sb.Append("</tr>")
                Next
                sb.Append("</table><br/>")
            Next
            Return sb.Append("</body></html>").ToString()
        End Function

        Private Function Rtf() As String
            Dim sb As New StringBuilder("{\rtf1\ansi\deff0{\fonttbl{\f0 Arial;}}\fs18 ")
            For k = 0 To Parts.Count - 1
                Dim p = Parts(k)
                If k > 0 Then sb.Append("\page ")
                If p.Picture IsNot Nothing Then
                    sb.Append("{\pict\pngblip\picw").Append(p.Picture.Width).Append("\pich").Append(p.Picture.Height).Append("\picwgoal").Append(p.Picture.Width * 15).Append("\pichgoal").Append(p.Picture.Height * 15).Append(" ")
                    sb.Append(BitConverter.ToString(Png(p.Picture)).Replace("-", "")).Append("}\par ")
                End If
                For Each r In p.Rows : sb.Append(String.Join("\tab ", r.Select(AddressOf RtfText))).Append("\par ") : Next
            Next
            Return sb.Append("}").ToString()
        End Function
        Friend Shared Function RtfText(s As String) As String
            Dim sb As New StringBuilder
            For Each ch In s
                If ch = "\"c OrElse ch = "{"c OrElse ch = "}"c Then : sb.Append("\"c).Append(ch)
                ElseIf ch = vbLf Then : sb.Append("\line ")
                ElseIf AscW(ch) > 127 Then : sb.Append("\u").Append(CShort(AscW(ch) - If(AscW(ch) > 32767, 65536, 0))).Append("?")
                ElseIf ch <> vbCr Then : sb.Append(ch)
                End If
            Next
            Return sb.ToString()
        End Function

        ' XLS: the Excel 2003 XML workbook, one sheet per table.
        Private Function ExcelXml() As String
            Dim ss As XNamespace = "urn:schemas-microsoft-com:office:spreadsheet"
            Dim tables = Parts.Where(Function(p) p.Picture Is Nothing).ToList()
            Dim book As New XElement(ss + "Workbook", New XAttribute(XNamespace.Xmlns + "ss", ss.NamespaceName),
                tables.Select(Function(p, i) New XElement(ss + "Worksheet", New XAttribute(ss + "Name", "Sheet" & (i + 1)), New XElement(ss + "Table",
                    p.Rows.Select(Function(r) New XElement(ss + "Row", r.Select(Function(c) New XElement(ss + "Cell", New XElement(ss + "Data", New XAttribute(ss + "Type", "String"), c)))))))))
            If tables.Count = 0 Then book.Add(New XElement(ss + "Worksheet", New XAttribute(ss + "Name", "Sheet1")))
            Return "<?xml version=""1.0"" encoding=""utf-8""?>" & vbCrLf & "<?mso-application progid=""Excel.Sheet""?>" & vbCrLf & book.ToString()
        End Function

        ' XLSX: the smallest Office Open XML workbook, one sheet per table, cells as inline strings.
        Private Sub WriteXlsx(stream As Stream)
            Dim tables = Parts.Where(Function(p) p.Picture Is Nothing).ToList()
            If tables.Count = 0 Then tables.Add(New DocumentPart)
            Dim m As XNamespace = "http://schemas.openxmlformats.org/spreadsheetml/2006/main", r As XNamespace = "http://schemas.openxmlformats.org/officeDocument/2006/relationships"
            Dim pr As XNamespace = "http://schemas.openxmlformats.org/package/2006/relationships", ct As XNamespace = "http://schemas.openxmlformats.org/package/2006/content-types"
            Dim n = Enumerable.Range(1, tables.Count)
            Using zip As New ZipArchive(stream, ZipArchiveMode.Create, True)
                Dim add = Sub(name As String, x As XElement)
                              Using w As New StreamWriter(zip.CreateEntry(name).Open(), New UTF8Encoding(False)) : w.Write("<?xml version=""1.0"" encoding=""UTF-8"" standalone=""yes""?>" & x.ToString(SaveOptions.DisableFormatting)) : End Using
                          End Sub
                add("[Content_Types].xml", New XElement(ct + "Types",
                    New XElement(ct + "Default", New XAttribute("Extension", "rels"), New XAttribute("ContentType", "application/vnd.openxmlformats-package.relationships+xml")),
                    New XElement(ct + "Default", New XAttribute("Extension", "xml"), New XAttribute("ContentType", "application/xml")),
                    New XElement(ct + "Override", New XAttribute("PartName", "/xl/workbook.xml"), New XAttribute("ContentType", "application/vnd.openxmlformats-officedocument.spreadsheetml.sheet.main+xml")),
                    n.Select(Function(i) New XElement(ct + "Override", New XAttribute("PartName", "/xl/worksheets/sheet" & i & ".xml"), New XAttribute("ContentType", "application/vnd.openxmlformats-officedocument.spreadsheetml.worksheet+xml")))))
                add("_rels/.rels", New XElement(pr + "Relationships", New XElement(pr + "Relationship", New XAttribute("Id", "rId1"), New XAttribute("Type", "http://schemas.openxmlformats.org/officeDocument/2006/relationships/officeDocument"), New XAttribute("Target", "xl/workbook.xml"))))
                add("xl/workbook.xml", New XElement(m + "workbook", New XAttribute(XNamespace.Xmlns + "r", r.NamespaceName), New XElement(m + "sheets",
                    n.Select(Function(i) New XElement(m + "sheet", New XAttribute("name", "Sheet" & i), New XAttribute("sheetId", i), New XAttribute(r + "id", "rId" & i))))))
                add("xl/_rels/workbook.xml.rels", New XElement(pr + "Relationships", n.Select(Function(i) New XElement(pr + "Relationship", New XAttribute("Id", "rId" & i),
                    New XAttribute("Type", "http://schemas.openxmlformats.org/officeDocument/2006/relationships/worksheet"), New XAttribute("Target", "worksheets/sheet" & i & ".xml")))))
                For Each i In n
                    add("xl/worksheets/sheet" & i & ".xml", New XElement(m + "worksheet", New XElement(m + "sheetData", tables(i - 1).Rows.Select(Function(row) New XElement(m + "row",
                        row.Select(Function(c) New XElement(m + "c", New XAttribute("t", "inlineStr"), New XElement(m + "is", New XElement(m + "t", New XAttribute(XNamespace.Xml + "space", "preserve"), c)))))))))
                Next
            End Using
        End Sub

        ' PDF: the pages as drawn for print (page and margins in hundredths of an inch), text in Helvetica, pictures as JPEG.
        Private Sub WritePdf(stream As Stream, page As Rectangle)
            Dim enc = Encoding.GetEncoding(1252), objs As New List(Of Byte()), pageIds As New List(Of Integer)
            Dim pw = (page.Width + 2 * page.X) * 0.72, ph = (page.Height + 2 * page.Y) * 0.72, k = 0.72, fs = 8
            Dim num = Function(v As Double) v.ToString("0.##", Globalization.CultureInfo.InvariantCulture)
            objs.Add(Nothing) : objs.Add(Nothing) : objs.Add(enc.GetBytes("<< /Type /Font /Subtype /Type1 /BaseFont /Helvetica /Encoding /WinAnsiEncoding >>"))
            For Each s In Pages(page.Size)
                Dim c As New StringBuilder, res = "/Font << /F1 3 0 R >>"
                If s.Part IsNot Nothing AndAlso s.Part.Picture IsNot Nothing Then
                    Dim pic = s.Part.Picture, f = Math.Min(1.0, Math.Min(page.Width / pic.Width, page.Height / pic.Height))
                    Dim jpg As Byte() : Using ms As New MemoryStream : pic.Save(ms, ImageFormat.Jpeg) : jpg = ms.ToArray() : End Using
                    objs.Add(enc.GetBytes("<< /Type /XObject /Subtype /Image /Width " & pic.Width & " /Height " & pic.Height & " /ColorSpace /DeviceRGB /BitsPerComponent 8 /Filter /DCTDecode /Length " & jpg.Length & " >>" & vbLf & "stream" & vbLf).Concat(jpg).Concat(enc.GetBytes(vbLf & "endstream")).ToArray())
                    res &= " /XObject << /Im1 " & objs.Count & " 0 R >>"
                    c.Append("q " & num(pic.Width * f * k) & " 0 0 " & num(pic.Height * f * k) & " " & num(page.X * k) & " " & num(ph - (page.Y + pic.Height * f) * k) & " cm /Im1 Do Q" & vbLf)
                ElseIf s.Part IsNot Nothing AndAlso s.Part.Rows.Count > 0 Then
                    Dim w = s.Part.Widths(page.Width), y As Double = page.Y
                    For Each i In {0}.Concat(Enumerable.Range(s.First, s.Count))
                        Dim x As Double = page.X, row = s.Part.Rows(i)
                        For col = 0 To w.Length - 1
                            c.Append(num(x * k) & " " & num(ph - (y + RowHeight) * k) & " " & num(w(col) * k) & " " & num(RowHeight * k) & " re S" & vbLf)
                            Dim t = If(col < row.Length, row(col), ""), fit = CInt(Math.Max(0, (w(col) - 4) * k / (fs * 0.5)))
                            If t.Length > fit Then t = t.Substring(0, fit)
                            c.Append("BT /F1 " & fs & " Tf " & num((x + 2) * k) & " " & num(ph - (y + RowHeight - 5) * k) & " Td (" & t.Replace("\", "\\").Replace("(", "\(").Replace(")", "\)").Replace(vbCr, " ").Replace(vbLf, " ") & ") Tj ET" & vbLf)
                            x += w(col)
                        Next
                        y += RowHeight
                    Next
                End If
                Dim content = enc.GetBytes(c.ToString())
                objs.Add(enc.GetBytes("<< /Length " & content.Length & " >>" & vbLf & "stream" & vbLf).Concat(content).Concat(enc.GetBytes("endstream")).ToArray())
                objs.Add(enc.GetBytes("<< /Type /Page /Parent 2 0 R /MediaBox [0 0 " & num(pw) & " " & num(ph) & "] /Resources << " & res & " >> /Contents " & objs.Count & " 0 R >>"))
                pageIds.Add(objs.Count)
            Next
            objs(0) = enc.GetBytes("<< /Type /Catalog /Pages 2 0 R >>")
            objs(1) = enc.GetBytes("<< /Type /Pages /Kids [" & String.Join(" ", pageIds.Select(Function(i) i & " 0 R")) & "] /Count " & pageIds.Count & " >>")
            Dim body As New MemoryStream, offsets As New List(Of Long)
            Put(body, enc.GetBytes("%PDF-1.4" & vbLf))
            For i = 0 To objs.Count - 1
                offsets.Add(body.Position) : Put(body, enc.GetBytes((i + 1) & " 0 obj" & vbLf)) : Put(body, objs(i)) : Put(body, enc.GetBytes(vbLf & "endobj" & vbLf))
            Next
            Dim xref = body.Position
            Put(body, enc.GetBytes("xref" & vbLf & "0 " & (objs.Count + 1) & vbLf & "0000000000 65535 f " & vbLf & String.Concat(offsets.Select(Function(o) o.ToString("0000000000") & " 00000 n " & vbLf)) &
                "trailer" & vbLf & "<< /Size " & (objs.Count + 1) & " /Root 1 0 R >>" & vbLf & "startxref" & vbLf & xref & vbLf & "%%EOF" & vbLf))
            body.WriteTo(stream)
        End Sub
    End Class

    Public Class PrintingSystemBase : Inherits Component
        Public ReadOnly Property Document As New Document
        Public ReadOnly Property Links As LinkCollection
        Friend Landscape As Boolean, PaperKind As PaperKind = PaperKind.A4, Margins As New Margins(100, 100, 100, 100)
        Private ReadOnly visibility As New Dictionary(Of PrintingSystemCommand, CommandVisibility)
        Public Event StartPrint As PrintDocumentEventHandler
        Friend Event Changed As EventHandler
        Public Sub New()
            Links = New LinkCollection(Me) : PageSettings = New XtraPageSettings(Me)
        End Sub
        Public ReadOnly Property PageSettings As XtraPageSettings
        Friend Sub OnChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
        Public Sub SetCommandVisibility(command As PrintingSystemCommand, value As CommandVisibility)
            visibility(command) = value
        End Sub
        Public Function GetCommandVisibility(command As PrintingSystemCommand) As CommandVisibility
            Dim v As CommandVisibility
            Return If(visibility.TryGetValue(command, v), v, CommandVisibility.All)
        End Function

        ' The page in hundredths of an inch: X/Y are the left/top margins, Width/Height the printable area.
        Friend ReadOnly Property PageBounds As Rectangle
            Get
                ' Only Letter and A3 get their own sizes here. Any other PaperKind, such as Legal
                ' or A5, is laid out at A4 size, while DevExpress lays out each paper kind at its
                ' own size.
                Dim s = If(PaperKind = PaperKind.Letter, New Size(850, 1100), If(PaperKind = PaperKind.A3, New Size(1169, 1654), New Size(827, 1169)))
                If Landscape Then s = New Size(s.Height, s.Width)
                Return New Rectangle(Margins.Left, Margins.Top, Math.Max(50, s.Width - Margins.Left - Margins.Right), Math.Max(50, s.Height - Margins.Top - Margins.Bottom))
            End Get
        End Property

        ''' <summary>
        ''' The options argument of every ExportTo overload is ignored, so each format is written
        ''' with fixed settings. In DevExpress, the export options (separator, encoding, page range
        ''' and so on) shape the output.
        ''' </summary>
        Public Sub ExportToCsv(path As String, Optional options As Object = Nothing)
            ToFile(path, ExportKind.Csv)
        End Sub
        Public Sub ExportToText(path As String, Optional options As Object = Nothing)
            ToFile(path, ExportKind.Text)
        End Sub
        Public Sub ExportToHtml(path As String, Optional options As Object = Nothing)
            ToFile(path, ExportKind.Html)
        End Sub
        Public Sub ExportToMht(path As String, Optional options As Object = Nothing)
            ToFile(path, ExportKind.Mht)
        End Sub
        Public Sub ExportToRtf(path As String, Optional options As Object = Nothing)
            ToFile(path, ExportKind.Rtf)
        End Sub
        ''' <summary>
        ''' The file holds Excel 2003 XML text rather than the binary Excel 97-2003 workbook that
        ''' DevExpress writes for XLS. Excel may therefore warn on opening that the content does not
        ''' match the .xls extension.
        ''' </summary>
        Public Sub ExportToXls(path As String, Optional options As Object = Nothing)
            ToFile(path, ExportKind.Xls)
        End Sub
        Public Sub ExportToXlsx(path As String, Optional options As Object = Nothing)
            ToFile(path, ExportKind.Xlsx)
        End Sub
        Public Sub ExportToPdf(path As String, Optional options As Object = Nothing)
            ToFile(path, ExportKind.Pdf)
        End Sub
        Public Sub ExportToImage(path As String, Optional format As ImageFormat = Nothing)
            ToFile(path, ExportKind.Image, If(format, ImageFormatOf(path)))
        End Sub
        Public Sub ExportToCsv(stream As Stream, Optional options As Object = Nothing)
            Document.Write(ExportKind.Csv, stream)
        End Sub
        Public Sub ExportToText(stream As Stream, Optional options As Object = Nothing)
            Document.Write(ExportKind.Text, stream)
        End Sub
        Public Sub ExportToHtml(stream As Stream, Optional options As Object = Nothing)
            Document.Write(ExportKind.Html, stream)
        End Sub
        Public Sub ExportToMht(stream As Stream, Optional options As Object = Nothing)
            Document.Write(ExportKind.Mht, stream)
        End Sub
        Public Sub ExportToRtf(stream As Stream, Optional options As Object = Nothing)
            Document.Write(ExportKind.Rtf, stream)
        End Sub
        Public Sub ExportToXls(stream As Stream, Optional options As Object = Nothing)
            Document.Write(ExportKind.Xls, stream)
        End Sub
        Public Sub ExportToXlsx(stream As Stream, Optional options As Object = Nothing)
            Document.Write(ExportKind.Xlsx, stream)
        End Sub
        Public Sub ExportToPdf(stream As Stream, Optional options As Object = Nothing)
            Document.Write(ExportKind.Pdf, stream, Nothing, PageBounds)
        End Sub
        ''' <summary>
        ''' Only an ImageFormat is honoured here. Any other object, such as image export options, is
        ''' dropped by the TryCast and PNG is written, whereas DevExpress takes the format and other
        ''' settings from those options.
        ''' </summary>
        Public Sub ExportToImage(stream As Stream, Optional format As Object = Nothing)
            Document.Write(ExportKind.Image, stream, TryCast(format, ImageFormat), PageBounds)
        End Sub
        Friend Sub ToFile(path As String, kind As ExportKind, Optional format As ImageFormat = Nothing)
            Using f = System.IO.File.Create(path) : Document.Write(kind, f, format, PageBounds) : End Using
        End Sub
        Private Shared Function ImageFormatOf(path As String) As ImageFormat
            Select Case System.IO.Path.GetExtension(path).ToLowerInvariant()
                Case ".jpg", ".jpeg" : Return ImageFormat.Jpeg
                Case ".bmp" : Return ImageFormat.Bmp
                Case ".gif" : Return ImageFormat.Gif
                Case ".tif", ".tiff" : Return ImageFormat.Tiff
                Case Else : Return ImageFormat.Png
            End Select
        End Function

        ' The printer named (or the default one) prints the pages; StartPrint lets the caller set up the print document first.
        Public Sub Print(Optional printerName As String = "")
            Using pd = MakePrintDocument(If(printerName = "", PageSettings.PrinterName, printerName)) : pd.Print() : End Using
        End Sub
        Public Sub PrintDlg()
            Using pd = MakePrintDocument(""), dlg As New PrintDialog With {.Document = pd, .UseEXDialog = True}
                If dlg.ShowDialog() = DialogResult.OK Then pd.Print()
            End Using
        End Sub
        Friend Function MakePrintDocument(printerName As String) As PrintDocument
            Dim pd As New PrintDocument, pages As List(Of PageSlice) = Nothing, index = 0
            If printerName <> "" Then pd.PrinterSettings.PrinterName = printerName
            pd.DefaultPageSettings.Landscape = Landscape
            pd.DefaultPageSettings.Margins = Margins
            RaiseEvent StartPrint(Me, New PrintDocumentEventArgs(pd))
            AddHandler pd.BeginPrint, Sub() index = 0
            AddHandler pd.PrintPage, Sub(s, e)
                                         If index = 0 Then pages = Document.Pages(e.MarginBounds.Size)
                                         ' Mono's printing surface places and sizes text in points whatever the page unit (in hundredths of an inch,
                                         ' text drawn into a cell fell outside it and was dropped): the page is drawn in points, a hundredth of an inch being 0.72.
                                         e.Graphics.PageUnit = GraphicsUnit.Point : e.Graphics.ScaleTransform(0.72F, 0.72F)
                                         Document.Draw(e.Graphics, e.MarginBounds, pages(index)) : index += 1
                                         e.HasMorePages = index < pages.Count
                                     End Sub
            Return pd
        End Function
        Public Sub ShowPreview()
            ' This shows a plain form holding the page view and a single Print button. DevExpress
            ' instead opens its full preview window, with toolbars for navigation, zoom, page
            ' setup and export.
            PreviewForm().Show()
        End Sub
        Public Sub ShowPreviewDialog()
            Using f = PreviewForm() : f.ShowDialog() : End Using
        End Sub
        Private Function PreviewForm() As Form
            Dim f As New Form With {.Text = "Print Preview", .Size = New Size(900, 700), .StartPosition = FormStartPosition.CenterScreen}
            Dim bar As New ToolStrip : bar.Items.Add("Print", Nothing, Sub() PrintDlg())
            f.Controls.Add(New Control.PrintControl With {.Dock = DockStyle.Fill, .PrintingSystem = Me}) : f.Controls.Add(bar)
            Return f
        End Function
    End Class
    Public Class XtraPageSettings
        Private ReadOnly ps As PrintingSystemBase
        Friend Sub New(ps As PrintingSystemBase)
            Me.ps = ps
        End Sub
        Public Property PrinterName As String = ""
        Public Property Landscape As Boolean
            Get
                Return ps.Landscape
            End Get
            Set(value As Boolean)
                ps.Landscape = value : ps.OnChanged()
            End Set
        End Property
    End Class
    Public Class PrintingSystem : Inherits PrintingSystemBase
        Public Sub New() : End Sub
        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
    End Class

    Public Class LinkCollection : Inherits ObjectModel.Collection(Of LinkBase)
        Private ReadOnly owner As PrintingSystemBase
        Public Sub New(Optional owner As PrintingSystemBase = Nothing)
            Me.owner = owner
        End Sub
        Public Sub AddRange(links As Object())
            For Each l In links : Add(CType(l, LinkBase)) : Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As LinkBase)
            MyBase.InsertItem(index, item) : If owner IsNot Nothing Then item.PrintingSystem = owner
        End Sub
    End Class

    Public Class LinkBase : Inherits Component
        Public Sub New() : End Sub
        Public Sub New(ps As PrintingSystemBase)
            PrintingSystem = ps
        End Sub
        Public Property PrintingSystem As PrintingSystemBase
        Public ReadOnly Property PrintingSystemBase As PrintingSystemBase
            Get
                Return PrintingSystem
            End Get
        End Property
        Public Property Landscape As Boolean
        Public Property PaperKind As PaperKind = PaperKind.A4
        Public Property Margins As New Margins(100, 100, 100, 100)
        Public Property MinMargins As New Margins(0, 0, 0, 0)
        Friend Overridable Sub AddParts(parts As List(Of DocumentPart)) : End Sub
        ''' <summary>
        ''' buildPagesInBackground is ignored: the parts are rebuilt at once on the calling thread
        ''' before this returns. With True, DevExpress builds the pages in the background instead.
        ''' </summary>
        Public Sub CreateDocument(Optional buildPagesInBackground As Boolean = False)
            If PrintingSystem Is Nothing Then PrintingSystem = New PrintingSystem
            PrintingSystem.Landscape = Landscape : PrintingSystem.PaperKind = PaperKind : PrintingSystem.Margins = Margins
            PrintingSystem.Document.Parts.Clear() : AddParts(PrintingSystem.Document.Parts) : PrintingSystem.OnChanged()
        End Sub
        Public Sub ClearDocument()
            If PrintingSystem IsNot Nothing Then PrintingSystem.Document.Parts.Clear()
        End Sub
        Private Function Built() As PrintingSystemBase
            If PrintingSystem Is Nothing OrElse PrintingSystem.Document.Parts.Count = 0 Then CreateDocument()
            Return PrintingSystem
        End Function
        Public Sub ShowPreview()
            Built().ShowPreview()
        End Sub
        Public Sub ShowPreviewDialog()
            Built().ShowPreviewDialog()
        End Sub
        Public Sub PrintDlg()
            Built().PrintDlg()
        End Sub
        Public Sub Print(Optional printerName As String = "")
            Built().Print(printerName)
        End Sub
        Public Sub ExportToCsv(path As String)
            Built().ExportToCsv(path)
        End Sub
        Public Sub ExportToXls(path As String)
            Built().ExportToXls(path)
        End Sub
        Public Sub ExportToPdf(path As String)
            Built().ExportToPdf(path)
        End Sub
    End Class
    Public Class Link : Inherits LinkBase
        Public Sub New() : End Sub
        Public Sub New(ps As PrintingSystemBase)
            MyBase.New(ps)
        End Sub
    End Class
    Public Class PrintableComponentLink : Inherits Link
        Public Sub New() : End Sub
        Public Sub New(ps As PrintingSystemBase)
            MyBase.New(ps)
        End Sub
        ''' <summary>
        ''' Any object is accepted here, and Document.PartOf turns a Windows Forms control or a list
        ''' or data source into a table or picture. In DevExpress, Component is an IBasePrintable
        ''' that draws itself.
        ''' </summary>
        Public Property Component As Object
        Friend Overrides Sub AddParts(parts As List(Of DocumentPart))
            parts.Add(Document.PartOf(Component))
        End Sub
    End Class

    Public Class PrintTool
        Public Sub New(ps As PrintingSystemBase)
            PrintingSystem = ps
        End Sub
        Public ReadOnly Property PrintingSystem As PrintingSystemBase
        Public Sub Print(Optional printerName As String = "")
            PrintingSystem.Print(printerName)
        End Sub
        Public Sub PrintDialog()
            PrintingSystem.PrintDlg()
        End Sub
        Public Sub ShowPreview()
            PrintingSystem.ShowPreview()
        End Sub
        Public Sub ShowPreviewDialog()
            PrintingSystem.ShowPreviewDialog()
        End Sub
    End Class
End Namespace
