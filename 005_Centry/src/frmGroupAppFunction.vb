' Lets the user choose which application functions a group may use, through a checkable tree bound
' to every AppFunction row. On load the tree is filled, the group's stored functions are checked,
' and dependency visibility is applied. Saving walks the tree, gathers the id of each checked node
' into SaveNode, and rewrites the group's AppFunctionGroup rows inside one transaction. GroupId
' must be set before the form loads, since loading and saving both read it. Any change of a check
' mark reruns the dependency pass, so a node whose dependency code names another node's code is
' shown only while that node is checked.
Imports ObdaBex.Database
Imports ObdaBex.Database.Types
Imports ObdaBex.Functions.Functions

Public Class frmGroupAppFunction
    ''' <summary>
    ''' Holds the ids of checked nodes gathered during a save; it is replaced with a new collection
    ''' at the start of each save so repeated clicks don't accumulate ids.
    ''' </summary>
    Private SaveNode As New Collection

    Private _GroupId As Long
    Public Property GroupId() As Long
        Get
            Return _GroupId
        End Get
        Set(ByVal Value As Long)
            _GroupId = Value
            ' Setting the id also looks up the group's name in Groups and shows it in the label.
            Me.lblGroupName.Text = CStr(Common.GetSingleValue("Groups", "name", GroupId.ToString, "", ""))
        End Set
    End Property

    Private Sub pb_expand_all_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_expand_all.Click
        T1.ExpandAll()
    End Sub

    Private Sub pb_colapse_all_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_colapse_all.Click
        T1.CollapseAll()
    End Sub

    Private Sub FillTree()
        Dim sSQL As String
        ' Ordering by pos decides the order in which rows reach the tree's data source.
        sSQL = "SELECT * FROM AppFunction ORDER BY pos"

        T1.DataSource = Common.GetDataTable(sSQL)
    End Sub

    ''' <summary>
    ''' Stores the current check marks as the group's complete function list: the old rows are
    ''' deleted and one row is inserted per checked id, all in one transaction, and the dialog then
    ''' closes with OK.
    ''' </summary>
    Private Sub pb_spremi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_spremi.Click
        Dim sSQL As String
        Dim Id As Long
        Dim Params() As DatabaseLayerParameter
        Dim GroupName As String
        Try
            SaveNode = New Collection
            CollectCheckedNodes()
            sSQL = "INSERT INTO AppFunctionGroup (group_id, appfunction_id) VALUES (@group_id, @appfunction_id)"
            Common.BeginTransaction()
            ' Deleting first makes the save a replacement rather than a merge, so a function that
            ' is now unchecked loses its row.
            Common.DeleteDataRows("AppFunctionGroup", "group_id=" & GroupId.ToString)
            For Each Id In SaveNode
                Params = Nothing
                AddDabaseLayerParameter(Params, "group_id", DatabaseLayerDBType.Number, GroupId)
                AddDabaseLayerParameter(Params, "appfunction_id", DatabaseLayerDBType.Number, Id)
                Common.ExecuteSQL(sSQL, Params)
            Next
            Common.CommitTransaction()
            sSQL = "SELECT name FROM Groups WHERE id = " & GroupId
            GroupName = CStr(Common.GetSingleValue(sSQL))
            Me.DialogResult = Windows.Forms.DialogResult.OK
        Catch ex As Exception
            ' A failure during the delete or the inserts undoes the whole transaction, so the
            ' group keeps its previous rows and the dialog stays open.
            Common.RollbackTransaction()
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub pb_check_all_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_check_all.Click
        T1.CheckAll()
        ' Checking or unchecking everything can change which dependent nodes should show, so
        ' visibility is recomputed.
        CheckDependency()
    End Sub

    Private Sub pb_check_none_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_check_none.Click
        T1.UncheckAll()
        CheckDependency()
    End Sub

    ''' <summary>
    ''' Walks the root nodes and hands each one to CollectCheckedNodes2 for its subtree, so every
    ''' checked node at any depth adds its id, whether it is a parent or a leaf. A failing row shows
    ''' an error and ends the walk at that level.
    ''' </summary>
    Private Sub CollectCheckedNodes()
        Dim nd As DevExpress.XtraTreeList.Nodes.TreeListNode
        Dim dr As DataRow
        Try
            'sta je trenutno cekirano
            For Each nd In T1.Nodes
                If nd.Checked Then
                    dr = CType(Me.T1.GetDataRecordByNode(nd), DataRowView).Row
                    SaveNode.Add(dr("id"))
                End If
                CollectCheckedNodes2(nd)
            Next
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub
    Private Sub CollectCheckedNodes2(ByVal ParentNode As DevExpress.XtraTreeList.Nodes.TreeListNode)
        Dim nd As DevExpress.XtraTreeList.Nodes.TreeListNode
        Dim dr As DataRow
        Try
            'sta je trenutno cekirano
            For Each nd In ParentNode.Nodes
                If nd.Checked Then
                    dr = CType(T1.GetDataRecordByNode(nd), System.Data.DataRowView).Row
                    SaveNode.Add(dr("id"))
                End If

                CollectCheckedNodes2(nd)
            Next
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub
    ''' <summary>
    ''' Restores the stored selection: for each saved appfunction_id the whole tree is searched, so
    ''' the cost grows with the number of stored rows times the number of nodes.
    ''' </summary>
    Private Sub CheckNodes()
        Dim dt As DataTable
        Dim sSQL As String
        Try
            dt = Nothing
            sSQL = ""
            sSQL = "SELECT appfunction_id FROM AppFunctionGroup WHERE group_id=" & GroupId.ToString
            dt = Common.GetDataTable(sSQL)
            For Each dr As DataRow In dt.Rows
                ' Passing Nothing makes CheckNodes2 start at the root level.
                CheckNodes2(Nothing, CLng(dr("appfunction_id")))
            Next
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub
    ''' <summary>
    ''' Searches the roots (when ParentNode is Nothing) or the subtree under ParentNode for nodes
    ''' whose id equals Id, and checks only those without children. For example, if a stored id 5
    ''' belongs to a parent that has children, that parent stays unchecked, so a parent's own mark
    ''' is not restored from the database.
    ''' </summary>
    Private Sub CheckNodes2(ByVal ParentNode As DevExpress.XtraTreeList.Nodes.TreeListNode, ByVal Id As Long)
        Dim Nodes As DevExpress.XtraTreeList.Nodes.TreeListNodes
        Dim nd As DevExpress.XtraTreeList.Nodes.TreeListNode
        Dim dr As DataRow
        Try
            If ParentNode Is Nothing Then
                Nodes = Me.T1.Nodes
            Else
                ' ParentNode is tested again here, after the caller already tested it as a child;
                ' the repeat only sets the same mark a second time.
                dr = CType(Me.T1.GetDataRecordByNode(ParentNode), DataRowView).Row
                If dr("id") = Id Then
                    If ParentNode.Nodes.Count <= 0 Then
                        ParentNode.Checked = True
                    End If
                End If
                Nodes = ParentNode.Nodes
            End If
            'sta je trenutno cekirano
            For Each nd In Nodes
                dr = CType(Me.T1.GetDataRecordByNode(nd), DataRowView).Row
                If dr("id") = Id Then
                    If nd.Nodes.Count <= 0 Then
                        nd.Checked = True
                    End If
                End If
                CheckNodes2(nd, Id)
            Next
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Order matters here: the tree must be bound before nodes can be checked, and dependencies are
    ''' evaluated only after the check marks exist.
    ''' </summary>
    Private Sub frmGroupAppFunction_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FillTree()
        CheckNodes()
        CheckDependency()
    End Sub

    ''' <summary>
    ''' For each node that has a dependency_code, sets its visibility from the node whose code
    ''' matches. It handles the roots here and every deeper level through CheckDependency2.
    ''' </summary>
    Private Sub CheckDependency()
        Dim DependencyCode As String
        Dim dr As DataRow
        DependencyCode = ""
        For Each nd As DevExpress.XtraTreeList.Nodes.TreeListNode In T1.Nodes
            dr = CType(T1.GetDataRecordByNode(nd), DataRowView).Row
            DependencyCode = DBNullStr(dr.Item("dependency_code"))
            If DependencyCode <> "" Then
                ActivateDependency(nd, DependencyCode)
            End If
            CheckDependency2(nd)
        Next
    End Sub
    Private Sub CheckDependency2(ByVal ParentNode As DevExpress.XtraTreeList.Nodes.TreeListNode)
        Dim DependencyCode As String
        Dim dr As DataRow
        DependencyCode = ""
        For Each nd As DevExpress.XtraTreeList.Nodes.TreeListNode In ParentNode.Nodes
            dr = CType(T1.GetDataRecordByNode(nd), DataRowView).Row
            DependencyCode = DBNullStr(dr.Item("dependency_code"))
            If DependencyCode <> "" Then
                ActivateDependency(nd, DependencyCode)
            End If
            CheckDependency2(nd)
        Next

    End Sub
    ''' <summary>
    ''' Searches the whole tree for nodes whose code equals DependencyCode and sets SourceNode's
    ''' visibility to that node's check mark. If several nodes match, the last one visited wins; if
    ''' none matches, the visibility is left unchanged. For example, a node with dependency_code X
    ''' stays hidden until the node with code X is checked.
    ''' </summary>
    Private Sub ActivateDependency(ByVal SourceNode As DevExpress.XtraTreeList.Nodes.TreeListNode, ByVal DependencyCode As String)
        Dim NodeCode As String
        Dim dr As DataRow

        NodeCode = ""
        For Each nd As DevExpress.XtraTreeList.Nodes.TreeListNode In T1.Nodes
            dr = CType(T1.GetDataRecordByNode(nd), DataRowView).Row
            NodeCode = DBNullStr(dr.Item("code"))
            If NodeCode <> "" Then
                If NodeCode = DependencyCode Then
                    SourceNode.Visible = nd.Checked
                End If
            End If
            ActivateDependency2(nd, SourceNode, DependencyCode)
        Next
    End Sub
    ''' <summary>
    ''' Recursive half of the search, covering each level below ParentNode.
    ''' </summary>
    Private Sub ActivateDependency2(ByVal ParentNode As DevExpress.XtraTreeList.Nodes.TreeListNode, ByVal SourceNode As DevExpress.XtraTreeList.Nodes.TreeListNode, ByVal DependencyCode As String)
        Dim NodeCode As String
        Dim dr As DataRow

        NodeCode = ""
        For Each nd As DevExpress.XtraTreeList.Nodes.TreeListNode In ParentNode.Nodes
            dr = CType(T1.GetDataRecordByNode(nd), DataRowView).Row
            NodeCode = DBNullStr(dr.Item("code"))
            If NodeCode <> "" Then
                If NodeCode = DependencyCode Then
                    SourceNode.Visible = nd.Checked
                End If
            End If
            ActivateDependency2(nd, SourceNode, DependencyCode)
        Next
    End Sub

    ''' <summary>
    ''' Every check change reruns the full dependency pass, so dependent nodes show or hide at once.
    ''' </summary>
    Private Sub T1_AfterCheckNode(ByVal sender As System.Object, ByVal e As DevExpress.XtraTreeList.NodeEventArgs) Handles T1.AfterCheckNode
        CheckDependency()
    End Sub
End Class
