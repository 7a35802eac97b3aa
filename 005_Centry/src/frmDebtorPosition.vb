''' <summary>
''' Validates the Naziv field, picks insert or update depending on whether TM already holds a
''' primary key, saves through TM, then logs the event and closes with OK.
''' </summary>
Public Class frmDebtorPosition

    Private Sub pb_spremi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_spremi.Click

        'Validacija
        If Not (IsFieldValueValidWithMessage(Naziv)) Then
            Naziv.Focus()
            Exit Sub
        End If

        'Definiranje vrste akcije
        Dim ActionMode As eActionMode
        If TM.PrimaryKeyValue <> "" Then
            ActionMode = eActionMode.UPDATE
        Else
            ActionMode = eActionMode.INSERT
        End If

        'Update podataka u bazi
        If TM.Command(ObdaBex.Database.TransactionManager.CommandType.Save) >= 0 Then
            ' Runs only when Save returns zero or more; a negative result skips logging and keeps
            ' the form open.
            CreateEventLog(DataObjectType.DebtorPosition, ActionMode, CLng(TM.PrimaryKeyValue), 0L, "")
            Me.DialogResult = Windows.Forms.DialogResult.OK
        End If

    End Sub
End Class
