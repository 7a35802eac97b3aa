' Confirmation dialog for a deletion: the caller sets the public fields before showing it, load
' copies them onto the controls, and the delete button returns OK only if the password check
' passes or is switched off.
Imports ObdaBex.Workspace

Public Class frmDelete

    Public Caption As String = "Bisanje..."
    Public WarningText As String = ""
    Public CanDelete As Boolean = True
    Public UsePassword As Boolean = True
    Public DeletePassword As String = ""

    Private Sub frmDelete_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Text = Caption
        Me.CaptionText.Text = WarningText

        ' When UsePassword is False, the field and label are hidden and the click handler skips
        ' the check.
        txtPassword.Visible = UsePassword
        lblPassword.Visible = UsePassword
        btnDelete.Enabled = CanDelete

        txtPassword.Focus()

    End Sub

    Private Function CheckPassword() As Boolean
        ' Spaces around the typed text are ignored before the exact comparison.
        If DeletePassword = txtPassword.Text.Trim Then Return True Else Return False
    End Function

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        ' A wrong password leaves DialogResult unset, so the form stays open for another try.
        If UsePassword AndAlso Not CheckPassword() Then
            ShowMessage("Neispravna lozinka.", "")
            Return
        End If
        ' This closes a modal dialog and reports OK to the caller.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub
End Class
