' Creates, queues and sends SMS messages using database procedures and an HTTP gateway. SMSPrepare
' collects a number and text from a dialog and hands them to SMSCommit, which records the message
' in its own transaction and calls SMSSend only after committing. SMSSend can re-queue an existing
' record first. When the configured service is "C", it reads the stored record and passes its
' number and body to SMSClient, which builds one gateway URL per number and judges success from
' the response text. SendMultiDocumentSMS gathers recipients for several documents and feeds them
' to a multi-recipient form.
Imports System.IO
Imports System.Net
Imports Centry.ModelSettings
Imports Centry.Media.Utils
Imports ObdaBex.Database
Imports ObdaBex.Database.Types
Imports ObdaBex.Functions
Imports ObdaBex.Functions.Functions
Imports Newtonsoft.Json

Namespace Media.SMS
    Module mdlMediaSMS

        ''' <summary>
        ''' Returns the ids produced by SMSCommit when the dialog is confirmed, or Nothing when it
        ''' is cancelled; PersonDataId only reaches the form, not the stored record.
        ''' </summary>
        Public Function SMSPrepare(Optional ByVal PersonId As Long? = Nothing, Optional ByVal DocumentId As Long? = Nothing, Optional ByVal PersonDataId As Long? = Nothing, Optional ByVal ParentId As Long? = Nothing, Optional ByVal ParentObjectId As Long? = Nothing) As Long()
            Dim res As Long()

            Dim F As New frmMediaSMS()
            F.DocumentId = DocumentId
            F.PersonId = PersonId
            F.PersonDataId = PersonDataId
            F.ParentObjectId = ParentObjectId
            F.Initialize()
            If F.ShowDialog() = DialogResult.OK Then
                ' The empty argument leaves SendDateTime as Nothing, so attempt_next_date is
                ' stored as DBNull.
                res = SMSCommit(PersonId, DocumentId, F.PhoneNumber, F.SMSMessage, ParentId, , ParentObjectId)
            Else
                res = Nothing
            End If
            Return res
        End Function

        ''' <summary>
        ''' Returns an array with the new record's id, an empty array if SMSAdd yields no id, or
        ''' Nothing after a rollback; a failed send after the commit is reported but does not change
        ''' the result.
        ''' </summary>
        Public Function SMSCommit(Person As Long?, DocumentId As Long?, PhoneNumber As String, SMSText As String, Optional ParentId As Long? = Nothing, Optional SendDateTime As Date? = Nothing, Optional ByVal ParentObjectId As Long? = Nothing) As Long()
            Try
                Common.BeginTransaction()

                Dim smsId As Long?
                smsId = Nothing

                Dim rId As New List(Of Long)

                Dim Message As String = SMSText
                ' Placeholder filling runs only when the text contains the "[#" marker, so plain
                ' texts skip the lookup.
                If Message.Contains("[#") Then
                    Message = mdlMediaUtils.FillMessageWithValues(DocumentId, Person, Message)
                End If

                Dim dp() As DatabaseLayerParameter = Nothing
                ' Absent optional ids and the send date are passed as DBNull rather than zero, so
                ' the procedure receives real nulls.
                AddDabaseLayerParameter(dp, "person_id", DatabaseLayerDBType.Number, If(Person.HasValue, Person.Value, DBNull.Value))
                AddDabaseLayerParameter(dp, "document_id", DatabaseLayerDBType.Number, If(DocumentId.HasValue, DocumentId.Value, DBNull.Value))
                AddDabaseLayerParameter(dp, "to", DatabaseLayerDBType.String, PhoneNumber)
                AddDabaseLayerParameter(dp, "subject", DatabaseLayerDBType.String, "SMS")
                AddDabaseLayerParameter(dp, "message", DatabaseLayerDBType.String, Message)
                AddDabaseLayerParameter(dp, "parent_id", DatabaseLayerDBType.Number, If(ParentId.HasValue, ParentId.Value, DBNull.Value))
                AddDabaseLayerParameter(dp, "attempt_next_date", DatabaseLayerDBType.DateTime, If(SendDateTime.HasValue, SendDateTime.Value, DBNull.Value))
                AddDabaseLayerParameter(dp, "parent_object_id", DatabaseLayerDBType.Number, If(ParentObjectId.HasValue, ParentObjectId.Value, DBNull.Value))

                smsId = GetIdFromTable(Common.ExecuteProc("SMSAdd", dp))

                If smsId.HasValue Then rId.Add(smsId.Value)
                ' The commit happens before sending, so the record persists even when the gateway
                ' call below fails; the send runs outside the transaction.
                Common.CommitTransaction()
                If smsId.HasValue Then
                    Try
                        ' Resend is False here because the record was just created and needs no
                        ' re-queue.
                        SMSSend(smsId.Value, False)
                    Catch sendEx As Exception
                        Errors.Message(sendEx, True)
                    End Try
                End If
                Return rId.ToArray
            Catch ex As Exception
                Common.RollbackTransaction()
                Errors.Message(ex, True)
                Return Nothing
            End Try
        End Function

        ''' <summary>
        ''' The function name doubles as the result variable, so every Exit Function returns its
        ''' current value: the input id, the id returned by SMSResend, or Nothing.
        ''' </summary>
        Public Function SMSSend(SMSId As Long, Optional Resend As Boolean = False) As Long?
            SMSSend = SMSId
            If Resend Then
                Try
                    Common.BeginTransaction()
                    Dim dp() As DatabaseLayerParameter = Nothing
                    dp = Nothing
                    AddDabaseLayerParameter(dp, "id", DatabaseLayerDBType.Number, SMSId)
                    ' Later steps use the id SMSResend returns, not the input id, and a missing id
                    ' stops the send below.
                    SMSSend = GetIdFromTable(Common.ExecuteProc("SMSResend", dp))
                    Common.CommitTransaction()
                Catch ex As Exception
                    Common.RollbackTransaction()
                    ' On failure the transaction is rolled back, the error is shown, and Nothing
                    ' is returned without attempting the send.
                    Errors.Message(ex, True)
                    Return Nothing
                End Try
            End If
            Dim Sett = GetConfigSettings(Nothing)
            ' Sending goes ahead only with an id and when SMSSendService is exactly "C"; otherwise
            ' the record stays as stored.
            If Not SMSSend.HasValue OrElse Not Sett.SMSSendService = "C" Then Exit Function

            Dim dp2() As DatabaseLayerParameter = Nothing
            dp2 = Nothing
            AddDabaseLayerParameter(dp2, "id", DatabaseLayerDBType.Number, SMSSend)
            Dim Sql = "SELECT * FROM Communication WHERE id=@id"
            Dim Row = Common.GetDataRow(Sql, dp2)

            If Row Is Nothing Then Exit Function

            ' CommunicationProcessed runs only after the client reports success, so a failed send
            ' leaves the record unmarked.
            If SMSComposeAndSend(Sett, DBNullStr(Row("from_to")), DBNullStr(Row("body")), SMSSend) Then
                dp2 = Nothing
                AddDabaseLayerParameter(dp2, "id", DatabaseLayerDBType.Number, SMSSend)
                Common.ExecuteProc("CommunicationProcessed", dp2)
            End If
        End Function

        ''' <summary>
        ''' The result is the client's response check; exceptions from Send propagate to the caller.
        ''' </summary>
        Private Function SMSComposeAndSend(ByVal Sett As ConfigSettings, ByVal SendTo As String, ByVal Message As String, Optional ByVal CommunicationId As Long? = Nothing) As Boolean
            Dim Client As New SMSClient With {.Settings = Sett, .PhoneNumber = SendTo, .Message = Message}
            Return Client.Send(CommunicationId)
        End Function

        ''' <summary>
        ''' When F is passed in, the form is filled and True is returned without showing it;
        ''' otherwise a new form is created, assigned back through ByRef and shown modally, with
        ''' True meaning OK. Null or empty input returns False.
        ''' </summary>
        Public Function SendMultiDocumentSMS(ByVal DocumentIdArr As Long(), Optional ByRef F As frmMediaSMSMulti = Nothing) As Boolean
            If DocumentIdArr IsNot Nothing AndAlso DocumentIdArr.Length > 0 Then
                Dim DocIds As String = ""
                For Each rDocId As Long In DocumentIdArr
                    DocIds &= "," & rDocId.ToString()
                Next
                ' Mid drops the leading comma: for {5, 9} the loop builds ",5,9" and this yields
                ' "5,9".
                If DocIds <> "" Then DocIds = Mid(DocIds, 2)

                Dim dp() As DatabaseLayerParameter = Nothing
                AddDabaseLayerParameter(dp, "DocumentList", DatabaseLayerDBType.String, DocIds)
                Dim dt As DataTable = Common.ExecuteProc("DocumentProjectList", dp)

                If dt Is Nothing Then
                    ShowMessage("Nije odabran nijedan projekt.", "")
                    Return False
                End If

                Dim rProjectIDs As New List(Of Long)
                For Each rProject In dt.Rows
                    ' The project id is taken from the first column of each row, whatever its
                    ' name.
                    rProjectIDs.Add(rProject(0))
                Next

                dp = Nothing
                AddDabaseLayerParameter(dp, "DocumentList", DatabaseLayerDBType.String, DocIds)
                dt = Common.ExecuteProc("DocumentPersonDataList", dp)

                ' Only rows with data_type 'C' that are both checked and valid count as usable
                ' numbers.
                Dim rPhoneNumbers As DataRow() = dt.Select("data_type='C' AND checked=1 AND valid=1")
                ' A row counts as without a number when its person_id appears in none of the
                ' usable rows, so a person with several such rows appears several times.
                Dim rPeoplesWithoutPhoneNumber = dt.AsEnumerable.Where(Function(x) rPhoneNumbers.Select(Function(y) y("person_id")).Contains(x("person_id")) = False).ToList

                Dim cc As Integer = 0
                If rPhoneNumbers IsNot Nothing Then
                    cc = rPhoneNumbers.Length
                End If
                ' If there is no usable number, the flow stops with a message before any form is
                ' built.
                If cc <= 0 Then
                    ShowMessage("Ne postoje mobilni brojevi za odabrane predmete.", "")
                    Return False
                End If

                Dim retPhoneNumbers As New List(Of SMSPrototypeViewModel)

                Dim retPhoneNumbersWithoutPhone As New List(Of SMSPrototypeViewModel)

                For Each r In rPhoneNumbers
                    retPhoneNumbers.Add(New SMSPrototypeViewModel() With {
                                        .PersonId = DBNullLong(r("person_id")),
                                        .PersonName = DBNullStr(r("person_name")),
                                        .Destination = DBNullStr(r("name")),
                                        .DocumentId = DBNullLong(r("document_id")),
                                        .DocumentPersonId = DBNullLong(r("document_person_id")),
                                        .CaseNumber = DBNullStr(r("case_number"))
                                        })
                Next

                For Each r In rPeoplesWithoutPhoneNumber
                    retPhoneNumbersWithoutPhone.Add(New SMSPrototypeViewModel() With {
                                        .PersonId = DBNullLong(r("person_id")),
                                        .PersonName = DBNullStr(r("person_name")),
                                        .Destination = DBNullStr(r("name")),
                                        .DocumentId = DBNullLong(r("document_id")),
                                        .DocumentPersonId = DBNullLong(r("document_person_id")),
                                        .CaseNumber = DBNullStr(r("case_number"))
                                        })
                Next

                If F IsNot Nothing Then
                    F.ProjectIDs = rProjectIDs
                    F.DocumentIdArr = DocumentIdArr
                    F.PersonPhoneList = retPhoneNumbers
                    F.PersonWithoutNumberList = retPhoneNumbersWithoutPhone

                    Return True
                End If

                F = New frmMediaSMSMulti()
                F.ProjectIDs = rProjectIDs
                F.DocumentIdArr = DocumentIdArr
                F.PersonPhoneList = retPhoneNumbers
                F.PersonWithoutNumberList = retPhoneNumbersWithoutPhone

                If F.ShowDialog() = DialogResult.OK Then
                    Return True
                End If
            End If
            Return False
        End Function

#Region "Class"
        ''' <summary>
        ''' Builds one HTTP request per recipient from the configured URL and attribute names and
        ''' sends them in order; Settings is loaded from configuration when left unset.
        ''' </summary>
        Public Class SMSClient
            'How to send sms
            'https://docs.microsoft.com/en-us/dotnet/framework/network-programming/how-to-send-data-using-the-webrequest-class
            Public Property Settings As ConfigSettings
            Public Property PhoneNumber As String
            Public Property Message As String

            Public Sub New()

            End Sub

            Public Sub New(Settings As ConfigSettings)
                Me.Settings = Settings
            End Sub

            Public Sub New(PhoneNumber As String, Message As String)
            End Sub

            ''' <summary>
            ''' Returns False when no URL was built. Each URL is fetched with WebRequest's default
            ''' GET; resDone and resStr are overwritten per request, so the result and the logged
            ''' response come from the last URL only. Any exception is rethrown wrapped as "Send SMS
            ''' Error".
            ''' </summary>
            Public Function Send(Optional ByVal CommunicationId As Long? = Nothing) As Boolean
                Try
                    Dim l = GenerateURL()

                    If l Is Nothing OrElse l.Count <= 0 Then
                        Return False
                    End If

                    Dim respons As WebResponse = Nothing
                    Dim resDone = False
                    Dim resStr = ""
                    Dim resLog = ""

                    For Each l2 In l
                        Dim request As WebRequest = WebRequest.Create(l2)
                        request.ContentType = "application/json; charset=utf-8"

                        respons = request.GetResponse()
                        If Not respons Is Nothing Then
                            Using reader As New StreamReader(respons.GetResponseStream())
                                resDone = False

                                Dim tmp = reader.ReadToEnd()

                                ' Success is detected by text, not JSON parsing: after uppercasing
                                ' and removing spaces the body must contain "RESULT":"SUCCESS", so
                                ' {"result": "success"} matches.
                                resDone = UCase(tmp).Replace(" ", "").Contains("""RESULT"":""SUCCESS""")
                                resStr = tmp
                            End Using
                        Else
                            resDone = False
                        End If
                    Next

                    ' The log joins all URLs and masks every occurrence of the configured password
                    ' with ****; an empty password skips masking.
                    Dim logUrls = String.Join(",", l)
                    If Not String.IsNullOrEmpty(Settings.SMSPassword) Then
                        logUrls = logUrls.Replace(Settings.SMSPassword, "****")
                    End If
                    resLog = "Url: " & logUrls & vbNewLine & "Response: " & resStr

                    ' The log entry is typed "I" on success and "E" otherwise, and is linked to
                    ' the communication id when one was given.
                    If resDone Then
                        CreateCommunicationLog("I", resLog, CommunicationId)
                    Else
                        CreateCommunicationLog("E", resLog, CommunicationId)
                    End If

                    Return resDone
                Catch ex As Exception
                    Throw New Exception("Send SMS Error", ex)
                End Try

            End Function

            ''' <summary>
            ''' Produces one URL per non-blank number in the semicolon-separated PhoneNumber; "0911;
            ''' ;0922" yields two URLs with the same encoded message.
            ''' </summary>
            Private Function GenerateURL() As List(Of String)
                If Settings Is Nothing Then Settings = GetConfigSettings(Nothing)

                Dim res As String = ""
                Dim argument As String = ""

                Dim ret As New List(Of String)
                Dim tmpPhoneNumber = ""

                Dim MessageFinal = Message.Replace(vbCrLf, vbLf) ' Sidus mora imati \n za novi red i br.slova(vidljivih znakova)
                Dim messageEncoded = ""

                ' Line breaks are replaced by SMSMultilineString, or by a single space when that
                ' setting is empty: "Hi\r\nBye" becomes escaped "Hi", the separator, then escaped
                ' "Bye". The separator itself is not escaped.
                Dim tmpSP = Settings.SMSMultilineString
                If tmpSP = "" Then
                    tmpSP = " "
                End If
                Dim cntSpace As Integer = 0

                For Each MessageLine In MessageFinal.Split(vbLf)
                    If cntSpace > 0 Then
                        messageEncoded &= tmpSP
                    End If
                    messageEncoded &= Uri.EscapeDataString(MessageLine)
                    cntSpace += 1
                Next

                'multi
                Dim aSMSPhoneNumber = PhoneNumber.Split(";")
                For l = 0 To aSMSPhoneNumber.Length - 1
                    tmpPhoneNumber = Trim(aSMSPhoneNumber(l))
                    If tmpPhoneNumber = "" Then
                        Continue For
                    End If

                    With Settings
                        ' Every "?" in SMSUrl is removed and one is appended at the end, so the
                        ' base ends in exactly one "?" before the arguments.
                        res = .SMSUrl.Replace("?", "") & "?"
                        argument = ""

                        ' Each argument is added only when its attribute name is configured, and
                        ' the port also needs a value; username and password are inserted
                        ' unescaped, while phone and message are escaped.
                        If Not .SMSAttrUsername = "" Then
                            argument &= "&" & .SMSAttrUsername & "=" & .SMSUsername
                        End If
                        If Not .SMSAttrPassword = "" Then
                            argument &= "&" & .SMSAttrPassword & "=" & .SMSPassword
                        End If
                        If Not .SMSAttrPhone = "" Then
                            argument &= "&" & .SMSAttrPhone & "=" & Uri.EscapeDataString(FormatPhoneNumber(tmpPhoneNumber))
                        End If
                        If Not .SMSAttrMessage = "" Then
                            argument &= "&" & .SMSAttrMessage & "=" & messageEncoded
                        End If
                        If Not .SMSAttrPort = "" AndAlso Not .SMSPort = "" Then
                            argument &= "&" & .SMSAttrPort & "=" & .SMSPort
                        End If

                        If argument <> "" Then
                            ' Mid drops the leading "&" of the first argument, giving for example
                            ' "user=a&pass=b".
                            argument = Mid(argument, 2)
                        End If
                        res &= argument
                    End With
                    ret.Add(res)
                Next

                Return ret
            End Function

            ''' <summary>
            ''' These types describe a gateway JSON response: RootObject has a message and a report
            ''' list, and each Report maps the JSON key "0" to its list of ReportData entries.
            ''' </summary>
            Public Class ReportData
                Public Property port As String
                Public Property phonenumber As String
                Public Property time As String
                Public Property result As String
            End Class

            Public Class Report
                <JsonProperty("0")> Public Property ReportData As List(Of ReportData)
            End Class

            Public Class RootObject
                Public Property message As String
                Public Property report As List(Of Report)
            End Class
        End Class
#End Region

    End Module
End Namespace
