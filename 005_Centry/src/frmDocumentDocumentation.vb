''' <summary>
''' Edits one documentation record of a document and logs each save. Save requires a documentation
''' type, notes insert or update, runs the Save command on TM, then writes an event log entry,
''' linked to the record's document_id when that value reads as a number. Pre-bind seeds the user id
''' default for new records and keeps the documents group disabled until a primary key exists.
''' Post-bind shows and sets up BC only for existing records. Save closes the form with OK, while
''' save-and-continue keeps it open on a fresh record.
''' </summary>
Public Class frmDocumentDocumentation

#Region "Methods"

    Private Function Save(Optional SaveAndContinue As Boolean = False) As Boolean
        If DocumentationType.IdExists = False Then
            MsgBox("Odredite vrstu dokumentacije.", MsgBoxStyle.Critical)
            Return False
        End If

        ' The mode is taken before saving because an insert fills in the primary key, and reading
        ' it afterwards would log an update.
        Dim ActionMode As eActionMode
        If TM.PrimaryKeyValue <> "" Then
            ActionMode = eActionMode.UPDATE
        Else
            ActionMode = eActionMode.INSERT
        End If

        If TM.Command(ObdaBex.Database.TransactionManager.CommandType.Save) >= 0 Then
            If TM.PrimaryKeyValue <> "" Then
                Me.groupDocuments.Enabled = True
            End If
            Dim ParentId As Long
            ' A non-numeric or missing document_id falls back to parent 0 with an empty type.
            If Long.TryParse(Common.GetSingleValue(TM.TableViewName, "document_id", TM.PrimaryKeyValue, "", "").ToString(), ParentId) = True Then
                CreateEventLog(DataObjectType.DocumentDocumentation, ActionMode, TM.PrimaryKeyValue, ParentId, "case")
            Else
                CreateEventLog(DataObjectType.DocumentDocumentation, ActionMode, TM.PrimaryKeyValue, 0L, "")
            End If
            ' The New command runs only after a successful save, so a failed save leaves the
            ' entered data in place.
            If SaveAndContinue = True AndAlso Not TM Is Nothing Then
                TM.Command(ObdaBex.Database.TransactionManager.CommandType.[New])
            End If
            Return True
        End If
        Return False
    End Function

    Private ReadOnly Property IsNew() As Boolean
        Get
            Return TM.PrimaryKeyValue = ""
        End Get
    End Property

#End Region

    Private Sub TM_TM_Post_Bind(ByVal source As Object, ByVal e As ObdaBex.Database.TransactionManager.DataSetEventArgs) Handles TM.TM_Post_Bind
        Me.BC.Visible = (Not IsNew)

        If IsNew = False Then
            Me.BC.ParentId = GetDataObjectGuid(DataObjectType.DocumentDocumentation, CType(TM.PrimaryKeyValue, Integer)).ToString()
            Me.BC.FolderType = Centry.FolderType.Other
            Me.BC.Inicijaliziraj()
        End If
    End Sub

    Private Sub TM_TM_Pre_Bind(source As Object, e As ObdaBex.Database.TransactionManager.DataSetEventArgs) Handles TM.TM_Pre_Bind
        If TM.PrimaryKeyValue <> "" Then
            Me.groupDocuments.Enabled = True
        Else
            TM.SettmDefaultValue(Me.UserId, LoggedUserID)
            Me.groupDocuments.Enabled = False
        End If
    End Sub

    Private Sub pb_save_Click(sender As System.Object, e As System.EventArgs) Handles pb_save.Click
        If Save() Then Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub pb_save_continue_Click(sender As System.Object, e As System.EventArgs) Handles pb_save_continue.Click
        Save(True)
    End Sub

End Class
