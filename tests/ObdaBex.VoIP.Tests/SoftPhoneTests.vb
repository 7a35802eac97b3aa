Imports System.IO
Imports NAudio.Wave
Imports ObdaBex.VoIP
Imports Ozeki.VoIP
Imports Xunit

''' <summary>The soft phone's jobs as 005 runs them through VoIPSoftPhone.GetInstance, on the Ozeki stand-in.</summary>
Public Class SoftPhoneTests
    Inherits PhoneTest

    <Fact> Public Sub Initialize_RegistersTheLine_ThenConnectsTheMedia()
        ' SetupLog holds what the PhoneTest constructor logged: registration requested, then
        ' succeeded, then media connected, in that order.
        Assert.Equal({"line False RegistrationRequested", "line True RegistrationSucceeded", "media"}, SetupLog)
        Assert.True(Phone.IsRegistered)
        Assert.True(Phone.IsActive)
        Assert.Equal("100", Phone.GetSIPAccountUsername)
        ' The default IP must be one of the listed local addresses.
        Assert.Contains(Phone.GetDefaultIP(), Phone.LocalIPAddressList)
    End Sub

    <Fact> Public Sub Dial_PutsThePrefixOnlyBeforeTheDialledString()
        Dim callee = Party("0123")
        Dim before As String = Nothing
        Dim onBefore As VoIPSoftPhone.BeforeStartCallEventHandler = Sub(s, number, ByRef cancel) before = number
        AddHandler Phone.BeforeStartCall, onBefore
        Try
            ' Prefix "0" and number "123": the party registered as "0123" gets the call.
            Phone.Dial("123", Enumerators.PhoneCallType.Audio, "0")
        Finally
            RemoveHandler Phone.BeforeStartCall, onBefore
        End Try

        ' BeforeStartCall and GetPhoneNumber see "123" without the prefix, while the state log
        ' below shows the dialled "0123".
        Assert.Equal("123", before)
        Assert.Equal("123", Phone.GetPhoneNumber)
        ' The callee sees the phone's account, 100, as the caller.
        Assert.Equal("100", callee.LastCall.DialInfo.CallerID)
        Assert.Equal({"Setup Outgoing 0123", "Ringing Outgoing 0123"}, Log)
        callee.LastCall.Answer()
        Assert.Equal("InCall Outgoing 0123", Log.Last())
        ' Started.Incoming is false for a call the phone placed.
        Assert.False(Started.Incoming)
        Assert.True(Phone.IsPhoneCallActive)
    End Sub

    <Fact> Public Sub Dial_WithoutANumber_AsksForIt()
        Dim callee = Party("0456")
        Dim entered As String = Nothing
        Dim onAfter As VoIPSoftPhone.AfterManualPhoneNumberEntryEventHandler = Sub(s, number, ByRef cancel) entered = number
        AddHandler Phone.AfterManualPhoneNumberEntry, onAfter
        Try
            ' An empty number opens frmPhoneNumberEntry. WithDialog waits for it, enters " 0456 "
            ' and clicks OK.
            WithDialog(Of frmPhoneNumberEntry)(Sub() Phone.Dial("", Enumerators.PhoneCallType.Audio, ""),
                                               Sub(f)
                                                   f.PhoneNumber.Text = " 0456 "
                                                   f.btnOK.PerformClick()
                                               End Sub)
        Finally
            RemoveHandler Phone.AfterManualPhoneNumberEntry, onAfter
        End Try

        ' AfterManualPhoneNumberEntry gets the number trimmed.
        Assert.Equal("0456", entered)
        ' Nobody answers, so the callee is still ringing.
        Assert.Equal(CallState.Ringing, callee.LastCall.CallState)
    End Sub

    <Fact> Public Sub IncomingCall_RingsAndIsAnswered()
        Dim caller = Party("200")
        Dim outgoing = caller.Dial("100")

        ' "incoming" is logged before the Ringing state.
        Assert.Equal({"incoming 200", "Ringing Incoming 200"}, Log)
        Assert.True(Phone.IsIncomingCall)
        ' Answering on the phone puts the caller's call in InCall and marks the start record as
        ' incoming and answered.
        Phone.AnswerCall()
        Assert.Equal(CallState.InCall, outgoing.CallState)
        Assert.True(Started.Incoming)
        Assert.True(Started.Answered)
    End Sub

    <Fact> Public Sub ToggleHold_HoldsThenResumes()
        Dim callee = CallParty("200")
        ' The phone's side holds, so the other side sees RemoteHeld.
        Phone.ToggleHoldCall()
        Assert.Equal(CallState.RemoteHeld, callee.LastCall.CallState)
        Phone.ToggleHoldCall()
        ' CallParty cleared the log, so it holds only the two toggles: held, then back in call.
        Assert.Equal({"LocalHeld Outgoing 200", "InCall Outgoing 200"}, Log)
        Assert.Equal(CallState.InCall, callee.LastCall.CallState)
    End Sub

    <Fact> Public Sub TransferCall_HandsTheOtherPartyOver()
        Dim callee = CallParty("200")
        Dim target = Party("300")
        ' The spaces around " 300 " are trimmed: the party registered as 300 gets the call.
        Phone.TransferCall(" 300 ")

        ' The phone's own call ends as Completed once transferred.
        Assert.Equal({"Transferring Outgoing 200", "Completed Outgoing 200"}, Log)
        Assert.False(Phone.IsPhoneCallActive)
        ' The target sees the transferred party, 200, as the caller, and on answering links up
        ' with it.
        Assert.Equal("200", target.LastCall.DialInfo.CallerID)
        target.LastCall.Answer()
        Assert.Equal(CallState.InCall, callee.LastCall.CallState)
    End Sub

    <Fact> Public Sub EndCall_HandsTheCallRecordOver()
        Dim callee = CallParty("200")
        ' The 50 ms pause makes EndTime strictly later than StartTime.
        Dim startTime = Phone.CurrentCallStartTime.Value
        Threading.Thread.Sleep(50)
        Phone.EndCall()

        Assert.Equal(CallState.Completed, callee.LastCall.CallState)
        Assert.Equal("100", Ended.SIPUserName)
        Assert.Equal("200", Ended.CallerID)
        Assert.Equal(startTime, Ended.StartTime)
        Assert.True(Ended.EndTime > Ended.StartTime)
        Assert.False(Ended.Incoming)
        Assert.True(Ended.Answered)
        Assert.Equal("Completed", Ended.State)
        Assert.Equal("Agent 100", Ended.CallInfo.PhoneLineInfo.DisplayName)
        ' After the end the phone keeps no call state.
        Assert.Null(Phone.PhoneCallState)
    End Sub

    <Fact> Public Sub SetDND_TurnsCallersAwayUntilItIsOff()
        Dim caller = Party("200")
        Phone.SetDND(True)
        ' With DND on, a caller gets Busy at once.
        Assert.Equal(CallState.Busy, caller.Dial("100").CallState)
        Assert.True(Phone.GetDNDInfo)

        Phone.SetDND(False)
        caller.Dial("100")
        ' The log holds both DND changes, then the call that rings after DND is off.
        Assert.Equal({"dnd True", "dnd False", "incoming 200", "Ringing Incoming 200"}, Log)
    End Sub

    <Fact> Public Sub StartRecord_WritesTheCallToAWavFile()
        CallParty("200")
        Dim file = Path.Combine(Path.GetTempPath(), "voip-test-record.wav")
        Phone.StartRecord(file)
        ' After about 300 ms of recording the file must last between 0.29 s and 2 s, as 8 kHz
        ' 16-bit audio.
        Threading.Thread.Sleep(300)
        Phone.StopRecord()

        Assert.Equal(file, Phone.GetRecordedFileName())
        Using wav As New WaveFileReader(file)
            Assert.Equal(8000, wav.WaveFormat.SampleRate)
            Assert.Equal(16, wav.WaveFormat.BitsPerSample)
            Assert.InRange(wav.TotalTime.TotalSeconds, 0.29, 2)
        End Using
        IO.File.Delete(file)
    End Sub

    <Fact> Public Sub SpeakerAndMicrophone_VolumeAndMute()
        Phone.SpeakerVolume = 0.3F
        ' 1.5 reads back as 1.0, so microphone volume is capped at 1; 0.3 is kept as is.
        Phone.MicrophoneVolume = 1.5F
        Phone.SpeakerMuted = True

        Assert.Equal(0.3F, Phone.SpeakerVolume)
        Assert.Equal(1.0F, Phone.MicrophoneVolume)
        Assert.True(Phone.SpeakerMuted)
        ' Muting the speaker leaves the microphone unmuted.
        Assert.False(Phone.MicrophoneMuted)
    End Sub

    ' The rules under the jobs.

    <Fact> Public Sub CallRecord_OfAnUnansweredCallAfterAnAnsweredOne_IsNotAnswered_AndTakesNoTime()
        CallParty("200")
        Phone.EndCall()
        Dim answeredEnd = Ended.EndTime
        ' An incoming call from 201 that is ended without an answer.
        Party("201").Dial("100")
        Phone.EndCall()

        ' The record of the second call carries nothing over from the first: state Rejected, not
        ' answered, started no earlier than the first call ended, and 0 elapsed seconds.
        Assert.Equal("Rejected", Ended.State)
        Assert.True(Ended.Incoming)
        Assert.False(Ended.Answered)
        Assert.True(Ended.StartTime >= answeredEnd)
        Assert.True(Ended.EndTime >= Ended.StartTime)
        Assert.Equal(0, Phone.CurrentCallElapsedSeconds)
    End Sub

    <Fact> Public Sub AnsweredCall_HasSound_InEitherDirection_AndItsStartNamesTheLine()
        CallParty("200")
        ' Microphone and speaker run for an answered outgoing call, stop when it ends, and run
        ' again for an answered incoming call.
        Assert.True(Phone.MediaHandlers.Microphone.IsStarted AndAlso Phone.MediaHandlers.Speaker.IsStarted)
        Assert.Equal("100", Started.SIPUserName)
        Phone.EndCall()
        Assert.False(Phone.MediaHandlers.Microphone.IsStarted)

        Party("201").Dial("100")
        Phone.AnswerCall()
        Assert.True(Phone.MediaHandlers.Microphone.IsStarted AndAlso Phone.MediaHandlers.Speaker.IsStarted)
    End Sub

    <Fact> Public Sub StateMapping_GivesEachSdkStateItsNamesake()
        For Each state As CallState In [Enum].GetValues(GetType(CallState))
            ' Each state maps by name: every CallState and RegState value must convert to the
            ' value of the same name.
            Assert.Equal(state.ToString, VOIPFunctions.GetPhoneCallState(state).ToString)
        Next
        For Each state As RegState In [Enum].GetValues(GetType(RegState))
            Assert.Equal(state.ToString, VOIPFunctions.GetPhoneLineState(state).ToString)
        Next
        Assert.Equal(CallType.AudioVideo, VOIPFunctions.GetCallType(Enumerators.PhoneCallType.AudioVideo))
    End Sub

    <Fact> Public Sub CallStateText_IsCroatianWhenAsked_AndTellsTheErrorsReason()
        Dim texts As New List(Of String)
        ' The state text is collected on every state change.
        Dim onState As VoIPSoftPhone.PhoneCallStateHasChangedEventHandler = Sub(s, info, state) texts.Add(Phone.GetCallStateText)
        AddHandler Phone.PhoneCallStateHasChanged, onState
        Try
            ' No party is registered as 555, so the call only reaches Setup and Ringing, in
            ' English.
            Phone.Dial("555", Enumerators.PhoneCallType.Audio, "")
            Phone.MessageLanguage = Enumerators.LanguageType.Croatian
            Phone.EndCall()
            ' Ending in Croatian gives "Otkazano". With the line disposed, a new dial fails, and
            ' the error text carries the reason after "->".
            Phone.PhoneLine.Dispose()
            Phone.Dial("555", Enumerators.PhoneCallType.Audio, "")
        Finally
            RemoveHandler Phone.PhoneCallStateHasChanged, onState
        End Try

        Assert.Equal({"Setup", "Ringing", "Otkazano", "Greška->Line not registered"}, texts)
        ' With no call left, the text is empty.
        Assert.Equal("", Phone.GetCallStateText)
    End Sub

    <Fact> Public Sub StartRecord_WithoutAName_NamesTheFileAfterTheOtherPartyAndTheTime()
        ' No name is given, so the file is named after the number "+385 1/234".
        Phone.Dial("+385 1/234", Enumerators.PhoneCallType.Audio, "")
        Phone.StartRecord()
        Phone.StopRecord()
        Dim name = Phone.GetRecordingFileName

        ' The file is deleted before the check, so it does not stay behind when the name fails to
        ' match.
        IO.File.Delete(name)
        ' The "/" becomes "_", "+" and the space stay, and three numbers of one or two digits
        ' follow before ".wav".
        Assert.Matches("^\+385 1_234-\d{1,2}-\d{1,2}-\d{1,2}\.wav$", name)
    End Sub

End Class
