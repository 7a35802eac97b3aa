Option Strict On
Option Explicit On

' The images of the report picker and preview (printer, export formats, refresh). All of them
' point at the blank placeholder picture in Art/.
Namespace My.Resources

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("ObdaBex.Reporting.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property adobe_32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("adobe_32"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property excel_32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("excel_32"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property printer_32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("printer_32"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property refresh_32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("refresh_32"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property rich_text_32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("rich_text_32"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property word_32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("word_32"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
