' Stand-in for the media part of the Ozeki VoIP SDK (sound devices), which cannot be had here. No sound
' card is opened: the microphone hands out silence (8 kHz, 16 bit, mono PCM) for the time asked, the
' speaker plays nothing. Volume (0 to 1) and mute are kept as the devices' settings.
Namespace Ozeki.Media

    Public Class VoIPEventArgs(Of T)
        Inherits EventArgs

        Public Sub New(item As T)
            Me.Item = item
        End Sub

        Public ReadOnly Property Item As T
    End Class

    Public MustInherit Class AudioDevice

        Private _Volume As Single = 1.0F

        ''' <summary>Volume from 0 to 1; a value outside is held at the nearer end.</summary>
        Public Property Volume As Single
            Get
                Return _Volume
            End Get
            Set(value As Single)
                _Volume = Math.Max(0.0F, Math.Min(1.0F, value))
            End Set
        End Property

        Public Property Muted As Boolean

        Public ReadOnly Property IsStarted As Boolean

        Public Sub Start()
            _IsStarted = True
        End Sub

        Public Sub [Stop]()
            _IsStarted = False
        End Sub
    End Class

    Public Class Microphone
        Inherits AudioDevice

        Public Const SampleRate As Integer = 8000
        Public Const BitsPerSample As Integer = 16
        Public Const Channels As Integer = 1

        Public Shared Function GetDefaultDevice() As Microphone
            Return New Microphone()
        End Function

        ''' <summary>The PCM samples heard over the given time: silence, as no sound card is there.</summary>
        Public Function Read(duration As TimeSpan) As Byte()
            Dim samples = CLng(Math.Max(0, duration.TotalSeconds) * SampleRate)
            Return New Byte(CInt(samples * Channels * BitsPerSample \ 8) - 1) {}
        End Function
    End Class

    Public Class Speaker
        Inherits AudioDevice

        Public Shared Function GetDefaultDevice() As Speaker
            Return New Speaker()
        End Function
    End Class

End Namespace
