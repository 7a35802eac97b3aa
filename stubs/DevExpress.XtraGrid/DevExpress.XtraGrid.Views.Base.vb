' A small stand-in for the DevExpress.XtraGrid.Views.Base namespace, written from the callers in this repo.
' ColumnView keeps the bound list of its GridControl: row handles are positions in that list (a DataView
' of its own for a DataTable), so the DataGridView rows and the handles stay in step.
Imports System.ComponentModel
Imports System.IO
Imports DevExpress.Data
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns

Namespace DevExpress.XtraGrid.Views.Base
    Public Enum ShowFilterPanelMode : [Default] : ShowAlways : Never : End Enum

    <DesignTimeVisible(False), ToolboxItem(False)>
    Public MustInherit Class BaseView
        Inherits Component
        Implements ISupportInitialize
        Private _grid As GridControl
        Protected Initializing As Boolean
        Public Property Name As String = ""
        Public Property Tag As Object
        Public Property BorderStyle As DevExpress.XtraEditors.Controls.BorderStyles
        Public Property DetailTabHeaderLocation As DevExpress.XtraTab.TabHeaderLocation
        Public Event KeyDown As KeyEventHandler
        ''' <summary>
        ''' Nothing in this stub raises KeyUp, because the grid forwards only key down and key
        ''' press; DevExpress raises it when a key is released in the view.
        ''' </summary>
        Public Event KeyUp As KeyEventHandler
        Public Event KeyPress As KeyPressEventHandler
        Public Event MouseDown As MouseEventHandler
        Public Event MouseUp As MouseEventHandler
        Public Event Click As EventHandler
        Public Event DoubleClick As EventHandler

        Public Property GridControl As GridControl
            Get
                Return _grid
            End Get
            Set(value As GridControl)
                _grid = value
                If value IsNot Nothing AndAlso Not value.ViewCollection.Contains(Me) Then value.ViewCollection.Add(Me)
                DataChanged()
            End Set
        End Property
        Protected ReadOnly Property IsMain As Boolean
            Get
                Return _grid IsNot Nothing AndAlso _grid.ViewCollection.Contains(Me) AndAlso _grid.MainViewSet Is Me
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            Initializing = True
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Initializing = False : DataChanged()
        End Sub
        Public Sub Focus()
            If _grid IsNot Nothing Then _grid.Focus()
        End Sub
        Public Sub Invalidate()
            If _grid IsNot Nothing Then _grid.Invalidate()
        End Sub

        Friend MustOverride Sub DataChanged()
        Public MustOverride Sub RefreshData()
        Public MustOverride Sub LayoutChanged()
        Friend Overridable Sub FormatCell(ByVal e As DataGridViewCellFormattingEventArgs)
        End Sub
        Friend Overridable Sub PaintHeader(ByVal e As DataGridViewCellPaintingEventArgs)
        End Sub
        Friend Overridable Sub SyncOptions()
        End Sub
        Friend Overridable Sub GridFocusChanged()
        End Sub
        Friend Overridable Sub GridContentClick(ByVal row As Integer, ByVal col As DataGridViewColumn)
        End Sub
        Friend Overridable Sub GridSelectionChanged()
        End Sub
        Friend Overridable Sub GridCellClick(ByVal e As DataGridViewCellMouseEventArgs)
        End Sub
        Friend Overridable Sub GridSortChanged()
        End Sub
        Friend Overridable Sub GridCellValueChanged(ByVal row As Integer, ByVal col As DataGridViewColumn)
        End Sub
        Friend Overridable Function GridBeginEdit(ByVal col As DataGridViewColumn) As Boolean
            Return True
        End Function
        Friend Overridable Sub GridValidating(ByVal e As DataGridViewCellValidatingEventArgs)
        End Sub
        Friend Overridable Sub GridNewRow(ByVal row As DataGridViewRow)
        End Sub
        Friend Sub GridKeyDown(ByVal e As KeyEventArgs)
            RaiseEvent KeyDown(Me, e)
        End Sub
        Friend Sub GridKeyPress(ByVal e As KeyPressEventArgs)
            RaiseEvent KeyPress(Me, e)
        End Sub
        Friend Overridable Sub GridMouse(ByVal e As MouseEventArgs, ByVal up As Boolean)
            If up Then RaiseEvent MouseUp(Me, e) Else RaiseEvent MouseDown(Me, e)
            If up AndAlso e.Button = MouseButtons.Left Then RaiseEvent Click(Me, e)
        End Sub
        Friend Sub GridDoubleClick(ByVal e As EventArgs)
            RaiseEvent DoubleClick(Me, e)
        End Sub

        ' Exports write the rows as the grid shows them.
        Public Sub ExportToCsv(ByVal path As String)
            TableExport.Document(_grid, Sub(ps) ps.ExportToCsv(path))
        End Sub
        Public Sub ExportToText(ByVal path As String)
            TableExport.Document(_grid, Sub(ps) ps.ExportToText(path))
        End Sub
        Public Sub ExportToHtml(ByVal path As String)
            TableExport.Document(_grid, Sub(ps) ps.ExportToHtml(path))
        End Sub
        Public Sub ExportToMht(ByVal path As String)
            TableExport.Document(_grid, Sub(ps) ps.ExportToMht(path))
        End Sub
        Public Sub ExportToXls(ByVal path As String)
            TableExport.Document(_grid, Sub(ps) ps.ExportToXls(path))
        End Sub
        Public Sub ExportToXlsx(ByVal path As String)
            TableExport.Document(_grid, Sub(ps) ps.ExportToXlsx(path))
        End Sub
        Public Sub ExportToRtf(ByVal path As String)
            TableExport.Document(_grid, Sub(ps) ps.ExportToRtf(path))
        End Sub
        Public Sub ExportToPdf(ByVal path As String)
            TableExport.Document(_grid, Sub(ps) ps.ExportToPdf(path))
        End Sub
    End Class

    <DesignTimeVisible(False), ToolboxItem(False)>
    Public MustInherit Class ColumnView
        Inherits BaseView
        Private Const InvalidHandle As Integer = Integer.MinValue, NewItemHandle As Integer = Integer.MinValue + 1
        Private _list As IList, _props As PropertyDescriptorCollection, _focused As Integer = InvalidHandle
        Private _sel As New List(Of Integer), _newRow As Object, _busy As Boolean, _selPending As Boolean, _lastCount As Integer, _filter As String = ""
        Private _criteria As DevExpress.Data.Filtering.CriteriaOperator, _filterEnabled As Boolean = True
        Public ReadOnly Property Columns As GridColumnCollection
        Public ReadOnly Property SortInfo As GridColumnSortInfoCollection
        Public Event FocusedRowChanged(ByVal sender As Object, ByVal e As FocusedRowChangedEventArgs)
        Public Event SelectionChanged(ByVal sender As Object, ByVal e As DevExpress.Data.SelectionChangedEventArgs)
        Public Event CellValueChanged(ByVal sender As Object, ByVal e As CellValueChangedEventArgs)
        Public Event ShowingEditor As CancelEventHandler
        Public Event ValidatingEditor(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs)
        Public Event CustomUnboundColumnData(ByVal sender As Object, ByVal e As CustomColumnDataEventArgs)
        ''' <summary>
        ''' CustomColumnSort is declared but never raised in this stub, so a column set to custom
        ''' sorting gets no handler call; DevExpress raises it for each pair of compared rows when a
        ''' column's SortMode is Custom.
        ''' </summary>
        Public Event CustomColumnSort(ByVal sender As Object, ByVal e As CustomColumnSortEventArgs)
        Public Event CustomDrawCell(ByVal sender As Object, ByVal e As RowCellCustomDrawEventArgs)
        Public Event RowCountChanged As EventHandler

        Protected Sub New()
            Columns = New GridColumnCollection(Me) : SortInfo = New GridColumnSortInfoCollection(Me)
        End Sub

#Region "Binding"
        Friend Overrides Sub DataChanged()
            If Initializing OrElse Not IsMain Then Return
            Dim bl = TryCast(_list, IBindingList)
            If bl IsNot Nothing Then RemoveHandler bl.ListChanged, AddressOf OnListChanged
            _list = ResolveList(GridControl.DataSource)
            _props = If(_list Is Nothing, Nothing, ListBindingHelper.GetListItemProperties(_list))
            bl = TryCast(_list, IBindingList)
            If bl IsNot Nothing Then AddHandler bl.ListChanged, AddressOf OnListChanged
            _newRow = Nothing
            If Columns.Count = 0 AndAlso _props IsNot Nothing Then PopulateColumns()
            ApplySort() : ApplyFilter()
            _busy = True
            Try
                RebuildColumns() : GridControl.BindList(_list)
            Finally
                _busy = False
            End Try
            Dim old = _focused
            _focused = If(RowCount > 0, 0, InvalidHandle)
            _sel = If(RowCount > 0, New List(Of Integer) From {0}, New List(Of Integer))
            If old <> _focused Then RaiseEvent FocusedRowChanged(Me, New FocusedRowChangedEventArgs(old, _focused))
            CheckRowCount()
        End Sub
        Private Function ResolveList(ByVal src As Object) As IList
            If src Is Nothing Then Return Nothing
            If TypeOf src Is DataTable Then Return New DataView(DirectCast(src, DataTable))
            Dim l = ListBindingHelper.GetList(src, GridControl.DataMember)
            If TypeOf l Is IList Then Return DirectCast(l, IList)
            If TypeOf l Is IEnumerable Then Return New ArrayList(DirectCast(l, IEnumerable).Cast(Of Object)().ToList())
            Return Nothing
        End Function
        Private Sub OnListChanged(ByVal sender As Object, ByVal e As ListChangedEventArgs)
            If e.ListChangedType = ListChangedType.ItemDeleted OrElse e.ListChangedType = ListChangedType.Reset Then _sel.RemoveAll(Function(h) h >= RowCount)
            If _focused >= RowCount Then _focused = If(RowCount > 0, RowCount - 1, InvalidHandle)
            CheckRowCount()
        End Sub
        Private Sub CheckRowCount()
            If RowCount = _lastCount Then Return
            _lastCount = RowCount : RaiseEvent RowCountChanged(Me, EventArgs.Empty)
        End Sub
        Public Overrides Sub RefreshData()
            DataChanged()
        End Sub
        Public Sub PopulateColumns()
            If _props Is Nothing Then Return
            Dim i = 0
            For Each p As PropertyDescriptor In _props
                Columns.Add(New GridColumn With {.FieldName = p.Name, .Name = "col" & p.Name, .VisibleIndex = i})
                i += 1
            Next
        End Sub
        Public ReadOnly Property DataSource As Object
            Get
                Return _list
            End Get
        End Property
        ''' <summary>
        ''' In this stub DataController returns the view itself, unlike DevExpress, where it is a
        ''' separate data controller object.
        ''' </summary>
        Public ReadOnly Property DataController As ColumnView
            Get
                Return Me
            End Get
        End Property

        ' The DataGridView gets one column per shown GridColumn, in VisibleIndex order.
        Public Overrides Sub LayoutChanged()
            If Initializing OrElse Not IsMain OrElse _busy Then Return
            _busy = True
            Try
                RebuildColumns()
            Finally
                _busy = False
            End Try
        End Sub
        Private Sub RebuildColumns()
            Dim g = GridControl
            g.Columns.Clear()
            Dim shown = Columns.Where(Function(c) c.Visible).Select(Function(c, i) New With {c, i}).OrderBy(Function(x) x.c.VisibleIndex).ThenBy(Function(x) x.i).Select(Function(x) x.c)
            For Each c In shown.ToList()
                g.Columns.Add(MakeColumn(c))
            Next
            SyncOptions()
        End Sub
        Private Function MakeColumn(ByVal c As GridColumn) As DataGridViewColumn
            Dim t = FieldType(c.FieldName), ed = c.ColumnEdit, col As DataGridViewColumn
            Dim canEdit = Editable AndAlso c.OptionsColumn.AllowEdit AndAlso Not c.OptionsColumn.ReadOnly
            If ed IsNot Nothing Then
                RemoveHandler ed.PropertiesChanged, AddressOf EditChanged : AddHandler ed.PropertiesChanged, AddressOf EditChanged
            End If
            If TypeOf ed Is RepositoryItemCheckEdit Then
                col = New DataGridViewCheckBoxColumn With {.TrueValue = DirectCast(ed, RepositoryItemCheckEdit).ValueChecked, .FalseValue = DirectCast(ed, RepositoryItemCheckEdit).ValueUnchecked}
            ElseIf ed Is Nothing AndAlso t Is GetType(Boolean) Then
                col = New DataGridViewCheckBoxColumn
            ElseIf TypeOf ed Is RepositoryItemPictureEdit OrElse t Is GetType(Byte()) OrElse (t IsNot Nothing AndAlso GetType(Image).IsAssignableFrom(t)) Then
                col = New DataGridViewImageColumn With {.ImageLayout = DataGridViewImageCellLayout.Zoom}
            ElseIf TypeOf ed Is RepositoryItemButtonEdit AndAlso DirectCast(ed, RepositoryItemButtonEdit).TextEditStyle = TextEditStyles.HideTextEditor Then
                col = New DataGridViewButtonColumn
            ElseIf canEdit AndAlso TypeOf ed Is RepositoryItemLookUpEditBase AndAlso DirectCast(ed, RepositoryItemLookUpEditBase).DataSource IsNot Nothing Then
                Dim lk = DirectCast(ed, RepositoryItemLookUpEditBase)
                col = New DataGridViewComboBoxColumn With {.DataSource = ListBindingHelper.GetList(lk.DataSource), .ValueMember = lk.ValueMember, .DisplayMember = lk.DisplayMember, .DisplayStyle = DataGridViewComboBoxDisplayStyle.Nothing}
            ElseIf canEdit AndAlso TypeOf ed Is RepositoryItemComboBox Then
                Dim cb As New DataGridViewComboBoxColumn With {.DisplayStyle = DataGridViewComboBoxDisplayStyle.Nothing}
                For Each i In DirectCast(ed, RepositoryItemComboBox).Items : cb.Items.Add(i) : Next
                col = cb
            Else
                col = New DataGridViewTextBoxColumn
            End If
            If c.UnboundType = UnboundColumnType.Bound AndAlso t IsNot Nothing Then col.DataPropertyName = c.FieldName
            col.Tag = c : col.Name = c.Name : col.HeaderText = If(c.OptionsColumn.ShowCaption, c.Caption, "")
            col.MinimumWidth = Math.Max(2, Math.Min(c.MinWidth, c.Width))
            col.Width = Math.Max(c.Width, col.MinimumWidth) : col.FillWeight = Math.Max(1, c.Width \ 10)
            col.Resizable = If(c.OptionsColumn.AllowSize, DataGridViewTriState.True, DataGridViewTriState.False)
            col.SortMode = If(c.OptionsColumn.AllowSort = DefaultBoolean.False OrElse col.DataPropertyName = "", DataGridViewColumnSortMode.NotSortable, DataGridViewColumnSortMode.Automatic)
            col.ReadOnly = Not (c.OptionsColumn.AllowEdit AndAlso Not c.OptionsColumn.ReadOnly)
            col.Frozen = c.Fixed = FixedStyle.Left
            Dim numeric = t IsNot Nothing AndAlso Array.IndexOf({TypeCode.Decimal, TypeCode.Double, TypeCode.Single, TypeCode.Int16, TypeCode.Int32, TypeCode.Int64, TypeCode.Byte}, Type.GetTypeCode(If(Nullable.GetUnderlyingType(t), t))) >= 0
            col.DefaultCellStyle.Alignment = Align(If(c.AppearanceCell.TextOptions.HAlignment = HorzAlignment.Default AndAlso numeric, HorzAlignment.Far, c.AppearanceCell.TextOptions.HAlignment))
            col.HeaderCell.Style.Alignment = Align(c.AppearanceHeader.TextOptions.HAlignment)
            If c.AppearanceCell.Options.UseBackColor Then col.DefaultCellStyle.BackColor = c.AppearanceCell.BackColor
            If c.AppearanceCell.Options.UseForeColor Then col.DefaultCellStyle.ForeColor = c.AppearanceCell.ForeColor
            Return col
        End Function
        Private Sub EditChanged(ByVal sender As Object, ByVal e As EventArgs)
            LayoutChanged()
        End Sub
        Private Shared Function Align(ByVal h As HorzAlignment) As DataGridViewContentAlignment
            Return If(h = HorzAlignment.Far, DataGridViewContentAlignment.MiddleRight, If(h = HorzAlignment.Center, DataGridViewContentAlignment.MiddleCenter, DataGridViewContentAlignment.MiddleLeft))
        End Function
        Friend Function FieldType(ByVal fieldName As String) As Type
            Dim p = Prop(fieldName)
            Return If(p Is Nothing, Nothing, p.PropertyType)
        End Function
        Private Function Prop(ByVal fieldName As String) As PropertyDescriptor
            Return If(_props Is Nothing OrElse fieldName Is Nothing, Nothing, _props.Find(fieldName, True))
        End Function
        Protected Function ColumnOf(ByVal col As DataGridViewColumn) As GridColumn
            Return If(col Is Nothing, Nothing, TryCast(col.Tag, GridColumn))
        End Function
#End Region

#Region "Sort and filter"
        Private _sortLock As Integer
        Public Sub BeginSort()
            _sortLock += 1
        End Sub
        Public Sub EndSort()
            _sortLock = Math.Max(0, _sortLock - 1) : ApplySort()
        End Sub
        Friend Sub ApplySort()
            If _sortLock > 0 Then Return
            Dim dv = TryCast(_list, DataView)
            Dim keys = SortInfo.Where(Function(s) Prop(s.Column.FieldName) IsNot Nothing).ToList()
            ' Only a DataView gets every sort key in this stub: another sortable IBindingList is
            ' sorted by the first key alone, and any other list stays in source order. DevExpress
            ' sorts any bound source by all of its sort columns.
            If dv IsNot Nothing Then
                dv.Sort = String.Join(", ", keys.Select(Function(s) "[" & Prop(s.Column.FieldName).Name & "]" & If(s.SortOrder = ColumnSortOrder.Descending, " DESC", "")))
            ElseIf TypeOf _list Is IBindingList AndAlso DirectCast(_list, IBindingList).SupportsSorting AndAlso keys.Count > 0 Then
                DirectCast(_list, IBindingList).ApplySort(Prop(keys(0).Column.FieldName), If(keys(0).SortOrder = ColumnSortOrder.Descending, ListSortDirection.Descending, ListSortDirection.Ascending))
            End If
        End Sub
        Friend Overrides Sub GridSortChanged()
            Dim g = GridControl, c = ColumnOf(g.SortedColumn)
            If c Is Nothing OrElse g.SortOrder = SortOrder.None Then Return
            SortInfo.RemoveAll(Function(s) True)
            SortInfo.Add(New GridColumnSortInfo(c, If(g.SortOrder = SortOrder.Descending, ColumnSortOrder.Descending, ColumnSortOrder.Ascending)))
        End Sub
        Public Sub ClearSorting()
            SortInfo.Clear()
        End Sub

        ' The filter is a DataView RowFilter expression; DevExpress criteria such as "[field] = 'x'" read the same.
        Public Property ActiveFilterString As String
            Get
                Return _filter
            End Get
            Set(value As String)
                _filter = If(value, "") : _criteria = Nothing : ApplyFilter()
            End Set
        End Property
        Public Property ActiveFilterCriteria As DevExpress.Data.Filtering.CriteriaOperator
            Get
                Return _criteria
            End Get
            Set(value As DevExpress.Data.Filtering.CriteriaOperator)
                ActiveFilterString = If(value Is Nothing, "", value.ToString()) : _criteria = value
            End Set
        End Property
        Public Property ActiveFilterEnabled As Boolean
            Get
                Return _filterEnabled
            End Get
            Set(value As Boolean)
                _filterEnabled = value : ApplyFilter()
            End Set
        End Property
        Public Sub ClearColumnsFilter()
            ActiveFilterString = ""
        End Sub
        Private Sub ApplyFilter()
            Dim dv = TryCast(_list, DataView)
            ' In this stub only a DataView list is filtered, and any other list shows every row
            ' whatever the filter says, unlike DevExpress, which filters any bound source.
            If dv IsNot Nothing Then dv.RowFilter = If(_filterEnabled, _filter, "")
        End Sub
#End Region

#Region "Rows and cells"
        Public ReadOnly Property RowCount As Integer
            Get
                Return If(_list Is Nothing, 0, _list.Count)
            End Get
        End Property
        Public ReadOnly Property DataRowCount As Integer
            Get
                Return RowCount
            End Get
        End Property
        Public Function IsDataRow(ByVal rowHandle As Integer) As Boolean
            Return rowHandle >= 0 AndAlso rowHandle < RowCount
        End Function
        Public Function IsValidRowHandle(ByVal rowHandle As Integer) As Boolean
            Return IsDataRow(rowHandle) OrElse (rowHandle = NewItemHandle AndAlso _newRow IsNot Nothing)
        End Function
        Public Function IsNewItemRow(ByVal rowHandle As Integer) As Boolean
            Return rowHandle = NewItemHandle
        End Function
        Public Function GetRow(ByVal rowHandle As Integer) As Object
            If rowHandle = NewItemHandle Then Return _newRow
            Return If(IsDataRow(rowHandle), _list(rowHandle), Nothing)
        End Function
        Public Function GetDataRow(ByVal rowHandle As Integer) As DataRow
            Dim r = TryCast(GetRow(rowHandle), DataRowView)
            Return If(r Is Nothing, Nothing, r.Row)
        End Function
        Public Function GetFocusedRow() As Object
            Return GetRow(FocusedRowHandle)
        End Function
        Public Function GetFocusedDataRow() As DataRow
            Return GetDataRow(FocusedRowHandle)
        End Function
        Public Function GetDataSourceRowIndex(ByVal rowHandle As Integer) As Integer
            Dim r = GetRow(rowHandle)
            If TypeOf r Is DataRowView Then Return DirectCast(r, DataRowView).Row.Table.Rows.IndexOf(DirectCast(r, DataRowView).Row)
            Return If(IsDataRow(rowHandle), rowHandle, InvalidHandle)
        End Function
        Public Function GetRowHandle(ByVal dataSourceIndex As Integer) As Integer
            For h = 0 To RowCount - 1
                If GetDataSourceRowIndex(h) = dataSourceIndex Then Return h
            Next
            Return InvalidHandle
        End Function
        Public Function LocateByValue(ByVal fieldName As String, ByVal value As Object) As Integer
            For h = 0 To RowCount - 1
                If Object.Equals(GetRowCellValue(h, fieldName), value) Then Return h
            Next
            Return InvalidHandle
        End Function

        Public Function GetRowCellValue(ByVal rowHandle As Integer, ByVal column As GridColumn) As Object
            If column Is Nothing Then Return Nothing
            If column.UnboundType <> UnboundColumnType.Bound OrElse Prop(column.FieldName) Is Nothing Then
                Dim e As New CustomColumnDataEventArgs(column, GetDataSourceRowIndex(rowHandle), GetRow(rowHandle), Nothing, True)
                RaiseEvent CustomUnboundColumnData(Me, e)
                Return e.Value
            End If
            Return GetRowCellValue(rowHandle, column.FieldName)
        End Function
        Public Function GetRowCellValue(ByVal rowHandle As Integer, ByVal fieldName As String) As Object
            Dim r = GetRow(rowHandle), p = Prop(fieldName)
            If r Is Nothing Then Return Nothing
            If p Is Nothing Then
                Dim c = Columns.ColumnByFieldName(fieldName)
                Return If(c Is Nothing, Nothing, GetRowCellValue(rowHandle, c))
            End If
            Return p.GetValue(r)
        End Function
        Public Function GetFocusedRowCellValue(ByVal column As GridColumn) As Object
            Return GetRowCellValue(FocusedRowHandle, column)
        End Function
        Public Function GetFocusedRowCellValue(ByVal fieldName As String) As Object
            Return GetRowCellValue(FocusedRowHandle, fieldName)
        End Function
        Public Function GetRowCellDisplayText(ByVal rowHandle As Integer, ByVal column As GridColumn) As String
            Return DisplayText(column, GetRowCellValue(rowHandle, column), rowHandle)
        End Function
        Public Function GetRowCellDisplayText(ByVal rowHandle As Integer, ByVal fieldName As String) As String
            Return GetRowCellDisplayText(rowHandle, Columns.ColumnByFieldName(fieldName))
        End Function
        Public Function GetFocusedRowCellDisplayText(ByVal column As GridColumn) As String
            Return GetRowCellDisplayText(FocusedRowHandle, column)
        End Function
        Public Function GetFocusedRowCellDisplayText(ByVal fieldName As String) As String
            Return GetRowCellDisplayText(FocusedRowHandle, fieldName)
        End Function
        Protected Function DisplayText(ByVal column As GridColumn, ByVal value As Object, ByVal rowHandle As Integer) As String
            If column Is Nothing Then Return ""
            Dim ed = CellEdit(rowHandle, column)
            If ed IsNot Nothing Then Return ed.GetDisplayText(column.DisplayFormat, value)
            Return column.DisplayFormat.GetDisplayText(value)
        End Function
        Friend Overridable Function CellEdit(ByVal rowHandle As Integer, ByVal column As GridColumn) As RepositoryItem
            Return column.ColumnEdit
        End Function

        ' A click on a check box or button cell reaches the column's repository item, as its editor would.
        Friend Overrides Sub GridContentClick(ByVal row As Integer, ByVal col As DataGridViewColumn)
            Dim c = ColumnOf(col)
            If c Is Nothing OrElse Not IsDataRow(row) Then Return
            Dim ed = CellEdit(row, c)
            If TypeOf ed Is RepositoryItemCheckEdit AndAlso Not col.ReadOnly Then
                GridControl.CommitEdit(DataGridViewDataErrorContexts.Commit)
                DirectCast(ed, RepositoryItemCheckEdit).RaiseCheckedChanged(GridControl, EventArgs.Empty)
            ElseIf TypeOf ed Is RepositoryItemButtonEdit Then
                Dim b = DirectCast(ed, RepositoryItemButtonEdit)
                If b.Buttons.Count > 0 Then b.RaiseButtonPressed(GridControl, New ButtonPressedEventArgs(b.Buttons(0))) : b.RaiseButtonClick(GridControl, New ButtonPressedEventArgs(b.Buttons(0)))
                b.RaiseClick(GridControl, EventArgs.Empty)
            End If
        End Sub

        Public Sub SetRowCellValue(ByVal rowHandle As Integer, ByVal column As GridColumn, ByVal value As Object)
            If column Is Nothing Then Return
            Dim r = GetRow(rowHandle), p = Prop(column.FieldName)
            If r Is Nothing Then Return
            If p Is Nothing OrElse column.UnboundType <> UnboundColumnType.Bound Then
                RaiseEvent CustomUnboundColumnData(Me, New CustomColumnDataEventArgs(column, GetDataSourceRowIndex(rowHandle), r, value, False))
            Else
                p.SetValue(r, If(value Is Nothing AndAlso TypeOf r Is DataRowView, DBNull.Value, value))
            End If
            If IsDataRow(rowHandle) AndAlso rowHandle < GridControl.Rows.Count Then GridControl.InvalidateRow(rowHandle)
            RaiseEvent CellValueChanged(Me, New CellValueChangedEventArgs(rowHandle, column, value))
        End Sub
        Public Sub SetRowCellValue(ByVal rowHandle As Integer, ByVal fieldName As String, ByVal value As Object)
            Dim c = Columns.ColumnByFieldName(fieldName)
            If c Is Nothing AndAlso Prop(fieldName) IsNot Nothing Then c = New GridColumn With {.FieldName = fieldName}
            SetRowCellValue(rowHandle, c, value)
        End Sub
        Public Sub SetFocusedRowCellValue(ByVal column As GridColumn, ByVal value As Object)
            SetRowCellValue(FocusedRowHandle, column, value)
        End Sub
        Public Sub SetFocusedRowCellValue(ByVal fieldName As String, ByVal value As Object)
            SetRowCellValue(FocusedRowHandle, fieldName, value)
        End Sub

        ' AddNewRow adds an item to the bound list; until UpdateCurrentRow it is reached through NewItemRowHandle.
        Public Sub AddNewRow()
            Dim bl = TryCast(_list, IBindingList)
            If bl Is Nothing OrElse Not bl.AllowNew Then Return
            CloseEditor() : CommitNewRow()
            _newRow = bl.AddNew()
            FocusedRowHandle = _list.IndexOf(_newRow)
            RaiseInitNewRow(NewItemHandle)
        End Sub
        Friend Overridable Sub RaiseInitNewRow(ByVal rowHandle As Integer)
        End Sub
        Friend Overrides Sub GridNewRow(ByVal row As DataGridViewRow)
            _newRow = row.DataBoundItem
            If _newRow IsNot Nothing Then RaiseInitNewRow(NewItemHandle)
        End Sub
        Private Sub CommitNewRow()
            Dim r = TryCast(_newRow, IEditableObject)
            _newRow = Nothing
            If r IsNot Nothing Then r.EndEdit()
        End Sub
        Public Function UpdateCurrentRow() As Boolean
            CloseEditor() : CommitNewRow()
            Dim r = TryCast(GetFocusedRow(), IEditableObject)
            If r IsNot Nothing Then r.EndEdit()
            ' This stub always returns True, unlike DevExpress, which returns False when the row
            ' fails validation and is not saved.
            Return True
        End Function
        Public Sub CancelUpdateCurrentRow()
            Dim r = TryCast(If(_newRow, GetFocusedRow()), IEditableObject)
            _newRow = Nothing
            If r IsNot Nothing Then r.CancelEdit()
        End Sub
        Public Sub DeleteRow(ByVal rowHandle As Integer)
            Dim r = GetRow(rowHandle)
            If r Is Nothing Then Return
            If r Is _newRow Then _newRow = Nothing
            If TypeOf r Is DataRowView Then
                DirectCast(r, DataRowView).Delete()
            ElseIf Not _list.IsFixedSize AndAlso Not _list.IsReadOnly Then
                _list.Remove(r)
            End If
            _sel.Remove(rowHandle) : _sel = _sel.Select(Function(h) If(h > rowHandle, h - 1, h)).ToList()
        End Sub
        Public Sub DeleteSelectedRows()
            For Each h In GetSelectedRows().OrderByDescending(Function(x) x)
                DeleteRow(h)
            Next
        End Sub
        Public Sub RefreshRow(ByVal rowHandle As Integer)
            If IsDataRow(rowHandle) AndAlso rowHandle < GridControl.Rows.Count Then GridControl.InvalidateRow(rowHandle)
        End Sub
#End Region

#Region "Focus and selection"
        Public Property FocusedRowHandle As Integer
            Get
                Return _focused
            End Get
            Set(value As Integer)
                Dim old = _focused, g = GridControl, oldSel = GetSelectedRows()
                _focused = value : _sel = If(IsValidRowHandle(value), New List(Of Integer) From {value}, New List(Of Integer))
                If g IsNot Nothing AndAlso IsMain AndAlso value >= 0 AndAlso value < g.Rows.Count Then
                    _busy = True
                    Try
                        Dim c = g.Columns.Cast(Of DataGridViewColumn)().FirstOrDefault(Function(x) x.Visible)
                        If c IsNot Nothing Then g.CurrentCell = g.Rows(value).Cells(c.Index)
                        g.ClearSelection() : g.Rows(value).Selected = True
                    Catch ex As InvalidOperationException
                    Finally
                        _busy = False
                    End Try
                End If
                If old <> value Then RaiseEvent FocusedRowChanged(Me, New FocusedRowChangedEventArgs(old, value))
                If MultiSelect AndAlso Not oldSel.SequenceEqual(GetSelectedRows()) Then RaiseSelection()
            End Set
        End Property
        Friend Overrides Sub GridFocusChanged()
            Dim g = GridControl
            If _busy Then Return
            Dim r = If(g.CurrentCell Is Nothing, InvalidHandle, g.CurrentCell.RowIndex)
            If r >= RowCount AndAlso Not g.AllowUserToAddRows Then Return
            If r >= RowCount Then r = NewItemHandle
            If r = InvalidHandle AndAlso RowCount > 0 Then Return
            If r = _focused Then Return
            Dim old = _focused
            _focused = r
            RaiseEvent FocusedRowChanged(Me, New FocusedRowChangedEventArgs(old, r))
        End Sub
        Public Property FocusedColumn As GridColumn
            Get
                Dim c = GridControl.CurrentCell
                Return If(c Is Nothing, Nothing, ColumnOf(c.OwningColumn))
            End Get
            Set(value As GridColumn)
                Dim gc = If(value Is Nothing, Nothing, value.GridCol())
                If gc IsNot Nothing AndAlso IsDataRow(_focused) AndAlso _focused < GridControl.Rows.Count Then GridControl.CurrentCell = GridControl.Rows(_focused).Cells(gc.Index)
            End Set
        End Property
        Public Property TopRowIndex As Integer
            Get
                Return If(GridControl Is Nothing, 0, Math.Max(0, GridControl.FirstDisplayedScrollingRowIndex))
            End Get
            Set(value As Integer)
                If GridControl IsNot Nothing AndAlso value >= 0 AndAlso value < GridControl.Rows.Count Then GridControl.FirstDisplayedScrollingRowIndex = value
            End Set
        End Property
        ''' <summary>
        ''' The invalidate argument is ignored in this stub, unlike DevExpress, which repaints the
        ''' row when it is True.
        ''' </summary>
        Public Sub MakeRowVisible(ByVal rowHandle As Integer, Optional ByVal invalidate As Boolean = False)
            Dim g = GridControl
            If g Is Nothing OrElse rowHandle < 0 OrElse rowHandle >= g.Rows.Count OrElse g.Rows(rowHandle).Displayed Then Return
            g.FirstDisplayedScrollingRowIndex = rowHandle
        End Sub
        Public Sub MoveFirst()
            If RowCount > 0 Then FocusedRowHandle = 0
        End Sub
        Public Sub MoveLast()
            If RowCount > 0 Then FocusedRowHandle = RowCount - 1
        End Sub
        Public Sub MoveNext()
            If _focused + 1 < RowCount Then FocusedRowHandle = _focused + 1
        End Sub
        Public Sub MovePrev()
            If _focused > 0 Then FocusedRowHandle = _focused - 1
        End Sub

        Protected MustOverride ReadOnly Property MultiSelect As Boolean
        Public Function GetSelectedRows() As Integer()
            If Not MultiSelect Then Return If(IsValidRowHandle(_focused), New Integer() {_focused}, New Integer() {})
            Return _sel.Where(Function(h) IsDataRow(h)).Distinct().OrderBy(Function(h) h).ToArray()
        End Function
        Public ReadOnly Property SelectedRowsCount As Integer
            Get
                Return GetSelectedRows().Length
            End Get
        End Property
        Public Function IsRowSelected(ByVal rowHandle As Integer) As Boolean
            Return GetSelectedRows().Contains(rowHandle)
        End Function
        Public Sub SelectRow(ByVal rowHandle As Integer)
            If Not IsDataRow(rowHandle) OrElse _sel.Contains(rowHandle) Then Return
            _sel.Add(rowHandle) : SetGridSelected(rowHandle, True) : RaiseSelection()
        End Sub
        Private Sub SetGridSelected(ByVal rowHandle As Integer, ByVal value As Boolean)
            Dim g = GridControl
            If g Is Nothing OrElse rowHandle >= g.Rows.Count Then Return
            _busy = True
            Try
                g.MultiSelect = g.MultiSelect OrElse MultiSelect : g.Rows(rowHandle).Selected = value
            Finally
                _busy = False
            End Try
        End Sub
        Public Sub UnselectRow(ByVal rowHandle As Integer)
            If Not _sel.Remove(rowHandle) Then Return
            SetGridSelected(rowHandle, False) : RaiseSelection()
        End Sub
        Public Sub SelectRows(ByVal startRowHandle As Integer, ByVal endRowHandle As Integer)
            For h = Math.Min(startRowHandle, endRowHandle) To Math.Max(startRowHandle, endRowHandle)
                SelectRow(h)
            Next
        End Sub
        Public Sub SelectAll()
            SelectRows(0, RowCount - 1)
        End Sub
        Public Sub ClearSelection()
            _sel.Clear() : _busy = True
            Try
                GridControl.ClearSelection()
            Finally
                _busy = False
            End Try
            RaiseSelection()
        End Sub
        ' The DataGridView clears and sets its selection as it rebinds; the view compares once the grid is idle.
        Friend Overrides Sub GridSelectionChanged()
            If _busy OrElse _selPending OrElse Not GridControl.IsHandleCreated Then Return
            _selPending = True : GridControl.BeginInvoke(New Action(AddressOf SyncSelection))
        End Sub
        Private Sub SyncSelection()
            _selPending = False
            Dim sel = GridControl.SelectedRows.Cast(Of DataGridViewRow)().Select(Function(r) r.Index).Where(Function(h) IsDataRow(h)).OrderBy(Function(h) h).ToList()
            If sel.SequenceEqual(_sel.OrderBy(Function(h) h)) Then Return
            _sel = sel : RaiseSelection()
        End Sub
        Private Sub RaiseSelection()
            RaiseEvent SelectionChanged(Me, New DevExpress.Data.SelectionChangedEventArgs())
        End Sub
#End Region

#Region "Editing"
        Public ReadOnly Property ActiveEditor As Control
            Get
                Return If(GridControl Is Nothing, Nothing, GridControl.EditingControl)
            End Get
        End Property
        Public ReadOnly Property IsEditing As Boolean
            Get
                Return GridControl IsNot Nothing AndAlso GridControl.IsCurrentCellInEditMode
            End Get
        End Property
        Public Sub ShowEditor()
            GridControl.BeginEdit(True)
        End Sub
        Public Sub CloseEditor()
            If IsEditing Then GridControl.EndEdit()
        End Sub
        Public Function PostEditor() As Boolean
            Return Not IsEditing OrElse GridControl.CommitEdit(DataGridViewDataErrorContexts.Commit)
        End Function
        Public Sub HideEditor()
            If IsEditing Then GridControl.CancelEdit()
        End Sub
        Protected MustOverride ReadOnly Property Editable As Boolean
        Friend Overrides Function GridBeginEdit(ByVal col As DataGridViewColumn) As Boolean
            If Not Editable Then Return False
            Dim e As New CancelEventArgs
            RaiseEvent ShowingEditor(Me, e)
            Return Not e.Cancel
        End Function
        Friend Overrides Sub GridValidating(ByVal e As DataGridViewCellValidatingEventArgs)
            Dim v As New DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs(e.FormattedValue)
            RaiseEvent ValidatingEditor(Me, v)
            If Not v.Valid Then e.Cancel = True : GridControl.Rows(e.RowIndex).ErrorText = v.ErrorText
        End Sub
        Friend Overrides Sub GridCellValueChanged(ByVal row As Integer, ByVal col As DataGridViewColumn)
            Dim c = ColumnOf(col)
            If c Is Nothing OrElse Not IsDataRow(row) Then Return
            Dim v = If(col.DataPropertyName = "", GridControl.Rows(row).Cells(col.Index).Value, GetRowCellValue(row, c))
            If col.DataPropertyName = "" Then RaiseEvent CustomUnboundColumnData(Me, New CustomColumnDataEventArgs(c, GetDataSourceRowIndex(row), GetRow(row), v, False))
            RaiseEvent CellValueChanged(Me, New CellValueChangedEventArgs(row, c, v))
        End Sub
#End Region

#Region "Drawing"
        ' Unbound values, display formats and the draw/style events are applied as the DataGridView formats a cell.
        Friend Overrides Sub FormatCell(ByVal e As DataGridViewCellFormattingEventArgs)
            Dim g = GridControl, c = ColumnOf(g.Columns(e.ColumnIndex)), h = e.RowIndex
            If c Is Nothing OrElse Not IsDataRow(h) Then Return
            Dim value = If(g.Columns(e.ColumnIndex).DataPropertyName = "", GetRowCellValue(h, c), e.Value)
            Dim app As New AppearanceObject
            app.Assign(c.AppearanceCell)
            StyleCell(h, c, value, app)
            If TypeOf g.Columns(e.ColumnIndex) Is DataGridViewButtonColumn Then
                Dim b = TryCast(CellEdit(h, c), RepositoryItemButtonEdit)
                e.Value = If(b IsNot Nothing AndAlso b.Buttons.Count > 0 AndAlso b.Buttons(0).Caption <> "", b.Buttons(0).Caption, DisplayText(c, value, h)) : e.FormattingApplied = True
            ElseIf TypeOf g.Columns(e.ColumnIndex) Is DataGridViewTextBoxColumn OrElse TypeOf g.Columns(e.ColumnIndex) Is DataGridViewComboBoxColumn Then
                Dim d As New RowCellCustomDrawEventArgs(h, c, value, DisplayText(c, value, h), app)
                ' Here CustomDrawCell is raised while the cell is formatted, not painted. Only
                ' DisplayText and the appearance colours and font are read back, and Handled is
                ' ignored, unlike DevExpress, where a handler draws the cell itself and setting
                ' Handled skips the default drawing.
                RaiseEvent CustomDrawCell(Me, d)
                e.Value = d.DisplayText : e.FormattingApplied = True
            ElseIf g.Columns(e.ColumnIndex).DataPropertyName = "" Then
                e.Value = value
            End If
            If app.Options.UseBackColor AndAlso Not app.BackColor.IsEmpty Then e.CellStyle.BackColor = app.BackColor
            If app.Options.UseForeColor AndAlso Not app.ForeColor.IsEmpty Then e.CellStyle.ForeColor = app.ForeColor
            If app.Options.UseFont Then e.CellStyle.Font = app.Font
        End Sub
        Friend Overridable Sub StyleCell(ByVal rowHandle As Integer, ByVal column As GridColumn, ByVal value As Object, ByVal app As AppearanceObject)
        End Sub

#End Region

#Region "Layout"
        ' The layout file keeps, per column name, the shown position, width and sort order.
        Public Sub SaveLayoutToXml(ByVal path As String)
            LayoutXml().Save(path)
        End Sub
        ''' <summary>
        ''' The options argument is ignored in this stub, unlike DevExpress, which uses it to choose
        ''' which layout settings are saved.
        ''' </summary>
        Public Sub SaveLayoutToStream(ByVal stream As Stream, Optional ByVal options As Object = Nothing)
            LayoutXml().Save(stream)
        End Sub
        Public Sub RestoreLayoutFromXml(ByVal path As String)
            RestoreLayout(XElement.Load(path))
        End Sub
        Public Sub RestoreLayoutFromStream(ByVal stream As Stream, Optional ByVal options As Object = Nothing)
            RestoreLayout(XElement.Load(stream))
        End Sub
        Private Function LayoutXml() As XElement
            Return New XElement("Layout", Columns.Select(Function(c) New XElement("Column", New XAttribute("Name", c.Name), New XAttribute("FieldName", c.FieldName), New XAttribute("VisibleIndex", c.VisibleIndex), New XAttribute("Width", c.Width), New XAttribute("SortOrder", CInt(c.SortOrder)))))
        End Function
        Private Sub RestoreLayout(ByVal x As XElement)
            For Each e In x.Elements("Column")
                Dim c = If(CStr(e.@Name) <> "", Columns.ColumnByName(CStr(e.@Name)), Columns.ColumnByFieldName(CStr(e.@FieldName)))
                If c Is Nothing Then Continue For
                c.VisibleIndex = CInt(e.@VisibleIndex) : c.Width = CInt(e.@Width) : c.SortOrder = CType(CInt(e.@SortOrder), ColumnSortOrder)
            Next
        End Sub
#End Region
    End Class

    Public Class ColumnViewOptionsSelection
        Public Property MultiSelect As Boolean
    End Class

    Public Class FocusedRowChangedEventArgs
        Inherits EventArgs
        Public Sub New(ByVal prevFocusedRowHandle As Integer, ByVal focusedRowHandle As Integer)
            Me.PrevFocusedRowHandle = prevFocusedRowHandle : Me.FocusedRowHandle = focusedRowHandle
        End Sub
        Public ReadOnly Property PrevFocusedRowHandle As Integer
        Public ReadOnly Property FocusedRowHandle As Integer
    End Class

    Public Class CellValueChangedEventArgs
        Inherits EventArgs
        Public Sub New(ByVal rowHandle As Integer, ByVal column As GridColumn, ByVal value As Object)
            Me.RowHandle = rowHandle : Me.Column = column : Me.Value = value
        End Sub
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property Value As Object
    End Class

    Public Class CustomColumnDataEventArgs
        Inherits EventArgs
        Public Sub New(ByVal column As GridColumn, ByVal listSourceRowIndex As Integer, ByVal row As Object, ByVal value As Object, ByVal isGetData As Boolean)
            Me.Column = column : Me.ListSourceRowIndex = listSourceRowIndex : Me.Row = row : Me.Value = value : Me.IsGetData = isGetData
        End Sub
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property ListSourceRowIndex As Integer
        Public ReadOnly Property Row As Object
        Public Property Value As Object
        Public ReadOnly Property IsGetData As Boolean
        Public ReadOnly Property IsSetData As Boolean
            Get
                Return Not IsGetData
            End Get
        End Property
    End Class

    Public Class CustomColumnSortEventArgs
        Inherits EventArgs
        Public Sub New(ByVal column As GridColumn, ByVal listSourceRowIndex1 As Integer, ByVal listSourceRowIndex2 As Integer, ByVal value1 As Object, ByVal value2 As Object, ByVal sortOrder As ColumnSortOrder)
            Me.Column = column : Me.ListSourceRowIndex1 = listSourceRowIndex1 : Me.ListSourceRowIndex2 = listSourceRowIndex2 : Me.Value1 = value1 : Me.Value2 = value2 : Me.SortOrder = sortOrder
        End Sub
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property ListSourceRowIndex1 As Integer
        Public ReadOnly Property ListSourceRowIndex2 As Integer
        Public ReadOnly Property Value1 As Object
        Public ReadOnly Property Value2 As Object
        Public ReadOnly Property SortOrder As ColumnSortOrder
        Public Property Result As Integer
        Public Property Handled As Boolean
    End Class

    Public Class RowCellCustomDrawEventArgs
        Inherits EventArgs
        Public Sub New(ByVal rowHandle As Integer, ByVal column As GridColumn, ByVal cellValue As Object, ByVal displayText As String, ByVal appearance As AppearanceObject)
            Me.RowHandle = rowHandle : Me.Column = column : Me.CellValue = cellValue : Me.DisplayText = displayText : Me.Appearance = appearance
        End Sub
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property CellValue As Object
        Public Property DisplayText As String
        Public ReadOnly Property Appearance As AppearanceObject
        Public Property Handled As Boolean
    End Class
End Namespace
