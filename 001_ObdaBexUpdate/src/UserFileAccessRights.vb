''' <summary>
''' Tells whether the current user may overwrite a file: not when it is read-only or when the
''' system refuses to open it for writing.
''' </summary>
Public Class UserFileAccessRights

    Private _Path As String

    Public Sub New(ByVal Path As String)
        _Path = Path
    End Sub

    Public Function canWrite() As Boolean
        Try
            If (System.IO.File.GetAttributes(_Path) And System.IO.FileAttributes.ReadOnly) = System.IO.FileAttributes.ReadOnly Then
                Return False
            End If
            ' Opening for writing without truncating leaves the file as it is.
            Using S As New System.IO.FileStream(_Path, System.IO.FileMode.Open, System.IO.FileAccess.Write, System.IO.FileShare.ReadWrite)
            End Using
            Return True
        Catch ex As UnauthorizedAccessException
            Return False
        Catch ex As System.Security.SecurityException
            Return False
        End Try
    End Function

End Class
