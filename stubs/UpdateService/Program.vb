' Stand-in for the maker's update web service (DataService.asmx), which can't be had: a console
' program that answers on loopback the SOAP operations ObdaBex.Update calls, from a folder of
' updates and a plain settings file (see DataServiceHost).
'
' Start: mono UpdateService.exe [settings file] [port]
'   settings file  default UpdateService.ini in the current folder
'   port           default the settings file's port=, else 8731
Module Program

    Sub Main(ByVal args() As String)
        Dim SettingsFile As String = If(args.Length > 0, args(0), "UpdateService.ini")
        If Not System.IO.File.Exists(SettingsFile) Then
            Console.Error.WriteLine("Settings file not found: " & SettingsFile)
            Environment.Exit(1)
        End If
        Dim Port As Integer = 0
        If args.Length > 1 Then
            Port = CInt(args(1))
        Else
            Port = CInt(Val(DataServiceHost.Setting(DataServiceHost.ReadSettings(SettingsFile), "port", "8731")))
        End If
        Dim Host As New DataServiceHost(SettingsFile, Port)
        Host.Start()
        Console.WriteLine("Update service: " & Host.Url & " (settings " & System.IO.Path.GetFullPath(SettingsFile) & ")")
        System.Threading.Thread.Sleep(System.Threading.Timeout.Infinite)
    End Sub

End Module
