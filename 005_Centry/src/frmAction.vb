''' <summary>
''' Edits an action record: saving rejects an empty name, treats an existing TM primary key as an
''' update and otherwise as an insert, then, on a successful TM save, logs the event and closes with
''' OK. Before binding, the type combo gets the values 1, 2 and 3.
''' </summary>
Public Class frmAction
    Private Sub pb_spremi_Click(sender As Object, e As EventArgs) Handles pb_spremi.Click
        If txtNaziv.Text = "" Then
            LabelGroupStatus.ForeColor = Color.Red
            LabelGroupStatus.Text = "Niste upisali naziv radnje."
            LabelGroupStatus.Visible = True
            Exit Sub
        Else
            LabelGroupStatus.Visible = False
        End If

        Dim eActionType As eActionMode
        If Not TM.PrimaryKeyValue = "" Then
            eActionType = eActionMode.UPDATE
        Else
            eActionType = eActionMode.INSERT
        End If

        ' A negative save result leaves the form open with nothing logged.
        If (TM.Command(ObdaBex.Database.TransactionManager.CommandType.Save) >= 0) Then
            Call CreateEventLog(DataObjectType.Action, eActionType, CLng(TM.PrimaryKeyValue), 0L, "")
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
        End If
    End Sub

    Private Sub TM_TM_Pre_Bind(source As Object, e As ObdaBex.Database.TransactionManager.DataSetEventArgs) Handles TM.TM_Pre_Bind
        With ComboTip.Properties.Items
            .Add(1)
            .Add(2)
            .Add(3)
        End With
    End Sub

End Class
