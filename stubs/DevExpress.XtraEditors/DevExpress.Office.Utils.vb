' Small stand-in for the DevExpress.Office.Utils namespace, written from the callers in this repository.
Imports System.Drawing.Imaging

Namespace DevExpress.Office.Utils
    Public Enum OfficeImageFormat
        None = 0
        Bmp = 1
        Emf = 2
        Exif = 3
        Gif = 4
        Icon = 5
        Jpeg = 6
        MemoryBmp = 7
        Png = 8
        Tiff = 9
        Wmf = 10
    End Enum

    ''' An image of a document: the picture, the format it came in and its bytes in a chosen format.
    Public Class OfficeImage
        Implements IDisposable
        Public Sub New(ByVal image As Image)
            NativeImage = image
        End Sub
        Public ReadOnly Property NativeImage As Image
        Public ReadOnly Property Size As Size
            Get
                Return NativeImage.Size
            End Get
        End Property
        Public ReadOnly Property RawFormat As OfficeImageFormat
            Get
                Return FromImageFormat(NativeImage.RawFormat)
            End Get
        End Property
        Public Shared Function CreateImage(ByVal image As Image) As OfficeImage
            Return New OfficeImage(image)
        End Function
        Public Shared Function CreateImage(ByVal stream As IO.Stream) As OfficeImage
            Return New OfficeImage(Image.FromStream(stream))
        End Function
        Public Shared Function FromImageFormat(ByVal f As ImageFormat) As OfficeImageFormat
            If f Is Nothing Then Return OfficeImageFormat.None
            If f.Guid = ImageFormat.Png.Guid Then Return OfficeImageFormat.Png
            If f.Guid = ImageFormat.Jpeg.Guid Then Return OfficeImageFormat.Jpeg
            If f.Guid = ImageFormat.Gif.Guid Then Return OfficeImageFormat.Gif
            If f.Guid = ImageFormat.Bmp.Guid Then Return OfficeImageFormat.Bmp
            If f.Guid = ImageFormat.MemoryBmp.Guid Then Return OfficeImageFormat.MemoryBmp
            If f.Guid = ImageFormat.Tiff.Guid Then Return OfficeImageFormat.Tiff
            If f.Guid = ImageFormat.Icon.Guid Then Return OfficeImageFormat.Icon
            If f.Guid = ImageFormat.Emf.Guid Then Return OfficeImageFormat.Emf
            If f.Guid = ImageFormat.Wmf.Guid Then Return OfficeImageFormat.Wmf
            If f.Guid = ImageFormat.Exif.Guid Then Return OfficeImageFormat.Exif
            Return OfficeImageFormat.None
        End Function
        Public Shared Function ToImageFormat(ByVal f As OfficeImageFormat) As ImageFormat
            Select Case f
                Case OfficeImageFormat.Jpeg : Return ImageFormat.Jpeg
                Case OfficeImageFormat.Gif : Return ImageFormat.Gif
                Case OfficeImageFormat.Bmp, OfficeImageFormat.MemoryBmp : Return ImageFormat.Bmp
                Case OfficeImageFormat.Tiff : Return ImageFormat.Tiff
                Case OfficeImageFormat.Icon : Return ImageFormat.Icon
                Case OfficeImageFormat.Emf : Return ImageFormat.Emf
                Case OfficeImageFormat.Wmf : Return ImageFormat.Wmf
                Case OfficeImageFormat.Exif : Return ImageFormat.Exif
                Case Else : Return ImageFormat.Png
            End Select
        End Function
        Public Shared Function GetContentType(ByVal f As OfficeImageFormat) As String
            Select Case f
                Case OfficeImageFormat.Jpeg, OfficeImageFormat.Exif : Return "image/jpeg"
                Case OfficeImageFormat.Gif : Return "image/gif"
                Case OfficeImageFormat.Bmp, OfficeImageFormat.MemoryBmp : Return "image/bmp"
                Case OfficeImageFormat.Tiff : Return "image/tiff"
                Case OfficeImageFormat.Icon : Return "image/x-icon"
                Case OfficeImageFormat.Emf : Return "image/x-emf"
                Case OfficeImageFormat.Wmf : Return "image/x-wmf"
                Case Else : Return "image/png"
            End Select
        End Function
        ''' The bytes of the image in a format; PNG where the image cannot be written in that one.
        Public Function GetImageBytesSafe(ByVal f As OfficeImageFormat) As Byte()
            Using s As New IO.MemoryStream
                Try
                    NativeImage.Save(s, ToImageFormat(f))
                Catch ex As Exception
                    s.SetLength(0) : NativeImage.Save(s, ImageFormat.Png)
                End Try
                Return s.ToArray()
            End Using
        End Function
        Public Function GetImageBytes(ByVal f As OfficeImageFormat) As Byte()
            Return GetImageBytesSafe(f)
        End Function
        Public Sub Dispose() Implements IDisposable.Dispose
            NativeImage.Dispose()
        End Sub
    End Class
End Namespace
