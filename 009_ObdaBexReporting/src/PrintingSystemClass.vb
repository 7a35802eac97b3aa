' Bundles a printing system, its printable component link and a display text into one object; the
' parameterless constructor leaves all three unset.
Imports DevExpress.XtraPrinting

Public Class PrintingSystemClass
    Public Property Text As String
    Public Property ComponentLink As PrintableComponentLink
    Public Property PrintingSystem As PrintingSystem

    Public Sub New()

    End Sub

    Public Sub New(ByVal pprintingSystem As PrintingSystem, ByVal pcomponentLink As PrintableComponentLink, ByVal name As String)
        PrintingSystem = pprintingSystem
        ComponentLink = pcomponentLink
        Text = name
    End Sub

End Class
