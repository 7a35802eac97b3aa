''' <summary>
''' Converts workflow item types to and from the one-letter codes stored in the database, and loads
''' workflow items through mdlVariables.Common using parameterized queries. GetWorkflowItem reads
''' one row of vwWorkflowItem, decodes item_type with WorkflowItemCode2Type and builds a
''' WorkflowItem from it. GetDocumentWorkflowItem first finds a document's workflow_item_id and then
''' hands that id to GetWorkflowItem. Both lookups return Nothing when no matching row exists.
''' </summary>
Module mdlWorkflow

    ''' <summary>
    ''' Encodes the type for storage. Custom and any value not listed both give "U", so Email turns
    ''' into "E" and WorkflowItemCode2Type turns it back into Email.
    ''' </summary>
    Public Function WorkflowItemType2Code(ByVal ItemType As mdlEnumerators.WorkflowItemTypeType) As String
        Select Case ItemType
            Case mdlEnumerators.WorkflowItemTypeType.CallCenter
                Return "C"
            Case mdlEnumerators.WorkflowItemTypeType.Document
                Return "D"
            Case mdlEnumerators.WorkflowItemTypeType.Email
                Return "E"
            Case mdlEnumerators.WorkflowItemTypeType.SMS
                Return "S"
            Case mdlEnumerators.WorkflowItemTypeType.Voice
                Return "V"
            Case mdlEnumerators.WorkflowItemTypeType.Custom
                Return "U"
            Case Else
                Return "U"
        End Select
    End Function

    ''' <summary>
    ''' Decodes the stored letter. Any code not listed, including an empty string, falls through to
    ''' Custom, the same fallback the encoder uses.
    ''' </summary>
    Public Function WorkflowItemCode2Type(ByVal ItemTypeCode As String) As mdlEnumerators.WorkflowItemTypeType
        Select Case ItemTypeCode
            Case "C" : Return mdlEnumerators.WorkflowItemTypeType.CallCenter
            Case "D" : Return mdlEnumerators.WorkflowItemTypeType.Document
            Case "E" : Return mdlEnumerators.WorkflowItemTypeType.Email
            Case "S" : Return mdlEnumerators.WorkflowItemTypeType.SMS
            Case "V" : Return mdlEnumerators.WorkflowItemTypeType.Voice
            Case "U" : Return mdlEnumerators.WorkflowItemTypeType.Custom
            Case Else : Return mdlEnumerators.WorkflowItemTypeType.Custom
        End Select
    End Function

    ''' <summary>
    ''' Counts the document rows linked to the given workflow item. The helper converts the scalar
    ''' result before it is returned as an Integer.
    ''' </summary>
    Public Function GetWorkflowItemDocumentCount(ByVal WorkflowItemId As Long) As Integer
        Dim Sql As String
        Dim p(0) As ObdaBex.Database.DatabaseLayerParameter
        Sql = "SELECT COUNT(*) FROM document WHERE workflow_item_id=@id"
        p(0) = New ObdaBex.Database.DatabaseLayerParameter("@id", ObdaBex.Database.Types.DatabaseLayerDBType.Number) : p(0).Value = WorkflowItemId
        Return ObdaBex.Functions.Functions.DBNullLong(mdlVariables.Common.GetSingleValue(Sql, p))
    End Function

    Public Function GetWorkflowItem(ByVal WorkflowItemId As Long) As Centry.Classes.WorkflowItem
        Dim Sql As String
        Dim Rows As DataTable
        Dim r As DataRow
        Dim p(0) As ObdaBex.Database.DatabaseLayerParameter
        Sql = "SELECT * FROM vwWorkflowItem WHERE id=@id"
        p(0) = New ObdaBex.Database.DatabaseLayerParameter("@id", ObdaBex.Database.Types.DatabaseLayerDBType.Number) : p(0).Value = WorkflowItemId
        Rows = mdlVariables.Common.GetDataTable(Sql, p)
        ' A missing table and a table with no rows both return Nothing. When rows are found, only
        ' the first one is used.
        If Rows Is Nothing Then Return Nothing
        If Rows.Rows.Count <= 0 Then Return Nothing
        r = Rows.Rows(0)
        Dim ret As New Centry.Classes.WorkflowItem
        ret.Id = CInt(r.Item("id"))
        ret.Name = ObdaBex.Functions.Functions.DBNullStr(r.Item("name"))
        ret.Description = ObdaBex.Functions.Functions.DBNullStr(r.Item("description"))
        ret.Active = ObdaBex.Functions.Functions.DBNullBool(r.Item("active"))
        ' The Guid is not read from the row but generated on every call, so loading the same id
        ' twice gives two different Guid values.
        ret.Guid = Guid.NewGuid()
        ret.X = ObdaBex.Functions.Functions.DBNullLong(r.Item("x"))
        ret.Y = ObdaBex.Functions.Functions.DBNullLong(r.Item("y"))
        ret.Width = ObdaBex.Functions.Functions.DBNullLong(r.Item("width"))
        ret.Height = ObdaBex.Functions.Functions.DBNullLong(r.Item("height"))
        ret.Position = ObdaBex.Functions.Functions.DBNullLong(r.Item("position"))
        ret.StartEnd = ObdaBex.Functions.Functions.DBNullStr(r.Item("start_end"))
        ' IIf evaluates both arguments and returns an Object. StatusId stays Nothing when the
        ' column holds DB null and otherwise receives the raw column value.
        ret.StatusId = IIf(r.Item("status_id") Is DBNull.Value, Nothing, r.Item("status_id"))
        ret.ItemType = WorkflowItemCode2Type(ObdaBex.Functions.Functions.DBNullStr(r.Item("item_type")))
        ret.StatusName = ObdaBex.Functions.Functions.DBNullStr(r.Item("status_name"))
        ' Start ("S") and end ("E") items are fixed in place. Any other item keeps whatever
        ' Moveable and Sizeable values the WorkflowItem constructor sets.
        If ret.StartEnd = "S" OrElse ret.StartEnd = "E" Then
            ret.Moveable = False
            ret.Sizeable = False
        End If
        Return ret
    End Function

    Public Function GetDocumentWorkflowItem(ByVal DocumentId As Long) As Centry.Classes.WorkflowItem
        Dim Sql As String
        Dim Rows As DataTable
        Dim r As DataRow
        Dim p(0) As ObdaBex.Database.DatabaseLayerParameter
        Sql = "SELECT workflow_item_id FROM document WHERE id=@id"
        p(0) = New ObdaBex.Database.DatabaseLayerParameter("@id", ObdaBex.Database.Types.DatabaseLayerDBType.Number) : p(0).Value = DocumentId
        Rows = mdlVariables.Common.GetDataTable(Sql, p)
        If Rows Is Nothing Then Return Nothing
        If Rows.Rows.Count <= 0 Then Return Nothing
        r = Rows.Rows(0)
        ' A null or non-positive workflow_item_id means the document has no workflow item, so the
        ' method returns Nothing before any second query. For example, 0 returns Nothing and 17
        ' loads item 17.
        If ObdaBex.Functions.Functions.DBNullLong(r.Item("workflow_item_id")) <= 0 Then Return Nothing
        ' The raw column value is converted implicitly to the Long parameter of GetWorkflowItem.
        Return GetWorkflowItem(r.Item("workflow_item_id"))
    End Function

End Module
