''' <summary>
''' Replaces the base grid control's built-in printing: on the before-print event it cancels the
''' default print and prints the grid through mdlFunctions.PrintGrid instead.
''' </summary>
Public Class GridSupportControl
    Inherits ObdaBex.Workspace.ElreVexGridSupportControl

    Private Sub GridSupportControl_OnBeforePrint(ByVal source As Object, ByVal grid As DevExpress.XtraGrid.GridControl, ByRef cancel As Boolean) Handles MyBase.OnBeforePrint
        cancel = True

        mdlFunctions.PrintGrid(grid, "Ispis tablice", True, Nothing, Nothing, Nothing)
    End Sub
End Class
