' Stand-in for the SIP part of the Ozeki VoIP SDK, which cannot be had here: there is no SIP stack and no
' network traffic. The lines registered in this process are the stand-in's only "server": a line registers
' when asked (no credentials are checked), and a call reaches the registered line whose SIP user name is the
' number dialled - that line's soft phone gets an incoming call, or the caller Busy while the line is set to
' do not disturb. A number no line here holds rings until it is hung up. Calls are answered, rejected, held,
' blind transferred and hung up on both ends, and every change of a line's or a call's state is raised
' through its event on the calling thread.
Imports System.Net
Imports System.Net.NetworkInformation
Imports System.Net.Sockets
Imports System.Runtime.CompilerServices
Imports Ozeki.Media

Namespace Ozeki.VoIP

    Public Enum RegState
        NotRegistered
        RegistrationRequested
        RegistrationSucceeded
        UnregRequested
        [Error]
    End Enum

    Public Enum CallState
        Created
        Setup
        Queued
        Ringing
        RingingWithEarlyMedia
        Answered
        InCall
        LocalHeld
        RemoteHeld
        InactiveHeld
        Transferring
        Forwarding
        Forwarded
        Busy
        Rejected
        Cancelled
        Completed
        [Error]
    End Enum

    Public Enum CallType
        Audio
        Video
        AudioVideo
    End Enum

    ''' <summary>Why a call went to the Error state.</summary>
    Public Enum CallError
        None
        LineNotRegistered
    End Enum

    Public Module CallStateExtensions

        <Extension()>
        Public Function IsCallEnded(state As CallState) As Boolean
            Select Case state
                Case CallState.Completed, CallState.Cancelled, CallState.Rejected, CallState.Busy, CallState.Forwarded, CallState.Error
                    Return True
            End Select
            Return False
        End Function

        <Extension()>
        Public Function IsRinging(state As CallState) As Boolean
            Return state = CallState.Ringing OrElse state = CallState.RingingWithEarlyMedia
        End Function

        ''' <summary>The states in which the two ends talk or hold each other.</summary>
        <Extension()>
        Friend Function IsTalking(state As CallState) As Boolean
            Select Case state
                Case CallState.InCall, CallState.LocalHeld, CallState.RemoteHeld, CallState.InactiveHeld
                    Return True
            End Select
            Return False
        End Function

    End Module

    Public Class SIPAccount
        Public Sub New(registrationRequired As Boolean, displayName As String, userName As String, registerName As String,
                       registerPassword As String, domainServerHost As String, domainServerPort As Integer)
            Me.DisplayName = displayName
            Me.UserName = userName
            Me.RegisterName = registerName
        End Sub

        Public ReadOnly Property DisplayName As String
        Public ReadOnly Property UserName As String
        Public ReadOnly Property RegisterName As String
    End Class

    Public Class PhoneLineConfiguration
        Public Sub New(account As SIPAccount)
            SIPAccount = account
        End Sub

        Public ReadOnly Property SIPAccount As SIPAccount
        Public Property NatConfig As Ozeki.Network.NatConfiguration
    End Class

    Public Class DialParameters
        Public Sub New(dial As String)
            Me.Dial = dial
        End Sub

        Public ReadOnly Property Dial As String
        Public Property CallType As CallType = CallType.Audio
    End Class

    ''' <summary>The other end of a call: its SIP user name and display name, and the number dialled.</summary>
    Public Class DialInfo
        Public Sub New(callerID As String, callerDisplay As String, dial As String)
            Me.CallerID = callerID
            Me.CallerDisplay = callerDisplay
            Me.Dial = dial
        End Sub

        Public ReadOnly Property CallerID As String
        Public ReadOnly Property CallerDisplay As String
        Public ReadOnly Property Dial As String
    End Class

    Public Class InstantMessage
        Public Property Content As String
    End Class

    Public Class RegistrationStateChangedArgs
        Inherits EventArgs

        Public Sub New(state As RegState)
            Me.State = state
        End Sub

        Public ReadOnly Property State As RegState
    End Class

    Public Class CallStateChangedArgs
        Inherits EventArgs

        Public Sub New(state As CallState, statusCode As Integer, [error] As CallError)
            Me.State = state
            Me.StatusCode = statusCode
            Me.Error = [error]
        End Sub

        Public ReadOnly Property State As CallState
        ''' <summary>The SIP status code the state came with (200 for an answer, 486 busy, 603 declined...).</summary>
        Public ReadOnly Property StatusCode As Integer
        Public ReadOnly Property [Error] As CallError
    End Class

    Public Interface ISoftPhone
        Event IncomingCall As EventHandler(Of VoIPEventArgs(Of IPhoneCall))
        Function CreatePhoneLine(config As PhoneLineConfiguration) As IPhoneLine
        Sub RegisterPhoneLine(line As IPhoneLine)
        Sub UnregisterPhoneLine(line As IPhoneLine)
        Function CreateCallObject(line As IPhoneLine, dialParameters As DialParameters) As IPhoneCall
        Sub Close()
    End Interface

    Public Interface IPhoneLine
        Inherits IDisposable
        Event RegistrationStateChanged As EventHandler(Of RegistrationStateChangedArgs)
        ReadOnly Property SIPAccount As SIPAccount
        ReadOnly Property RegState As RegState
        Property DoNotDisturb As Boolean
    End Interface

    Public Interface IPhoneCall
        Event CallStateChanged As EventHandler(Of CallStateChangedArgs)
        ReadOnly Property PhoneLine As IPhoneLine
        ReadOnly Property CallState As CallState
        ReadOnly Property IsIncoming As Boolean
        ReadOnly Property DialInfo As DialInfo
        ReadOnly Property ReasonOfState As String
        Sub Start()
        Sub Answer()
        Sub Reject()
        Sub HangUp()
        Sub ToggleHold()
        Sub BlindTransfer(target As String)
    End Interface

    Public Class SoftPhoneFactory

        ''' <summary>The IPv4 addresses of this machine's working network interfaces, loopback included.</summary>
        Public Shared Function GetAddressList() As List(Of IPAddress)
            Dim list As New List(Of IPAddress)
            For Each adapter In NetworkInterface.GetAllNetworkInterfaces()
                If adapter.OperationalStatus <> OperationalStatus.Up AndAlso adapter.NetworkInterfaceType <> NetworkInterfaceType.Loopback Then Continue For
                For Each address In adapter.GetIPProperties().UnicastAddresses
                    If address.Address.AddressFamily = AddressFamily.InterNetwork AndAlso Not list.Contains(address.Address) Then list.Add(address.Address)
                Next
            Next
            Return list
        End Function

        ''' <summary>The first address that is not loopback, or loopback on a machine without a network.</summary>
        Public Shared Function GetLocalIP() As IPAddress
            Dim address = GetAddressList().FirstOrDefault(Function(a) Not IPAddress.IsLoopback(a))
            Return If(address, IPAddress.Loopback)
        End Function

        Public Shared Function CreateSoftPhone(localAddress As IPAddress, minPortRange As Integer, maxPortRange As Integer) As ISoftPhone
            Return New SoftPhone()
        End Function

        Public Shared Function CreateSoftPhone(localAddress As String, minPortRange As Integer, maxPortRange As Integer) As ISoftPhone
            IPAddress.Parse(localAddress)
            Return New SoftPhone()
        End Function

    End Class

    ''' <summary>The lines registered in this process, by SIP user name; a later registration of a name wins.</summary>
    Friend Module Registrar

        Private ReadOnly Lines As New Dictionary(Of String, PhoneLine)(StringComparer.OrdinalIgnoreCase)

        Friend Sub Add(line As PhoneLine)
            SyncLock Lines
                Lines(line.SIPAccount.UserName) = line
            End SyncLock
        End Sub

        Friend Sub Remove(line As PhoneLine)
            SyncLock Lines
                Dim found As PhoneLine = Nothing
                If Lines.TryGetValue(line.SIPAccount.UserName, found) AndAlso found Is line Then Lines.Remove(line.SIPAccount.UserName)
            End SyncLock
        End Sub

        ''' <summary>
        ''' Puts the caller's call through to the line that holds the number: the caller rings, then that line's
        ''' soft phone gets the incoming call, which rings in its turn.
        ''' </summary>
        Friend Sub Connect(caller As PhoneCall, number As String)
            Dim line As PhoneLine = Nothing
            SyncLock Lines
                Lines.TryGetValue(If(number, ""), line)
            End SyncLock
            If line IsNot Nothing AndAlso line.DoNotDisturb Then
                caller.SetState(CallState.Busy, 486)
                Return
            End If
            caller.SetState(CallState.Ringing, 180)
            If line Is Nothing OrElse caller.CallState <> CallState.Ringing Then Return

            Dim account = caller.Line.SIPAccount
            Dim incoming As New PhoneCall(line, True, New DialInfo(account.UserName, account.DisplayName, number))
            incoming.Remote = caller
            caller.Remote = incoming
            line.Phone.OnIncomingCall(incoming)
            If incoming.CallState = CallState.Created Then incoming.SetState(CallState.Ringing, 180)
        End Sub

    End Module

    Friend Class SoftPhone
        Implements ISoftPhone

        Private ReadOnly Lines As New List(Of PhoneLine)

        Public Event IncomingCall As EventHandler(Of VoIPEventArgs(Of IPhoneCall)) Implements ISoftPhone.IncomingCall

        Friend Sub OnIncomingCall(phoneCall As PhoneCall)
            RaiseEvent IncomingCall(Me, New VoIPEventArgs(Of IPhoneCall)(phoneCall))
        End Sub

        Public Function CreatePhoneLine(config As PhoneLineConfiguration) As IPhoneLine Implements ISoftPhone.CreatePhoneLine
            Dim line As New PhoneLine(Me, config.SIPAccount)
            Lines.Add(line)
            Return line
        End Function

        Public Sub RegisterPhoneLine(line As IPhoneLine) Implements ISoftPhone.RegisterPhoneLine
            Dim ownLine = DirectCast(line, PhoneLine)
            ownLine.SetState(RegState.RegistrationRequested)
            Registrar.Add(ownLine)
            ownLine.SetState(RegState.RegistrationSucceeded)
        End Sub

        Public Sub UnregisterPhoneLine(line As IPhoneLine) Implements ISoftPhone.UnregisterPhoneLine
            Dim ownLine = DirectCast(line, PhoneLine)
            ownLine.SetState(RegState.UnregRequested)
            Registrar.Remove(ownLine)
            ownLine.SetState(RegState.NotRegistered)
        End Sub

        Public Function CreateCallObject(line As IPhoneLine, dialParameters As DialParameters) As IPhoneCall Implements ISoftPhone.CreateCallObject
            Dim dial = dialParameters.Dial
            Return New PhoneCall(DirectCast(line, PhoneLine), False, New DialInfo(dial, dial, dial))
        End Function

        ''' <summary>The soft phone's lines leave the registrar without a state change, as on a closed connection.</summary>
        Public Sub Close() Implements ISoftPhone.Close
            For Each line In Lines
                Registrar.Remove(line)
            Next
        End Sub

    End Class

    Friend Class PhoneLine
        Implements IPhoneLine

        Friend ReadOnly Phone As SoftPhone

        Friend Sub New(phone As SoftPhone, account As SIPAccount)
            Me.Phone = phone
            SIPAccount = account
        End Sub

        Public Event RegistrationStateChanged As EventHandler(Of RegistrationStateChangedArgs) Implements IPhoneLine.RegistrationStateChanged
        Public ReadOnly Property SIPAccount As SIPAccount Implements IPhoneLine.SIPAccount
        Public ReadOnly Property RegState As RegState = RegState.NotRegistered Implements IPhoneLine.RegState
        Public Property DoNotDisturb As Boolean Implements IPhoneLine.DoNotDisturb

        Friend Sub SetState(state As RegState)
            _RegState = state
            RaiseEvent RegistrationStateChanged(Me, New RegistrationStateChangedArgs(state))
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Registrar.Remove(Me)
            _RegState = RegState.NotRegistered
        End Sub

    End Class

    Friend Class PhoneCall
        Implements IPhoneCall

        Friend ReadOnly Line As PhoneLine
        ''' <summary>The call at the other end while both are in this process.</summary>
        Friend Remote As PhoneCall
        Private LocalHold As Boolean

        Friend Sub New(line As PhoneLine, incoming As Boolean, info As DialInfo)
            Me.Line = line
            IsIncoming = incoming
            DialInfo = info
        End Sub

        Public Event CallStateChanged As EventHandler(Of CallStateChangedArgs) Implements IPhoneCall.CallStateChanged
        Public ReadOnly Property CallState As CallState = CallState.Created Implements IPhoneCall.CallState
        Public ReadOnly Property IsIncoming As Boolean Implements IPhoneCall.IsIncoming
        Public ReadOnly Property DialInfo As DialInfo Implements IPhoneCall.DialInfo
        Public ReadOnly Property ReasonOfState As String = "" Implements IPhoneCall.ReasonOfState

        Public ReadOnly Property PhoneLine As IPhoneLine Implements IPhoneCall.PhoneLine
            Get
                Return Line
            End Get
        End Property

        Friend Sub SetState(state As CallState, statusCode As Integer, Optional [error] As CallError = CallError.None, Optional reason As String = "")
            _CallState = state
            _ReasonOfState = reason
            RaiseEvent CallStateChanged(Me, New CallStateChangedArgs(state, statusCode, [error]))
        End Sub

        Public Sub Start() Implements IPhoneCall.Start
            If IsIncoming OrElse CallState <> CallState.Created Then Return
            If Line.RegState <> RegState.RegistrationSucceeded Then
                SetState(CallState.Error, 0, CallError.LineNotRegistered, "Line not registered")
                Return
            End If
            SetState(CallState.Setup, 100)
            Registrar.Connect(Me, DialInfo.Dial)
        End Sub

        Public Sub Answer() Implements IPhoneCall.Answer
            If Not IsIncoming OrElse Not CallState.IsRinging() Then Return
            SetState(CallState.InCall, 200)
            If Remote IsNot Nothing Then Remote.SetState(CallState.InCall, 200)
        End Sub

        Public Sub Reject() Implements IPhoneCall.Reject
            If IsIncoming AndAlso CallState.IsRinging() Then EndBoth(CallState.Rejected, 603)
        End Sub

        Public Sub HangUp() Implements IPhoneCall.HangUp
            If CallState.IsCallEnded() Then Return
            If CallState.IsTalking() Then
                EndBoth(CallState.Completed, 200)
            ElseIf IsIncoming Then
                Reject()
            Else
                EndBoth(CallState.Cancelled, 487)
            End If
        End Sub

        ''' <summary>Holds or resumes this end; each end shows who holds: LocalHeld, RemoteHeld, both InactiveHeld.</summary>
        Public Sub ToggleHold() Implements IPhoneCall.ToggleHold
            If Not CallState.IsTalking() Then Return
            LocalHold = Not LocalHold
            ShowHold()
            If Remote IsNot Nothing Then Remote.ShowHold()
        End Sub

        Private Sub ShowHold()
            Dim remoteHold = Remote IsNot Nothing AndAlso Remote.LocalHold
            If LocalHold AndAlso remoteHold Then
                SetState(CallState.InactiveHeld, 200)
            ElseIf LocalHold Then
                SetState(CallState.LocalHeld, 200)
            ElseIf remoteHold Then
                SetState(CallState.RemoteHeld, 200)
            Else
                SetState(CallState.InCall, 200)
            End If
        End Sub

        ''' <summary>
        ''' Hands the other end over to the target: this end goes Transferring and then Completed; the other end
        ''' goes Transferring and is put through to the target as if it had dialled it.
        ''' </summary>
        Public Sub BlindTransfer(target As String) Implements IPhoneCall.BlindTransfer
            If String.IsNullOrEmpty(target) OrElse Not CallState.IsTalking() Then Return
            Dim other = Remote
            Remote = Nothing
            SetState(CallState.Transferring, 202)
            If other IsNot Nothing Then
                other.Remote = Nothing
                other.LocalHold = False
                other.SetState(CallState.Transferring, 202)
                Registrar.Connect(other, target)
            End If
            SetState(CallState.Completed, 200)
        End Sub

        Private Sub EndBoth(state As CallState, statusCode As Integer)
            Dim other = Remote
            Remote = Nothing
            SetState(state, statusCode)
            If other IsNot Nothing Then
                other.Remote = Nothing
                other.SetState(state, statusCode)
            End If
        End Sub

    End Class

End Namespace
