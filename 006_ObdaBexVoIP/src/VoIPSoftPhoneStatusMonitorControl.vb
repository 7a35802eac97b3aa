' Shows the status of the shared soft-phone: the line name, call state text, call type, remote
' number, duration of a completed call, and the DND, mute and recording indicators. Each phone
' event handler moves onto the UI thread and ends in ShowInfo, which rebuilds the whole display
' from the phone instance and from the call info and state cached here. Setting the cached
' CallInfo, CallState or LineState also calls ShowInfo, so one event can redraw several times.
' Events that arrive before the control's window handle exists are dropped.
Imports DevExpress.XtraEditors.Controls
Imports Ozeki.VoIP

Public Class VoIPSoftPhoneStatusMonitorControl
	Public Enum OrientationEnum
		Horizontal
		Vertical
	End Enum

	''' <summary>
	''' The one shared phone instance; WithEvents lets the Handles clauses below subscribe to its
	''' events.
	''' </summary>
	Private WithEvents VoIPPhone As VoIPSoftPhone = VoIPSoftPhone.GetInstance
	Private _ElreVexBorderVisible As Boolean = False

	Public Sub New()
		InitializeComponent()

		If DesignMode = False Then
			ClearObjects()
		End If
	End Sub

	<System.ComponentModel.Description("Gets/sets visibility of the control's border")>
	<System.ComponentModel.DefaultValue(False)>
	Public Property ElreVexBorderVisible As Boolean
		Set(ByVal value As Boolean)
			_ElreVexBorderVisible = value
			' True maps to the default border and false to no border; the field is set first so
			' the getter matches the panel.
			MainPanel.BorderStyle = IIf(_ElreVexBorderVisible = True, BorderStyles.Default, BorderStyles.NoBorder)
		End Set
		Get
			Return _ElreVexBorderVisible
		End Get
	End Property

	Private _CallState As Enumerators.PhoneCallState
	''' <summary>
	''' Each setter redraws at once, and the handlers call ShowInfo again afterwards; this is
	''' harmless because ShowInfo is a full rebuild.
	''' </summary>
	Private Property CallState As Enumerators.PhoneCallState
		Get
			Return _CallState
		End Get
		Set(ByVal value As Enumerators.PhoneCallState)
			_CallState = value
			ShowInfo()
		End Set
	End Property

	Dim _CallInfo As PhoneCallInfo = Nothing
	Private Property CallInfo As PhoneCallInfo
		Get
			Return _CallInfo
		End Get
		Set(ByVal value As PhoneCallInfo)
			_CallInfo = value
			ShowInfo()
		End Set
	End Property

	Private _LineState As Enumerators.PhoneLineState
	''' <summary>
	''' ShowInfo never reads the line state, so setting it only forces a redraw.
	''' </summary>
	Private Property LineState As Enumerators.PhoneLineState
		Get
			Return _LineState
		End Get
		Set(ByVal value As Enumerators.PhoneLineState)
			_LineState = value
			ShowInfo()
		End Set
	End Property

	Private Sub ClearObjects()
		lblStatusInfo.Text = ""
		lblCallTypeInfo.Text = ""
		lblPhoneLineInfo.Text = ""
		lblCallInfo.Text = ""
		lblCallDurationInfo.Text = ""
	End Sub

	Private Sub ShowInfo()
		' A failing statement is skipped and drawing goes on with the next one, so the display can
		' end up partly filled.
		On Error Resume Next

		' Labels and indicators are reset first so nothing stale survives a state change.
		Call ClearObjects()

		InfoDND.Appearance.ForeColor = Color.Silver
		InfoRec.Appearance.ForeColor = Color.Silver
		InfoMute.Appearance.ForeColor = Color.Silver

		If VoIPPhone.GetDNDInfo = True Then
			InfoDND.Appearance.ForeColor = color.Red
		End If

		' MUT is lit by the LocalHeld call state.
		If CallState = Enumerators.PhoneCallState.LocalHeld Then
			InfoMute.Appearance.ForeColor = color.Red
		End If

		If VoIPPhone.IsRecording Then
			InfoRec.Appearance.ForeColor = color.Red
		End If

		Dim CurrentPhoneLine As IPhoneLine = VoIPPhone.PhoneLine
		' Without a line or SIP account the method stops here, leaving every label empty and only
		' the indicators updated.
		If CurrentPhoneLine Is Nothing OrElse CurrentPhoneLine.SIPAccount Is Nothing Then Exit Sub
		lblPhoneLineInfo.Text = CurrentPhoneLine.SIPAccount.DisplayName
		lblCallDurationInfo.Text = VoIPPhone.CurrentCallElapsedSeconds

		' A duration is shown only for a completed call with elapsed time, as hh:mm:ss; for
		' example, 3725 seconds gives 01:02:05.
		If CallState = Enumerators.PhoneCallState.Completed AndAlso VoIPPhone.CurrentCallElapsedSeconds > 0 Then
			Dim TimeSpanValue As TimeSpan = TimeSpan.FromSeconds(VoIPPhone.CurrentCallElapsedSeconds)
			lblCallDurationInfo.Text = $"{TimeSpanValue.Hours.ToString.PadLeft(2, "0")}:{TimeSpanValue.Minutes.ToString.PadLeft(2, "0")}:{TimeSpanValue.Seconds.ToString.PadLeft(2, "0")}"
		Else
			lblCallDurationInfo.Text = ""
		End If

		lblStatusInfo.Text = VoIPPhone.GetCallStateText


		' During Transferring the call type and number stay empty.
		If _CallInfo IsNot Nothing AndAlso _CallState <> Enumerators.PhoneCallState.Transferring Then
			If _CallInfo.Direction = CallDirection.Outgoing Then
				lblCallTypeInfo.Text = "Odlazni poziv"
				lblCallInfo.Text = _CallInfo.Dial
			Else
				lblCallTypeInfo.Text = "Dolazni poziv"
				' Incoming calls prefer the caller ID of the live call and fall back to the cached
				' dial string when there is no call object.
				If VoIPPhone.PhoneCall IsNot Nothing Then
					lblCallInfo.Text = $"{VoIPPhone.PhoneCall.DialInfo.CallerID}"
				Else
					lblCallInfo.Text = _CallInfo.Dial
				End If
			End If
		End If
	End Sub

	Private Function GetLineInfo() As PhoneLineInfo
		' Returns Nothing until a call has been seen.
		If CallInfo Is Nothing Then Return Nothing
		Return CallInfo.PhoneLineInfo
	End Function


	Public Sub InvokeGUIThread(ByVal action As Action)
		' Invoke blocks the raising thread until the UI thread runs the action; with no window
		' handle yet, the action is silently dropped.
		If IsHandleCreated Then Invoke(action)
	End Sub

	Private Sub VoIPPhone_IncomingCall(sender As Object, phoneCallInfo As PhoneCallInfo) Handles VoIPPhone.IncomingCall
		InvokeGUIThread(
			Sub()
				CallInfo = phoneCallInfo
				ShowInfo()
			End Sub
		)
	End Sub

	Private Sub VoIPPhone_PhoneCallStateHasChanged(sender As Object, phoneCallInfo As PhoneCallInfo, state As Enumerators.PhoneCallState) Handles VoIPPhone.PhoneCallStateHasChanged
		InvokeGUIThread(
			Sub()
				CallInfo = phoneCallInfo
				CallState = state
				ShowInfo()
			End Sub
		)
	End Sub

	Private Sub VoIPPhone_PhoneLineDNDChanged(sender As Object, PhoneLine As IPhoneLine, DND As Boolean) Handles VoIPPhone.PhoneLineDNDChanged
		InvokeGUIThread(
			Sub()
				ShowInfo()
			End Sub
		)
	End Sub


	Private Sub VoIPPhone_PhoneRegistrationChanged(sender As Object, Registered As Boolean, PhoneLineState As Enumerators.PhoneLineState) Handles VoIPPhone.PhoneRegistrationChanged
		' Errors raised here, including any from the synchronous Invoke, are swallowed.
		On Error Resume Next

		InvokeGUIThread(
			Sub()
				LineState = PhoneLineState
				ShowInfo()
			End Sub
		)
	End Sub

	''' <summary>
	''' Only a redraw happens here; the cached call info and state are kept, so the last call stays
	''' on display.
	''' </summary>
	Private Sub VoIPPhone_CallEnded(sender As Object, Stat As PhoneCallStat, CustomPhoneCallInfo As Object) Handles VoIPPhone.CallEnded
		InvokeGUIThread(
			Sub()
				ShowInfo()
			End Sub
		)
	End Sub

	''' <summary>
	''' Recording start and stop only redraw, so the REC indicator follows IsRecording.
	''' </summary>
	Private Sub VoIPPhone_RecordStarted(source As Object, e As EventArgs) Handles VoIPPhone.RecordStarted
		InvokeGUIThread(
			Sub()
				ShowInfo()
			End Sub
		)
	End Sub

	Private Sub VoIPPhone_RecordStopped(source As Object, e As EventArgs) Handles VoIPPhone.RecordStopped
		InvokeGUIThread(
		Sub()
			ShowInfo()
		End Sub
		)
	End Sub

End Class
