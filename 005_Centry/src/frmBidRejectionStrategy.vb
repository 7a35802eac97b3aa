''' <summary>
''' Checks that a name is entered, saves the bid rejection strategy, logs an insert or update event,
''' then closes the dialog with OK.
''' </summary>
Public Class frmBidRejectionStrategy

    Private Sub pb_spremi_Click(sender As Object, e As EventArgs) Handles pb_spremi.Click

        If Naziv.Text = "" Then
            MsgBox("Upišite naziv")
            Naziv.Focus()
            Exit Sub
        End If

        Dim _action As eActionMode
        ' An empty key before the save means a new record, so the event is logged as an insert.
        If TM.PrimaryKeyValue <> "" Then
            _action = eActionMode.UPDATE
        Else
            _action = eActionMode.INSERT

        End If

        ' A negative save result stops here, so no event is logged and the dialog stays open.
        If TM.Command(ObdaBex.Database.TransactionManager.CommandType.SAVE) < 0 Then Exit Sub

        CreateEventLog(DataObjectType.BidRejectionStrategy, _action, CLng(TM.PrimaryKeyValue), 0, "")

        Me.DialogResult = DialogResult.OK
    End Sub

End Class
