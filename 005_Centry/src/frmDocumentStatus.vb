''' <summary>
''' Dialog that saves a document status record and logs events for it. On load, a new record (empty
''' primary key) only gets today's date, while an existing one logs an OPEN event. Saving requires
''' both a status and a date. The insert or update mode is fixed before TM saves, and the event is
''' then logged, linked to the document_id when that value parses as a Long.
''' </summary>
Public Class frmDocumentStatus
    
    Private Sub pb_spremi_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_spremi.Click

        If Status.IdExists = False OrElse Datum.EditValue Is Nothing Then
            MsgBox("Odredite status i datum statusa.")
            Datum.Focus()
            Exit Sub
        End If

        Dim AM As eActionMode
        ' The mode is set before saving, because PrimaryKeyValue is read again after the save to
        ' look up the row.
        If TM.PrimaryKeyValue <> "" Then
            AM = eActionMode.UPDATE
        Else
            AM = eActionMode.INSERT
        End If
        Dim RowsAffected As Integer
        RowsAffected = TM.Command(ObdaBex.Database.TransactionManager.CommandType.Save)
        ' Zero rows still counts as success; a negative result leaves the dialog open.
        If RowsAffected >= 0 Then
            Dim lngDocumentID As Long
            ' Moramo doznati document_id
            If Long.TryParse(Common.GetSingleValue(TM.TableViewName, "document_id", TM.PrimaryKeyValue).ToString, lngDocumentID) = True Then
                CreateEventLog(DataObjectType.DocumentStatus, AM, TM.PrimaryKeyValue, lngDocumentID, "case")
            Else
                CreateEventLog(DataObjectType.DocumentStatus, AM, TM.PrimaryKeyValue)
            End If
            Me.DialogResult = DialogResult.OK
        End If

    End Sub

    Private Sub frmDocumentStatus_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        ' An empty key marks a new record, so no OPEN event is logged.
        If TM.PrimaryKeyValue = "" Then
            Datum.DateTime = Now.Date
            Exit Sub
        End If

        ' Dohvati document_id
        Dim lngDocumentID As Long
        If Long.TryParse(Common.GetSingleValue(TM.TableViewName, "document_id", TM.PrimaryKeyValue).ToString, lngDocumentID) = True Then
            CreateEventLog(DataObjectType.DocumentStatus, eActionMode.OPEN, TM.PrimaryKeyValue, lngDocumentID, "case")
        Else
            CreateEventLog(DataObjectType.DocumentStatus, eActionMode.OPEN, TM.PrimaryKeyValue)
        End If
    End Sub

End Class
