' Edits one tariff calculation head record and its body rows, each a value range with an amount.
' The TM transaction manager binds and saves the header fields, while the body rows sit in the
' in-memory dtItems table shown in gcItems. Adding, editing and deleting rows only change that
' table, through the frmTariffCalculationBody dialog. Save checks the header, saves it through TM
' so a key exists, then fills that key and the logged user into the body rows and writes the
' table. After a bind with an existing key, the rows are reloaded from the database.
Imports ObdaBex.Database
Imports ObdaBex.Database.Types
Imports ObdaBex.Workspace
Imports DevExpress.XtraEditors
Imports ObdaBex.Functions
Imports System.Data.SqlClient
Imports DevExpress.Data
Imports DevExpress.XtraGrid.Columns

Public Class frmTariffCalculationHead

#Region "Variables"

	''' <summary>
	''' Stays Nothing for a new head until the first row is added, and Save writes no body rows
	''' while it is Nothing.
	''' </summary>
	Private dtItems As DataTable = Nothing

#End Region

#Region "Subs and Functions"

	Private Sub LoadItems()
		Dim query As String = "SELECT id, user_id, tariff_calculation_head_id, value_from, value_to, amount FROM Tariff_calculation_body WHERE tariff_calculation_head_id = @tariff_calculation_head_id"
		Dim params As DatabaseLayerParameter() = Nothing
		' Called only from the post-bind handler when the key is non-empty, so CInt has a value to
		' convert.
		Dim headID As Integer = CInt(TM.PrimaryKeyValue)
		AddDabaseLayerParameter(params, "tariff_calculation_head_id", DatabaseLayerDBType.NUMBER, headID)
		dtItems = Common.GetDataTable(query, params)
		gcItems.DataSource = dtItems
	End Sub

	''' <summary>
	''' Uses the same columns as the LoadItems query, so Save handles new and loaded tables alike;
	''' id, user_id and the head key stay DBNull on new rows until Save.
	''' </summary>
	Private Sub InitializeItemsDataTable()
		dtItems = New DataTable
		dtItems.Columns.Add("id", GetType(Long))
		dtItems.Columns.Add("user_id", GetType(Long))
		dtItems.Columns.Add("tariff_calculation_head_id", GetType(Long))
		dtItems.Columns.Add("value_from", GetType(Decimal))
		dtItems.Columns.Add("value_to", GetType(Decimal))
		dtItems.Columns.Add("amount", GetType(Decimal))
	End Sub

	Private Sub ItemAdd()
		Try
			Dim dlg As New frmTariffCalculationBody()
			If dlg.ShowDialog = Windows.Forms.DialogResult.OK Then
				If dtItems Is Nothing Then
					InitializeItemsDataTable()
				End If
				Dim dr As DataRow = dtItems.NewRow
				dr("value_from") = dlg.ValueFrom.EditValue
				dr("value_to") = dlg.ValueTo.EditValue
				dr("amount") = dlg.Amount.EditValue
				' The row enters in the Added state, and nothing reaches the database until Save.
				dtItems.Rows.Add(dr)
				gcItems.DataSource = dtItems
			End If
		Catch ex As Exception
			Errors.Message(ex, True)
		End Try
	End Sub

	Private Sub ItemEdit()
		Try
			If gvItems.SelectedRowsCount <= 0 Then Exit Sub
			' Only the first selected row is edited; it is changed in place and becomes Modified.
			Dim dr As DataRow = gvItems.GetDataRow(gvItems.GetSelectedRows()(0))
			Dim selectIndex As Integer = gvItems.GetSelectedRows()(0)
			Dim valueFrom As Decimal = DBNullDec(dr("value_from"))
			Dim valueTo As Decimal = DBNullDec(dr("value_to"))
			Dim amount As Decimal = DBNullDec(dr("amount"))
			Dim dlg As New frmTariffCalculationBody()
			dlg.ValueFrom.EditValue = valueFrom
			dlg.ValueTo.EditValue = valueTo
			dlg.Amount.EditValue = amount
			If dlg.ShowDialog = Windows.Forms.DialogResult.OK Then
				dr("value_from") = dlg.ValueFrom.EditValue
				dr("value_to") = dlg.ValueTo.EditValue
				dr("amount") = dlg.Amount.EditValue
				gcItems.DataSource = dtItems
				' Rebinding the data source can move the focus, so the edited row is focused and
				' selected again.
				gvItems.FocusedRowHandle = selectIndex
				gvItems.SelectRow(selectIndex)
			End If
		Catch ex As Exception
			Errors.Message(ex, True)
		End Try
	End Sub

	Private Sub ItemDelete()
		Try
			If gvItems.SelectedRowsCount <= 0 Then Exit Sub
			If MsgBox("OBRISATI OZNAČENE STAVKE?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub
			Dim selection As New List(Of Integer)(gvItems.GetSelectedRows())
			' Rows are deleted from the highest handle down, so handles still to be processed do
			' not shift as rows leave the view.
			selection = selection.OrderByDescending(Function(r) r).ToList()
			For Each rowIndex As Integer In selection
				' A loaded row is only marked Deleted, so the later update can remove it; a row
				' added since loading is dropped at once.
				gvItems.GetDataRow(rowIndex).Delete()
			Next
			gcItems.DataSource = dtItems
		Catch ex As Exception
			Errors.Message(ex, True)
		End Try
	End Sub

	Private Sub Save()
		Try
			If tariffCalculationType.ID Is Nothing Then
				ShowMessage("Odredite vrstu tablice.", "")
				tariffCalculationType.Focus()
				Exit Sub
			End If
			' An empty editor gives the default Date, which is treated as no start date.
			If DBNullDate(StartDate.EditValue) = Nothing Then
				ShowMessage("Odredite datum od kojeg vrijedi tablica.", "")
				StartDate.Focus()
				Exit Sub
			End If
			If String.IsNullOrWhiteSpace(txtName.Text) Then
				ShowMessage("Odredite naziv tablice.", "")
				txtName.Focus()
				Exit Sub
			End If
			' The mode is chosen before saving because an insert fills PrimaryKeyValue with the
			' new key.
			Dim mode As eActionMode
			If TM.PrimaryKeyValue <> "" Then
				mode = eActionMode.UPDATE
			Else
				mode = eActionMode.INSERT
			End If
			' A negative result leaves the dialog open and skips the body writes and the log
			' entry.
			If TM.Command(TransactionManager.CommandType.Save) < 0 Then Exit Sub
			If Not dtItems Is Nothing Then
				Dim headID As Integer = CInt(TM.PrimaryKeyValue)
				If headID > 0 Then
					FillDataColumnWithValue(dtItems, "tariff_calculation_head_id", headID)
					FillDataColumnWithValue(dtItems, "user_id", LoggedUserID)
					Common.UpdateDataTable("Tariff_calculation_body", dtItems, "id", Nothing, Nothing, False, DatabaseLayerDBType.NUMBER)
				End If
			End If
			CreateEventLog(mdlEnumerators.DataObjectType.TariffCalculationHead, mode, CLng(TM.PrimaryKeyValue), 0L, "")
			DialogResult = Windows.Forms.DialogResult.OK
		Catch ex As Exception
			Errors.Message(ex, True)
		End Try
	End Sub

#End Region

#Region "Events"

	Private Sub pb_item_add_Click(sender As Object, e As EventArgs) Handles pb_item_add.Click
		ItemAdd()
	End Sub

	Private Sub pb_item_edit_Click(sender As Object, e As EventArgs) Handles pb_item_edit.Click
		ItemEdit()
	End Sub

	Private Sub pb_item_delete_Click(sender As Object, e As EventArgs) Handles pb_item_delete.Click
		ItemDelete()
	End Sub

	Private Sub pb_save_Click(sender As Object, e As EventArgs) Handles pb_save.Click
		Save()
	End Sub

	Private Sub gcItems_ProcessGridKey(sender As Object, e As KeyEventArgs) Handles gcItems.ProcessGridKey
		If e.KeyData = Keys.Delete Then
			ItemDelete()
			' Marking the key handled keeps the grid from also acting on Delete.
			e.Handled = True
		End If
	End Sub

	Private Sub gcItems_DoubleClick(sender As Object, e As EventArgs) Handles gcItems.DoubleClick
		Dim pt As Point = gvItems.GridControl.PointToClient(MousePosition)
		Dim info As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo = gvItems.CalcHitInfo(pt)
		' Only double-clicks on a row open the editor, not clicks on headers or empty space.
		If info.InRow OrElse info.InRowCell Then
			ItemEdit()
		End If
	End Sub

	Private Sub TM_TM_Pre_Bind(source As Object, e As TransactionManager.DataSetEventArgs) Handles TM.TM_Pre_Bind
		If TM.PrimaryKeyValue = "" Then
			' A new head gets the logged user as its default user.
			TM.SettmDefaultValue(UserId, CStr(LoggedUserID))
		End If
	End Sub

	Private Sub TM_TM_Post_Bind(source As Object, e As TransactionManager.DataSetEventArgs) Handles TM.TM_Post_Bind
		If TM.PrimaryKeyValue <> "" Then
			LoadItems()
		Else
			' A new head starts out as active.
			check_active.EditValue = True
		End If
	End Sub

#End Region

End Class
