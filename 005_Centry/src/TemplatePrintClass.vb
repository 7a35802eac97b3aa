''' <summary>
''' Pairs a template name with its path.
''' </summary>
Public Class TemplatePrintClass

    Public Property Name As String
    Public Property Path As String

End Class
