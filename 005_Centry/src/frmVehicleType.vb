' Requires a name, saves the vehicle type through the form's transaction manager, logs the save as
' an insert or update, and closes the dialog with OK on success.
Imports ObdaBex.Database
Imports ObdaBex.Functions
Public Class frmVehicleType
    Private Sub pb_spremi_Click(sender As Object, e As EventArgs) Handles pb_spremi.Click

        If Naziv.Text = "" Then
            MsgBox("Upišite naziv")
            Naziv.Focus()
            Exit Sub
        End If

        Dim ACT As eActionMode

        ' The mode is chosen before saving: an empty key means a new record.
        If TM.PrimaryKeyValue <> "" Then
            ACT = eActionMode.UPDATE
        Else
            ACT = eActionMode.INSERT
        End If

        ' A negative result counts as failure, so nothing is logged and the dialog stays open.
        If TM.Command(TransactionManager.CommandType.Save) >= 0 Then
            CreateEventLog(DataObjectType.VehicleType, ACT, CLng(TM.PrimaryKeyValue), 0L, "")

            Me.DialogResult = Windows.Forms.DialogResult.OK
        End If
    End Sub

    Private Sub TM_TM_Pre_Bind(source As Object, e As TransactionManager.DataSetEventArgs) Handles TM.TM_Pre_Bind

    End Sub
End Class
