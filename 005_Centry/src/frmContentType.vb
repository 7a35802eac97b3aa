' Edits one content type record together with a grid of its field definitions. On load, the type
' list gets its four names and the Content_type_field rows for the current PrimaryKeyValue are
' queried into dtFields, which is bound to the grid. Grid handlers keep each row consistent: a new
' row gets a position, changing the type resets length and decimals, and the length and decimals
' cells are editable only for TEXT and NUMBER. Both save paths check name, code and fields, run
' the Save command, then put the resulting key into content_type_id and write dtFields back before
' logging. The UIupdating flag lets the CellValueChanged handler ignore values the code sets
' during load or new-row setup.
Imports ObdaBex.Database
Imports ObdaBex.Functions.Functions
Imports DevExpress.XtraGrid.Views.Grid

''' <summary>
''' Forma za tip dokumenta
''' </summary>
Public Class frmContentType

  ' Sadržaj tablice
  Private dtFields As System.Data.DataTable

  ' Oznaka da li se vrši ažuriranje sučelja
  Private UIupdating As Boolean

  ''' <summary>
  ''' Učitaj polja dokumenta
  ''' </summary>
  Private Sub LoadFields()
    Try

      ' PrimaryKeyValue is a string, so an empty value keeps id 0, and any other value is
      ' converted implicitly to Integer. A non-numeric value throws and ends in the Catch.
      Dim content_type_id As Integer = 0
      If TM.PrimaryKeyValue <> "" Then content_type_id = TM.PrimaryKeyValue

      Dim Query As String = "select " &
                            "ctf.id, " &
                            "ctf.field_name, " &
                            "ctf.field_type, " &
                            "ctf.field_index, " &
                            "ctf.field_decimals, " &
                            "ctf.field_length, " &
                            "ctf.field_position, " &
                            "ctf.content_type_id " &
                            "FROM Content_type_field ctf " &
                            "WHERE ctf.content_type_id = @content_type_id"

      Dim dblp As DatabaseLayerParameter() = Nothing
      ' The id is passed as the @content_type_id parameter of the query instead of being joined
      ' into the SQL text.
      AddDabaseLayerParameter(dblp, "content_type_id", Types.DatabaseLayerDBType.Number, content_type_id)

      ' Puni tablicu podacima
      dtFields = Common.GetDataTable(Query, dblp)
      ' Because the grid is bound to dtFields, rows added, edited or deleted in the grid change
      ' the same table that the save paths write back.
      gcFields.DataSource = dtFields

    Catch ex As Exception
      Errors.Message(ex, True)
    End Try
  End Sub

  ''' <summary>
  ''' Obriši odabrane stavke
  ''' </summary>
  Private Sub ItemDelete()
    Try
      ' With nothing selected, the user is not asked and nothing is deleted.
      If gvFields.SelectedRowsCount = 0 Then Exit Sub
      If MsgBox("OBRISATI OZNAČENA POLJA?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub

      ' Prikupi sva odabrana polja
      Dim rows As New List(Of DataRow)
      ' All rows are gathered before any is deleted, because deleting a row while walking the
      ' selected handles could shift the handles of the rows after it.
      For Each row As String In gvFields.GetSelectedRows
        rows.Add(gvFields.GetDataRow(row))
      Next

      ' Obriši sva odabrana polja
      For Each dr As DataRow In rows
        ' Delete only marks a row as Deleted in dtFields. The database sees the change only when a
        ' save writes the table back.
        If dr IsNot Nothing Then dr.Delete()
      Next
    Catch ex As Exception
      Errors.Message(ex, True)
    End Try
  End Sub

  ''' <summary>
  ''' Učitaj tipove vrijednosti obrasca
  ''' </summary>
  Private Sub LoadFieldTypes()
    Try
      ' These four strings are the values that the type handlers compare against after
      ' upper-casing.
      combo_field_type.Items.Add("TEXT")
      combo_field_type.Items.Add("NUMBER")
      combo_field_type.Items.Add("DATE")
      combo_field_type.Items.Add("BIT")
    Catch ex As Exception
      Errors.Message(ex, True)
    End Try
  End Sub

  ''' <summary>
  ''' Provjeri da li su sva polja ispravno popunjena i unikatna
  ''' </summary>
  ''' <param name="errorMessage">Poruka greške</param>
  ''' <returns>TRUE ako su polja ispravna</returns>
  Private Function FieldsValid(ByRef errorMessage As String) As Boolean
    ' A missing or empty field table counts as valid.
    If dtFields Is Nothing OrElse dtFields.Rows.Count = 0 Then Return True
    Dim checkStrings As New List(Of String)

    For Each row As DataRow In dtFields.Rows
      ' Rows marked Deleted are skipped, because reading their current values would throw.
      If row.RowState = DataRowState.Deleted Then Continue For

      ' Provjeri da li su sva polja ispravno popunjena
      If DBNullStr(row("field_name")) = "" OrElse DBNullStr(row("field_type")) = "" OrElse
         DBNullLong(row("field_index")) = 0 OrElse DBNullLong(row("field_position")) = 0 Then
        errorMessage = "Popunite sve potrebne parametre u tablici."
        Return False
      End If

      ' Provjeri da niz polja nije ponovljen
      If checkStrings.Contains(row("field_type").ToString() & row("field_index").ToString()) Then
        errorMessage = "Polja u tablici moraju biti unikatna."
        Return False
      End If

      ' Spremi za provjeru unikatnosti
      checkStrings.Add(row("field_type").ToString() & row("field_index").ToString())

    Next
    Return True
  End Function

  ''' <summary>
  ''' Spremi podatke
  ''' </summary>
  Private Sub Save()
    Try
      If String.IsNullOrWhiteSpace(txtName.Text) Then
        ShowMessage("Odredite naziv.", "")
        txtName.Focus() : Exit Sub
      End If

      If String.IsNullOrWhiteSpace(txtCode.Text) Then
        ShowMessage("Odredite oznaku.", "")
        txtCode.Focus() : Exit Sub
      End If

      Dim errorMessage As String = ""
      If Not FieldsValid(errorMessage) Then
        ShowMessage(errorMessage, "")
        Exit Sub
      End If

      ' The mode is chosen before the Save command runs, because afterwards the key is read again
      ' as the saved id.
      Dim actionMode As eActionMode
      If TM.PrimaryKeyValue <> "" Then
        actionMode = eActionMode.UPDATE
      Else
        actionMode = eActionMode.INSERT
      End If

      ' Spremi podatke kroz TM
      If TM.Command(TransactionManager.CommandType.Save) < 0 Then Exit Sub

      If dtFields IsNot Nothing Then
        Dim CT_id As Integer = TM.PrimaryKeyValue
        ' Field rows are written only when the key is positive. Every row then gets that id in
        ' content_type_id, which also covers rows added before the record had a key.
        If CT_id > 0 Then
          FillDataColumnWithValue(dtFields, "content_type_id", CT_id)
          ' Spremi promijenjene vrijednosti u bazu podataka
          Common.UpdateDataTable("content_type_field", dtFields, "id", Nothing, Nothing, False, Types.DatabaseLayerDBType.Number)
        End If
      End If

      ' Kreiraj log
      CreateEventLog(DataObjectType.ContentType, actionMode, TM.PrimaryKeyValue, 0, "")

      ' Postavi povratnu vrijednost OK forme
      Me.DialogResult = Windows.Forms.DialogResult.OK
    Catch ex As Exception
      Errors.Message(ex, True)
    End Try
  End Sub

  ''' <summary>
  ''' Snimi i nastavi
  ''' </summary>
  Private Sub SaveAndContinue()
    Try
      If String.IsNullOrWhiteSpace(txtName.Text) Then
        ShowMessage("Odredite naziv.", "")
        txtName.Focus() : Exit Sub
      End If

      If String.IsNullOrWhiteSpace(txtCode.Text) Then
        ShowMessage("Odredite oznaku.", "")
        txtCode.Focus() : Exit Sub
      End If

      Dim errorMessage As String = ""
      If Not FieldsValid(errorMessage) Then
        ShowMessage(errorMessage, "")
        Exit Sub
      End If

      Dim actionMode As eActionMode
      If TM.PrimaryKeyValue <> "" Then
        actionMode = eActionMode.UPDATE
      Else
        actionMode = eActionMode.INSERT
      End If

      ' Spremi podatke kroz TM
      If TM.Command(TransactionManager.CommandType.Save) < 0 Then Exit Sub

      If dtFields IsNot Nothing Then
        Dim CT_id As Integer = TM.PrimaryKeyValue
        If CT_id > 0 Then
          FillDataColumnWithValue(dtFields, "content_type_id", CT_id)
          ' Spremi promijenjene vrijednosti u bazu podataka
          Common.UpdateDataTable("content_type_field", dtFields, "id", Nothing, Nothing, False, Types.DatabaseLayerDBType.Number)
        End If
      End If

      ' Kreiraj log
      CreateEventLog(DataObjectType.ContentType, actionMode, TM.PrimaryKeyValue, 0, "")

      ' Obriši podatke u tablici za nastavak rada
      TM.Command(TransactionManager.CommandType.[New])
    Catch ex As Exception
      Errors.Message(ex, True)
    End Try
  End Sub

  ''' <summary>
  ''' Dodavanje stavke
  ''' </summary>
  Private Sub gvFields_InitNewRow(sender As Object, e As InitNewRowEventArgs) Handles gvFields.InitNewRow
    Try
      ' The flag is raised so that the CellValueChanged fired by SetRowCellValue below is ignored.
      UIupdating = True

      Dim gv As DevExpress.XtraGrid.Views.Grid.GridView = TryCast(sender, DevExpress.XtraGrid.Views.Grid.GridView)
      ' Postavi poziciju novog polja
      If IsDBNull(gv.GetRowCellValue(e.RowHandle, "field_position")) AndAlso dtFields IsNot Nothing Then
        ' An empty position becomes the table's row count plus one. With three rows in dtFields,
        ' the new row gets 4. Rows.Count also counts rows marked Deleted.
        gv.SetRowCellValue(e.RowHandle, "field_position", dtFields.Rows.Count + 1)
      End If

    Catch ex As Exception
      Errors.Message(ex, True)
    End Try
    ' The flag is cleared outside the Try, so it is reset even after a caught error.
    UIupdating = False
  End Sub

  ''' <summary>
  ''' Brisanje stavki tipkom Delete
  ''' </summary>
  Private Sub gcFields_ProcessGridKey(sender As Object, e As KeyEventArgs) Handles gcFields.ProcessGridKey
    ' Delete acts on rows only when no cell editor is open, so inside an editor the key still
    ' edits text. Handled stops the grid's own Delete handling.
    If e.KeyData = Windows.Forms.Keys.Delete AndAlso (gvFields.ActiveEditor Is Nothing) Then
      ItemDelete()
      e.Handled = True
    End If
  End Sub

  Private Sub gvFields_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles gvFields.CellValueChanged
    Try
      ' Skips changes made by the code itself during load or new-row setup.
      If UIupdating Then Exit Sub

      Dim rowHandle As Integer = e.RowHandle
      ' Commits the pending edit so that GetDataRow sees the new value.
      Me.gvFields.UpdateCurrentRow()

      ' Provjeri tip podatka
      If e.Column.FieldName = "field_type" Then
        Dim dr As DataRow = Me.gvFields.GetDataRow(rowHandle)
        ' TEXT sets length to 0 and clears decimals, NUMBER sets decimals to 0 and clears length,
        ' and DATE and BIT clear both. Any other text leaves the row unchanged.
        Select Case dr("field_type").ToString().ToUpper()
          Case "TEXT"
            dr("field_length") = 0
            dr("field_decimals") = DBNull.Value
          Case "DATE"
            dr("field_length") = DBNull.Value
            dr("field_decimals") = DBNull.Value
          Case "NUMBER"
            dr("field_length") = DBNull.Value
            dr("field_decimals") = 0
          Case "BIT"
            dr("field_length") = DBNull.Value
            dr("field_decimals") = DBNull.Value
        End Select
      End If

      ' Focus and selection are set back to the edited row.
      Me.gvFields.FocusedRowHandle = rowHandle
      Me.gvFields.SelectRow(rowHandle)
    Catch ex As Exception
      Errors.Message(ex, True)
    End Try


  End Sub

  Private Sub gvFields_ShowingEditor(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles gvFields.ShowingEditor
    Try

      Dim gv As GridView = TryCast(sender, GridView)
      Dim rowHandle As Integer = gv.FocusedRowHandle

      ' Dohvati dataRow
      Dim dr As DataRow = Me.gvFields.GetDataRow(rowHandle)


      ' This works together with the type reset above: only TEXT rows can edit length, and only
      ' NUMBER rows can edit decimals.
      If gv.FocusedColumn.FieldName = "field_length" AndAlso dr("field_type").ToString.ToUpper <> "TEXT" Then
        e.Cancel = True
      End If

      If gv.FocusedColumn.FieldName = "field_decimals" AndAlso dr("field_type").ToString.ToUpper <> "NUMBER" Then
        e.Cancel = True
      End If

    Catch ex As Exception
      Errors.Message(ex, True)
    End Try
  End Sub

#Region "Transaction Manager"

  Private Sub TM_TM_Pre_Bind(ByVal source As Object, ByVal e As TransactionManager.DataSetEventArgs) Handles TM.TM_Pre_Bind
    ' Novi unos
    If TM.PrimaryKeyValue = "" Then
      ' Postavi korisnika koji realizira dokument
      TM.SettmDefaultValue(UserId, LoggedUserID)
    End If
  End Sub

#End Region

  Private Sub frmContentType_Load(sender As Object, e As EventArgs) Handles Me.Load
    ' The flag stays raised while the lists load and while Active gets its default.
    UIupdating = True

    LoadFieldTypes()
    LoadFields()

    ' When there is no key, Active defaults to True.
    If TM.PrimaryKeyValue = "" Then
      Active.EditValue = True
    End If

    UIupdating = False
  End Sub

  Private Sub pb_save_Click(sender As Object, e As EventArgs) Handles pb_save.Click
    Save()
  End Sub

  Private Sub pb_save_and_continue_Click(sender As Object, e As EventArgs) Handles pb_save_and_continue.Click
    SaveAndContinue()
  End Sub
End Class
