' A small stand-in for the DevExpress.XtraTreeList.Nodes.Operations namespace, written from the callers in this repo.
' The iterator walks every node of the tree, depth first, and hands each to the operation.
Imports DevExpress.XtraTreeList.Nodes

Namespace DevExpress.XtraTreeList.Nodes.Operations
    Public MustInherit Class TreeListOperation
        Public MustOverride Sub Execute(ByVal node As TreeListNode)
        Public Overridable Function CanContinueIteration(ByVal node As TreeListNode) As Boolean
            Return True
        End Function
        Public Overridable Function NeedsVisitChildren(ByVal node As TreeListNode) As Boolean
            Return True
        End Function
    End Class

    Public Class TreeListNodesIterator
        Private ReadOnly _tree As TreeList
        Public Sub New(ByVal tree As TreeList)
            _tree = tree
        End Sub
        Public Sub DoOperation(ByVal operation As TreeListOperation)
            DoOperation(operation, _tree.Nodes)
        End Sub
        Private Function DoOperation(ByVal operation As TreeListOperation, ByVal nodes As TreeListNodes) As Boolean
            For Each n In nodes
                If Not operation.CanContinueIteration(n) Then Return False
                operation.Execute(n)
                If operation.NeedsVisitChildren(n) AndAlso Not DoOperation(operation, n.Nodes) Then Return False
            Next
            Return True
        End Function
        Friend Function All() As List(Of TreeListNode)
            Dim l As New List(Of TreeListNode)
            Dim walk As Action(Of TreeListNodes) = Sub(ns)
                                                       For Each n In ns
                                                           l.Add(n) : walk(n.Nodes)
                                                       Next
                                                   End Sub
            walk(_tree.Nodes)
            Return l
        End Function
    End Class
End Namespace
