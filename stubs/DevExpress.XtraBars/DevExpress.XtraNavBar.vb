' Small stand-in for the DevExpress.XtraNavBar namespace, written from the callers in this repository.
' NavBarControl is a Windows Forms panel that shows its groups as caption buttons and the active group's item links
' (or its control container) as a list; a click on a link selects it and raises LinkPressed and LinkClicked.
Imports System.ComponentModel
Imports System.Collections.ObjectModel

Namespace DevExpress.XtraNavBar
    Public Enum LinkSelectionModeType
        None = 0 : OneInGroup = 1 : OneInControl = 2
    End Enum
    Public Enum NavBarGroupStyle
        [Default] = 0 : LargeIconsText = 1 : SmallIconsText = 2 : LargeIconsList = 3 : SmallIconsList = 4 : ControlContainer = 5
    End Enum

    Public Class NavBarLinkEventArgs
        Inherits EventArgs
        Public Sub New(ByVal link As NavBarItemLink)
            Me.Link = link
        End Sub
        Public ReadOnly Property Link As NavBarItemLink
    End Class
    Public Delegate Sub NavBarLinkEventHandler(ByVal sender As Object, ByVal e As NavBarLinkEventArgs)

    ''' Base of groups and items: caption, images and visibility; a change redraws the control.
    <DesignTimeVisible(False), ToolboxItem(False)>
    Public Class NavElement
        Inherits Component
        Private _caption As String = "", _visible As Boolean = True, _small, _large As Image
        Friend NavBar As NavBarControl
        Public Property Name As String
        Public Property Tag As Object
        Public Property Hint As String
        Public Property Id As Integer
        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = If(value, "") : NavBar?.Rebuild()
            End Set
        End Property
        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value : NavBar?.Rebuild()
            End Set
        End Property
        Public Property SmallImage As Image
            Get
                Return _small
            End Get
            Set(value As Image)
                _small = value : NavBar?.Rebuild()
            End Set
        End Property
        Public Property LargeImage As Image
            Get
                Return _large
            End Get
            Set(value As Image)
                _large = value : NavBar?.Rebuild()
            End Set
        End Property
        Public Property Glyph As Image
            Get
                Return SmallImage
            End Get
            Set(value As Image)
                SmallImage = value
            End Set
        End Property
    End Class

    Public Class NavBarItem
        Inherits NavElement
        Private _enabled As Boolean = True
        Public Sub New()
        End Sub
        Public Sub New(ByVal caption As String)
            Me.Caption = caption
        End Sub
        Public ReadOnly Property Links As New List(Of NavBarItemLink)
        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(value As Boolean)
                _enabled = value : NavBar?.Rebuild()
            End Set
        End Property
        Public Property GroupIndex As Integer
        Public Event LinkClicked As NavBarLinkEventHandler
        Public Event LinkPressed As NavBarLinkEventHandler
        Friend Sub RaiseLink(ByVal link As NavBarItemLink, ByVal pressed As Boolean)
            If pressed Then RaiseEvent LinkPressed(Me, New NavBarLinkEventArgs(link)) Else RaiseEvent LinkClicked(Me, New NavBarLinkEventArgs(link))
        End Sub
    End Class

    Public Class NavBarItemLink
        Public Sub New(ByVal item As NavBarItem)
            Me.Item = item : item.Links.Add(Me)
        End Sub
        Public ReadOnly Property Item As NavBarItem
        Public Property Group As NavBarGroup
        Public Property Visible As Boolean = True
        Public ReadOnly Property Caption As String
            Get
                Return Item.Caption
            End Get
        End Property
        Public ReadOnly Property Enabled As Boolean
            Get
                Return Item.Enabled
            End Get
        End Property
        Public ReadOnly Property NavBar As NavBarControl
            Get
                Return If(Group?.NavBar, Item.NavBar)
            End Get
        End Property
    End Class

    Public Class NavBarItemLinkCollection
        Inherits Collection(Of NavBarItemLink)
        Private ReadOnly _group As NavBarGroup
        Friend Sub New(ByVal group As NavBarGroup)
            _group = group
        End Sub
        Public Overloads Function Add(ByVal item As NavBarItem) As NavBarItemLink
            Dim l As New NavBarItemLink(item) : Add(l) : Return l
        End Function
        Public Sub AddRange(ByVal links As NavBarItemLink())
            For Each l In links : Add(l) : Next
        End Sub
        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal link As NavBarItemLink)
            MyBase.InsertItem(index, link) : link.Group = _group
            If _group.NavBar IsNot Nothing AndAlso Not _group.NavBar.Items.Contains(link.Item) Then _group.NavBar.Items.Add(link.Item)
            _group.NavBar?.Rebuild()
        End Sub
        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            Dim l = Me(index)
            MyBase.RemoveItem(index) : l.Item.Links.Remove(l)
            _group.NavBar?.LinkRemoved(l)
        End Sub
        Protected Overrides Sub ClearItems()
            Do While Count > 0 : RemoveAt(Count - 1) : Loop
        End Sub
    End Class

    ''' The room of a group whose GroupStyle is ControlContainer.
    <ToolboxItem(False)>
    Public Class NavBarGroupControlContainer
        Inherits Panel
    End Class

    Public Class NavBarGroup
        Inherits NavElement
        Private _expanded As Boolean
        Public Sub New()
            ItemLinks = New NavBarItemLinkCollection(Me)
        End Sub
        Public Sub New(ByVal caption As String)
            Me.New() : Me.Caption = caption
        End Sub
        Public ReadOnly Property ItemLinks As NavBarItemLinkCollection
        Public Property GroupStyle As NavBarGroupStyle
        Public Property ControlContainer As NavBarGroupControlContainer
        Public Property GroupClientHeight As Integer
        Public Property NavigationPaneVisible As Boolean = True
        ''' <summary>
        ''' Expanded only triggers a redraw and is saved and restored; nothing here shows or hides a
        ''' group's links by it. In DevExpress explorer-style views, a group with Expanded set to
        ''' False collapses its links.
        ''' </summary>
        Public Property Expanded As Boolean
            Get
                Return _expanded
            End Get
            Set(value As Boolean)
                _expanded = value : NavBar?.Rebuild()
            End Set
        End Property
        ''' <summary>
        ''' Only one selected link is tracked for the whole control, so only the group that holds it
        ''' reports an index, and every other group gives -1. With DevExpress's OneInGroup mode,
        ''' each group can keep its own selected link.
        ''' </summary>
        Public Property SelectedLinkIndex As Integer
            Get
                Return ItemLinks.IndexOf(NavBar?.SelectedLink)
            End Get
            Set(value As Integer)
                If NavBar IsNot Nothing AndAlso value >= 0 AndAlso value < ItemLinks.Count Then NavBar.SelectedLink = ItemLinks(value)
            End Set
        End Property
        Public ReadOnly Property SelectedLink As NavBarItemLink
            Get
                Return If(NavBar IsNot Nothing AndAlso ItemLinks.Contains(NavBar.SelectedLink), NavBar.SelectedLink, Nothing)
            End Get
        End Property
    End Class

    Public Class NavGroupCollection
        Inherits Collection(Of NavBarGroup)
        Private ReadOnly _nav As NavBarControl
        Friend Sub New(ByVal nav As NavBarControl)
            _nav = nav
        End Sub
        Public Overloads Function Add() As NavBarGroup
            Dim g As New NavBarGroup : Add(g) : Return g
        End Function
        Public Sub AddRange(ByVal groups As NavBarGroup())
            For Each g In groups : Add(g) : Next
        End Sub
        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal g As NavBarGroup)
            MyBase.InsertItem(index, g) : g.NavBar = _nav
            For Each l In g.ItemLinks
                If Not _nav.Items.Contains(l.Item) Then _nav.Items.Add(l.Item)
            Next
            _nav.Rebuild()
        End Sub
        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            Me(index).NavBar = Nothing : MyBase.RemoveItem(index) : _nav.Rebuild()
        End Sub
    End Class

    Public Class NavItemCollection
        Inherits Collection(Of NavBarItem)
        Private ReadOnly _nav As NavBarControl
        Friend Sub New(ByVal nav As NavBarControl)
            _nav = nav
        End Sub
        Public Overloads Function Add() As NavBarItem
            Dim i As New NavBarItem : Add(i) : Return i
        End Function
        Public Sub AddRange(ByVal items As NavBarItem())
            For Each i In items : Add(i) : Next
        End Sub
        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As NavBarItem)
            If Contains(item) Then Return
            MyBase.InsertItem(index, item) : item.NavBar = _nav
        End Sub
        ''' Taking an item away takes its links out of the groups too.
        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            Dim item = Me(index)
            MyBase.RemoveItem(index)
            For Each l In item.Links.ToArray : l.Group?.ItemLinks.Remove(l) : Next
            item.NavBar = Nothing : _nav.Rebuild()
        End Sub
    End Class

    Public Class NavPaneOptions
        Public Property AllowOptionsMenuItem As Boolean
        Public Property ExpandedWidth As Integer
        Public Property ShowExpandButton As Boolean = True
        Public Property ShowOverflowButton As Boolean = True
        Public Property ShowOverflowPanel As Boolean = True
        Public Property ShowSplitter As Boolean = True
    End Class

    <ToolboxItem(False)>
    Public Class NavBarControl
        Inherits Panel
        Implements ISupportInitialize
        Private _init As Integer, _pending As Boolean, _active As NavBarGroup, _selected As NavBarItemLink, _hideCaptions As Boolean
        Private ReadOnly _content As New Panel With {.Dock = DockStyle.Fill, .AutoScroll = True}
        Public Sub New()
            Groups = New NavGroupCollection(Me) : Items = New NavItemCollection(Me)
            Controls.Add(_content)
            BackColor = SystemColors.Window
        End Sub
        Public ReadOnly Property Groups As NavGroupCollection
        Public ReadOnly Property Items As NavItemCollection
        Public ReadOnly Property OptionsNavPane As New NavPaneOptions
        Public Property LinkSelectionMode As LinkSelectionModeType
        ''' <summary>
        ''' View is only stored and nothing reads it, so assigning a registrator changes no
        ''' painting. In DevExpress, the assigned view decides how the control is drawn.
        ''' </summary>
        Public Property View As Object
        Public Property MenuManager As Object
        ''' <summary>
        ''' ShowGroupHint and the elements' Hint values are never read here, so no tooltips appear.
        ''' DevExpress shows hints when the pointer rests on groups and links.
        ''' </summary>
        Public Property ShowGroupHint As Boolean = True
        Public Event LinkClicked As NavBarLinkEventHandler
        Public Event LinkPressed As NavBarLinkEventHandler
        Public Property HideGroupCaptions As Boolean
            Get
                Return _hideCaptions
            End Get
            Set(value As Boolean)
                _hideCaptions = value : Rebuild()
            End Set
        End Property
        Public Property ActiveGroup As NavBarGroup
            Get
                Return If(_active, Groups.FirstOrDefault(Function(g) g.Visible))
            End Get
            Set(value As NavBarGroup)
                If _active Is value Then Return
                _active = value : Rebuild()
            End Set
        End Property
        Public Property SelectedLink As NavBarItemLink
            Get
                Return _selected
            End Get
            Set(value As NavBarItemLink)
                _selected = value
                If value?.Group IsNot Nothing AndAlso Groups.Contains(value.Group) Then _active = value.Group
                Rebuild()
            End Set
        End Property
        Friend Sub LinkRemoved(ByVal l As NavBarItemLink)
            If _selected Is l Then _selected = Nothing
            Rebuild()
        End Sub
        Private Sub LinkClick(ByVal l As NavBarItemLink)
            If Not l.Item.Enabled Then Return
            ' OneInGroup and OneInControl act the same here: each sets the single control-wide
            ' SelectedLink. In DevExpress, OneInGroup leaves the selections of other groups in
            ' place.
            If LinkSelectionMode <> LinkSelectionModeType.None Then SelectedLink = l
            l.Item.RaiseLink(l, True) : RaiseEvent LinkPressed(Me, New NavBarLinkEventArgs(l))
            l.Item.RaiseLink(l, False) : RaiseEvent LinkClicked(Me, New NavBarLinkEventArgs(l))
        End Sub
        ''' Redraws after the current event (a click may be what changed the control).
        Friend Sub Rebuild()
            If _init > 0 OrElse _pending Then Return
            If Not IsHandleCreated Then RebuildNow() : Return
            _pending = True
            BeginInvoke(New MethodInvoker(Sub()
                                              _pending = False
                                              RebuildNow()
                                          End Sub))
        End Sub
        ''' Shows the group captions as buttons at the foot and the active group's links or control above them.
        Private Sub RebuildNow()
            If IsDisposed Then Return
            SuspendLayout()
            For Each c In Controls.OfType(Of Button).ToArray : Controls.Remove(c) : c.Dispose() : Next
            For Each c In _content.Controls.OfType(Of Control).ToArray
                If TypeOf c Is NavBarGroupControlContainer Then c.Visible = False Else _content.Controls.Remove(c) : c.Dispose()
            Next
            For Each c In Controls.OfType(Of NavBarGroupControlContainer).ToArray : c.Visible = False : c.Parent = _content : Next
            Dim act = ActiveGroup
            If Not _hideCaptions Then
                For Each g In Groups.Where(Function(x) x.Visible AndAlso x.NavigationPaneVisible).Reverse
                    Dim grp = g
                    Dim b As New Button With {.Text = g.Caption, .Image = If(g.SmallImage, g.LargeImage), .Dock = DockStyle.Bottom, .Height = 28, .FlatStyle = FlatStyle.Flat,
                        .TextAlign = ContentAlignment.MiddleLeft, .ImageAlign = ContentAlignment.MiddleLeft, .TextImageRelation = TextImageRelation.ImageBeforeText,
                        .Font = New Font(Font, If(g Is act, FontStyle.Bold, FontStyle.Regular)), .TabStop = False}
                    AddHandler b.Click, Sub() ActiveGroup = grp
                    Controls.Add(b)
                Next
            End If
            _content.BringToFront()
            If act IsNot Nothing Then
                If act.GroupStyle = NavBarGroupStyle.ControlContainer AndAlso act.ControlContainer IsNot Nothing Then
                    act.ControlContainer.Parent = _content : act.ControlContainer.Dock = DockStyle.Fill : act.ControlContainer.Visible = True
                Else
                    For Each l In act.ItemLinks.Where(Function(x) x.Visible AndAlso x.Item.Visible).Reverse
                        Dim link = l
                        Dim large = act.GroupStyle = NavBarGroupStyle.LargeIconsText OrElse act.GroupStyle = NavBarGroupStyle.LargeIconsList
                        Dim img = If(large, If(l.Item.LargeImage, l.Item.SmallImage), If(l.Item.SmallImage, l.Item.LargeImage))
                        Dim lb As New LinkBox With {.Text = l.Caption, .Image = img, .Dock = DockStyle.Top, .Enabled = l.Item.Enabled,
                            .Height = Math.Max(24, If(img Is Nothing, 0, img.Height + 6)), .Cursor = Cursors.Hand}
                        If l Is _selected Then lb.BackColor = SystemColors.Highlight : lb.ForeColor = SystemColors.HighlightText
                        AddHandler lb.Click, Sub() LinkClick(link)
                        _content.Controls.Add(lb)
                    Next
                End If
            End If
            ResumeLayout()
        End Sub
        Protected Overrides Sub OnControlAdded(ByVal e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            If TypeOf e.Control Is NavBarGroupControlContainer Then Rebuild()
        End Sub
        ''' One link: its image at the left and its caption after it.
        Private Class LinkBox
            Inherits Control
            Public Image As Image
            Public Sub New()
                SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint, True)
            End Sub
            Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
                MyBase.OnPaint(e)
                If Image IsNot Nothing Then e.Graphics.DrawImage(Image, 6, (Height - Image.Height) \ 2, Image.Width, Image.Height)
                Dim x = If(Image Is Nothing, 6, Image.Width + 12)
                TextRenderer.DrawText(e.Graphics, Text, Font, New Rectangle(x, 0, Width - x, Height), If(Enabled, ForeColor, SystemColors.GrayText), TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
            End Sub
        End Class
        ''' Writes the groups' expanded state and the active group.
        Public Sub SaveToXml(ByVal path As String)
            ' Width is written but RestoreFromXml never reads it back, and items and links are not
            ' saved at all. The DevExpress method stores the control's fuller layout.
            Dim x As New XElement("NavBar", New XAttribute("ActiveGroup", If(ActiveGroup?.Name, "")), New XAttribute("Width", Width),
                Groups.Select(Function(g) New XElement("Group", New XAttribute("Name", If(g.Name, "")), New XAttribute("Expanded", g.Expanded))))
            x.Save(path)
        End Sub
        Public Sub RestoreFromXml(ByVal path As String)
            Dim x = XElement.Load(path)
            For Each e In x.Elements("Group")
                Dim g = Groups.FirstOrDefault(Function(k) k.Name = e.@Name)
                If g IsNot Nothing Then g.Expanded = CBool(e.@Expanded)
            Next
            Dim a = Groups.FirstOrDefault(Function(k) k.Name = x.@ActiveGroup)
            If a IsNot Nothing Then ActiveGroup = a
        End Sub
        Public Sub BeginUpdate()
            _init += 1
        End Sub
        Public Sub EndUpdate()
            _init = Math.Max(0, _init - 1) : Rebuild()
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            BeginUpdate()
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            EndUpdate()
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraNavBar.ViewInfo
    ''' The look of a nav bar; the stand-in draws every view the same way.
    Public Class BaseViewInfoRegistrator
    End Class
    Public Class SkinNavigationPaneViewInfoRegistrator
        Inherits BaseViewInfoRegistrator
    End Class
End Namespace
