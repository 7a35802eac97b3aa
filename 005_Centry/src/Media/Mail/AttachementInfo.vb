' Holds an attachment's content stream, MIME type and content id as read-only values fixed at
' construction; nothing here opens, reads or disposes the stream.
Imports System.IO

Namespace Media.Mail

    Public Class AttachementInfo
        Private stream_Renamed As Stream
        Private mimeType_Renamed As String
        Private contentId_Renamed As String

        ''' <summary>
        ''' Stores the arguments as given without checks, so null values pass through unchanged to
        ''' the properties.
        ''' </summary>
        Public Sub New(ByVal stream As Stream, ByVal mimeType As String, ByVal contentId As String)
            stream_Renamed = stream
            mimeType_Renamed = mimeType
            contentId_Renamed = contentId
        End Sub

        Public ReadOnly Property Stream As Stream
            Get
                Return stream_Renamed
            End Get
        End Property

        Public ReadOnly Property MimeType As String
            Get
                Return mimeType_Renamed
            End Get
        End Property

        Public ReadOnly Property ContentId As String
            Get
                Return contentId_Renamed
            End Get
        End Property
    End Class

End Namespace
