' A small stand-in for the DevExpress.XtraTreeList namespace, written from the callers in this repo.
' TreeList is a TreeView: each TreeListNode (added, or built from DataSource by KeyFieldName and
' ParentFieldName) shows the text of the visible columns, and the TreeView's events become the tree list's.
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraTreeList.Columns
Imports DevExpress.XtraTreeList.Nodes
Imports DevExpress.XtraTreeList.Nodes.Operations

Namespace DevExpress.XtraTreeList
    Public Enum ShowFilterPanelMode : [Default] : ShowAlways : Never : End Enum
    Public Enum ShowButtonModeEnum : [Default] : ShowAlways : ShowForFocusedRow : ShowForFocusedCell : ShowOnlyInEditor : ShowForFocusedNode : End Enum
    Public Enum DrawFocusRectStyle : None : CellFocus : RowFocus : RowFullFocus : End Enum
    Public Enum TreeListState : Regular : Editing : ColumnDragging : ColumnSizing : NodeDragging : End Enum
    Public Enum HitInfoType : None : Empty : Cell : Button : SelectImage : StateImage : Column : ColumnPanel : RowIndicator : Row : CheckBox : End Enum

    ''' <summary>
    ''' Only Editable is read by this stub, when a label edit starts. ReadOnly and EnableFiltering
    ''' change nothing here, unlike DevExpress, where they block editing and turn on filtering.
    ''' </summary>
    Public Class TreeListOptionsBehavior
        Public Property Editable As Boolean = True
        Public Property [ReadOnly] As Boolean
        Public Property EnableFiltering As Boolean
    End Class
    ''' <summary>
    ''' No code in this stub reads these settings, so copying does not depend on them, unlike
    ''' DevExpress, where they govern copying nodes to the clipboard.
    ''' </summary>
    Public Class TreeListOptionsClipboard
        Public Property AllowCopy As DefaultBoolean = DefaultBoolean.Default
        Public Property CopyNodeHierarchy As DefaultBoolean = DefaultBoolean.Default
    End Class
    ''' <summary>
    ''' This stub has no filtering at all, so these settings have no effect, unlike DevExpress,
    ''' where they shape the filter editor and the most-recently-used filter lists.
    ''' </summary>
    Public Class TreeListOptionsFilter
        Public Property AllowColumnMRUFilterList As Boolean = True
        Public Property AllowFilterEditor As Boolean = True
        Public Property AllowMRUFilterList As Boolean = True
    End Class
    ''' <summary>
    ''' Only MultiSelect and SelectNodesOnRightClick are read here. EnableAppearanceFocusedCell and
    ''' UseIndicatorForSelection change nothing, unlike DevExpress.
    ''' </summary>
    Public Class TreeListOptionsSelection
        Public Property EnableAppearanceFocusedCell As Boolean = True
        Public Property MultiSelect As Boolean
        Public Property SelectNodesOnRightClick As Boolean
        Public Property UseIndicatorForSelection As Boolean
    End Class
    ''' <summary>
    ''' Only ShowCheckBoxes is read, and it is copied to the TreeView's CheckBoxes. The focus
    ''' rectangle, filter panel, grid lines, indicator and column header settings change nothing
    ''' here, unlike DevExpress, where they change how the control is drawn.
    ''' </summary>
    Public Class TreeListOptionsView
        Public Property FocusRectStyle As DrawFocusRectStyle
        Public Property ShowCheckBoxes As Boolean
        Public Property ShowFilterPanelMode As ShowFilterPanelMode
        Public Property ShowHorzLines As Boolean = True
        Public Property ShowVertLines As Boolean = True
        Public Property ShowIndicator As Boolean = True
        Public Property ShowColumns As Boolean = True
    End Class

    ''' <summary>
    ''' This stub is a plain WinForms TreeView, so each node shows one label line with the visible
    ''' columns' texts joined by " | ". A DevExpress tree list instead draws every column in its own
    ''' cell under column headers.
    ''' </summary>
    Public Class TreeList
        Inherits TreeView
        Implements ISupportInitialize
        Private _src As Object, _list As IList, _keyField As String = "ID", _parentField As String = "ParentID"
        Private _focused As TreeListNode, _reloading As Boolean, _loading As Integer, _lock As Integer, _selImages As Object, _stateImages As Object
        Public ReadOnly Property Columns As TreeListColumnCollection
        Public Shadows ReadOnly Property Nodes As TreeListNodes
        Public ReadOnly Property Selection As TreeListMultiSelection
        Public ReadOnly Property NodesIterator As TreeListNodesIterator
        Public ReadOnly Property OptionsBehavior As New TreeListOptionsBehavior
        Public ReadOnly Property OptionsClipboard As New TreeListOptionsClipboard
        Public ReadOnly Property OptionsFilter As New TreeListOptionsFilter
        Public ReadOnly Property OptionsSelection As New TreeListOptionsSelection
        Public ReadOnly Property OptionsView As New TreeListOptionsView
        Public ReadOnly Property RepositoryItems As New DevExpress.XtraEditors.Repository.RepositoryItemCollection
        Public Property ImageIndexFieldName As String = ""
        ''' <summary>
        ''' ShowButtonMode, MenuManager and RepositoryItems are only stored here, and no code in
        ''' this stub reads them.
        ''' </summary>
        Public Property ShowButtonMode As ShowButtonModeEnum
        Public Property RootValue As Object = 0
        Public Property MenuManager As DevExpress.Utils.Menu.IDXMenuManager
        Public Event FocusedNodeChanged(ByVal sender As Object, ByVal e As FocusedNodeChangedEventArgs)
        Public Event AfterCheckNode(ByVal sender As Object, ByVal e As NodeEventArgs)
        Public Event SelectionChanged As EventHandler
        Public Shadows Event BeforeExpand(ByVal sender As Object, ByVal e As BeforeExpandEventArgs)
        Public Event GetSelectImage(ByVal sender As Object, ByVal e As GetSelectImageEventArgs)
        Public Event GetStateImage(ByVal sender As Object, ByVal e As GetStateImageEventArgs)
        Public Event CompareNodeValues(ByVal sender As Object, ByVal e As CompareNodeValuesEventArgs)
        Public Event GetPreviewText(ByVal sender As Object, ByVal e As GetPreviewTextEventArgs)
        Public Event NodeCellStyle(ByVal sender As Object, ByVal e As GetCustomNodeCellStyleEventArgs)
        Public Event ShowingEditor As CancelEventHandler
        Public Event LayoutUpdated As EventHandler

        Public Sub New()
            Columns = New TreeListColumnCollection(Me) : Nodes = New TreeListNodes(Me, Nothing)
            Selection = New TreeListMultiSelection(Me) : NodesIterator = New TreeListNodesIterator(Me)
            HideSelection = False : FullRowSelect = True
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _loading += 1
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _loading -= 1 : LoadData()
        End Sub

#Region "Data"
        Public Property DataSource As Object
            Get
                Return _src
            End Get
            Set(value As Object)
                _src = value : LoadData()
            End Set
        End Property
        Public Property KeyFieldName As String
            Get
                Return _keyField
            End Get
            Set(value As String)
                _keyField = value : LoadData()
            End Set
        End Property
        Public Property ParentFieldName As String
            Get
                Return _parentField
            End Get
            Set(value As String)
                _parentField = value : LoadData()
            End Set
        End Property
        Public Property DataMember As String = ""

        ' A bound tree is rebuilt from its rows whenever the list changes, keeping the focused and expanded keys.
        Private Sub LoadData()
            If _loading > 0 OrElse _src Is Nothing Then Return
            Dim bl = TryCast(_list, IBindingList)
            If bl IsNot Nothing Then RemoveHandler bl.ListChanged, AddressOf OnListChanged
            _list = If(TypeOf _src Is DataTable, DirectCast(_src, DataTable).DefaultView, TryCast(ListBindingHelper.GetList(_src, DataMember), IList))
            bl = TryCast(_list, IBindingList)
            If bl IsNot Nothing Then AddHandler bl.ListChanged, AddressOf OnListChanged
            If Columns.Count = 0 AndAlso _list IsNot Nothing Then
                For Each p As PropertyDescriptor In ListBindingHelper.GetListItemProperties(_list)
                    If p.Name <> _keyField AndAlso p.Name <> _parentField Then Columns.Add(New TreeListColumn With {.FieldName = p.Name, .Caption = p.Name, .Visible = True})
                Next
            End If
            ReloadNodes()
        End Sub
        Private Sub OnListChanged(ByVal sender As Object, ByVal e As ListChangedEventArgs)
            If _lock = 0 AndAlso e.ListChangedType <> ListChangedType.ItemChanged Then ReloadNodes() Else If e.ListChangedType = ListChangedType.ItemChanged Then RefreshTexts(Nodes)
        End Sub
        Private Sub ReloadNodes()
            If _list Is Nothing Then Return
            Dim oldFocus = _focused, focusKey = If(_focused Is Nothing, Nothing, _focused.GetValue(_keyField)), hadSelection = Selection.Count > 0
            Dim expanded = NodesIterator.All().Where(Function(n) n.Expanded).Select(Function(n) n.GetValue(_keyField)).ToList()
            Dim checkedKeys = NodesIterator.All().Where(Function(n) n.Checked).Select(Function(n) n.GetValue(_keyField)).ToList()
            BeginUnboundLoad() : _reloading = True
            Try
                Nodes.Clear()
                Dim byKey As New Dictionary(Of Object, TreeListNode), made As New List(Of Tuple(Of TreeListNode, Object))
                Dim props = ListBindingHelper.GetListItemProperties(_list)
                Dim kp = props.Find(_keyField, True), pp = props.Find(_parentField, True)
                For Each r In _list
                    Dim n As New TreeListNode(Me, r)
                    Dim k = If(kp Is Nothing, Nothing, kp.GetValue(r))
                    If k IsNot Nothing AndAlso Not IsDBNull(k) AndAlso Not byKey.ContainsKey(k) Then byKey.Add(k, n)
                    made.Add(Tuple.Create(n, If(pp Is Nothing, Nothing, pp.GetValue(r))))
                Next
                For Each m In made
                    Dim parent As TreeListNode = Nothing
                    If m.Item2 IsNot Nothing AndAlso Not IsDBNull(m.Item2) AndAlso byKey.ContainsKey(m.Item2) AndAlso byKey(m.Item2) IsNot m.Item1 Then parent = byKey(m.Item2)
                    If parent Is Nothing Then Nodes.AddNode(m.Item1) Else parent.Nodes.AddNode(m.Item1)
                Next
                For Each k In expanded
                    If k IsNot Nothing AndAlso byKey.ContainsKey(k) Then byKey(k).Expanded = True
                Next
                For Each k In checkedKeys
                    If k IsNot Nothing AndAlso byKey.ContainsKey(k) Then byKey(k).Checked = True
                Next
                If focusKey IsNot Nothing AndAlso byKey.ContainsKey(focusKey) Then FocusedNode = byKey(focusKey)
            Finally
                _reloading = False : EndUnboundLoad()
            End Try
            ' The rebuilt nodes are new objects; the events tell only of a change of the focused row.
            Dim newKey = If(_focused Is Nothing, Nothing, _focused.GetValue(_keyField))
            If Not Object.Equals(focusKey, newKey) OrElse (oldFocus Is Nothing) <> (_focused Is Nothing) Then RaiseEvent FocusedNodeChanged(Me, New FocusedNodeChangedEventArgs(oldFocus, _focused))
            If hadSelection OrElse Selection.Count > 0 Then OnSelectionChanged()
        End Sub
        Public Sub RefreshDataSource()
            ReloadNodes()
        End Sub
        Public Sub LockReloadNodes()
            _lock += 1
        End Sub
        Public Sub UnlockReloadNodes()
            _lock = Math.Max(0, _lock - 1)
            If _lock = 0 Then ReloadNodes()
        End Sub
        Public Function GetDataRecordByNode(ByVal node As TreeListNode) As Object
            Return If(node Is Nothing, Nothing, node.Record)
        End Function

        Public Function AppendNode(ByVal nodeData As Object, ByVal parentNode As TreeListNode) As TreeListNode
            Dim n As New TreeListNode(Me, nodeData)
            If parentNode Is Nothing Then Nodes.AddNode(n) Else parentNode.Nodes.AddNode(n)
            Return n
        End Function
        Public Function AppendNode(ByVal nodeData As Object, ByVal parentNodeId As Integer) As TreeListNode
            Return AppendNode(nodeData, FindNodeByID(parentNodeId))
        End Function
        Public Function FindNodeByID(ByVal nodeId As Integer) As TreeListNode
            Return NodesIterator.All().FirstOrDefault(Function(n) n.Id = nodeId)
        End Function
        Public Function FindNodeByKeyID(ByVal keyId As Object) As TreeListNode
            Return NodesIterator.All().FirstOrDefault(Function(n) Object.Equals(n.GetValue(_keyField), keyId))
        End Function
        Public Function FindNodeByFieldValue(ByVal fieldName As String, ByVal value As Object) As TreeListNode
            Return NodesIterator.All().FirstOrDefault(Function(n) Object.Equals(n.GetValue(fieldName), value))
        End Function
        Public Sub BeginUnboundLoad()
            BeginUpdate()
        End Sub
        Public Sub EndUnboundLoad()
            SortNodes() : EndUpdate()
        End Sub
        Public Sub ClearNodes()
            Nodes.Clear()
        End Sub
        Public Sub DeleteNode(ByVal node As TreeListNode)
            If node Is Nothing Then Return
            If node.ParentNode Is Nothing Then Nodes.RemoveNode(node) Else node.ParentNode.Nodes.RemoveNode(node)
        End Sub
        Public Sub DeleteSelectedNodes()
            For Each n In Selection.ToList()
                DeleteNode(n)
            Next
        End Sub
#End Region

#Region "Focus, selection and checks"
        Public Property FocusedNode As TreeListNode
            Get
                Return _focused
            End Get
            Set(value As TreeListNode)
                SelectedNode = If(value Is Nothing, Nothing, value.TN)
                SetFocused(value)
            End Set
        End Property
        Public Sub SetFocusedNode(ByVal node As TreeListNode)
            FocusedNode = node
        End Sub
        Private Sub SetFocused(ByVal node As TreeListNode)
            If node Is _focused Then Return
            Dim old = _focused
            _focused = node
            If node IsNot Nothing AndAlso Not (OptionsSelection.MultiSelect AndAlso (ModifierKeys And Keys.Control) <> 0) Then Selection.Set(node) Else If node IsNot Nothing Then Selection.Add(node)
            If Not _reloading Then RaiseEvent FocusedNodeChanged(Me, New FocusedNodeChangedEventArgs(old, node))
        End Sub
        Protected Overrides Sub OnAfterSelect(e As TreeViewEventArgs)
            MyBase.OnAfterSelect(e)
            SetFocused(TryCast(e.Node.Tag, TreeListNode))
        End Sub
        Friend Sub OnSelectionChanged()
            If _reloading Then Return
            For Each n In NodesIterator.All()
                n.TN.BackColor = If(n.Selected AndAlso n IsNot _focused, SystemColors.GradientInactiveCaption, Color.Empty)
            Next
            RaiseEvent SelectionChanged(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Sub OnAfterCheck(e As TreeViewEventArgs)
            MyBase.OnAfterCheck(e)
            Dim n = TryCast(e.Node.Tag, TreeListNode)
            If n IsNot Nothing AndAlso Not _reloading Then RaiseEvent AfterCheckNode(Me, New NodeEventArgs(n))
        End Sub
        Protected Overrides Sub OnBeforeExpand(e As TreeViewCancelEventArgs)
            MyBase.OnBeforeExpand(e)
            Dim n = TryCast(e.Node.Tag, TreeListNode)
            If n Is Nothing Then Return
            Dim a As New BeforeExpandEventArgs(n)
            RaiseEvent BeforeExpand(Me, a)
            e.Cancel = Not a.CanExpand
        End Sub
        Protected Overrides Sub OnAfterExpand(e As TreeViewEventArgs)
            MyBase.OnAfterExpand(e)
            If TypeOf e.Node.Tag Is TreeListNode Then RefreshNode(DirectCast(e.Node.Tag, TreeListNode))
        End Sub
        Protected Overrides Sub OnAfterCollapse(e As TreeViewEventArgs)
            MyBase.OnAfterCollapse(e)
            If TypeOf e.Node.Tag Is TreeListNode Then RefreshNode(DirectCast(e.Node.Tag, TreeListNode))
        End Sub
        Protected Overrides Sub OnBeforeLabelEdit(e As NodeLabelEditEventArgs)
            MyBase.OnBeforeLabelEdit(e)
            Dim c As New CancelEventArgs(Not OptionsBehavior.Editable)
            RaiseEvent ShowingEditor(Me, c)
            e.CancelEdit = c.Cancel
        End Sub
        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            If e.Button = MouseButtons.Right AndAlso OptionsSelection.SelectNodesOnRightClick Then
                Dim n = CalcHitInfo(e.Location).Node
                If n IsNot Nothing Then FocusedNode = n
            End If
            MyBase.OnMouseDown(e)
        End Sub
        Public Sub CheckAll()
            For Each n In NodesIterator.All() : n.Checked = True : Next
        End Sub
        Public Sub UncheckAll()
            For Each n In NodesIterator.All() : n.Checked = False : Next
        End Sub
#End Region

#Region "View"
        Public Property SelectImageList As Object
            Get
                Return _selImages
            End Get
            Set(value As Object)
                _selImages = value : ImageList = ToImageList(value)
            End Set
        End Property
        Public Shadows Property StateImageList As Object
            Get
                Return _stateImages
            End Get
            Set(value As Object)
                _stateImages = value : MyBase.StateImageList = ToImageList(value)
            End Set
        End Property
        Private Shared Function ToImageList(ByVal images As Object) As ImageList
            If images Is Nothing OrElse TypeOf images Is ImageList Then Return DirectCast(images, ImageList)
            Dim il As New ImageList With {.ColorDepth = ColorDepth.Depth32Bit}
            For Each i As Image In images.Images
                il.Images.Add(i)
            Next
            Return il
        End Function
        ''' <summary>
        ''' Only Editing, while a label edit is open, or Regular is ever reported. DevExpress also
        ''' reports column dragging, column sizing and node dragging.
        ''' </summary>
        Public ReadOnly Property State As TreeListState
            Get
                Return If(SelectedNode IsNot Nothing AndAlso SelectedNode.IsEditing, TreeListState.Editing, TreeListState.Regular)
            End Get
        End Property
        Public Property TopVisibleNodeIndex As Integer
            Get
                Return VisibleNodes().IndexOf(TryCast(If(TopNode Is Nothing, Nothing, TopNode.Tag), TreeListNode))
            End Get
            Set(value As Integer)
                Dim n = GetNodeByVisibleIndex(value)
                If n IsNot Nothing Then TopNode = n.TN
            End Set
        End Property
        Private Function VisibleNodes() As List(Of TreeListNode)
            Dim l As New List(Of TreeListNode)
            Dim walk As Action(Of TreeListNodes) = Sub(ns)
                                                       For Each n In ns
                                                           l.Add(n)
                                                           If n.Expanded Then walk(n.Nodes)
                                                       Next
                                                   End Sub
            walk(Nodes)
            Return l
        End Function
        Public Function GetNodeByVisibleIndex(ByVal index As Integer) As TreeListNode
            Dim l = VisibleNodes()
            Return If(index >= 0 AndAlso index < l.Count, l(index), Nothing)
        End Function
        Public Function GetVisibleIndexByNode(ByVal node As TreeListNode) As Integer
            Return VisibleNodes().IndexOf(node)
        End Function
        Public Function GetNodeIndex(ByVal node As TreeListNode) As Integer
            If node Is Nothing Then Return -1
            Return If(node.ParentNode Is Nothing, Nodes, node.ParentNode.Nodes).IndexOf(node)
        End Function
        Public Function CalcHitInfo(ByVal pt As Point) As TreeListHitInfo
            Dim h = HitTest(pt)
            Dim n = If(h.Node Is Nothing, Nothing, TryCast(h.Node.Tag, TreeListNode))
            Dim t As HitInfoType
            Select Case h.Location
                Case TreeViewHitTestLocations.PlusMinus : t = HitInfoType.Button
                Case TreeViewHitTestLocations.Image : t = HitInfoType.SelectImage
                Case TreeViewHitTestLocations.StateImage : t = HitInfoType.StateImage
                Case TreeViewHitTestLocations.Label, TreeViewHitTestLocations.RightOfLabel : t = HitInfoType.Cell
                Case TreeViewHitTestLocations.None : t = If(ClientRectangle.Contains(pt), HitInfoType.Empty, HitInfoType.None)
                Case Else : t = If(n Is Nothing, HitInfoType.Empty, HitInfoType.Row)
            End Select
            Return New TreeListHitInfo(n, t, pt)
        End Function
        Public Function GetNodeList() As List(Of TreeListNode)
            Return NodesIterator.All()
        End Function
        Public Sub SetNodeIndex(ByVal node As TreeListNode, ByVal index As Integer)
            Dim ns = If(node.ParentNode Is Nothing, Nodes, node.ParentNode.Nodes), l = ns.ToList()
            l.Remove(node) : l.Insert(Math.Max(0, Math.Min(index, l.Count)), node) : ns.Reorder(l)
            If _focused Is node Then SelectedNode = node.TN
        End Sub
        Private _sortLock As Integer
        Public Sub BeginSort()
            _sortLock += 1
        End Sub
        Public Sub EndSort()
            _sortLock = Math.Max(0, _sortLock - 1) : SortNodes()
        End Sub
        ''' <summary>
        ''' The body is empty, so column widths stay as they are, unlike DevExpress, which resizes
        ''' the columns to fit their content.
        ''' </summary>
        Public Sub BestFitColumns(Optional ByVal applyAutoWidth As Boolean = False)
        End Sub

        ' A node shows the display text of the visible columns; its images and colours come from the events.
        Public Sub RefreshNode(ByVal n As TreeListNode)
            If n.TN.TreeView IsNot Nothing AndAlso n.TN.TreeView IsNot Me Then Return
            If CheckBoxes <> OptionsView.ShowCheckBoxes Then CheckBoxes = OptionsView.ShowCheckBoxes
            Dim shown = Columns.Where(Function(c) c.Visible).OrderBy(Function(c) c.VisibleIndex).ToList()
            Dim text = String.Join(" | ", shown.Select(Function(c) n.GetDisplayText(c)).Where(Function(s) s <> ""))
            If shown.Count = 0 AndAlso n.Values IsNot Nothing AndAlso n.Values.Length > 0 Then text = Convert.ToString(n.Values(0))
            If n.TN.Text <> text Then n.TN.Text = text
            Dim img = If(ImageIndexFieldName <> "", n.GetValue(ImageIndexFieldName), Nothing)
            Dim si As New GetSelectImageEventArgs(n, If(img Is Nothing OrElse IsDBNull(img), -1, CInt(img)))
            RaiseEvent GetSelectImage(Me, si)
            n.TN.ImageIndex = si.NodeImageIndex : n.TN.SelectedImageIndex = si.NodeImageIndex
            Dim st As New GetStateImageEventArgs(n, -1)
            RaiseEvent GetStateImage(Me, st)
            If _stateImages IsNot Nothing Then n.TN.StateImageIndex = st.NodeImageIndex
            ' The preview text becomes the node's tooltip, unlike DevExpress, which draws it in a
            ' preview area under the row.
            Dim pt As New GetPreviewTextEventArgs(n, "")
            RaiseEvent GetPreviewText(Me, pt)
            n.TN.ToolTipText = pt.PreviewText
            ' NodeCellStyle is raised once, for the first shown column, and the resulting colours
            ' and font are applied to the whole TreeNode. DevExpress raises it for each cell.
            If shown.Count > 0 Then
                Dim app As New AppearanceObject
                RaiseEvent NodeCellStyle(Me, New GetCustomNodeCellStyleEventArgs(n, shown(0), app))
                n.TN.ForeColor = If(app.Options.UseForeColor, app.ForeColor, Color.Empty)
                If app.Options.UseFont Then n.TN.NodeFont = app.Font
                If app.Options.UseBackColor Then n.TN.BackColor = app.BackColor
            End If
        End Sub
        Friend Sub RefreshTexts(ByVal ns As TreeListNodes)
            For Each n In ns
                RefreshNode(n) : RefreshTexts(n.Nodes)
            Next
        End Sub
        Friend Sub ColumnsChanged()
            If _loading = 0 Then RefreshTexts(Nodes) : SortNodes()
        End Sub
        Protected Overrides Sub OnLayout(levent As LayoutEventArgs)
            MyBase.OnLayout(levent)
            If CheckBoxes <> OptionsView.ShowCheckBoxes Then CheckBoxes = OptionsView.ShowCheckBoxes
        End Sub
        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            If CheckBoxes <> OptionsView.ShowCheckBoxes Then CheckBoxes = OptionsView.ShowCheckBoxes
        End Sub

        ' Sorting by the first column with a sort order; CompareNodeValues may decide each comparison.
        Friend Sub SortNodes()
            ' Only the first column with a sort order is used, unlike DevExpress, which can sort
            ' by several columns in the order of their sort indexes.
            Dim c = Columns.FirstOrDefault(Function(x) x.SortOrder <> SortOrder.None)
            If c Is Nothing OrElse _sortLock > 0 Then Return
            SortLevel(Nodes, c)
        End Sub
        Private Sub SortLevel(ByVal ns As TreeListNodes, ByVal c As TreeListColumn)
            Dim sorted = ns.ToList()
            sorted.Sort(Function(a, b)
                            Dim v1 = a.GetValue(c), v2 = b.GetValue(c)
                            Dim r = Comparer.Default.Compare(If(IsDBNull(v1), Nothing, v1), If(IsDBNull(v2), Nothing, v2))
                            Dim e As New CompareNodeValuesEventArgs(a, b, c, v1, v2, c.SortOrder, r)
                            RaiseEvent CompareNodeValues(Me, e)
                            Return If(c.SortOrder = SortOrder.Descending, -e.Result, e.Result)
                        End Function)
            ns.Reorder(sorted)
            For Each n In sorted : SortLevel(n.Nodes, c) : Next
        End Sub

        ' The layout file keeps, per column name, the shown position, width and sort order.
        Public Sub SaveLayoutToXml(ByVal path As String)
            ' The file keeps only each column's name, position, width and sort order in this
            ' stub's own XML shape. It is unlike the layout DevExpress saves, so layout files from
            ' the two cannot be exchanged.
            Call New XElement("Layout", Columns.Select(Function(c) New XElement("Column", New XAttribute("Name", c.Name), New XAttribute("VisibleIndex", c.VisibleIndex), New XAttribute("Width", c.Width), New XAttribute("SortOrder", CInt(c.SortOrder))))).Save(path)
        End Sub
        Public Sub RestoreLayoutFromXml(ByVal path As String)
            For Each e In XElement.Load(path).Elements("Column")
                Dim c = Columns.FirstOrDefault(Function(x) x.Name = CStr(e.@Name))
                If c Is Nothing Then Continue For
                c.VisibleIndex = CInt(e.@VisibleIndex) : c.Width = CInt(e.@Width) : c.SortOrder = CType(CInt(e.@SortOrder), SortOrder)
            Next
        End Sub
#End Region
    End Class

    Public Class TreeListMultiSelection
        Implements IEnumerable(Of TreeListNode)
        Private ReadOnly _tree As TreeList, _items As New List(Of TreeListNode)
        Friend Sub New(ByVal tree As TreeList)
            _tree = tree
        End Sub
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
        Public Function Contains(ByVal node As TreeListNode) As Boolean
            Return _items.Contains(node)
        End Function
        Public Sub Add(ByVal node As TreeListNode)
            If node Is Nothing OrElse _items.Contains(node) Then Return
            _items.Add(node) : _tree.OnSelectionChanged()
        End Sub
        Public Sub Remove(ByVal node As TreeListNode)
            If _items.Remove(node) Then _tree.OnSelectionChanged()
        End Sub
        Public Sub [Set](ByVal node As TreeListNode)
            If _items.Count = 1 AndAlso _items(0) Is node Then Return
            _items.Clear()
            If node IsNot Nothing Then _items.Add(node)
            _tree.OnSelectionChanged()
        End Sub
        Public Sub Clear()
            If _items.Count = 0 Then Return
            _items.Clear() : _tree.OnSelectionChanged()
        End Sub
        Friend Sub Forget(ByVal node As TreeListNode)
            _items.Remove(node)
        End Sub
        Public Function GetEnumerator() As IEnumerator(Of TreeListNode) Implements IEnumerable(Of TreeListNode).GetEnumerator
            Return _items.ToList().GetEnumerator()
        End Function
        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return GetEnumerator()
        End Function
    End Class

    Public Class TreeListHitInfo
        Public Sub New(ByVal node As TreeListNode, ByVal hitInfoType As HitInfoType, ByVal mousePoint As Point)
            Me.Node = node : Me.HitInfoType = hitInfoType : Me.MousePoint = mousePoint
        End Sub
        Public ReadOnly Property Node As TreeListNode
        Public ReadOnly Property HitInfoType As HitInfoType
        Public ReadOnly Property MousePoint As Point
        ''' <summary>
        ''' This always gives the first visible column, whatever the point, unlike DevExpress, where
        ''' hit info names the column under the mouse.
        ''' </summary>
        Public ReadOnly Property Column As TreeListColumn
            Get
                Return If(Node Is Nothing, Nothing, Node.TreeList.Columns.Where(Function(c) c.Visible).OrderBy(Function(c) c.VisibleIndex).FirstOrDefault())
            End Get
        End Property
    End Class

    Public Class NodeEventArgs
        Inherits EventArgs
        Public Sub New(ByVal node As TreeListNode)
            Me.Node = node
        End Sub
        Public ReadOnly Property Node As TreeListNode
    End Class
    Public Class FocusedNodeChangedEventArgs
        Inherits NodeEventArgs
        Public Sub New(ByVal oldNode As TreeListNode, ByVal node As TreeListNode)
            MyBase.New(node)
            Me.OldNode = oldNode
        End Sub
        Public ReadOnly Property OldNode As TreeListNode
    End Class
    Public Class BeforeExpandEventArgs
        Inherits NodeEventArgs
        Public Sub New(ByVal node As TreeListNode)
            MyBase.New(node)
        End Sub
        Public Property CanExpand As Boolean = True
    End Class
    Public Class GetSelectImageEventArgs
        Inherits NodeEventArgs
        Public Sub New(ByVal node As TreeListNode, ByVal nodeImageIndex As Integer)
            MyBase.New(node)
            Me.NodeImageIndex = nodeImageIndex
        End Sub
        Public Property NodeImageIndex As Integer
        Public ReadOnly Property FocusedNode As Boolean
            Get
                Return Node.TreeList.FocusedNode Is Node
            End Get
        End Property
    End Class
    Public Class GetStateImageEventArgs
        Inherits GetSelectImageEventArgs
        Public Sub New(ByVal node As TreeListNode, ByVal nodeImageIndex As Integer)
            MyBase.New(node, nodeImageIndex)
        End Sub
    End Class
    Public Class GetPreviewTextEventArgs
        Inherits NodeEventArgs
        Public Sub New(ByVal node As TreeListNode, ByVal previewText As String)
            MyBase.New(node)
            Me.PreviewText = previewText
        End Sub
        Public Property PreviewText As String
    End Class
    Public Class GetCustomNodeCellStyleEventArgs
        Inherits NodeEventArgs
        Public Sub New(ByVal node As TreeListNode, ByVal column As TreeListColumn, ByVal appearance As AppearanceObject)
            MyBase.New(node)
            Me.Column = column : Me.Appearance = appearance
        End Sub
        Public ReadOnly Property Column As TreeListColumn
        Public ReadOnly Property Appearance As AppearanceObject
    End Class
    Public Class CompareNodeValuesEventArgs
        Inherits EventArgs
        Public Sub New(ByVal node1 As TreeListNode, ByVal node2 As TreeListNode, ByVal column As TreeListColumn, ByVal nodeValue1 As Object, ByVal nodeValue2 As Object, ByVal sortOrder As SortOrder, ByVal result As Integer)
            Me.Node1 = node1 : Me.Node2 = node2 : Me.Column = column : Me.NodeValue1 = nodeValue1 : Me.NodeValue2 = nodeValue2 : Me.SortOrder = sortOrder : Me.Result = result
        End Sub
        Public ReadOnly Property Node1 As TreeListNode
        Public ReadOnly Property Node2 As TreeListNode
        Public ReadOnly Property Column As TreeListColumn
        Public ReadOnly Property NodeValue1 As Object
        Public ReadOnly Property NodeValue2 As Object
        Public ReadOnly Property SortOrder As SortOrder
        Public Property Result As Integer
    End Class
End Namespace
