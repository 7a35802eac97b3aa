' Plain data holders for a workflow. A WorkflowItem carries its position and size, status and a
' list of triggers. Each WorkflowItemTrigger can link to another item by Id or Guid and holds its
' own list of conditions. Every level carries Active and Deleted flags next to its Id and Guid.
Namespace Classes

Public Class WorkflowItem

    Public Property [Id] As Long?
    Public Property [Guid] As Guid
    Public Property [Name] As String
    Public Property [Description] As String
    Public Property [StartEnd] As String
    Public Property [StatusId] As Long?

    ''' <summary>
    ''' DefaultValue only tells designers and serializers what the default is; the initializer on
    ''' the next line is what actually makes Active start as True.
    ''' </summary>
    <ComponentModel.DefaultValue(True)>
    Public Property [Active] As Boolean = True
    Public Property [Position] As Integer
    Public Property [X] As Integer
    Public Property [Y] As Integer
    Public Property [Width] As Integer
    Public Property [Height] As Integer
    Public Property [ItemType] As mdlEnumerators.WorkflowItemTypeType
    Public Property [Moveable] As Boolean = True
    Public Property [Sizeable] As Boolean = True

    Public Property [StatusName] As String

    ''' <summary>
    ''' Each item is created with an empty list, so Triggers is not Nothing unless a caller assigns
    ''' Nothing.
    ''' </summary>
    Public Property [Triggers] As New List(Of WorkflowItemTrigger)
    Public Property [Deleted] As Boolean = False

End Class

Public Class WorkflowItemTrigger
    Implements ICloneable

    Public Property [Id] As Long?
    Public Property [Guid] As Guid
    Public Property [Name] As String
    Public Property [Description] As String
    <ComponentModel.DefaultValue(True)>
    Public Property [Active] As Boolean = True
    Public Property [Position] As Integer
    Public Property [LinkedItemId] As Long?
    Public Property [LinkedItemGuid] As Guid?

    Public Property [Conditions] As List(Of WorkflowItemTriggerCondition) = New List(Of WorkflowItemTriggerCondition)
    Public Property [Deleted] As Boolean = False

    ''' <summary>
    ''' Copies every property into a new trigger, but Conditions is copied by reference: the clone
    ''' and the original share one list, so adding or removing a condition on either shows in both.
    ''' </summary>
    Public Function Clone() As Object Implements ICloneable.Clone
        Return New WorkflowItemTrigger() With {
            .[Id] = [Id],
            .[Guid] = [Guid],
            .[Name] = [Name],
            .[Description] = [Description],
            .[Active] = [Active],
            .[Position] = [Position],
            .LinkedItemId = [LinkedItemId],
            .LinkedItemGuid = [LinkedItemGuid],
            .[Conditions] = [Conditions],
            .[Deleted] = [Deleted]
        }
    End Function

    ''' <summary>
    ''' Overwrites all fields from Trigger, including Id and Guid, and takes over Trigger's own
    ''' Conditions list rather than a copy.
    ''' </summary>
    Public Sub Update(Trigger As WorkflowItemTrigger)
        With Trigger
            Me.Id = .Id
            Me.Guid = .Guid
            Me.Name = .Name
            Me.Description = .Description
            Me.Active = .Active
            Me.Position = .Position
            Me.LinkedItemId = .LinkedItemId
            Me.LinkedItemGuid = .LinkedItemGuid
            Me.Conditions = .Conditions
            Me.Deleted = .Deleted
        End With
    End Sub

End Class

Public Class WorkflowItemTriggerCondition

    Public Property [Id] As Long?
    Public Property [Guid] As Guid
    Public Property [Active] As Boolean = True
    Public Property [Deleted] As Boolean = False

End Class

End Namespace
