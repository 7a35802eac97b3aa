Option Strict On
Option Explicit On

Namespace My.Resources

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("ObdaBex.Licensing.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property exit_16() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("exit_16"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property save_16() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("save_16"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property folder_add() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("folder_add"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property paste() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("paste"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property key() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("key"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property copy_16() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("copy_16"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property creditcards() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("creditcards"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
