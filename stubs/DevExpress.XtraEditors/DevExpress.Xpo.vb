' Small stand-in for the DevExpress.Xpo namespace, written from the callers in this repository.
' The one caller places an XPCollection on a form and never fills it: here it is an empty, bindable list.
Namespace DevExpress.Xpo
    Public Class XPCollection
        Inherits System.ComponentModel.Component
        Implements System.ComponentModel.ISupportInitialize, System.ComponentModel.IListSource
        Private ReadOnly _list As New System.ComponentModel.BindingList(Of Object)
        Public Sub New()
        End Sub
        Public Sub New(ByVal container As System.ComponentModel.IContainer)
            container.Add(Me)
        End Sub
        Public Property ObjectClassInfo As Object
        Public ReadOnly Property Count As Integer
            Get
                Return _list.Count
            End Get
        End Property
        Public Function GetList() As IList Implements System.ComponentModel.IListSource.GetList
            Return _list
        End Function
        Public ReadOnly Property ContainsListCollection As Boolean Implements System.ComponentModel.IListSource.ContainsListCollection
            Get
                Return False
            End Get
        End Property
        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
