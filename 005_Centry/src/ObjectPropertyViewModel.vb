' Loads the upper-cased codes of the property definitions set on one data object, found by its
' type and GUID, and answers whether a given code is among them. Both constructors that take
' arguments load the list at once; the parameterless one leaves it empty until Initialize is
' called.
Imports ObdaBex
Imports ObdaBex.Database

Public Class ObjectPropertyViewModel

    Public Property ObjectType As DataObjectType
    Public Property ObjectGuid As System.Guid
    Public Property CodeList As New List(Of String)

    Public Sub New()

    End Sub

    Public Sub New(ByVal ObjectType As DataObjectType, ByVal ObjectGuid As System.Guid)
        Me.ObjectType = ObjectType
        Me.ObjectGuid = ObjectGuid
        Initialize()
    End Sub

    Public Sub New(ByVal ObjectType As DataObjectType, ByVal ObjectId As Integer)
        Me.ObjectType = ObjectType
        ' The integer id is turned into a GUID first, because Initialize queries only by
        ' ObjectGuid.
        Me.ObjectGuid = GetDataObjectGuid(ObjectType, ObjectId)
        Initialize()
    End Sub

    Public Sub Initialize()

        Dim sqlText As String
        sqlText = "SELECT opd.code FROM object_property op " & _
            "INNER JOIN object_property_def opd ON op.def_id = opd.id " & _
            " WHERE opd.object_code = @object_code AND op.object_guid = @object_guid "

        Dim dblp As DatabaseLayerParameter() = Nothing
        AddDabaseLayerParameter(dblp, "object_guid", CType(2, Database.Types.DatabaseLayerDBType), ObjectGuid)
        AddDabaseLayerParameter(dblp, "object_code", CType(4, Database.Types.DatabaseLayerDBType), ObjectType.ToString().ToUpper())

        Dim temp As DataTable = Common.GetDataTable(sqlText, dblp)
        ' The list is replaced on every call, so calling Initialize again drops earlier codes; a
        ' Nothing table leaves the list empty.
        CodeList = New Generic.List(Of String)
        If temp IsNot Nothing Then
            For Each tempRow As DataRow In temp.Rows
                CodeList.Add(tempRow("code").ToString().ToUpper())
            Next
        End If

    End Sub

    Public Function IsEnabled(ByVal Code As String) As Boolean
        If CodeList Is Nothing Then
            Return False
        Else
            ' Both sides are upper-cased, so the check ignores case; passing a Nothing Code throws
            ' here.
            Return CodeList.Contains(Code.ToUpper())
        End If
    End Function

End Class
