Imports System.Text.RegularExpressions
Imports DevExpress.XtraRichEdit

''' <summary>
''' Exports the text of a mail written in a RichEditControl: the plain text, and the HTML in which
''' each inline image refers to its content id, "cid:image0", "cid:image1", ... in document order,
''' which is the order and numbering MailCommit gives the document's images as linked resources.
''' </summary>
Public Class RichEditMailMessageExporter

    Private ReadOnly Control As RichEditControl

    Public Sub New(ByVal Control As RichEditControl)
        Me.Control = Control
    End Sub

    Public Function GetText() As String
        Return Control.Document.GetText(Control.Document.Range)
    End Function

    Public Function GetHtmlText() As String
        Dim ImageIndex As Integer = -1
        Return Regex.Replace(Control.Document.GetHtmlText(Control.Document.Range), "<img\s+src=""data:[^""]*""",
                             Function(m) "<img src=""cid:image" & Threading.Interlocked.Increment(ImageIndex) & """")
    End Function

End Class
