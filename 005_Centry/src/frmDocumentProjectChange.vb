''' <summary>
''' Sets an OK dialog result only after a project is chosen, and shows a case count set by the
''' caller. Each time the project changes, the workflow item control is enabled only when a project
''' exists, given a condition restricting it to that project's workflow, and has its selection and
''' data cleared. Exceptions during this refresh are handled by Errors.Message.
''' </summary>
Public Class frmDocumentProjectChange

    Public WriteOnly Property CaseCount() As Integer
        Set(ByVal value As Integer)
            txtCaseCount.Text = value
        End Set
    End Property

    Private Sub pb_spremi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_spremi.Click
        If Not Project.IdExists Then
            ShowMessage("Odaberite projekt.", "")
        Else
            DialogResult = Windows.Forms.DialogResult.OK
        End If
    End Sub

    Private Sub Project_OnIdChanged(sender As Object, e As EventArgs) Handles Project.OnIdChanged
        Try
            WorkflowItem.Enabled = Project.IdExists
            WorkflowItem.CentryWhere = "workflow_id=(SELECT workflow_id FROM project WHERE id=" & Project.ID.ToString & ")"
            WorkflowItem.ID = Nothing
            WorkflowItem.ResetData()
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub
End Class
