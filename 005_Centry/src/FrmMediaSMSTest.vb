' Dialog for entering a test SMS: it collects a phone number and message text, keeps a length
' label updated as the text changes, and closes with OK only when both fields are non-blank. The
' character limit comes from configuration settings loaded when the form opens.
Imports Centry.ModelSettings
Imports DevExpress.XtraEditors

Public Class frmMediaSMSTest

    '====================================================
    'PRIVATE COMPONENTS VARIABLES
    '====================================================
    Private Sett As ConfigSettings = Nothing

    '====================================================
    'EVENT SUBs
    '====================================================

    Private Sub SMSMessageText_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles SMSMessageText.EditValueChanged
        SetMessageTextInfo()
    End Sub

    Private Sub pb_send_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_send.Click
        Try
            ' Values that are blank or only whitespace count as missing, so the dialog stays open
            ' and DialogResult is left unchanged.
            If Trim(SMSPhoneNumber.Text) = "" OrElse Trim(SMSMessageText.Text) = "" Then
                ShowMessage("Telefon i poruka moraju biti definirani.", "")
                Exit Sub
            Else
                ' Setting DialogResult closes the form when it is shown modally.
                DialogResult = DialogResult.OK
            End If
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub frmMediaSMSTest_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' SetMessageTextInfo reads Sett, so it depends on this having run first.
        Sett = mdlSettings.GetConfigSettings(Nothing)
    End Sub
    
    '====================================================
    'PRIVATE METHODs
    '====================================================

    Private Sub SetMessageTextInfo()
        lblSMSLength.Text = Format(Trim(SMSMessageText.Text).Length, "#,#")
        ' A limit of zero means no maximum is shown and the colour is left as it was. For example,
        ' with a limit of 160 and 170 trimmed characters, the label reads "170 (MAX 160)" in red.
        If Sett.SMSMaxCharNum <> 0 Then
            lblSMSLength.Text &= " (MAX " & Sett.SMSMaxCharNum.ToString & ")"
            If Trim(SMSMessageText.Text).Length > Sett.SMSMaxCharNum Then
                lblSMSLength.ForeColor = Drawing.Color.Red
            Else
                lblSMSLength.ForeColor = Drawing.Color.Black
            End If
        End If
    End Sub

End Class
