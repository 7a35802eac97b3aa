''' <summary>
''' A reusable one-button confirmation dialog. The constructor takes untyped arguments, which become
''' String when assigned to the write-only properties. The properties put the text straight into the
''' form caption, the prompt label and the confirm button. Clicking the button goes through Confirm,
''' which sets DialogResult to OK and so closes the form. Any exception there is reported through
''' Errors.Message instead of being thrown.
''' </summary>
Public Class frmDialog
    Public Sub New(ByVal title, ByVal prompt, ByVal buttontext)
        ' This call is required by the designer.
        InitializeComponent()
        Me.Title = title
        Me.Prompt = prompt
        Me.ButtonText = buttontext
    End Sub

    Public WriteOnly Property Prompt As String
        Set(ByVal value As String)
            Me.lbl_prompt.Text = value
        End Set
    End Property

    Public WriteOnly Property Title As String
        Set(ByVal value As String)
            Me.Text = value
        End Set
    End Property

    Public WriteOnly Property ButtonText As String
        Set(ByVal value As String)
            Me.pb_confirm.Text = value
        End Set
    End Property


    Private Sub Confirm()
        Try
            DialogResult = DialogResult.OK
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub pb_confirm_Click(sender As Object, e As EventArgs) Handles pb_confirm.Click
        Call Confirm()
    End Sub
End Class
