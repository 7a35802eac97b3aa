Imports Ozeki.VoIP
Imports Xunit

' The soft phone is one shared instance and its controls are Windows Forms controls: the tests run one
' after another, under Xvfb.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Another party on the Ozeki stand-in: a soft phone of its own with one registered line, which dials,
''' answers and is rung like the other end of a real line. It keeps its last incoming call and the states
''' its calls went through.
''' </summary>
Public Class RemoteParty
    Implements IDisposable

    Private ReadOnly SoftPhone As ISoftPhone = SoftPhoneFactory.CreateSoftPhone(SoftPhoneFactory.GetLocalIP(), 30000, 30100)
    Public ReadOnly Line As IPhoneLine
    Public ReadOnly States As New List(Of CallState)
    Public LastCall As IPhoneCall

    Public Sub New(userName As String)
        Line = SoftPhone.CreatePhoneLine(New PhoneLineConfiguration(New SIPAccount(True, "Party " & userName, userName, userName, "", "127.0.0.1", 5060)))
        SoftPhone.RegisterPhoneLine(Line)
        AddHandler SoftPhone.IncomingCall, Sub(s, e)
                                               Watch(e.Item)
                                           End Sub
    End Sub

    Private Sub Watch(phoneCall As IPhoneCall)
        LastCall = phoneCall
        AddHandler phoneCall.CallStateChanged, Sub(s, e) States.Add(e.State)
    End Sub

    Public Function Dial(number As String) As IPhoneCall
        Dim c = SoftPhone.CreateCallObject(Line, New DialParameters(number))
        Watch(c)
        c.Start()
        Return c
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        SoftPhone.Close()
    End Sub

End Class

''' <summary>
''' Each test starts from the shared phone set up on the account 100 and registered, with every event it
''' raises written into Log; at the end the call is dropped, the phone disposed and the handlers removed.
''' </summary>
Public MustInherit Class PhoneTest
    Implements IDisposable

    Protected ReadOnly Phone As ObdaBex.VoIP.VoIPSoftPhone = ObdaBex.VoIP.VoIPSoftPhone.GetInstance
    Protected ReadOnly Log As New List(Of String)
    ''' <summary>What the setting up logged; Log starts empty after it.</summary>
    Protected ReadOnly SetupLog As String()
    Protected Started As ObdaBex.VoIP.PhoneCallStat
    Protected Ended As ObdaBex.VoIP.PhoneCallStat
    Private ReadOnly Parties As New List(Of RemoteParty)

    Protected Sub New()
        AddHandler Phone.PhoneRegistrationChanged, AddressOf OnRegistration
        AddHandler Phone.PhoneCallStateHasChanged, AddressOf OnState
        AddHandler Phone.IncomingCall, AddressOf OnIncoming
        AddHandler Phone.CallStarted, AddressOf OnStarted
        AddHandler Phone.CallEnded, AddressOf OnEnded
        AddHandler Phone.PhoneLineDNDChanged, AddressOf OnDND
        AddHandler Phone.MediaConnected, AddressOf OnMedia
        Phone.MessageLanguage = ObdaBex.VoIP.Enumerators.LanguageType.Default
        Phone.InitializeSoftPhone("", "Agent 100", "100", "100", "secret", "127.0.0.1", "", True)
        SetupLog = Log.ToArray()
        Log.Clear()
    End Sub

    Protected Function Party(userName As String) As RemoteParty
        Dim p As New RemoteParty(userName)
        Parties.Add(p)
        Return p
    End Function

    ''' <summary>The phone dials a party that answers; the log starts with the conversation.</summary>
    Protected Function CallParty(userName As String) As RemoteParty
        Dim p = Party(userName)
        Phone.Dial(userName, ObdaBex.VoIP.Enumerators.PhoneCallType.Audio, "")
        p.LastCall.Answer()
        Log.Clear()
        Return p
    End Function

    Private Sub OnRegistration(sender As Object, registered As Boolean, state As ObdaBex.VoIP.Enumerators.PhoneLineState)
        Log.Add($"line {registered} {state}")
    End Sub
    Private Sub OnState(sender As Object, info As ObdaBex.VoIP.PhoneCallInfo, state As ObdaBex.VoIP.Enumerators.PhoneCallState)
        Log.Add($"{state} {info.Direction} {info.Dial}")
    End Sub
    Private Sub OnIncoming(sender As Object, info As ObdaBex.VoIP.PhoneCallInfo)
        Log.Add($"incoming {info.Dial}")
    End Sub
    Private Sub OnStarted(sender As Object, stat As ObdaBex.VoIP.PhoneCallStat, custom As Object)
        Started = stat
    End Sub
    Private Sub OnEnded(sender As Object, stat As ObdaBex.VoIP.PhoneCallStat, custom As Object)
        Ended = stat
    End Sub
    Private Sub OnDND(sender As Object, line As IPhoneLine, dnd As Boolean)
        Log.Add($"dnd {dnd}")
    End Sub
    Private Sub OnMedia(sender As Object, e As EventArgs)
        Log.Add("media")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Phone.ResetPhoneCall()
        Phone.SetDND(False)
        Phone.Dispose()
        For Each p In Parties
            p.Dispose()
        Next
        RemoveHandler Phone.PhoneRegistrationChanged, AddressOf OnRegistration
        RemoveHandler Phone.PhoneCallStateHasChanged, AddressOf OnState
        RemoveHandler Phone.IncomingCall, AddressOf OnIncoming
        RemoveHandler Phone.CallStarted, AddressOf OnStarted
        RemoveHandler Phone.CallEnded, AddressOf OnEnded
        RemoveHandler Phone.PhoneLineDNDChanged, AddressOf OnDND
        RemoveHandler Phone.MediaConnected, AddressOf OnMedia
    End Sub

    ''' <summary>
    ''' Answers the modal dialog of type T that the action opens: a timer on the dialog's message loop hands
    ''' it to answer (which sets the dialog's result). A dialog that never opens leaves nothing waiting.
    ''' </summary>
    Protected Shared Sub WithDialog(Of T As Form)(action As Action, answer As Action(Of T))
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   Dim dialog = Application.OpenForms.OfType(Of T)().FirstOrDefault()
                                   If dialog Is Nothing OrElse Not dialog.Visible Then Return
                                   timer.Stop()
                                   answer(dialog)
                               End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Dispose()
        End Try
    End Sub

End Class
