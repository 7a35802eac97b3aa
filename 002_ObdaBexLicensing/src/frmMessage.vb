''' <summary>
''' A message dialog whose Title and MessageText setters push their values straight into the window
''' caption and the message label.
''' </summary>
Public Class frmMessage

    Private _Title As String = ""
    Private _MessageText As Object

    Public Property Title As String
        Get
            Title = _Title
        End Get
        Set(value As String)
            _Title = value
            Me.Text = _Title
        End Set
    End Property

    Public Property MessageText As String
        Get
            MessageText = _MessageText
        End Get
        Set(value As String)
            _MessageText = value
            lblMessage.Text = _MessageText
        End Set
    End Property

    Private Sub frmMessage_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' If translating the button caption fails, the error is ignored and the designer caption
        ' stays.
        On Error Resume Next
        pb_close.Text = Translate(30, "")
    End Sub

End Class
