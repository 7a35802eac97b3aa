''' <summary>
''' Saves a document type: a blank name stops it, the logged action is update if TM held a key
''' before saving, else insert, and a negative save result leaves the dialog open.
''' </summary>
Public Class frmDocumentType
    Private Sub pb_spremi_Click(sender As Object, e As EventArgs) Handles pb_spremi.Click
        If Naziv.Text = "" Then MsgBox("Upišite naziv") : Naziv.Focus() : Exit Sub

        Dim ActionMode As eActionMode
        If TM.PrimaryKeyValue <> "" Then ActionMode = eActionMode.UPDATE Else ActionMode = eActionMode.INSERT

        If TM.Command(ObdaBex.Database.TransactionManager.CommandType.Save) < 0 Then Exit Sub
        CreateEventLog(DataObjectType.DocumentType, ActionMode, CLng(TM.PrimaryKeyValue), 0, "")

        DialogResult = Windows.Forms.DialogResult.OK
    End Sub
End Class
