' Small stand-in for the DevExpress.XtraReports.UI namespace, written from the callers in this repository.
' A report keeps the layout it is given as XML (its own settings read from and written back to the root's
' attributes; anything else in it is kept as is), and its document is the table of its data source's rows.
Imports System.ComponentModel
Imports System.Drawing.Printing
Imports System.IO
Imports DevExpress.XtraPrinting

Namespace DevExpress.XtraReports.UI
    Public Class XtraReport : Inherits Component
        Private layout As XElement, rawLayout As Byte()
        Public Property Name As String = ""
        Public Property DisplayName As String = ""
        Public Property Landscape As Boolean
            Get
                Return PrintingSystem.Landscape
            End Get
            Set(value As Boolean)
                PrintingSystem.Landscape = value
            End Set
        End Property
        Public Property PaperKind As PaperKind
            Get
                Return PrintingSystem.PaperKind
            End Get
            Set(value As PaperKind)
                PrintingSystem.PaperKind = value
            End Set
        End Property
        Public Property PrinterName As String = ""
        Public Property DataMember As String = ""
        <Browsable(False)> Public Property DataSource As Object
        <Browsable(False)> Public ReadOnly Property PrintingSystem As New PrintingSystem

        ''' <summary>
        ''' buildPagesInBackground is ignored and the document is built at once, unlike DevExpress,
        ''' which builds pages in the background when it is true.
        ''' </summary>
        Public Sub CreateDocument(Optional buildPagesInBackground As Boolean = False)
            PrintingSystem.Document.Parts.Clear() : PrintingSystem.Document.Parts.Add(Document.PartOf(DataSource, DataMember)) : PrintingSystem.OnChanged()
        End Sub
        Private Function Built() As PrintingSystem
            If PrintingSystem.Document.Parts.Count = 0 Then CreateDocument()
            Return PrintingSystem
        End Function

        Public Sub LoadLayout(path As String)
            Using f = File.OpenRead(path)
                LoadLayout(f)
            End Using
        End Sub
        Public Sub LoadLayout(stream As Stream)
            Dim m As New MemoryStream : stream.CopyTo(m) : rawLayout = m.ToArray() : layout = Nothing
            Try
                m.Position = 0 : layout = XElement.Load(m)
            Catch ex As Xml.XmlException
                Return
            End Try
            For Each p In {"Name", "DisplayName", "Landscape", "PaperKind", "PrinterName", "DataMember"}
                Dim a = layout.Attribute(p)
                If a IsNot Nothing Then TypeDescriptor.GetProperties(Me)(p).SetValue(Me, TypeDescriptor.GetConverter(TypeDescriptor.GetProperties(Me)(p).PropertyType).ConvertFromInvariantString(a.Value))
            Next
        End Sub
        Public Sub SaveLayout(path As String)
            Using f = File.Create(path)
                SaveLayout(f)
            End Using
        End Sub
        Public Sub SaveLayout(stream As Stream)
            If layout Is Nothing AndAlso rawLayout IsNot Nothing Then stream.Write(rawLayout, 0, rawLayout.Length) : Return
            If layout Is Nothing Then layout = New XElement("XtraReport")
            layout.SetAttributeValue("Name", Name) : layout.SetAttributeValue("DisplayName", DisplayName) : layout.SetAttributeValue("Landscape", Landscape)
            layout.SetAttributeValue("PaperKind", PaperKind) : layout.SetAttributeValue("PrinterName", PrinterName) : layout.SetAttributeValue("DataMember", DataMember)
            layout.Save(stream)
        End Sub

        ''' <summary>
        ''' The options argument is ignored by every export here except ExportToImage, unlike
        ''' DevExpress, which applies the export options it is given.
        ''' </summary>
        Public Sub ExportToPdf(stream As Stream, Optional options As Object = Nothing)
            Built().ExportToPdf(stream)
        End Sub
        Public Sub ExportToXls(stream As Stream, Optional options As Object = Nothing)
            Built().ExportToXls(stream)
        End Sub
        Public Sub ExportToXlsx(stream As Stream, Optional options As Object = Nothing)
            Built().ExportToXlsx(stream)
        End Sub
        Public Sub ExportToRtf(stream As Stream, Optional options As Object = Nothing)
            Built().ExportToRtf(stream)
        End Sub
        Public Sub ExportToCsv(stream As Stream, Optional options As Object = Nothing)
            Built().ExportToCsv(stream)
        End Sub
        Public Sub ExportToHtml(stream As Stream, Optional options As Object = Nothing)
            Built().ExportToHtml(stream)
        End Sub
        Public Sub ExportToImage(stream As Stream, Optional options As Object = Nothing)
            Built().ExportToImage(stream, options)
        End Sub
        Public Sub ExportToMht(stream As Stream, Optional options As Object = Nothing)
            Built().ExportToMht(stream)
        End Sub
        Public Sub ExportToText(stream As Stream, Optional options As Object = Nothing)
            Built().ExportToText(stream)
        End Sub
        Public Sub ShowPreview()
            Built().ShowPreview()
        End Sub
        Public Sub ShowPreviewDialog()
            Built().ShowPreviewDialog()
        End Sub
    End Class

    ' Prints or previews a report's printing system; createDocument builds the report's document first.
    Public Class ReportPrintTool : Inherits PrintTool
        Public Sub New(report As XtraReport, Optional createDocument As Boolean = True)
            MyBase.New(report.PrintingSystem)
            If createDocument Then report.CreateDocument()
        End Sub
    End Class
End Namespace
