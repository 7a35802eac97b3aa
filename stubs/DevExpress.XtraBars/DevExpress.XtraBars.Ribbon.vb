' Small stand-in for the DevExpress.XtraBars.Ribbon namespace, written from the callers in this repository.
' A RibbonControl is a panel at the top of its form with one tab per RibbonPage; each tab shows the page's groups
' as a tool strip (a separator between groups) whose items raise ItemClick like bar items.
Imports System.ComponentModel
Imports System.Collections.ObjectModel
Imports DevExpress.Utils

Namespace DevExpress.XtraBars.Ribbon
    Public Enum ReduceOperationType
        LargeButtons = 0 : SmallButtonsText = 1 : ButtonGroups = 2 : CollapseGroup = 3 : Gallery = 4
    End Enum
    Public Enum ReduceOperationBehavior
        [Single] = 0 : UntilAvailable = 1
    End Enum

    Public Class ReduceOperation
        Public Property Behavior As ReduceOperationBehavior
        Public Property Group As RibbonPageGroup
        Public Property ItemLinkIndex As Integer
        Public Property ItemLinksCount As Integer
        Public Property Operation As ReduceOperationType
    End Class

    Public Class GalleryItemGroup
        Public Property Caption As String
    End Class
    Public Class GalleryItemGroupCollection
        Inherits Collection(Of GalleryItemGroup)
        Public Sub AddRange(ByVal groups As GalleryItemGroup())
            For Each g In groups : Add(g) : Next
        End Sub
    End Class
    Public Class InRibbonGallery
        Public Property ColumnCount As Integer
        Public Property ImageSize As Size
        Public ReadOnly Property Groups As New GalleryItemGroupCollection
    End Class

    Public Class RibbonPageGroup
        Inherits Component
        Private _text As String = "", _visible As Boolean = True
        Friend Page As RibbonPage
        Public Sub New()
            ItemLinks.Changed = Sub() Page?.Ribbon?.Rebuild()
        End Sub
        Public Sub New(ByVal text As String)
            Me.New() : _text = text
        End Sub
        Public ReadOnly Property ItemLinks As New BarItemLinkCollection
        Public Property Name As String
        Public Property Glyph As Image
        Public Property AllowTextClipping As Boolean = True
        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = value : Page?.Ribbon?.Rebuild()
            End Set
        End Property
        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value : Page?.Ribbon?.Rebuild()
            End Set
        End Property
    End Class
    Public Class RibbonPageGroupCollection
        Inherits Collection(Of RibbonPageGroup)
        Private ReadOnly _page As RibbonPage
        Friend Sub New(ByVal page As RibbonPage)
            _page = page
        End Sub
        Public Sub AddRange(ByVal groups As RibbonPageGroup())
            For Each g In groups : Add(g) : Next
        End Sub
        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal g As RibbonPageGroup)
            MyBase.InsertItem(index, g) : g.Page = _page : _page.Ribbon?.Rebuild()
        End Sub
    End Class

    Public Class RibbonPage
        Inherits Component
        Private _text As String = "", _visible As Boolean = True
        Friend Ribbon As RibbonControl
        Public Sub New()
            Groups = New RibbonPageGroupCollection(Me)
        End Sub
        Public Sub New(ByVal text As String)
            Me.New() : _text = text
        End Sub
        Public ReadOnly Property Groups As RibbonPageGroupCollection
        ''' <summary>
        ''' Stored only; no reduce operation is ever applied, so groups keep their full layout at
        ''' any width. DevExpress applies these steps in turn to shrink the page's groups as the
        ''' ribbon gets narrower.
        ''' </summary>
        Public ReadOnly Property ReduceOperations As New List(Of ReduceOperation)
        Public Property Name As String
        Public Property Image As Image
        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = value : Ribbon?.Rebuild()
            End Set
        End Property
        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value : Ribbon?.Rebuild()
            End Set
        End Property
    End Class
    Public Class RibbonPageCollection
        Inherits Collection(Of RibbonPage)
        Private ReadOnly _ribbon As RibbonControl
        Friend Sub New(ByVal ribbon As RibbonControl)
            _ribbon = ribbon
        End Sub
        Public Sub AddRange(ByVal pages As RibbonPage())
            For Each p In pages : Add(p) : Next
        End Sub
        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal p As RibbonPage)
            MyBase.InsertItem(index, p) : p.Ribbon = _ribbon : _ribbon.Rebuild()
        End Sub
        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            Me(index).Ribbon = Nothing : MyBase.RemoveItem(index) : _ribbon.Rebuild()
        End Sub
    End Class

    Public Class RibbonQuickAccessToolbar
        Public Property ShowCustomizeItem As Boolean = True
        Public ReadOnly Property ItemLinks As New BarItemLinkCollection
    End Class

    <ToolboxItem(False)>
    Public Class RibbonControl
        Inherits Panel
        Implements ISupportInitialize, DevExpress.Utils.Menu.IDXMenuManager
        Private _init As Integer
        Private ReadOnly _tabs As New TabControl With {.Dock = DockStyle.Fill}
        Public Sub New()
            Pages = New RibbonPageCollection(Me)
            Dock = DockStyle.Top : Height = 120
            Controls.Add(_tabs)
            Manager.Items.Add(ExpandCollapseItem)
            AddHandler _tabs.SelectedIndexChanged, Sub() RaiseEvent SelectedPageChanged(Me, EventArgs.Empty)
        End Sub
        ''' The bar manager the ribbon's items belong to.
        Public ReadOnly Property Manager As New BarManager
        Public ReadOnly Property Items As BarItems
            Get
                Return Manager.Items
            End Get
        End Property
        Public ReadOnly Property Pages As RibbonPageCollection
        Public ReadOnly Property ExpandCollapseItem As New BarButtonItem
        Public ReadOnly Property RepositoryItems As DevExpress.XtraEditors.Repository.RepositoryItemCollection
            Get
                Return Manager.RepositoryItems
            End Get
        End Property
        ''' <summary>
        ''' Neither the quick access toolbar's links nor an application button are ever built into
        ''' the ribbon, so Toolbar, ShowApplicationButton and ShowToolbarCustomizeItem have no
        ''' visible effect. DevExpress draws both next to the page tabs.
        ''' </summary>
        Public ReadOnly Property Toolbar As New RibbonQuickAccessToolbar
        Public Property MaxItemId As Integer
        Public Property ShowApplicationButton As DefaultBoolean
        Public Property ShowToolbarCustomizeItem As Boolean = True
        Public Event SelectedPageChanged As EventHandler
        Public Property SelectedPage As RibbonPage
            Get
                Return TryCast(_tabs.SelectedTab?.Tag, RibbonPage)
            End Get
            Set(value As RibbonPage)
                For Each t As TabPage In _tabs.TabPages
                    If t.Tag Is value Then _tabs.SelectedTab = t
                Next
            End Set
        End Property
        Friend Sub Rebuild()
            If _init > 0 Then Return
            Dim sel = SelectedPage
            For Each t As TabPage In _tabs.TabPages.Cast(Of TabPage).ToArray
                For Each s In t.Controls.OfType(Of ToolStrip) : BarRender.Clear(s.Items) : Next
                t.Dispose()
            Next
            _tabs.TabPages.Clear()
            For Each p In Pages.Where(Function(x) x.Visible)
                Dim t As New TabPage(p.Text) With {.Tag = p}
                Dim strip As New ToolStrip With {.Dock = DockStyle.Fill, .GripStyle = ToolStripGripStyle.Hidden, .LayoutStyle = ToolStripLayoutStyle.Flow, .ShowItemToolTips = True}
                For Each g In p.Groups.Where(Function(x) x.Visible)
                    ' Group captions are not shown: groups on a page only get a ToolStripSeparator
                    ' between them. DevExpress draws each group inside a frame with its Text
                    ' beneath the items.
                    If strip.Items.Count > 0 Then strip.Items.Add(New ToolStripSeparator)
                    BarRender.Fill(strip.Items, g.ItemLinks, StripKind.Bar)
                Next
                t.Controls.Add(strip)
                _tabs.TabPages.Add(t)
            Next
            If sel IsNot Nothing Then SelectedPage = sel
        End Sub
        Public Sub ShowPopupMenu(ByVal menu As DevExpress.Utils.Menu.DXPopupMenu, ByVal control As Control, ByVal pos As Point) Implements DevExpress.Utils.Menu.IDXMenuManager.ShowPopupMenu
            menu.ShowPopup(control, pos)
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _init += 1
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _init = Math.Max(0, _init - 1) : Rebuild()
        End Sub
    End Class
End Namespace
