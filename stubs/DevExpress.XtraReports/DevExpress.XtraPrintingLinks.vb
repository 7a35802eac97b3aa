' Small stand-in for the DevExpress.XtraPrintingLinks namespace, written from the callers in this repository.
' A composite link puts the documents of its links one after the other, each on pages of its own.
Imports DevExpress.XtraPrinting

Namespace DevExpress.XtraPrintingLinks
    Public Class CompositeLink : Inherits LinkBase
        Public Sub New() : End Sub
        Public Sub New(ps As PrintingSystemBase)
            MyBase.New(ps)
        End Sub
        Public ReadOnly Property Links As New LinkCollection
        Friend Overrides Sub AddParts(parts As List(Of DocumentPart))
            For Each l In Links : l.AddParts(parts) : Next
        End Sub
        Public Sub CreatePageForEachLink()
            CreateDocument()
        End Sub
    End Class
End Namespace
