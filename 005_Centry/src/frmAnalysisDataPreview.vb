''' <summary>
''' Shows the dtPreview table in a grid; assign it before the form loads, because it is bound only
''' on Load.
''' </summary>
Public Class frmAnalysisDataPreview

    Public dtPreview As DataTable = New DataTable

    Private Sub frmAnalysisDataPreview_Load(sender As Object, e As EventArgs) Handles Me.Load
        gridDataPreview.DataSource = dtPreview

    End Sub

End Class
