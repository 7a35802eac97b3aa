' Code-behind for a person edit form that manages the person's assets, bank accounts, leadership
' roles and data entries, each in its own grid. Every grid follows the same cycle. A List routine
' loads rows filtered by person_id. A New or Edit routine opens a detail form through EditRecord
' and, when an id comes back, updates the grid row in place with CreateGridRow. A Delete routine
' writes an event log entry and then removes each selected row from the database and the grid.
' After each change, DocumentInfo reloads the person's summary labels from vwPerson, so the
' preview texts match the grids.
Imports ObdaBex.Workspace
Imports ObdaBex.Database
Imports ObdaBex.VoIP
Imports Centry.mdlData
Imports Centry.mdlEnumerators
Imports Centry.mdlFunctions
Imports Centry.mdlVariables
Imports ObdaBex.Functions.Functions
Imports ObdaBex.Reporting

Partial Public Class frmPerson
	Inherits ElreVexEditForm

#Region "SQL"

#Region "EX-Field List"

	Dim bExtFieldsGenerated As Boolean = False
	Dim iExtFieldsCount As Integer = 0

#End Region

#Region "Employer List"

	'SA popisom
	Dim CurrentEmployerAlias As String = ""
	''' <summary>
	''' Each list region below keeps the same five parts: alias, table, base query, where and
	''' order-by text. In the routines shown, Query is the SELECT text that gets " WHERE person_id="
	''' appended and is passed to CreateGridRow, Table is the target of Common.DeleteDataRow, and
	''' Alias is the last argument to CreateGridRow.
	''' </summary>
	Dim CurrentEmployerTable As String = ""
	Dim CurrentEmployerQuery As String = ""
	Dim CurrentEmployerWhere As String = ""
	Dim CurrentEmployerOrderBy As String = ""

#End Region

#Region "Additional earnings List"

	'SA popisom
	Dim CurrentAdEarningsAlias As String = ""
	Dim CurrentAdEarningsTable As String = ""
	Dim CurrentAdEarningsQuery As String = ""
	Dim CurrentAdEarningsWhere As String = ""
	Dim CurrentAdEarningsOrderBy As String = ""

#End Region

#Region "Real Estate List"

	'SA popisom
	Dim CurrentRealEstateAlias As String = ""
	Dim CurrentRealEstateTable As String = ""
	Dim CurrentRealEstateQuery As String = ""
	Dim CurrentRealEstateWhere As String = ""
	Dim CurrentRealEstateOrderBy As String = ""

#End Region

#Region "Movable Property List"

	'SA popisom
	Dim CurrentMovablePropertyAlias As String = ""
	Dim CurrentMovablePropertyTable As String = ""
	Dim CurrentMovablePropertyQuery As String = ""
	Dim CurrentMovablePropertyWhere As String = ""
	Dim CurrentMovablePropertyOrderBy As String = ""

#End Region

#Region "Leadership List"

	'SA popisom
	Dim CurrentLeadershipAlias As String = ""
	Dim CurrentLeadershipTable As String = ""
	Dim CurrentLeadershipQuery As String = ""
	Dim CurrentLeadershipWhere As String = ""
	Dim CurrentLeadershipOrderBy As String = ""

#End Region

#Region "Account List"

	'SA popisom
	Dim CurrentAccountAlias As String = ""
	Dim CurrentAccountTable As String = ""
	Dim CurrentAccountQuery As String = ""
	Dim CurrentAccountWhere As String = ""
	Dim CurrentAccountOrderBy As String = ""

#End Region

#Region "Assets List"

	'SA popisom
	Dim CurrentAssetsAlias As String = ""
	''' <summary>
	''' The Assets parts are read by AssetsList, AssetsNew, AssetsEdit and AssetsDelete.
	''' CurrentAssetsQuery must end where a WHERE clause can be appended directly, because
	''' AssetsList adds one without checking.
	''' </summary>
	Dim CurrentAssetsTable As String = ""
	Dim CurrentAssetsQuery As String = ""
	Dim CurrentAssetsWhere As String = ""
	Dim CurrentAssetsOrderBy As String = ""

#End Region

#Region "Data List"

	'SA popisom
	Dim CurrentDataAlias As String = ""
	Dim CurrentDataTable As String = ""
	Dim CurrentDataQuery As String = ""
	Dim CurrentDataWhere As String = ""
	Dim CurrentDataOrderBy As String = ""

#End Region


#End Region

#Region "Properties"

	Private _ShowModal As Boolean = False

	Private _DataCheckRequested As Boolean = False

	Private _ShowCaseList As Boolean = True

	Private _ShowCommunicationList As Boolean = True


#End Region

#Region "Constructor"

	Public Sub New()

		InitializeComponent()

		' The SQL definitions and default lists are built only when DesignMode is False, so the
		' designer does not run that setup.
		If Not DesignMode Then
			FillSQLDefinition()
			FillDefaultLists()
		End If

	End Sub

#End Region

#Region "Documents"

#Region "Assets"

	Private Sub AssetsList()
		' An unsaved person has an empty TM.PrimaryKeyValue, and this produces "person_id=NULL".
		' In SQL that comparison matches no row, so the grid comes up empty instead of failing.
		' With a key of 42 the text becomes CurrentAssetsQuery + " WHERE person_id=42".
		Dim sSQL As String = CurrentAssetsQuery + " WHERE person_id=" & IIf(TM.PrimaryKeyValue = "", "NULL", TM.PrimaryKeyValue)

		' The whole DataSource is replaced, so any selection or focus in AssetsView is lost on
		' reload.
		AssetsGrid.DataSource = Common.GetDataTable(sSQL)
	End Sub

	Private Sub AssetsNew()

		Dim iRowID As Long?

		Try

			iRowID = Nothing

			' The detail form opens with no id, meaning a new record. The array seeds person_id
			' with the current key so the new asset belongs to this person. An id comes back only
			' when EditRecord yields a value; a Nothing result leaves the grid unchanged.
			iRowID = EditRecord(New frmDocumentAssets, Nothing, ParentForm, {"person_id", TM.PrimaryKeyValue})

			If iRowID.HasValue Then
				' INSERT mode with no existing DataRow adds the new record to the grid instead of
				' reloading the whole list.
				CreateGridRow(AssetsGrid, Nothing, CurrentAssetsQuery, iRowID, eActionMode.INSERT, CurrentAssetsAlias)
				' The selection is cleared first so earlier selected rows do not stay highlighted
				' next to the newly focused row.
				AssetsView.ClearSelection()
				Dim iRowIndex As Integer = GetGridViewRowIndex(AssetsView, iRowID, "id")
				AssetsView.FocusedRowHandle = iRowIndex
				AssetsView.Focus()

				' The person's summary texts come from vwPerson, so they are re-read after every
				' change to a list.
				DocumentInfo()

			End If

		Catch ex As Exception
			Errors.Message(ex, True)
		End Try

	End Sub


	Private Sub AssetsEdit()

		Try

			' With no selected row there is nothing to edit. This also makes Enter and
			' double-click do nothing on an empty grid.
			If AssetsView.SelectedRowsCount <= 0 Then
				Return
			End If


			' Only the first selected row is edited, even when several rows are selected.
			Dim dr As DataRow = AssetsView.GetDataRow(AssetsView.GetSelectedRows(0))


			Dim iRowID As Long? = dr.Item("id")

			' An existing id is passed and no parent or seed values are given, because the record
			' already carries its person_id.
			iRowID = EditRecord(New frmDocumentAssets, iRowID, Nothing)

			If iRowID.HasValue Then

				' The existing DataRow and UPDATE mode are handed to CreateGridRow. The row is
				' then repainted and reselected using the same first-selected handle.
				CreateGridRow(AssetsGrid, dr, CurrentAssetsQuery, iRowID, eActionMode.UPDATE, CurrentAssetsAlias)
				AssetsView.RefreshRow(AssetsView.GetSelectedRows(0))

				AssetsView.SelectRow(AssetsView.GetSelectedRows(0))

				DocumentInfo()

			End If

		Catch ex As Exception
			Errors.Message(ex, True)
		End Try

	End Sub

	Private Sub AssetsDelete()

		Dim iRowIndex As Integer

		Try

			If AssetsView.SelectedRowsCount <= 0 Then
				Return
			End If


			' Deletion needs an explicit Yes. Any other answer leaves all rows untouched.
			If MsgBox("OBRISATI OZNAČENE IMOVINE?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then
				Return
			End If


			' The ids are collected before anything is removed, because deleting rows changes the
			' grid's selection while the loop runs.
			Dim arRowList As String() = GetGridViewListArray(AssetsView, "id", True)

			' Loop over all selected row

			iRowIndex = 0

			Dim iRowID As Integer = 0
			For Each sID As String In arRowList

				' CInt throws for an id outside the Integer range. The Catch below reports that,
				' and it stops the loop at that row.
				iRowID = CInt(sID)

				' The row handle is looked up again for every id rather than once at the start,
				' because removing a row shifts the handles of the rows after it.
				iRowIndex = GetGridViewRowIndex(AssetsView, iRowID, "id")
				' The log entry is written before the delete, so it is recorded even if the delete
				' below affects no row.
				CreateEventLog(DataObjectType.PersonAssets, eActionMode.DELETE, iRowID, TM.PrimaryKeyValue, "person")

				' If the database reports zero rows deleted, the loop stops at once. That row
				' stays in the grid, and the remaining selected ids are not processed.
				If Common.DeleteDataRow(CurrentAssetsTable, iRowID.ToString, "") <= 0 Then
					Return
				End If
				AssetsView.DeleteRow(iRowIndex)

				' The summary is refreshed after each single deletion, so a multi-row delete
				' re-reads vwPerson once per row.
				DocumentInfo()

			Next


		Catch ex As Exception
			Errors.Message(ex, True)
		End Try

	End Sub

	Private Sub menu_Assets_new_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles menu_Assets_new.ItemClick
		AssetsNew()
	End Sub

	Private Sub menu_Assets_edit_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles menu_Assets_edit.ItemClick
		AssetsEdit()
	End Sub

	Private Sub menu_Assets_delete_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles menu_Assets_delete.ItemClick
		AssetsDelete()
	End Sub

	Private Sub AssetsView_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles AssetsView.KeyDown
		' The two checks are independent, but one key press can match only one of them. Enter
		' edits the first selected row and Delete removes all selected rows after confirmation.
		If e.KeyCode = Keys.Enter Then AssetsEdit()
		If e.KeyCode = Keys.Delete Then AssetsDelete()
	End Sub

	Private Sub AssetsView_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles AssetsView.MouseDown
		' Only a left double-click opens the editor. Single clicks and other buttons keep the
		' grid's normal selection behaviour.
		If e.Button = Windows.Forms.MouseButtons.Left AndAlso e.Clicks = 2 Then AssetsEdit()
	End Sub

	Private Sub pb_info_Assets_add_Click(sender As Object, e As EventArgs) Handles pb_info_assets_add.Click
		AssetsNew()
	End Sub

#End Region

#Region "Account"

	Private Sub AccountList()
		' This is built the same way as AssetsList. An empty key becomes "person_id=NULL", and the
		' account grid is then empty.
		Dim sSQL As String = CurrentAccountQuery + " WHERE person_id=" & IIf(TM.PrimaryKeyValue = "", "NULL", TM.PrimaryKeyValue)

		AccountGrid.DataSource = Common.GetDataTable(sSQL)
	End Sub

	Private Sub AccountNew()

		Dim iRowID As Long?

		Try

			iRowID = Nothing

			' A new account is seeded with the current person_id. The grid is updated only when
			' EditRecord returns an id.
			iRowID = EditRecord(New frmDocumentAccount, Nothing, ParentForm, {"person_id", TM.PrimaryKeyValue})

			If iRowID.HasValue Then
				CreateGridRow(AccountGrid, Nothing, CurrentAccountQuery, iRowID, eActionMode.INSERT, CurrentAccountAlias)
				AccountView.ClearSelection()
				Dim iRowIndex As Integer = GetGridViewRowIndex(AccountView, iRowID, "id")
				AccountView.FocusedRowHandle = iRowIndex
				AccountView.Focus()

				DocumentInfo()

			End If

		Catch ex As Exception
			Errors.Message(ex, True)
		End Try

	End Sub


	Private Sub AccountEdit()

		Try

			If AccountView.SelectedRowsCount <= 0 Then
				Return
			End If

			Dim dr As DataRow = AccountView.GetDataRow(AccountView.GetSelectedRows(0))

			Dim iRowID As Long? = dr.Item("id")

			' Unlike the other lists, opening an account is logged with OPEN before the form is
			' shown. The entry is written whether the edit is later saved or cancelled.
			' iRowID.Value is safe to read here because it was just filled from the row's id.
			CreateEventLog(DataObjectType.PersonAccount, eActionMode.OPEN, iRowID.Value, TM.PrimaryKeyValue, "person")
			iRowID = EditRecord(New frmDocumentAccount, iRowID, Nothing)

			If iRowID.HasValue Then
				CreateGridRow(AccountGrid, dr, CurrentAccountQuery, iRowID, eActionMode.UPDATE, CurrentAccountAlias)
				AccountView.RefreshRow(AccountView.GetSelectedRows(0))

				AccountView.SelectRow(AccountView.GetSelectedRows(0))
				DocumentInfo()
			End If
		Catch ex As Exception
			Errors.Message(ex, True)
		End Try

	End Sub

	Private Sub AccountDelete()

		Dim iRowIndex As Integer

		Try

			If AccountView.SelectedRowsCount <= 0 Then
				Return
			End If


			If MsgBox("OBRISATI OZNAČENE RAČUNE?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then
				Return
			End If


			Dim arRowList As String() = GetGridViewListArray(AccountView, "id", True)

			' Loop over all selected row

			iRowIndex = 0

			Dim iRowID As Integer = 0
			For Each sID As String In arRowList

				iRowID = CInt(sID)

				iRowIndex = GetGridViewRowIndex(AccountView, iRowID, "id")
				CreateEventLog(DataObjectType.PersonAccount, eActionMode.DELETE, iRowID, TM.PrimaryKeyValue, "person")

				' As with assets, a delete that affects no row ends the loop and leaves the rest
				' of the selection in place.
				If Common.DeleteDataRow(CurrentAccountTable, iRowID.ToString, "") <= 0 Then
					Return
				End If
				AccountView.DeleteRow(iRowIndex)

				DocumentInfo()
			Next


		Catch ex As Exception
			Errors.Message(ex, True)
		End Try

	End Sub

	Private Sub menu_Account_new_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles menu_Account_new.ItemClick
		AccountNew()
	End Sub

	Private Sub menu_Account_edit_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles menu_Account_edit.ItemClick
		AccountEdit()
	End Sub

	Private Sub menu_Account_delete_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles menu_Account_delete.ItemClick
		AccountDelete()
	End Sub

	Private Sub AccountView_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles AccountView.KeyDown
		If e.KeyCode = Keys.Enter Then AccountEdit()
		If e.KeyCode = Keys.Delete Then AccountDelete()
	End Sub

	Private Sub AccountView_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles AccountView.MouseDown
		If e.Button = Windows.Forms.MouseButtons.Left AndAlso e.Clicks = 2 Then AccountEdit()
	End Sub

	Private Sub pb_info_Account_add_Click(sender As Object, e As EventArgs) Handles pb_info_account_add.Click
		AccountNew()
	End Sub

#End Region

#Region "Leadership"

	Private Sub LeadershipList()
		' Leadership rows are loaded with the same person_id filter. An unsaved person gives an
		' empty grid.
		Dim sSQL As String = CurrentLeadershipQuery + " WHERE person_id=" & IIf(TM.PrimaryKeyValue = "", "NULL", TM.PrimaryKeyValue)

		LeadershipGrid.DataSource = Common.GetDataTable(sSQL)
	End Sub

	Private Sub LeadershipNew()

		Dim iRowID As Long?

		Try

			iRowID = Nothing

			' A new leadership record is seeded with person_id and added to the grid only when an
			' id comes back.
			iRowID = EditRecord(New frmDocumentLeadership, Nothing, ParentForm, {"person_id", TM.PrimaryKeyValue})

			If iRowID.HasValue Then
				CreateGridRow(LeadershipGrid, Nothing, CurrentLeadershipQuery, iRowID, eActionMode.INSERT, CurrentLeadershipAlias)
				LeadershipView.ClearSelection()
				Dim iRowIndex As Integer = GetGridViewRowIndex(LeadershipView, iRowID, "id")
				LeadershipView.FocusedRowHandle = iRowIndex
				LeadershipView.Focus()

				DocumentInfo()

			End If

		Catch ex As Exception
			Errors.Message(ex, True)
		End Try

	End Sub


	Private Sub LeadershipEdit()

		Try

			If LeadershipView.SelectedRowsCount <= 0 Then
				Return
			End If


			Dim dr As DataRow = LeadershipView.GetDataRow(LeadershipView.GetSelectedRows(0))


			Dim iRowID As Long? = dr.Item("id")

			' The first selected leadership row is edited, with no parent form and no seed values.
			iRowID = EditRecord(New frmDocumentLeadership, iRowID, Nothing)

			If iRowID.HasValue Then

				CreateGridRow(LeadershipGrid, dr, CurrentLeadershipQuery, iRowID, eActionMode.UPDATE, CurrentLeadershipAlias)
				LeadershipView.RefreshRow(LeadershipView.GetSelectedRows(0))

				LeadershipView.SelectRow(LeadershipView.GetSelectedRows(0))

				DocumentInfo()

			End If

		Catch ex As Exception
			Errors.Message(ex, True)
		End Try

	End Sub

	Private Sub LeadershipDelete()

		Dim iRowIndex As Integer

		Try

			If LeadershipView.SelectedRowsCount <= 0 Then
				Return
			End If


			If MsgBox("OBRISATI OZNAČENA VOZILA?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then
				Return
			End If


			Dim arRowList As String() = GetGridViewListArray(LeadershipView, "id", True)

			' Loop over all selected row

			iRowIndex = 0

			Dim iRowID As Integer = 0
			For Each sID As String In arRowList

				iRowID = CInt(sID)

				iRowIndex = GetGridViewRowIndex(LeadershipView, iRowID, "id")
				CreateEventLog(DataObjectType.PersonLeadership, eActionMode.DELETE, iRowID, TM.PrimaryKeyValue, "person")

				' The Leadership table comes from CurrentLeadershipTable. A zero result stops the
				' loop without removing the grid row.
				If Common.DeleteDataRow(CurrentLeadershipTable, iRowID.ToString, "") <= 0 Then
					Return
				End If
				LeadershipView.DeleteRow(iRowIndex)

				DocumentInfo()

			Next


		Catch ex As Exception
			Errors.Message(ex, True)
		End Try

	End Sub

	Private Sub menu_Leadership_new_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles menu_Leadership_new.ItemClick
		LeadershipNew()
	End Sub

	Private Sub menu_Leadership_edit_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles menu_Leadership_edit.ItemClick
		LeadershipEdit()
	End Sub

	Private Sub menu_Leadership_delete_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles menu_Leadership_delete.ItemClick
		LeadershipDelete()
	End Sub

	Private Sub LeadershipView_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles LeadershipView.KeyDown
		If e.KeyCode = Keys.Enter Then LeadershipEdit()
		If e.KeyCode = Keys.Delete Then LeadershipDelete()
	End Sub

	Private Sub LeadershipView_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles LeadershipView.MouseDown
		If e.Button = Windows.Forms.MouseButtons.Left AndAlso e.Clicks = 2 Then LeadershipEdit()
	End Sub

	Private Sub pb_info_Leadership_add_Click(sender As Object, e As EventArgs) Handles pb_info_leadership_add.Click
		LeadershipNew()
	End Sub

#End Region

#Region "Data"

	Private Sub DataList()
		' Data rows use the same query pattern. The base query must accept an appended WHERE
		' clause.
		Dim sSQL As String = CurrentDataQuery + " WHERE person_id=" & IIf(TM.PrimaryKeyValue = "", "NULL", TM.PrimaryKeyValue)

		DataGrid.DataSource = Common.GetDataTable(sSQL)
	End Sub

	Private Sub DataNew()

		Dim iRowID As Long?

		Try

			iRowID = Nothing

			' A new data record is linked to this person through the seeded person_id pair.
			iRowID = EditRecord(New frmDocumentData, Nothing, ParentForm, {"person_id", TM.PrimaryKeyValue})

			If iRowID.HasValue Then
				CreateGridRow(DataGrid, Nothing, CurrentDataQuery, iRowID, eActionMode.INSERT, CurrentDataAlias)
				DataView.ClearSelection()
				Dim iRowIndex As Integer = GetGridViewRowIndex(DataView, iRowID, "id")
				DataView.FocusedRowHandle = iRowIndex
				DataView.Focus()

				DocumentInfo()

			End If

		Catch ex As Exception
			Errors.Message(ex, True)
		End Try

	End Sub

	Private Sub DataEdit()

		Try

			If DataView.SelectedRowsCount <= 0 Then
				Return
			End If


			Dim dr As DataRow = DataView.GetDataRow(DataView.GetSelectedRows(0))

			Dim iRowID As Long? = dr.Item("id")

			' If EditRecord returns Nothing, the grid row and the summary are left as they were.
			iRowID = EditRecord(New frmDocumentData, iRowID, Nothing)

			If iRowID.HasValue Then

				CreateGridRow(DataGrid, dr, CurrentDataQuery, iRowID, eActionMode.UPDATE, CurrentDataAlias)
				DataView.RefreshRow(DataView.GetSelectedRows(0))

				DataView.SelectRow(DataView.GetSelectedRows(0))

				DocumentInfo()

			End If

		Catch ex As Exception
			Errors.Message(ex, True)
		End Try

	End Sub

	Private Sub DataDelete()

		Dim iRowIndex As Integer

		Try

			If DataView.SelectedRowsCount <= 0 Then
				Return
			End If


			If MsgBox("OBRISATI OZNAČENE PODATKE?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then
				Return
			End If


			Dim arRowList As String() = GetGridViewListArray(DataView, "id", True)

			' Loop over all selected row

			iRowIndex = 0

			Dim iRowID As Integer = 0
			For Each sID As String In arRowList

				iRowID = CInt(sID)

				iRowIndex = GetGridViewRowIndex(DataView, iRowID, "id")
				CreateEventLog(DataObjectType.PersonData, eActionMode.DELETE, iRowID, TM.PrimaryKeyValue, "person")

				' Each id is logged as PersonData before its delete. A failed delete ends the loop
				' early.
				If Common.DeleteDataRow(CurrentDataTable, iRowID.ToString, "") <= 0 Then
					Return
				End If
				DataView.DeleteRow(iRowIndex)

				DocumentInfo()

			Next


		Catch ex As Exception
			Errors.Message(ex, True)
		End Try

	End Sub

	Private Sub menu_Data_new_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles menu_Data_new.ItemClick
		DataNew()
	End Sub

	Private Sub menu_Data_edit_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles menu_Data_edit.ItemClick
		DataEdit()
	End Sub

	Private Sub menu_Data_delete_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles menu_Data_delete.ItemClick
		DataDelete()
	End Sub

	Private Sub DataView_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataView.KeyDown
		If e.KeyCode = Keys.Enter Then DataEdit()
		If e.KeyCode = Keys.Delete Then DataDelete()
	End Sub

	Private Sub DataView_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles DataView.MouseDown
		If e.Button = Windows.Forms.MouseButtons.Left AndAlso e.Clicks = 2 Then DataEdit()
	End Sub

	Private Sub pb_info_Data_add_Click(sender As Object, e As EventArgs) Handles pb_info_data_add.Click
		DataNew()
	End Sub

#End Region


#Region "Document info"

	''' <summary>
	''' Re-reads the person's row from vwPerson and copies each preview column into its matching
	''' label. The four list routines call this after every insert, update and delete so the summary
	''' reflects the database.
	''' </summary>
	Private Sub DocumentInfo()

		' An unsaved person has no key, so the labels keep their current text.
		If TM.PrimaryKeyValue <> "" Then

			' With a key of 42 this reads "SELECT * FROM vwPerson WHERE id=42". Only the first
			' matching row returned by Common.GetDataRow is used.
			Dim sSQL As String = "SELECT * FROM vwPerson WHERE id=" & TM.PrimaryKeyValue

			Dim rPerson As DataRow = Common.GetDataRow(sSQL)
			' If the person cannot be found, the method returns and the labels keep their earlier
			' values rather than being cleared.
			If rPerson Is Nothing Then
				Return
			End If

			' DocumentInfo

			InfoAdEarnings.Text = DBNullStr(rPerson.Item("additional_earnings_preview"))
			' Each preview column is passed through DBNullStr before it is assigned, so a database
			' null is never written straight into a label.
			InfoRealEstate.Text = DBNullStr(rPerson.Item("real_estate_preview"))
			InfoMovableProperty.Text = DBNullStr(rPerson.Item("movable_property_preview"))
			InfoLeadership.Text = DBNullStr(rPerson.Item("leadership_preview"))
			InfoAssets.Text = DBNullStr(rPerson.Item("assets_preview"))
			InfoAccount.Text = DBNullStr(rPerson.Item("account_preview"))
			InfoPhone.Text = DBNullStr(rPerson.Item("phone_preview"))
			InfoCellPhone.Text = DBNullStr(rPerson.Item("cell_phone_preview"))
			InfoEmail.Text = DBNullStr(rPerson.Item("email_preview"))
			InfoEmployer.Text = DBNullStr(rPerson.Item("employer_preview"))

		End If


	End Sub
#End Region

#End Region

End Class
