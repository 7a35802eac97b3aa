' Small stand-in for the DevExpress.XtraBars namespace, written from the callers in this repository.
' A BarManager puts its bars on its form as Windows Forms tool strips inside the BarDockControls (the main menu as a
' MenuStrip, the status bar as a StatusStrip); the items show Caption, Glyph, Enabled and Visibility and raise
' ItemClick when clicked. A PopupMenu is shown as a ContextMenuStrip, a PopupControlContainer in a drop-down.
' Designer-only settings (customization, appearance, ids) are stored and otherwise left alone.
Imports System.ComponentModel
Imports System.Collections.ObjectModel
Imports DevExpress.Utils

Namespace DevExpress.XtraBars
    Public Enum BarItemPaintStyle
        Standard = 0 : Caption = 1 : CaptionInMenu = 2 : CaptionGlyph = 3
    End Enum
    Public Enum BarItemVisibility
        Always = 0 : Never = 1 : OnlyInCustomizing = 2 : OnlyInRuntime = 3
    End Enum
    Public Enum BarDockStyle
        None = 0 : Left = 1 : Top = 2 : Right = 3 : Bottom = 4 : Standalone = 5
    End Enum
    <Flags> Public Enum BarCanDockStyle
        Floating = 1 : Left = 2 : Top = 4 : Right = 8 : Bottom = 16 : Standalone = 32 : All = 63
    End Enum
    Public Enum BarButtonStyle
        [Default] = 0 : DropDown = 1 : Check = 2 : CheckDropDown = 3
    End Enum
    Public Enum BarItemLinkAlignment
        [Default] = 0 : Left = 1 : Right = 2
    End Enum
    Public Enum MenuDrawMode
        [Default] = 0 : LargeImagesText = 1 : SmallImagesText = 2 : LargeImagesTextDescription = 3
    End Enum
    <Flags> Public Enum BarLinkUserDefines
        None = 0 : Caption = 1 : Glyph = 2 : PaintStyle = 4 : Width = 8 : KeyTip = 16
    End Enum
    Public Enum CheckBoxVisibility
        None = 0 : BeforeText = 1 : AfterText = 2
    End Enum
    Public Enum BarStaticItemSize
        None = 0 : Content = 1 : Spring = 2
    End Enum
    Friend Enum StripKind
        Bar = 0 : MainMenu = 1 : Status = 2 : Menu = 3
    End Enum

    Public Delegate Sub ItemClickEventHandler(ByVal sender As Object, ByVal e As ItemClickEventArgs)
    Public Class ItemClickEventArgs
        Inherits EventArgs
        Public Sub New(ByVal item As BarItem, ByVal link As BarItemLink)
            Me.Item = item : Me.Link = link
        End Sub
        Public ReadOnly Property Item As BarItem
        Public ReadOnly Property Link As BarItemLink
    End Class
    Public Delegate Sub ListItemClickEventHandler(ByVal sender As Object, ByVal e As ListItemClickEventArgs)
    Public Class ListItemClickEventArgs
        Inherits EventArgs
        Public Sub New(ByVal item As BarItem, ByVal index As Integer)
            Me.Item = item : Me.Index = index
        End Sub
        Public ReadOnly Property Item As BarItem
        Public ReadOnly Property Index As Integer
    End Class

    ''' A link puts an item on a bar, a menu or a sub item; it may override the item's caption and paint style.
    Public Class BarItemLink
        Private _begin As Boolean, _visible As Boolean = True
        Friend Sub New(ByVal item As BarItem)
            Me.Item = item
        End Sub
        Public ReadOnly Property Item As BarItem
        Friend Property Collection As BarItemLinkCollection
        Friend Property Defines As BarLinkUserDefines
        Public Property UserCaption As String
        Public Property UserPaintStyle As BarItemPaintStyle
        Public Property BeginGroup As Boolean
            Get
                Return _begin
            End Get
            Set(value As Boolean)
                _begin = value : Collection?.OnChanged()
            End Set
        End Property
        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value : Item.RefreshViews()
            End Set
        End Property
        Public ReadOnly Property Caption As String
            Get
                Return If((Defines And BarLinkUserDefines.Caption) <> 0 AndAlso UserCaption <> "", UserCaption, Item.Caption)
            End Get
        End Property
        Public ReadOnly Property PaintStyle As BarItemPaintStyle
            Get
                Return If((Defines And BarLinkUserDefines.PaintStyle) <> 0, UserPaintStyle, Item.PaintStyle)
            End Get
        End Property
    End Class

    ''' The link of a button item.
    Public Class BarBaseButtonItemLink
        Inherits BarItemLink
        Friend Sub New(ByVal item As BarItem)
            MyBase.New(item)
        End Sub
    End Class

    Public Class BarItemLinkCollection
        Inherits Collection(Of BarItemLink)
        Friend Changed As Action
        Friend Sub OnChanged()
            Changed?.Invoke()
        End Sub
        Public Overloads Function Add(ByVal item As BarItem) As BarItemLink
            Return Insert(Count, item, False)
        End Function
        Public Overloads Function Add(ByVal item As BarItem, ByVal beginGroup As Boolean) As BarItemLink
            Return Insert(Count, item, beginGroup)
        End Function
        Public Overloads Function Insert(ByVal index As Integer, ByVal item As BarItem) As BarItemLink
            Return Insert(index, item, False)
        End Function
        Friend Overloads Function Insert(ByVal index As Integer, ByVal item As BarItem, ByVal beginGroup As Boolean) As BarItemLink
            Dim l As BarItemLink = If(TypeOf item Is BarButtonItem, New BarBaseButtonItemLink(item), New BarItemLink(item))
            l.BeginGroup = beginGroup
            MyBase.Insert(Math.Max(0, Math.Min(index, Count)), l)
            Return l
        End Function
        Public Overloads Sub Remove(ByVal item As BarItem)
            For i As Integer = Count - 1 To 0 Step -1
                If Me(i).Item Is item Then RemoveAt(i)
            Next
        End Sub
        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal link As BarItemLink)
            MyBase.InsertItem(index, link) : link.Collection = Me : link.Item.Links.Add(link) : OnChanged()
        End Sub
        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            Me(index).Item.Links.Remove(Me(index)) : MyBase.RemoveItem(index) : OnChanged()
        End Sub
        Protected Overrides Sub ClearItems()
            For Each l As BarItemLink In Me : l.Item.Links.Remove(l) : Next
            MyBase.ClearItems() : OnChanged()
        End Sub
        Protected Overrides Sub SetItem(ByVal index As Integer, ByVal link As BarItemLink)
            RemoveItem(index) : InsertItem(index, link)
        End Sub
    End Class

    ''' The designer's description of a link; adding it to LinksPersistInfo adds the link to the owner.
    Public Class LinkPersistInfo
        Public Sub New()
        End Sub
        Public Sub New(ByVal item As BarItem)
            Me.Item = item
        End Sub
        Public Sub New(ByVal item As BarItem, ByVal beginGroup As Boolean)
            Me.Item = item : Me.BeginGroup = beginGroup
        End Sub
        Public Sub New(ByVal userDefine As BarLinkUserDefines, ByVal item As BarItem, ByVal paintStyle As BarItemPaintStyle)
            Me.Item = item : Me.UserDefine = userDefine : Me.PaintStyle = paintStyle
        End Sub
        ''' <summary>
        ''' mostRecentlyUsed is dropped and ShowFullMenus is only stored, so every link always shows
        ''' in full menus. DevExpress keeps the flag on the link and, with full menus off, can hide
        ''' links not marked this way until the menu is expanded.
        ''' </summary>
        Public Sub New(ByVal userDefine As BarLinkUserDefines, ByVal mostRecentlyUsed As Boolean, ByVal item As BarItem, ByVal beginGroup As Boolean)
            Me.Item = item : Me.UserDefine = userDefine : Me.BeginGroup = beginGroup
        End Sub
        ''' <summary>
        ''' The width and keyTip arguments are dropped along with mostRecentlyUsed. DevExpress keeps
        ''' them on the link, where Width sizes the link and KeyTip gives its keyboard tip in a
        ''' ribbon.
        ''' </summary>
        Public Sub New(ByVal userDefine As BarLinkUserDefines, ByVal item As BarItem, ByVal caption As String, ByVal beginGroup As Boolean, ByVal mostRecentlyUsed As Boolean, ByVal visible As Boolean, ByVal width As Integer, ByVal keyTip As Object, ByVal paintStyle As BarItemPaintStyle)
            Me.Item = item : Me.UserDefine = userDefine : Me.Caption = caption : Me.BeginGroup = beginGroup : Me.Visible = visible : Me.PaintStyle = paintStyle
        End Sub
        Public Property Item As BarItem
        Public Property BeginGroup As Boolean
        Public Property UserDefine As BarLinkUserDefines
        Public Property Caption As String
        Public Property PaintStyle As BarItemPaintStyle
        Public Property Visible As Boolean = True
    End Class

    Public Class LinksInfo
        Inherits Collection(Of LinkPersistInfo)
        Private ReadOnly _target As BarItemLinkCollection
        Friend Sub New(ByVal target As BarItemLinkCollection)
            _target = target
        End Sub
        Public Sub AddRange(ByVal infos As LinkPersistInfo())
            For Each i As LinkPersistInfo In infos : Add(i) : Next
        End Sub
        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal info As LinkPersistInfo)
            MyBase.InsertItem(index, info)
            If info.Item Is Nothing Then Return
            Dim l = _target.Add(info.Item, info.BeginGroup)
            l.Defines = info.UserDefine : l.UserCaption = info.Caption : l.UserPaintStyle = info.PaintStyle
            If Not info.Visible Then l.Visible = False
        End Sub
    End Class

    Public Class BarItemImageOptions
        Private _img, _large As Image
        Friend Owner As BarItem
        Public Property Image As Image
            Get
                Return _img
            End Get
            Set(value As Image)
                _img = value : Owner?.RefreshViews()
            End Set
        End Property
        Public Property LargeImage As Image
            Get
                Return _large
            End Get
            Set(value As Image)
                _large = value : Owner?.RefreshViews()
            End Set
        End Property
        Public Property ImageIndex As Integer = -1
        ''' <summary>
        ''' SvgImage and Location are only stored, and no vector image is ever drawn. In DevExpress
        ''' an SVG image is rendered as the item's glyph.
        ''' </summary>
        Public Property SvgImage As Object
        Public Property Location As Object
    End Class

    Public Class BarItemAppearances
        Public ReadOnly Property Normal As New AppearanceObject
    End Class

    ''' Base of all bar items. Every tool strip item that shows a link of this item is kept in Views and refreshed
    ''' when a property changes.
    <DesignTimeVisible(False), ToolboxItem(False)>
    Public Class BarItem
        Inherits Component
        Private _caption As String = "", _enabled As Boolean = True, _vis As BarItemVisibility, _paint As BarItemPaintStyle, _hint As String
        Private _manager As BarManager
        Friend ReadOnly Views As New List(Of ToolStripItem)
        Friend ReadOnly Links As New List(Of BarItemLink)
        Public Sub New()
            ImageOptions.Owner = Me
            For Each a In {Appearance, ItemAppearance.Normal, ItemInMenuAppearance.Normal}
                AddHandler a.Changed, Sub() RefreshViews()
            Next
        End Sub
        Public Sub New(ByVal manager As BarManager, ByVal caption As String)
            Me.New() : _caption = caption : Me.Manager = manager
        End Sub
        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = If(value, "") : RefreshViews()
            End Set
        End Property
        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(value As Boolean)
                _enabled = value : RefreshViews()
            End Set
        End Property
        Public Property Visibility As BarItemVisibility
            Get
                Return _vis
            End Get
            Set(value As BarItemVisibility)
                _vis = value : RefreshViews()
            End Set
        End Property
        Public Property PaintStyle As BarItemPaintStyle
            Get
                Return _paint
            End Get
            Set(value As BarItemPaintStyle)
                _paint = value : RefreshViews()
            End Set
        End Property
        Public Property Hint As String
            Get
                Return _hint
            End Get
            Set(value As String)
                _hint = value : RefreshViews()
            End Set
        End Property
        Public ReadOnly Property ImageOptions As New BarItemImageOptions
        Public Property Glyph As Image
            Get
                Return ImageOptions.Image
            End Get
            Set(value As Image)
                ImageOptions.Image = value
            End Set
        End Property
        Public Property LargeGlyph As Image
            Get
                Return ImageOptions.LargeImage
            End Get
            Set(value As Image)
                ImageOptions.LargeImage = value
            End Set
        End Property
        ''' <summary>
        ''' ImageIndex, like BarManager.Images and ImageStream, is only stored: UpdateView takes
        ''' pictures only from Glyph and LargeGlyph. In DevExpress an item with no glyph of its own
        ''' shows the picture at ImageIndex in the manager's image list.
        ''' </summary>
        Public Property ImageIndex As Integer = -1
        Public Property Id As Integer
        Public Property Name As String
        Public Property Tag As Object
        Public Property Alignment As BarItemLinkAlignment
        Public Property SuperTip As SuperToolTip
        Public ReadOnly Property ItemAppearance As New BarItemAppearances
        Public ReadOnly Property ItemInMenuAppearance As New BarItemAppearances
        Public ReadOnly Property Appearance As New AppearanceObject
        Public Property Manager As BarManager
            Get
                Return _manager
            End Get
            Set(value As BarManager)
                _manager = value
                If value IsNot Nothing AndAlso Not value.Items.Contains(Me) Then value.Items.Add(Me)
            End Set
        End Property
        Public ReadOnly Property IsVisible As Boolean
            Get
                Return _vis = BarItemVisibility.Always OrElse _vis = BarItemVisibility.OnlyInRuntime
            End Get
        End Property
        Public Event ItemClick As ItemClickEventHandler
        Public Sub PerformClick()
            OnClick(If(Links.Count > 0, Links(0), Nothing))
        End Sub
        Friend Overridable Sub OnClick(ByVal link As BarItemLink)
            Dim e As New ItemClickEventArgs(Me, link)
            RaiseEvent ItemClick(Me, e)
            Manager?.RaiseItemClick(Me, e)
        End Sub
        Friend Sub RemoveAllLinks()
            For Each l As BarItemLink In Links.ToArray : l.Collection?.Remove(l) : Next
        End Sub

        ' --- tool strip views of this item's links ---
        Friend Overridable Function CreateView(ByVal link As BarItemLink, ByVal kind As StripKind) As ToolStripItem
            Dim t As ToolStripItem = If(kind = StripKind.Bar OrElse kind = StripKind.Status, CType(New ToolStripButton, ToolStripItem), New ToolStripMenuItem)
            AddHandler t.Click, Sub() If Enabled Then OnClick(link)
            Return Register(t, link, kind)
        End Function
        Friend Function Register(ByVal t As ToolStripItem, ByVal link As BarItemLink, ByVal kind As StripKind) As ToolStripItem
            t.Tag = New LinkView(link, kind) : Views.Add(t) : UpdateView(t) : Return t
        End Function
        Friend Sub RefreshViews()
            For Each v As ToolStripItem In Views.ToArray : UpdateView(v) : Next
        End Sub
        Friend Overridable Sub UpdateView(ByVal v As ToolStripItem)
            Dim lv = DirectCast(v.Tag, LinkView)
            Dim img As Image = Glyph
            Dim inMenu = lv.Kind = StripKind.Menu
            If inMenu AndAlso lv.Large AndAlso LargeGlyph IsNot Nothing Then img = LargeGlyph
            If img Is Nothing AndAlso Not inMenu Then img = LargeGlyph
            v.Text = lv.Link.Caption
            v.Image = img
            v.ImageScaling = If(inMenu AndAlso Not lv.Large, ToolStripItemImageScaling.SizeToFit, ToolStripItemImageScaling.None)
            Dim ps = lv.Link.PaintStyle
            If inMenu Then
                v.DisplayStyle = ToolStripItemDisplayStyle.ImageAndText
            ElseIf img Is Nothing OrElse ps = BarItemPaintStyle.Caption OrElse (ps = BarItemPaintStyle.Standard AndAlso lv.Kind = StripKind.MainMenu) Then
                v.DisplayStyle = ToolStripItemDisplayStyle.Text
            ElseIf ps = BarItemPaintStyle.CaptionGlyph Then
                v.DisplayStyle = ToolStripItemDisplayStyle.ImageAndText
            Else
                v.DisplayStyle = ToolStripItemDisplayStyle.Image
            End If
            ' A SuperTip shows only as the plain tooltip text its ToString gives. DevExpress shows
            ' a super tooltip in a formatted window of its own, with title and body items.
            v.ToolTipText = If(_hint <> "", _hint, If(SuperTip IsNot Nothing, SuperTip.ToString(), If(v.DisplayStyle = ToolStripItemDisplayStyle.Image, lv.Link.Caption, Nothing)))
            v.Alignment = If(Alignment = BarItemLinkAlignment.Right, ToolStripItemAlignment.Right, ToolStripItemAlignment.Left)
            v.Enabled = _enabled
            v.Available = IsVisible AndAlso lv.Link.Visible
            v.Name = Name
            Dim ap = If(inMenu, ItemInMenuAppearance.Normal, ItemAppearance.Normal)
            Dim fore = If(ap.ForeColor.IsEmpty, Appearance.ForeColor, ap.ForeColor)
            Dim back = If(ap.BackColor.IsEmpty OrElse ap.BackColor.A = 0, Appearance.BackColor, ap.BackColor)
            If fore.IsEmpty Then v.ResetForeColor() Else v.ForeColor = fore
            If back.IsEmpty OrElse back.A = 0 Then v.ResetBackColor() Else v.BackColor = back
        End Sub
    End Class

    Friend Class LinkView
        Public Sub New(ByVal link As BarItemLink, ByVal kind As StripKind)
            Me.Link = link : Me.Kind = kind
        End Sub
        Public ReadOnly Link As BarItemLink, Kind As StripKind
        Public Large As Boolean
    End Class

    ''' Builds tool strip items from links and forgets them again.
    Friend Module BarRender
        Friend Sub Clear(ByVal items As ToolStripItemCollection)
            For Each t As ToolStripItem In items.Cast(Of ToolStripItem).ToArray
                Dim lv = TryCast(t.Tag, LinkView)
                If lv IsNot Nothing Then lv.Link.Item.Views.Remove(t)
                Dim dd = TryCast(t, ToolStripDropDownItem)
                If dd IsNot Nothing AndAlso dd.HasDropDownItems Then Clear(dd.DropDownItems)
            Next
            items.Clear()
        End Sub
        Friend Sub Fill(ByVal items As ToolStripItemCollection, ByVal links As IEnumerable(Of BarItemLink), ByVal kind As StripKind, Optional ByVal large As Boolean = False)
            For Each l As BarItemLink In links.ToArray
                If TypeOf l.Item Is BarLinkContainerItem Then
                    If l.BeginGroup AndAlso items.Count > 0 Then items.Add(New ToolStripSeparator)
                    Fill(items, DirectCast(l.Item, BarLinkContainerItem).ItemLinks, kind, large)
                    Continue For
                End If
                If l.BeginGroup AndAlso items.Count > 0 AndAlso Not TypeOf items(items.Count - 1) Is ToolStripSeparator Then items.Add(New ToolStripSeparator With {.Available = l.Item.IsVisible AndAlso l.Visible})
                Dim t = l.Item.CreateView(l, kind)
                Dim lv = TryCast(t.Tag, LinkView)
                If lv IsNot Nothing AndAlso large Then lv.Large = True : l.Item.UpdateView(t)
                items.Add(t)
            Next
        End Sub
        ''' Fills a drop-down item from links each time it opens (and once now, so it shows its arrow).
        Friend Sub AttachDropDown(ByVal t As ToolStripDropDownItem, ByVal links As Func(Of IEnumerable(Of BarItemLink)), ByVal opening As Action, Optional ByVal large As Boolean = False)
            Dim refill = Sub()
                             Clear(t.DropDownItems)
                             Fill(t.DropDownItems, links(), StripKind.Menu, large)
                             If t.DropDownItems.Count = 0 Then t.DropDownItems.Add(New ToolStripSeparator)
                         End Sub
            refill()
            AddHandler t.DropDownOpening, Sub()
                                              opening?.Invoke()
                                              refill()
                                          End Sub
        End Sub
    End Module

    Public Class BarButtonItem
        Inherits BarItem
        Private _down As Boolean
        Public Sub New()
        End Sub
        Public Sub New(ByVal manager As BarManager, ByVal caption As String)
            MyBase.New(manager, caption)
        End Sub
        Public Sub New(ByVal manager As BarManager, ByVal caption As String, ByVal imageIndex As Integer)
            MyBase.New(manager, caption) : Me.ImageIndex = imageIndex
        End Sub
        Public Property ButtonStyle As BarButtonStyle
        Public Property DropDownControl As Object
        Public Property ActAsDropDown As Boolean
        Public Property AllowAllUp As Boolean
        Public Property GroupIndex As Integer
        Public Property Down As Boolean
            Get
                Return _down
            End Get
            Set(value As Boolean)
                If _down = value Then Return
                _down = value
                If value AndAlso GroupIndex <> 0 AndAlso Manager IsNot Nothing Then
                    For Each b In Manager.Items.OfType(Of BarButtonItem)
                        If b IsNot Me AndAlso b.GroupIndex = GroupIndex Then b.Down = False
                    Next
                End If
                RefreshViews()
            End Set
        End Property
        Friend Overrides Sub OnClick(ByVal link As BarItemLink)
            If ButtonStyle = BarButtonStyle.Check OrElse ButtonStyle = BarButtonStyle.CheckDropDown Then
                If Not _down OrElse GroupIndex = 0 OrElse AllowAllUp Then Down = Not _down
            End If
            MyBase.OnClick(link)
        End Sub
        Friend Overrides Function CreateView(ByVal link As BarItemLink, ByVal kind As StripKind) As ToolStripItem
            If (ButtonStyle = BarButtonStyle.DropDown OrElse ButtonStyle = BarButtonStyle.CheckDropDown) AndAlso DropDownControl IsNot Nothing Then
                Dim d As ToolStripDropDownItem
                If kind = StripKind.Menu OrElse kind = StripKind.MainMenu Then
                    d = New ToolStripMenuItem
                ElseIf ActAsDropDown Then
                    d = New ToolStripDropDownButton
                Else
                    Dim s As New ToolStripSplitButton
                    AddHandler s.ButtonClick, Sub() If Enabled Then OnClick(link)
                    d = s
                End If
                Dim pm = TryCast(DropDownControl, PopupMenu)
                If pm IsNot Nothing Then
                    AttachDropDown(d, Function() pm.ItemLinks, AddressOf pm.RaisePopup)
                Else
                    Dim pc = TryCast(DropDownControl, PopupControlContainer)
                    If pc IsNot Nothing Then AddHandler d.Click, Sub() pc.ShowPopup(d.Owner.PointToScreen(New Point(d.Bounds.Left, d.Bounds.Bottom)))
                End If
                Return Register(d, link, kind)
            End If
            Return MyBase.CreateView(link, kind)
        End Function
        Friend Overrides Sub UpdateView(ByVal v As ToolStripItem)
            MyBase.UpdateView(v)
            If TypeOf v Is ToolStripButton Then DirectCast(v, ToolStripButton).Checked = _down
            If TypeOf v Is ToolStripMenuItem Then DirectCast(v, ToolStripMenuItem).Checked = _down
        End Sub
    End Class

    ''' <summary>
    ''' Drawn exactly like a BarButtonItem. On a bar, LargeGlyph is used only when Glyph is empty,
    ''' and it is shown unscaled with no caption underneath. DevExpress draws a large button with a
    ''' large glyph and its caption below it.
    ''' </summary>
    Public Class BarLargeButtonItem
        Inherits BarButtonItem
    End Class

    Public Class BarCheckItem
        Inherits BarItem
        Private _checked As Boolean
        Public Sub New()
        End Sub
        Public Sub New(ByVal manager As BarManager, ByVal check As Boolean)
            Me.New() : _checked = check : Me.Manager = manager
        End Sub
        Public Property GroupIndex As Integer
        Public Property AllowAllUp As Boolean = True
        ''' <summary>
        ''' Stored only; the item shows as a checked button or a checked menu entry, and no check
        ''' box is drawn. In DevExpress BeforeText or AfterText draws a check box beside the
        ''' caption.
        ''' </summary>
        Public Property CheckBoxVisibility As CheckBoxVisibility
        Public Event CheckedChanged As ItemClickEventHandler
        Public Property Checked As Boolean
            Get
                Return _checked
            End Get
            Set(value As Boolean)
                If _checked = value Then Return
                _checked = value
                If value AndAlso GroupIndex <> 0 AndAlso Manager IsNot Nothing Then
                    For Each c In Manager.Items.OfType(Of BarCheckItem)
                        If c IsNot Me AndAlso c.GroupIndex = GroupIndex Then c.Checked = False
                    Next
                End If
                RefreshViews() : RaiseEvent CheckedChanged(Me, New ItemClickEventArgs(Me, Nothing))
            End Set
        End Property
        Public Property BindableChecked As Boolean
            Get
                Return Checked
            End Get
            Set(value As Boolean)
                Checked = value
            End Set
        End Property
        Friend Overrides Sub OnClick(ByVal link As BarItemLink)
            If Not _checked OrElse GroupIndex = 0 OrElse AllowAllUp Then Checked = Not _checked
            MyBase.OnClick(link)
        End Sub
        Friend Overrides Sub UpdateView(ByVal v As ToolStripItem)
            MyBase.UpdateView(v)
            If TypeOf v Is ToolStripButton Then DirectCast(v, ToolStripButton).Checked = _checked
            If TypeOf v Is ToolStripMenuItem Then DirectCast(v, ToolStripMenuItem).Checked = _checked
            If _checked AndAlso TypeOf v Is ToolStripButton AndAlso v.Image Is Nothing Then v.DisplayStyle = ToolStripItemDisplayStyle.Text
        End Sub
    End Class

    ''' <summary>
    ''' Shown as an ordinary check item (a pressed button or a checked menu entry). DevExpress draws
    ''' a toggle switch next to the caption.
    ''' </summary>
    Public Class BarToggleSwitchItem
        Inherits BarCheckItem
    End Class

    Public Class BarStaticItem
        Inherits BarItem
        Public Property TextAlignment As StringAlignment
        ''' <summary>
        ''' Border, LeftIndent and RightIndent are only stored: the label has no frame and no extra
        ''' space. DevExpress draws the border and indents the text by these amounts.
        ''' </summary>
        Public Property Border As DevExpress.XtraEditors.Controls.BorderStyles
        Public Property AutoSize As BarStaticItemSize = BarStaticItemSize.Content
        Public Property Width As Integer
        Public Property LeftIndent As Integer
        Public Property RightIndent As Integer
        Friend Overrides Function CreateView(ByVal link As BarItemLink, ByVal kind As StripKind) As ToolStripItem
            Dim t As ToolStripItem
            If kind = StripKind.Status Then
                t = New ToolStripStatusLabel With {.Spring = AutoSize = BarStaticItemSize.Spring}
            ElseIf kind = StripKind.Menu Then
                t = New ToolStripMenuItem
            Else
                t = New ToolStripLabel
            End If
            If Width > 0 AndAlso AutoSize = BarStaticItemSize.None Then t.AutoSize = False : t.Width = Width
            AddHandler t.Click, Sub() If Enabled Then OnClick(link)
            Return Register(t, link, kind)
        End Function
        Friend Overrides Sub UpdateView(ByVal v As ToolStripItem)
            MyBase.UpdateView(v)
            v.TextAlign = If(TextAlignment = StringAlignment.Center, ContentAlignment.MiddleCenter, If(TextAlignment = StringAlignment.Far, ContentAlignment.MiddleRight, ContentAlignment.MiddleLeft))
        End Sub
    End Class

    ''' An item that hosts an editor made from its repository item (Edit) and keeps EditValue.
    Public Class BarEditItem
        Inherits BarItem
        Private _value As Object, _edit As DevExpress.XtraEditors.Repository.RepositoryItem
        Public Sub New()
        End Sub
        Public Sub New(ByVal manager As BarManager, ByVal edit As DevExpress.XtraEditors.Repository.RepositoryItem)
            Me.New() : _edit = edit : Me.Manager = manager
        End Sub
        Public Property Edit As DevExpress.XtraEditors.Repository.RepositoryItem
            Get
                Return _edit
            End Get
            Set(value As DevExpress.XtraEditors.Repository.RepositoryItem)
                _edit = value : RefreshViews()
            End Set
        End Property
        Public Property EditWidth As Integer = 100
        Public Property EditHeight As Integer
        Public Property Width As Integer
            Get
                Return EditWidth
            End Get
            Set(value As Integer)
                EditWidth = value
            End Set
        End Property
        Public Event EditValueChanged As EventHandler
        Public Property EditValue As Object
            Get
                Return _value
            End Get
            Set(value As Object)
                If Equals(_value, value) Then Return
                _value = value
                For Each v In Views.OfType(Of ToolStripControlHost)
                    Dim ed = DirectCast(v.Control, DevExpress.XtraEditors.BaseEdit)
                    If Not Equals(ed.EditValue, value) Then ed.EditValue = value
                Next
                RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End Set
        End Property
        Friend Overrides Function CreateView(ByVal link As BarItemLink, ByVal kind As StripKind) As ToolStripItem
            Dim ed As DevExpress.XtraEditors.BaseEdit = If(_edit Is Nothing, New DevExpress.XtraEditors.TextEdit, _edit.CreateEditor())
            ed.EditValue = _value
            ed.Width = EditWidth
            If EditHeight > 0 Then ed.Height = EditHeight
            AddHandler ed.EditValueChanged, Sub() EditValue = ed.EditValue
            Dim h As New ToolStripControlHost(ed) With {.AutoSize = False, .Width = EditWidth}
            Return Register(h, link, kind)
        End Function
        Friend Overrides Sub UpdateView(ByVal v As ToolStripItem)
            Dim lv = DirectCast(v.Tag, LinkView)
            v.Enabled = Enabled : v.Available = IsVisible AndAlso lv.Link.Visible : v.ToolTipText = If(Hint <> "", Hint, Caption)
            v.Alignment = If(Alignment = BarItemLinkAlignment.Right, ToolStripItemAlignment.Right, ToolStripItemAlignment.Left)
        End Sub
    End Class

    ''' An item that holds links of its own (sub menu, link container, button group).
    Public Class BarCustomContainerItem
        Inherits BarItem
        Public Sub New()
            LinksPersistInfo = New LinksInfo(ItemLinks)
        End Sub
        Public ReadOnly Property ItemLinks As New BarItemLinkCollection
        Public ReadOnly Property LinksPersistInfo As LinksInfo
        Public Property MenuDrawMode As MenuDrawMode
        Public Function AddItem(ByVal item As BarItem) As BarItemLink
            Return ItemLinks.Add(item)
        End Function
        Public Sub ClearLinks()
            ItemLinks.Clear()
        End Sub
    End Class

    Public Class BarSubItem
        Inherits BarCustomContainerItem
        Public Sub New()
        End Sub
        Public Sub New(ByVal manager As BarManager, ByVal caption As String)
            Me.New() : Me.Caption = caption : Me.Manager = manager
        End Sub
        Public Event GetItemData As EventHandler
        Public Event Popup As EventHandler
        Public Event CloseUp As EventHandler
        Friend Overrides Function CreateView(ByVal link As BarItemLink, ByVal kind As StripKind) As ToolStripItem
            Dim d As ToolStripDropDownItem = If(kind = StripKind.Bar OrElse kind = StripKind.Status, CType(New ToolStripDropDownButton, ToolStripDropDownItem), New ToolStripMenuItem)
            AttachDropDown(d, Function() ItemLinks, Sub()
                                                        RaiseEvent GetItemData(Me, EventArgs.Empty)
                                                        RaiseEvent Popup(Me, EventArgs.Empty)
                                                    End Sub, MenuDrawMode = MenuDrawMode.LargeImagesText)
            AddHandler d.DropDownClosed, Sub() RaiseEvent CloseUp(Me, EventArgs.Empty)
            Return Register(d, link, kind)
        End Function
    End Class

    ''' Its links stand in the menu or bar that holds it, in its place.
    Public Class BarLinkContainerItem
        Inherits BarCustomContainerItem
    End Class

    Public Class BarButtonGroup
        Inherits BarLinkContainerItem
    End Class

    ''' Lists the MDI children of the manager's form; a click activates the child.
    Public Class BarMdiChildrenListItem
        Inherits BarItem
        Public Event ListItemClick As ListItemClickEventHandler
        Public Property ShowNumbers As Boolean
        Friend Overrides Function CreateView(ByVal link As BarItemLink, ByVal kind As StripKind) As ToolStripItem
            Dim d As ToolStripDropDownItem = If(kind = StripKind.Bar OrElse kind = StripKind.Status, CType(New ToolStripDropDownButton, ToolStripDropDownItem), New ToolStripMenuItem)
            Dim fill = Sub()
                           d.DropDownItems.Clear()
                           Dim f = TryCast(Manager?.Form, Form)
                           If f Is Nothing Then Return
                           Dim kids = f.MdiChildren
                           For i As Integer = 0 To kids.Length - 1
                               Dim idx = i, child = kids(i)
                               Dim m As New ToolStripMenuItem(If(ShowNumbers, (i + 1) & " ", "") & child.Text) With {.Checked = child Is f.ActiveMdiChild}
                               AddHandler m.Click, Sub()
                                                       child.Activate()
                                                       RaiseEvent ListItemClick(Me, New ListItemClickEventArgs(Me, idx))
                                                   End Sub
                               d.DropDownItems.Add(m)
                           Next
                           If d.DropDownItems.Count = 0 Then d.DropDownItems.Add(New ToolStripSeparator)
                       End Sub
            fill()
            AddHandler d.DropDownOpening, Sub() fill()
            Return Register(d, link, kind)
        End Function
    End Class

    ''' Lists the manager's bars; a click shows or hides the bar.
    Public Class BarToolbarsListItem
        Inherits BarItem
        Friend Overrides Function CreateView(ByVal link As BarItemLink, ByVal kind As StripKind) As ToolStripItem
            Dim d As ToolStripDropDownItem = If(kind = StripKind.Bar OrElse kind = StripKind.Status, CType(New ToolStripDropDownButton, ToolStripDropDownItem), New ToolStripMenuItem)
            Dim fill = Sub()
                           d.DropDownItems.Clear()
                           If Manager IsNot Nothing Then
                               For Each b As Bar In Manager.Bars
                                   Dim bar = b
                                   Dim m As New ToolStripMenuItem(If(b.Text, b.BarName)) With {.Checked = b.Visible}
                                   AddHandler m.Click, Sub() bar.Visible = Not bar.Visible
                                   d.DropDownItems.Add(m)
                               Next
                           End If
                           If d.DropDownItems.Count = 0 Then d.DropDownItems.Add(New ToolStripSeparator)
                       End Sub
            fill()
            AddHandler d.DropDownOpening, Sub() fill()
            Return Register(d, link, kind)
        End Function
    End Class

    Public Class OptionsBar
        Friend Owner As Bar
        Private _multi As Boolean
        Public Property MultiLine As Boolean
            Get
                Return _multi
            End Get
            Set(value As Boolean)
                _multi = value : Owner?.Rebuild()
            End Set
        End Property
        ''' <summary>
        ''' UseWholeRow, DisableClose, the customization switches and the drawing options are only
        ''' stored. Strips never stretch over their row and never show a grip, since Place always
        ''' hides it. In DevExpress UseWholeRow makes the bar fill its row, and DrawDragBorder draws
        ''' its drag handle.
        ''' </summary>
        Public Property UseWholeRow As Boolean
        Public Property AllowQuickCustomization As Boolean = True
        Public Property DisableClose As Boolean
        Public Property DisableCustomization As Boolean
        Public Property DrawBorder As Boolean = True
        Public Property DrawDragBorder As Boolean = True
        Public Property RotateWhenVertical As Boolean = True
    End Class

    ''' A bar is shown as a ToolStrip (MenuStrip for the manager's main menu, StatusStrip for its status bar).
    <DesignTimeVisible(False), ToolboxItem(False)>
    Public Class Bar
        Inherits Component
        Private _visible As Boolean = True, _dock As BarDockStyle = BarDockStyle.Top, _text As String
        Private _strip As ToolStrip, _standalone As StandaloneBarDockControl
        Public Sub New()
            LinksPersistInfo = New LinksInfo(ItemLinks)
            ItemLinks.Changed = AddressOf Rebuild
            OptionsBar.Owner = Me
        End Sub
        Public Sub New(ByVal manager As BarManager, ByVal name As String)
            Me.New() : BarName = name : _text = name
            If manager IsNot Nothing Then manager.Bars.Add(Me)
        End Sub
        Public Property Manager As BarManager
        Public Property BarName As String
        Public Property Name As String
        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = value
                If _strip IsNot Nothing Then _strip.Text = value
            End Set
        End Property
        Public Property DockCol As Integer
        Public Property DockRow As Integer
        Public Property FloatLocation As Point
        Public Property FloatSize As Size
        Public Property CanDockStyle As BarCanDockStyle = BarCanDockStyle.All
        Public ReadOnly Property OptionsBar As New OptionsBar
        Public ReadOnly Property ItemLinks As New BarItemLinkCollection
        Public ReadOnly Property LinksPersistInfo As LinksInfo
        Public ReadOnly Property Appearance As New AppearanceObject
        Public Property DockStyle As BarDockStyle
            Get
                Return _dock
            End Get
            Set(value As BarDockStyle)
                _dock = value : Place()
            End Set
        End Property
        Public Property StandaloneBarDockControl As StandaloneBarDockControl
            Get
                Return _standalone
            End Get
            Set(value As StandaloneBarDockControl)
                _standalone = value : Place()
            End Set
        End Property
        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                If _strip IsNot Nothing Then _strip.Visible = value : TryCast(_strip.Parent, BarDockControl)?.Arrange()
            End Set
        End Property
        Public ReadOnly Property IsMainMenu As Boolean
            Get
                Return Manager IsNot Nothing AndAlso Manager.MainMenu Is Me
            End Get
        End Property
        Public ReadOnly Property IsStatusBar As Boolean
            Get
                Return Manager IsNot Nothing AndAlso Manager.StatusBar Is Me
            End Get
        End Property
        Public Sub AddItem(ByVal item As BarItem)
            ItemLinks.Add(item)
        End Sub
        Public Sub ClearLinks()
            ItemLinks.Clear()
        End Sub
        ''' The tool strip that shows this bar (made when the manager places its bars).
        Public ReadOnly Property Strip As ToolStrip
            Get
                Return _strip
            End Get
        End Property
        Private ReadOnly Property Kind As StripKind
            Get
                Return If(IsMainMenu, StripKind.MainMenu, If(IsStatusBar, StripKind.Status, StripKind.Bar))
            End Get
        End Property
        Friend Sub Rebuild()
            If _strip Is Nothing Then Return
            _strip.SuspendLayout()
            Clear(_strip.Items)
            Fill(_strip.Items, ItemLinks, Kind)
            _strip.LayoutStyle = If(OptionsBar.MultiLine AndAlso Not IsStatusBar, ToolStripLayoutStyle.Flow, If(IsStatusBar, ToolStripLayoutStyle.Table, ToolStripLayoutStyle.HorizontalStackWithOverflow))
            _strip.ResumeLayout()
            TryCast(_strip.Parent, BarDockControl)?.Arrange()
        End Sub
        ''' Puts the bar's strip into the dock control that fits its DockStyle (or on the form).
        Friend Sub Place()
            If Manager Is Nothing OrElse Not Manager.IsReady Then Return
            If _strip Is Nothing OrElse (TypeOf _strip Is MenuStrip) <> IsMainMenu OrElse (TypeOf _strip Is StatusStrip) <> IsStatusBar Then
                If _strip IsNot Nothing Then Clear(_strip.Items) : _strip.Parent = Nothing : _strip.Dispose()
                _strip = If(IsMainMenu, New MenuStrip, If(IsStatusBar, CType(New StatusStrip, ToolStrip), New ToolStrip))
                _strip.Text = _text : _strip.Visible = _visible : _strip.Tag = Me : _strip.GripStyle = ToolStripGripStyle.Hidden
                _strip.ImageScalingSize = New Size(16, 16) : _strip.ShowItemToolTips = True
                AddHandler _strip.SizeChanged, Sub() TryCast(_strip?.Parent, BarDockControl)?.Arrange()
                Rebuild()
            End If
            Dim host As Control = Nothing
            If _dock = BarDockStyle.Standalone Then
                host = _standalone
            Else
                ' BarDockStyle.None falls through to the top, like Top, and FloatLocation and
                ' FloatSize are never used. In DevExpress None means a floating bar in a window of
                ' its own.
                Dim want = If(_dock = BarDockStyle.Bottom, System.Windows.Forms.DockStyle.Bottom, If(_dock = BarDockStyle.Left, System.Windows.Forms.DockStyle.Left, If(_dock = BarDockStyle.Right, System.Windows.Forms.DockStyle.Right, System.Windows.Forms.DockStyle.Top)))
                host = Manager.DockControls.FirstOrDefault(Function(d) Not TypeOf d Is StandaloneBarDockControl AndAlso d.Dock = want)
                If host Is Nothing Then host = Manager.Form : _strip.Dock = want
            End If
            If host Is Nothing Then Return
            Dim vertical = _dock = BarDockStyle.Left OrElse _dock = BarDockStyle.Right
            If TypeOf host Is BarDockControl Then _strip.Dock = If(vertical, System.Windows.Forms.DockStyle.Left, System.Windows.Forms.DockStyle.Top)
            If vertical AndAlso Not IsMainMenu Then _strip.LayoutStyle = ToolStripLayoutStyle.VerticalStackWithOverflow
            Dim old = TryCast(_strip.Parent, BarDockControl)
            If _strip.Parent IsNot host Then host.Controls.Add(_strip)
            If old IsNot Nothing AndAlso old IsNot host Then old.Arrange()
            TryCast(host, BarDockControl)?.Arrange()
        End Sub
        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing AndAlso _strip IsNot Nothing Then Clear(_strip.Items) : _strip.Dispose() : _strip = Nothing
            MyBase.Dispose(disposing)
        End Sub
    End Class

    ''' The strip along one side of the form that holds the bars docked there; it takes the height (or width) of
    ''' its visible bars.
    <ToolboxItem(False)>
    Public Class BarDockControl
        Inherits Panel
        Public Sub New()
            Me.TabStop = False
        End Sub
        Public Property Manager As BarManager
        Public Overridable Property AutoSizeInLayoutControl As Boolean
        Public ReadOnly Property Appearance As New AppearanceObject
        Friend Sub Arrange()
            _retries = 0 : DoArrange()
        End Sub
        Private Sub DoArrange()
            ' Every strip is docked to the top of this control (set in Place), so each bar takes a
            ' row of its own, and DockCol only orders bars that share a DockRow. For example, A
            ' with DockRow 0 and DockCol 1 and B with DockRow 0 and DockCol 0 end up stacked, B
            ' above A. DevExpress puts them side by side in one row.
            Dim bars = Controls.OfType(Of ToolStrip).Select(Function(s) s.Bar).Where(Function(b) b IsNot Nothing).OrderBy(Function(b) b.DockRow).ThenBy(Function(b) b.DockCol).ToList
            ' The last control in the collection docks first, so the first row is sent to the back last.
            For i As Integer = bars.Count - 1 To 0 Step -1 : bars(i).Strip.SendToBack() : Next
            Dim vertical = Dock = DockStyle.Left OrElse Dock = DockStyle.Right
            Dim total = bars.Where(Function(b) b.Visible).Sum(Function(b) If(vertical, b.Strip.GetPreferredSize(New Size(0, Height)).Width, b.Strip.GetPreferredSize(New Size(Width, 0)).Height))
            If vertical Then
                _wanted = New Size(total, -1) : Width = total
            ElseIf Dock = DockStyle.Top OrElse Dock = DockStyle.Bottom OrElse AutoSize Then
                _wanted = New Size(-1, total) : Height = total
            End If
        End Sub
        Private _wanted As New Size(-1, -1), _retries As Integer
        ''' Under Mono a late size message from the window system can undo the size just set; it is set again (a few times
        ''' at most, in case the container insists).
        Protected Overrides Sub OnSizeChanged(ByVal e As EventArgs)
            MyBase.OnSizeChanged(e)
            If IsHandleCreated AndAlso _retries < 3 AndAlso ((_wanted.Width >= 0 AndAlso Width <> _wanted.Width) OrElse (_wanted.Height >= 0 AndAlso Height <> _wanted.Height)) Then
                _retries += 1 : BeginInvoke(New MethodInvoker(AddressOf DoArrange))
            End If
        End Sub
    End Class

    ''' A dock control placed anywhere on a form or user control; bars with DockStyle Standalone go into it.
    <ToolboxItem(False)>
    Public Class StandaloneBarDockControl
        Inherits BarDockControl
        Private _auto As Boolean
        Public Overrides Property AutoSize As Boolean
            Get
                Return _auto
            End Get
            Set(value As Boolean)
                _auto = value : Arrange()
            End Set
        End Property
    End Class

    Friend Module StripExtensions
        <Runtime.CompilerServices.Extension>
        Friend Function Bar(ByVal s As ToolStrip) As Bar
            Return TryCast(s.Tag, Bar)
        End Function
    End Module

    Public Class Bars
        Inherits Collection(Of Bar)
        Private ReadOnly _manager As BarManager
        Friend Sub New(ByVal manager As BarManager)
            _manager = manager
        End Sub
        Default Public Overloads ReadOnly Property Item(ByVal name As String) As Bar
            Get
                Return Me.FirstOrDefault(Function(b) b.BarName = name)
            End Get
        End Property
        Public Sub AddRange(ByVal bars As Bar())
            For Each b In bars : Add(b) : Next
        End Sub
        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal b As Bar)
            If Contains(b) Then Return
            MyBase.InsertItem(index, b) : b.Manager = _manager : b.Place()
        End Sub
    End Class

    Public Class BarItems
        Inherits Collection(Of BarItem)
        Private ReadOnly _manager As BarManager
        Friend Sub New(ByVal manager As BarManager)
            _manager = manager
        End Sub
        Default Public Overloads ReadOnly Property Item(ByVal name As String) As BarItem
            Get
                Return Me.FirstOrDefault(Function(i) i.Name = name)
            End Get
        End Property
        Public Sub AddRange(ByVal items As BarItem())
            For Each i In items : Add(i) : Next
        End Sub
        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As BarItem)
            If Contains(item) Then Return
            MyBase.InsertItem(index, item)
            If item.Manager IsNot _manager Then item.Manager = _manager
        End Sub
        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            Me(index).RemoveAllLinks() : MyBase.RemoveItem(index)
        End Sub
    End Class

    Public Class BarDockControls
        Inherits Collection(Of BarDockControl)
        Private ReadOnly _manager As BarManager
        Friend Sub New(ByVal manager As BarManager)
            _manager = manager
        End Sub
        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal d As BarDockControl)
            If Contains(d) Then Return
            MyBase.InsertItem(index, d) : d.Manager = _manager : _manager.PlaceAll()
        End Sub
    End Class

    ''' Owns the bars and items of a form. When initialised it places every bar on the form; it raises ItemClick for
    ''' every item clicked, shows DX popup menus and writes/reads the bar layout as XML.
    Public Class BarManager
        Inherits Component
        Implements ISupportInitialize, DevExpress.Utils.Menu.IDXMenuManager
        Private _init As Integer, _form As Control, _main, _status As Bar
        Public Sub New()
            Bars = New Bars(Me) : Items = New BarItems(Me) : DockControls = New BarDockControls(Me)
        End Sub
        Public Sub New(ByVal container As IContainer)
            Me.New() : container?.Add(Me)
        End Sub
        Public ReadOnly Property Bars As Bars
        Public ReadOnly Property Items As BarItems
        Public ReadOnly Property DockControls As BarDockControls
        Public ReadOnly Property RepositoryItems As New DevExpress.XtraEditors.Repository.RepositoryItemCollection
        Public Property DockManager As Object
        Public Property MaxItemId As Integer
        ''' <summary>
        ''' AllowCustomization, AllowMoveBarOnToolbar, AllowQuickCustomization and
        ''' AllowShowToolbarsPopup are only stored: there is no customization dialog, no dragging of
        ''' bars or links, and no right-click list of toolbars. In DevExpress these switches enable
        ''' exactly those features.
        ''' </summary>
        Public Property AllowCustomization As Boolean = True
        Public Property AllowMoveBarOnToolbar As Boolean = True
        Public Property AllowQuickCustomization As Boolean = True
        Public Property AllowShowToolbarsPopup As Boolean = True
        Public Property ShowFullMenus As Boolean
        Public Property ShowCloseButton As Boolean
        Public Property UseAltKeyForMenu As Boolean = True
        Public Property UseF10KeyForMenu As Boolean = True
        Public Property Images As Object
        Public Property ImageStream As Object
        Public Event ItemClick As ItemClickEventHandler
        Friend Sub RaiseItemClick(ByVal item As BarItem, ByVal e As ItemClickEventArgs)
            RaiseEvent ItemClick(item, e)
        End Sub
        Public Property Form As Control
            Get
                Return _form
            End Get
            Set(value As Control)
                _form = value
                If value IsNot Nothing Then AddHandler value.HandleCreated, Sub() PlaceAll()
                PlaceAll()
            End Set
        End Property
        Public Property MainMenu As Bar
            Get
                Return _main
            End Get
            Set(value As Bar)
                _main = value : PlaceAll()
            End Set
        End Property
        Public Property StatusBar As Bar
            Get
                Return _status
            End Get
            Set(value As Bar)
                _status = value : PlaceAll()
            End Set
        End Property
        Friend ReadOnly Property IsReady As Boolean
            Get
                Return _init = 0 AndAlso _form IsNot Nothing
            End Get
        End Property
        Friend Sub PlaceAll()
            If Not IsReady Then Return
            For Each b As Bar In Bars.ToArray : b.Place() : Next
            For Each d In DockControls : d.Arrange() : Next
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _init += 1
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _init = Math.Max(0, _init - 1) : PlaceAll()
        End Sub
        Public Sub BeginUpdate()
            _init += 1
        End Sub
        Public Sub EndUpdate()
            EndInit()
        End Sub
        Public Sub ShowPopupMenu(ByVal menu As DevExpress.Utils.Menu.DXPopupMenu, ByVal control As Control, ByVal pos As Point) Implements DevExpress.Utils.Menu.IDXMenuManager.ShowPopupMenu
            menu.ShowPopup(control, pos)
        End Sub
        ''' Writes each bar's name, visibility and dock position.
        Public Sub SaveLayoutToXml(ByVal xmlFile As String)
            ' The XML is this stub's own small format. It is not the layout format DevExpress
            ' writes, so files saved by the library cannot be read back here, nor the other way
            ' round, and item or link customizations are not saved.
            Dim x As New XElement("BarManager", Bars.Select(Function(b) New XElement("Bar", New XAttribute("Name", If(b.BarName, "")), New XAttribute("Visible", b.Visible),
                New XAttribute("DockStyle", b.DockStyle.ToString), New XAttribute("DockRow", b.DockRow), New XAttribute("DockCol", b.DockCol))))
            x.Save(xmlFile)
        End Sub
        Public Sub RestoreLayoutFromXml(ByVal xmlFile As String)
            For Each e In XElement.Load(xmlFile).Elements("Bar")
                Dim b = Bars(CStr(e.@Name))
                If b Is Nothing Then Continue For
                b.DockRow = CInt(e.@DockRow) : b.DockCol = CInt(e.@DockCol)
                b.DockStyle = CType([Enum].Parse(GetType(BarDockStyle), e.@DockStyle), BarDockStyle)
                b.Visible = CBool(e.@Visible)
            Next
        End Sub
        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then
                For Each b As Bar In Bars.ToArray : b.Dispose() : Next
            End If
            MyBase.Dispose(disposing)
        End Sub
    End Class

    ''' A context menu of bar item links, shown as a ContextMenuStrip.
    Public Class PopupMenu
        Inherits Component
        Implements ISupportInitialize, DevExpress.XtraEditors.IDXDropDownControl
        Private _menu As ContextMenuStrip
        Public Sub New()
            LinksPersistInfo = New LinksInfo(ItemLinks)
        End Sub
        Public Sub New(ByVal container As IContainer)
            Me.New() : container?.Add(Me)
        End Sub
        Public Sub New(ByVal manager As BarManager)
            Me.New() : Me.Manager = manager
        End Sub
        Public Property Manager As BarManager
        Public Property Name As String
        Public Property MinWidth As Integer
        Public Property MenuDrawMode As MenuDrawMode
        Public ReadOnly Property ItemLinks As New BarItemLinkCollection
        Public ReadOnly Property LinksPersistInfo As LinksInfo
        Public Event Popup As EventHandler
        Public Event BeforePopup As CancelEventHandler
        Public Event CloseUp As EventHandler
        Friend Sub RaisePopup()
            RaiseEvent Popup(Me, EventArgs.Empty)
        End Sub
        Public Function AddItem(ByVal item As BarItem) As BarItemLink
            Return ItemLinks.Add(item)
        End Function
        Public Sub ClearLinks()
            ItemLinks.Clear()
        End Sub
        Public ReadOnly Property Visible As Boolean Implements DevExpress.XtraEditors.IDXDropDownControl.Visible
            Get
                Return _menu IsNot Nothing AndAlso _menu.Visible
            End Get
        End Property
        Private Sub ShowAt(ByVal manager As DevExpress.Utils.Menu.IDXMenuManager, ByVal control As Control, ByVal pos As Point) Implements DevExpress.XtraEditors.IDXDropDownControl.Show
            ShowPopup(control.PointToScreen(pos))
        End Sub
        Private Sub HideDrop() Implements DevExpress.XtraEditors.IDXDropDownControl.Hide
            HidePopup()
        End Sub
        ''' Shows the menu at a point in screen coordinates.
        Public Sub ShowPopup(ByVal p As Point)
            Dim c As New CancelEventArgs
            RaiseEvent BeforePopup(Me, c)
            If c.Cancel Then Return
            If _menu Is Nothing Then
                _menu = New ContextMenuStrip With {.ShowItemToolTips = True}
                AddHandler _menu.Closed, Sub() RaiseEvent CloseUp(Me, EventArgs.Empty)
            End If
            RaiseEvent Popup(Me, EventArgs.Empty)
            Clear(_menu.Items)
            ' Only LargeImagesText turns on large images. LargeImagesTextDescription is drawn like
            ' Default, without the item descriptions DevExpress adds under the captions in that
            ' mode.
            Fill(_menu.Items, ItemLinks, StripKind.Menu, MenuDrawMode = MenuDrawMode.LargeImagesText)
            If MinWidth > 0 Then _menu.MinimumSize = New Size(MinWidth, 0)
            _menu.Show(p)
        End Sub
        Public Sub ShowPopup(ByVal manager As BarManager, ByVal p As Point)
            If manager IsNot Nothing Then Me.Manager = manager
            ShowPopup(p)
        End Sub
        Public Sub HidePopup()
            _menu?.Close()
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing AndAlso _menu IsNot Nothing Then Clear(_menu.Items) : _menu.Dispose() : _menu = Nothing
            MyBase.Dispose(disposing)
        End Sub
    End Class

    ''' A panel of controls that stays hidden on its form and is shown in a drop-down by ShowPopup.
    <ToolboxItem(False)>
    Public Class PopupControlContainer
        Inherits DevExpress.XtraEditors.PanelControl
        Implements DevExpress.XtraEditors.IDXDropDownControl
        Private _drop As ToolStripDropDown
        Public Sub New()
        End Sub
        Public Sub New(ByVal container As IContainer)
            Me.New() : container?.Add(Me)
        End Sub
        Public Property Manager As BarManager
        ''' <summary>
        ''' ShowSizeGrip and ShowCloseButton are only stored: the drop-down has no size grip and no
        ''' close button. DevExpress adds both to the popup window when these are set.
        ''' </summary>
        Public Property ShowSizeGrip As Boolean
        Public Property ShowCloseButton As Boolean
        Public Property FormMinimumSize As Size
        Public Property CloseOnOuterMouseClick As Boolean = True
        Public Event Popup As EventHandler
        Public Event CloseUp As EventHandler
        Public Sub ShowPopup(ByVal p As Point)
            If _drop Is Nothing Then
                _drop = New ToolStripDropDown With {.Padding = Padding.Empty, .AutoClose = CloseOnOuterMouseClick}
                _drop.Items.Add(New ToolStripControlHost(Me) With {.Margin = Padding.Empty, .Padding = Padding.Empty, .AutoSize = False})
                AddHandler _drop.Closed, Sub() RaiseEvent CloseUp(Me, EventArgs.Empty)
            End If
            Dim sz = New Size(Math.Max(Width, FormMinimumSize.Width), Math.Max(Height, FormMinimumSize.Height))
            _drop.Items(0).Size = sz : Me.Size = sz
            Me.Visible = True
            RaiseEvent Popup(Me, EventArgs.Empty)
            _drop.Show(p)
        End Sub
        Public Sub ShowPopup(ByVal manager As BarManager, ByVal p As Point)
            If manager IsNot Nothing Then Me.Manager = manager
            ShowPopup(p)
        End Sub
        Public Sub HidePopup()
            _drop?.Close()
        End Sub
        Private Sub ShowAt(ByVal manager As DevExpress.Utils.Menu.IDXMenuManager, ByVal control As Control, ByVal pos As Point) Implements DevExpress.XtraEditors.IDXDropDownControl.Show
            ShowPopup(control.PointToScreen(pos))
        End Sub
        Private Sub HideDrop() Implements DevExpress.XtraEditors.IDXDropDownControl.Hide
            HidePopup()
        End Sub
        Private ReadOnly Property DropVisible As Boolean Implements DevExpress.XtraEditors.IDXDropDownControl.Visible
            Get
                Return _drop IsNot Nothing AndAlso _drop.Visible
            End Get
        End Property
        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            Dim d = _drop : _drop = Nothing
            If disposing Then d?.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class
End Namespace
