' A designer component that stores, for each standard window button (Save, Save-and-close, Close,
' New, Edit, Delete, Print, Import, Export), whether it is shown and whether it is enabled. It
' also holds a collection of custom menu entries and declares click events for most of the
' buttons. Other code reads these settings and raises the events.
Imports System.ComponentModel
Public Class ElreVexWindowMenu
    Inherits Component
    Public Sub New()
        MyBase.New()
    End Sub
    ''' <summary>
    ''' Adding itself to a non-null container lets the container dispose this component along with
    ''' the form's other components; with Nothing it is simply left unregistered.
    ''' </summary>
    Public Sub New(ByVal container As IContainer)
        MyBase.New()
        If Not container Is Nothing Then
            container.Add(Me)
        End If
    End Sub
    ''' <summary>
    ''' The designer writes a property into generated code only when its value differs from this
    ''' attribute, so each attribute matches its initializer.
    ''' </summary>
    <DefaultValue(GetType(Boolean), "True")>
    Public Property SaveButtonVisible As Boolean = True
    <DefaultValue(GetType(Boolean), "True")>
    Public Property SaveButtonEnabled As Boolean = True
    ''' <summary>
    ''' Save-and-close starts hidden but enabled, so setting only its Visible flag is enough to make
    ''' it usable.
    ''' </summary>
    <DefaultValue(GetType(Boolean), "False")>
    Public Property SaveAndCloseButtonVisible As Boolean = False
    <DefaultValue(GetType(Boolean), "True")>
    Public Property SaveAndCloseButtonEnabled As Boolean = True
    <DefaultValue(GetType(Boolean), "True")>
    Public Property CloseButtonVisible As Boolean = True
    <DefaultValue(GetType(Boolean), "True")>
    Public Property CloseButtonEnabled As Boolean = True
    <DefaultValue(GetType(Boolean), "False")>
    Public Property NewButtonVisible As Boolean = False
    <DefaultValue(GetType(Boolean), "True")>
    Public Property NewButtonEnabled As Boolean = True
    <DefaultValue(GetType(Boolean), "False")>
    Public Property EditButtonVisible As Boolean = False
    <DefaultValue(GetType(Boolean), "True")>
    Public Property EditButtonEnabled As Boolean = True
    <DefaultValue(GetType(Boolean), "False")>
    Public Property DeleteButtonVisible As Boolean = False
    <DefaultValue(GetType(Boolean), "True")>
    Public Property DeleteButtonEnabled As Boolean = True
    <DefaultValue(GetType(Boolean), "True")>
    Public Property PrintButtonVisible As Boolean = True
    <DefaultValue(GetType(Boolean), "True")>
    Public Property PrintButtonEnabled As Boolean = True
    ''' <summary>
    ''' Import and Export both start hidden and disabled, so both of their flags must be set to True
    ''' before the button can be used.
    ''' </summary>
    <DefaultValue(GetType(Boolean), "False")>
    Public Property ImportButtonVisible As Boolean = False
    <DefaultValue(GetType(Boolean), "False")>
    Public Property ImportButtonEnabled As Boolean = False
    <DefaultValue(GetType(Boolean), "False")>
    Public Property ExportButtonVisible As Boolean = False
    <DefaultValue(GetType(Boolean), "False")>
    Public Property ExportButtonEnabled As Boolean = False
    ''' <summary>
    ''' Each instance gets its own collection when it is constructed.
    ''' </summary>
    Public Property CustomMenu As New Classes.ElreVexMenuCollection
    Public Event ElreVexOnCloseButtonClick(ByVal source As Object, ByVal e As Classes.ElreVexEventArgs)
    Public Event ElreVexOnNewButtonClick(ByVal source As Object, ByVal e As Classes.ElreVexEventArgs)
    Public Event ElreVexOnEditButtonClick(ByVal source As Object, ByVal e As Classes.ElreVexEventArgs)
    Public Event ElreVexOnDeleteButtonClick(ByVal source As Object, ByVal e As Classes.ElreVexEventArgs)
    Public Event ElreVexOnPrintButtonClick(ByVal source As Object, ByVal e As Classes.ElreVexEventArgs)
    Public Event ElreVexOnImportButtonClick(ByVal source As Object, ByVal e As Classes.ElreVexEventArgs)
    Public Event ElreVexOnExportButtonClick(ByVal source As Object, ByVal e As Classes.ElreVexEventArgs)
End Class
