Imports ObdaBex.Workspace.Enumerators

''' <summary>
''' Base window that hands printing to its subscribers. The form itself renders nothing; a handler
''' of ElreVexOnPrint does the work.
''' </summary>
Public Class ElreVexClassicForm

#Region "EVENTS"

    ''' <summary>
    ''' Uses for OnPrint event.
    ''' </summary>
    ''' <param name="sender">Innescate event sender.</param>
    ''' <param name="e">Argument.</param>
    ''' <param name="Preview">Rappresents if onPrint envent is Preview or Print.</param>
    ''' <param name="Printformat">Print Format.</param>
    Public Event ElreVexOnPrint(ByVal sender As Object, ByVal e As Classes.ElreVexEventArgs, ByVal Preview As Boolean, ByVal Printformat As ElreVexExportFormatType)
#End Region

#Region "Variables"
    Private _ElreVexWindowMenu As ElreVexWindowMenu


#End Region

    Public Sub New()
        ' Runs the designer part, which sets the base size and name.
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Rappresents WindowMenu in Classic Form.
    ''' </summary>

    Public Property ElreVexWindowMenu() As ElreVexWindowMenu
        Get
            Return _ElreVexWindowMenu
        End Get
        Set(ByVal value As ElreVexWindowMenu)
            _ElreVexWindowMenu = value
        End Set
    End Property

#Region "Methods"
    ''' <summary>
    ''' Raises ElreVexOnPrint with fresh event args on each call. Without a subscribed handler, nothing
    ''' is printed or previewed.
    ''' </summary>
    Public Sub PrintData(ByVal Preview As Boolean, Optional ByVal Printformat As ElreVexExportFormatType = ElreVexExportFormatType.RegularPrint)
        RaiseEvent ElreVexOnPrint(Me, New Classes.ElreVexEventArgs(), Preview, Printformat)
    End Sub
#End Region

End Class
