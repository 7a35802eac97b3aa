''' <summary>
''' The record of one call, handed to the caller with CallStarted and CallEnded: the local account, the
''' other party's number, start and end, direction, the state the call was in and whether it was answered.
''' </summary>
Public Class PhoneCallStat

    Public Sub New(SIPUserName As String, CallerID As String, StartTime As Date, EndTime As Date, Incoming As Boolean, State As String, CallInfo As PhoneCallInfo, Answered As Boolean)
        Me.SIPUserName = SIPUserName
        Me.CallerID = CallerID
        Me.StartTime = StartTime
        Me.EndTime = EndTime
        Me.Incoming = Incoming
        Me.State = State
        Me.CallInfo = CallInfo
        Me.Answered = Answered
    End Sub

    Public ReadOnly Property SIPUserName As String
    Public ReadOnly Property CallerID As String
    Public ReadOnly Property StartTime As Date
    Public ReadOnly Property EndTime As Date
    Public ReadOnly Property Incoming As Boolean
    Public ReadOnly Property State As String
    Public ReadOnly Property CallInfo As PhoneCallInfo
    Public ReadOnly Property Answered As Boolean

End Class
