' Small stand-in for the DevExpress.XtraTab namespace, written from the callers in this repository.
' XtraTabControl is a Windows Forms TabControl and XtraTabPage its TabPage; a page with PageVisible False is taken
' out of the control's tabs and put back in its place when shown again.
Imports System.ComponentModel
Imports System.Collections.ObjectModel
Imports DevExpress.Utils

Namespace DevExpress.XtraTab
    Public Enum TabHeaderLocation
        [Default] = 0 : Top = 1 : Bottom = 2 : Left = 3 : Right = 4
    End Enum
    Public Enum ClosePageButtonShowMode
        [Default] = 0 : InActiveTabPageHeader = 1 : InAllTabPageHeaders = 2 : InTabControlHeader = 3 : InActiveTabPageAndTabControlHeader = 4 : InAllTabPagesAndTabControlHeader = 5 : InActiveTabPageHeaderAndOnMouseHover = 6
    End Enum

    Public Class TabPageChangedEventArgs
        Inherits EventArgs
        Public Sub New(ByVal prevPage As XtraTabPage, ByVal page As XtraTabPage)
            Me.PrevPage = prevPage : Me.Page = page
        End Sub
        Public ReadOnly Property PrevPage As XtraTabPage
        Public ReadOnly Property Page As XtraTabPage
    End Class
    Public Delegate Sub TabPageChangedEventHandler(ByVal sender As Object, ByVal e As TabPageChangedEventArgs)

    Public Class PageAppearance
        Public ReadOnly Property Header As New AppearanceObject
    End Class

    <ToolboxItem(False), DesignTimeVisible(False)>
    Public Class XtraTabPage
        Inherits TabPage
        Private _visible As Boolean = True
        Public Sub New()
            UseVisualStyleBackColor = True
        End Sub
        Public Sub New(ByVal text As String)
            Me.New() : Me.Text = text
        End Sub
        Friend Owner As XtraTabControl
        Public ReadOnly Property Appearance As New PageAppearance
        Public Property ShowCloseButton As DefaultBoolean
        Public ReadOnly Property TabControl As XtraTabControl
            Get
                Return Owner
            End Get
        End Property
        Public Property PageVisible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                If _visible = value Then Return
                _visible = value : Owner?.SyncPages()
            End Set
        End Property
    End Class

    ''' Every page of the control, the hidden ones too (the TabControl itself holds only the visible ones).
    Public Class XtraTabPageCollection
        Inherits Collection(Of XtraTabPage)
        Private ReadOnly _owner As XtraTabControl
        Friend Sub New(ByVal owner As XtraTabControl)
            _owner = owner
        End Sub
        Public Overloads Function Add() As XtraTabPage
            Dim p As New XtraTabPage : Add(p) : Return p
        End Function
        Public Overloads Function Add(ByVal text As String) As XtraTabPage
            Dim p As New XtraTabPage(text) : Add(p) : Return p
        End Function
        Public Sub AddRange(ByVal pages As XtraTabPage())
            For Each p In pages : Add(p) : Next
        End Sub
        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal page As XtraTabPage)
            If Contains(page) Then Return
            MyBase.InsertItem(index, page) : page.Owner = _owner : _owner.SyncPages()
        End Sub
        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            Dim p = Me(index)
            MyBase.RemoveItem(index) : p.Owner = Nothing : _owner.BaseRemove(p) : _owner.SyncPages()
        End Sub
        Protected Overrides Sub ClearItems()
            For Each p In Me.ToArray : p.Owner = Nothing : _owner.BaseRemove(p) : Next
            MyBase.ClearItems() : _owner.SyncPages()
        End Sub
    End Class

    <ToolboxItem(False)>
    Public Class XtraTabControl
        Inherits TabControl
        Implements ISupportInitialize
        Private _prev As XtraTabPage, _syncing As Boolean, _header As TabHeaderLocation, _showHeader As DefaultBoolean = DefaultBoolean.Default
        Public Sub New()
            TabPages = New XtraTabPageCollection(Me)
        End Sub
        Public Shadows ReadOnly Property TabPages As XtraTabPageCollection
        ''' <summary>
        ''' BorderStyle and the Appearance objects here are only stored and never used in painting,
        ''' whereas in DevExpress they change how the control's border and page headers are drawn.
        ''' </summary>
        Public Property BorderStyle As DevExpress.XtraEditors.Controls.BorderStyles
        Public Shadows ReadOnly Property Appearance As New AppearanceObject
        ''' The control's padding around the pages (TabControl's own Padding is the header text's Point).
        Public Shadows Property Padding As Padding
            Get
                Return DirectCast(Me, Control).Padding
            End Get
            Set(value As Padding)
                DirectCast(Me, Control).Padding = value
            End Set
        End Property
        ''' <summary>
        ''' ClosePageButtonShowMode, like each page's ShowCloseButton, is only stored: no close
        ''' button is ever drawn in this stub, while DevExpress shows close buttons on page or
        ''' control headers according to these settings.
        ''' </summary>
        Public Property ClosePageButtonShowMode As ClosePageButtonShowMode
        Public Event SelectedPageChanged As TabPageChangedEventHandler
        Public Property HeaderLocation As TabHeaderLocation
            Get
                Return _header
            End Get
            Set(value As TabHeaderLocation)
                _header = value
                Alignment = If(value = TabHeaderLocation.Bottom, TabAlignment.Bottom, If(value = TabHeaderLocation.Left, TabAlignment.Left, If(value = TabHeaderLocation.Right, TabAlignment.Right, TabAlignment.Top)))
            End Set
        End Property
        ''' Without headers the pages stand as a plain stack; the selected one shows.
        Public Property ShowTabHeader As DefaultBoolean
            Get
                Return _showHeader
            End Get
            Set(value As DefaultBoolean)
                _showHeader = value
                If value = DefaultBoolean.False Then
                    ' The headers are squeezed to one-pixel fixed-size flat buttons rather than
                    ' removed, so a thin strip can remain above the pages, whereas DevExpress
                    ' hides the header area completely.
                    MyBase.Appearance = TabAppearance.FlatButtons : ItemSize = New Size(0, 1) : SizeMode = TabSizeMode.Fixed
                Else
                    MyBase.Appearance = TabAppearance.Normal : ItemSize = Size.Empty : SizeMode = TabSizeMode.Normal
                End If
            End Set
        End Property
        Public Property SelectedTabPage As XtraTabPage
            Get
                Return TryCast(SelectedTab, XtraTabPage)
            End Get
            Set(value As XtraTabPage)
                If value IsNot Nothing AndAlso value.PageVisible AndAlso MyBase.TabPages.Contains(value) Then SelectedTab = value
            End Set
        End Property
        Public Property SelectedTabPageIndex As Integer
            Get
                Return TabPages.IndexOf(SelectedTabPage)
            End Get
            Set(value As Integer)
                If value >= 0 AndAlso value < TabPages.Count Then SelectedTabPage = TabPages(value)
            End Set
        End Property
        Friend Sub BaseRemove(ByVal p As XtraTabPage)
            _syncing = True
            MyBase.TabPages.Remove(p)
            _syncing = False
        End Sub
        ''' Puts the visible pages into the TabControl in the order of TabPages.
        Friend Sub SyncPages()
            Dim sel = SelectedTab
            _syncing = True
            Try
                Dim want = TabPages.Where(Function(p) p.PageVisible).ToList
                For Each p In MyBase.TabPages.OfType(Of XtraTabPage).ToArray
                    If Not want.Contains(p) Then MyBase.TabPages.Remove(p)
                Next
                For i As Integer = 0 To want.Count - 1
                    Dim cur = MyBase.TabPages.IndexOf(want(i))
                    If cur = i Then Continue For
                    If cur >= 0 Then MyBase.TabPages.Remove(want(i))
                    MyBase.TabPages.Insert(i, want(i))
                Next
                If sel IsNot Nothing AndAlso MyBase.TabPages.Contains(sel) Then SelectedTab = sel
            Finally
                _syncing = False
            End Try
            If SelectedTabPage IsNot _prev Then OnSelectedIndexChanged(EventArgs.Empty)
        End Sub
        Protected Overrides Sub OnControlAdded(ByVal e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            Dim p = TryCast(e.Control, XtraTabPage)
            If Not _syncing AndAlso p IsNot Nothing AndAlso Not TabPages.Contains(p) Then TabPages.Add(p)
        End Sub
        Protected Overrides Sub OnSelectedIndexChanged(ByVal e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            Dim cur = SelectedTabPage
            If cur Is _prev Then Return
            Dim old = _prev : _prev = cur
            RaiseEvent SelectedPageChanged(Me, New TabPageChangedEventArgs(old, cur))
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
