' Small stand-in for the DevExpress.XtraBars.Docking2010 namespaces, written from the callers in this repository.
' A DocumentManager shows the MDI children of its form as tabs (through an XtraTabbedMdiManager); its view lists
' them as documents.
Imports System.ComponentModel

Namespace DevExpress.XtraBars.Docking2010
    Public Class DocumentManager
        Inherits Component
        Implements ISupportInitialize
        Friend ReadOnly Tabs As New DevExpress.XtraTabbedMdi.XtraTabbedMdiManager
        Public Sub New()
            View = New Views.BaseView(Me)
            AddHandler Tabs.SelectedPageChanged, Sub()
                                                     Dim p = Tabs.SelectedPage
                                                     If p IsNot Nothing Then View.RaiseActivated(New Views.BaseDocument(p.MdiChild))
                                                 End Sub
        End Sub
        Public Sub New(ByVal container As IContainer)
            Me.New() : container?.Add(Me)
        End Sub
        Public Property View As Views.BaseView
        Public Property MenuManager As Object
        Public Property MdiParent As Form
            Get
                Return Tabs.MdiParent
            End Get
            Set(value As Form)
                Tabs.MdiParent = value
            End Set
        End Property
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            Tabs.BeginInit()
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Tabs.EndInit()
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraBars.Docking2010.Views
    Public Class BaseDocument
        Friend Sub New(ByVal form As Form)
            Me.Form = form
        End Sub
        Public ReadOnly Property Form As Form
        Public Property Caption As String
            Get
                Return Form.Text
            End Get
            Set(value As String)
                Form.Text = value
            End Set
        End Property
    End Class

    Public Class DocumentEventArgs
        Inherits EventArgs
        Public Sub New(ByVal document As BaseDocument)
            Me.Document = document
        End Sub
        Public ReadOnly Property Document As BaseDocument
    End Class
    Public Delegate Sub DocumentEventHandler(ByVal sender As Object, ByVal e As DocumentEventArgs)

    Public Class BaseView
        Private ReadOnly _manager As DocumentManager
        Friend Sub New(ByVal manager As DocumentManager)
            _manager = manager
        End Sub
        Public Event DocumentActivated As DocumentEventHandler
        Friend Sub RaiseActivated(ByVal d As BaseDocument)
            RaiseEvent DocumentActivated(Me, New DocumentEventArgs(d))
        End Sub
        ''' The open MDI children, in tab order.
        Public ReadOnly Property Documents As List(Of BaseDocument)
            Get
                ' Each call wraps the pages in new BaseDocument objects, so two calls never give
                ' the same instance for one form, and the document passed to DocumentActivated is
                ' not in this list. In DevExpress a document object lasts while its form is open.
                Return _manager.Tabs.Pages.Select(Function(p) New BaseDocument(p.MdiChild)).ToList
            End Get
        End Property
    End Class
End Namespace
