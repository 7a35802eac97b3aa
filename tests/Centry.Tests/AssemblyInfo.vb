' Centry's tests share the program's modules (logged user, configuration, open windows): they run one after another.
<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>
<Assembly: Xunit.TestFramework("Centry.Tests.TemporaryUserData", "Centry.Tests")>

''' <summary>
''' xunit's test framework, with the user's application data (Centry's settings, server list and layouts) and local
''' application data (the licence stand-in's codes) in a temporary folder of the run, set before any test reads them
''' (Mono finds both through XDG_CONFIG_HOME and XDG_DATA_HOME) and removed when the tests' domain unloads.
''' </summary>
Public Class TemporaryUserData
    Inherits Xunit.Sdk.XunitTestFramework

    Public Sub New(sink As Xunit.Abstractions.IMessageSink)
        MyBase.New(sink)
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "centry-tests-" & Guid.NewGuid().ToString("N"))
        Environment.SetEnvironmentVariable("XDG_CONFIG_HOME", IO.Path.Combine(folder, "config"))
        Environment.SetEnvironmentVariable("XDG_DATA_HOME", IO.Path.Combine(folder, "data"))
        AddHandler AppDomain.CurrentDomain.DomainUnload, Sub() If IO.Directory.Exists(folder) Then IO.Directory.Delete(folder, True)
    End Sub
End Class
