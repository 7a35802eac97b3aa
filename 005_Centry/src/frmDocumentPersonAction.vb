''' <summary>
''' Dialog for choosing a person and an action with its date for a document. Setting DocumentId
''' limits the Person field to people linked to that document. Saving returns OK only when
''' ActionDate and Action pass validation.
''' </summary>
Public Class frmDocumentPersonAction
    Private _DocumentId As Long?
    Public Property DocumentId As Long?
        Get
            Return _DocumentId
        End Get
        Set(value As Long?)
            _DocumentId = value
            If _DocumentId.HasValue Then
                ' Builds the SQL filter by concatenating the numeric id. A null DocumentId leaves
                ' any earlier filter unchanged.
                Person.CentryWhere = " id IN (SELECT person_id FROM document_person WHERE document_id=" & _DocumentId.Value.ToString & ")"
            End If
        End Set
    End Property
    Public Property PersonId As Long?
        Get
            Return Person.ID
        End Get
        Set(ByVal Value As Long?)
            Person.ID = Value
        End Set
    End Property

    Private Sub frmDocumentPersonAction_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub

    Private Sub pb_spremi_Click(sender As Object, e As EventArgs) Handles pb_spremi.Click
        Try
            ' If validation fails, DialogResult stays unset, so a modal dialog stays open.
            If IsFieldValueValidWithMessage(ActionDate, Action) Then Me.DialogResult = DialogResult.OK
        Catch ex As Exception
            ' Exceptions are reported here rather than passed on, so the dialog stays open.
            Errors.Message(ex, True)
        End Try
    End Sub
End Class
