' Edits a user status record through TM. The save button checks the name, notes whether the save
' is an insert or an update, saves, logs the event and closes the form with OK. The colour is
' stored by separate SQL, written after each save and read back before binding.
Imports ObdaBex.Database

Public Class frmUserStatus

    Private Sub pb_spremi_Click(sender As Object, e As EventArgs) Handles pb_spremi.Click
        Dim IzvrsenaIzmena As eActionMode

        If Naziv.Text = "" Then
            MsgBox("Upišite naziv statusa.")
            Naziv.Focus()
            Exit Sub
        End If

        ' A non-empty key means an existing record, so the action is logged as an update.
        If TM.PrimaryKeyValue <> "" Then
            IzvrsenaIzmena = eActionMode.UPDATE
        Else
            IzvrsenaIzmena = eActionMode.INSERT
        End If

        ' Any result of zero or more counts as success.
        If TM.Command(TransactionManager.CommandType.Save) >= 0 Then
            CreateEventLog(DataObjectType.UserStatus, IzvrsenaIzmena, CLng(TM.PrimaryKeyValue), 0, "")

            DialogResult = Windows.Forms.DialogResult.OK
        End If
    End Sub

    Private Sub TM_TM_Post_Save(source As Object, e As TransactionManager.DataSetEventArgs) Handles TM.TM_Post_Save
        Dim ID As String = TM.PrimaryKeyValue

        ' Red (ARGB FFFF0000) is stored as "FFFF0000".
        Dim sSQLboja As String = "UPDATE UserStatus SET color = '" + String.Format("{0:X}", colorStatus.Color.ToArgb()) + "' where id = " + ID
        Common.ExecuteSQL(sSQLboja)
    End Sub

    Private Sub TM_TM_Pre_Bind(source As Object, e As TransactionManager.DataSetEventArgs) Handles TM.TM_Pre_Bind
        Dim ID As String = TM.PrimaryKeyValue
        Dim sSQLboja As String = "select color from UserStatus where id = " & ObdaBex.Functions.Functions.DBNullLong(ID)
        Dim sBoja As String = ObdaBex.Functions.Functions.DBNullStr(Common.GetSingleValue(sSQLboja))

        ' With no stored colour, the picker keeps its current value.
        If sBoja <> "" Then
            Dim col As Color = ColorTranslator.FromHtml("#" + sBoja)
            colorStatus.Color = col
        End If

    End Sub
End Class
