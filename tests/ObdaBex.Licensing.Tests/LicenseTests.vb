Imports System.Globalization
Imports System.Reflection
Imports System.Threading
Imports ObdaBex.Licensing
Imports Xunit

' Runs through ObdaBexLicense and its dialogs on the CryptoLicensing stand-in, which refuses every code.
' Each test stores under a validation key of its own and removes what it stored, in a local application data folder
' of its own (Mono finds it through XDG_DATA_HOME), not the user's.
Public Class LicenseTests
    Implements IDisposable

    Private ReadOnly DataHome As String = IO.Path.Combine(IO.Path.GetTempPath(), "licence-data-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly SavedDataHome As String = Environment.GetEnvironmentVariable("XDG_DATA_HOME")

    Public Sub New()
        Environment.SetEnvironmentVariable("XDG_DATA_HOME", DataHome)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Environment.SetEnvironmentVariable("XDG_DATA_HOME", SavedDataHome)
        If IO.Directory.Exists(DataHome) Then IO.Directory.Delete(DataHome, True)
    End Sub

    Private Shared Function NewLicense(culture As String) As ObdaBexLicense
        Thread.CurrentThread.CurrentCulture = New CultureInfo(culture)
        Dim lic As New ObdaBexLicense()
        lic.ValidationKey = Guid.NewGuid().ToString()
        lic.EvaluationLicense = "EVALUATION-CODE"
        Return lic
    End Function

    ' The dialogs' buttons take no focus (AllowFocus False), so PerformClick skips them; this clicks as the mouse does.
    Private Shared Sub Click(button As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(button, {EventArgs.Empty})
    End Sub

    <Fact> Public Sub IsValid_NoStoredLicence_InstallsSavesAndRefusesTheEvaluationCode()
        Dim lic = NewLicense("en-US")
        Try
            Assert.False(lic.Load())
            Assert.False(lic.IsValid(False))
            Assert.Equal("", lic.LastError)

            ' The evaluation code was saved: a second copy with the same key loads it and is refused
            ' with the table's text for the stand-in's status.
            Dim again As New ObdaBexLicense()
            again.ValidationKey = lic.ValidationKey
            Assert.False(again.IsValid(False))
            Assert.True(again.Load())
            Assert.Equal("The licence is not valid (status 1).", again.LastError)
        Finally
            lic.ClearLicence()
        End Try
    End Sub

    <Fact> Public Sub IsValid_SlovenianCulture_GivesTheCroatianText()
        Dim lic = NewLicense("sl-SI")
        Try
            lic.IsValid(False)
            Assert.False(lic.IsValid(False))
            Assert.Equal("Licenca nije valjana (status 1).", lic.LastError)
        Finally
            lic.ClearLicence()
        End Try
    End Sub

    <Theory>
    <InlineData(0)>
    <InlineData(32)>
    <InlineData(-1)>
    Public Sub IsFeaturePresent_OutsideOneTo31_IsFalse(featureNum As Integer)
        Assert.False(NewLicense("en-US").IsFeaturePresent(featureNum, True))
    End Sub

    <Fact> Public Sub EnterLicense_CodeIsRefusedWithTheTablesMessage()
        Dim lic = NewLicense("en-US")
        lic.ApplicationName = "Centry"
        Dim shown As String = Nothing
        Dim form As New frmEnterLicense()
        form.License = lic

        ' frmMessage is modal: a timer reads and closes it so the test never waits on it.
        Dim closer As New System.Windows.Forms.Timer() With {.Interval = 50}
        AddHandler closer.Tick, Sub()
                                    For Each f As Form In Application.OpenForms
                                        If TypeOf f Is frmMessage Then
                                            shown = DirectCast(f, frmMessage).MessageText
                                            f.Close()
                                            Exit For
                                        End If
                                    Next
                                End Sub
        Try
            form.Show()
            form.LicenseText.Text = "  SOME-LICENCE-CODE  "
            Assert.True(form.pb_save.Enabled)
            closer.Start()
            Click(form.pb_save)

            Assert.Equal(vbLf & "THE LICENCE IS NOT VALID (STATUS 1).", shown)
            Assert.NotEqual(DialogResult.OK, form.DialogResult)
            Assert.False(lic.Load())
        Finally
            closer.Dispose()
            form.Close()
            lic.ClearLicence()
        End Try
    End Sub

End Class
