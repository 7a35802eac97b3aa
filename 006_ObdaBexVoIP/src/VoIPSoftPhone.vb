' Wraps a SIP softphone from the Ozeki VoIP library as one shared object that registers a single
' phone line, places and receives calls, and reports their progress to the host application
' through its own events. InitializeSoftPhone must run first: it builds the softphone, the line
' and MediaHandlers, and sets IsActive, which gates several of the outgoing events. Line and call
' events from the library come in through Line_RegistrationStateChanged, SoftPhone_IncomingCall
' and Call_CallStateChanged. These update the shared state under the _sync lock: the current
' PhoneCall, the mapped call state, the start and end times and the answered flag. They also start
' and stop ringing tones, attach or detach audio, and raise CallStarted and CallEnded with
' PhoneCallStat records. Only one call at a time is held as PhoneCall. Recording, volume and mute
' go through MediaHandlers, and each step is written to a text log in the temp folder when
' LogActive is set.
Imports Ozeki.VoIP
Imports Ozeki.Common
Imports System.Net
Imports System.Net.NetworkInformation
Imports System.IO
Imports System.Runtime.InteropServices
Imports ObdaBex.Workspace
''' <summary>
''' Dispose tears down the line, media and softphone; InitializeSoftPhone does its own teardown of a
''' previous softphone, so it can be called again without Dispose in between.
''' </summary>
Public Class VoIPSoftPhone
    Implements IDisposable

    ''' <summary>
    ''' CallStarted is raised when a call reaches InCall; CustomPhoneCallInfo is the
    ''' CustomPhoneCallInformation field, passed through unchanged.
    ''' </summary>
    Public Delegate Sub CallStartedEventHandler(sender As Object, Stat As PhoneCallStat, CustomPhoneCallInfo As Object)
    Public Delegate Sub CallErrorOccuredEventHandler(sender As Object, ErrorDesctiption As String)

    ''' <summary>
    ''' Normally written through the PhoneCall property, whose setter resets per-call values and
    ''' re-attaches media.
    ''' </summary>
    Private _PhoneCall As IPhoneCall
    Private _PhoneLine As IPhoneLine
    ''' <summary>
    ''' Replaced on each InitializeSoftPhone, after the previous instance has been closed there.
    ''' </summary>
    Private softPhone As ISoftPhone
    ''' <summary>
    ''' Holds the dialed number (without prefix) for outgoing calls, or the caller display for
    ''' incoming ones; StartRecord also uses it to name default recording files.
    ''' </summary>
    Dim OtherPartyName As String = ""
    ''' <summary>
    ''' Dialed number for outgoing calls or caller ID for incoming ones; exposed through
    ''' GetPhoneNumber.
    ''' </summary>
    Dim OtherPartyID As String = ""
    ''' <summary>
    ''' Passed as the last argument of CallStarted and CallEnded.
    ''' </summary>
    Dim CustomPhoneCallInformation As Object = Nothing
    ''' <summary>
    ''' User name from the last InitializeSoftPhone. CallStarted reports it, while CallEnded reports
    ''' the line's RegisterName instead.
    ''' </summary>
    Dim SIPUserName As String = ""
    ''' <summary>
    ''' Becomes True when the current call reaches InCall, and the PhoneCall setter resets it to
    ''' False for each new call; both PhoneCallStat records report it.
    ''' </summary>
    Dim AnsweredCall As Boolean = False
    ''' <summary>
    ''' Name given to the last recording started; it is kept after StopRecord so GetRecordedFileName
    ''' still returns it.
    ''' </summary>
    Dim RecordingFileName As String = ""
    ''' <summary>
    ''' Set only at the end of a successful InitializeSoftPhone; the Catch there clears it.
    ''' </summary>
    Dim _Active As Boolean = False
    ''' <summary>
    ''' Passed to CreateSoftPhone as its minimum and maximum port arguments.
    ''' </summary>
    Dim MinPort = 20000
    Dim MaxPort = 20500

    ''' <summary>
    ''' Chooses the labels returned by GetCallStateText; only Croatian has its own text.
    ''' </summary>
    Dim _MessageLanguage As Enumerators.LanguageType = Enumerators.LanguageType.Default


    Public Delegate Sub CallEndedEventHandler(sender As Object, Stat As PhoneCallStat, CustomPhoneCallInfo As Object)

    ''' <summary>
    ''' Lock taken by the public call methods and the library event handlers whenever they read or
    ''' replace PhoneCall or drive the media handlers.
    ''' </summary>
    Private _sync As Object

    ' Delegates
    Public Delegate Sub IncomingCallEventHandler(sender As Object, phoneCallInfo As PhoneCallInfo)
    ''' <summary>
    ''' Registered is IsRegistered read at raise time; PhoneLineState is the value just mapped from
    ''' the new registration state.
    ''' </summary>
    Public Delegate Sub PhoneRegistrationChangedEventHandler(sender As Object, Registered As Boolean, PhoneLineState As Enumerators.PhoneLineState)
    Public Delegate Sub PhoneCallStateHasChangedEventHandler(sender As Object, PhoneCallInfo As PhoneCallInfo, PhoneCallState As Enumerators.PhoneCallState)
    Public Delegate Sub PhoneLineDNDChangedEventHandler(sender As Object, PhoneLine As IPhoneLine, DND As Boolean)
    ''' <summary>
    ''' Both arguments are ByRef so handlers could write back, but MakeManualPhoneNumberEntry passes
    ''' literals and reads nothing back.
    ''' </summary>
    Public Delegate Sub ManualPhoneNumberEntryEventHandler(sender As Object, ByRef PhoneNumber As String, ByRef cancel As Boolean)
    Public Delegate Sub MediaConnectedEventHandler(sender As Object, e As EventArgs)
    ''' <summary>
    ''' A handler that sets cancel to True stops Dial before any call object is created.
    ''' </summary>
    Public Delegate Sub BeforeStartCallEventHandler(sender As Object, PhoneNumber As String, ByRef cancel As Boolean)
    ''' <summary>
    ''' Raised only after a number is typed into the dialog; setting cancel to True makes Dial stop
    ''' there, leaving the number to the handler.
    ''' </summary>
    Public Delegate Sub AfterManualPhoneNumberEntryEventHandler(sender As Object, PhoneNumber As String, ByRef cancel As Boolean)


    ''' <summary>
    ''' Created lazily on first read of GetInstance; the constructor is Public, so separate
    ''' instances can still be made with New.
    ''' </summary>
    Private Shared Singleton As VoIPSoftPhone
    Public Shared ReadOnly Property GetInstance As VoIPSoftPhone
        Get
            If (Not Singleton Is Nothing) Then
                Return Singleton
            End If
            Singleton = New VoIPSoftPhone
            Return Singleton
        End Get
    End Property

    Public Property MessageLanguage As Enumerators.LanguageType
        Set(value As Enumerators.LanguageType)
            _MessageLanguage = value
        End Set
        Get
            Return _MessageLanguage
        End Get
    End Property
    ''' <summary>
    ''' Candidate local addresses as reported by SoftPhoneFactory.GetAddressList.
    ''' </summary>
    Public ReadOnly Property LocalIPAddressList As List(Of IPAddress)
        Get
            Return SoftPhoneFactory.GetAddressList()
        End Get
    End Property


    ''' <summary>
    ''' Initialize the Voip and SIP data
    ''' </summary>
    ''' <param name="LocalIPAddress">Local IP Address to bind</param>
    ''' <param name="DisplayName">Display name for caller id</param>
    ''' <param name="UserName">SIP user name for voip server</param>
    ''' <param name="RegisterName">Reg name for voip server</param>
    ''' <param name="Password">Password for voip server</param>
    ''' <param name="Domain">Domain for voip server(xxx.xxx.xxx.xxx)</param>
    ''' <param name="Proxy">Leave empty</param>
    ''' <param name="RegReq">Required for registration, can be True</param>
    Public Sub InitializeSoftPhone(LocalIPAddress As String, DisplayName As String, UserName As String, RegisterName As String, Password As String,
                                   Domain As String, Proxy As String, RegReq As Boolean)

        ' Any exception in the setup below lands in the Catch, which leaves IsActive False.
        Try
            WriteToLog("Start: InitializeSoftPhone")
            ' Credentials are applied only when the library's license manager does not already
            ' report a trial license, and before any softphone is created.
            If LicenseManager.Instance.LicenseType <> LicenseType.Trial Then
                Ozeki.Common.LicenseManager.Instance.SetLicense("YOUR-OZEKI-LICENSE-ID", "YOUR-OZEKI-LICENSE-KEY")
            End If
            ' A repeated initialization first tears down the previous softphone: it unregisters if
            ' registered, detaches this instance's handlers, disposes the line and closes the
            ' softphone.
            If (Not softPhone Is Nothing) Then
                If (PhoneLine.RegState = RegState.RegistrationSucceeded) Then
                    softPhone.UnregisterPhoneLine(PhoneLine)
                End If
                ' Handlers are removed before the old objects are closed, so the old softphone and
                ' line no longer reach this instance.
                RemoveHandler softPhone.IncomingCall, AddressOf SoftPhone_IncomingCall
                UnsubscribeFromLineEvents()
                PhoneLine.Dispose()
                softPhone.Close()
            End If

            ' The account is built with a fixed port of 5060 whatever the Domain is; SIPUserName
            ' is kept for the CallStarted record.
            Dim sipAccount = New SIPAccount(True, DisplayName, UserName, RegisterName, Password, Domain, 5060)
            SIPUserName = UserName

            ' The default local address is read even when an explicit bind address is given; it is
            ' used only when LocalIPAddress is empty.
            Dim ipAdress As IPAddress = SoftPhoneFactory.GetLocalIP()
            Dim bindIP = LocalIPAddress
            ' An empty LocalIPAddress binds to SoftPhoneFactory.GetLocalIP; otherwise the string
            ' is handed to CreateSoftPhone as given.
            If bindIP = "" Then
                softPhone = SoftPhoneFactory.CreateSoftPhone(ipAdress, MinPort, MaxPort)
            Else
                softPhone = SoftPhoneFactory.CreateSoftPhone(bindIP, MinPort, MaxPort)
            End If

            Dim natConfiguration = New Ozeki.Network.NatConfiguration()  'create a nat configuration object
            natConfiguration.AutoDetect = True 'set automatic discovery
            Dim config As New Ozeki.VoIP.PhoneLineConfiguration(sipAccount)
            config.NatConfig = natConfiguration
            ' Line events are subscribed before RegisterPhoneLine, so the first registration state
            ' change already reaches Line_RegistrationStateChanged.
            PhoneLine = softPhone.CreatePhoneLine(config)
            SubscribeToLineEvents() 'subscribe to events
            AddHandler softPhone.IncomingCall, AddressOf SoftPhone_IncomingCall

            ' Register the SIPAccount connected to the IPhoneLine
            softPhone.RegisterPhoneLine(PhoneLine)
            ' mediaHandlers and MediaHandlers name the same property, since Visual Basic ignores
            ' case; a new instance is built on every initialization after the old one is disposed.
            If mediaHandlers IsNot Nothing Then mediaHandlers.Dispose()
            mediaHandlers = New MediaHandlers
            mediaHandlers.Init()
            ' MediaConnected is raised after the media handlers are initialized but while IsActive
            ' is still False.
            RaiseEvent MediaConnected(Me, New EventArgs)
            ' _Active is set last. If any earlier step throws, the Catch leaves it False,
            ' and every event gated on IsActive stays silent.
            _Active = True
            WriteToLog("End: InitializeSoftPhone")
        Catch ex As Exception
            _Active = False
            ' This Catch and the one in ResetPhoneCall are the only places that pass the exception
            ' to WriteToLog, so only they log its message and stack trace.
            WriteToLog("Error: InitializeSoftPhone", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Handle DND
    ''' </summary>
    Public Sub SetDND(ByVal dnd As Boolean)
        Try
            WriteToLog("Start: SetDND")
            ' Before InitializeSoftPhone there is no line; the call then does nothing and raises
            ' no event.
            If PhoneLine Is Nothing Then
                Exit Sub
            End If
            PhoneLine.DoNotDisturb = dnd
            ' Handlers get the line and the requested value; if setting DoNotDisturb throws, the
            ' event is skipped and only the error is logged.
            RaiseEvent PhoneLineDNDChanged(Me, PhoneLine, dnd)
            WriteToLog("End: SetDND")
        Catch ex As Exception
            WriteToLog("Error: SetDND")
        End Try
    End Sub


    ''' <summary>
    ''' Handle Hangup
    ''' </summary>
    Public Sub EndCall()
        Try
            WriteToLog("Start: EndCall")
            If Not PhoneCall Is Nothing Then
                ' An incoming call that is still ringing is rejected; every other case, including
                ' an outgoing call still ringing, goes through HangUp.
                If PhoneCall.CallState = CallState.Ringing AndAlso IsIncomingCall = True Then
                    PhoneCall.Reject()
                Else
                    PhoneCall.HangUp()
                End If
                ' Only the incoming flag is cleared here; PhoneCall itself stays set until the
                ' ended state arrives and DisposeCall clears it.
                _IsInComingCall = False
            End If
            WriteToLog("End: EndCall")
        Catch ex As Exception
            WriteToLog("Error: EndCall")
        End Try
    End Sub


    ''' <summary>
    ''' Handle answering the call
    ''' </summary>
    Public Sub AnswerCall()
        Try
            WriteToLog("Start: AnswerCall")
            ' Answering under _sync keeps PhoneCall from being swapped by an event handler between
            ' the null check and Answer.
            SyncLock _sync
                If PhoneCall Is Nothing Then
                    Exit Sub
                End If
                PhoneCall.Answer()
            End SyncLock
            WriteToLog("End: AnswerCall")
        Catch ex As Exception
            WriteToLog("Error: AnswerCall")
        End Try
    End Sub


    ''' <summary>
    ''' Call Reject
    ''' </summary>
    Private Sub RejectCall()
        ' Locked form of the reject branch of EndCall.
        Try
            WriteToLog("Start: RejectCall")
            SyncLock _sync
                If PhoneCall Is Nothing Then
                    Exit Sub
                End If
                PhoneCall.Reject()
            End SyncLock
            WriteToLog("End: RejectCall")
        Catch ex As Exception
            WriteToLog("Error: RejectCall")
        End Try
    End Sub


    ''' <summary>
    ''' Call HangUp
    ''' </summary>
    Private Sub HangUpCall()
        ' Locked form of the hang-up branch of EndCall.
        Try
            WriteToLog("Start: HangUpCall")
            SyncLock _sync
                If PhoneCall Is Nothing Then
                    Exit Sub
                End If
                PhoneCall.HangUp()
            End SyncLock
            WriteToLog("End: HangUpCall")
        Catch ex As Exception
            WriteToLog("Error: HangUpCall")
        End Try
    End Sub


    ''' <summary>
    ''' IncomingCall reaches handlers only once InitializeSoftPhone has completed.
    ''' </summary>
    Private Sub OnIncomingCall(callInfo As PhoneCallInfo)
        Try
            WriteToLog("Start: OnIncomingCall")
            If IsActive Then
                RaiseEvent IncomingCall(Me, callInfo)
            End If
            WriteToLog("End: OnIncomingCall")
        Catch ex As Exception
            WriteToLog("Error: OnIncomingCall")
        End Try
    End Sub

    ''' <summary>
    ''' Unlike PhoneCallStateHasChanged, this raw event is not gated by IsActive and carries the
    ''' library's call object itself.
    ''' </summary>
    Private Sub OnPhoneCallStateChanged(callObject As IPhoneCall)
        Try
            WriteToLog("Start: OnPhoneCallStateChanged")
            RaiseEvent PhoneCallStateChanged(Me, (New GEventArgs(Of IPhoneCall)(callObject)))
            WriteToLog("End: OnPhoneCallStateChanged")
        Catch ex As Exception
            WriteToLog("Error: OnPhoneCallStateChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Raw line event, not gated by IsActive; it is raised before PhoneLineState is updated.
    ''' </summary>
    Private Sub OnPhoneLineStateChanged(line As IPhoneLine)
        Try
            WriteToLog("Start: OnPhoneLineStateChanged")
            RaiseEvent PhoneLineStateChanged(Me, (New GEventArgs(Of IPhoneLine)(line)))
            WriteToLog("Stop: OnPhoneLineStateChanged")
        Catch ex As Exception
            WriteToLog("Error: OnPhoneLineStateChanged")
        End Try
    End Sub

    ''' <summary>
    ''' RegistrationStateChanged is the only line event this class subscribes to; without a line
    ''' nothing is attached.
    ''' </summary>
    Private Sub SubscribeToLineEvents()
        Try
            WriteToLog("Start: SubscribeToLineEvents")
            If PhoneLine Is Nothing Then
                Exit Sub
            End If
            AddHandler PhoneLine.RegistrationStateChanged, AddressOf Line_RegistrationStateChanged
            WriteToLog("End: SubscribeToLineEvents")
        Catch ex As Exception
            WriteToLog("Error: SubscribeToLineEvents")
        End Try
    End Sub

    ''' <summary>
    ''' RemoveHandler must name the same method that SubscribeToLineEvents added, or the old line
    ''' keeps calling into this instance.
    ''' </summary>
    Private Sub UnsubscribeFromLineEvents()
        Try
            WriteToLog("Start: UnsubscribeFromLineEvents")
            If PhoneLine Is Nothing Then
                Exit Sub
            End If
            RemoveHandler PhoneLine.RegistrationStateChanged, AddressOf Line_RegistrationStateChanged
            WriteToLog("End: UnsubscribeFromLineEvents")
        Catch ex As Exception
            WriteToLog("Error: UnsubscribeFromLineEvents")
        End Try
    End Sub


    ''' <summary>
    ''' Handles every registration change of the line created in InitializeSoftPhone.
    ''' </summary>
    Private Sub Line_RegistrationStateChanged(sender As Object, e As RegistrationStateChangedArgs)
        Try
            WriteToLog("Start: Line_RegistrationStateChanged")
            ' Events whose sender is not a phone line are ignored.
            Dim line = TryCast(sender, IPhoneLine)
            If line Is Nothing Then Return
            Dim newState = e.State
            ' Because PhoneLineStateChanged is raised first, its handlers still read the previous
            ' PhoneLineState; PhoneRegistrationChanged, raised after the update, carries the new
            ' one.
            OnPhoneLineStateChanged(line)
            ' The library state is mapped to this program's enumeration by
            ' VOIPFunctions.GetPhoneLineState.
            _PhoneLineState = VOIPFunctions.GetPhoneLineState(newState)
            RaiseEvent PhoneRegistrationChanged(Me, IsRegistered, PhoneLineState)
            WriteToLog("End: Line_RegistrationStateChanged")
        Catch ex As Exception
            WriteToLog("Error: Line_RegistrationStateChanged")
        End Try
    End Sub


    ''' <summary>
    ''' Dial number
    ''' </summary>
    Public Sub Dial(dialNumber As String, callType As Enumerators.PhoneCallType, DialPrefix As String)
        Try
            WriteToLog("Start: Dial")
            Dim customNumberHandling As Boolean = False
            ' An empty number opens the entry dialog instead of dialing; cancelling it ends Dial
            ' without raising any event.
            If String.IsNullOrEmpty(dialNumber) Then
                Dim frm = New frmPhoneNumberEntry
                If frm.ShowDialog <> DialogResult.OK Then Exit Sub

                ' The dialog's number is trimmed, so an entry of only spaces also ends Dial.
                dialNumber = Trim(frm.GetDialedNumber)
                If String.IsNullOrEmpty(dialNumber) Then Exit Sub

                customNumberHandling = False
                ' customNumberHandling goes in ByRef; a handler that sets it True takes over the
                ' number, and Dial stops.
                RaiseEvent AfterManualPhoneNumberEntry(Me, dialNumber, customNumberHandling)
                If customNumberHandling Then
                    Exit Sub
                End If
            End If
            ' The number is recorded without DialPrefix, so GetPhoneNumber and the recording name
            ' show the number as entered.
            OtherPartyID = dialNumber
            OtherPartyName = dialNumber

            ' The prefix is joined in front of the number as plain text: prefix "0" and number
            ' "123" dial "0123".
            Dim dialParam As New Ozeki.VoIP.DialParameters(DialPrefix & dialNumber)
            dialParam.CallType = VOIPFunctions.GetCallType(callType)
            customNumberHandling = False
            ' Raised for every dial, manual or given; the handler sees the number without prefix
            ' and cannot change it, only cancel.
            RaiseEvent BeforeStartCall(Me, dialNumber, customNumberHandling)
            If customNumberHandling Then
                Exit Sub
            End If

            ' The new call is created on the line from InitializeSoftPhone and handed to
            ' StartCall, which makes it current only when no other call is.
            Dim newCall = softPhone.CreateCallObject(PhoneLine, dialParam)
            StartCall(newCall)
            WriteToLog("End: Dial")
        Catch ex As Exception
            WriteToLog("Error: Dial")
        End Try
    End Sub


    ''' <summary>
    ''' Transfer call to number
    ''' </summary>
    Public Sub TransferCall(Optional ByVal PhoneNumber As String = "", Optional ByVal ShowInputForm As Boolean = False)
        Try
            WriteToLog("Start: TransferCall")
            If PhoneCall Is Nothing Then
                Exit Sub
            End If

            ' The given number is trimmed, so "  123 " transfers to "123".
            Dim transferNumber As String = Trim(PhoneNumber)
            ' With ShowInputForm the dialog's entry replaces PhoneNumber entirely, even when a
            ' number was passed.
            If ShowInputForm Then
                transferNumber = GetUserPhoneNumberEntry()
            End If

            ' An empty number, from either source, leaves the call untouched.
            If transferNumber = "" Then
                Exit Sub
            End If

            ' Unlike the BlindTransfer method, this transfer is done without taking _sync.
            PhoneCall.BlindTransfer(transferNumber)
            WriteToLog("End: TransferCall")
        Catch ex As Exception
            WriteToLog("Error: TransferCall")
        End Try
    End Sub

    ''' <summary>
    ''' DND Info
    ''' </summary>
    Public Function GetDNDInfo() As Boolean?
        ' Nothing means the DND state is unknown: no line yet, or reading it threw; otherwise the
        ' line's current setting.
        Try
            If PhoneLine Is Nothing Then
                Return Nothing
            End If
            Return PhoneLine.DoNotDisturb
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Opens its own entry dialog and reads the PhoneNumber text box, trimmed; cancel or any error
    ''' gives an empty string.
    ''' </summary>
    Private Shared Function GetUserPhoneNumberEntry() As String
        Try
            Dim frm = New frmPhoneNumberEntry
            If frm.ShowDialog <> DialogResult.OK Then
                Return String.Empty
            End If
            Return frm.PhoneNumber.Text.Trim
        Catch ex As Exception
            Return String.Empty
        End Try
    End Function

    ''' <summary>
    ''' Takes _sync so the current-call check, the subscription and Start happen as one step.
    ''' </summary>
    Private Sub StartCall(callObject As IPhoneCall)
        Try
            WriteToLog("Start: StartCall")
            SyncLock _sync
                If callObject Is Nothing Then Exit Sub
                ' An existing current call keeps that role; the new call is still subscribed and
                ' started, and its state changes are handled like any other.
                If PhoneCall Is Nothing Then PhoneCall = callObject
                ' Events are attached before Start, so the first state changes of the new call are
                ' not lost.
                SubscribeToCallEvents(callObject)
                callObject.Start()
            End SyncLock
            WriteToLog("End: StartCall")
        Catch ex As Exception
            WriteToLog("Error: StartCall")
        End Try
    End Sub

    ''' <summary>
    ''' Runs when the library reports a new inbound call; it registers the call, records the caller
    ''' and forwards the event.
    ''' </summary>
    Private Sub SoftPhone_IncomingCall(sender As Object, e As Global.Ozeki.Media.VoIPEventArgs(Of Global.Ozeki.VoIP.IPhoneCall))
        Try
            WriteToLog("Start: SoftPhone_IncomingCall")
            Dim incomingPhoneCall = e.Item
            SyncLock _sync
                ' The flag is set before the early exit below, so a call that ends at once still
                ' leaves it True until UnsubscribeFromCallEvents clears it.
                _IsInComingCall = True
                ' Subscribe to call events
                SubscribeToCallEvents(incomingPhoneCall)
                ' Immediate check if the call is already ended (ex: caller just hangs up right after the call arrives)
                If incomingPhoneCall.CallState.IsCallEnded() Then Exit Sub
                ' The new call becomes current only when no other call is; a second call arriving
                ' during a call stays in the background.
                If PhoneCall Is Nothing Then PhoneCall = incomingPhoneCall
                ' Caller details are read from the current call, which is the new call only when
                ' none was current before.
                OtherPartyID = PhoneCall.DialInfo.CallerID
                OtherPartyName = PhoneCall.DialInfo.CallerDisplay
            End SyncLock
            ' Create a new PhoneCallInfo object with all the important properties
            Dim callInfo = Converters.AsPhoneCallInfo(e.Item)
            ' Raise the IncomingCall event.
            OnIncomingCall(callInfo)
            WriteToLog("End: SoftPhone_IncomingCall")
        Catch ex As Exception
            WriteToLog("Error: SoftPhone_IncomingCall")
        End Try
    End Sub


    ''' <summary>
    ''' Phone call state changed
    ''' </summary>
    Private Sub Call_CallStateChanged(sender As Object, e As CallStateChangedArgs)
        Try
            ' Central handler for every subscribed call, current or not; it maps the state, raises
            ' events, drives tones and media, and cleans up ended calls.
            WriteToLog("Start: Call_CallStateChanged --- state: " & e.State.ToString)
            Dim statusCode = e.StatusCode
            Dim callObject = TryCast(sender, IPhoneCall)
            Dim newState As CallState = e.State
            Dim callInfo As PhoneCallInfo = Converters.AsPhoneCallInfo(callObject)
            ' The raw event goes out for every call regardless of IsActive.
            OnPhoneCallStateChanged(callObject)
            ' _PhoneCallState follows whichever call changed, not only the current one.
            _PhoneCallState = VOIPFunctions.GetPhoneCallState(newState)
            If IsActive Then
                RaiseEvent PhoneCallStateHasChanged(Me, callInfo, PhoneCallState.Value)
            End If

            ' Tones are stopped first so that the Ringing branch below can start the right one
            ' again; each check keeps its tone while the current call is still ringing in that
            ' direction.
            CheckStopRingback()
            CheckStopRingtone()
            SyncLock _sync
                Select Case (newState)
                    Case CallState.Ringing
                        ' An incoming ringing call plays the ringtone; an outgoing one plays the
                        ' ringback tone.
                        If callObject.IsIncoming Then
                            mediaHandlers.StartRingtone()
                        Else
                            mediaHandlers.StartRingback()
                        End If

                        Exit Select
                    Case CallState.Answered
                        ' Audio is attached and Answer called only when the Answered state carries
                        ' status code 183; other Answered reports change nothing here.
                        If statusCode = 183 Then
                            mediaHandlers.AttachAudio(callObject)
                            callObject.Answer()
                        End If

                        Exit Select
                    Case CallState.InCall
                        ' Marks the call as answered for the PhoneCallStat records.
                        AnsweredCall = True
                        ' The answered current call gets its audio here, in either direction.
                        If callObject.Equals(PhoneCall) Then mediaHandlers.AttachAudio(callObject)
                        ' Both times are set to now, so CurrentCallElapsedSeconds stays 0 until
                        ' RaiseCallEnded moves the end time.
                        _CurrentCallStartTime = Now
                        _CurrentCallEndTime = Now
                        ' The record describes the current PhoneCall with both times equal to now,
                        ' and uses SIPUserName as the user field.
                        Dim stat As New PhoneCallStat(SIPUserName, PhoneCall.DialInfo.CallerID, Now, Now, PhoneCall.IsIncoming, e.State.ToString, Converters.AsPhoneCallInfo(PhoneCall), AnsweredCall)
                        RaiseEvent CallStarted(Me, stat, CustomPhoneCallInformation)
                        Exit Select
                    Case CallState.Error
                        ' The error goes out with the library call object as sender.
                        phoneCall_CallErrorOccured(sender, e.[Error])
                        Exit Select
                    Case CallState.LocalHeld
                        ' On local hold the current call gets both audio and video attached again.
                        If PhoneCall.Equals(callObject) Then
                            mediaHandlers.AttachAudio(callObject)
                            mediaHandlers.AttachVideo(callObject)
                        End If

                        Exit Select
                End Select

                ' Completed and Rejected always detach media; any other state detaches only when
                ' IsCallEnded reports an ended call.
                Dim detachMedia As Boolean
                Select Case (newState)
                    Case CallState.Completed, CallState.Rejected
                        detachMedia = True
                    Case Else
                        detachMedia = newState.IsCallEnded()
                End Select

                ' Media is detached only when the changed call is the current one, so a background
                ' call ending leaves the current call's audio alone.
                If detachMedia AndAlso PhoneCall IsNot Nothing AndAlso PhoneCall.Equals(callObject) Then
                    mediaHandlers.DetachAudio()
                    mediaHandlers.DetachVideo()
                End If

                ' RaiseCallEnded runs before DisposeCall because it reads PhoneCall, which
                ' DisposeCall may clear.
                If newState.IsCallEnded() Then
                    ' The end of a call. Raise the CallEnded event.
                    RaiseCallEnded(e.State)
                    ' Also, release the call resources
                    DisposeCall(callObject)
                End If
            End SyncLock
            WriteToLog("End: Call_CallStateChanged")
        Catch ex As Exception
            WriteToLog("Error: Call_CallStateChanged")
        End Try
    End Sub


    ''' <summary>
    ''' Builds the CallEnded record from the current PhoneCall and the stored times; nothing is
    ''' raised while IsActive is False.
    ''' </summary>
    Private Sub RaiseCallEnded(State As CallState)
        Try
            WriteToLog("Start: RaiseCallEnded")
            If Not IsActive Then Exit Sub
            ' Start and end fall back to now: a call that never reached InCall has no start time
            ' (the setter cleared it), so it reports start and end both at the moment it ended.
            Dim startTime = Now
            Dim endTime = Now
            ' The end time is stamped here, so an answered call reports from InCall to this moment
            ' and CurrentCallElapsedSeconds then returns that span.
            _CurrentCallEndTime = Now
            If CurrentCallStartTime IsNot Nothing Then startTime = CurrentCallStartTime
            If CurrentCallEndTime IsNot Nothing Then endTime = CurrentCallEndTime
            ' The user field here is the line's RegisterName, while CallStarted uses SIPUserName.
            RaiseEvent CallEnded(Me, New PhoneCallStat(PhoneLine.SIPAccount.RegisterName, PhoneCall.DialInfo.CallerID, startTime, endTime, PhoneCall.IsIncoming, State.ToString, Converters.AsPhoneCallInfo(PhoneCall), AnsweredCall), CustomPhoneCallInformation)
            WriteToLog("End: RaiseCallEnded")
        Catch ex As Exception
            WriteToLog("Error: RaiseCallEnded")
        End Try
    End Sub

    Public Delegate Sub CallEndedCustomEventEventHandler(sender As Object, Stat As PhoneCallStat, CustomPhoneCallInfo As Object)


    ''' <summary>
    ''' Forwards a call error from Call_CallStateChanged as CallErrorOccured.
    ''' </summary>
    Private Sub phoneCall_CallErrorOccured(sender As Object, e As CallError)
        Try
            WriteToLog("Start: phoneCall_CallErrorOccured")
            ' The sender stays the call object, not this instance, and the description is the
            ' CallError's ToString.
            RaiseEvent CallErrorOccured(sender, e.ToString)
            WriteToLog("End: phoneCall_CallErrorOccured")
        Catch ex As Exception
            WriteToLog("Error: phoneCall_CallErrorOccured")
        End Try
    End Sub


    ''' <summary>
    ''' Keeps the ringback only while the current call is outgoing and ringing; with no current
    ''' call, or in any other state, it is stopped.
    ''' </summary>
    Private Sub CheckStopRingback()
        Try
            WriteToLog("Start: CheckStopRingback")
            SyncLock _sync
                Dim isOk As Boolean = True
                If PhoneCall IsNot Nothing AndAlso (PhoneCall.IsIncoming = False) AndAlso PhoneCall.CallState.IsRinging() Then
                    isOk = False
                End If

                If isOk Then
                    mediaHandlers.StopRingback()
                End If
            End SyncLock
            WriteToLog("End: CheckStopRingback")
        Catch ex As Exception
            WriteToLog("Error: CheckStopRingback")
        End Try
    End Sub

    ''' <summary>
    ''' Mirror of CheckStopRingback for the ringtone: kept only while the current call is incoming
    ''' and ringing.
    ''' </summary>
    Private Sub CheckStopRingtone()
        Try
            WriteToLog("Start: CheckStopRingtone")
            SyncLock _sync
                Dim isOk As Boolean = True
                If PhoneCall IsNot Nothing AndAlso (PhoneCall.IsIncoming = True) AndAlso PhoneCall.CallState.IsRinging() Then
                    isOk = False
                End If
                If isOk Then
                    mediaHandlers.StopRingtone()
                End If
            End SyncLock
            WriteToLog("End: CheckStopRingtone")
        Catch ex As Exception
            WriteToLog("Error: CheckStopRingtone")
        End Try
    End Sub

    ''' <summary>
    ''' Releases an ended call; it is called from Call_CallStateChanged while _sync is already held.
    ''' </summary>
    Private Sub DisposeCall(callObject As IPhoneCall)
        Try
            WriteToLog("Start: DisposeCall")
            SyncLock _sync
                UnsubscribeFromCallEvents(callObject)
                ' Going through the setter with Nothing also detaches media; the call times are
                ' kept, so the last call's times stay readable.
                If callObject.Equals(PhoneCall) Then PhoneCall = Nothing
                ' The state is cleared for any ended call, so GetCallStateText returns an empty
                ' string afterwards.
                _PhoneCallState = Nothing
            End SyncLock
            WriteToLog("End: DisposeCall")
        Catch ex As Exception
            WriteToLog("Error: DisposeCall")
        End Try
    End Sub

    Private Sub Call_InstantMessageReceived(sender As Object, e As InstantMessage)
    End Sub


    ''' <summary>
    ''' CallStateChanged is the only call event subscribed; every call is routed through
    ''' Call_CallStateChanged.
    ''' </summary>
    Private Sub SubscribeToCallEvents(callObject As IPhoneCall)
        Try
            WriteToLog("Start: SubscribeToCallEvents")
            If callObject Is Nothing Then Exit Sub
            AddHandler callObject.CallStateChanged, AddressOf Call_CallStateChanged

            WriteToLog("End: SubscribeToCallEvents")
        Catch ex As Exception
            WriteToLog("Error: SubscribeToCallEvents")
        End Try
    End Sub

    ''' <summary>
    ''' Must name the same handler as SubscribeToCallEvents so the ended call stops calling into
    ''' this instance.
    ''' </summary>
    Private Sub UnsubscribeFromCallEvents(callObject As IPhoneCall)
        Try
            WriteToLog("Start: UnsubscribeFromCallEvents")
            If callObject Is Nothing Then Exit Sub
            RemoveHandler callObject.CallStateChanged, AddressOf Call_CallStateChanged
            ' The incoming flag is cleared whichever call is released.
            _IsInComingCall = False
            WriteToLog("End: UnsubscribeFromCallEvents")
        Catch ex As Exception
            WriteToLog("Error: UnsubscribeFromCallEvents")
        End Try
    End Sub

    ''' <summary>
    ''' Unregisters and releases the line, the media handlers and the softphone; IsActive and the
    ''' shared instance are left as they are.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Try
            WriteToLog("Start: Dispose")
            SyncLock _sync
                If PhoneLine.RegState = RegState.RegistrationSucceeded Then
                    softPhone.UnregisterPhoneLine(PhoneLine)
                End If
                UnsubscribeFromLineEvents()
                PhoneLine.Dispose()
                mediaHandlers.Dispose()
                softPhone.Close()
                ' PhoneLineState reads Error after disposal until a new registration change
                ' arrives.
                _PhoneLineState = Enumerators.PhoneLineState.Error
            End SyncLock
            WriteToLog("End: Dispose")
        Catch ex As Exception
            WriteToLog("Error: Dispose")
        End Try
    End Sub

    ''' <summary>
    ''' Hangs up the current call and drops it at once, without waiting for the ended state.
    ''' </summary>
    Public Sub ResetPhoneCall()
        Try
            WriteToLog("Start: ResetPhoneCall")
            If PhoneCall Is Nothing Then
                Exit Sub
            End If
            ' The call's state handler stays attached after this; it is removed only when
            ' DisposeCall runs for that call.
            PhoneCall.HangUp()
            _IsInComingCall = False
            PhoneCall = Nothing
            WriteToLog("End: ResetPhoneCall")
        Catch ex As Exception
            WriteToLog("Error: ResetPhoneCall", ex)
        End Try
    End Sub


    ''' <summary>
    ''' Lets outside code raise CallEndedCustomEvent with its own record; it is suppressed while
    ''' IsActive is False.
    ''' </summary>
    Public Sub RaiseCallEndedCustomEvent(sender As Object, Stat As PhoneCallStat, CustomPhoneCallInfo As Object)
        Try
            WriteToLog("Start: RaiseCallEndedCustomEvent")
            If IsActive Then
                RaiseEvent CallEndedCustomEvent(sender, Stat, CustomPhoneCallInfo)
            End If
            WriteToLog("End: RaiseCallEndedCustomEvent")
        Catch ex As Exception
            WriteToLog("Error: RaiseCallEndedCustomEvent")
        End Try
    End Sub


    ''' <summary>
    ''' Converts the address to text and uses the string overload.
    ''' </summary>
    Public Function GetAdapterIPAddress(ServerIPAddress As IPAddress) As IPAddress
        Return GetAdapterIPAddress(ServerIPAddress.ToString)
    End Function

    Public Function GetAdapterIPAddress(ServerIPAddress As String) As IPAddress
        Try
            WriteToLog("Start: GetAdapterIPAddress")
            ' Anything that does not split into four dot-separated parts, such as an IPv6 address
            ' or a host name, returns Nothing.
            Dim ServerAddresses() = ServerIPAddress.Split(".")
            If ServerAddresses.Length = 4 Then
                For Each adapter As NetworkInterface In NetworkInterface.GetAllNetworkInterfaces()
                    Select Case adapter.NetworkInterfaceType
                        ' Only these adapter kinds are searched; the virtual adapter value comes
                        ' from this program's enumeration, cast to NetworkInterfaceType.
                        Case NetworkInterfaceType.Ethernet, NetworkInterfaceType.Ppp, CType(Enumerators.NetworkInterfaceTypeExtension.VirtualAdapter, NetworkInterfaceType), NetworkInterfaceType.GigabitEthernet, NetworkInterfaceType.Wireless80211, NetworkInterfaceType.VeryHighSpeedDsl, NetworkInterfaceType.FastEthernetFx, NetworkInterfaceType.FastEthernetT, NetworkInterfaceType.Ethernet3Megabit
                            For Each ip As UnicastIPAddressInformation In adapter.GetIPProperties().UnicastAddresses
                                ' Only IPv4 unicast addresses are compared.
                                If ip.Address.AddressFamily = Sockets.AddressFamily.InterNetwork Then
                                    Dim addresses() = ip.Address.ToString.Split(".")
                                    If addresses.Length = 4 Then
                                        If ServerAddresses(0) = addresses(0) AndAlso ServerAddresses(1) = addresses(1) AndAlso ServerAddresses(2) = addresses(2) Then
                                            WriteToLog("End: GetAdapterIPAddress")
                                            Return ip.Address
                                        End If
                                    End If
                                End If
                            Next

                    End Select
                Next
            End If
            WriteToLog("End: GetAdapterIPAddress")
            ' Nothing when no listed adapter shares the first three parts.
            Return Nothing
        Catch ex As Exception
            WriteToLog("Error: GetAdapterIPAddress")
            Return Nothing
        End Try
    End Function


    ''' <summary>
    ''' Same default address that InitializeSoftPhone binds to when no address is given.
    ''' </summary>
    Public Function GetDefaultIP() As IPAddress
        Return SoftPhoneFactory.GetLocalIP
    End Function


    ''' <summary>
    ''' Any recording in progress is stopped first, and RecordStopped is raised, before the new one
    ''' starts.
    ''' </summary>
    Public Sub StartRecord(Optional ByVal FileName As String = "")
        Try
            WriteToLog("Start: StartRecord")
            StopRecord()
            If mediaHandlers Is Nothing Then Exit Sub

            If Trim(FileName) = "" Then
                ' Default name: caller or number, then hour, minute and second without padding;
                ' caller "101" at 14:05:09 gives "101-14-5-9.wav".
                FileName = String.Format("{0}-{1}-{2}-{3}.wav", ToFileNamePart(OtherPartyName), DateTime.Now.Hour, DateTime.Now.Minute, DateTime.Now.Second)
            End If
            ' RecordingFileName is updated only after the file loads, so a load failure keeps the
            ' previous name.
            mediaHandlers.LoadRecordWavFile(FileName)
            RecordingFileName = FileName
            mediaHandlers.StartWavRecording()
            RaiseEvent RecordStarted(Me, New System.EventArgs)
            WriteToLog("End: StartRecord")
        Catch ex As Exception
            WriteToLog("Error: StartRecord")
        End Try
    End Sub

    ''' <summary>
    ''' Replaces every character listed by Path.GetInvalidFileNameChars with an underscore, so "a/b"
    ''' becomes "a_b"; Nothing gives an empty string.
    ''' </summary>
    Private Shared Function ToFileNamePart(value As String) As String
        If value Is Nothing Then Return String.Empty
        Dim invalid = Path.GetInvalidFileNameChars()
        Dim chars = value.ToCharArray()
        For i = 0 To chars.Length - 1
            If Array.IndexOf(invalid, chars(i)) >= 0 Then chars(i) = "_"c
        Next
        Return New String(chars)
    End Function

    Public Delegate Sub RecordStartedEventHandler(ByVal source As Object, ByVal e As EventArgs)
    Public Delegate Sub RecordStoppedEventHandler(ByVal source As Object, ByVal e As EventArgs)

    Public Event RecordStarted As RecordStartedEventHandler
    Public Event RecordStopped As RecordStoppedEventHandler


    ''' <summary>
    ''' Raises RecordStopped whenever media handlers exist, even if nothing was being recorded.
    ''' </summary>
    Public Sub StopRecord()
        Try
            WriteToLog("Start: StopRecord")
            If mediaHandlers Is Nothing Then Exit Sub
            mediaHandlers.StopWavRecording()
            RaiseEvent RecordStopped(Me, New System.EventArgs)
            WriteToLog("End: StopRecord")
        Catch ex As Exception
            WriteToLog("Error: StopRecord")
        End Try
    End Sub

    ''' <summary>
    ''' Same value as GetRecordingFileName.
    ''' </summary>
    Public Function GetRecordedFileName() As String
        Return RecordingFileName
    End Function

    ''' <summary>
    ''' False before InitializeSoftPhone has created media handlers.
    ''' </summary>
    Public ReadOnly Property IsRecording As Boolean
        Get
            Return mediaHandlers IsNot Nothing AndAlso mediaHandlers.IsRecording
        End Get
    End Property


    ''' <summary>
    ''' Speaker level input
    ''' </summary>
    Public Property SpeakerVolume As Single
        Set(ByVal value As Single)
            ' Without media handlers or a speaker the new value is dropped.
            If mediaHandlers Is Nothing OrElse mediaHandlers.Speaker Is Nothing Then Exit Property
            mediaHandlers.Speaker.Volume = value
        End Set
        Get
            ' Reads 0 when there is no speaker to ask.
            If mediaHandlers Is Nothing OrElse mediaHandlers.Speaker Is Nothing Then Return 0
            Return mediaHandlers.Speaker.Volume
        End Get
    End Property

    ''' <summary>
    ''' Speaker mute on/off
    ''' </summary>
    Public Property SpeakerMuted As Boolean
        Set(ByVal value As Boolean)
            ' Without a speaker the setting is dropped, and the getter reads False.
            If mediaHandlers Is Nothing OrElse mediaHandlers.Speaker Is Nothing Then Exit Property
            mediaHandlers.Speaker.Muted = value
        End Set
        Get
            If mediaHandlers Is Nothing OrElse mediaHandlers.Speaker Is Nothing Then Return False
            Return mediaHandlers.Speaker.Muted
        End Get
    End Property

    ''' <summary>
    ''' Microphone level input
    ''' </summary>
    Public Property MicrophoneVolume As Single
        Set(ByVal value As Single)
            ' Without media handlers or a microphone the new value is dropped.
            If mediaHandlers Is Nothing OrElse mediaHandlers.Microphone Is Nothing Then Exit Property
            mediaHandlers.Microphone.Volume = value
        End Set
        Get
            If mediaHandlers Is Nothing OrElse mediaHandlers.Microphone Is Nothing Then Return 0
            Return mediaHandlers.Microphone.Volume
        End Get
    End Property

    ''' <summary>
    ''' Microphone mute on/off
    ''' </summary>
    Public Property MicrophoneMuted As Boolean
        Set(ByVal value As Boolean)
            If mediaHandlers Is Nothing OrElse mediaHandlers.Microphone Is Nothing Then Exit Property
            mediaHandlers.Microphone.Muted = value
        End Set
        Get
            ' Reads False when there is no microphone to ask.
            If mediaHandlers Is Nothing OrElse mediaHandlers.Microphone Is Nothing Then Return False
            Return mediaHandlers.Microphone.Muted
        End Get
    End Property

    Public Sub MakeManualPhoneNumberEntry()
        Try
            WriteToLog("Start: MakeManualPhoneNumberEntry")
            ' Literals are passed for the ByRef arguments, so anything a handler writes back is
            ' not seen here.
            RaiseEvent ManualPhoneNumberEntry(Me, "", False)
            WriteToLog("End: MakeManualPhoneNumberEntry")
        Catch ex As Exception
            WriteToLog("Error: MakeManualPhoneNumberEntry")
        End Try
    End Sub

    ''' <summary>
    ''' Handles the ToggleHold the call
    ''' </summary>
    Public Sub ToggleHoldCall()
        Try
            WriteToLog("Start: ToggleHoldCall")
            ' Hold is toggled on the current call only; background calls are untouched.
            If PhoneCall Is Nothing Then Exit Sub
            PhoneCall.ToggleHold()
            WriteToLog("End: ToggleHoldCall")
        Catch ex As Exception
            WriteToLog("Error: ToggleHoldCall")
        End Try
    End Sub

    ''' <summary>
    ''' Transfer current call to number
    ''' </summary>
    Public Sub BlindTransfer(target As String)
        Try
            WriteToLog("Start: BlindTransfer")
            SyncLock _sync
                ' The target is used untrimmed, unlike TransferCall.
                If String.IsNullOrEmpty(target) Then Exit Sub
                If PhoneCall Is Nothing Then Exit Sub
                PhoneCall.BlindTransfer(target)
            End SyncLock
            WriteToLog("End: BlindTransfer")
        Catch ex As Exception
            WriteToLog("Error: BlindTransfer")
        End Try
    End Sub


    Private _ManualPhoneEntryViaEvent As Boolean = False
    Public Property ManualPhoneEntryViaEvent As Boolean
        Set(value As Boolean)
            _ManualPhoneEntryViaEvent = value
        End Set
        Get
            Return _ManualPhoneEntryViaEvent
        End Get
    End Property

    ''' <summary>
    ''' Nothing until a call state is seen, and again after DisposeCall.
    ''' </summary>
    Private Property _PhoneCallState As Enumerators.PhoneCallState?
    Public ReadOnly Property PhoneCallState As Enumerators.PhoneCallState?
        Get
            Return _PhoneCallState
        End Get
    End Property

    ''' <summary>
    ''' Text for the current call state: Croatian labels for that language, else the enumeration
    ''' name.
    ''' </summary>
    Public ReadOnly Property GetCallStateText As String
        Get
            If PhoneCallState Is Nothing Then Return String.Empty
            If MessageLanguage = Enumerators.LanguageType.Croatian Then
                Select Case PhoneCallState.Value
                    Case Enumerators.PhoneCallState.Answered
                        Return "Odgovoreno"
                    Case Enumerators.PhoneCallState.Busy
                        Return "Zauzeto"
                    Case Enumerators.PhoneCallState.Cancelled
                        Return "Otkazano"
                    Case Enumerators.PhoneCallState.Completed
                        Return "Završen"
                    Case Enumerators.PhoneCallState.Created
                        Return "Napravljeno"
                    Case Enumerators.PhoneCallState.Forwarded
                        Return "Prosljeđeno"
                    Case Enumerators.PhoneCallState.Forwarding
                        Return "Prosljeđujem"
                    Case Enumerators.PhoneCallState.InactiveHeld
                        Return "Zadržan, neaktivan"
                    Case Enumerators.PhoneCallState.InCall
                        Return "U pozivu"
                    Case Enumerators.PhoneCallState.LocalHeld
                        Return "Zadržan"
                    Case Enumerators.PhoneCallState.Queued
                        Return "U redu čekanja"
                    Case Enumerators.PhoneCallState.Rejected
                        Return "Odbačen"
                    Case Enumerators.PhoneCallState.RingingWithEarlyMedia
                        Return "Early media"
                    Case Enumerators.PhoneCallState.Ringing
                        Return "Zvoni"
                    Case Enumerators.PhoneCallState.Setup
                        Return "Podešavanje"
                    Case Enumerators.PhoneCallState.Transferring
                        Return "Poziv se prenosi"
                    Case Enumerators.PhoneCallState.Error
                        ' For an error the Croatian label is followed by the call's ReasonOfState
                        ' when a current call exists.
                        If PhoneCall IsNot Nothing Then
                            Return "Greška->" & PhoneCall.ReasonOfState
                        Else
                            Return "Greška"
                        End If
                    ' States without a Croatian label fall back to the enumeration name.
                    Case Else
                        Return PhoneCallState.Value.ToString
                End Select
            End If

            ' Any other language returns the name, so InCall reads "InCall".
            Return PhoneCallState.Value.ToString
        End Get
    End Property

    ''' <summary>
    ''' True as soon as a current call object exists, in any state including Ringing.
    ''' </summary>
    Public ReadOnly Property IsPhoneCallActive As Boolean
        Get
            Return (Not PhoneCall Is Nothing)
        End Get
    End Property


    Private _LocalIP As IPAddress
    Public Property LocalIP As IPAddress
        Set(value As IPAddress)
            _LocalIP = value
        End Set
        Get
            Return _LocalIP
        End Get
    End Property

    Public ReadOnly Property IsActive As Boolean
        Get
            Return _Active
        End Get
    End Property

#Disable Warning IDE1006 ' Naming Styles
    ''' <summary>
    ''' These two raw events are raised regardless of IsActive.
    ''' </summary>
    Public Event PhoneLineStateChanged As EventHandler(Of GEventArgs(Of IPhoneLine))
    Public Event PhoneCallStateChanged As EventHandler(Of GEventArgs(Of IPhoneCall))

    ''' <summary>
    ''' IncomingCall, PhoneCallStateHasChanged, CallEnded and CallEndedCustomEvent are raised only
    ''' while IsActive is True.
    ''' </summary>
    Public Event IncomingCall As IncomingCallEventHandler
    Public Event PhoneRegistrationChanged As PhoneRegistrationChangedEventHandler
    Public Event PhoneCallStateHasChanged As PhoneCallStateHasChangedEventHandler
    Public Event CallStarted As CallStartedEventHandler
    Public Event CallEnded As CallEndedEventHandler
    Public Event CallErrorOccured As CallErrorOccuredEventHandler
    Public Event CallEndedCustomEvent As CallEndedCustomEventEventHandler
    Public Event PhoneLineDNDChanged As PhoneLineDNDChangedEventHandler
    Public Event ManualPhoneNumberEntry As ManualPhoneNumberEntryEventHandler
    ''' <summary>
    ''' Event to enable implementation of secondary settings after the media is connected. This can be used to prevent bug in soundcards usage with microphone volume control etc. 
    ''' </summary>
    Public Event MediaConnected As MediaConnectedEventHandler
    Public Event BeforeStartCall As BeforeStartCallEventHandler
    Public Event AfterManualPhoneNumberEntry As AfterManualPhoneNumberEntryEventHandler
#Enable Warning IDE1006 ' Naming Styles

    ''' <summary>
    ''' The lock object is created here, so every instance has its own _sync.
    ''' </summary>
    Public Sub New()
        _sync = New Object()
        ' CallTypes starts with audio only.
        CallTypes = New List(Of CallType) From {CallType.Audio}
    End Sub

    ''' <summary>
    ''' Set only by registration changes and Dispose; before either it holds the enumeration's
    ''' default value.
    ''' </summary>
    Private Property _PhoneLineState As Enumerators.PhoneLineState
    Public ReadOnly Property PhoneLineState As Enumerators.PhoneLineState
        Get
            Return _PhoneLineState
        End Get
    End Property

    ''' <summary>
    ''' Read live from the line's registration state, not from PhoneLineState.
    ''' </summary>
    Public ReadOnly Property IsRegistered As Boolean
        Get
            If PhoneLine Is Nothing OrElse PhoneLine.RegState <> RegState.RegistrationSucceeded Then
                Return False
            End If

            Return True
        End Get
    End Property

    Friend Property PhoneLine As IPhoneLine
        Set(ByVal value As IPhoneLine)
            _PhoneLine = value
        End Set
        Get
            Return _PhoneLine
        End Get
    End Property


    Private _IsInComingCall As Boolean
    ''' <summary>
    ''' Reads False whenever there is no current call, whatever the stored flag says.
    ''' </summary>
    Public ReadOnly Property IsIncomingCall As Boolean
        Get
            If PhoneCall Is Nothing Then Return False
            Return _IsInComingCall
        End Get
    End Property


    Friend Property PhoneCall As IPhoneCall
        Set(ByVal value As IPhoneCall)
            _PhoneCall = value
            ' A new current call starts without the last call's times and answered flag, so its
            ' record falls back to now (and not answered) when it never reaches InCall.
            If value IsNot Nothing Then
                AnsweredCall = False
                _CurrentCallStartTime = Nothing
                _CurrentCallEndTime = Nothing
            End If
            ' Media always detaches first and is reattached only when the new call's state already
            ' carries remote media; assigning Nothing just detaches.
            mediaHandlers.DetachAudio()
            mediaHandlers.DetachVideo()
            If (Not PhoneCall Is Nothing) AndAlso CallStateEx.IsRemoteMediaCommunication(PhoneCall.CallState) Then
                mediaHandlers.AttachAudio(PhoneCall)
                mediaHandlers.AttachVideo(PhoneCall)
            End If
        End Set
        Get
            Return _PhoneCall
        End Get
    End Property


    ''' <summary>
    ''' Dialed number for outgoing calls or caller ID for incoming ones, never with DialPrefix.
    ''' </summary>
    Public ReadOnly Property GetPhoneNumber As String
        Get
            Return OtherPartyID
        End Get
    End Property

    Public ReadOnly Property GetRecordingFileName As String
        Get
            Return RecordingFileName
        End Get
    End Property


    ''' <summary>
    ''' Set to now when the current call reaches InCall and cleared when a new call is assigned; it
    ''' survives the call's end.
    ''' </summary>
    Dim _CurrentCallStartTime As Date?
    Public ReadOnly Property CurrentCallStartTime As Date?
        Get
            Return _CurrentCallStartTime
        End Get
    End Property

    ''' <summary>
    ''' Equal to the start time from InCall until RaiseCallEnded stamps the real end.
    ''' </summary>
    Dim _CurrentCallEndTime As Date?
    Public ReadOnly Property CurrentCallEndTime As Date?
        Get
            Return _CurrentCallEndTime
        End Get
    End Property

    ''' <summary>
    ''' Current call elapsed seconds (End time - Start time)
    ''' </summary>
    Public ReadOnly Property CurrentCallElapsedSeconds As Integer
        Get
            ' 0 until the call has reached InCall; during the call it also reads 0, since the end
            ' time equals the start time until the call ends.
            If Not _CurrentCallStartTime.HasValue OrElse Not CurrentCallEndTime.HasValue Then Return 0
            Dim elapsedTime = CurrentCallEndTime - _CurrentCallStartTime
            ' CInt rounds to the nearest whole second with ties to even: a span of 90.6 s gives
            ' 91.
            Return CInt(elapsedTime.Value.TotalSeconds)
        End Get
    End Property


    Private _RecordAction As Enumerators.RecordActionType = Enumerators.RecordActionType.Manual
    <ComponentModel.DefaultValue(Enumerators.RecordActionType.Manual)>
    Public Property RecordAction As Enumerators.RecordActionType
        Set(value As Enumerators.RecordActionType)
            ' RecordActionChanged is raised only on an actual change; assigning the current value
            ' is silent.
            If _RecordAction = value Then Exit Property
            _RecordAction = value
            RaiseEvent RecordActionChanged(Me, EventArgs.Empty)
        End Set
        Get
            Return _RecordAction
        End Get
    End Property

    Public Event RecordActionChanged As EventHandler(Of EventArgs)

    Private _RecordStreaming As Enumerators.RecordStreamingType = Enumerators.RecordStreamingType.ToFile
    <ComponentModel.DefaultValue(Enumerators.RecordStreamingType.ToFile)>
    Public Property RecordStreaming As Enumerators.RecordStreamingType
        Set(value As Enumerators.RecordStreamingType)
            ' Unlike RecordAction, a change here raises no event.
            If _RecordStreaming = value Then Exit Property
            _RecordStreaming = value
        End Set
        Get
            Return _RecordStreaming
        End Get
    End Property

    Public ReadOnly Property GetSIPAccountUsername As String
        Get
            ' Nothing unless the line exists, has an account and is registered.
            If PhoneLine Is Nothing OrElse PhoneLine.SIPAccount Is Nothing OrElse PhoneLine.RegState <> RegState.RegistrationSucceeded Then
                Return Nothing
            End If

            Return PhoneLine.SIPAccount.UserName
        End Get
    End Property

    ''' <summary>
    ''' False by default, so nothing is logged until it is set.
    ''' </summary>
    Private _LogActive As Boolean
    Public Property LogActive As Boolean
        Set(value As Boolean)
            _LogActive = value
        End Set
        Get
            Return _LogActive
        End Get
    End Property


    Private _CallTypes As List(Of CallType)
    Public Property CallTypes As List(Of CallType)
        Set(value As List(Of CallType))
            _CallTypes = value
        End Set
        Get
            Return _CallTypes
        End Get
    End Property

    ''' <summary>
    ''' Backing field of the MediaHandlers property that this class reaches as mediaHandlers.
    ''' </summary>
    Private _MediaHandlers As MediaHandlers

    Public Property MediaHandlers As MediaHandlers
        Set(value As MediaHandlers)
            _MediaHandlers = value
        End Set
        Get
            Return _MediaHandlers
        End Get
    End Property

#Region "logging"

    ''' <summary>
    ''' Write to centry_voip_log.txt
    ''' </summary>
    ''' <param name="Message">Text of the log entry</param>
    ''' <param name="ex">Optional exception to append</param>
    Private Sub WriteToLog(Message As String, Optional ex As Exception = Nothing)
        ' Returns before any file work when logging is off.
        If Not LogActive Then Exit Sub

        ' The log file lives in the user's temp folder and only grows, one line per entry.
        Dim noc_log_path As String = Path.Combine(System.IO.Path.GetTempPath(), "centry_voip_log.txt")
        Dim trace As System.Diagnostics.StackTrace = Nothing
        Dim line As Integer = 0

        If Not ex Is Nothing Then
            trace = New System.Diagnostics.StackTrace(ex, True)
            If Not trace Is Nothing Then
                ' The line number comes from the last frame of the exception's stack trace and is
                ' 0 when no source line information is available.
                line = trace.GetFrame(trace.FrameCount - 1).GetFileLineNumber()
            End If

        End If

        Dim message_err As String = ""
        ' Each entry starts with a day.month.year, 24-hour timestamp; exception text is appended
        ' directly after the message.
        message_err = Now.ToString("dd.MM.yyyy HH:mm:ss") & " " & Message

        If Not ex Is Nothing Then
            message_err = message_err & ex.Message & "-------" & ex.StackTrace & "---line " & line.ToString
        End If
        message_err = message_err & vbNewLine

        Dim noc_log_file As FileStream
        ' An empty file is created first when none exists, and the stream is closed so the append
        ' below can open it.
        If Not File.Exists(noc_log_path) Then
            noc_log_file = System.IO.File.Create(noc_log_path)
            If Not noc_log_file Is Nothing Then
                noc_log_file.Close()
                noc_log_file.Dispose()
            End If
        End If
        ' The final True appends the entry instead of overwriting the log.
        My.Computer.FileSystem.WriteAllText(noc_log_path, message_err, True)
    End Sub

#End Region

End Class
