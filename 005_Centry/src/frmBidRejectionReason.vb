' Saves a bid rejection reason via TM once Naziv is filled in, logs an insert or update event, and
' closes the dialog with OK.
Imports Centry
Public Class frmBidRejectionReason

    Private Sub pb_spremi_Click(sender As Object, e As EventArgs) Handles pb_spremi.Click

        If Naziv.Text = "" Then MsgBox("Upišite naziv") : Naziv.Focus() : Exit Sub

        Dim dao As mdlEnumerators.eActionMode

        ' An empty key means a new record, so the mode is chosen before saving.
        If TM.PrimaryKeyValue <> "" Then dao = mdlEnumerators.eActionMode.UPDATE Else dao = mdlEnumerators.eActionMode.INSERT

        ' On a negative result, nothing is logged and the dialog stays open.
        If TM.Command(ObdaBex.Database.TransactionManager.CommandType.Save) >= 0 Then
            CreateEventLog(mdlEnumerators.DataObjectType.BidRejectionReason, dao, CLng(TM.PrimaryKeyValue), 0, "")
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
        End If

    End Sub

End Class
