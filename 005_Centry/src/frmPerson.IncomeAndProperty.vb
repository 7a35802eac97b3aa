' Manages four related-record grids on the person edit form: employers, additional earnings, real
' estate and movable property. Each grid uses the same pattern of List, New, Edit and Delete
' routines, and menu, keyboard, mouse and button handlers call them. FillSQLDefinition must run
' before any of these routines, because each one builds its SQL from the query and table fields
' set there; FillDefaultLists binds fixed code/name tables to two lookup editors. List routines
' read view rows filtered by the person key in TM.PrimaryKeyValue. New and Edit open a document
' form through EditRecord, merge the returned id into the grid with CreateGridRow and call
' DocumentInfo, while Delete logs, deletes from the base table and removes grid rows one id at a
' time.
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraTab
Imports DevExpress.XtraEditors
Imports ObdaBex.Workspace
Imports System.Windows.Forms

Partial Public Class frmPerson
    Inherits ElreVexEditForm

    '*******************************************************************************
    'FUNKCIJA: FillSQLDefinition()
    'DESCRIPTION: Ispunjava varijable s definicijama.
    '*******************************************************************************
    Private Sub FillSQLDefinition()

        ' Each section gets a pair of fields: the query reads from a view and the table name is
        ' what Common.DeleteDataRow deletes from, so reads and deletes can target different
        ' objects. The query strings have no WHERE clause and no trailing space, because callers
        ' append text that starts with a space.
        CurrentEmployerQuery = "SELECT * FROM vwPersonEmployer"
        CurrentEmployerTable = "person_employer"

        ' Additional earnings use the same view/table split, read by AdEarningsList,
        ' AdEarningsNew, AdEarningsEdit and AdEarningsDelete.
        CurrentAdEarningsQuery = "SELECT * FROM vwPersonAdditionalEarnings"
        CurrentAdEarningsTable = "person_additional_earnings"

        CurrentRealEstateQuery = "SELECT * FROM vwPersonRealEstate"
        CurrentRealEstateTable = "person_real_estate"

        CurrentMovablePropertyQuery = "SELECT * FROM vwPersonMovableProperty"
        CurrentMovablePropertyTable = "person_Movable_property"

        CurrentLeadershipQuery = "SELECT * FROM vwPersonLeadership"
        CurrentLeadershipTable = "person_leadership"

        CurrentAccountQuery = "SELECT * FROM vwPersonAccount"
        CurrentAccountTable = "person_account"

        CurrentAssetsQuery = "SELECT * FROM vwPersonAssets"
        CurrentAssetsTable = "person_assets"

        ' Unlike the other pairs, this query reads the base table directly rather than a view, so
        ' both fields name person_data.
        CurrentDataQuery = "select * from person_data"
        CurrentDataTable = "person_data"

    End Sub

    '*******************************************************************************
    'FUNKCIJA: FillDefaultLists()
    'DESCRIPTION: Ispunjava podrazumjevane tablice za padajuce izbornike.
    '*******************************************************************************
    Private Sub FillDefaultLists()

        ' **** PERSON LEADERSHIP TYPE LIST ******************************************
        Dim tblLeadershipPersonType As New DataTable

        ' Columns are added without a type, so both hold strings; id carries the one-letter code
        ' and name the caption text beside it.
        tblLeadershipPersonType.Columns.Add("id")
        tblLeadershipPersonType.Columns.Add("name")

        tblLeadershipPersonType.Rows.Add("O", "Vlasnik")
        tblLeadershipPersonType.Rows.Add("M", "Direktor")
        ' Assigning this table as DataSource makes these two rows the entire choice list of the
        ' editor. A new type means a new row here, with a code no other row uses, since duplicate
        ' ids would be ambiguous.
        LeadershipPersonTypeEdit.DataSource = tblLeadershipPersonType
        ' **** END PERSON LEADERSHIP TYPE LIST **************************************

        ' **** PERSON DATA DATA TYPE LIST *******************************************
        Dim tblDataDataType As New DataTable

        tblDataDataType.Columns.Add("id")
        tblDataDataType.Columns.Add("name")

        ' Four contact kinds are listed, each keyed by a single letter.
        tblDataDataType.Rows.Add("E", "E-mail")
        tblDataDataType.Rows.Add("P", "Telefon")
        tblDataDataType.Rows.Add("C", "Mobitel")
        tblDataDataType.Rows.Add("F", "Fax")
        ' As with the leadership list, this table is built fresh on every call and replaces any
        ' earlier DataSource.
        DataDataTypeEdit.DataSource = tblDataDataType
        ' **** END PERSON DATA DATA TYPE LIST ***************************************

    End Sub

    '*************************************************************************************************
    '* Function:     EmployerList
    '* Description:  Ispunjavanje liste poslodavaca
    '*************************************************************************************************
    Private Sub EmployerList()

        ' The person key goes through CLng before concatenation, so only a number reaches the SQL
        ' text. A non-numeric key throws, and because this routine has no Try block the exception
        ' reaches its caller. An empty key yields WHERE person_id=NULL, which matches no row, so
        ' an unsaved person shows an empty grid. Example: key "42" gives SELECT * FROM
        ' vwPersonEmployer WHERE person_id=42.
        Dim sSQL As String

        Dim tblDataTable As DataTable

        ' formiraj SQL upit
        sSQL = CurrentEmployerQuery & " WHERE person_id=" & If(TM.PrimaryKeyValue = "", "NULL", CLng(TM.PrimaryKeyValue).ToString())

        ' dohvati tablicu
        tblDataTable = Common.GetDataTable(sSQL)

        ' The grid is rebound to a new DataTable on each call, so rows added earlier through
        ' CreateGridRow are replaced by what the view returns now.
        EmployerGrid.DataSource = tblDataTable

    End Sub

    '*************************************************************************************************
    '* Function:     EmployerNew
    '* Description:  Poziv ekrana za unos novog zapisa
    '*************************************************************************************************
    Private Sub EmployerNew()
        ' lId stays Nothing unless EditRecord returns a value; HasValue is the only signal used
        ' below that there is a record to show.
        Dim lId As Long?
        lId = Nothing

#Region "Local error handler"
        Try
            ' A new form instance is created on every call. The key argument is Nothing because no
            ' record exists yet, Me.ParentForm is passed along, and the array pairs the column
            ' name person_id with the key of the person open in this form.
            lId = EditRecord(New frmDocumentEmployer, Nothing, Me.ParentForm, New String() {"person_id", TM.PrimaryKeyValue})

            If lId.HasValue = True Then
                ' INSERT mode gets Nothing as the row, because no grid row exists yet;
                ' CreateGridRow receives the view query and the new id.
                CreateGridRow(EmployerGrid, Nothing, CurrentEmployerQuery, lId, eActionMode.INSERT, CurrentEmployerAlias)

                ' Selection is cleared first so that only the new row ends up highlighted. The row
                ' handle is found by the id column because the new row's position in the grid is
                ' not known in advance.
                EmployerView.ClearSelection()
                Dim nRowIndex As Integer = GetGridViewRowIndex(EmployerView, lId, "id")
                EmployerView.FocusedRowHandle = nRowIndex
                EmployerView.Focus()

                ' DocumentInfo follows each successful insert, edit and delete in this file.
                DocumentInfo()
            End If

        Catch ex As Exception
            ' Exceptions from the editor or the grid update go to Message and stop here, so the
            ' form stays open and the grid may be left unchanged.
            Message(ex, True)
        End Try
#End Region
    End Sub

    '*************************************************************************************************
    '* Function:     EmployerEdit
    '* Description:  Poziv ekrana za edit 
    '*************************************************************************************************
    Private Sub EmployerEdit()
        Dim lId As Long?
        Dim tblDataRow As DataRow

#Region "Local error handler"
        Try
            ' Only the first selected row is edited, even when several are selected, because both
            ' the row and the id come from GetSelectedRows()(0).
            If EmployerView.SelectedRowsCount <= 0 Then Return

            tblDataRow = EmployerView.GetDataRow(EmployerView.GetSelectedRows()(0))
            ' The id column value is converted implicitly to Long?; a DBNull value would throw and
            ' be caught below.
            lId = tblDataRow.Item("id")

            ' For an existing record the id is passed, with no parent form and an empty array. The
            ' result overwrites lId, so an empty result skips the grid refresh.
            lId = EditRecord(New frmDocumentEmployer, lId, Nothing, New String() {})

            If lId.HasValue = True Then
                ' UPDATE mode passes the existing DataRow instead of Nothing. RefreshRow and
                ' SelectRow then act on the first selected handle, so they rely on the selection
                ' still pointing at the edited row after the editor closes.
                CreateGridRow(EmployerGrid, tblDataRow, CurrentEmployerQuery, lId, eActionMode.UPDATE, CurrentEmployerAlias)
                EmployerView.RefreshRow(EmployerView.GetSelectedRows()(0))
                EmployerView.SelectRow(EmployerView.GetSelectedRows()(0))

                DocumentInfo()
            End If

        Catch ex As Exception
            Message(ex, True)
        End Try
#End Region

    End Sub

    '*************************************************************************************************
    '* Function:     EmployerDelete
    '* Description:  Brisanje slogova
    '*************************************************************************************************
    Private Sub EmployerDelete()
        Dim sSelectedRows() As String
        Dim lId As Integer = 0
        Dim lRowIndex As Integer = 0


#Region "Local error handler"
        Try
            ' Nothing is deleted unless there is a selection and the user answers Yes; answering
            ' No returns before any log entry or delete.
            If EmployerView.SelectedRowsCount <= 0 Then Return

            If MsgBox("OBRISATI OZNAČENE POSLODAVCE?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Return

            ' Selected ids come back as strings. Each one is converted implicitly to Integer when
            ' assigned to lId, so a non-numeric entry throws into the Catch.
            sSelectedRows = GetGridViewListArray(EmployerView, "id", True)

            For Each nId In sSelectedRows
                lId = nId
                ' The row handle is looked up again for each id because DeleteRow removes a row
                ' and shifts the handles of the rows below it. A handle cached before the loop
                ' could point at the wrong row.
                lRowIndex = GetGridViewRowIndex(EmployerView, lId, "id")

                ' kreiraj log zapis o brisanju
                CreateEventLog(DataObjectType.PersonEmployer, eActionMode.DELETE, lId, TM.PrimaryKeyValue, "person")

                ' The log entry is already written when the delete runs. If DeleteDataRow returns
                ' zero or less, the routine returns at once: the current row stays in the grid,
                ' and the remaining ids are neither logged nor deleted, while ids handled earlier
                ' stay deleted.
                If Common.DeleteDataRow(CurrentEmployerTable, lId.ToString, "") <= 0 Then Return

                ' The grid row is removed only after DeleteDataRow returned a positive value, so
                ' the grid keeps any row whose delete did not report success.
                EmployerView.DeleteRow(lRowIndex)

                ' DocumentInfo runs once per deleted row, not once after the loop; for three
                ' selected ids it runs three times.
                DocumentInfo()
            Next

        Catch ex As Exception
            Message(ex, True)
        End Try
#End Region
    End Sub

    '*************************************************************************************************
    Private Sub menu_employer_new_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles menu_employer_new.ItemClick
        ' The menu items, Enter key, double-click and info add button all route to the same three
        ' routines, so changes to employer handling belong in those routines rather than in these
        ' handlers.
        EmployerNew()
    End Sub
    Private Sub menu_employer_edit_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles menu_employer_edit.ItemClick
        EmployerEdit()
    End Sub
    Private Sub menu_employer_delete_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles menu_employer_delete.ItemClick
        EmployerDelete()
    End Sub
    ''' <summary>
    ''' The two key checks are independent, but one event carries one KeyCode, so at most one
    ''' routine runs per key press.
    ''' </summary>
    Private Sub EmployerView_KeyDown(sender As Object, e As KeyEventArgs) Handles EmployerView.KeyDown
        If e.KeyCode = Keys.Enter Then
            EmployerEdit()
        End If
        If e.KeyCode = Keys.Delete Then
            EmployerDelete()
        End If
    End Sub
    Private Sub EmployerView_MouseDown(sender As Object, e As MouseEventArgs) Handles EmployerView.MouseDown
        ' The left button with Clicks = 2 counts as a double-click, which opens the editor for the
        ' first selected row.
        If e.Button = Windows.Forms.MouseButtons.Left AndAlso e.Clicks = 2 Then
            EmployerEdit()
        End If
    End Sub
    ''' <summary>
    ''' The info panel's add button starts the same insert flow as the New menu item.
    ''' </summary>
    Private Sub pb_info_employer_add_Click(sender As Object, e As EventArgs) Handles pb_info_employer_add.Click
        EmployerNew()
    End Sub
    '*************************************************************************************************

    '*************************************************************************************************
    '* Function:     AdEarningsList
    '* Description:  Ispunjavanje liste naknada
    '*************************************************************************************************
    Private Sub AdEarningsList()

        ' The filtering matches the employer list, run against vwPersonAdditionalEarnings: an
        ' empty person key gives person_id=NULL and an empty grid, and a non-numeric key throws to
        ' the caller.
        Dim sSQL As String

        Dim tblDataTable As DataTable

        ' formiraj SQL upit
        sSQL = CurrentAdEarningsQuery & " WHERE person_id=" & If(TM.PrimaryKeyValue = "", "NULL", CLng(TM.PrimaryKeyValue).ToString())

        ' dohvati tablicu
        tblDataTable = Common.GetDataTable(sSQL)

        ' Rebinding discards the previous DataTable together with any rows merged into it.
        AdEarningsGrid.DataSource = tblDataTable

    End Sub

    '*************************************************************************************************
    '* Function:     AdEarningsNew
    '* Description:  Poziv ekrana za unos novog zapisa
    '*************************************************************************************************
    Private Sub AdEarningsNew()
        Dim lId As Long?
        lId = Nothing

#Region "Local error handler"
        Try
            ' The array pairs person_id with the current person key, as for employers; the key
            ' argument is Nothing because the record is new.
            lId = EditRecord(New frmDocumentAdEarnings, Nothing, Me.ParentForm, New String() {"person_id", TM.PrimaryKeyValue})

            If lId.HasValue = True Then
                ' The new row is added in INSERT mode and then located by its id to take the
                ' focus.
                CreateGridRow(AdEarningsGrid, Nothing, CurrentAdEarningsQuery, lId, eActionMode.INSERT, CurrentAdEarningsAlias)

                AdEarningsView.ClearSelection()
                Dim nRowIndex As Integer = GetGridViewRowIndex(AdEarningsView, lId, "id")
                AdEarningsView.FocusedRowHandle = nRowIndex
                AdEarningsView.Focus()

                DocumentInfo()
            End If

        Catch ex As Exception
            Message(ex, True)
        End Try
#End Region
    End Sub

    '*************************************************************************************************
    '* Function:     AdEarningsEdit
    '* Description:  Poziv ekrana za edit 
    '*************************************************************************************************
    Private Sub AdEarningsEdit()
        Dim lId As Long?
        Dim tblDataRow As DataRow

#Region "Local error handler"
        Try
            If AdEarningsView.SelectedRowsCount <= 0 Then Return

            tblDataRow = AdEarningsView.GetDataRow(AdEarningsView.GetSelectedRows()(0))
            ' A DBNull id would fail this conversion and be caught below; after it, lId.Value is
            ' safe to read because lId holds a value.
            lId = tblDataRow.Item("id")

            ' kreiraj log zapis o otvaranju
            CreateEventLog(DataObjectType.PersonAdditionalEarnings, eActionMode.OPEN, lId.Value, TM.PrimaryKeyValue, "person")

            ' This Edit routine logs an OPEN event before showing the editor, so the opening is
            ' recorded even when the editor returns nothing.
            lId = EditRecord(New frmDocumentAdEarnings, lId, Nothing, New String() {})

            If lId.HasValue = True Then
                ' The refresh uses the first selected handle, the same row whose DataRow was read
                ' above.
                CreateGridRow(AdEarningsGrid, tblDataRow, CurrentAdEarningsQuery, lId, eActionMode.UPDATE, CurrentAdEarningsAlias)
                AdEarningsView.RefreshRow(AdEarningsView.GetSelectedRows()(0))
                AdEarningsView.SelectRow(AdEarningsView.GetSelectedRows()(0))

                DocumentInfo()
            End If

        Catch ex As Exception
            Message(ex, True)
        End Try
#End Region

    End Sub

    '*************************************************************************************************
    '* Function:     AdEarningsDelete
    '* Description:  Brisanje slogova
    '*************************************************************************************************
    Private Sub AdEarningsDelete()
        Dim sSelectedRows() As String
        Dim lId As Integer = 0
        Dim lRowIndex As Integer = 0


#Region "Local error handler"
        Try
            If AdEarningsView.SelectedRowsCount <= 0 Then Return

            If MsgBox("OBRISATI OZNAČENA PRIMANJA?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Return

            ' Ids are strings here and are converted implicitly to Integer when assigned to lId.
            sSelectedRows = GetGridViewListArray(AdEarningsView, "id", True)

            For Each nId In sSelectedRows
                lId = nId
                ' The handle is looked up again for each id, because earlier deletions in this
                ' loop shift row positions.
                lRowIndex = GetGridViewRowIndex(AdEarningsView, lId, "id")

                ' kreiraj log zapis o brisanju
                CreateEventLog(DataObjectType.PersonAdditionalEarnings, eActionMode.DELETE, lId, TM.PrimaryKeyValue, "person")

                ' A result of zero or less stops the loop. Earnings deleted before this point stay
                ' deleted, and the DELETE event for the failed id has already been logged.
                If Common.DeleteDataRow(CurrentAdEarningsTable, lId.ToString, "") <= 0 Then Return

                AdEarningsView.DeleteRow(lRowIndex)

                ' DocumentInfo is called inside the loop, after each grid row is removed.
                DocumentInfo()
            Next

        Catch ex As Exception
            Message(ex, True)
        End Try
#End Region
    End Sub

    '*************************************************************************************************
    Private Sub menu_AdEarnings_new_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles menu_AdEarnings_new.ItemClick
        AdEarningsNew()
    End Sub
    Private Sub menu_AdEarnings_edit_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles menu_AdEarnings_edit.ItemClick
        AdEarningsEdit()
    End Sub
    Private Sub menu_AdEarnings_delete_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles menu_AdEarnings_delete.ItemClick
        AdEarningsDelete()
    End Sub
    ''' <summary>
    ''' Enter edits the first selected earnings row; Delete asks for confirmation and then removes
    ''' all selected rows.
    ''' </summary>
    Private Sub AdEarningsView_KeyDown(sender As Object, e As KeyEventArgs) Handles AdEarningsView.KeyDown
        If e.KeyCode = Keys.Enter Then
            AdEarningsEdit()
        End If
        If e.KeyCode = Keys.Delete Then
            AdEarningsDelete()
        End If
    End Sub
    Private Sub AdEarningsView_MouseDown(sender As Object, e As MouseEventArgs) Handles AdEarningsView.MouseDown
        ' A left double-click on the earnings grid opens the editor for the first selected row.
        If e.Button = Windows.Forms.MouseButtons.Left AndAlso e.Clicks = 2 Then
            AdEarningsEdit()
        End If
    End Sub
    ''' <summary>
    ''' Same insert flow as the New menu item for earnings.
    ''' </summary>
    Private Sub pb_info_AdEarnings_add_Click(sender As Object, e As EventArgs) Handles pb_info_AdEarnings_add.Click
        AdEarningsNew()
    End Sub
    '*************************************************************************************************

    '*************************************************************************************************
    '* Function:     RealEstateList
    '* Description:  Ispunjavanje liste nekretnina
    '*************************************************************************************************
    Private Sub RealEstateList()

        ' Rows come from vwPersonRealEstate filtered by person; with key 7 the text becomes SELECT
        ' * FROM vwPersonRealEstate WHERE person_id=7.
        Dim sSQL As String

        Dim tblDataTable As DataTable

        ' formiraj SQL upit
        sSQL = CurrentRealEstateQuery & " WHERE person_id=" & If(TM.PrimaryKeyValue = "", "NULL", CLng(TM.PrimaryKeyValue).ToString())

        ' dohvati tablicu
        tblDataTable = Common.GetDataTable(sSQL)

        RealEstateGrid.DataSource = tblDataTable

    End Sub

    '*************************************************************************************************
    '* Function:     RealEstateNew
    '* Description:  Poziv ekrana za unos novog zapisa
    '*************************************************************************************************
    Private Sub RealEstateNew()
        Dim lId As Long?
        lId = Nothing

#Region "Local error handler"
        Try
            ' A fresh real estate form is opened with no id, and the person_id pair links it to
            ' the current person key.
            lId = EditRecord(New frmDocumentRealEstate, Nothing, Me.ParentForm, New String() {"person_id", TM.PrimaryKeyValue})

            If lId.HasValue = True Then
                CreateGridRow(RealEstateGrid, Nothing, CurrentRealEstateQuery, lId, eActionMode.INSERT, CurrentRealEstateAlias)

                RealEstateView.ClearSelection()
                ' The new row is found by its id column so the focus can land on it wherever the
                ' grid placed it.
                Dim nRowIndex As Integer = GetGridViewRowIndex(RealEstateView, lId, "id")
                RealEstateView.FocusedRowHandle = nRowIndex
                RealEstateView.Focus()

                DocumentInfo()
            End If

        Catch ex As Exception
            Message(ex, True)
        End Try
#End Region
    End Sub

    '*************************************************************************************************
    '* Function:     RealEstateEdit
    '* Description:  Poziv ekrana za edit 
    '*************************************************************************************************
    Private Sub RealEstateEdit()
        Dim lId As Long?
        Dim tblDataRow As DataRow

#Region "Local error handler"
        Try
            If RealEstateView.SelectedRowsCount <= 0 Then Return

            tblDataRow = RealEstateView.GetDataRow(RealEstateView.GetSelectedRows()(0))
            ' Only the first selected row is read, and its id is converted to Long? on assignment.
            lId = tblDataRow.Item("id")

            lId = EditRecord(New frmDocumentRealEstate, lId, Nothing, New String() {})

            If lId.HasValue = True Then
                ' On an update the existing DataRow is passed to CreateGridRow, then the first
                ' selected handle is repainted and reselected.
                CreateGridRow(RealEstateGrid, tblDataRow, CurrentRealEstateQuery, lId, eActionMode.UPDATE, CurrentRealEstateAlias)
                RealEstateView.RefreshRow(RealEstateView.GetSelectedRows()(0))
                RealEstateView.SelectRow(RealEstateView.GetSelectedRows()(0))

                DocumentInfo()
            End If

        Catch ex As Exception
            Message(ex, True)
        End Try
#End Region

    End Sub

    '*************************************************************************************************
    '* Function:     RealEstateDelete
    '* Description:  Brisanje slogova
    '*************************************************************************************************
    Private Sub RealEstateDelete()
        Dim sSelectedRows() As String
        Dim lId As Integer = 0
        Dim lRowIndex As Integer = 0


#Region "Local error handler"
        Try
            If RealEstateView.SelectedRowsCount <= 0 Then Return

            If MsgBox("OBRISATI OZNAČENA PRIMANJA?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Return

            ' The id strings are gathered once, before any row is deleted, so the loop works
            ' through a fixed list.
            sSelectedRows = GetGridViewListArray(RealEstateView, "id", True)

            For Each nId In sSelectedRows
                lId = nId
                ' The handle is looked up again for each id because DeleteRow shifts the handles
                ' below it.
                lRowIndex = GetGridViewRowIndex(RealEstateView, lId, "id")

                ' kreiraj log zapis o brisanju
                CreateEventLog(DataObjectType.PersonRealEstate, eActionMode.DELETE, lId, TM.PrimaryKeyValue, "person")

                ' On a result of zero or less the routine returns: the log entry for this id
                ' already exists, and the later ids are left untouched.
                If Common.DeleteDataRow(CurrentRealEstateTable, lId.ToString, "") <= 0 Then Return

                RealEstateView.DeleteRow(lRowIndex)

                DocumentInfo()
            Next

        Catch ex As Exception
            Message(ex, True)
        End Try
#End Region
    End Sub

    '*************************************************************************************************
    Private Sub menu_RealEstate_new_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles menu_RealEstate_new.ItemClick
        RealEstateNew()
    End Sub
    Private Sub menu_RealEstate_edit_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles menu_RealEstate_edit.ItemClick
        RealEstateEdit()
    End Sub
    Private Sub menu_RealEstate_delete_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles menu_RealEstate_delete.ItemClick
        RealEstateDelete()
    End Sub
    ''' <summary>
    ''' Enter opens the first selected property; Delete asks for confirmation before removing the
    ''' selection.
    ''' </summary>
    Private Sub RealEstateView_KeyDown(sender As Object, e As KeyEventArgs) Handles RealEstateView.KeyDown
        If e.KeyCode = Keys.Enter Then
            RealEstateEdit()
        End If
        If e.KeyCode = Keys.Delete Then
            RealEstateDelete()
        End If
    End Sub
    Private Sub RealEstateView_MouseDown(sender As Object, e As MouseEventArgs) Handles RealEstateView.MouseDown
        ' The left button with two clicks counts as a double-click and opens the editor.
        If e.Button = Windows.Forms.MouseButtons.Left AndAlso e.Clicks = 2 Then
            RealEstateEdit()
        End If
    End Sub
    ''' <summary>
    ''' The info add button starts the same flow as the New menu item.
    ''' </summary>
    Private Sub pb_info_RealEstate_add_Click(sender As Object, e As EventArgs) Handles pb_info_RealEstate_add.Click
        RealEstateNew()
    End Sub
    '*************************************************************************************************

    '*************************************************************************************************
    '* Function:     MovablePropertyList
    '* Description:  Ispunjavanje liste pokretne imovine
    '*************************************************************************************************
    Private Sub MovablePropertyList()

        ' The SQL is built the same way as for the other grids, against vwPersonMovableProperty;
        ' an empty key gives an empty grid and a non-numeric key throws to the caller.
        Dim sSQL As String

        Dim tblDataTable As DataTable

        ' formiraj SQL upit
        sSQL = CurrentMovablePropertyQuery & " WHERE person_id=" & If(TM.PrimaryKeyValue = "", "NULL", CLng(TM.PrimaryKeyValue).ToString())

        ' dohvati tablicu
        tblDataTable = Common.GetDataTable(sSQL)

        ' Each call replaces the grid's data with the current result of the view.
        MovablePropertyGrid.DataSource = tblDataTable

    End Sub

    '*************************************************************************************************
    '* Function:     MovablePropertyNew
    '* Description:  Poziv ekrana za unos novog zapisa
    '*************************************************************************************************
    Private Sub MovablePropertyNew()
        Dim lId As Long?
        lId = Nothing

#Region "Local error handler"
        Try
            ' No id is passed because the record is new; the array pairs person_id with the
            ' current person key.
            lId = EditRecord(New frmDocumentMovableProperty, Nothing, Me.ParentForm, New String() {"person_id", TM.PrimaryKeyValue})

            If lId.HasValue = True Then
                CreateGridRow(MovablePropertyGrid, Nothing, CurrentMovablePropertyQuery, lId, eActionMode.INSERT, CurrentMovablePropertyAlias)

                MovablePropertyView.ClearSelection()
                Dim nRowIndex As Integer = GetGridViewRowIndex(MovablePropertyView, lId, "id")
                ' Focus goes to the handle found by the new id, after the selection was cleared,
                ' so only the new row is highlighted.
                MovablePropertyView.FocusedRowHandle = nRowIndex
                MovablePropertyView.Focus()

                DocumentInfo()
            End If

        Catch ex As Exception
            Message(ex, True)
        End Try
#End Region
    End Sub

    '*************************************************************************************************
    '* Function:     MovablePropertyEdit
    '* Description:  Poziv ekrana za edit 
    '*************************************************************************************************
    Private Sub MovablePropertyEdit()
        Dim lId As Long?
        Dim tblDataRow As DataRow

#Region "Local error handler"
        Try
            If MovablePropertyView.SelectedRowsCount <= 0 Then Return

            tblDataRow = MovablePropertyView.GetDataRow(MovablePropertyView.GetSelectedRows()(0))
            ' The id of the first selected row is read; a DBNull value throws into the Catch.
            lId = tblDataRow.Item("id")

            lId = EditRecord(New frmDocumentMovableProperty, lId, Nothing, New String() {})

            If lId.HasValue = True Then
                ' The existing DataRow is passed in UPDATE mode, and the refresh depends on the
                ' selection still pointing at that row.
                CreateGridRow(MovablePropertyGrid, tblDataRow, CurrentMovablePropertyQuery, lId, eActionMode.UPDATE, CurrentMovablePropertyAlias)
                MovablePropertyView.RefreshRow(MovablePropertyView.GetSelectedRows()(0))
                MovablePropertyView.SelectRow(MovablePropertyView.GetSelectedRows()(0))

                DocumentInfo()
            End If

        Catch ex As Exception
            Message(ex, True)
        End Try
#End Region

    End Sub

    '*************************************************************************************************
    '* Function:     MovablePropertyDelete
    '* Description:  Brisanje slogova
    '*************************************************************************************************
    Private Sub MovablePropertyDelete()
        Dim sSelectedRows() As String
        Dim lId As Integer = 0
        Dim lRowIndex As Integer = 0


#Region "Local error handler"
        Try
            If MovablePropertyView.SelectedRowsCount <= 0 Then Return

            If MsgBox("OBRISATI OZNAČENA VOZILA?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Return

            ' The selected ids are collected as strings before the loop starts, so deletions
            ' inside the loop do not change the list.
            sSelectedRows = GetGridViewListArray(MovablePropertyView, "id", True)

            For Each nId In sSelectedRows
                lId = nId
                ' The handle is looked up again for each id, because DeleteRow shifts the rows
                ' below it.
                lRowIndex = GetGridViewRowIndex(MovablePropertyView, lId, "id")

                ' kreiraj log zapis o brisanju
                CreateEventLog(DataObjectType.PersonMovableProperty, eActionMode.DELETE, lId, TM.PrimaryKeyValue, "person")

                ' A result of zero or less ends the routine; property rows deleted earlier in the
                ' loop stay deleted.
                If Common.DeleteDataRow(CurrentMovablePropertyTable, lId.ToString, "") <= 0 Then Return

                ' The grid row is removed only after the table delete returned a positive value.
                MovablePropertyView.DeleteRow(lRowIndex)

                DocumentInfo()
            Next

        Catch ex As Exception
            Message(ex, True)
        End Try
#End Region
    End Sub

    '*************************************************************************************************
    Private Sub menu_MovableProperty_new_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles menu_MovableProperty_new.ItemClick
        MovablePropertyNew()
    End Sub
    Private Sub menu_MovableProperty_edit_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles menu_MovableProperty_edit.ItemClick
        MovablePropertyEdit()
    End Sub
    Private Sub menu_MovableProperty_delete_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles menu_MovableProperty_delete.ItemClick
        MovablePropertyDelete()
    End Sub
    ''' <summary>
    ''' The same key mapping as the other grids: Enter edits and Delete deletes after confirmation.
    ''' </summary>
    Private Sub MovablePropertyView_KeyDown(sender As Object, e As KeyEventArgs) Handles MovablePropertyView.KeyDown
        If e.KeyCode = Keys.Enter Then
            MovablePropertyEdit()
        End If
        If e.KeyCode = Keys.Delete Then
            MovablePropertyDelete()
        End If
    End Sub
    Private Sub MovablePropertyView_MouseDown(sender As Object, e As MouseEventArgs) Handles MovablePropertyView.MouseDown
        ' A left double-click opens the first selected property record in its editor.
        If e.Button = Windows.Forms.MouseButtons.Left AndAlso e.Clicks = 2 Then
            MovablePropertyEdit()
        End If
    End Sub
    ''' <summary>
    ''' The info panel's add button for movable property starts the same flow as the New menu item.
    ''' </summary>
    Private Sub pb_info_MovableProperty_add_Click(sender As Object, e As EventArgs) Handles pb_info_MovableProperty_add.Click
        MovablePropertyNew()
    End Sub
    '*************************************************************************************************

End Class
