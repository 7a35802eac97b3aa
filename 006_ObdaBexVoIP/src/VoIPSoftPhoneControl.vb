' A DevExpress user control that puts a button panel on the VoIPSoftPhone obtained from
' GetInstance. Button clicks call into the phone to dial, answer, hold, transfer, hang up, record
' and set do-not-disturb. The phone's events report call state, registration, recording and DND
' changes back to the control. Those handlers move onto the UI thread through InvokeGUIThread,
' store CallInfo/CallState or Record, and then let Visibility rebuild every button from the stored
' state. The Initialization flag is raised while the code itself writes to the volume and mute
' editors, so their change handlers do not send those values back to the phone.
Imports Ozeki.VoIP
Imports Ozeki.VoIP.SDK

Public Class VoIPSoftPhoneControl
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' PhoneNumber is ByRef, so a handler can supply or replace the number; MakeCall reads the
    ''' variable again after raising the event and dials whatever the handler left in it.
    ''' </summary>
    Public Event OnProvidePhoneNumber(ByVal source As Object, ByVal e As System.EventArgs, ByRef PhoneNumber As String)
    Public Event OnCallStart(ByVal source As Object, ByVal e As System.EventArgs)
    Public Event OnCallEnd(ByVal source As Object, ByVal e As System.EventArgs)
    Public Event OnCallMute(ByVal source As Object, ByVal e As System.EventArgs)
    Public Event OnCallRecordStart(ByVal source As Object, ByVal e As System.EventArgs)
    Public Event OnCallRecordEnd(ByVal source As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' WithEvents binds the Handles clauses below to this phone object, so every phone event
    ''' reaches this control through those handlers.
    ''' </summary>
    Private WithEvents VoIPPhone As VoIPSoftPhone = VoIPSoftPhone.GetInstance

    ''' <summary>
    ''' While True, the volume, mute and do-not-disturb change handlers do nothing, so values
    ''' written by code are not pushed back into the phone.
    ''' </summary>
    Dim Initialization As Boolean = False

    ''' <summary>
    ''' Holds the state from the latest PhoneCallStateHasChanged event. Visibility and MakeCall both
    ''' branch on it.
    ''' </summary>
    Private Property CallState As Enumerators.PhoneCallState
    Private Property CallInfo As PhoneCallInfo = Nothing

    ''' <summary>
    ''' Returns Nothing until a call-state event has stored a CallInfo; after that it returns that
    ''' call's line info.
    ''' </summary>
    Private Function GetLineInfo() As PhoneLineInfo
        If CallInfo Is Nothing Then
            Return Nothing
        Else
            Return CallInfo.PhoneLineInfo
        End If
    End Function

    Private _Record As Boolean = False
    Private Property Record As Boolean
        Get
            Return _Record
        End Get
        Set(value As Boolean)

            ' When the phone's RecordAction is Disabled, the flag is forced to False and the
            ' buttons are not refreshed. Otherwise the value is stored and Visibility runs, so the
            ' record image switches between start and stop.
            If VoIPPhone.RecordAction = Enumerators.RecordActionType.Disabled Then
                _Record = False
            Else
                _Record = value
                Visibility()
            End If

        End Set
    End Property

    Public Sub New()
        InitializeComponent()

        ' Builds the first button state with Initialization raised, so any check changes made by
        ' Visibility do not reach the phone.
        If Not Me.DesignMode Then
            Initialization = True

            Visibility()

            Initialization = False
        End If
    End Sub


    Private bElreVexCanCall As Boolean = True
    ''' <summary>
    ''' Like the other ElreVexCan* flags, this only controls whether the button is visible. The
    ''' setter reruns Visibility at once, and registration and call state still decide whether the
    ''' button is enabled.
    ''' </summary>
    Property ElreVexCanCall As Boolean
        Get
            Return bElreVexCanCall
        End Get
        Set(value As Boolean)
            bElreVexCanCall = value
            Visibility()
        End Set
    End Property

    Private bElreVexCanHangup As Boolean = True
    Property ElreVexCanHangup As Boolean
        Get
            Return bElreVexCanHangup
        End Get
        Set(value As Boolean)
            bElreVexCanHangup = value
            Visibility()
        End Set
    End Property

    Private bElreVexCanHold As Boolean = True
    Property ElreVexCanHold As Boolean
        Get
            Return bElreVexCanHold
        End Get
        Set(value As Boolean)
            bElreVexCanHold = value
            Visibility()
        End Set
    End Property

    Private bElreVexCanTransfer As Boolean = True
    Property ElreVexCanTransfer As Boolean
        Get
            Return bElreVexCanTransfer
        End Get
        Set(value As Boolean)
            bElreVexCanTransfer = value
            Visibility()
        End Set
    End Property

    Private bElreVexCanRecord As Boolean = True
    Property ElreVexCanRecord As Boolean
        Get
            Return bElreVexCanRecord
        End Get
        Set(value As Boolean)
            bElreVexCanRecord = value
            Visibility()
        End Set
    End Property

    Private bElreVexCanSetDND As Boolean = True
    Property ElreVexCanSetDND As Boolean
        Get
            Return bElreVexCanSetDND
        End Get
        Set(value As Boolean)
            bElreVexCanSetDND = value
            Visibility()
        End Set
    End Property

    ''' <summary>
    ''' Rebuilds the button state from scratch. Visibility comes from the ElreVexCan* flags. Every
    ''' button is first disabled, then re-enabled only when the line is registered and the call
    ''' state allows it. On Error Resume Next skips a failing line, so the remaining buttons are
    ''' still set.
    ''' </summary>
    Private Sub Visibility()

        On Error Resume Next

        pb_call.Visible = bElreVexCanCall
        pb_hangup.Visible = bElreVexCanHangup
        pb_hold.Visible = bElreVexCanHold
        pb_transfer.Visible = bElreVexCanTransfer
        pb_record.Visible = bElreVexCanRecord
        pb_do_not_disturb.Visible = bElreVexCanSetDND

        pb_call.Enabled = False
        pb_hangup.Enabled = False
        pb_hold.Enabled = False
        pb_transfer.Enabled = False
        pb_record.Enabled = False
        pb_do_not_disturb.Enabled = False
        pb_settings.Enabled = False

        ' Example: registered, InCall, RecordAction Manual enables call, DND, hangup, transfer,
        ' hold, record and settings. Registered and Ringing enables call, DND, hangup, transfer
        ' and settings, while hold and record stay disabled. Unregistered leaves every button
        ' disabled.
        If Not Me.DesignMode AndAlso VoIPPhone.IsRegistered Then
            pb_call.Enabled = True
            pb_do_not_disturb.Enabled = True
            Select Case Me.CallState
                Case Enumerators.PhoneCallState.Forwarding,
                    Enumerators.PhoneCallState.InactiveHeld,
                    Enumerators.PhoneCallState.InCall,
                    Enumerators.PhoneCallState.LocalHeld,
                    Enumerators.PhoneCallState.Ringing,
                    Enumerators.PhoneCallState.RingingWithEarlyMedia,
                    Enumerators.PhoneCallState.Transferring
                    pb_hangup.Enabled = True
                    pb_transfer.Enabled = True
            End Select
            Select Case Me.CallState
                Case Enumerators.PhoneCallState.InactiveHeld,
                    Enumerators.PhoneCallState.InCall,
                    Enumerators.PhoneCallState.LocalHeld
                    pb_hold.Enabled = True
            End Select
            If VoIPPhone.RecordAction = Enumerators.RecordActionType.Manual Then
                Select Case Me.CallState
                    Case Enumerators.PhoneCallState.InactiveHeld,
                        Enumerators.PhoneCallState.InCall,
                        Enumerators.PhoneCallState.LocalHeld
                        pb_record.Enabled = True
                End Select
            End If

            ' GetDNDInfo can carry no value, and then the checkbox keeps its previous state.
            ' Setting Checked here raises pb_do_not_disturb_CheckedChanged, which calls SetDND
            ' only when the box and the phone disagree, so this sync does not call SetDND.
            If VoIPPhone.GetDNDInfo.HasValue Then
                pb_do_not_disturb.Checked = VoIPPhone.GetDNDInfo.Value
            End If

            ' Only LocalHeld shows the unmute image; every other state shows the mute image, so
            ' the hold button shows whether the call is held locally.
            If Me.CallState <> Enumerators.PhoneCallState.LocalHeld Then
                pb_hold.Image = My.Resources.phone_call_mute_32
            Else
                pb_hold.Image = My.Resources.phone_call_unmute_32
            End If

            If Not Me.Record Then
                pb_record.Image = My.Resources.call_start_recording_24
            Else
                pb_record.Image = My.Resources.call_stop_recording_24
            End If

            pb_settings.Enabled = True

        End If

    End Sub

    Private Sub pb_hold_Click(sender As Object, e As EventArgs) Handles pb_hold.Click
        VoIPPhone.ToggleHoldCall()
    End Sub

    Private Sub pb_transfer_Click(sender As Object, e As EventArgs) Handles pb_transfer.Click
        VoIPPhone.TransferCall("", True)
    End Sub

    Private Sub pb_call_Click(sender As Object, e As EventArgs) Handles pb_call.Click
        MakeCall()
    End Sub

    ''' <summary>
    ''' The meaning of the button depends on the stored state. LocalHeld resumes the call through
    ''' ToggleHoldCall, Ringing answers it, and any other state starts a new outgoing audio call.
    ''' </summary>
    Public Sub MakeCall(Optional PhoneNumber As String = "")
        Select Case Me.CallState
            Case Enumerators.PhoneCallState.LocalHeld
                VoIPPhone.ToggleHoldCall()
            Case Enumerators.PhoneCallState.Ringing,
                    Enumerators.PhoneCallState.RingingWithEarlyMedia
                VoIPPhone.AnswerCall()
            Case Else
                ' Example: MakeCall() with no argument and no handler leaves PhoneNumber empty, so
                ' the phone's manual number entry is opened. If a handler sets "123", Dial is
                ' called with "123".
                RaiseEvent OnProvidePhoneNumber(Me, New EventArgs, PhoneNumber)
                If PhoneNumber = "" Then
                    VoIPPhone.MakeManualPhoneNumberEntry()
                Else
                    VoIPPhone.Dial(PhoneNumber, Enumerators.PhoneCallType.Audio, "")
                End If
        End Select

    End Sub

    ''' <summary>
    ''' Runs the action synchronously on the UI thread through Invoke. Before the window handle
    ''' exists, the action is skipped, so events that arrive before then leave the stored state
    ''' unchanged.
    ''' </summary>
    Public Sub InvokeGUIThread(ByVal action As Action)
        If Me.IsHandleCreated Then
            Me.Invoke(action)
        End If
    End Sub

    Private Sub pb_hangup_Click(sender As Object, e As EventArgs) Handles pb_hangup.Click
        VoIPPhone.EndCall()
    End Sub

    Private Sub AudioVolume_EditValueChanged(sender As Object, e As EventArgs) Handles AudioVolume.EditValueChanged
        If Not Initialization Then SpeakerChanged()
    End Sub

    Private Sub SpeakerChanged()
        ' Maps the editor value to the phone's volume by dividing by 100; for example, 75 becomes
        ' 0.75F.
        Dim Value As Single = Convert.ToSingle(AudioVolume.Value / 100.0)
        If Not Me.DesignMode Then VoIPPhone.SpeakerVolume = Value
    End Sub

    Private Sub SpeakerMuted()
        If Not Me.DesignMode Then VoIPPhone.SpeakerMuted = AudioMute.Checked
    End Sub

    Private Sub VoIPPhone_MediaConnected(sender As Object, e As EventArgs) Handles VoIPPhone.MediaConnected

        On Error Resume Next

        ' Copies the phone's current audio levels into the editors once media is connected.
        SetAudioObjects()
    End Sub

    Private Sub SetAudioObjects()

        ' Raised so that the EditValueChanged and CheckedChanged events caused by these
        ' assignments, and by the DND sync inside Visibility, do not write back to the phone.
        Initialization = True

        ' The reverse mapping multiplies by 100 and rounds with CInt; for example, 0.5 gives 50.
        AudioVolume.Value = CInt(VoIPPhone.SpeakerVolume * 100.0F)
        AudioMute.Checked = VoIPPhone.SpeakerMuted

        MicrophoneVolume.Value = CInt(VoIPPhone.MicrophoneVolume * 100.0F)
        MicrophoneMute.Checked = VoIPPhone.MicrophoneMuted

        Visibility()

        Initialization = False

    End Sub

    Private Sub VoIPPhone_PhoneLineDNDChanged(sender As Object, PhoneLine As IPhoneLine, DND As Boolean) Handles VoIPPhone.PhoneLineDNDChanged
        ' Only redraws the buttons; Visibility reads the new DND value from GetDNDInfo.
        InvokeGUIThread(Sub()
                            Visibility()
                        End Sub
                    )
    End Sub

    Private Sub AudioMute_CheckedChanged(sender As Object, e As EventArgs) Handles AudioMute.CheckedChanged
        If Not Initialization Then SpeakerMuted()
    End Sub

    Private Sub MicrophoneMute_CheckedChanged(sender As Object, e As EventArgs) Handles MicrophoneMute.CheckedChanged
        If Not Initialization Then MicrophoneMuted()
    End Sub

    Private Sub MicrophoneVolume_EditValueChanged(sender As Object, e As EventArgs) Handles MicrophoneVolume.EditValueChanged
        If Not Initialization Then MicrophoneChanged()
    End Sub

    Private Sub MicrophoneChanged()
        Dim Value As Single = Convert.ToSingle(MicrophoneVolume.Value / 100.0)
        If Not Me.DesignMode Then VoIPPhone.MicrophoneVolume = Value
    End Sub

    Private Sub MicrophoneMuted()
        If Not Me.DesignMode Then VoIPPhone.MicrophoneMuted = MicrophoneMute.Checked
    End Sub

    Private Sub VoIPPhone_PhoneCallStateHasChanged(sender As Object, phoneCallInfo As PhoneCallInfo, state As Enumerators.PhoneCallState) Handles VoIPPhone.PhoneCallStateHasChanged
        On Error Resume Next

        ' CallInfo and CallState are assigned before Visibility runs, so the button state is
        ' computed from the new call state.
        Me.InvokeGUIThread(Sub()
                               Me.CallInfo = phoneCallInfo
                               Me.CallState = state
                               Visibility()
                           End Sub
        )
    End Sub

    Private Sub VoIPPhone_PhoneRegistrationChanged(sender As Object, Registered As Boolean, state As Enumerators.PhoneLineState) Handles VoIPPhone.PhoneRegistrationChanged

        On Error Resume Next

        ' Registration decides whether any button is enabled, so every change causes a full
        ' rebuild.
        InvokeGUIThread(Sub()
                            Visibility()
                        End Sub
                    )

    End Sub

    Private Sub pb_record_Click(sender As Object, e As EventArgs) Handles pb_record.Click

        ' The click only asks the phone to start or stop recording. Record changes, and the image
        ' swaps, only when the RecordStarted or RecordStopped event arrives.
        If Not Me.Record Then
            VoIPPhone.StartRecord("")
        Else
            VoIPPhone.StopRecord()
        End If

    End Sub

    Private Sub VoIPPhone_RecordStarted(source As Object, e As EventArgs) Handles VoIPPhone.RecordStarted

        On Error Resume Next

        InvokeGUIThread(Sub()
                            ' Goes through the Record setter, which ignores the value when
                            ' recording is disabled and otherwise refreshes the buttons.
                            Me.Record = True
                        End Sub
                    )

    End Sub

    Private Sub VoIPPhone_RecordStopped(source As Object, e As EventArgs) Handles VoIPPhone.RecordStopped

        On Error Resume Next

        InvokeGUIThread(Sub()
                            Me.Record = False
                        End Sub
                    )

    End Sub

    Private Sub pb_do_not_disturb_CheckedChanged(sender As Object, e As EventArgs) Handles pb_do_not_disturb.CheckedChanged

        On Error Resume Next

        If Not Initialization Then

            ' The comparison means the phone is called only for a user toggle. When Visibility has
            ' just copied the phone's value into the box, the values match and SetDND is skipped.
            If VoIPPhone.GetDNDInfo.HasValue Then
                If VoIPPhone.GetDNDInfo.Value <> pb_do_not_disturb.Checked Then
                    VoIPPhone.SetDND(pb_do_not_disturb.Checked)
                End If
            End If

        End If

    End Sub


End Class
