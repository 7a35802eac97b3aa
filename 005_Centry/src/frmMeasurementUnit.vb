' Saves a measurement unit once a name is entered, logs the save as an insert or update, and
' closes the dialog with OK on success.
Imports CentryInterface
Imports ObdaBex.Database
Imports ObdaBex.Workspace
Imports ObdaBex.Functions

Public Class frmMeasurementUnit

    Private Sub pb_spremi_Click(sender As Object, e As EventArgs) Handles pb_spremi.Click
        If Naziv.Text = "" Then
            MsgBox("Upišite naziv")
            Naziv.Focus()
            Exit Sub
        End If

        Dim action As eActionMode

        ' The mode is chosen before saving, because the key value is read again after the save for
        ' the log.
        If TM.PrimaryKeyValue <> "" Then
            action = eActionMode.UPDATE
        Else
            action = eActionMode.INSERT
        End If

        Dim msg As Integer = TM.Command(TransactionManager.CommandType.Save)
        Select Case msg
            ' A negative result skips logging and leaves the dialog open.
            Case Is >= 0
                CreateEventLog(DataObjectType.MeasurementUnit, action, CLng(TM.PrimaryKeyValue), 0, "")
                Me.DialogResult = System.Windows.Forms.DialogResult.OK
        End Select

    End Sub
End Class
