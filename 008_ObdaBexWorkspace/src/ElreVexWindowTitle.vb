''' <summary>
''' Title bar control with an optional image and a caption. Each setter stores its value, updates
''' its child control and reruns the layout step. With an image, layout shows it and puts the
''' caption at 67 px. Without one, it hides the image and moves the caption to 5 px. In the
''' designer, Load shows a placeholder caption. Every resize resets the height to 42.
''' </summary>
Public Class ElreVexWindowTitle
    Dim _oTitleImage As Image
    Dim _oTitleCaption As String

    Public Sub SetTitleImage(ByVal Image As Image)
        _oTitleImage = Image
        TitleImage.Image = Image
        Visibility()
    End Sub

    Public Sub SetTitleCaption(ByVal Caption As String)
        _oTitleCaption = Caption
        TitleCaption.Text = Caption
        Visibility()
    End Sub

    Private Sub Visibility()
        If _oTitleImage IsNot Nothing Then
            TitleImage.Visible = True
            TitleCaption.Left = 67
        Else
            TitleImage.Visible = False
            TitleCaption.Left = 5
        End If
    End Sub

    Private Sub ElreVexWindowTitle_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        If DesignMode Then
            SetTitleCaption("<here goes the window caption>")
        End If

        Visibility()
    End Sub

    Private Sub ElreVexWindowTitle_SizeChanged(sender As Object, e As System.EventArgs) Handles MyBase.SizeChanged
        Height = 42
    End Sub

End Class
