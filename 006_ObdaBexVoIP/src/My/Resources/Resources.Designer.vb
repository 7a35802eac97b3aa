Option Strict On
Option Explicit On

' The images of the soft phone's buttons (call, hang up, hold, transfer, record, do not disturb, settings).
' All of them point at the blank placeholder picture in Art/.
Namespace My.Resources

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("ObdaBex.VoIP.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property call_start_recording_24() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("call_start_recording_24"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property call_stop_recording_24() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("call_stop_recording_24"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property phone_call_32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("phone_call_32"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property phone_call_mute_32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("phone_call_mute_32"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property phone_call_unmute_32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("phone_call_unmute_32"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property phone_cancel_32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("phone_cancel_32"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property phone_dnd_32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("phone_dnd_32"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property phone_record_32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("phone_record_32"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property phone_settings_32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("phone_settings_32"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property phone_transfer_32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("phone_transfer_32"), System.Drawing.Bitmap)
            End Get
        End Property

    End Module

End Namespace
