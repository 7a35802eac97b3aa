Imports System.Runtime.CompilerServices
Imports Ozeki.VoIP

''' <summary>
''' Call state rules the SDK's own extensions (IsCallEnded, IsRinging) do not give.
''' </summary>
Friend Module CallStateEx

    ''' <summary>
    ''' True while sound goes between the two ends: in the conversation, while one end holds it, and during
    ''' early media while ringing.
    ''' </summary>
    <Extension()>
    Public Function IsRemoteMediaCommunication(State As CallState) As Boolean
        Select Case State
            Case CallState.InCall, CallState.LocalHeld, CallState.RemoteHeld, CallState.RingingWithEarlyMedia
                Return True
        End Select
        Return False
    End Function

End Module
