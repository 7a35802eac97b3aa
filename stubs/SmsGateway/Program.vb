' Stand-in for the SMS gateway Centry sends its messages to (an HTTP GET per number), which cannot be had
' here. It listens on loopback and answers each request from what it carries: a request with a phone number
' and a message is taken as sent (printed on the console and added to sent.log beside the program) and
' answered with result "success"; one without them is answered with result "fail".
' Start: mono SmsGateway.exe [port] [phone parameter] [message parameter]   (defaults 9501, phonenumber, message)
' Centry's administration then takes the URL http://127.0.0.1:<port>/ and those two parameter names.
Imports System.IO
Imports System.Net
Imports System.Text
Imports Newtonsoft.Json

Module Program

    Sub Main(args As String())
        Dim Port As Integer = If(args.Length > 0, CInt(args(0)), 9501)
        Dim PhoneParameter As String = If(args.Length > 1, args(1), "phonenumber")
        Dim MessageParameter As String = If(args.Length > 2, args(2), "message")
        Dim Log As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "sent.log")

        Dim Listener As New HttpListener()
        Listener.Prefixes.Add("http://127.0.0.1:" & Port & "/")
        Listener.Start()
        Console.WriteLine("SMS gateway on http://127.0.0.1:" & Port & "/ (" & PhoneParameter & ", " & MessageParameter & ")")

        Do
            Dim Context As HttpListenerContext = Listener.GetContext()
            Dim Query = Web.HttpUtility.ParseQueryString(Context.Request.Url.Query, Encoding.UTF8)
            Dim Answer As String = Reply(Query(PhoneParameter), Query(MessageParameter), Query("port"))
            If Answer.Contains("""success""") Then
                Dim Line As String = Date.Now.ToString("s") & vbTab & Query(PhoneParameter) & vbTab & Query(MessageParameter).Replace(vbLf, "\n")
                Console.WriteLine(Line)
                File.AppendAllText(Log, Line & Environment.NewLine)
            End If
            Dim Bytes As Byte() = Encoding.UTF8.GetBytes(Answer)
            Context.Response.ContentType = "application/json; charset=utf-8"
            Context.Response.OutputStream.Write(Bytes, 0, Bytes.Length)
            Context.Response.Close()
        Loop
    End Sub

    ''' <summary>
    ''' The gateway's report of one message: {"message": ..., "report": [{"0": [{port, phonenumber, time, result}]}]}.
    ''' </summary>
    Function Reply(Phone As String, Message As String, Port As String) As String
        Dim Sent As Boolean = Not String.IsNullOrWhiteSpace(Phone) AndAlso Not String.IsNullOrEmpty(Message)
        Dim Data = New With {.port = If(Port, "1"), .phonenumber = If(Phone, ""), .time = Date.Now.ToString("yyyy-MM-dd HH:mm:ss"), .result = If(Sent, "success", "fail")}
        Dim Report As New Dictionary(Of String, Object) From {{"0", {Data}}}
        Return JsonConvert.SerializeObject(New With {.message = If(Sent, "1 message sent", "phone number or message missing"), .report = {Report}})
    End Function

End Module
