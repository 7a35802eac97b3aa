''' <summary>
''' A searchable list of import batches, built from document_import joined to its import definition
''' and the importing user. On load the base query is set and Trazi fills the grid; each
''' SearchFilter.OnFilter event runs Trazi again with the filter's WHERE part and parameters. When
''' an edited item is saved, its grid row is inserted or refreshed in place rather than reloading
''' the list. ImportRollback deletes everything created by the selected imports inside a single
''' transaction. Toolbar buttons also print the grid under the form's caption and close the form
''' with a Cancel result.
''' </summary>
Public Class frmImportList

    Inherits ObdaBex.Workspace.ElreVexSearchForm
    Dim CurrentAlias As String = ""
    Dim CurrentTable As String = ""
    Dim CurrentQuery As String = ""
    Dim CurrentWhere As String = ""
    Dim CurrentOrderBy As String = ""
    Dim dtGridSource As New DataTable

    ''' <summary>
    ''' A missing ID becomes an empty string, so CreateTabbedWindow always receives a string.
    ''' </summary>
    Private Sub frmImportList_ElreVexOnEditWindowPositioning(sender As Object, e As ObdaBex.Workspace.Classes.ElreVexEventArgs, ByRef EditForm As ObdaBex.Workspace.ElreVexEditForm, ID As Object) Handles Me.ElreVexOnEditWindowPositioning
        Dim pID As String = ""
        If ID IsNot Nothing Then
            pID = ID.ToString()
        End If
        CreateTabbedWindow(EditForm, pID, False)
    End Sub

    Private Sub frmImportList_ElreVexOnItemChanged(sender As Object, e As ObdaBex.Workspace.Classes.ElreVexEventArgs, id As Object, newdata As Boolean) Handles Me.ElreVexOnItemChanged

        ' The late-bound comparison means ids of zero or below, which are not stored records,
        ' leave the grid untouched.
        If id <= 0 Then Return

        Dim selRow As DataRow
        Dim svi_red As Integer
        If newdata = True Then
            ' New items are added as a grid row built from CurrentQuery, then focused, so the user
            ' sees the record just saved.
            CreateGridRow(Grid, Nothing, CurrentQuery, CInt(id), eActionMode.INSERT, CurrentAlias)
            ' Obrisi selekciju (ako postoji) u gridu
            View.ClearSelection()
            ' Vrati aktivni red u prvi
            svi_red = GetGridViewRowIndex(View, CStr(CInt(id)), "id")
            View.FocusedRowHandle = svi_red
            View.Focus()
        Else
            ' Updates the row found by the changed item's id.
            svi_red = GetGridViewRowIndex(View, CStr(CInt(id)), "id")
            ' The live DataRow is handed to CreateGridRow so that UPDATE overwrites its values
            ' instead of adding a duplicate row.
            selRow = View.GetDataRow(svi_red)
            CreateGridRow(Grid, selRow, CurrentQuery, CInt(id), eActionMode.UPDATE, CurrentAlias)
            View.RefreshRow(svi_red)
            View.SelectRow(svi_red)
        End If

    End Sub

    Private Sub frmImportList_Load(sender As Object, e As EventArgs) Handles Me.Load

        CurrentTable = "document_import"
        CurrentQuery = "SELECT di.id as id, di.time_stamp as import_datetime, di.description as import_description, id.name as procedure_name, us.display_name as display_name FROM document_import di left join import_definition id on di.import_definition_id = id.id left join vwUsers us on us.id = di.user_id"
        Trazi()
        DatabaseLayer = mdlVariables.Common

    End Sub

    Private Sub Trazi()

        Dim strQuery As String
        Try

            ' Definiraj osnovni upit i dodaj uvjete filtriranja. 
            strQuery = "{0} {1} {2}"
            ' The result is the base query, the filter's WHERE part and the order-by text, joined
            ' by single spaces; CurrentOrderBy stays empty here, so nothing is sorted by SQL.
            strQuery = String.Format(strQuery, CurrentQuery, SearchFilter.GetFilterWherePart("WHERE"), CurrentOrderBy)
            ' The parameters come from the same filter as the WHERE text, so the placeholders and
            ' values stay matched.
            dtGridSource = common.GetDataTable(strQuery, SearchFilter.GetFilterParameters())
            ' Napuni grid sa novim podacima. 
            Grid.DataSource = dtGridSource

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try

    End Sub

    Public Sub ImportRollback()
        Try
            ' With nothing selected the method returns before asking the user anything.
            If View.SelectedRowsCount <= 0 Then Exit Sub

            If MsgBox("OBRISATI IMPORTIRANE PODATKE?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then
                Exit Sub
            End If

            Dim itms() As String
            Dim svi_red As Integer
            Dim query As String
            Dim archive_id As Integer = 0

            itms = GetGridViewListArray(View, "id", True)

            common.BeginTransaction()

            ' Each id string is converted to Integer; a value that cannot be converted throws,
            ' which reaches the catch and rolls back the transaction.
            For Each archive_id In itms
                svi_red = GetGridViewRowIndex(View, CStr(archive_id), "id")

                ' Workflow rows are found through a join on document, so they must go before
                ' documents are deleted. Other dependent rows also go before document and person.
                query = "DELETE dw FROM document_workflow dw join document d on dw.document_id = d.id WHERE d.import_id = " & archive_id & _
                        " DELETE FROM document_status WHERE import_id = " & archive_id & _
                        " DELETE FROM document_payment WHERE import_id = " & archive_id & _
                        " DELETE FROM document_transaction WHERE import_id = " & archive_id & _
                        " DELETE FROM document_person WHERE import_id = " & archive_id & _
                        " DELETE FROM document WHERE import_id = " & archive_id & _
                        " DELETE FROM person_data WHERE import_id = " & archive_id & _
                        " DELETE FROM person WHERE import_id = " & archive_id
                common.ExecuteSQL(query)

            Next

            ' One commit covers every selected import, so a failure on any of them undoes them
            ' all.
            common.CommitTransaction()

            ShowMessage("Podaci su obrisani.", "")

        Catch ex As Exception
            ' A rollback is attempted only when a transaction is still open.
            If common.GetTransaction IsNot Nothing Then common.RollbackTransaction()
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub SearchFilter_OnFilter(sender As Object, e As EventArgs) Handles SearchFilter.OnFilter
        Trazi()
    End Sub

    Private Sub barBtnClose_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnClose.ItemClick
        DialogResult = Windows.Forms.DialogResult.Cancel
        Close()
    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        ImportRollback()
    End Sub

    Private Sub pb_print_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_print.ItemClick

        Dim mTitle As String = ""
        mTitle = "Ispis - " + Text
        PrintGrid(Grid, mTitle, True, Nothing, Nothing, Nothing)
    End Sub
End Class
