' Small stand-in for the DevExpress.Skins namespace, written from the callers in this repository.
' Skin calls are accepted and change nothing; the manager lists the skins the look and feel knows by name.
Namespace DevExpress.Skins
    Public Class SkinContainer
        Public Sub New(ByVal name As String)
            SkinName = name
        End Sub
        Public ReadOnly Property SkinName As String
    End Class
    Public Class SkinManager
        Public Shared ReadOnly Property [Default] As New SkinManager
        Private ReadOnly _skins As New List(Of SkinContainer)
        Public ReadOnly Property Skins As IList(Of SkinContainer)
            Get
                Dim n As String = DevExpress.LookAndFeel.UserLookAndFeel.Default.SkinName
                If Not _skins.Any(Function(s) s.SkinName = n) Then _skins.Insert(0, New SkinContainer(n))
                Return _skins
            End Get
        End Property
        Public Shared Property AllowFormSkins As Boolean
        Public Shared Sub EnableFormSkins()
            AllowFormSkins = True
        End Sub
        Public Shared Sub DisableFormSkins()
            AllowFormSkins = False
        End Sub
        Public Sub RegisterAssembly(ByVal asm As Reflection.Assembly)
        End Sub
        Public Sub RegisterSkins(ByVal asm As Reflection.Assembly)
        End Sub
    End Class
End Namespace
