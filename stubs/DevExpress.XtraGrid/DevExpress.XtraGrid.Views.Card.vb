' A small stand-in for the DevExpress.XtraGrid.Views.Card namespace, written from the callers in this repo.
' The callers only import the namespace; a card view shows its rows like a grid view.
Imports System.ComponentModel
Imports DevExpress.XtraGrid.Views.Grid

Namespace DevExpress.XtraGrid.Views.Card
    <DesignTimeVisible(False), ToolboxItem(False)>
    Public Class CardView
        Inherits GridView
    End Class
End Namespace
