' Small stand-in for the DevExpress.XtraRichEdit.Export namespaces, written from the callers in this repository.
' The plain-text export options are stored only.
Imports System.Text

Namespace DevExpress.XtraRichEdit.Export
    Public Class PlainTextDocumentExporterOptions
        Public Property Encoding As Encoding = Encoding.UTF8
        Public Property ExportFinalParagraphMark As PlainText.ExportFinalParagraphMark
    End Class
End Namespace
Namespace DevExpress.XtraRichEdit.Export.PlainText
    Public Enum ExportFinalParagraphMark : Always : Never : SelectedOnly : End Enum
End Namespace
