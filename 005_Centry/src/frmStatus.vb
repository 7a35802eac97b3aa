''' <summary>
''' Edits a status record in a dialog. On load, a lookup is filled with two fixed status types and
''' the delay controls are enabled or disabled. Saving checks the inputs, saves through TM, logs the
''' event as an insert or update, and closes with OK.
''' </summary>
Public Class frmStatus

    Private iStatusID As String
    Private iProjectID As String

    Private dt As New DataTable
    Private Sub frmStatus_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Columns added without a type default to String, so ids 1 and 2 are stored as text.
        With dt.Columns
            .Add("id")
            .Add("status_type")
        End With

        With dt.Rows
            .Add(1, "Status obrade")
            .Add(2, "Završni status")
        End With

        lookUpStatus.Properties.DataSource = dt

        Call Visibility()
    End Sub

    Private Sub pb_spremi_Click(sender As Object, e As EventArgs) Handles pb_spremi.Click

        If IsFieldValueValid(Naziv) = False Then
            MsgBox("Popunite sva potrebne vrijednosti.")
            Exit Sub
        End If

        If ObdaBex.Functions.Functions.DBNullLong(TimeOption.EditValue) = 2 Then
            ' Delay mode 2 needs some positive delay: 0 h 30 min passes, 0 h 0 min is rejected.
            If TimeDelayHour.Value <= 0 AndAlso TimeDelayMinutes.Value <= 0 Then
                MsgBox("Odredite sat ili minute vremenskog odmaka.")
                Exit Sub
            End If
        End If

        Dim action_mode As eActionMode
        ' The mode is chosen before saving because an empty key before the save means a new
        ' record.
        If TM.PrimaryKeyValue <> "" Then
            action_mode = eActionMode.UPDATE
        Else
            action_mode = eActionMode.INSERT
        End If

        If TM.Command(ObdaBex.Database.TransactionManager.CommandType.Save) >= 0 Then
            Call CreateEventLog(DataObjectType.Status, action_mode, CType(TM.PrimaryKeyValue, Long), 0, "")

            Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Else
            Exit Sub
        End If


    End Sub

    Private Sub Visibility()
        If ObdaBex.Functions.Functions.DBNullLong(TimeOption.EditValue) = 2 Then
            TimeDelayHour.Enabled = True
            TimeDelayMinutes.Enabled = True
            lblTimeDelayHour.Enabled = True
            lblTimeDelayMinutes.Enabled = True
            lblTimeDelay.Enabled = True
        Else
            TimeDelayHour.Enabled = False
            TimeDelayMinutes.Enabled = False
            lblTimeDelayHour.Enabled = False
            lblTimeDelayMinutes.Enabled = False
            lblTimeDelay.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Keeps the delay controls' enabled state matched to the selected time option.
    ''' </summary>
    Private Sub TimeOption_EditValueChanged(sender As Object, e As EventArgs) Handles TimeOption.EditValueChanged
        Call Visibility()
    End Sub
End Class
