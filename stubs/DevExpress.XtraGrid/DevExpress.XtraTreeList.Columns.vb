' A small stand-in for the DevExpress.XtraTreeList.Columns namespace, written from the callers in this repo.
' A TreeListColumn names a field (or a position in the values of an added node) whose text the nodes show.
Imports System.ComponentModel
Imports DevExpress.Utils

Namespace DevExpress.XtraTreeList.Columns
    ''' <summary>
    ''' Imitates DevExpress tree list columns as plain components. The collection attaches each
    ''' added column to its TreeList and calls ColumnsChanged on every add, remove or clear, and
    ''' setting a column's VisibleIndex or SortOrder does the same. Visible is true exactly when
    ''' VisibleIndex is zero or more.
    ''' </summary>
    Public Class TreeListOptionsColumn
        Public Property AllowEdit As Boolean = True
        Public Property AllowMove As Boolean = True
        Public Property AllowSize As Boolean = True
        Public Property AllowSort As Boolean = True
        Public Property AllowFocus As Boolean = True
        Public Property FixedWidth As Boolean
        Public Property [ReadOnly] As Boolean
        Public Property ShowInCustomizationForm As Boolean = True
        Public Property ShowInExpressionEditor As Boolean = True
    End Class

    <DesignTimeVisible(False), ToolboxItem(False)>
    Public Class TreeListColumn
        Inherits Component
        Private _visibleIndex As Integer = -1, _sort As SortOrder
        Friend Tree As TreeList
        Public Property Name As String = ""
        Public Property FieldName As String = ""
        Public Property Caption As String = ""
        Public Property Width As Integer = 75
        Public Property MinWidth As Integer = 20
        Public Property Tag As Object
        Public Property ColumnEdit As DevExpress.XtraEditors.Repository.RepositoryItem
        Public ReadOnly Property Format As New FormatInfo
        Public ReadOnly Property AppearanceCell As New AppearanceObject
        Public ReadOnly Property AppearanceHeader As New AppearanceObject
        Public ReadOnly Property OptionsColumn As New TreeListOptionsColumn
        Public ReadOnly Property AbsoluteIndex As Integer
            Get
                Return If(Tree Is Nothing, -1, Tree.Columns.IndexOf(Me))
            End Get
        End Property
        Public Property VisibleIndex As Integer
            Get
                Return _visibleIndex
            End Get
            Set(value As Integer)
                _visibleIndex = Math.Max(-1, value)
                If Tree IsNot Nothing Then Tree.ColumnsChanged()
            End Set
        End Property
        Public Property Visible As Boolean
            Get
                Return _visibleIndex >= 0
            End Get
            Set(value As Boolean)
                If value = Visible Then Return
                VisibleIndex = If(Not value, -1, If(Tree Is Nothing, 0, Tree.Columns.Where(Function(c) c.Visible).Select(Function(c) c.VisibleIndex + 1).DefaultIfEmpty(0).Max()))
            End Set
        End Property
        Public Property SortOrder As SortOrder
            Get
                Return _sort
            End Get
            Set(value As SortOrder)
                _sort = value
                If Tree IsNot Nothing Then Tree.ColumnsChanged()
            End Set
        End Property
        ''' <summary>
        ''' The body is empty, so the width never changes. In DevExpress BestFit resizes the column
        ''' to fit its contents.
        ''' </summary>
        Public Sub BestFit()
        End Sub
        Public Function GetCaption() As String
            Return If(Caption = "", FieldName, Caption)
        End Function
    End Class

    Public Class TreeListColumnCollection
        Inherits System.Collections.ObjectModel.Collection(Of TreeListColumn)
        Private ReadOnly _tree As TreeList
        Public Sub New(ByVal tree As TreeList)
            _tree = tree
        End Sub
        Default Public Overloads ReadOnly Property Item(ByVal fieldName As String) As TreeListColumn
            Get
                Return ColumnByFieldName(fieldName)
            End Get
        End Property
        Public Function ColumnByFieldName(ByVal fieldName As String) As TreeListColumn
            Return Me.FirstOrDefault(Function(c) String.Equals(c.FieldName, fieldName, StringComparison.OrdinalIgnoreCase))
        End Function
        Public Function ColumnByName(ByVal name As String) As TreeListColumn
            Return Me.FirstOrDefault(Function(c) c.Name = name)
        End Function
        Public Sub AddRange(ByVal columns As IEnumerable(Of TreeListColumn))
            For Each c In columns : Add(c) : Next
        End Sub
        Public Overloads Function Add() As TreeListColumn
            Dim c As New TreeListColumn
            Add(c) : Return c
        End Function
        Public Function AddField(ByVal fieldName As String) As TreeListColumn
            Dim c As New TreeListColumn With {.FieldName = fieldName, .Caption = fieldName}
            Add(c) : Return c
        End Function
        Protected Overrides Sub InsertItem(index As Integer, item As TreeListColumn)
            MyBase.InsertItem(index, item) : item.Tree = _tree : _tree.ColumnsChanged()
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            Me(index).Tree = Nothing : MyBase.RemoveItem(index) : _tree.ColumnsChanged()
        End Sub
        Protected Overrides Sub ClearItems()
            For Each c In Me : c.Tree = Nothing : Next
            MyBase.ClearItems() : _tree.ColumnsChanged()
        End Sub
    End Class
End Namespace
