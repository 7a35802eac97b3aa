' Small stand-in for the DevExpress.UserSkins namespace, written from the callers in this repository.
' Registering the skin sets is accepted and changes nothing.
Namespace DevExpress.UserSkins
    Public NotInheritable Class BonusSkins
        Public Shared Sub Register()
        End Sub
    End Class
    Public NotInheritable Class OfficeSkins
        Public Shared Sub Register()
        End Sub
    End Class
End Namespace
