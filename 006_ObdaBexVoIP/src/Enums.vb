''' <summary>
''' Defines the value sets used across the VoIP code: call direction here, and, inside the
''' Enumerators module, call media type, call and line states, recording mode and state, a network
''' adapter value and interface language.
''' </summary>
Public Enum CallDirection
    Incoming
    Outgoing
End Enum


''' <summary>
''' Because this is a module, its enums can be used without the Enumerators prefix.
''' </summary>
Public Module Enumerators


    Public Enum PhoneCallType
        Audio
        Video
        AudioVideo
    End Enum

    Public Enum PhoneCallState
        Answered
        Busy
        Cancelled
        Completed
        Created
        [Error]
        Forwarded
        Forwarding
        InactiveHeld
        InCall 'Call is active and in a conversation
        LocalHeld
        Queued
        Rejected
        RemoteHeld
        Ringing
        RingingWithEarlyMedia
        Setup
        Transferring
    End Enum

    ''' <summary>
    ''' Error is the first member, so an unassigned PhoneLineState reads as Error.
    ''' </summary>
    Public Enum PhoneLineState
        [Error]
        NotRegistered
        RegistrationRequested
        RegistrationSucceeded
        UnregRequested
    End Enum

    Public Enum RecordStreamingType
        ToFile = 0
        ToStream = 1
    End Enum

    ''' <summary>
    ''' Disabled is 0, so an unassigned field of this type means recording is off.
    ''' </summary>
    Public Enum RecordActionType
        Disabled = 0
        Manual = 1
        Automatic = 2
    End Enum

    Public Enum NetworkInterfaceTypeExtension
        VirtualAdapter = 53
    End Enum

    ''' <summary>
    ''' FileRequired is implicitly 0 and is the state of an unassigned value.
    ''' </summary>
    Public Enum AudioRecordState
        FileRequired
        Stopped
        Started
        Paused
    End Enum

    Public Enum LanguageType
        ''' <summary>
        ''' Default is 0, so an unassigned language is Default.
        ''' </summary>
        [Default] = 0
        Croatian = 1
    End Enum

End Module
