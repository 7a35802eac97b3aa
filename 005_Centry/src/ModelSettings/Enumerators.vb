' Holds two groups of settings. ProjectSettings stores per-project options and turns the stored
' integer PhoneCallRecording into a RecordingType value through the read-only RecordingOption.
' ConfigSettings carries mail, SMS and VoIP configuration, and IsNewPersonCheckActive derives a
' flag from the NewPersonCheck text. Apart from the ProjectSettings constructor and these two
' computed properties, both classes only store values that callers set.
Namespace ModelSettings
Public Class ProjectSettings
    Public Property CommissionFee As Decimal
    Public Property NewCaseStatusId As Long?
    Public Property PhoneCallRecording As Integer
    Public Property MediaMailEnabled As Boolean
    Public Property MediaSMSEnabled As Boolean
    Public Property MediaPhoneEnabled As Boolean
    Public Property PhoneNumberPrefix As String
    ''' <summary>
    ''' Codes 1 to 4 map to the four recording modes. Any other stored value, such as 0 or 5,
    ''' matches no Case, so the result stays at the enum's zero value.
    ''' </summary>
    Public ReadOnly Property RecordingOption As mdlEnumerators.RecordingType
        Get
            Dim result As mdlEnumerators.RecordingType
            Select Case PhoneCallRecording
                Case 1
                    result = mdlEnumerators.RecordingType.NO_RECORD_NO_SAVE
                Case 2
                    result = mdlEnumerators.RecordingType.AUTO_RECORD_AUTO_SAVE
                Case 3
                    result = mdlEnumerators.RecordingType.AUTO_RECORD_MANUAL_SAVE
                Case 4
                    result = mdlEnumerators.RecordingType.MANUAL_RECORD_MANUAL_SAVE
            End Select

            Return result
        End Get
    End Property
    Public Property ObjectProperty As ObjectPropertyViewModel

    ''' <summary>
    ''' Creating ObjectProperty here means that code reading a new ProjectSettings can use its
    ''' members without first checking it for Nothing.
    ''' </summary>
    Public Sub New()
        ObjectProperty = New ObjectPropertyViewModel()
    End Sub

End Class

Public Class ConfigSettings
    Public Property LockMinutes As Integer
    Public Property VoIPPhoneNumberPrefix As String
    Public Property VoIPMinLengthForPrefix As Integer
    Public Property NewPersonCheck As String
    Public Property NewPersonIdNumberCheck As Boolean
    Public Property NewPersonIdNumber2Check As Boolean
    Public Property VoIPPhoneCallUndefined As Boolean
    ''' <summary>
    ''' New instances start with "S" as the mail send service unless the caller assigns another
    ''' value.
    ''' </summary>
    Public Property MailSendService As String = "S"
    Public Property MailEmail As String
    Public Property MailName As String
    Public Property MailIncomingServer As String
    Public Property MailIncomingServerPort As Integer
    Public Property MailOutgoingServer As String
    Public Property MailOutgoingServerPort As Integer
    Public Property MailIncomingProtocol As String
    Public Property MailIncomingEncryption As String
    Public Property MailOutgoingEncryption As String
    Public Property MailPassword As String
    Public Property MailUsername As String
    Public Property SMSSendService As String
    Public Property SMSUrl As String
    Public Property SMSAttrUsername As String
    Public Property SMSAttrPassword As String
    Public Property SMSAttrPhone As String
    Public Property SMSAttrMessage As String
    Public Property SMSAttrPort As String
    Public Property SMSUsername As String
    Public Property SMSPassword As String
    Public Property SMSPort As String
    Public Property SMSMultilineString As String
    Public Property SMSMaxCharNum As Integer
    Public Property VOIPLogActive As Boolean
    Public Property ShowCaseInvoicedAmount As Boolean
    Public Property ShowCaseUninvoicedAmount As Boolean
    Public ReadOnly Property IsNewPersonCheckActive As Boolean
        Get
            ' The VB Trim function returns an empty string for Nothing, so a null NewPersonCheck
            ' gives False, and so does one made only of spaces, such as "   ". Any other text,
            ' such as "X", gives True.
            If Trim(NewPersonCheck) <> "" Then
                Return True
            Else
                Return False
            End If

        End Get
    End Property
End Class

End Namespace
