' Holds application-wide state shared across the program: login status, the logged-in user's
' identity, database layers, configuration, document-management queues and Word constants. Setting
' UserLoggedIn starts or stops VoIP, so login and logout should go through that property, not the
' backing field.
Imports ObdaBex.Database

Module mdlVariables
    Private _UserLoggedIn As Boolean = False

    Friend Property UserLoggedIn As Boolean
        Get
            Return _UserLoggedIn
        End Get
        Set(value As Boolean)
            ' Only a real change does VoIP work, so assigning the current value again neither
            ' reinitializes nor uninitializes.
            If _UserLoggedIn <> value Then
                _UserLoggedIn = value
                If _UserLoggedIn Then
                    VoIPFunctions.InitializeVoIP()
                Else
                    ' Logging out calls UninitializeVoIP, the counterpart to the setup done on
                    ' login.
                    VoIPFunctions.UninitializeVoIP()
                End If
            End If
        End Set
    End Property

    Public AppID As String = "YOUR-APP-ID"
    Friend DataServiceURL As String = "http://dataservice.provider.example/dataservice.asmx"
    Friend Common As DatabaseLayer
    Friend LoggedUserID As Integer
    Friend LoggedUserName As String
    Friend LoggedUserSurname As String
    Friend DocumentFolder As String
    Friend VoIPCommon As DatabaseLayer = Nothing
    Friend AppConfig As New clsConfig

    Friend ReadOnly Property LoggedUserDataPath As String
        Get
            ' AppConfig starts as a new instance, but if it is later set to Nothing this returns
            ' an empty path instead of throwing.
            If AppConfig Is Nothing Then
                Return String.Empty
            Else
                Return AppConfig.UserDataPath
            End If
        End Get
    End Property

    Friend LastDatabaseProperties As DatabaseLayer.SQLClientConnectionProperties = Nothing
    Friend MediaCommunicationFormsList As New List(Of FormPrototypeViewModel)
    Friend AppUsersGoups As DataTable = Nothing
    Friend AppFunctionGroup As DataTable = Nothing
    Public DMSFileQueue As New Collection
    Public DMSWatcherFileQueue As New Collection
    Public DMS As DMSManager = Nothing
#Region " WORD "
    Public Const wdFieldTime As Integer = 32
    Public Const wdPageBreak As Integer = &H7
    Public Const wdFieldExpression As Integer = &H22
    Public Const wdFieldFormula As Integer = &H31
    Public Const wdDocumentsPath As Integer = 0


#End Region

End Module
