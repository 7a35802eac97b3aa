' Stand-in for the LogicNP.CryptoLicensing library (licence check and licence service), which cannot be had here.
' It holds no key and verifies nothing, so it ALWAYS refuses: every code, stored or entered, gets the status
' Invalid, no trial runs, no time is left, no feature is present and the licence service is never reached. It only keeps the
' entered code in a file of its own (Save/Load/Remove), so a stored code is found again - and refused again.
Imports System.IO
Imports System.Security.Cryptography
Imports System.Text

Namespace LogicNP.CryptoLicensing

    ''' <summary>Licence status flags. Only Valid lets a licence through; the stand-in never gives it.</summary>
    <Flags()>
    Public Enum LicenseStatus
        Valid = 0
        ''' <summary>The stand-in's one refusal, given for every code (or none).</summary>
        Invalid = 1
    End Enum

    ''' <summary>The 31 feature flags a licence may carry.</summary>
    <Flags()>
    Public Enum LicenseFeatures
        Feature1 = 1 << 0
        Feature2 = 1 << 1
        Feature3 = 1 << 2
        Feature4 = 1 << 3
        Feature5 = 1 << 4
        Feature6 = 1 << 5
        Feature7 = 1 << 6
        Feature8 = 1 << 7
        Feature9 = 1 << 8
        Feature10 = 1 << 9
        Feature11 = 1 << 10
        Feature12 = 1 << 11
        Feature13 = 1 << 12
        Feature14 = 1 << 13
        Feature15 = 1 << 14
        Feature16 = 1 << 15
        Feature17 = 1 << 16
        Feature18 = 1 << 17
        Feature19 = 1 << 18
        Feature20 = 1 << 19
        Feature21 = 1 << 20
        Feature22 = 1 << 21
        Feature23 = 1 << 22
        Feature24 = 1 << 23
        Feature25 = 1 << 24
        Feature26 = 1 << 25
        Feature27 = 1 << 26
        Feature28 = 1 << 27
        Feature29 = 1 << 28
        Feature30 = 1 << 29
        Feature31 = 1 << 30
    End Enum

    ''' <summary>Arguments of FloatingHeartBeat (never raised: the stand-in has no floating licence).</summary>
    Public Class FloatingHeartBeatEventArgs
        Inherits EventArgs
    End Class

    Public Class CryptoLicense

        Public Event FloatingHeartBeat(ByVal sender As Object, ByVal e As FloatingHeartBeatEventArgs)
        Public Event LeaseExpired(ByVal sender As Object, ByVal e As EventArgs)

        Public Property ValidationKey As String = ""
        Public Property LicenseServiceURL As String = ""
        Public Property LicenseServiceSettingsFilePath As String = ""
        Public Property LicenseCode As String = ""

        ''' <summary>Always Invalid: the stand-in has no key to check a code with.</summary>
        Public ReadOnly Property Status As LicenseStatus
            Get
                Return LicenseStatus.Invalid
            End Get
        End Property

        ''' <summary>No code is read, so no licence number is known.</summary>
        Public ReadOnly Property ID As Long
            Get
                Return 0
            End Get
        End Property

        Public ReadOnly Property RemainingUsageDays As Short
            Get
                Return 0
            End Get
        End Property

        Public ReadOnly Property MaxUsageDays As Short
            Get
                Return 0
            End Get
        End Property

        ''' <summary>No licence has time left here: every code expires today.</summary>
        Public ReadOnly Property HasDateExpires As Boolean
            Get
                Return True
            End Get
        End Property

        Public ReadOnly Property DateExpires As Date
            Get
                Return Date.Today
            End Get
        End Property

        ''' <summary>
        ''' The file that keeps the code: one per validation key, under the user's local application data.
        ''' </summary>
        Private Function StorageFile() As String
            Dim hash As Byte()
            Using sha As SHA1 = SHA1.Create()
                hash = sha.ComputeHash(Encoding.UTF8.GetBytes(If(ValidationKey, "")))
            End Using
            Dim name As String = BitConverter.ToString(hash).Replace("-", "").ToLowerInvariant() & ".lic"
            Return Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "LogicNP.CryptoLicensing", name)
        End Function

        ''' <summary>Reads the stored code. False when none is stored.</summary>
        Public Function Load() As Boolean
            Dim file As String = StorageFile()
            If Not System.IO.File.Exists(file) Then Return False
            LicenseCode = System.IO.File.ReadAllText(file)
            Return True
        End Function

        ''' <summary>Stores the current code. False when it cannot be written.</summary>
        Public Function Save() As Boolean
            Try
                Dim file As String = StorageFile()
                Directory.CreateDirectory(Path.GetDirectoryName(file))
                System.IO.File.WriteAllText(file, If(LicenseCode, ""))
                Return True
            Catch ex As IOException
                Return False
            Catch ex As UnauthorizedAccessException
                Return False
            End Try
        End Function

        ''' <summary>Deletes the stored code and forgets the current one.</summary>
        Public Sub Remove()
            Dim file As String = StorageFile()
            If System.IO.File.Exists(file) Then System.IO.File.Delete(file)
            LicenseCode = ""
        End Sub

        ''' <summary>No code is read, so none is known to be an evaluation code: no trial runs.</summary>
        Public Function IsEvaluationLicense() As Boolean
            Return False
        End Function

        Public Function IsEvaluationExpired() As Boolean
            Return False
        End Function

        ''' <summary>No licence carries any feature here.</summary>
        Public Function IsFeaturePresent(ByVal Feature As LicenseFeatures, ByVal ConsiderHigherFeatures As Boolean) As Boolean
            Return False
        End Function

        ''' <summary>
        ''' Returns Nothing when the service answers, otherwise the reason. The stand-in reaches no service.
        ''' </summary>
        Public Function PingLicenseService() As String
            Return "The licence service " & LicenseServiceURL & " is not reached: this stand-in has no service."
        End Function

        ''' <summary>Refuses: without a service every licence counts as disabled.</summary>
        Public Function IsLicenseDisabledInService() As Boolean
            Return True
        End Function

    End Class

End Namespace
