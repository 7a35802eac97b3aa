' Gets license text by typing, pasting from the clipboard or loading a file, then passes the
' trimmed text to the License object for validation. The caller must assign License before showing
' the form. On success it reports the application name and sets DialogResult to OK, which closes a
' modal dialog. On failure it shows the validator's error text and stays open.
Imports System.IO.File

Public Class frmEnterLicense

    Friend License As ObdaBexLicense = Nothing

    Private Sub pb_save_Click(sender As Object, e As EventArgs) Handles pb_save.Click
        Dim errtext As String = ""
        ' Spaces are trimmed before validation, so padding copied from an email or file does not
        ' affect the check. On failure, whatever the validator left in errtext is shown.
        If License.ValidateNewLicense(Trim(LicenseText.Text), errtext) Then
            ShowMessage(TranslateWithFormat(29, "", License.ApplicationName), "")
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Else
            ShowMessage(errtext, "")
        End If
    End Sub

    Private Sub pb_paste_Click(sender As Object, e As EventArgs) Handles pb_paste.Click
        LicenseText.Text = Clipboard.GetText
    End Sub

    Private Sub LicenseText_EditValueChanged(sender As Object, e As EventArgs) Handles LicenseText.EditValueChanged
        ' Save stays disabled for text made only of spaces. For example, "   " trims to "" and
        ' leaves the button off.
        pb_save.Enabled = (Trim(LicenseText.Text) <> "")
    End Sub

    Private Sub frmEnterLicense_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' The label's designer text carries a placeholder that is filled with the application
            ' name. If License is Nothing, the exception is caught and its message is shown.
            LicenseInfo.Text = String.Format(LicenseInfo.Text, License.ApplicationName)
        Catch ex As Exception
            ShowMessage(ex.Message, "")
        End Try
    End Sub

    Private Sub pb_load_Click(sender As Object, e As EventArgs) Handles pb_load.Click
        Try
            Dim od As New System.Windows.Forms.OpenFileDialog
            od.Title = "Odaberite datoteku sa licencom"
            od.Filter = "Sve datoteke|*.*"
            ' Cancelling the dialog leaves any text already in the box unchanged.
            If od.ShowDialog(Me) <> System.Windows.Forms.DialogResult.OK Then
                Exit Sub
            End If

            Dim filedata As String = ReadAllText(od.FileName)
            LicenseText.Text = filedata
        Catch ex As Exception
            ShowMessage(ex.Message, "")
        End Try
    End Sub
End Class
