' Shows an exception to the user. Setting ErrorMessage fills the two text boxes, and the buttons
' then save or copy whatever those boxes currently hold, including any edits the user made.
' Handler failures are passed to Errors.Message rather than rethrown.
Imports DevExpress.XtraEditors
Imports ObdaBex.Workspace

Public Class frmErrorMessage

    Private _ErrorMessage As Exception
    Public Property ErrorMessage As Exception
        Get
            Return _ErrorMessage
        End Get
        Set(value As Exception)
            _ErrorMessage = value

            ' Bare LF breaks become CRLF so a multiline text box shows them as separate lines.
            ErrorText.Text = _ErrorMessage.Message.Replace(vbLf, vbCrLf)
            SourceText.Text = _ErrorMessage.StackTrace
        End Set
    End Property

    Private Sub pb_spremi_Click(sender As Object, e As EventArgs) Handles pb_spremi.Click
        Try
            ' The confirmation appears only when AddError returns True. The third argument is
            ' passed as an empty string.
            If Errors.AddError(ErrorText.Text, SourceText.Text, "") Then MsgBox("Greška je spremljena")
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub pb_copy_Click(sender As Object, e As EventArgs) Handles pb_copy.Click
        Try
            Dim SourceTextStr As String = SourceText.Text
            ' The blank line separator is added only when a trace exists, so a message without a
            ' trace is copied alone.
            If SourceTextStr <> "" Then SourceTextStr = vbLf & vbLf & SourceTextStr

            Clipboard.SetText(ErrorText.Text & SourceTextStr)

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub pb_email_Click(sender As Object, e As EventArgs) Handles pb_email.Click
        Try
            Dim SourceTextStr As String = SourceText.Text
            If SourceTextStr <> "" Then SourceTextStr = SourceTextStr & vbLf & vbLf & SourceTextStr

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' overrides CreateParams
    ''' used so the window stays on top
    ''' </summary>
    ''' <returns>CreateParams including WS_EX_TOPMOST</returns>
    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get
            Const WS_EX_TOPMOST As Int32 = &H8
            Dim cp As System.Windows.Forms.CreateParams
            cp = MyBase.CreateParams
            ' Adding this extended style when the window is created keeps the form above
            ' non-topmost windows.
            cp.ExStyle = cp.ExStyle Or
            WS_EX_TOPMOST
            Return cp
        End Get
    End Property

End Class
