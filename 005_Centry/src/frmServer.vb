' Edits one SQL connection definition held as an XML string. Assigning non-blank XML through
' XMLDefinition marks the item as existing and fills the text boxes from the root connection
' element. Saving rebuilds the XML from the trimmed, escaped fields and stores it before the
' dialog closes with OK. Testing builds the same XML and passes it on without storing it.
Imports ObdaBex.Functions
Imports System.Xml
Public Class frmServer
    ''' <summary>
    ''' Stays True until non-blank XML is assigned, and decides whether SaveXML creates a new guid.
    ''' </summary>
    Private _NewItem As Boolean = True
    Private _ItemGuid As String = ""
    Private _XMLDefinition As String

    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
    End Sub

    Public Property XMLDefinition() As String
        Get
            Return _XMLDefinition
        End Get
        Set(ByVal value As String)
            _XMLDefinition = value
            ' Blank or whitespace-only text leaves the form treated as a new, empty item.
            If Trim(_XMLDefinition) <> "" Then
                _NewItem = False
                LoadXML()
            End If
        End Set
    End Property

    Private Sub LoadXML()
        Try
            Dim xml As XmlDocument = New XmlDocument
            xml.LoadXml(_XMLDefinition)
            Dim node As XmlNode
            ' Each field is read from a child of the root connection element, and a missing child
            ' gives empty text through the default argument.
            node = xml.SelectSingleNode("connection")
            Me.ConnectionName.Text = Functions.ExtractNodeText(node, "name", "")
            Me.server.Text = Functions.ExtractNodeText(node, "server", "")
            Me.catalog.Text = Functions.ExtractNodeText(node, "catalog", "")
            _ItemGuid = Functions.ExtractNodeText(node, "guid", "")
            Me.username.Text = Functions.ExtractNodeText(node, "username", "")
            Me.password.Text = Functions.ExtractNodeText(node, "password", "")
            Me.DocumentFolder.Text = Functions.ExtractNodeText(node, "folder", "")
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Function SaveXML(Optional ByVal ForTest As Boolean = False) As String
        Dim txt As String
        ' While the item is new, every call creates a fresh guid, test builds included.
        If _NewItem Then
            _ItemGuid = Guid.NewGuid.ToString
        End If
        txt = "<connection>" &
                "<type>SQL</type>" &
                "<name>" & System.Security.SecurityElement.Escape(Trim(Me.ConnectionName.Text)) & "</name>" &
                "<server>" & System.Security.SecurityElement.Escape(Trim(Me.server.Text)) & "</server>" &
                "<catalog>" & System.Security.SecurityElement.Escape(Trim(Me.catalog.Text)) & "</catalog>" &
                "<guid>" & _ItemGuid & "</guid>" &
                "<username>" & System.Security.SecurityElement.Escape(Trim(Me.username.Text)) & "</username>" &
                "<password>" & System.Security.SecurityElement.Escape(Trim(Me.password.Text)) & "</password>" &
                "<folder>" & System.Security.SecurityElement.Escape(Trim(Me.DocumentFolder.Text)) & "</folder>" &
                "</connection>"
        ' A test build returns the text but keeps the stored definition unchanged.
        If Not ForTest Then
            _XMLDefinition = txt
        End If
        Return txt
    End Function

    Private Sub pb_spremi_Click(sender As System.Object, e As System.EventArgs) Handles pb_spremi.Click
        Try
            SaveXML(False)
            ' The dialog closes with OK only when SaveXML did not throw.
            Me.DialogResult = Windows.Forms.DialogResult.OK
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub pb_test_Click(sender As System.Object, e As System.EventArgs) Handles pb_test.Click
        mdlSecurity.TestConnection(SaveXML(True))
    End Sub
End Class
