Imports System.IO
Imports Xunit

Public Class StagedUpdateTests

    ''' <summary>
    ''' The loader, started from a folder with files staged in UPDATE\, copies them over the
    ''' install folder and removes them before it looks for the main assembly.
    ''' </summary>
    <Fact>
    Public Sub StartCopiesStagedFilesIntoPlaceAndRemovesThem()
        ' CodeBase is a file URI, so it goes through Uri.LocalPath to give the test output folder.
        Dim Bin As String = Path.GetDirectoryName(New Uri(GetType(StagedUpdateTests).Assembly.CodeBase).LocalPath)
        Dim Install As String = Path.Combine(Path.GetTempPath(), "centry-loader-" & Guid.NewGuid.ToString("N"))
        Directory.CreateDirectory(Path.Combine(Install, "UPDATE"))
        ' The loader and every DLL except the xunit ones are copied, so the loader can start on
        ' its own from the temp install folder.
        For Each F As String In Directory.GetFiles(Bin, "*.dll").Concat(Directory.GetFiles(Bin, "CentryLoader.exe*"))
            If Not Path.GetFileName(F).StartsWith("xunit") Then File.Copy(F, Path.Combine(Install, Path.GetFileName(F)))
        Next
        File.WriteAllText(Path.Combine(Install, "notes.txt"), "old")
        ' The same name, old in the install folder and new under UPDATE. After the run, the
        ' install copy must read "new".
        File.WriteAllText(Path.Combine(Install, "UPDATE", "notes.txt"), "new")

        Dim Info As New ProcessStartInfo("mono", """" & Path.Combine(Install, "CentryLoader.exe") & """") With {.UseShellExecute = False, .WorkingDirectory = Install}
        ' MONO_IOMAP=all lets Mono resolve file and folder names regardless of case.
        Info.EnvironmentVariables("MONO_IOMAP") = "all"
        Using Loader As Process = Process.Start(Info)
            Try
                Dim Until As Date = Now.AddSeconds(60)
                ' The loop waits up to 60 seconds for the staged file to vanish. The loader may
                ' keep running afterwards, so it is killed if still alive.
                While Now < Until AndAlso File.Exists(Path.Combine(Install, "UPDATE", "notes.txt"))
                    Threading.Thread.Sleep(200)
                End While
            Finally
                If Not Loader.HasExited Then Loader.Kill()
            End Try
        End Using

        Assert.Equal("new", File.ReadAllText(Path.Combine(Install, "notes.txt")))
        Assert.Empty(Directory.GetFiles(Path.Combine(Install, "UPDATE")))
        Directory.Delete(Install, True)
    End Sub

End Class
