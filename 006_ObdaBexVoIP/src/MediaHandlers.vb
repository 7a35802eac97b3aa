Imports NAudio.Wave
Imports Ozeki.Media
Imports Ozeki.VoIP

''' <summary>
''' The sound side of the soft phone: microphone and speaker, the ringing tones (ringtone for an incoming
''' call, ringback while an outgoing one rings) on the speaker, the call's audio on both devices, and the
''' recording of the microphone to a WAV file.
''' </summary>
Public Class MediaHandlers
    Implements IDisposable

    Public ReadOnly Property Microphone As Microphone
    Public ReadOnly Property Speaker As Speaker

    Private AudioCall As IPhoneCall
    Private Ringtone As Boolean
    Private Ringback As Boolean
    Private RecordFileName As String = ""
    Private Recorder As WaveFileWriter
    Private RecordStartTime As Date

    Public Sub Init()
        _Microphone = Ozeki.Media.Microphone.GetDefaultDevice()
        _Speaker = Ozeki.Media.Speaker.GetDefaultDevice()
    End Sub

    Public Sub StartRingtone()
        Ringtone = True
        Speaker.Start()
    End Sub

    Public Sub StopRingtone()
        Ringtone = False
        StopSpeakerWhenIdle()
    End Sub

    Public Sub StartRingback()
        Ringback = True
        Speaker.Start()
    End Sub

    Public Sub StopRingback()
        Ringback = False
        StopSpeakerWhenIdle()
    End Sub

    ''' <summary>The call's sound goes to the speaker and the microphone's to the call.</summary>
    Public Sub AttachAudio(PhoneCall As IPhoneCall)
        AudioCall = PhoneCall
        Microphone.Start()
        Speaker.Start()
    End Sub

    Public Sub DetachAudio()
        AudioCall = Nothing
        Microphone.Stop()
        StopSpeakerWhenIdle()
    End Sub

    ''' <summary>No camera or screen is attached to a call: the phone makes audio calls.</summary>
    Public Sub AttachVideo(PhoneCall As IPhoneCall)
    End Sub

    Public Sub DetachVideo()
    End Sub

    Private Sub StopSpeakerWhenIdle()
        If AudioCall Is Nothing AndAlso Not Ringtone AndAlso Not Ringback Then Speaker.Stop()
    End Sub

    ''' <summary>Names the file the next recording goes to; a running recording is closed first.</summary>
    Public Sub LoadRecordWavFile(FileName As String)
        StopWavRecording()
        RecordFileName = FileName
    End Sub

    ''' <summary>Opens the WAV file (PCM in the microphone's format); without a file name nothing starts.</summary>
    Public Sub StartWavRecording()
        If Recorder IsNot Nothing OrElse RecordFileName = "" Then Exit Sub
        Recorder = New WaveFileWriter(RecordFileName, New WaveFormat(Ozeki.Media.Microphone.SampleRate, Ozeki.Media.Microphone.BitsPerSample, Ozeki.Media.Microphone.Channels))
        RecordStartTime = Now
    End Sub

    Public ReadOnly Property IsRecording As Boolean
        Get
            Return Recorder IsNot Nothing
        End Get
    End Property

    ''' <summary>Writes what the microphone heard since the start and closes the file.</summary>
    Public Sub StopWavRecording()
        If Recorder Is Nothing Then Exit Sub
        Dim Samples As Byte() = Microphone.Read(Now - RecordStartTime)
        Recorder.Write(Samples, 0, Samples.Length)
        Recorder.Dispose()
        Recorder = Nothing
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        StopWavRecording()
        Ringtone = False
        Ringback = False
        DetachAudio()
    End Sub

End Class
