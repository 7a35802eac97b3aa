' Small stand-in for the DevExpress.XtraBars.Docking namespace, written from the callers in this repository.
' A DockPanel is a Windows Forms panel docked to a side of its form with a caption bar and a close button; a
' panel that holds other dock panels shares its room among them. The DockManager writes and reads the panels'
' visibility, dock side and size as XML.
Imports System.ComponentModel
Imports System.Collections.ObjectModel

Namespace DevExpress.XtraBars.Docking
    Public Enum DockingStyle
        Float = 0 : Top = 1 : Bottom = 2 : Left = 3 : Right = 4 : Fill = 5
    End Enum
    Public Enum DockVisibility
        Visible = 0 : Hidden = 1 : AutoHide = 2
    End Enum

    Public Class DockPanelCancelEventArgs
        Inherits EventArgs
        Public Sub New(ByVal panel As DockPanel)
            Me.Panel = panel
        End Sub
        Public ReadOnly Property Panel As DockPanel
        Public Property Cancel As Boolean
    End Class
    Public Delegate Sub DockPanelCancelEventHandler(ByVal sender As Object, ByVal e As DockPanelCancelEventArgs)

    Public Class DockPanelOptions
        Friend Owner As DockPanel
        Private _close As Boolean = True
        Public Property ShowCloseButton As Boolean
            Get
                Return _close
            End Get
            Set(value As Boolean)
                _close = value : Owner?.UpdateHeader()
            End Set
        End Property
        Public Property ShowMaximizeButton As Boolean = True
    End Class

    ''' The room of a dock panel for its controls.
    <ToolboxItem(False)>
    Public Class ControlContainer
        Inherits Panel
        Public Sub New()
            Dock = DockStyle.Fill
        End Sub
    End Class

    <ToolboxItem(False)>
    Public Class DockPanel
        Inherits Panel
        Private ReadOnly _header As New Panel With {.Dock = DockStyle.Top, .Height = 22}
        Private ReadOnly _caption As New Label With {.Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleLeft, .AutoEllipsis = True}
        Private ReadOnly _close As New Button With {.Dock = DockStyle.Right, .Width = 22, .Text = "×", .FlatStyle = FlatStyle.Flat, .TabStop = False}
        Private _dock As DockingStyle = DockingStyle.Float, _vis As DockVisibility
        Public Sub New()
            _close.FlatAppearance.BorderSize = 0
            _header.BackColor = SystemColors.ActiveCaption : _caption.ForeColor = SystemColors.ActiveCaptionText
            _header.Controls.Add(_caption) : _header.Controls.Add(_close)
            Controls.Add(_header)
            Options.Owner = Me
            AddHandler _close.Click, Sub() Close()
        End Sub
        Public Property ID As Guid
        Public Property OriginalSize As Size
        Public Property FloatVertical As Boolean
        Public Property FloatLocation As Point
        Public Property FloatSize As Size
        Public ReadOnly Property Options As New DockPanelOptions
        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject
        Public Event ClosingPanel As DockPanelCancelEventHandler
        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                MyBase.Text = value : _caption.Text = value
            End Set
        End Property
        Public Shadows Property Dock As DockingStyle
            Get
                Return _dock
            End Get
            Set(value As DockingStyle)
                _dock = value : ApplyDock()
            End Set
        End Property
        Public Property Visibility As DockVisibility
            Get
                Return _vis
            End Get
            Set(value As DockVisibility)
                If _vis = value Then Return
                _vis = value
                ' AutoHide counts as shown here, so the panel stays docked at full size.
                ' DevExpress instead collapses an auto-hidden panel to a tab at the form's edge
                ' and slides it out when the mouse rests on that tab.
                MyBase.Visible = value <> DockVisibility.Hidden
                ParentPanel?.ChildrenChanged()
            End Set
        End Property
        Public Shadows Property Visible As Boolean
            Get
                Return _vis <> DockVisibility.Hidden
            End Get
            Set(value As Boolean)
                Visibility = If(value, DockVisibility.Visible, DockVisibility.Hidden)
            End Set
        End Property
        Public ReadOnly Property ParentPanel As DockPanel
            Get
                Return TryCast(Parent, DockPanel)
            End Get
        End Property
        Public ReadOnly Property ControlContainer As ControlContainer
            Get
                Return Controls.OfType(Of ControlContainer).FirstOrDefault
            End Get
        End Property
        Private ReadOnly Property ChildPanels As List(Of DockPanel)
            Get
                Return Controls.OfType(Of DockPanel).ToList
            End Get
        End Property
        Public ReadOnly Property Count As Integer
            Get
                Return ChildPanels.Count
            End Get
        End Property
        Default Public ReadOnly Property Item(ByVal index As Integer) As DockPanel
            Get
                Return ChildPanels(index)
            End Get
        End Property
        Public Shadows Sub Show()
            Visibility = DockVisibility.Visible
        End Sub
        Public Shadows Sub Hide()
            Visibility = DockVisibility.Hidden
        End Sub
        ''' Closing as the caption's close button does: ClosingPanel may cancel it.
        Public Sub Close()
            Dim e As New DockPanelCancelEventArgs(Me)
            RaiseEvent ClosingPanel(Me, e)
            If e.Cancel Then Return
            Hide()
        End Sub
        Private Sub ApplyDock()
            If ParentPanel IsNot Nothing Then MyBase.Dock = DockStyle.None : Return
            ' DockingStyle.Float leaves the panel undocked where it stands (DockStyle.None), and
            ' FloatLocation and FloatSize are only stored. DevExpress moves a floating panel into
            ' a float window of its own.
            MyBase.Dock = If(_dock = DockingStyle.Top, DockStyle.Top, If(_dock = DockingStyle.Bottom, DockStyle.Bottom, If(_dock = DockingStyle.Left, DockStyle.Left,
                          If(_dock = DockingStyle.Right, DockStyle.Right, If(_dock = DockingStyle.Fill, DockStyle.Fill, DockStyle.None)))))
        End Sub
        Friend Sub UpdateHeader()
            _header.Visible = ChildPanels.Count = 0
            _close.Visible = Options.ShowCloseButton
        End Sub
        Friend Sub ChildrenChanged()
            Dim kids = ChildPanels
            If kids.Count > 0 Then MyBase.Visible = _vis <> DockVisibility.Hidden AndAlso kids.Any(Function(k) k.Visible)
            PerformLayout()
        End Sub
        Protected Overrides Sub OnControlAdded(ByVal e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            If TypeOf e.Control Is DockPanel Then DirectCast(e.Control, DockPanel).ApplyDock() : ChildrenChanged()
            ' The caption docks first, so it goes to the end of the collection.
            If e.Control IsNot _header Then _header.SendToBack()
            UpdateHeader()
        End Sub
        Protected Overrides Sub OnParentChanged(ByVal e As EventArgs)
            MyBase.OnParentChanged(e) : ApplyDock()
        End Sub
        ''' Child panels share the room side by side (top to bottom unless docked at the top or bottom), in
        ''' proportion to their original sizes.
        Protected Overrides Sub OnLayout(ByVal e As LayoutEventArgs)
            MyBase.OnLayout(e)
            Dim kids = ChildPanels.Where(Function(k) k.Visible).OrderBy(Function(k) Controls.GetChildIndex(k)).ToList
            If kids.Count = 0 Then Return
            Dim across = _dock = DockingStyle.Top OrElse _dock = DockingStyle.Bottom
            Dim r = ClientRectangle
            Dim total = Math.Max(1, kids.Sum(Function(k) If(across, Math.Max(1, k.OriginalSize.Width), Math.Max(1, k.OriginalSize.Height))))
            Dim pos = 0
            For i As Integer = 0 To kids.Count - 1
                Dim share = If(across, Math.Max(1, kids(i).OriginalSize.Width), Math.Max(1, kids(i).OriginalSize.Height))
                Dim len = If(i = kids.Count - 1, If(across, r.Width, r.Height) - pos, CInt(If(across, r.Width, r.Height) * share / total))
                kids(i).Bounds = If(across, New Rectangle(r.Left + pos, r.Top, len, r.Height), New Rectangle(r.Left, r.Top + pos, r.Width, len))
                pos += len
            Next
        End Sub
    End Class

    Public Class DockPanelCollection
        Inherits Collection(Of DockPanel)
        Public Sub AddRange(ByVal panels As DockPanel())
            For Each p In panels : Add(p) : Next
        End Sub
    End Class

    Public Class TopZIndexControlCollection
        Inherits Collection(Of String)
        Public Sub AddRange(ByVal names As String())
            For Each n In names : Add(n) : Next
        End Sub
    End Class

    ''' Knows the dock panels of a form and saves or restores their layout.
    Public Class DockManager
        Inherits Component
        Implements ISupportInitialize
        Public Sub New()
        End Sub
        Public Sub New(ByVal container As IContainer)
            container?.Add(Me)
        End Sub
        Public Property Form As Control
        Public Property MenuManager As Object
        Public ReadOnly Property RootPanels As New DockPanelCollection
        Public ReadOnly Property TopZIndexControls As New TopZIndexControlCollection
        Public Event ClosingPanel As DockPanelCancelEventHandler
        ''' Every dock panel on the form, the root panels first.
        Public ReadOnly Property Panels As List(Of DockPanel)
            Get
                Dim all As New List(Of DockPanel)
                Dim walk As Action(Of Control) = Sub(c)
                                                     For Each k As Control In c.Controls
                                                         If TypeOf k Is DockPanel AndAlso Not all.Contains(k) Then all.Add(DirectCast(k, DockPanel))
                                                         walk(k)
                                                     Next
                                                 End Sub
                all.AddRange(RootPanels)
                For Each p In RootPanels.ToArray : walk(p) : Next
                If Form IsNot Nothing Then walk(Form)
                Return all
            End Get
        End Property
        Public Sub RemovePanel(ByVal panel As DockPanel)
            RootPanels.Remove(panel)
            panel.Parent?.Controls.Remove(panel)
            panel.Dispose()
        End Sub
        Public Sub SaveToXml(ByVal path As String)
            ' The XML is this stub's own small format (ID, name, visibility, dock side, size). It
            ' is not the layout format DevExpress writes, so a layout file saved by the library
            ' cannot be read back here, nor the other way round.
            Dim x As New XElement("DockManager", Panels.Select(Function(p) New XElement("Panel", New XAttribute("ID", p.ID), New XAttribute("Name", If(p.Name, "")),
                New XAttribute("Visibility", p.Visibility.ToString), New XAttribute("Dock", p.Dock.ToString), New XAttribute("Width", p.Width), New XAttribute("Height", p.Height))))
            x.Save(path)
        End Sub
        Public Sub RestoreFromXml(ByVal path As String)
            Dim panels = Me.Panels
            For Each e In XElement.Load(path).Elements("Panel")
                Dim p = panels.FirstOrDefault(Function(k) k.ID.ToString = e.@ID)
                If p Is Nothing Then p = panels.FirstOrDefault(Function(k) k.Name = e.@Name AndAlso k.Name <> "")
                If p Is Nothing Then Continue For
                p.Dock = CType([Enum].Parse(GetType(DockingStyle), e.@Dock), DockingStyle)
                If p.ParentPanel Is Nothing Then p.Size = New Size(CInt(e.@Width), CInt(e.@Height))
                p.Visibility = CType([Enum].Parse(GetType(DockVisibility), e.@Visibility), DockVisibility)
            Next
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            For Each p In Panels
                ' Only panels that exist when EndInit runs are hooked. A panel made later raises
                ' only its own ClosingPanel, not the manager's. DevExpress raises
                ' DockManager.ClosingPanel for every panel the manager owns.
                AddHandler p.ClosingPanel, Sub(s, e) RaiseEvent ClosingPanel(s, e)
            Next
        End Sub
    End Class
End Namespace
