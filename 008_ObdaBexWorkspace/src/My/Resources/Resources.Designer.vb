Option Strict On
Option Explicit On

' The images of the workspace controls (buttons of the filter panel, chooser and grid tools). All
' of them point at the blank placeholder picture in Art/.
Namespace My.Resources

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("ObdaBex.Workspace.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property add_16() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("add_16"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property eraser_16() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("eraser_16"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property idisk_blue_32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("idisk_blue_32"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property minus_16() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("minus_16"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property plus_16() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("plus_16"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property refresh_16() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("refresh_16"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property search_161() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("search_161"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property tables_16() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("tables_16"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property world_32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("world_32"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
