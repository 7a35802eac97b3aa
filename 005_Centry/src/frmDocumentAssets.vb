''' <summary>
''' Edits an asset record and logs each open and save of it as an event. The load and save handlers
''' both read the record's person_id; when it parses as a number, the log entry is tied to that
''' person, otherwise zero and an empty tag are logged. A new record, one with an empty primary key,
''' is not logged on load; its currency chooser is preset from the currency of its document_id
''' default instead.
''' </summary>
Public Class frmDocumentAssets

    Private Sub pb_spremi_Click(sender As Object, e As EventArgs) Handles pb_spremi.Click
        If IsFieldValueValidWithMessage(AssetType) Then
            Dim ActionMode As eActionMode
            ' The mode is chosen before the save, so it reflects whether the key was empty
            ' beforehand.
            If TM.PrimaryKeyValue <> "" Then
                ActionMode = eActionMode.UPDATE
            Else
                ActionMode = eActionMode.INSERT
            End If
            If TM.Command(ObdaBex.Database.TransactionManager.CommandType.Save) >= 0 Then
                Dim IdPerson As Long
                If Long.TryParse(Common.GetSingleValue(TM.TableViewName, "person_id", TM.PrimaryKeyValue, "", "").ToString, IdPerson) Then
                    CreateEventLog(DataObjectType.PersonAssets, ActionMode, TM.PrimaryKeyValue, IdPerson, "person")
                Else
                    CreateEventLog(DataObjectType.PersonAssets, ActionMode, TM.PrimaryKeyValue, 0, "")
                End If
                ' OK is set only when the save returns zero or more; otherwise the form stays
                ' open.
                DialogResult = Windows.Forms.DialogResult.OK
            End If

        End If
    End Sub

    Private Sub frmDocumentAssets_Load(sender As Object, e As EventArgs) Handles Me.Load
        If TM.PrimaryKeyValue = "" Then
            SetChooserValue(Currency, GetDocumentCurrency(TM.GetDefaultValue("document_id")))
        Else
            Dim IdPerson As Long
            If Long.TryParse(Common.GetSingleValue(TM.TableViewName, "person_id", TM.PrimaryKeyValue, "", "").ToString, IdPerson) Then
                CreateEventLog(DataObjectType.PersonAssets, eActionMode.OPEN, TM.PrimaryKeyValue, IdPerson, "person")
            Else
                CreateEventLog(DataObjectType.PersonAssets, eActionMode.OPEN, TM.PrimaryKeyValue, 0, "")
            End If
        End If
    End Sub
End Class
