' Saves an employer record: the name must be filled in, the data is saved through TM, and an event
' log entry is written, linked to the stored person_id when it parses.
Option Explicit On
Option Strict On

Imports ObdaBex.Database
Imports ObdaBex.Workspace


Public Class frmDocumentEmployer

#Region " Vars "
#End Region

#Region " Form Events "

#End Region

    Private Sub pb_spremi_Click(sender As Object, e As EventArgs) Handles pb_spremi.Click
        If Naziv.Text = "" Then
            MsgBox("Upišite naziv poslodavca.")
            Naziv.Focus()
            Return
        End If

        Dim action As eActionMode


        ' Checked before Save, so the log records whether the key already existed.
        If TM.PrimaryKeyValue <> "" Then
            action = eActionMode.UPDATE
        Else
            action = eActionMode.INSERT
        End If

        If TM.Command(TransactionManager.CommandType.Save) >= 0 Then

            Dim personId As Long
            ' If person_id doesn't parse as a number, the entry is logged with 0 and no related
            ' type.
            If Long.TryParse(mdlVariables.Common.GetSingleValue(TM.TableViewName, "person_id", TM.PrimaryKeyValue, "", "").ToString(), personId) Then
                CreateEventLog(DataObjectType.PersonEmployer, action, CType(TM.PrimaryKeyValue, Long), personId, "person")
            Else
                CreateEventLog(DataObjectType.PersonEmployer, action, CType(TM.PrimaryKeyValue, Long), 0L, "")
            End If
            ' Reached only when Save returns zero or more, so a failed save leaves the form open.
            Me.DialogResult = Windows.Forms.DialogResult.OK
        End If

    End Sub
End Class
