' Small stand-in for the DevExpress.XtraRichEdit.Model namespace, written from the callers in this repository.
' A border description, stored only (the designer hands one to the table border style item).
Namespace DevExpress.XtraRichEdit.Model
    Public Enum BorderLineStyle : None : [Single] : Thick : [Double] : Dotted : Dashed : End Enum
    Public Class BorderInfo
        Public Property Color As Color
        Public Property Frame As Boolean
        Public Property Offset As Integer
        Public Property Shadow As Boolean
        Public Property Style As BorderLineStyle
        Public Property Width As Integer
    End Class
End Namespace
