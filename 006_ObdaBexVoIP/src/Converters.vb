Imports Ozeki.VoIP

''' <summary>
''' Turns the SDK's call objects into the project's PhoneCallInfo.
''' </summary>
Friend Module Converters

    ''' <summary>
    ''' Nothing gives Nothing. The number is the caller's for an incoming call and the dialled string (with
    ''' its prefix) for an outgoing one; the line info comes from the call's SIP account.
    ''' </summary>
    Public Function AsPhoneCallInfo(PhoneCall As IPhoneCall) As PhoneCallInfo
        If PhoneCall Is Nothing Then Return Nothing
        Dim LineInfo As PhoneLineInfo = Nothing
        If PhoneCall.PhoneLine IsNot Nothing AndAlso PhoneCall.PhoneLine.SIPAccount IsNot Nothing Then
            LineInfo = New PhoneLineInfo(PhoneCall.PhoneLine.SIPAccount.DisplayName, PhoneCall.PhoneLine.SIPAccount.RegisterName)
        End If
        If PhoneCall.IsIncoming Then
            Return New PhoneCallInfo(CallDirection.Incoming, PhoneCall.DialInfo.CallerID, LineInfo)
        End If
        Return New PhoneCallInfo(CallDirection.Outgoing, PhoneCall.DialInfo.Dial, LineInfo)
    End Function

End Module
