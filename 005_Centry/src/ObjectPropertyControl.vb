' Shows the property names and codes attached to one object in a grid. Callers set ObjectGuid and
' ObjectType and then call Initialize, or pass both to the overload. The control enables itself
' and queries the database only when both values are non-default. The edit button opens a modal
' property form for the same object and reloads the grid after OK. Errors are reported through
' Errors.Message rather than thrown.
Imports System.ComponentModel
Imports ObdaBex
Imports ObdaBex.Database

Public Class ObjectPropertyControl

    Private _ObjectGuid As Guid
    <Browsable(False)> Public Property ObjectGuid() As Guid
        Get
            Return _ObjectGuid
        End Get
        Set(ByVal value As Guid)
            _ObjectGuid = value
        End Set
    End Property
    Private _ObjectType As DataObjectType
    Public Property ObjectType() As DataObjectType
        Get
            Return _ObjectType
        End Get
        Set(ByVal value As DataObjectType)
            _ObjectType = value
        End Set
    End Property

    Public Sub Initialize()
        ' Comparing with Nothing tests for Guid.Empty and the type's default value. If either is
        ' unset, Enabled stays as it was and nothing loads.
        If Not _ObjectGuid = Nothing AndAlso Not _ObjectType = Nothing Then
            Me.Enabled = True
            LoadProperties()
        End If
    End Sub
    Public Sub Initialize(ByVal ObjectType As DataObjectType, ByVal ObjectGuid As Guid)
        _ObjectType = ObjectType
        _ObjectGuid = ObjectGuid
        If Not _ObjectGuid = Nothing AndAlso Not _ObjectType = Nothing Then
            Me.Enabled = True
            LoadProperties()
        End If
    End Sub

    Private Sub LoadProperties()
        Try
            ' Only the Guid filters rows; ObjectType plays no part in the query.
            Dim sSQL As String = "SELECT opd.name, opd.code FROM Object_property op INNER JOIN Object_property_def opd ON opd.id = op.def_id WHERE op.object_guid = @object_guid"
            Dim sCM As DatabaseLayerParameter() = Nothing
            AddDabaseLayerParameter(sCM, "object_guid", Database.Types.DatabaseLayerDBType.guid, ObjectGuid)
            Dim dtPermission As DataTable = Common.GetDataTable(sSQL, sCM)
            gridObjectProperty.DataSource = dtPermission
        Catch expt As Exception
            Errors.Message(expt, True)
        End Try
    End Sub

    Private Sub EditProperties()
        Try
            Using frm As New frmObjectProperty
                frm.ObjectGuid = Me.ObjectGuid
                frm.ObjectType = Me.ObjectType
                ' Any result other than OK leaves the grid unchanged.
                If frm.ShowDialog() = DialogResult.OK Then
                    LoadProperties()
                End If
            End Using
        Catch expt As Exception
            Errors.Message(expt, True)
        End Try
    End Sub

    Private Sub pb_edit_Click(sender As Object, e As EventArgs) Handles pb_edit.Click
        EditProperties()
    End Sub
End Class
