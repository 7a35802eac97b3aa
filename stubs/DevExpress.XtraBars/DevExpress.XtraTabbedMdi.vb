' Small stand-in for the DevExpress.XtraTabbedMdi namespace, written from the callers in this repository.
' XtraTabbedMdiManager shows the MDI children of its form maximized, one tab each in a tab strip above the MDI area;
' a tab click activates its child, the close button closes the active one, and pages come and go with the children.
Imports System.ComponentModel
Imports System.Collections.ObjectModel
Imports DevExpress.Utils

Namespace DevExpress.XtraTabbedMdi
    Public Class XtraMdiTabPage
        Friend ReadOnly Tab As TabPage
        Friend Sub New(ByVal child As Form)
            MdiChild = child
            Tab = New TabPage(child.Text) With {.Tag = Me}
        End Sub
        Public ReadOnly Property MdiChild As Form
        Public Property Text As String
            Get
                Return Tab.Text
            End Get
            Set(value As String)
                Tab.Text = value
            End Set
        End Property
    End Class

    Public Class XtraMdiTabPageCollection
        Inherits Collection(Of XtraMdiTabPage)
        Default Public Overloads ReadOnly Property Item(ByVal child As Form) As XtraMdiTabPage
            Get
                Return Me.FirstOrDefault(Function(p) p.MdiChild Is child)
            End Get
        End Property
    End Class

    Public Class MdiTabPageEventArgs
        Inherits EventArgs
        Public Sub New(ByVal page As XtraMdiTabPage)
            Me.Page = page
        End Sub
        Public ReadOnly Property Page As XtraMdiTabPage
    End Class
    Public Delegate Sub MdiTabPageEventHandler(ByVal sender As Object, ByVal e As MdiTabPageEventArgs)

    Public Class XtraTabbedMdiManager
        Inherits Component
        Implements ISupportInitialize
        Private _parent As Form, _client As MdiClient, _init As Integer
        Private ReadOnly _bar As New Panel With {.Dock = DockStyle.Top, .Height = 26, .Visible = False}
        Private ReadOnly _tabs As New TabControl With {.Dock = DockStyle.Fill}
        Private ReadOnly _close As New Button With {.Dock = DockStyle.Right, .Width = 24, .Text = "×", .FlatStyle = FlatStyle.Flat, .TabStop = False}
        Private _selecting As Boolean
        Public Sub New()
            _close.FlatAppearance.BorderSize = 0
            _bar.Controls.Add(_tabs) : _bar.Controls.Add(_close)
            AddHandler _tabs.SelectedIndexChanged, Sub() If Not _selecting Then SelectedPage = TryCast(_tabs.SelectedTab?.Tag, XtraMdiTabPage)
            AddHandler _close.Click, Sub() SelectedPage?.MdiChild.Close()
            AddHandler _tabs.MouseUp, Sub(s, e)
                                          If e.Button <> MouseButtons.Middle Then Return
                                          For i As Integer = 0 To _tabs.TabCount - 1
                                              If _tabs.GetTabRect(i).Contains(e.Location) Then DirectCast(_tabs.TabPages(i).Tag, XtraMdiTabPage).MdiChild.Close() : Return
                                          Next
                                      End Sub
        End Sub
        Public Sub New(ByVal container As IContainer)
            Me.New() : container?.Add(Me)
        End Sub
        Public ReadOnly Property Pages As New XtraMdiTabPageCollection
        ''' <summary>
        ''' BorderStyle is only stored and changes nothing in this stub, whereas DevExpress draws
        ''' the tab area's border by it.
        ''' </summary>
        Public Property BorderStyle As DevExpress.XtraEditors.Controls.BorderStyles
        ''' <summary>
        ''' This setting is ignored: one close button at the right end of the strip always closes
        ''' the selected child, whereas DevExpress places close buttons on the page headers
        ''' according to this mode.
        ''' </summary>
        Public Property ClosePageButtonShowMode As DevExpress.XtraTab.ClosePageButtonShowMode
        ''' <summary>
        ''' FloatOnDoubleClick and FloatOnDrag are only stored, so a page never leaves the tab strip
        ''' here, while in DevExpress they let a double-click or a drag float the page out into its
        ''' own window.
        ''' </summary>
        Public Property FloatOnDoubleClick As DefaultBoolean
        Public Property FloatOnDrag As DefaultBoolean
        ''' <summary>
        ''' Tabs here never carry an image, whereas DevExpress shows each child form's icon on its
        ''' tab when this is set.
        ''' </summary>
        Public Property UseFormIconAsPageImage As DefaultBoolean
        Public Event PageAdded As MdiTabPageEventHandler
        Public Event PageRemoved As MdiTabPageEventHandler
        Public Event SelectedPageChanged As EventHandler
        Public Property MdiParent As Form
            Get
                Return _parent
            End Get
            Set(value As Form)
                If _parent Is value Then Return
                If _parent IsNot Nothing Then RemoveHandler _parent.MdiChildActivate, AddressOf ChildActivated : _parent.Controls.Remove(_bar)
                _parent = value
                If value IsNot Nothing Then
                    AddHandler value.MdiChildActivate, AddressOf ChildActivated
                    AddHandler value.HandleCreated, Sub() Attach()
                End If
                Attach()
            End Set
        End Property
        Public Property SelectedPage As XtraMdiTabPage
            Get
                Return TryCast(_tabs.SelectedTab?.Tag, XtraMdiTabPage)
            End Get
            Set(value As XtraMdiTabPage)
                If value Is Nothing OrElse Not Pages.Contains(value) Then Return
                If _tabs.SelectedTab IsNot value.Tab Then
                    _selecting = True : _tabs.SelectedTab = value.Tab : _selecting = False
                End If
                value.MdiChild.BringToFront()
                If _parent?.ActiveMdiChild IsNot value.MdiChild Then value.MdiChild.Activate()
                RaiseEvent SelectedPageChanged(Me, EventArgs.Empty)
            End Set
        End Property
        ''' Finds the form's MDI area (making the form an MDI container if it is not one yet) and puts the tab
        ''' strip just outside it.
        Private Sub Attach()
            If _parent Is Nothing OrElse _init > 0 Then Return
            If Not _parent.IsMdiContainer Then _parent.IsMdiContainer = True
            Dim client = _parent.Controls.OfType(Of MdiClient).FirstOrDefault
            If client Is Nothing Then Return
            If client IsNot _client Then
                If _client IsNot Nothing Then RemoveHandler _client.ControlAdded, AddressOf ChildAdded : RemoveHandler _client.ControlRemoved, AddressOf ChildRemoved
                _client = client
                AddHandler client.ControlAdded, AddressOf ChildAdded
                AddHandler client.ControlRemoved, AddressOf ChildRemoved
                For Each f In client.Controls.OfType(Of Form) : AddPage(f) : Next
            End If
            If _bar.Parent IsNot _parent Then _parent.Controls.Add(_bar)
            ' The strip docks last of the form's docked controls, so it sits between the bars and the children.
            _bar.BringToFront()
        End Sub
        Private Sub ChildAdded(ByVal sender As Object, ByVal e As ControlEventArgs)
            Dim f = TryCast(e.Control, Form)
            If f IsNot Nothing Then AddPage(f)
        End Sub
        Private Sub ChildRemoved(ByVal sender As Object, ByVal e As ControlEventArgs)
            Dim p = Pages(TryCast(e.Control, Form))
            If p Is Nothing Then Return
            Pages.Remove(p) : _tabs.TabPages.Remove(p.Tab) : p.Tab.Dispose()
            _bar.Visible = Pages.Count > 0
            RaiseEvent PageRemoved(Me, New MdiTabPageEventArgs(p))
        End Sub
        Private Sub AddPage(ByVal f As Form)
            If Pages(f) IsNot Nothing Then Return
            Dim p As New XtraMdiTabPage(f)
            Pages.Add(p)
            f.FormBorderStyle = FormBorderStyle.None
            f.Dock = DockStyle.Fill
            AddHandler f.TextChanged, Sub() p.Text = f.Text
            _selecting = True : _tabs.TabPages.Add(p.Tab) : _tabs.SelectedTab = p.Tab : _selecting = False
            _bar.Visible = True
            RaiseEvent PageAdded(Me, New MdiTabPageEventArgs(p))
        End Sub
        Private Sub ChildActivated(ByVal sender As Object, ByVal e As EventArgs)
            Dim p = If(_parent.ActiveMdiChild Is Nothing, Nothing, Pages(_parent.ActiveMdiChild))
            If p IsNot Nothing Then p.MdiChild.BringToFront()
            If p IsNot Nothing AndAlso _tabs.SelectedTab IsNot p.Tab Then
                _selecting = True : _tabs.SelectedTab = p.Tab : _selecting = False
                RaiseEvent SelectedPageChanged(Me, EventArgs.Empty)
            End If
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _init += 1
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _init = Math.Max(0, _init - 1) : Attach()
        End Sub
    End Class
End Namespace
