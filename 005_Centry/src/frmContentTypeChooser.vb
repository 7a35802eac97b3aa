''' <summary>
''' Loads the active rows of Content_type into a grid when the form opens and lets the user pick one
''' by double-clicking a row or clicking pb_save. The picked row's id goes into ContentTypeId, which
''' the caller reads after the dialog returns OK. Errors are passed to Errors.Message.
''' </summary>
Public Class frmContentTypeChooser

    Dim tb As DataTable = Nothing
    Public Property ContentTypeId As Long?

#Region "Functions"

    Private Sub LoadContentTypes()
        Try
            Dim query As String = "SELECT * FROM Content_type WHERE active = 1"

            tb = Common.GetDataTable(query)
            gcContentType.DataSource = tb
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub ChooseContentType()
        Try
            ' With nothing selected, ContentTypeId keeps its old value and the dialog stays open.
            If Not gvContentType.SelectedRowsCount > 0 Then
                Exit Sub
            End If

            ' If several rows are selected, only the first one is used.
            Dim row As DataRow = gvContentType.GetDataRow(gvContentType.GetSelectedRows()(0))
            ContentTypeId = row("id")

            If ContentTypeId.HasValue Then
                DialogResult = DialogResult.OK
            End If
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

#End Region


#Region "GridControl"

    Private Sub gcContentType_DoubleClick(sender As Object, e As EventArgs) Handles gcContentType.DoubleClick
        Try
            ' MousePosition is in screen coordinates, so it is converted to grid coordinates
            ' before hit-testing. This lets a double-click on a header or empty space be ignored.
            Dim pp As Point = gvContentType.GridControl.PointToClient(MousePosition)

            Dim info As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo = gvContentType.CalcHitInfo(pp)

            If info.InRow OrElse info.InRowCell Then
                ChooseContentType()
            End If
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

#End Region

#Region "Handles"

    Private Sub frmContentTypeChooser_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LoadContentTypes()
    End Sub

    Private Sub pb_save_Click(sender As Object, e As EventArgs) Handles pb_save.Click
        ChooseContentType()
    End Sub

#End Region

End Class
