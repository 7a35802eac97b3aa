''' <summary>
''' Dialog that requires a name, saves the record, logs it as an insert or update and closes with
''' OK; its app-function editor button is enabled only for an already-keyed record.
''' </summary>
Public Class frmGroup

    Private Sub pb_spremi_Click(sender As Object, e As EventArgs) Handles pb_spremi.Click

        If txtNaziv.Text = "" Then
            LabelGroupStatus.ForeColor = Color.Red
            LabelGroupStatus.Text = "Niste upisali ime korisnika."
            LabelGroupStatus.Visible = True
            Return
        Else
            LabelGroupStatus.Visible = False
        End If

        Dim actionMode As eActionMode

        ' The mode is decided before saving, from whether a key already exists.
        If TM.PrimaryKeyValue <> "" Then
            actionMode = eActionMode.UPDATE
        Else
            actionMode = eActionMode.INSERT
        End If

        ' A negative result stops here, so nothing is logged and the dialog stays open.
        If TM.Command(ObdaBex.Database.TransactionManager.CommandType.Save) < 0 Then
            Return
        End If

        CreateEventLog(DataObjectType.Group, actionMode, CLng(TM.PrimaryKeyValue), 0, "")

        DialogResult = System.Windows.Forms.DialogResult.OK

    End Sub

    Private Sub pb_app_function_Click(sender As Object, e As EventArgs) Handles pb_app_function.Click
        mdlSecurity.OpenAppFunctionGroupEdit(CLng(TM.PrimaryKeyValue))
    End Sub

    Private Sub frmGroup_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' AndAlso skips CBool on an empty key; "0" disables the button, "5" enables it.
        pb_app_function.Enabled = TM.PrimaryKeyValue <> "" AndAlso CBool(TM.PrimaryKeyValue)
    End Sub
End Class
