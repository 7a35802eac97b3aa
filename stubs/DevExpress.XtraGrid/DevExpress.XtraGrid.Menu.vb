' A small stand-in for the DevExpress.XtraGrid.Menu namespace, written from the callers in this repo.
Imports DevExpress.XtraGrid.Views.Grid

Namespace DevExpress.XtraGrid.Menu
    Public Class GridViewMenu
        Inherits DevExpress.Utils.Menu.DXPopupMenu
        Public Sub New(ByVal view As GridView)
            Me.View = view
        End Sub
        Public ReadOnly Property View As GridView
    End Class
End Namespace
