' A small stand-in for the DevExpress.XtraGrid.Views.Grid.ViewInfo namespace, written from the callers in this repo.
' GridHitInfo tells what lies under a point of the grid, as found by the DataGridView's hit test.
Imports DevExpress.XtraGrid.Columns

Namespace DevExpress.XtraGrid.Views.Grid.ViewInfo
    ''' <summary>
    ''' Describes what lies under a point, as GridView.CalcHitInfo fills it in; this enum holds only
    ''' a few of the library's hit kinds, so hits the library tells apart never arise here.
    ''' </summary>
    Public Enum GridHitTest : None : Row : RowCell : RowIndicator : Column : ColumnPanel : EmptyRow : GroupPanel : Footer : End Enum

    Public Class GridHitInfo
        Public Sub New(ByVal hitPoint As Point, ByVal hitTest As GridHitTest, ByVal rowHandle As Integer, ByVal column As GridColumn)
            Me.HitPoint = hitPoint : Me.HitTest = hitTest : Me.RowHandle = rowHandle : Me.Column = column
        End Sub
        Public ReadOnly Property HitPoint As Point
        Public ReadOnly Property HitTest As GridHitTest
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property InRow As Boolean
            Get
                Return HitTest = GridHitTest.Row OrElse HitTest = GridHitTest.RowCell OrElse HitTest = GridHitTest.RowIndicator
            End Get
        End Property
        Public ReadOnly Property InRowCell As Boolean
            Get
                Return HitTest = GridHitTest.RowCell
            End Get
        End Property
        Public ReadOnly Property InDataRow As Boolean
            Get
                Return InRow AndAlso RowHandle >= 0
            End Get
        End Property
        Public ReadOnly Property InColumn As Boolean
            Get
                Return HitTest = GridHitTest.Column
            End Get
        End Property
        Public ReadOnly Property InColumnPanel As Boolean
            Get
                Return HitTest = GridHitTest.Column OrElse HitTest = GridHitTest.ColumnPanel
            End Get
        End Property
        Public ReadOnly Property IsValid As Boolean
            Get
                Return HitTest <> GridHitTest.None
            End Get
        End Property
    End Class
End Namespace
