''' <summary>
''' What the soft phone tells about a call: its direction, the other party's number and the line it is on.
''' </summary>
Public Class PhoneCallInfo

    Public Sub New(Direction As CallDirection, Dial As String, PhoneLineInfo As PhoneLineInfo)
        Me.Direction = Direction
        Me.Dial = Dial
        Me.PhoneLineInfo = PhoneLineInfo
    End Sub

    Public ReadOnly Property Direction As CallDirection
    ''' <summary>The other party: the caller of an incoming call, the number dialled for an outgoing one.</summary>
    Public ReadOnly Property Dial As String
    Public ReadOnly Property PhoneLineInfo As PhoneLineInfo

End Class

''' <summary>
''' The SIP account of the line a call is on.
''' </summary>
Public Class PhoneLineInfo

    Public Sub New(DisplayName As String, RegisterName As String)
        Me.DisplayName = DisplayName
        Me.RegisterName = RegisterName
    End Sub

    Public ReadOnly Property DisplayName As String
    Public ReadOnly Property RegisterName As String

End Class
