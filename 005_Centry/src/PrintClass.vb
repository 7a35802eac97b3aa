' Bundles the settings for one print job: which documents to print, where to print them, the
' printer and template, and whether to save a file.
Imports System.Drawing.Printing

Public Class PrintClass
    Public Property DocumentGroup As mdlEnumerators.DocumentGrupaType
    Public Property DocumentList As String()
    Public Property DocumentPersonId As Integer?
    Public Property PrintWhere As mdlEnumerators.PrintDestinationType
    Public Property PrinterSettings As PrinterSettings
    Public Property TemplateName As String
    Public Property SaveFile As Boolean

End Class
