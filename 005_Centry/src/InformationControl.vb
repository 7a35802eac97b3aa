''' <summary>
''' Keeps a title and an information text, and copies each value into its label as soon as it is
''' set.
''' </summary>
Public Class InformationControl


    Dim _Title As String = ""
    Dim _InformationText As String = ""


    Public Property Title() As String
        Get
            Return _Title
        End Get
        Set(ByVal Value As String)
            _Title = Value
            InformationTitle.Text = _Title
            ' An empty title hides the title label, and any other title shows it again.
            InformationTitle.Visible = (_Title <> "")
        End Set
    End Property

    Public Property InformationText() As String
        Get
            Return _InformationText
        End Get
        Set(ByVal Value As String)
            _InformationText = Value
            ' Unlike the title label, this label stays visible even when the text is empty.
            LabelInformationText.Text = _InformationText
        End Set
    End Property

End Class
