' Small stand-in for the DevExpress.XtraBars.Navigation namespace, written from the callers in this repository.
' TabPane is a Windows Forms TabControl and its navigation pages are tab pages.
Imports System.ComponentModel
Imports System.Collections.ObjectModel

Namespace DevExpress.XtraBars.Navigation
    <ToolboxItem(False)>
    Public Class NavigationPageBase
        Inherits TabPage
        Public Sub New()
            UseVisualStyleBackColor = True
        End Sub
        Public Property Caption As String
            Get
                Return Text
            End Get
            Set(value As String)
                Text = value
            End Set
        End Property
        ''' <summary>
        ''' Stored only: the tab header shows Caption but no picture, whereas a DevExpress TabPane
        ''' draws the page's image in its header button.
        ''' </summary>
        Public Property Image As Image
    End Class
    <ToolboxItem(False)>
    Public Class TabNavigationPage
        Inherits NavigationPageBase
    End Class

    Public Class NavigationPageCollection
        Inherits Collection(Of NavigationPageBase)
        Private ReadOnly _owner As TabPane
        Friend Sub New(ByVal owner As TabPane)
            _owner = owner
        End Sub
        Public Sub AddRange(ByVal pages As NavigationPageBase())
            For Each p In pages : Add(p) : Next
        End Sub
        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal p As NavigationPageBase)
            If Contains(p) Then Return
            MyBase.InsertItem(index, p)
            If Not _owner.TabPages.Contains(p) Then _owner.TabPages.Insert(Math.Min(index, _owner.TabPages.Count), p)
        End Sub
        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            _owner.TabPages.Remove(Me(index)) : MyBase.RemoveItem(index)
        End Sub
    End Class

    <ToolboxItem(False)>
    Public Class TabPane
        Inherits TabControl
        Public Sub New()
            Pages = New NavigationPageCollection(Me)
        End Sub
        Public ReadOnly Property Pages As NavigationPageCollection
        Public Property RegularSize As Size
        Public Property SelectedPage As NavigationPageBase
            Get
                Return TryCast(SelectedTab, NavigationPageBase)
            End Get
            Set(value As NavigationPageBase)
                If value IsNot Nothing AndAlso TabPages.Contains(value) Then SelectedTab = value
            End Set
        End Property
        Public Property SelectedPageIndex As Integer
            Get
                Return SelectedIndex
            End Get
            Set(value As Integer)
                If value >= 0 AndAlso value < TabCount Then SelectedIndex = value
            End Set
        End Property
        Protected Overrides Sub OnControlAdded(ByVal e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            Dim p = TryCast(e.Control, NavigationPageBase)
            If p IsNot Nothing AndAlso Not Pages.Contains(p) Then Pages.Add(p)
        End Sub
    End Class
End Namespace
