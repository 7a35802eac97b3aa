' A small stand-in for the DevExpress.XtraGrid.Columns namespace, written from the callers in this repo.
' A GridColumn names a field of the bound rows; its view turns it into a DataGridView column.
Imports System.ComponentModel
Imports DevExpress.Data
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Base

Namespace DevExpress.XtraGrid.Columns
    Public Enum FixedStyle : None : Left : Right : End Enum

    Public Class OptionsColumn
        Public Property AllowEdit As Boolean = True
        Public Property AllowFocus As Boolean = True
        Public Property AllowGroup As DefaultBoolean = DefaultBoolean.Default
        Public Property AllowIncrementalSearch As Boolean = True
        Public Property AllowMove As Boolean = True
        Public Property AllowSize As Boolean = True
        Public Property AllowSort As DefaultBoolean = DefaultBoolean.Default
        Public Property FixedWidth As Boolean
        Public Property [ReadOnly] As Boolean
        Public Property ShowCaption As Boolean = True
        Public Property ShowInCustomizationForm As Boolean = True
        Public Property ShowInExpressionEditor As Boolean = True
    End Class

    Public Class OptionsColumnFilter
        Public Property AllowAutoFilter As Boolean = True
        Public Property AllowFilter As Boolean = True
        Public Property ImmediateUpdateAutoFilter As Boolean = True
        Public Property AllowMultiSelectInCheckedFilterPopup As Boolean = True
    End Class

    Public Class OptionsColumnEditForm
        Public Property VisibleIndex As Integer
    End Class

    <DesignTimeVisible(False), ToolboxItem(False)>
    Public Class GridColumn
        Inherits Component
        Private _visibleIndex As Integer = -1, _width As Integer = 75, _caption As String, _pendingSort As ColumnSortOrder
        Friend View As ColumnView
        Public Property Name As String = ""
        Public Property FieldName As String = ""
        Public Property ColumnEdit As DevExpress.XtraEditors.Repository.RepositoryItem
        Public Property Fixed As FixedStyle
        Public Property MinWidth As Integer = 20
        Public Property MaxWidth As Integer
        Public Property Tag As Object
        Public Property SortMode As ColumnSortMode
        Public Property UnboundType As UnboundColumnType
        Public Property UnboundExpression As String
        Public Property GroupInterval As ColumnGroupInterval
        Public ReadOnly Property DisplayFormat As New FormatInfo
        Public ReadOnly Property GroupFormat As New FormatInfo
        Public ReadOnly Property AppearanceCell As New AppearanceObject
        Public ReadOnly Property AppearanceHeader As New AppearanceObject
        Public ReadOnly Property OptionsColumn As New OptionsColumn
        Public ReadOnly Property OptionsFilter As New OptionsColumnFilter
        Public ReadOnly Property OptionsEditForm As New OptionsColumnEditForm
        Public ReadOnly Property Summary As New List(Of GridSummaryItem)
        Public ReadOnly Property SummaryItem As New GridColumnSummaryItem

        Public Property Caption As String
            Get
                Return If(String.IsNullOrEmpty(_caption), FieldName, _caption)
            End Get
            Set(value As String)
                _caption = value : Changed()
            End Set
        End Property
        Public ReadOnly Property CustomizationCaption As String
            Get
                Return Caption
            End Get
        End Property
        ' The editor named here is looked up in the grid's repository when the column is shown.
        Public Property ColumnEditName As String
            Get
                Return If(ColumnEdit Is Nothing, "", ColumnEdit.Name)
            End Get
            Set(value As String)
                Dim g = If(View Is Nothing, Nothing, View.GridControl)
                If g IsNot Nothing Then ColumnEdit = g.RepositoryItems.Cast(Of DevExpress.XtraEditors.Repository.RepositoryItem)().FirstOrDefault(Function(r) r.Name = value)
            End Set
        End Property
        Public ReadOnly Property ColumnType As Type
            Get
                Return If(View Is Nothing, GetType(Object), If(View.FieldType(FieldName), GetType(Object)))
            End Get
        End Property
        Public Property AbsoluteIndex As Integer
            Get
                Return If(View Is Nothing, -1, View.Columns.IndexOf(Me))
            End Get
            Set(value As Integer)
                ' Moving goes through RemoveItem and InsertItem, so the column's SortInfo entry is
                ' dropped and then restored only from the order last given through SortOrder; for
                ' example, a column sorted only through SortInfo.AddRange comes back unsorted,
                ' while the real column keeps its sort when moved.
                If View Is Nothing OrElse value = AbsoluteIndex Then Return
                Dim v = View
                v.Columns.Remove(Me) : v.Columns.Insert(Math.Min(value, v.Columns.Count), Me)
            End Set
        End Property
        ''' <summary>
        ''' This is Nothing whenever ColumnEdit is unset, whereas the real property falls back to
        ''' the default editor for the column's data type.
        ''' </summary>
        Public ReadOnly Property RealColumnEdit As DevExpress.XtraEditors.Repository.RepositoryItem
            Get
                Return ColumnEdit
            End Get
        End Property

        ' A column is shown when its VisibleIndex is not negative, as in the designer's settings.
        Public Property VisibleIndex As Integer
            Get
                Return _visibleIndex
            End Get
            Set(value As Integer)
                _visibleIndex = Math.Max(-1, value) : Changed()
            End Set
        End Property
        Public Property Visible As Boolean
            Get
                Return _visibleIndex >= 0
            End Get
            Set(value As Boolean)
                If value = Visible Then Return
                If Not value Then VisibleIndex = -1 : Return
                VisibleIndex = If(View Is Nothing, 0, View.Columns.Where(Function(c) c.Visible).Select(Function(c) c.VisibleIndex + 1).DefaultIfEmpty(0).Max())
            End Set
        End Property
        Public Property Width As Integer
            Get
                Dim c = GridCol()
                Return If(c Is Nothing, _width, c.Width)
            End Get
            Set(value As Integer)
                ' The width is clamped only to the grid column's MinimumWidth; MinWidth and
                ' MaxWidth are never applied, unlike the real column, which keeps its width
                ' between them.
                _width = value
                Dim c = GridCol()
                If c IsNot Nothing Then c.Width = Math.Max(value, c.MinimumWidth)
            End Set
        End Property

        ' The sort order is kept in the view's SortInfo; a column not yet in a view keeps it until it is added.
        Public Property SortOrder As ColumnSortOrder
            Get
                If View Is Nothing Then Return _pendingSort
                Dim s = View.SortInfo.FirstOrDefault(Function(i) i.Column Is Me)
                Return If(s Is Nothing, ColumnSortOrder.None, s.SortOrder)
            End Get
            Set(value As ColumnSortOrder)
                _pendingSort = value
                If View IsNot Nothing Then View.SortInfo.SetOrder(Me, value)
            End Set
        End Property
        Public Property SortIndex As Integer
            Get
                Return If(View Is Nothing, -1, View.SortInfo.FindIndex(Function(i) i.Column Is Me))
            End Get
            Set(value As Integer)
                ' A value of zero or more only turns sorting on, ascending, and never moves the
                ' column within the sort list, whereas the real SortIndex puts the column at that
                ' position among the sorted columns.
                If value < 0 Then SortOrder = ColumnSortOrder.None Else If SortOrder = ColumnSortOrder.None Then SortOrder = ColumnSortOrder.Ascending
            End Set
        End Property
        Friend Sub Attach(ByVal v As ColumnView)
            View = v
            If _pendingSort <> ColumnSortOrder.None Then v.SortInfo.SetOrder(Me, _pendingSort)
        End Sub

        Friend Function GridCol() As DataGridViewColumn
            If View Is Nothing OrElse View.GridControl Is Nothing Then Return Nothing
            Return View.GridControl.Columns.Cast(Of DataGridViewColumn)().FirstOrDefault(Function(c) c.Tag Is Me)
        End Function
        Private Sub Changed()
            If View IsNot Nothing Then View.LayoutChanged()
        End Sub
        Public Function GetBestWidth() As Integer
            Dim c = GridCol()
            Return If(c Is Nothing, Width, c.GetPreferredWidth(DataGridViewAutoSizeColumnMode.AllCells, True))
        End Function
        Public Sub BestFit()
            Width = GetBestWidth()
        End Sub
        Public Function GetTextCaption() As String
            Return Caption
        End Function
        Public Overrides Function ToString() As String
            Return Caption
        End Function
    End Class

    Public Class GridColumnCollection
        Inherits System.Collections.ObjectModel.Collection(Of GridColumn)
        Private ReadOnly _view As ColumnView
        Public Sub New(ByVal view As ColumnView)
            _view = view
        End Sub
        Public ReadOnly Property View As ColumnView
            Get
                Return _view
            End Get
        End Property
        Default Public Overloads ReadOnly Property Item(ByVal fieldName As String) As GridColumn
            Get
                Return ColumnByFieldName(fieldName)
            End Get
        End Property
        Public Function ColumnByFieldName(ByVal fieldName As String) As GridColumn
            Return Me.FirstOrDefault(Function(c) String.Equals(c.FieldName, fieldName, StringComparison.OrdinalIgnoreCase))
        End Function
        Public Function ColumnByName(ByVal name As String) As GridColumn
            Return Me.FirstOrDefault(Function(c) c.Name = name)
        End Function
        Public Sub AddRange(ByVal columns As IEnumerable(Of GridColumn))
            For Each c In columns : Add(c) : Next
        End Sub
        Public Function AddField(ByVal fieldName As String) As GridColumn
            Dim c As New GridColumn With {.FieldName = fieldName, .Name = "col" & fieldName}
            Add(c) : Return c
        End Function
        Public Function AddVisible(ByVal fieldName As String, Optional ByVal caption As String = Nothing) As GridColumn
            Dim c = AddField(fieldName)
            c.Caption = caption : c.Visible = True : Return c
        End Function
        Protected Overrides Sub InsertItem(index As Integer, item As GridColumn)
            MyBase.InsertItem(index, item) : item.Attach(_view) : _view.LayoutChanged()
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            Dim c = Me(index)
            _view.SortInfo.SetOrder(c, ColumnSortOrder.None) : c.View = Nothing
            MyBase.RemoveItem(index) : _view.LayoutChanged()
        End Sub
        Protected Overrides Sub ClearItems()
            For Each c In Me : c.View = Nothing : Next
            _view.SortInfo.Clear() : MyBase.ClearItems() : _view.LayoutChanged()
        End Sub
    End Class

    Public Class GridColumnSortInfo
        Public Sub New(ByVal column As GridColumn, ByVal sortOrder As ColumnSortOrder)
            Me.Column = column : Me.SortOrder = sortOrder
        End Sub
        Public Property Column As GridColumn
        Public Property SortOrder As ColumnSortOrder
    End Class

    ' The sort columns of a view; every change re-sorts the bound list.
    Public Class GridColumnSortInfoCollection
        Inherits List(Of GridColumnSortInfo)
        Private ReadOnly _view As ColumnView
        Public Sub New(ByVal view As ColumnView)
            _view = view
        End Sub
        Public Overloads Sub AddRange(ByVal items As IEnumerable(Of GridColumnSortInfo))
            For Each i In items
                RemoveAll(Function(x) x.Column Is i.Column)
                If i.SortOrder <> ColumnSortOrder.None Then Add(i)
            Next
            _view.ApplySort()
        End Sub
        Public Overloads Sub Clear()
            MyBase.Clear() : _view.ApplySort()
        End Sub
        Public Sub ClearAndAddRange(ByVal items As GridColumnSortInfo())
            MyBase.Clear() : AddRange(items)
        End Sub
        Friend Sub SetOrder(ByVal column As GridColumn, ByVal order As ColumnSortOrder)
            Dim i = FindIndex(Function(x) x.Column Is column)
            If i >= 0 AndAlso order = ColumnSortOrder.None Then RemoveAt(i)
            If i >= 0 AndAlso order <> ColumnSortOrder.None Then Me(i).SortOrder = order
            If i < 0 AndAlso order <> ColumnSortOrder.None Then Add(New GridColumnSortInfo(column, order))
            _view.ApplySort()
        End Sub
    End Class
End Namespace
