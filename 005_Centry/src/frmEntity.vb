''' <summary>
''' Checks that a name was entered, saves the record through TM, logs the save as an insert or an
''' update, and closes the dialog with OK.
''' </summary>
Public Class frmEntity
    Private Sub pb_spremi_Click(sender As Object, e As EventArgs) Handles pb_spremi.Click

        If txtNaziv.Text = "" Then
            Me.LabelEntityStatus.ForeColor = Color.Red
            Me.LabelEntityStatus.Text = "Niste upisali ime korisnika."
            Me.LabelEntityStatus.Visible = True
            Exit Sub
        Else
            Me.LabelEntityStatus.Visible = False
        End If

        ' The mode is fixed before saving, because an empty primary key at this point marks a new
        ' record.
        Dim eAction As eActionMode
        If Me.TM.PrimaryKeyValue <> "" Then
            eAction = eActionMode.UPDATE
        Else : eAction = eActionMode.INSERT
        End If

        ' A negative Save result stops here, so no event is logged and the dialog stays open.
        If Me.TM.Command(ObdaBex.Database.TransactionManager.CommandType.Save) < 0 Then Exit Sub

        CreateEventLog(DataObjectType.Entity,
                       eAction,
                       CLng(Me.TM.PrimaryKeyValue),
                       0L,
                       ""
                       )

        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

End Class
