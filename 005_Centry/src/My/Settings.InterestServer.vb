Namespace My

    Partial Friend NotInheritable Class MySettings

        ''' <summary>
        ''' The SQL Server that GetDocumentPersonInterest reads interests from; by default this machine.
        ''' </summary>
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("localhost")>
        Public ReadOnly Property InterestServer() As String
            Get
                Return CType(Me("InterestServer"), String)
            End Get
        End Property
    End Class
End Namespace
