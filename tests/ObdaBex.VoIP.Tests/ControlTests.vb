Imports ObdaBex.VoIP
Imports Ozeki.VoIP
Imports Xunit

''' <summary>The soft phone control and the status monitor, as frmMain holds them, over the shared phone.</summary>
Public Class ControlTests
    Inherits PhoneTest

    ''' <summary>
    ''' The control is put on a shown form. DoEvents then runs the pending window messages, so the
    ''' control is set up before the test touches it. Each caller disposes the form in Finally.
    ''' </summary>
    Private Shared Function Host(control As Control) As Form
        Dim form As New Form With {.Width = 460, .Height = 260}
        form.Controls.Add(control)
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>A click on the button as the user's (its buttons take no focus, so PerformClick would not reach it).</summary>
    Private Shared Sub Click(button As Button)
        ' Calls the protected OnClick through reflection, which raises Click whether or not the
        ' button has focus.
        GetType(Button).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(button, {EventArgs.Empty})
    End Sub

    <Fact> Public Sub SoftPhoneControl_VolumeAndMute_GoToThePhone_AndAreReadBackOnNewMedia()
        Dim control As New VoIPSoftPhoneControl()
        Dim form = Host(control)
        Try
            ' A control value of 75 becomes 0.75 on the phone and 40 becomes 0.4, a hundredth of
            ' the control value.
            control.AudioVolume.Value = 75
            control.AudioMute.Checked = True
            control.MicrophoneVolume.Value = 40
            control.MicrophoneMute.Checked = True
            Assert.Equal({0.75F, 0.4F}, {Phone.SpeakerVolume, Phone.MicrophoneVolume})
            Assert.True(Phone.SpeakerMuted AndAlso Phone.MicrophoneMuted)

            ' Set up again, the phone has new devices at full volume, unmuted: the control shows them.
            Phone.Dispose()
            ' Same arguments as the PhoneTest constructor. The control must pick up the new
            ' devices' values, 100 and unmuted, with no further action.
            Phone.InitializeSoftPhone("", "Agent 100", "100", "100", "secret", "127.0.0.1", "", True)
            Assert.Equal({100, 100}, {control.AudioVolume.Value, control.MicrophoneVolume.Value})
            Assert.False(control.AudioMute.Checked OrElse control.MicrophoneMute.Checked)
        Finally
            form.Dispose()
        End Try
    End Sub

    <Fact> Public Sub SoftPhoneControl_Buttons_FollowTheCall()
        Dim callee = Party("200")
        Dim control As New VoIPSoftPhoneControl()
        ' When the control asks for a number, the handler returns "200" through the ByRef
        ' argument.
        AddHandler control.OnProvidePhoneNumber, Sub(s, e, ByRef number) number = "200"
        Dim form = Host(control)
        Try
            Assert.True(control.pb_call.Enabled)
            Assert.False(control.pb_hangup.Enabled)
            Click(control.pb_call)
            ' Only once the callee answers do hang-up, hold, transfer and record become enabled.
            callee.LastCall.Answer()
            Assert.True(control.pb_hangup.Enabled AndAlso control.pb_hold.Enabled AndAlso control.pb_transfer.Enabled AndAlso control.pb_record.Enabled)

            Click(control.pb_hold)
            ' The callee sees the hold as RemoteHeld.
            Assert.Equal(CallState.RemoteHeld, callee.LastCall.CallState)
            ' While held, the call button resumes the call.
            Click(control.pb_call)
            Assert.Equal(CallState.InCall, callee.LastCall.CallState)

            control.pb_do_not_disturb.Checked = True
            ' Checking the DND button reaches the phone directly.
            Assert.True(Phone.GetDNDInfo)

            Click(control.pb_hangup)
            Assert.Equal(CallState.Completed, callee.LastCall.CallState)
            ' After hang-up the button is disabled again.
            Assert.False(control.pb_hangup.Enabled)
        Finally
            form.Dispose()
        End Try
    End Sub

    <Fact> Public Sub StatusMonitor_ShowsLineDirectionNumberStateAndDuration()
        Dim monitor As New VoIPSoftPhoneStatusMonitorControl()
        Dim form = Host(monitor)
        Try
            Dim callee = CallParty("200")
            Phone.ToggleHoldCall()
            ' The monitor shows the line's display name, "Odlazni poziv" for an outgoing call, the
            ' number dialled and the state's name.
            Assert.Equal({"Agent 100", "Odlazni poziv", "200", "LocalHeld"},
                         {monitor.lblPhoneLineInfo.Text, monitor.lblCallTypeInfo.Text, monitor.lblCallInfo.Text, monitor.lblStatusInfo.Text})
            ' InfoMute is red while the call is held.
            Assert.Equal(Color.Red, monitor.InfoMute.Appearance.ForeColor)

            ' After about 600 ms of call the duration is expected to read "00:00:01", not
            ' "00:00:00".
            Threading.Thread.Sleep(600)
            callee.LastCall.HangUp()
            Assert.Equal("Completed", monitor.lblStatusInfo.Text)
            Assert.Equal("00:00:01", monitor.lblCallDurationInfo.Text)
        Finally
            form.Dispose()
        End Try
    End Sub

    <Fact> Public Sub StatusMonitor_LightsRecWhileARecordingRuns()
        Dim monitor As New VoIPSoftPhoneStatusMonitorControl()
        Dim form = Host(monitor)
        ' A fixed name in the temp folder, deleted in Finally.
        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), "voip-test-rec-flag.wav")
        Try
            CallParty("200")
            Phone.StartRecord(file)
            ' REC is red while recording and silver again after StopRecord.
            Assert.Equal(Color.Red, monitor.InfoRec.Appearance.ForeColor)
            Phone.StopRecord()
            Assert.Equal(Color.Silver, monitor.InfoRec.Appearance.ForeColor)
        Finally
            form.Dispose()
            IO.File.Delete(file)
        End Try
    End Sub

End Class
