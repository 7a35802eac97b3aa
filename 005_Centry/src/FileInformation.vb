''' <summary>
''' Describes one file or directory by its name, size, timestamps, location and, optionally, its
''' bytes. Because it inherits List(Of FileInformation), an instance can also hold further entries
''' of the same type. The constructors fill only FilePath, FileName and Cut, leaving every other
''' member at its default.
''' </summary>
Public Class FileInformation
    Inherits List(Of FileInformation)

    Public Property IsDirectory As Boolean = False
    Public Property Name As String
    Public Property Size As Long
    Public Property LastAccess As Date
    Public Property CreatedDate As Date
    Public Property LastModified As Date
    Public Property FileType As String
    Public Property FileLocation As String
    Public Property Extension As String
    Public Property RelativePath As String
    Public Property FileContent As Byte()
    Public Property FullName As String
    Public Cut As Boolean = False
    Public DMSFilePath As String
    Public DMSFileName As String
    Public FileName As String
    Public FilePath As String


    Sub New()
    End Sub

    Sub New(ByVal FilePath As String, ByVal FileName As String)
        Me.FilePath = FilePath
        Me.FileName = FileName
    End Sub
    ''' <summary>
    ''' Cut is otherwise False, so this overload is the only constructor that sets it at creation.
    ''' </summary>
    Sub New(ByVal FilePath As String, ByVal FileName As String, ByVal Cut As Boolean)
        Me.FilePath = FilePath
        Me.FileName = FileName
        Me.Cut = Cut
    End Sub
End Class
