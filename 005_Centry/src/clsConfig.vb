' Holds the application's runtime settings. On construction it resolves the program directory and
' a per-user folder under the roaming application-data folder, and creates either one if it is
' missing. It then reads the last server, server name and user name from settings.xml in that user
' folder. SaveAll writes those same three values back, so only they persist between runs. The
' remaining fields and the two working-hour properties live only in memory and are filled by other
' code.
Imports System.IO
Imports System.Xml
Imports ObdaBex.Functions.Functions
Public Class clsConfig

    Friend SQLServer As String = ""
    Friend SQLUserName As String = ""
    Friend SQLPassword As String = ""
    Public ApplicationCaption As String = "GardaLix Centry"
    Public ApplicationName As String = "Centry"
    Friend LastServer As String
    Friend LastServerName As String
    Friend LastUserName As String
    Friend UserPassword As String = ""
    Friend OfficeName As String
    Friend AutomaticUpdateDownload As Boolean = False
    Friend DeleteProject As Boolean = False
    Friend DeleteCase As Boolean = False

    Private _WorkingHourStart As DateTime?
    ''' <summary>
    ''' When nothing has been set, the getter returns a fixed day at 00:00:00, so reading it never
    ''' yields Nothing even though the type is nullable. Assigning Nothing brings back that default.
    ''' </summary>
    Friend Property WorkingHourStart As DateTime?
        Get
            If _WorkingHourStart IsNot Nothing Then
                WorkingHourStart = _WorkingHourStart
            Else
                WorkingHourStart = New DateTime(2000, 1, 1, 0, 0, 0)
            End If
        End Get
        Set(ByVal Value As DateTime?)
            _WorkingHourStart = Value
        End Set
    End Property
    Private _WorkingHourEnd As DateTime?
    ''' <summary>
    ''' The unset default is 23:59:59 on the same fixed day as WorkingHourStart, so the two defaults
    ''' together cover a whole day.
    ''' </summary>
    Friend Property WorkingHourEnd As DateTime?
        Get
            If _WorkingHourEnd IsNot Nothing Then
                WorkingHourEnd = _WorkingHourEnd
            Else
                WorkingHourEnd = New DateTime(2000, 1, 1, 23, 59, 59)
            End If
        End Get
        Set(ByVal Value As DateTime?)
            _WorkingHourEnd = Value
        End Set
    End Property
    Friend HistoryFollowOpen As Boolean
    Friend HistoryFollowInsert As Boolean
    Friend HistoryFollowUpdate As Boolean
    Friend HistoryFollowDelete As Boolean
    Friend HistoryFollowOpenData As Boolean
    Friend HistoryFollowInsertData As Boolean
    Friend HistoryFollowUpdateData As Boolean
    Friend HistoryFollowDeleteData As Boolean

    Public UseOrganization As Boolean = False

    Public DMSServer As String
    Public DMSApplicationId As String
    Public DMSUsername As String
    Public DMSPassword As String

    Public FileSystemModel As mdlEnumerators.FileSystemModelType = mdlEnumerators.FileSystemModelType.FILESYSTEM

    Public ApplicationDataPath As String
    Public ApplicationTempDataPath As String
    Public UserDataPath As String

    Public Sub New()

        ApplicationDataPath = My.Application.Info.DirectoryPath
        ' Adds a trailing backslash so plain string concatenation with a file name forms a valid
        ' path; for example "C:\App" becomes "C:\App\".
        If Right(ApplicationDataPath, 1) <> "\" Then ApplicationDataPath &= "\"

        UserDataPath = System.Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData)
        ' The result is <roaming app data>\<CompanyName>\<ApplicationName>, so ApplicationName
        ' must keep its value for the settings file to be found again.
        UserDataPath = IO.Path.Combine(UserDataPath, My.Application.Info.CompanyName)
        UserDataPath = IO.Path.Combine(UserDataPath, ApplicationName)

        If Directory.Exists(ApplicationDataPath) = False Then
            Directory.CreateDirectory(ApplicationDataPath)
        End If

        If Directory.Exists(UserDataPath) = False Then
            Directory.CreateDirectory(UserDataPath)
        End If

        If File.Exists(UserDataPath & "\settings.xml") Then
            Dim xmlDoc As New XmlDocument
            xmlDoc.Load(UserDataPath & "\settings.xml")
            Dim XmlNode As XmlNode = Nothing
            ' Only a root element named "settings" is read; a file with any other root leaves the
            ' three Last fields unset.
            XmlNode = xmlDoc.SelectSingleNode("settings")
            If XmlNode IsNot Nothing Then
                ' Values are looked up by child element name, and these names must match the ones
                ' SaveAll writes.
                LastServer = ExtractNodeText(XmlNode, "LastServer", "")
                LastServerName = ExtractNodeText(XmlNode, "LastServerName", "")
                LastUserName = ExtractNodeText(XmlNode, "LastUserName", "")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the whole document and overwrites settings.xml, so any other elements in an
    ''' existing file are dropped. The directories are checked again in case they were removed after
    ''' construction.
    ''' </summary>
    Public Sub SaveAll()
        Try

            If Directory.Exists(ApplicationDataPath) = False Then
                Directory.CreateDirectory(ApplicationDataPath)
            End If

            If Directory.Exists(UserDataPath) = False Then
                Directory.CreateDirectory(UserDataPath)
            End If

            Dim xmlDoc As New XmlDocument
            Dim Parentnode As XmlElement = xmlDoc.CreateElement("settings")
            Parentnode.AppendChild(CreateXMLElement(xmlDoc, "LastServer", LastServer))
            Parentnode.AppendChild(CreateXMLElement(xmlDoc, "LastServerName", LastServerName))
            Parentnode.AppendChild(CreateXMLElement(xmlDoc, "LastUserName", LastUserName))
            xmlDoc.AppendChild(Parentnode)
            xmlDoc.Save(UserDataPath & "\settings.xml")

        Catch ex As Exception
            ' Errors are shown to the user and not rethrown, so the caller cannot tell that saving
            ' failed.
            MsgBox(ex.Message & " - " & ex.Source)
        End Try
    End Sub

End Class
