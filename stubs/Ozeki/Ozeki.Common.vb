' Stand-in for the licence manager of the Ozeki VoIP SDK, which cannot be had here. The stand-in holds no
' licence: SetLicense is accepted and changes nothing, and the licence type stays Unlicensed.
Namespace Ozeki.Common

    Public Enum LicenseType
        Unlicensed
        Trial
    End Enum

    Public Class LicenseManager

        Public Shared ReadOnly Property Instance As New LicenseManager()

        Public ReadOnly Property LicenseType As LicenseType = LicenseType.Unlicensed

        Public Sub SetLicense(licenseId As String, licenseKey As String)
        End Sub

    End Class

End Namespace
