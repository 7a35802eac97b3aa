' Manages the employer, additional-earnings and real-estate lists on the person control. Each list
' is loaded by appending a person_id filter to a stored read query. New and changed records go
' through EditRecord with a document form and are then merged into the grid by CreateGridRow,
' using that same query. Employer and additional-earnings deletes go row by row through
' Common.DeleteDataRow against the stored table name, and each removed row gets an event log
' entry. FillSQLDefinition sets the query and table fields that every other method reads, so it
' has to run before them. Menu items, the Enter and Delete keys, double clicks and the add buttons
' all route to the same New, Edit and Delete methods, and each successful change ends with
' DocumentInfo.
Imports CentryInterface
Imports DevExpress.XtraGrid
Imports Newtonsoft.Json
Imports System.Windows.Forms

Partial Public Class PersonControl
    Inherits DevExpress.XtraEditors.XtraUserControl

#Region "SQL"
    ''' <summary>
    ''' Pairs each section's read query with the table name used for deletes. The List methods
    ''' append " WHERE person_id=..." straight onto the query, so a query here must end where a
    ''' WHERE clause can follow, or the combined SQL breaks.
    ''' </summary>
    Private Sub FillSQLDefinition()

        'UDJELI U TVRTKAMA
        CurrentEmployerQuery = "SELECT * FROM vwPersonEmployer"
        CurrentEmployerTable = "person_employer"

        'DODACI NA PRIMANJA, SROČENA MIROVINA I DR.
        CurrentAdEarningsQuery = "SELECT * FROM vwPersonAdditionalEarnings"
        CurrentAdEarningsTable = "person_additional_earnings"

        'NEKRETNINE
        CurrentRealEstateQuery = "SELECT * FROM vwPersonRealEstate"
        CurrentRealEstateTable = "person_real_estate"

        'POKRETNINE
        CurrentMovablePropertyQuery = "SELECT * FROM vwPersonMovableProperty"
        CurrentMovablePropertyTable = "person_Movable_property"

        'PRAVNE I NADZORNE FUNKCIJE U TVRTKAMA ILI UDRUGAMA
        CurrentLeadershipQuery = "SELECT * FROM vwPersonLeadership"
        CurrentLeadershipTable = "person_leadership"

        'BANKOVNI RAČUNI
        CurrentAccountQuery = "SELECT * FROM vwPersonAccount"
        CurrentAccountTable = "person_account"

        'STJECANJE OSTALE IMOVINE
        CurrentAssetsQuery = "SELECT * FROM vwPersonAssets"
        CurrentAssetsTable = "person_assets"

        'OKVIR ŽIVOTA OSOBE
        CurrentDataQuery = "SELECT * FROM person_data"
        CurrentDataTable = "person_data"

    End Sub
#End Region

    ''' <summary>
    ''' Binds two fixed lookups. In each, the id column holds the stored code and the name column
    ''' holds the text shown, so a stored "M" displays as "Direktor".
    ''' </summary>
    Private Sub FillDefaultLists()

        Dim DT As New DataTable

        DT.Columns.Add("id")
        DT.Columns.Add("name")
        DT.Rows.Add("O", "Vlasnik")
        DT.Rows.Add("M", "Direktor")

        LeadershipPersonTypeEdit.DataSource = DT

        ' Only the variable is reassigned, so the first table stays bound to
        ' LeadershipPersonTypeEdit while this new table feeds DataDataTypeEdit.
        DT = New DataTable

        DT.Columns.Add("id")
        DT.Columns.Add("name")

        DT.Rows.Add("E", "E-mail")
        DT.Rows.Add("P", "Telefon")
        DT.Rows.Add("C", "Mobitel")
        DT.Rows.Add("F", "Fax")

        DataDataTypeEdit.DataSource = DT


    End Sub

    Private Sub EmployerList()
        ' With an empty key the filter becomes "person_id=NULL", which matches no row in SQL, so
        ' the grid comes up empty. Otherwise CLng means only a number is concatenated: "42" gives
        ' "... WHERE person_id=42", and a non-numeric key throws here.
        Dim query As String = CurrentEmployerQuery & " WHERE person_id=" & If(TM.PrimaryKeyValue = "", "NULL", CLng(TM.PrimaryKeyValue).ToString)
        EmployerGrid.DataSource = Common.GetDataTable(query)
    End Sub

    Private Sub EmployerNew()

        Try

            Dim ID As New Long?

            ' Passing Nothing as the id opens the form for a new record, and the pair seeds
            ' person_id with TM.PrimaryKeyValue. A Nothing result leaves the grid untouched.
            ID = EditRecord(New frmDocumentEmployer, Nothing, Me.ParentForm, {"person_id", TM.PrimaryKeyValue})

            If ID IsNot Nothing Then

                ' Adds only the new record, read back through the same query, instead of reloading
                ' the whole list.
                CreateGridRow(EmployerGrid, Nothing, CurrentEmployerQuery, ID, eActionMode.INSERT, CurrentEmployerAlias)

                ' Clearing first stops previously selected rows from staying selected next to the
                ' newly focused one.
                EmployerView.ClearSelection()

                ' The row handle is looked up by id because the position of the added row in the
                ' view is not known in advance.
                Dim row_index As Integer = GetGridViewRowIndex(EmployerView, ID, "id")
                EmployerView.FocusedRowHandle = row_index

                EmployerView.Focus()
                DocumentInfo()
            End If

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try

    End Sub

    Private Sub EmployerEdit()

        Try

            ' Without a selection there is nothing to edit. With several rows selected, only the
            ' first one is edited.
            If EmployerView.SelectedRowsCount <= 0 Then Return

            Dim dRow As DataRow = EmployerView.GetDataRow(EmployerView.GetSelectedRows(0))
            Dim ID As Long? = dRow("id")

            ' The opening is logged before the form is shown, so it is recorded even when the edit
            ' ends with no saved result.
            CreateEventLog(DataObjectType.PersonEmployer, eActionMode.OPEN, ID, TM.PrimaryKeyValue, "person")

            ID = EditRecord(New frmDocumentEmployer, ID, Nothing)

            If ID IsNot Nothing Then

                ' Passing the existing DataRow with UPDATE refreshes that row in place. RefreshRow
                ' and SelectRow then redraw and reselect the same handle.
                CreateGridRow(EmployerGrid, dRow, CurrentEmployerQuery, ID, eActionMode.UPDATE, CurrentEmployerAlias)
                EmployerView.RefreshRow(EmployerView.GetSelectedRows(0))
                EmployerView.SelectRow(EmployerView.GetSelectedRows(0))
                DocumentInfo()

            End If

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try

    End Sub

    Private Sub EmployerDelete()

        Try

            If EmployerView.SelectedRowsCount <= 0 Then Return

            If MsgBox("OBRISATI OZNAČENE POSLODAVCE?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Return

            ' All selected ids are collected before any delete starts, so removing grid rows
            ' during the loop does not change the list being walked.
            Dim A() As String = GetGridViewListArray(EmployerView, "id", True)

            Dim row_index As Integer = 0
            Dim ID As Integer = 0

            ' Each string id is converted to Integer by this assignment. The row handle is looked
            ' up fresh on each pass because deleting a row shifts the handles of the rows after
            ' it.
            For Each ID In A

                row_index = GetGridViewRowIndex(EmployerView, ID, "id")

                ' If a delete reports zero rows, the loop stops. Rows already deleted in this pass
                ' stay deleted, and later ids are left untouched, with no message from this
                ' method. The log entry is written only after the delete reports a row.
                If Common.DeleteDataRow(CurrentEmployerTable, ID.ToString, "") <= 0 Then Return
                CreateEventLog(DataObjectType.PersonEmployer, eActionMode.DELETE, ID, TM.PrimaryKeyValue, "person")

                ' The grid row is removed only after the database delete and the log entry, so the
                ' grid drops just the rows that were really deleted.
                EmployerView.DeleteRow(row_index)

                DocumentInfo()
            Next

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try

    End Sub
    Private Sub menu_employer_new_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles menu_employer_new.ItemClick
        EmployerNew()
    End Sub


    Private Sub menu_employer_edit_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles menu_employer_edit.ItemClick
        EmployerEdit()
    End Sub

    Private Sub menu_employer_delete_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles menu_employer_delete.ItemClick
        EmployerDelete()
    End Sub

    ''' <summary>
    ''' The two key checks are independent, but a single key press can match only one of them.
    ''' </summary>
    Private Sub EmployerView_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles EmployerView.KeyDown
        If e.KeyCode = Keys.Enter Then
            EmployerEdit()
        End If

        If e.KeyCode = Keys.Delete Then
            EmployerDelete()
        End If
    End Sub

    ''' <summary>
    ''' Only a left double click opens the editor; other clicks leave the grid's own handling alone.
    ''' </summary>
    Private Sub EmployerView_MouseDown(sender As Object, e As MouseEventArgs) Handles EmployerView.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left AndAlso e.Clicks = 2 Then
            EmployerEdit()
        End If
    End Sub

    Private Sub pb_info_employer_add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_info_employer_add.Click
        EmployerNew()
    End Sub

    ''' <summary>
    ''' Uses the same filter rule as EmployerList, including the empty key giving no rows.
    ''' </summary>
    Private Sub AdEarningsList()
        Dim query As String = CurrentAdEarningsQuery & " WHERE person_id=" & If(TM.PrimaryKeyValue = "", "NULL", CLng(TM.PrimaryKeyValue).ToString)
        AdEarningsGrid.DataSource = Common.GetDataTable(query)
    End Sub

    Private Sub AdEarningsNew()

        Try

            Dim ID As New Long?

            ' Follows the same flow as EmployerNew: the new record is seeded with person_id, and a
            ' Nothing result changes nothing.
            ID = EditRecord(New frmDocumentAdEarnings, Nothing, Me.ParentForm, {"person_id", TM.PrimaryKeyValue})

            If ID IsNot Nothing Then

                CreateGridRow(AdEarningsGrid, Nothing, CurrentAdEarningsQuery, ID, eActionMode.INSERT, CurrentAdEarningsAlias)

                AdEarningsView.ClearSelection()

                Dim row_index As Integer = GetGridViewRowIndex(AdEarningsView, ID, "id")
                AdEarningsView.FocusedRowHandle = row_index

                AdEarningsView.Focus()
                DocumentInfo()
            End If

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try

    End Sub

    Private Sub AdEarningsEdit()

        Try

            If AdEarningsView.SelectedRowsCount <= 0 Then Return

            Dim dRow As DataRow = AdEarningsView.GetDataRow(AdEarningsView.GetSelectedRows(0))
            Dim ID As Long? = dRow("id")

            ' Unlike EmployerEdit, no opening log entry is written before the form is shown.
            ID = EditRecord(New frmDocumentAdEarnings, ID, Nothing)

            If ID IsNot Nothing Then

                CreateGridRow(AdEarningsGrid, dRow, CurrentAdEarningsQuery, ID, eActionMode.UPDATE, CurrentAdEarningsAlias)
                AdEarningsView.RefreshRow(AdEarningsView.GetSelectedRows(0))
                AdEarningsView.SelectRow(AdEarningsView.GetSelectedRows(0))
                DocumentInfo()

            End If

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try

    End Sub

    Private Sub AdEarningsDelete()

        Try

            If AdEarningsView.SelectedRowsCount <= 0 Then Return

            If MsgBox("OBRISATI OZNAČENA PRIMANJA?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Return

            Dim A() As String = GetGridViewListArray(AdEarningsView, "id", True)

            Dim row_index As Integer = 0
            Dim ID As Integer = 0

            ' As in EmployerDelete, ids are converted to Integer and each handle is found before
            ' its row is removed. A delete that reports no row ends the loop early.
            For Each ID In A

                row_index = GetGridViewRowIndex(AdEarningsView, ID, "id")

                If Common.DeleteDataRow(CurrentAdEarningsTable, ID.ToString, "") <= 0 Then Return
                ' The entry is logged under PersonAdditionalEarnings with the person key,
                ' mirroring the employer log.
                CreateEventLog(DataObjectType.PersonAdditionalEarnings, eActionMode.DELETE, ID, TM.PrimaryKeyValue, "person")

                AdEarningsView.DeleteRow(row_index)

                DocumentInfo()
            Next

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try

    End Sub
    Private Sub menu_AdEarnings_new_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles menu_AdEarnings_new.ItemClick
        AdEarningsNew()
    End Sub


    Private Sub menu_AdEarnings_edit_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles menu_AdEarnings_edit.ItemClick
        AdEarningsEdit()
    End Sub

    Private Sub menu_AdEarnings_delete_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles menu_AdEarnings_delete.ItemClick
        AdEarningsDelete()
    End Sub

    Private Sub AdEarningsView_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles AdEarningsView.KeyDown
        If e.KeyCode = Keys.Enter Then
            AdEarningsEdit()
        End If

        If e.KeyCode = Keys.Delete Then
            AdEarningsDelete()
        End If
    End Sub

    Private Sub AdEarningsView_MouseDown(sender As Object, e As MouseEventArgs) Handles AdEarningsView.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left AndAlso e.Clicks = 2 Then
            AdEarningsEdit()
        End If
    End Sub

    Private Sub pb_info_AdEarnings_add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_info_AdEarnings_add.Click
        AdEarningsNew()
    End Sub


    Private Sub RealEstateList()
        ' Uses the same filter rule as EmployerList, so an empty key shows no real-estate rows.
        Dim query As String = CurrentRealEstateQuery & " WHERE person_id=" & If(TM.PrimaryKeyValue = "", "NULL", CLng(TM.PrimaryKeyValue).ToString)
        RealEstateGrid.DataSource = Common.GetDataTable(query)
    End Sub

    Private Sub RealEstateNew()

        Try

            Dim ID As New Long?

            ' The new real-estate record is seeded with person_id. A Nothing result leaves the
            ' grid as it was.
            ID = EditRecord(New frmDocumentRealEstate, Nothing, Me.ParentForm, {"person_id", TM.PrimaryKeyValue})

            If ID IsNot Nothing Then

                CreateGridRow(RealEstateGrid, Nothing, CurrentRealEstateQuery, ID, eActionMode.INSERT, CurrentRealEstateAlias)

                RealEstateView.ClearSelection()

                Dim row_index As Integer = GetGridViewRowIndex(RealEstateView, ID, "id")
                RealEstateView.FocusedRowHandle = row_index

                RealEstateView.Focus()
                DocumentInfo()
            End If

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try

    End Sub

    Private Sub RealEstateEdit()

        Try

            If RealEstateView.SelectedRowsCount <= 0 Then Return

            Dim dRow As DataRow = RealEstateView.GetDataRow(RealEstateView.GetSelectedRows(0))
            Dim ID As Long? = dRow("id")

            ' As with additional earnings, no opening log entry is written. A Nothing result skips
            ' the grid update.
            ID = EditRecord(New frmDocumentRealEstate, ID, Nothing)

            If ID IsNot Nothing Then

                CreateGridRow(RealEstateGrid, dRow, CurrentRealEstateQuery, ID, eActionMode.UPDATE, CurrentRealEstateAlias)
                RealEstateView.RefreshRow(RealEstateView.GetSelectedRows(0))
                RealEstateView.SelectRow(RealEstateView.GetSelectedRows(0))
                DocumentInfo()

            End If

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try

    End Sub

End Class
