' Small stand-in for the DevExpress.Utils.Menu namespace, written from the callers in this repository.
' A DXPopupMenu is shown as a Windows Forms ContextMenuStrip built from its items.
Namespace DevExpress.Utils.Menu
    Public Interface IDXMenuManager
        Sub ShowPopupMenu(ByVal menu As DXPopupMenu, ByVal control As Control, ByVal pos As Point)
    End Interface

    Public Class DXMenuItem
        Public Sub New()
        End Sub
        Public Sub New(ByVal caption As String)
            Me.Caption = caption
        End Sub
        Public Sub New(ByVal caption As String, ByVal click As EventHandler)
            Me.Caption = caption
            If click IsNot Nothing Then AddHandler Me.Click, click
        End Sub
        Public Sub New(ByVal caption As String, ByVal click As EventHandler, ByVal image As Image)
            Me.New(caption, click) : Me.Image = image
        End Sub
        Public Property Caption As String
        Public Property Image As Image
        Public Property ImageOptions As New DXMenuItemImageOptions
        Public Property Enabled As Boolean = True
        Public Property Visible As Boolean = True
        Public Property BeginGroup As Boolean
        Public Property Tag As Object
        Public Property Shortcut As Shortcut
        Public Property Collection As DXMenuItemCollection
        Public Event Click As EventHandler
        Public Sub GenerateClickEvent()
            OnClick()
        End Sub
        Protected Overridable Sub OnClick()
            RaiseEvent Click(Me, EventArgs.Empty)
        End Sub
        Friend Overridable Function CreateStripItem() As ToolStripItem
            ' SvgImage and Shortcut are not carried to the strip item, so no vector image or
            ' shortcut text shows here, unlike DevExpress menu items, which draw both.
            Dim t As New ToolStripMenuItem(Caption, If(Image, ImageOptions.Image)) With {.Enabled = Enabled, .Visible = Visible, .Tag = Me}
            AddHandler t.Click, Sub() OnClick()
            Return t
        End Function
    End Class
    Public Class DXMenuItemImageOptions
        Public Property Image As Image
        Public Property SvgImage As Object
    End Class

    Public Class DXMenuCheckItem
        Inherits DXMenuItem
        Private _checked As Boolean
        Public Sub New()
        End Sub
        Public Sub New(ByVal caption As String)
            MyBase.New(caption)
        End Sub
        Public Sub New(ByVal caption As String, ByVal check As Boolean)
            MyBase.New(caption) : _checked = check
        End Sub
        Public Sub New(ByVal caption As String, ByVal check As Boolean, ByVal image As Image, ByVal checkedChanged As EventHandler)
            MyBase.New(caption, Nothing, image) : _checked = check
            If checkedChanged IsNot Nothing Then AddHandler Me.CheckedChanged, checkedChanged
        End Sub
        Public Event CheckedChanged As EventHandler
        Public Property Checked As Boolean
            Get
                Return _checked
            End Get
            Set(value As Boolean)
                If _checked = value Then Return
                _checked = value : RaiseEvent CheckedChanged(Me, EventArgs.Empty)
            End Set
        End Property
        Protected Overrides Sub OnClick()
            Checked = Not Checked
            MyBase.OnClick()
        End Sub
        Friend Overrides Function CreateStripItem() As ToolStripItem
            Dim t = DirectCast(MyBase.CreateStripItem(), ToolStripMenuItem)
            t.Checked = Checked
            Return t
        End Function
    End Class

    Public Class DXMenuItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of DXMenuItem)
        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As DXMenuItem)
            MyBase.InsertItem(index, item) : item.Collection = Me
        End Sub
        Public Function FindItem(ByVal caption As String) As DXMenuItem
            Return Me.FirstOrDefault(Function(i) i.Caption = caption)
        End Function
    End Class

    Public Class DXSubMenuItem
        Inherits DXMenuItem
        Public Sub New()
        End Sub
        Public Sub New(ByVal caption As String)
            MyBase.New(caption)
        End Sub
        Public ReadOnly Property Items As New DXMenuItemCollection
        Public Event BeforePopup As EventHandler
        Friend Sub RaiseBeforePopup()
            RaiseEvent BeforePopup(Me, EventArgs.Empty)
        End Sub
        ''' <summary>
        ''' A submenu here never raises BeforePopup when it opens and takes only Image, not
        ''' ImageOptions.Image, whereas a DevExpress submenu raises BeforePopup each time it is
        ''' about to open.
        ''' </summary>
        Friend Overrides Function CreateStripItem() As ToolStripItem
            Dim t As New ToolStripMenuItem(Caption, Image) With {.Enabled = Enabled, .Visible = Visible, .Tag = Me}
            DXPopupMenu.Fill(t.DropDownItems, Items)
            Return t
        End Function
    End Class

    Public Enum MenuViewType
        Menu = 0
        Toolbar = 1
        RibbonMiniToolbar = 2
    End Enum

    Public Class DXPopupMenu
        Inherits DXSubMenuItem
        Public Sub New()
        End Sub
        Public Sub New(ByVal closeUp As EventHandler)
            If closeUp IsNot Nothing Then AddHandler Me.CloseUp, closeUp
        End Sub
        ''' <summary>
        ''' The value is stored but not read, so the menu always shows as a plain context menu,
        ''' whereas in DevExpress Toolbar and RibbonMiniToolbar change how the menu is shown.
        ''' </summary>
        Public Property MenuViewType As MenuViewType
        Public Event CloseUp As EventHandler
        Friend Shared Sub Fill(ByVal target As ToolStripItemCollection, ByVal items As DXMenuItemCollection)
            For Each i As DXMenuItem In items
                If i.BeginGroup AndAlso target.Count > 0 Then target.Add(New ToolStripSeparator)
                target.Add(i.CreateStripItem())
            Next
        End Sub
        Public Function CreateContextMenu() As ContextMenuStrip
            RaiseBeforePopup()
            Dim m As New ContextMenuStrip
            Fill(m.Items, Items)
            AddHandler m.Closed, Sub() RaiseEvent CloseUp(Me, EventArgs.Empty)
            Return m
        End Function
        Public Sub ShowPopup(ByVal control As Control, ByVal pos As Point)
            CreateContextMenu().Show(control, pos)
        End Sub
    End Class

    ''' Shows a DXPopupMenu through a menu manager or, without one, as a context menu.
    Public Class MenuManagerHelper
        Public Shared ReadOnly Property Standard As IDXMenuManager = New StandardMenuManager
        Public Shared Function GetMenuManager(ByVal lookAndFeel As Object) As IDXMenuManager
            Return Standard
        End Function
        Private Class StandardMenuManager
            Implements IDXMenuManager
            Public Sub ShowPopupMenu(ByVal menu As DXPopupMenu, ByVal control As Control, ByVal pos As Point) Implements IDXMenuManager.ShowPopupMenu
                menu.ShowPopup(control, pos)
            End Sub
        End Class
    End Class
End Namespace
