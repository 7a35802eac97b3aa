Imports ObdaBex.Workspace

Public Class frmContactingAction
  ''' <summary>
  ''' Checks that an action and a date are chosen; if either is missing it shows an error and the
  ''' dialog stays open, otherwise it closes with OK.
  ''' </summary>
  Private Sub pb_save_Click(sender As Object, e As EventArgs) Handles pb_save.Click
    Try

      If Action.ID Is Nothing Then
        MsgBox("Odredite radnju.", MsgBoxStyle.Critical)
        Exit Sub
      End If

      If ActionDate.EditValue Is Nothing Then
        MsgBox("Odredite datum.", MsgBoxStyle.Critical)
        Exit Sub
      End If

      ' Setting DialogResult closes a modally shown form.
      Me.DialogResult = Windows.Forms.DialogResult.OK

    Catch ex As Exception
      Errors.Message(ex, True)
    End Try
  End Sub

  Private Sub frmContactingAction_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    ' Fills in today's date without a time only when no date was set beforehand, so a date preset
    ' by the caller is kept.
    If ActionDate.EditValue = Nothing Then
      ActionDate.EditValue = Now.Date
    End If
  End Sub
End Class
