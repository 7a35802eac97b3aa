' Lists document imports with their project and document count in a grid, and rolls back a chosen
' import by deleting it and all its documents. On load the base query and table are set, and Trazi
' builds the SQL from that query, the search filter's WHERE part and a fixed GROUP BY, then binds
' the result to the grid. The rollback handler sets ImportID, loads that import's documents into
' dtDocuments and passes them to RunCheckConditions, which also reads ImportID. Only when that
' check returns an empty string does it delete child rows, then documents, then the import, and
' reload the grid.
Imports ObdaBex.Functions

Public Class frmImportRollback

    'TABELA NA KOJU SADRŽAJ SE ODNOSI, QUERY KOJI SE IZVRŠAVA
    Dim CurrentQuery = ""
    Dim CurrentTable = ""
    ''' <summary>
    ''' Groups by every non-aggregated column of the SELECT, so COUNT gives one document total per
    ''' import and project.
    ''' </summary>
    Dim CurrentGroupBy = "GROUP BY di.description, p.name, di.id, di.time_stamp"
    ''' <summary>
    ''' Shared between the rollback handler and RunCheckConditions, so it must be set before the
    ''' check runs.
    ''' </summary>
    Dim ImportID As Integer = 0
    Dim dtDocuments As New DataTable

    Private Sub barBtnClose_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnClose.ItemClick
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub frmImportRollback_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Documents drive the join, so an import with no documents never appears. A document
        ' without an import still produces a row with null import fields, and COUNT of its null
        ' document_import_id gives 0.
        CurrentQuery = "SELECT di.id, p.name, COUNT(d.document_import_id) AS document_count, di.description, di.time_stamp AS date FROM project p INNER JOIN Document d ON(p.id = d.project_id)" & _
                       " LEFT JOIN document_import di ON (d.document_import_id = di.id) "
        CurrentTable = "document_import"
        Trazi()
    End Sub

    Private Sub Trazi()
        Try
            Dim sqlQuery As String = "{0} {1} {2}"
            ' The filter's WHERE text goes between the joins and the GROUP BY. Its parameter
            ' values are passed separately to GetDataTable.
            sqlQuery = String.Format(sqlQuery, CurrentQuery, SearchFilter.GetFilterWherePart("WHERE"), CurrentGroupBy)
            Dim dt As DataTable = Common.GetDataTable(sqlQuery, SearchFilter.GetFilterParameters)
            Grid.DataSource = dt
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub pb_print_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_print.ItemClick, contextBarBtnPrint.ItemClick
        mdlFunctions.PrintGrid(Grid, "Ispis - Lista importa", False, Nothing, Nothing, Nothing)
    End Sub

    Private Sub barBtnRollback_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnRollback.ItemClick
        Try
            ' This counts the selected rows, but the import that gets deleted is the focused row
            ' read below.
            If View.SelectedRowsCount <= 0 Then Exit Sub
            If MsgBox("OBRISATI OZNAČENE STAVKE?", MsgBoxStyle.YesNo) <> vbYes Then Exit Sub

            ImportID = View.GetRowCellValue(View.FocusedRowHandle, "id")
            ' A non-positive id stops the rollback before any query runs.
            If ImportID <= 0 Then Exit Sub

            Dim sSql As String = ""

            sSql = "SELECT id, document_position, action_id, status_id FROM Document WHERE document_import_id = " & ImportID

            dtDocuments = New DataTable
            dtDocuments = Common.GetDataTable(sSql)

            '***** UVJETI PROVJERE ZA BRISANJE MASTER PROJEKATA *****
            Dim checkConditions = RunCheckConditions(dtDocuments)

            ' Any non-empty message blocks the rollback while nothing has been deleted yet.
            If checkConditions <> "" Then
                MessageBox.Show(checkConditions)
                Exit Sub
            End If

            '***** BRISANJE ********************************************

            '1)INICIJALIZACIJA PROGRESBAR-a ZA BRISANJE
            sSql = "SELECT COUNT(*) FROM document_contact WHERE document_id = "
            progressBarDelete.Properties.Step = 1
            progressBarDelete.Properties.PercentView = True
            ' Each of the five per-document loops steps once per row. For example, 4 documents
            ' give a maximum of 20. The final import delete adds no step.
            progressBarDelete.Properties.Maximum = dtDocuments.Rows.Count * 5
            progressBarDelete.Properties.Minimum = 0
            progressBarDelete.Properties.ShowTitle = True

            '2)BRISANJE document_status
            For Each dr As DataRow In dtDocuments.Rows
                progressBarDelete.PerformStep()
                progressBarDelete.Update()
                sSql = "DELETE FROM document_status WHERE document_id = " & dr("id")
                Common.ExecuteSQL(sSql)
            Next

            '3)BRISANJE document_action
            For Each dr As DataRow In dtDocuments.Rows
                progressBarDelete.PerformStep()
                progressBarDelete.Update()
                sSql = "DELETE FROM document_action WHERE document_id = " & dr("id")
                Common.ExecuteSQL(sSql)
            Next

            '4)BRISANJE document_survey
            For Each dr As DataRow In dtDocuments.Rows
                progressBarDelete.PerformStep()
                progressBarDelete.Update()
                sSql = "DELETE FROM document_survey WHERE document_id = " & dr("id")
                Common.ExecuteSQL(sSql)
            Next

            '5)BRISANJE document_contact
            For Each dr As DataRow In dtDocuments.Rows
                progressBarDelete.PerformStep()
                progressBarDelete.Update()
                sSql = "DELETE FROM document_contact WHERE document_id = " & dr("id")
                Common.ExecuteSQL(sSql)
            Next

            '6)BRISANJE document
            For Each dr As DataRow In dtDocuments.Rows
                progressBarDelete.PerformStep()
                progressBarDelete.Update()
                sSql = "DELETE FROM document WHERE id = " & dr("id")
                Common.ExecuteSQL(sSql)
            Next

            '7)BRISANJE document_import
            sSql = "DELETE FROM document_import WHERE id = " & ImportID
            Common.ExecuteSQL(sSql)

            View.DeleteSelectedRows()
            MessageBox.Show("Brisanje završeno.")

            ' Resets the bar so the next rollback starts from zero.
            progressBarDelete.EditValue = 0

            '8)REFRESH TABLE
            Trazi()


        Catch ex As Exception
            Errors.Message(ex, True)
        End Try


    End Sub

    Private Sub View_PopupMenuShowing(sender As Object, e As DevExpress.XtraGrid.Views.Grid.PopupMenuShowingEventArgs) Handles View.PopupMenuShowing
        Dim bRowSelected As Boolean = e.HitInfo.InRow
        ' The menu opens on any right-click, but rollback is enabled only when the click hits a
        ' row.
        contextBarBtnRollback.Enabled = bRowSelected

        popUpMenu.ShowPopup(MousePosition)
    End Sub

    ''' <summary>
    ''' Returns the first blocking message, or an empty string when the import may be deleted. The
    ''' survey check queries by ImportID, while the remaining checks use the passed document rows.
    ''' </summary>
    Private Function RunCheckConditions(ByVal dt As DataTable) As String
        Dim strMessage As String = ""

        'CHECK 1 (UPITNICI) - UPITNICI MORAJU BITI OBRISANI PRIJE IMPORTA -  VEZANO ZA DOCUMENT_IMPORT
        Dim sSql As String = "SELECT COUNT(*) FROM document d INNER JOIN document_survey ds ON(ds.document_id = d.id) WHERE d.document_import_id = " & ImportID
        Dim dtSurvey As New DataTable
        dtSurvey = Common.GetDataTable(sSql)
        ' Guards against an empty result before reading the count.
        If dtSurvey.Rows.Count > 0 AndAlso CInt(dtSurvey.Rows(0)(0)) > 0 Then
            strMessage = "Import nije moguće obrisati jer postoji upitnik po nekom dokumentu."
            Return strMessage
        End If

        'CHECK 3
        For Each dr As DataRow In dt.Rows
            ' Each document is tested in turn for status, then action, then position 9, and the
            ' first match returns at once.
            If Functions.DBNullLong(dr("status_id")) <> 0 Then
                strMessage = "Import nije moguće obrisati jer neki dokumenti sadrže status."
                Return strMessage
            End If

            If Functions.DBNullLong(dr("action_id")) <> 0 Then
                strMessage = "Import nije moguće obrisati jer neki dokumenti sadrže radnju."
                Return strMessage
            End If

            If Functions.DBNullLong(dr("document_position")) = 9 Then
                strMessage = "Import nije moguće obrisati jer neki su neki dokumenti obrađeni."
                Return strMessage
            End If
        Next

        Return strMessage
    End Function

End Class
