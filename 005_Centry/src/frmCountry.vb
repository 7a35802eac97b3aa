' Validates the name, saves the country record, logs it as an insert or update, and closes the
' dialog with OK.
Imports ObdaBex.Database

Public Class frmCountry

    Private Sub pb_spremi_Click(sender As Object, e As EventArgs) Handles pb_spremi.Click
        If Not IsFieldValueValidWithMessage(Me.Naziv) Then Exit Sub

        Dim eActionM As eActionMode

        ' Chosen before saving, because an empty key means a new record.
        If TM.PrimaryKeyValue <> "" Then
            eActionM = eActionMode.UPDATE
        Else
            eActionM = eActionMode.INSERT
        End If

        ' On a negative result nothing is logged and the form stays open.
        If TM.Command(TransactionManager.CommandType.Save) >= 0 Then
            'Snimi log, akcija snimanja
            CreateEventLog(DataObjectType.Country, eActionM, TM.PrimaryKeyValue, 0, "")

            Me.DialogResult = Windows.Forms.DialogResult.OK
        End If
    End Sub

End Class
