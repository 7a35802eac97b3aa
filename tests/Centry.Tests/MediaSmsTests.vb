Imports System.Net
Imports Centry
Imports Centry.Media.SMS.mdlMediaSMS
Imports Xunit

''' <summary>
''' The request the SMS client sends to the gateway: one GET per number, built from the SMS
''' settings (address, parameter names, account, port, line separator) and the message.
''' </summary>
Public Class MediaSmsTests

    <Fact>
    Public Sub TheGatewayGetsOneRequestPerNumberBuiltFromTheSettings()
        Dim port As Integer
        Dim probe As New Sockets.TcpListener(IPAddress.Loopback, 0)
        probe.Start() : port = CType(probe.LocalEndpoint, IPEndPoint).Port : probe.Stop()
        Dim gateway As New HttpListener()
        gateway.Prefixes.Add("http://127.0.0.1:" & port & "/")
        gateway.Start()
        Dim received As New Concurrent.ConcurrentQueue(Of String)
        Dim answering = Task.Run(Sub()
                                     While gateway.IsListening
                                         Dim context = gateway.GetContext()
                                         received.Enqueue(context.Request.RawUrl)
                                         Dim answer = Text.Encoding.UTF8.GetBytes("{""result"":""success""}")
                                         context.Response.OutputStream.Write(answer, 0, answer.Length)
                                         context.Response.Close()
                                     End While
                                 End Sub)
        Try
            Dim settings As New ModelSettings.ConfigSettings With {
                .SMSUrl = "http://127.0.0.1:" & port & "/send", .SMSAttrUsername = "user", .SMSUsername = "centry",
                .SMSAttrPassword = "pass", .SMSPassword = "tajna", .SMSAttrPhone = "phone", .SMSAttrMessage = "text",
                .SMSAttrPort = "port", .SMSPort = "", .SMSMultilineString = "%0A"}
            Dim client As New SMSClient With {.Settings = settings, .PhoneNumber = " +385 (91) 123-4567; ;0981234567", .Message = "Dug 10 €" & vbCrLf & "Hvala"}

            ' The gateway answered; writing the communication log then needs the database, which
            ' is not here: that is where the send ends.
            Dim ex = Assert.Throws(Of Exception)(Function() client.Send())
            Assert.Equal("Send SMS Error", ex.Message)

            Assert.Equal({"/send?user=centry&pass=tajna&phone=00385911234567&text=Dug%2010%20%E2%82%AC%0AHvala",
                          "/send?user=centry&pass=tajna&phone=0981234567&text=Dug%2010%20%E2%82%AC%0AHvala"}, received.ToArray())
        Finally
            gateway.Stop()
        End Try
    End Sub

End Class
