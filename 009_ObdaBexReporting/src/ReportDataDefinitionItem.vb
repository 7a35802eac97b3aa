' Describes one named SQL query used as a report dataset, with a description and a flag marking it
' as the main query. Name, Description, SQLQuery and MainQuery are data contract members, while ID
' is not serialized. Each constructor chains to the parameterless one, so every item created in
' code gets a fresh GUID string as its ID.
Imports System.ComponentModel
Imports System.Runtime.Serialization

<Serializable()> <DataContract(Name:="Item")> <KnownType(GetType(String))> Public Class ReportDataDefinitionItem
    Private _ID As String
    Private _Name As String
    Private _Description As String
    Private _SQLQuery As String
    Private _MainQuery As Boolean

    ''' <summary>
    ''' Trim treats Nothing as an empty string, so a missing or blank name such as three spaces
    ''' yields the text DataDefinitionItem instead. This is the text shown wherever the item is
    ''' listed.
    ''' </summary>
    Public Overrides Function ToString() As String
        If Trim(_Name) <> "" Then
            ToString = _Name
        Else
            ToString = "DataDefinitionItem"
        End If
    End Function

    ''' <summary>
    ''' The ID is generated only here and has no setter, so it cannot be assigned later.
    ''' </summary>
    Public Sub New()
        _ID = Guid.NewGuid.ToString
    End Sub

    ''' <summary>
    ''' Me.New() must run first so the ID is set before the name is stored.
    ''' </summary>
    Public Sub New(ByVal Name As String)
        Me.New()

        Me.Name = Name
    End Sub

    ''' <summary>
    ''' Each overload calls the previous one and then sets one more field, so all of them end in the
    ''' parameterless constructor.
    ''' </summary>
    Public Sub New(ByVal Name As String, ByVal SQLQuery As String)
        Me.New(Name)

        Me.SQLQuery = SQLQuery
    End Sub

    Public Sub New(ByVal Name As String, ByVal SQLQuery As String, ByVal Description As String)
        Me.New(Name, SQLQuery)

        Me.Description = Description
    End Sub


    ''' <summary>
    ''' Because ID has no DataMember attribute, it is left out when the item is written by a data
    ''' contract serializer.
    ''' </summary>
    <Category("Data"), Description("Internal ID.")> Public ReadOnly Property ID() As String
        Get
            Return _ID
        End Get
    End Property

    <Category("Data"), Description("Name of dataset.")> <DataMember()> Public Property Name() As String
        Get
            Return _Name
        End Get
        Set(ByVal Value As String)
            _Name = Value
        End Set
    End Property

    <Category("Data"), Description("Query description.")> <DataMember()> Public Property Description() As String
        Get
            Return _Description
        End Get
        Set(ByVal Value As String)
            _Description = Value
        End Set
    End Property

    <Category("Data"), Description("SQL Query definition.")> <DataMember()> Public Property SQLQuery() As String
        Get
            Return _SQLQuery
        End Get
        Set(ByVal Value As String)
            _SQLQuery = Value
        End Set
    End Property

    <Category("Data"), Description("SQL Query definition.")> <DataMember(), DefaultValue(True)> Public Property MainQuery() As Boolean
        Get
            Return _MainQuery
        End Get
        Set(ByVal Value As Boolean)
            _MainQuery = Value
        End Set
    End Property
End Class
