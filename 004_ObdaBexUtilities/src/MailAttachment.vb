Imports System.IO

''' <summary>
''' One attached file of an EMail. Content holds the file's bytes as Base64 text, which is how
''' SMTP.SendEMail and the XMLMail serializer carry it.
''' </summary>
Public Class MailAttachment

    Public Property FileName As String = ""

    Public Property Content As String = ""

    ''' <summary>
    ''' The Content-ID an HTML body refers to as "cid:..." for an inline file, without the angle
    ''' brackets.
    ''' </summary>
    Public Property ContentID As String

    ''' <summary>
    ''' The Content-Transfer-Encoding the attachment came with in a received mail ("base64", ...),
    ''' empty for a file attached here.
    ''' </summary>
    Public Property ContentTransferEncoding As String = ""

    ''' <summary>
    ''' Setting the path also names the attachment by the file name alone, so "C:\a\b.pdf" gives
    ''' "b.pdf".
    ''' </summary>
    Public Property FilePath As String
        Get
            Return m_FilePath
        End Get
        Set(value As String)
            m_FilePath = value
            FileName = Path.GetFileName(value)
        End Set
    End Property
    Private m_FilePath As String

    ''' <summary>
    ''' The number of bytes Content stands for.
    ''' </summary>
    Public ReadOnly Property FileSize As Long
        Get
            If String.IsNullOrEmpty(Content) Then Return 0
            Return Convert.FromBase64String(Content).Length
        End Get
    End Property

    ''' <summary>
    ''' Reads the file at FilePath into Content.
    ''' </summary>
    Public Sub GenerateBase64ContentFromFile()
        Content = Convert.ToBase64String(File.ReadAllBytes(FilePath))
    End Sub

End Class
