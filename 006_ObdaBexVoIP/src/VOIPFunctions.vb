Imports Ozeki.VoIP

''' <summary>
''' Maps the SDK's line and call states and call types to the project's enums (Enumerators).
''' </summary>
Friend Module VOIPFunctions

    ''' <summary>Each registration state by its like; a state the project does not know reads as Error.</summary>
    Public Function GetPhoneLineState(State As RegState) As Enumerators.PhoneLineState
        ' Each of the four named registration states maps to the project state of the same name;
        ' GetPhoneLineState never throws on an unknown value.
        Select Case State
            Case RegState.NotRegistered
                Return Enumerators.PhoneLineState.NotRegistered
            Case RegState.RegistrationRequested
                Return Enumerators.PhoneLineState.RegistrationRequested
            Case RegState.RegistrationSucceeded
                Return Enumerators.PhoneLineState.RegistrationSucceeded
            Case RegState.UnregRequested
                Return Enumerators.PhoneLineState.UnregRequested
            ' Any other RegState value, including one the SDK may add, reads as Error, so the
            ' caller sees a faulty line rather than a stale state.
            Case Else
                Return Enumerators.PhoneLineState.Error
        End Select
    End Function

    ''' <summary>Each call state by its like; a state the project does not know reads as Error.</summary>
    Public Function GetPhoneCallState(State As CallState) As Enumerators.PhoneCallState
        ' Seventeen SDK call states map by name to the project state of the same name; the order
        ' of the cases does not matter because each value matches one case only.
        Select Case State
            Case CallState.Answered
                Return Enumerators.PhoneCallState.Answered
            Case CallState.Busy
                Return Enumerators.PhoneCallState.Busy
            Case CallState.Cancelled
                Return Enumerators.PhoneCallState.Cancelled
            Case CallState.Completed
                Return Enumerators.PhoneCallState.Completed
            Case CallState.Created
                Return Enumerators.PhoneCallState.Created
            Case CallState.Forwarded
                Return Enumerators.PhoneCallState.Forwarded
            Case CallState.Forwarding
                Return Enumerators.PhoneCallState.Forwarding
            Case CallState.InactiveHeld
                Return Enumerators.PhoneCallState.InactiveHeld
            Case CallState.InCall
                Return Enumerators.PhoneCallState.InCall
            Case CallState.LocalHeld
                Return Enumerators.PhoneCallState.LocalHeld
            Case CallState.Queued
                Return Enumerators.PhoneCallState.Queued
            Case CallState.Rejected
                Return Enumerators.PhoneCallState.Rejected
            Case CallState.RemoteHeld
                Return Enumerators.PhoneCallState.RemoteHeld
            Case CallState.Ringing
                Return Enumerators.PhoneCallState.Ringing
            Case CallState.RingingWithEarlyMedia
                Return Enumerators.PhoneCallState.RingingWithEarlyMedia
            Case CallState.Setup
                Return Enumerators.PhoneCallState.Setup
            Case CallState.Transferring
                Return Enumerators.PhoneCallState.Transferring
            ' A call state not listed above falls here and reads as Error, so a caller that tests
            ' for a specific project state will not match it.
            Case Else
                Return Enumerators.PhoneCallState.Error
        End Select
    End Function

    ''' <summary>
    ''' The reverse direction to the two maps above: a project call type becomes the SDK's CallType,
    ''' for example PhoneCallType.AudioVideo gives CallType.AudioVideo.
    ''' </summary>
    Public Function GetCallType(CallType As Enumerators.PhoneCallType) As Ozeki.VoIP.CallType
        Select Case CallType
            Case Enumerators.PhoneCallType.Video
                Return Ozeki.VoIP.CallType.Video
            Case Enumerators.PhoneCallType.AudioVideo
                Return Ozeki.VoIP.CallType.AudioVideo
            ' Unlike the state maps there is no Error result here: Audio and any value other than
            ' Video or AudioVideo give CallType.Audio.
            Case Else
                Return Ozeki.VoIP.CallType.Audio
        End Select
    End Function

End Module
