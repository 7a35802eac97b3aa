' A small stand-in for the DevExpress.XtraTreeList.Nodes namespace, written from the callers in this repo.
' A TreeListNode holds its values (an added array, or a bound row) and the TreeNode that shows it.
Imports System.ComponentModel
Imports DevExpress.XtraTreeList.Columns

Namespace DevExpress.XtraTreeList.Nodes
    Public Class TreeListNode
        Private Shared _nextId As Integer
        Private _hasChildren As Boolean
        Friend ReadOnly TN As New TreeNode
        Friend Values As Object()
        Friend Record As Object
        Public ReadOnly Property TreeList As TreeList
        Public ReadOnly Property Nodes As TreeListNodes
        Public ReadOnly Property Id As Integer
        Public Property Tag As Object

        Friend Sub New(ByVal tree As TreeList, ByVal data As Object)
            TreeList = tree : Nodes = New TreeListNodes(tree, Me) : TN.Tag = Me
            _nextId += 1 : Id = _nextId
            If TypeOf data Is DataRow Then data = DirectCast(data, DataRow).Table.DefaultView.Cast(Of DataRowView)().FirstOrDefault(Function(v) v.Row Is data)
            If TypeOf data Is Object() Then Values = DirectCast(data, Object()) Else Record = data
        End Sub

        Friend Parent As TreeListNode
        Public ReadOnly Property ParentNode As TreeListNode
            Get
                Return Parent
            End Get
        End Property
        Public ReadOnly Property Level As Integer
            Get
                Return If(ParentNode Is Nothing, 0, ParentNode.Level + 1)
            End Get
        End Property
        ' A hidden node keeps its place among its siblings but leaves the TreeView.
        Private _visible As Boolean = True
        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                If value = _visible Then Return
                _visible = value
                Dim ns = If(ParentNode Is Nothing, TreeList.Nodes, ParentNode.Nodes)
                ns.Reorder(ns.ToList(), True)
            End Set
        End Property
        Public Property Checked As Boolean
            Get
                Return TN.Checked
            End Get
            Set(value As Boolean)
                TN.Checked = value
            End Set
        End Property
        ''' <summary>
        ''' Setting Indeterminate stores the node as checked, and the getter only ever returns
        ''' Checked or Unchecked. DevExpress nodes, by contrast, can keep and report an
        ''' indeterminate check state.
        ''' </summary>
        Public Property CheckState As CheckState
            Get
                Return If(TN.Checked, CheckState.Checked, CheckState.Unchecked)
            End Get
            Set(value As CheckState)
                TN.Checked = value <> CheckState.Unchecked
            End Set
        End Property
        Public Property Expanded As Boolean
            Get
                Return TN.IsExpanded
            End Get
            Set(value As Boolean)
                If value Then TN.Expand() Else TN.Collapse()
            End Set
        End Property
        Public Property Selected As Boolean
            Get
                Return TreeList.Selection.Contains(Me)
            End Get
            Set(value As Boolean)
                If value Then TreeList.Selection.Add(Me) Else TreeList.Selection.Remove(Me)
            End Set
        End Property
        ' A node marked as having children shows an expand button before its children are added.
        Public Property HasChildren As Boolean
            Get
                Return Nodes.Count > 0 OrElse _hasChildren
            End Get
            Set(value As Boolean)
                _hasChildren = value
                If value AndAlso TN.Nodes.Count = 0 Then TN.Nodes.Add(New TreeNode)
                If Not value AndAlso Nodes.Count = 0 Then TN.Nodes.Clear()
            End Set
        End Property
        Public ReadOnly Property FirstNode As TreeListNode
            Get
                Return If(Nodes.Count > 0, Nodes(0), Nothing)
            End Get
        End Property
        Public ReadOnly Property LastNode As TreeListNode
            Get
                Return If(Nodes.Count > 0, Nodes(Nodes.Count - 1), Nothing)
            End Get
        End Property
        Public ReadOnly Property NextNode As TreeListNode
            Get
                Return If(TN.NextNode Is Nothing, Nothing, TryCast(TN.NextNode.Tag, TreeListNode))
            End Get
        End Property
        Public ReadOnly Property PrevNode As TreeListNode
            Get
                Return If(TN.PrevNode Is Nothing, Nothing, TryCast(TN.PrevNode.Tag, TreeListNode))
            End Get
        End Property
        Public Sub ExpandAll()
            TN.ExpandAll()
        End Sub

        ' A column is a TreeListColumn, a field or column name, or a column position.
        Private Function Col(ByVal column As Object) As TreeListColumn
            If TypeOf column Is TreeListColumn Then Return DirectCast(column, TreeListColumn)
            If TypeOf column Is Integer Then Return If(CInt(column) >= 0 AndAlso CInt(column) < TreeList.Columns.Count, TreeList.Columns(CInt(column)), Nothing)
            Dim s = CStr(column)
            Return If(TreeList.Columns.ColumnByFieldName(s), TreeList.Columns.ColumnByName(s))
        End Function
        Public Function GetValue(ByVal column As Object) As Object
            Dim c = Col(column)
            If Values IsNot Nothing Then
                Dim i = If(c IsNot Nothing, c.AbsoluteIndex, If(TypeOf column Is Integer, CInt(column), -1))
                Return If(i >= 0 AndAlso i < Values.Length, Values(i), Nothing)
            End If
            If Record Is Nothing Then Return Nothing
            Dim p = TypeDescriptor.GetProperties(Record).Find(If(c Is Nothing, CStr(column), c.FieldName), True)
            Return If(p Is Nothing, Nothing, p.GetValue(Record))
        End Function
        Public Sub SetValue(ByVal column As Object, ByVal value As Object)
            Dim c = Col(column)
            If Values IsNot Nothing Then
                Dim i = If(c IsNot Nothing, c.AbsoluteIndex, If(TypeOf column Is Integer, CInt(column), -1))
                If i < 0 Then Return
                If i >= Values.Length Then ReDim Preserve Values(i)
                Values(i) = value
            ElseIf Record IsNot Nothing Then
                Dim p = TypeDescriptor.GetProperties(Record).Find(If(c Is Nothing, CStr(column), c.FieldName), True)
                If p IsNot Nothing Then p.SetValue(Record, If(value Is Nothing AndAlso TypeOf Record Is DataRowView, DBNull.Value, value))
            End If
            TreeList.RefreshNode(Me)
        End Sub
        Public Function GetDisplayText(ByVal column As Object) As String
            Dim c = Col(column), v = GetValue(column)
            If c Is Nothing Then Return If(v Is Nothing OrElse IsDBNull(v), "", Convert.ToString(v))
            If c.ColumnEdit IsNot Nothing Then Return c.ColumnEdit.GetDisplayText(c.Format, v)
            Return c.Format.GetDisplayText(v)
        End Function
        Default Public Property Item(ByVal column As Object) As Object
            Get
                Return GetValue(column)
            End Get
            Set(value As Object)
                SetValue(column, value)
            End Set
        End Property
    End Class

    ' The child nodes of a tree list or of a node; adding and removing also moves their TreeNodes.
    Public Class TreeListNodes
        Implements IEnumerable(Of TreeListNode)
        Private ReadOnly _items As New List(Of TreeListNode), _parent As TreeListNode
        Public ReadOnly Property TreeList As TreeList
        Friend Sub New(ByVal tree As TreeList, ByVal parent As TreeListNode)
            TreeList = tree : _parent = parent
        End Sub
        Private ReadOnly Property Host As TreeNodeCollection
            Get
                Return If(_parent Is Nothing, DirectCast(TreeList, TreeView).Nodes, _parent.TN.Nodes)
            End Get
        End Property
        Public ReadOnly Property ParentNode As TreeListNode
            Get
                Return _parent
            End Get
        End Property
        Public ReadOnly Property Count As Integer
            Get
                Return _items.Count
            End Get
        End Property
        Default Public ReadOnly Property Item(ByVal index As Integer) As TreeListNode
            Get
                Return _items(index)
            End Get
        End Property
        Public ReadOnly Property FirstNode As TreeListNode
            Get
                Return _items.FirstOrDefault()
            End Get
        End Property
        Public ReadOnly Property LastNode As TreeListNode
            Get
                Return _items.LastOrDefault()
            End Get
        End Property
        Public Function IndexOf(ByVal node As TreeListNode) As Integer
            Return _items.IndexOf(node)
        End Function
        Public Function Add(ByVal nodeData As Object) As TreeListNode
            Return TreeList.AppendNode(nodeData, _parent)
        End Function
        Friend Sub AddNode(ByVal node As TreeListNode)
            If _items.Count = 0 Then Host.Clear()
            _items.Add(node) : node.Parent = _parent : Host.Add(node.TN) : TreeList.RefreshNode(node)
            If _parent IsNot Nothing Then TreeList.RefreshNode(_parent)
        End Sub
        Friend Sub RemoveNode(ByVal node As TreeListNode)
            If Not _items.Remove(node) Then Return
            Forget(node) : node.TN.Remove()
        End Sub
        Private Sub Forget(ByVal node As TreeListNode)
            If TreeList.FocusedNode Is node Then TreeList.FocusedNode = Nothing
            TreeList.Selection.Forget(node)
            For Each c In node.Nodes : Forget(c) : Next
        End Sub
        Public Sub Remove(ByVal node As TreeListNode)
            RemoveNode(node)
        End Sub
        Public Sub Clear()
            For Each n In _items.ToList() : RemoveNode(n) : Next
            Host.Clear()
        End Sub
        Friend Sub Reorder(ByVal order As List(Of TreeListNode), Optional ByVal always As Boolean = False)
            If order.SequenceEqual(_items) AndAlso Not always Then Return
            _items.Clear() : _items.AddRange(order)
            For Each n In order : n.TN.Remove() : Next
            For Each n In order.Where(Function(x) x.Visible) : Host.Add(n.TN) : Next
        End Sub
        Public Function GetEnumerator() As IEnumerator(Of TreeListNode) Implements IEnumerable(Of TreeListNode).GetEnumerator
            Return _items.ToList().GetEnumerator()
        End Function
        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return GetEnumerator()
        End Function
    End Class
End Namespace
