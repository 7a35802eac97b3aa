' A search form that leaves most of its work to its host through events: opening, deleting,
' printing, saving and parameter setup each raise an event with a new ElreVexEventArgs, and the
' subscriber does the work. NewItem and NewModalItem create a new instance of
' ElreVexEditFormReference's runtime type and give it DatabaseLayer and the parameters. They also
' point its DataCallbackProc at DataItemChangedCallbackProc, so the edit form's reports come back
' out as ElreVexOnItemChanged. DatabaseLayer is read when each edit form is created, so it has to
' be set before then. Thin DevExpress control subclasses follow, one of which gives labels a
' copy-to-clipboard menu.
Imports System.ComponentModel
Imports DevExpress.XtraEditors
Imports ObdaBex.Database
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrintingLinks
Imports DevExpress.XtraGrid
Imports ObdaBex.Functions
Imports DevExpress.XtraBars
Imports ObdaBex.Classes

Partial Public Class ElreVexSearchForm

#Region "Events"

    ''' <summary>
    ''' EditForm is ByRef so a handler can replace it. NewItem returns its local Form after
    ''' RaiseNewItemClick, so a replacement made here becomes NewItem's result.
    ''' </summary>
    Event ElreVexOnNewItemClick(ByVal sender As Object, ByVal e As ElreVexEventArgs, ByRef EditForm As ElreVexEditForm)
    Event ElreVexOnOpenItemClick(ByVal sender As Object, ByVal e As ElreVexEventArgs, ByVal id As Object)
    Event ElreVexOnOpenModalItemClick(ByVal sender As Object, ByVal e As ElreVexEventArgs, ByVal id As Object)
    Event ElreVexOnMenuOpenItemClick(ByVal sender As Object, ByVal e As ElreVexEventArgs)
    Event ElreVexOnDeleteItemClick(ByVal sender As Object, ByVal e As ElreVexEventArgs)
    Event ElreVexOnPrint(ByVal sender As Object, ByVal e As ElreVexEventArgs, ByVal Preview As Boolean, ByVal Printformat As Enumerators.ElreVexExportFormatType)
    Event ElreVexOnItemChanged(ByVal sender As Object, ByVal e As ElreVexEventArgs, ByVal id As Object, ByVal newdata As Boolean)
    Event ElreVexOnActionMenuItemClick(ByVal sender As Object, ByVal e As ElreVexEventArgs, ByVal ActionId As Object)
    ''' <summary>
    ''' Raised only by NewItem, before NewData, with ID always Nothing. A handler can move or size
    ''' the new form, or swap it through the ByRef argument.
    ''' </summary>
    Event ElreVexOnEditWindowPositioning(ByVal sender As Object, ByVal e As ElreVexEventArgs, ByRef EditForm As ElreVexEditForm, ID As Object)
    ''' <summary>
    ''' A handler sets cancel to True to make SaveData return False and leave the form open.
    ''' </summary>
    Event ElreVexOnSave(ByVal sender As Object, ByVal e As ElreVexEventArgs, ByRef cancel As Boolean)
    Event ElreVexOnSetCustomParameters(ByVal sender As Object, ByVal e As ElreVexEventArgs, ByVal Parameters As ElreVexParameterCollection)

#End Region

#Region "Property"

    Private _DatabaseLayer As DatabaseLayer

    Public Property DatabaseLayer As DatabaseLayer
        Get
            Return _DatabaseLayer
        End Get
        Set(value As DatabaseLayer)
            _DatabaseLayer = value
        End Set
    End Property

#End Region

    Public Sub New()
        ' Runs the designer part, which sets the base size and name.
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' The ByRef parameter carries any form a handler assigns back to the caller's variable.
    ''' </summary>
    Sub RaiseNewItemClick(ByRef EditForm As ElreVexEditForm)
        RaiseEvent ElreVexOnNewItemClick(Me, New ElreVexEventArgs(), EditForm)
    End Sub

    Sub RaiseDeleteItemClick()
        RaiseEvent ElreVexOnDeleteItemClick(Me, New ElreVexEventArgs())
    End Sub

    Sub RaiseMenuOpenItemClick()
        RaiseEvent ElreVexOnMenuOpenItemClick(Me, New ElreVexEventArgs())
    End Sub

    Sub RaiseOnItemChanged(Id As Object, NewData As Boolean)
        RaiseEvent ElreVexOnItemChanged(Me, New ElreVexEventArgs(), Id, NewData)
    End Sub

    Private _ElreVexWindowMenu As ElreVexWindowMenu

    Public Property ElreVexWindowMenu() As ElreVexWindowMenu
        Get
            Return _ElreVexWindowMenu
        End Get
        Set(ByVal Value As ElreVexWindowMenu)
            _ElreVexWindowMenu = Value
        End Set
    End Property

    ''' <summary>
    ''' Used only for its runtime type. NewItem and NewModalItem never show this instance; they
    ''' create fresh ones of the same type.
    ''' </summary>
    Private _ElreVexEditFormReference As ElreVexEditForm

    <Browsable(False)>
    Public Property ElreVexEditFormReference() As ElreVexEditForm
        Get
            Return _ElreVexEditFormReference
        End Get
        Set(ByVal Value As ElreVexEditForm)
            _ElreVexEditFormReference = Value
        End Set
    End Property

    ''' <summary>
    ''' Starts as an empty collection, so it is Nothing only if Nothing is assigned through the
    ''' property.
    ''' </summary>
    Private _ElreVexActionMenu As New ElreVexActionMenuCollection

    <Browsable(False)>
    Public Property ElreVexActionMenu As ElreVexActionMenuCollection
        Get
            Return _ElreVexActionMenu
        End Get
        Set(ByVal Value As ElreVexActionMenuCollection)
            _ElreVexActionMenu = Value
        End Set
    End Property

#Region "Procedures"

    Sub OpenItem(ByVal id As Object)
        RaiseEvent ElreVexOnOpenItemClick(Me, New ElreVexEventArgs, id)
    End Sub

    Sub OpenModalItem(ByVal id As Object)
        RaiseEvent ElreVexOnOpenModalItemClick(Me, New ElreVexEventArgs, id)
    End Sub

    Sub PrintData(ByVal Preview As Boolean, Optional ByVal PrintFormat As Enumerators.ElreVexExportFormatType = Enumerators.ElreVexExportFormatType.RegularPrint)
        RaiseEvent ElreVexOnPrint(Me, New ElreVexEventArgs, Preview, PrintFormat)
    End Sub

    ''' <summary>
    ''' The ParamArray reaches CheckRequired as one array, and its Boolean is returned unchanged.
    ''' </summary>
    Function IsFieldValueValid(ByVal ParamArray o() As Object) As Boolean
        Return CheckRequired(o)
    End Function

#End Region

#Region "Callback Procedures"

    ''' <summary>
    ''' Passes on the caller's sender and e unchanged, unlike RaiseOnItemChanged, which passes Me
    ''' and a new ElreVexEventArgs.
    ''' </summary>
    Public Sub DataItemChangedCallbackProc(ByVal sender As Object, ByVal e As ElreVexEventArgs, ByVal id As Object, ByVal newdata As Boolean)
        RaiseEvent ElreVexOnItemChanged(sender, e, id, newdata)
    End Sub

#End Region

    ''' <summary>
    ''' With no ElreVexEditFormReference, Form stays Nothing and no positioning happens.
    ''' ElreVexOnNewItemClick still fires with Nothing, so a handler can supply a form, and whatever
    ''' it leaves is returned.
    ''' </summary>
    Function NewItem(Optional Parameters As ElreVexParameterCollection = Nothing) As ElreVexEditForm

        Dim Form As ElreVexEditForm = Nothing

        If Not ElreVexEditFormReference Is Nothing Then

            ' CreateInstance on the runtime type needs a public parameterless constructor on that
            ' edit form type.
            Form = Activator.CreateInstance(ElreVexEditFormReference.GetType)

            With Form
                .DataCallbackProc = AddressOf DataItemChangedCallbackProc
                .ElreVexDatabaseLayer = DatabaseLayer
                .SetCustomParameters(Parameters)
            End With

            ' Raised before NewData, so the handler sees the form configured but not yet loaded
            ' with new data.
            RaiseEvent ElreVexOnEditWindowPositioning(Me, New ElreVexEventArgs, Form, Nothing)
            Form.NewData(Parameters)

        End If

        RaiseNewItemClick(Form)

        Return Form

    End Function

    ''' <summary>
    ''' Returns the edit form's dialog result. Without ElreVexEditFormReference nothing is assigned,
    ''' so the result is the default, DialogResult.None. RaiseNewItemClick fires only after the
    ''' dialog closes.
    ''' </summary>
    Function NewModalItem(Optional Parameters As ElreVexParameterCollection = Nothing) As DialogResult

        Dim Form As ElreVexEditForm = Nothing

        If Not ElreVexEditFormReference Is Nothing Then

            ' Unlike NewItem, no positioning event is raised here, and NewData runs inside the
            ' With block.
            Form = Activator.CreateInstance(ElreVexEditFormReference.GetType)

            With Form
                .DataCallbackProc = AddressOf DataItemChangedCallbackProc
                .ElreVexDatabaseLayer = DatabaseLayer
                .SetCustomParameters(Parameters)
                .NewData(Parameters)
            End With

            ' ShowDialog(Me) blocks until the edit form closes, with this form as its owner.
            NewModalItem = Form.ShowDialog(Me)

        End If

        RaiseNewItemClick(Form)

    End Function

    ''' <summary>
    ''' Steps run in order: save event, cancel check, then close. For example, SaveData(False) with
    ''' no cancel returns True and keeps the form open, SaveData() closes it, and a cancelling
    ''' handler gives False either way.
    ''' </summary>
    Public Function SaveData(Optional ByVal SaveAndClose As Boolean = True) As Boolean
        Try
            Dim cancel As Boolean = False

            RaiseEvent ElreVexOnSave(Me, New ElreVexEventArgs, cancel)
            If cancel Then Return False

            SaveData = True

            If Not SaveAndClose Then Return True

            'Chiusura Modulo
            Me.Close()

            Return True

        Catch ex As Exception
            ' Any exception from a handler or from Close is wrapped again, keeping its message and
            ' the original as InnerException.
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    Public Sub SetCustomParameters(Parameters As ElreVexParameterCollection)

        ' Only the search form's handlers see these parameters. Edit forms receive theirs through
        ' their own SetCustomParameters in NewItem and NewModalItem.
        RaiseEvent ElreVexOnSetCustomParameters(Me, New ElreVexEventArgs, Parameters)

    End Sub
End Class

<ToolboxItem(True)>
Public Class ElreVexGroupControl
    Inherits GroupControl

    ''' <summary>
    ''' p is compared directly with ViewInfo's caption bounds, so it must be in this control's own
    ''' coordinates, for example from one of its mouse events.
    ''' </summary>
    Public Function IsOnCaption(ByVal p As Point) As Boolean
        If Me.ViewInfo.CaptionBounds.Contains(p) Then
            Return True
        Else
            Return False

        End If
    End Function

    ''' <summary>
    ''' Checks only the caption image area, using the same coordinate rule as IsOnCaption.
    ''' </summary>
    Public Function IsOnImage(ByVal p As Point) As Boolean
        If Me.ViewInfo.CaptionImageBounds.Contains(p) Then
            Return True
        Else
            Return False

        End If
    End Function

End Class

<ToolboxItem(True)>
Public Class ElreVexPanelControl
    Inherits PanelControl
End Class

<ToolboxItem(True)>
Public Class ElreVexLabelControl
    Inherits LabelControl

    ''' <summary>
    ''' Set once the copy menu exists, so later right-clicks do not build another strip.
    ''' </summary>
    Private bCopyMenuCreated As Boolean = False

    Sub New()

    End Sub

    Private _ElreVexCopyMenuVisible As Boolean = False

    <System.ComponentModel.DefaultValue(False)>
    Public Property ElreVexCopyMenuVisible() As Boolean
        Get
            Return _ElreVexCopyMenuVisible
        End Get
        Set(ByVal Value As Boolean)
            _ElreVexCopyMenuVisible = Value
        End Set
    End Property

    Private Sub ElreVexLabelControl_MouseDown(sender As Object, e As MouseEventArgs) Handles Me.MouseDown
        ' The menu is built only on the first qualifying right-click. After that, ContextMenuStrip
        ' shows it, and clearing ElreVexCopyMenuVisible does not detach it.
        If ElreVexCopyMenuVisible AndAlso e.Button = Windows.Forms.MouseButtons.Right AndAlso Not bCopyMenuCreated Then

            Dim cms As New ContextMenuStrip

            Me.ContextMenuStrip = cms

            bCopyMenuCreated = True

            Dim copymenuitem As New ToolStripButton
            copymenuitem.Text = "Copy"

            ' It handles MouseDown rather than Click, so any mouse button on the item copies the
            ' text.
            AddHandler copymenuitem.MouseDown, AddressOf ItemMouseDown

            cms.Items.Add(copymenuitem)
            ' The strip is shown by hand because ContextMenuStrip was unassigned when this click
            ' began. Later right-clicks open it automatically.
            cms.Show(Me, e.Location)

        End If
    End Sub

    ''' <summary>
    ''' Reads Text at the time of the click, not when the menu was built. An empty label leaves the
    ''' clipboard unchanged.
    ''' </summary>
    Private Sub ItemMouseDown(sender As Object, e As EventArgs)
        If Text <> "" Then
            Clipboard.SetText(Text)
        End If
    End Sub

End Class

<ToolboxItem(True)>
<ToolboxBitmap(GetType(SimpleButton))>
Public Class ElreVexSimpleButton
    Inherits SimpleButton
End Class

<ToolboxItem(True)>
Public Class ElreVexLookUpEdit
    Inherits LookUpEdit

End Class

Public Class ElreVexPictureEdit
    Inherits PictureEdit

End Class
