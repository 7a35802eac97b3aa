' Small stand-in for the DevExpress.Data namespace, written from the callers in this repository.
Namespace DevExpress.Data
    Public Enum ColumnSortOrder
        None = 0
        Ascending = 1
        Descending = 2
    End Enum
    Public Enum SummaryItemType
        Sum = 0
        Min = 1
        Max = 2
        Count = 3
        Average = 4
        Custom = 5
        None = 6
    End Enum
    Public Enum UnboundColumnType
        Bound = 0
        [Integer] = 1
        [Decimal] = 2
        [DateTime] = 3
        [String] = 4
        [Boolean] = 5
        [Object] = 6
    End Enum
    Public Enum CustomSummaryProcess
        Start = 0
        Calculate = 1
        Finalize = 2
    End Enum
    Public Class SelectionChangedEventArgs
        Inherits EventArgs
        Public Sub New()
            Me.New(System.ComponentModel.CollectionChangeAction.Refresh, -1)
        End Sub
        Public Sub New(ByVal action As System.ComponentModel.CollectionChangeAction, ByVal controllerRow As Integer)
            Me.Action = action : Me.ControllerRow = controllerRow
        End Sub
        Public ReadOnly Property Action As System.ComponentModel.CollectionChangeAction
        Public ReadOnly Property ControllerRow As Integer
    End Class
    Public Delegate Sub SelectionChangedEventHandler(ByVal sender As Object, ByVal e As SelectionChangedEventArgs)
End Namespace
