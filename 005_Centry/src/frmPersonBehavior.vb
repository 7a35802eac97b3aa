' Checks that a name was entered, saves the record through the transaction manager, logs whether
' it was inserted or updated, and closes the dialog with OK.
Imports System.Windows.Forms
Imports ObdaBex.Database
Imports ObdaBex.Workspace

Public Class frmPersonBehavior


#Region " Forms Event Handlers "


    Private Sub pb_spremi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_spremi.Click

        If Naziv.Text = "" Then
            MsgBox("Upišite naziv")
            Naziv.Focus()
            Exit Sub
        End If

        '--- Retrieving right saving mode
        Dim mode As eActionMode

        ' An empty key means a new record, so the mode is chosen before Save.
        If TM.PrimaryKeyValue <> "" Then
            mode = eActionMode.UPDATE
        Else
            mode = eActionMode.INSERT
        End If

        ' A negative Save result leaves the dialog open with nothing logged.
        If (TM.Command(TransactionManager.CommandType.Save) < 0) Then
            Exit Sub
        End If

        ' CLng needs the key to be numeric once Save succeeds.
        CreateEventLog(DataObjectType.PersonBehavior, mode, CLng(TM.PrimaryKeyValue), 0L, "")

        Me.DialogResult = System.Windows.Forms.DialogResult.OK

    End Sub

#End Region

#Region " Forms Methods "


#End Region

#Region "TM events subs"

    Private Sub TM_TM_Pre_Bind(ByVal source As Object, ByVal e As ObdaBex.Database.TransactionManager.DataSetEventArgs) Handles TM.TM_Pre_Bind

    End Sub

#End Region

End Class
