' Small stand-in for the DevExpress.XtraPrinting.Control namespace, written from the callers in this repository.
' PrintControl is the preview surface: it draws the pages of its printing system's document one under the other.
Namespace DevExpress.XtraPrinting.Control
    Public Class PrintControl : Inherits ScrollableControl
        Private ps As PrintingSystemBase, _zoom As Single = 1
        Public Sub New()
            AutoScroll = True : BackColor = Color.DarkGray : DoubleBuffered = True
        End Sub
        Public Property IsMetric As Boolean
        Public Property PrintingSystem As PrintingSystemBase
            Get
                Return ps
            End Get
            Set(value As PrintingSystemBase)
                If ps IsNot Nothing Then RemoveHandler ps.Changed, AddressOf PrintingSystemChanged
                ps = value : Relayout()
                If ps IsNot Nothing Then AddHandler ps.Changed, AddressOf PrintingSystemChanged
            End Set
        End Property
        Public Property Zoom As Single
            Get
                Return _zoom
            End Get
            Set(value As Single)
                _zoom = Math.Max(0.1F, Math.Min(5, value)) : Relayout()
            End Set
        End Property
        Private Sub PrintingSystemChanged(sender As Object, e As EventArgs)
            Relayout()
        End Sub
        Private Function PageSize() As Size
            Dim b = ps.PageBounds : Return New Size(b.Width + 2 * b.X, b.Height + 2 * b.Y)
        End Function
        Private Sub Relayout()
            If ps IsNot Nothing Then
                Dim s = PageSize(), n = ps.Document.Pages(ps.PageBounds.Size).Count
                AutoScrollMinSize = New Size(CInt(s.Width * _zoom) + 20, CInt((s.Height * _zoom + 10) * n) + 10)
            End If
            Invalidate()
        End Sub
        ' The preview bar's commands: print, zoom, first/last page, close, and the exports (to a file chosen here).
        Friend Sub ExecCommand(cmd As PrintingSystemCommand)
            If ps Is Nothing Then Return
            Dim exports As New Dictionary(Of PrintingSystemCommand, String) From {{PrintingSystemCommand.ExportPdf, "Pdf|PDF|*.pdf"}, {PrintingSystemCommand.ExportHtm, "Html|HTML|*.htm"},
                {PrintingSystemCommand.ExportMht, "Mht|MHT|*.mht"}, {PrintingSystemCommand.ExportRtf, "Rtf|RTF|*.rtf"}, {PrintingSystemCommand.ExportXls, "Xls|XLS|*.xls"}, {PrintingSystemCommand.ExportXlsx, "Xlsx|XLSX|*.xlsx"},
                {PrintingSystemCommand.ExportCsv, "Csv|CSV|*.csv"}, {PrintingSystemCommand.ExportTxt, "Text|Text|*.txt"}, {PrintingSystemCommand.ExportGraphic, "Image|PNG|*.png"}}
            ' Only print, zoom, first/last page, close and the exports act here; NextPage,
            ' PreviousPage, Find, PageSetup, Scale and every other command return without effect,
            ' whereas the DevExpress preview carries those commands out.
            Select Case cmd
                Case PrintingSystemCommand.Print : ps.PrintDlg()
                Case PrintingSystemCommand.PrintDirect : ps.Print()
                Case PrintingSystemCommand.ZoomIn : Zoom *= 1.25F
                Case PrintingSystemCommand.ZoomOut : Zoom /= 1.25F
                Case PrintingSystemCommand.ShowFirstPage, PrintingSystemCommand.FirstPage : AutoScrollPosition = Point.Empty
                Case PrintingSystemCommand.ShowLastPage, PrintingSystemCommand.LastPage : AutoScrollPosition = New Point(0, AutoScrollMinSize.Height)
                Case PrintingSystemCommand.ClosePreview, PrintingSystemCommand.Exit
                    Dim f = FindForm() : If f IsNot Nothing Then f.Close()
                Case Else
                    Dim spec As String = Nothing
                    If Not exports.TryGetValue(cmd, spec) Then Return
                    Dim parts = spec.Split("|"c)
                    Using dlg As New SaveFileDialog With {.Filter = parts(1) & "|" & parts(2)}
                        If dlg.ShowDialog() = DialogResult.OK Then ps.ToFile(dlg.FileName, CType([Enum].Parse(GetType(ExportKind), parts(0)), ExportKind))
                    End Using
            End Select
        End Sub
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If ps Is Nothing Then Return
            Dim s = PageSize(), b = ps.PageBounds, g = e.Graphics
            g.TranslateTransform(AutoScrollPosition.X + 10, AutoScrollPosition.Y + 10) : g.ScaleTransform(_zoom, _zoom)
            For Each slice In ps.Document.Pages(b.Size)
                g.FillRectangle(Brushes.White, 0, 0, s.Width, s.Height) : g.DrawRectangle(Pens.Black, 0, 0, s.Width, s.Height)
                Document.Draw(g, b, slice)
                g.TranslateTransform(0, s.Height + 10 / _zoom)
            Next
        End Sub
    End Class
End Namespace
