''' <summary>
''' Lists rows from the vwExternalImport view in a grid, filtered by import status and a name
''' search, and reloads whenever the form opens, the search button is pressed or the status
''' selection changes. Enter or a left double-click on a row opens frmImportLegalProfessionalEdit
''' for that row's id. When the edit returns a result, only that grid row is rebuilt and refreshed,
''' using CurrentQuery and CurrentAlias.
''' </summary>
Public Class frmImportLegalProfessional
    Private CurrentAlias As String = ""
    Private CurrentTable As String = "external_import_head"
    Private CurrentQuery As String = "SELECT * FROM vwExternalImport"
    Private CurrentWhere As String = ""
    Private CurrentOrderBy As String = ""

    Private Sub frmImportLegalProfessional_Load(sender As Object, e As EventArgs) Handles Me.Load
        Trazi()
    End Sub

    Private Sub barBtnClose_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnClose.ItemClick
        Me.Close()
    End Sub

    Private Sub Trazi()
        ' Both the success and error paths close the wait form, so a failed query does not leave
        ' it open.
        Try
            ShowWaitForm("Pretraga u tijeku", "", Me)
            Dim query As String = "SELECT * FROM vwExternalImport "
            Dim where As String = ""

            Dim name As String = Trim(SearchName.Text)
            Dim parameters() As ObdaBex.Database.DatabaseLayerParameter = Nothing

            Select Case SearchImportStatus.EditValue.ToString
                Case "I"
                    where &= " AND ISNULL(imported,0)=1 "
                Case "N"
                    where &= " AND ISNULL(imported,0)=0 AND ISNULL(active,0)=1 "
                Case "D"
                    where &= " AND ISNULL(active,0)=0 "
                ' "A" adds no status condition, so all rows pass that filter.
                Case "A"

            End Select

            ' Spaces become % wildcards, so "john smith" becomes "john%smith" and matches names
            ' containing john followed later by smith.
            AddDabaseLayerParameter(parameters, "name", ObdaBex.Database.Types.DatabaseLayerDBType.String, name.Replace(" ", "%"))
            where &= " AND name LIKE '%' + @name + '%'"

            ' Every condition starts with " AND", and the name condition is always added, so
            ' dropping the first four characters leaves a valid clause. For "I", " AND
            ' ISNULL(imported,0)=1 AND name LIKE ..." becomes " ISNULL(imported,0)=1 AND name LIKE
            ' ...".
            where = Mid(where, 5)

            query &= " WHERE " & where

            Grid.DataSource = Common.GetDataTable(query, parameters)

            KillWaitForm()
        Catch ex As Exception
            KillWaitForm()
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub View_KeyDown(sender As Object, e As KeyEventArgs) Handles View.KeyDown
        If e.KeyCode = Keys.Enter Then
            OpenEdit()
        End If
    End Sub

    Private Sub View_MouseDown(sender As Object, e As MouseEventArgs) Handles View.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left AndAlso e.Clicks = 2 Then
            OpenEdit()
        End If
    End Sub

    Private Sub pb_clear_Click(sender As Object, e As EventArgs) Handles pb_clear.Click
        SearchName.Text = ""
    End Sub

    Private Sub pb_search_Click(sender As Object, e As EventArgs) Handles pb_search.Click
        Trazi()
    End Sub

    Private Sub OpenEdit()
        Try
            Dim dr As DataRow
            Dim idx As System.Nullable(Of Long)
            Dim Form As frmImportLegalProfessionalEdit

            ' Only the first selected row is opened, even if several rows are selected.
            If View.SelectedRowsCount > 0 Then
                dr = View.GetDataRow(View.GetSelectedRows(0))
                idx = dr!id

                Form = New frmImportLegalProfessionalEdit

                ' The grid row is updated in place only when EditRecord returns a result;
                ' otherwise the grid is left unchanged.
                If EditRecord(Form, idx, Me, New String() {}) IsNot Nothing Then
                    CreateGridRow(Grid, dr, CurrentQuery, CInt(idx.Value), eActionMode.UPDATE, CurrentAlias)
                    View.RefreshRow(View.GetSelectedRows(0))
                    View.SelectRow(View.GetSelectedRows(0))
                End If
            End If
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub SearchImportStatus_SelectedIndexChanged(sender As Object, e As EventArgs) Handles SearchImportStatus.SelectedIndexChanged
        Trazi()
    End Sub
End Class
