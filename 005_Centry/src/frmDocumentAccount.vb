' Saves a person's account from this form once the Iban field is valid, then logs the insert or
' update and closes the dialog with OK.
Imports DevExpress.XtraEditors.Repository
Imports ObdaBex.Database
Imports Centry.mdlEnumerators
Imports Centry.NumberValidators

Public Class frmDocumentAccount

#Region "Kod forme"
    Private Sub pb_spremi_Click(sender As System.Object, e As System.EventArgs) Handles pb_spremi.Click
        If IsFieldValueValid(Iban) Then
            Dim actionMode As eActionMode
            ' The mode is chosen before saving because saving fills in the key for a new record,
            ' which would then look like an update.
            If TM.PrimaryKeyValue <> "" Then
                actionMode = eActionMode.UPDATE
            Else
                actionMode = eActionMode.INSERT
            End If

            ' A negative result means the save failed, so nothing is logged and the dialog stays
            ' open.
            If TM.Command(TransactionManager.CommandType.Save) >= 0 Then
                Dim idPerson As Long
                ' If person_id does not parse as a Long, the log entry is written with id 0 and an
                ' empty type.
                If Long.TryParse(Common.GetSingleValue(TM.TableViewName, "person_id", TM.PrimaryKeyValue, "", "").ToString, idPerson) Then
                    CreateEventLog(DataObjectType.PersonAccount, actionMode, CLng(TM.PrimaryKeyValue), idPerson, "person")
                Else
                    CreateEventLog(DataObjectType.PersonAccount, actionMode, CLng(TM.PrimaryKeyValue), 0, "")
                End If
                Me.DialogResult = Windows.Forms.DialogResult.OK
            End If
        End If
    End Sub

#End Region

End Class
