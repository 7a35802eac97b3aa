' A base edit window for one record that passes new, open, save, print and close requests to a
' TransactionManager and a DatabaseLayer, raising events around each step so derived or hosting
' code can add work or cancel it. NewData and OpenData set the bNewData flag that SaveData later
' hands to DataCallbackProc. SaveData runs the manager's SAVE command inside a database
' transaction, commits, notifies listeners and the callback, then either reopens the saved key or
' closes the form. Setting ElreVexDatabaseLayer pushes the layer into an already assigned manager
' and into nested chooser controls, so the manager should be assigned first.
Imports System.ComponentModel
Imports DevExpress.XtraEditors
Imports ObdaBex.Database
Imports ObdaBex.Classes
Imports ObdaBex.Functions

Public Class ElreVexEditForm
    Inherits XtraForm

#Region " Public Events "
    Public Event ElreVexOnBeforeNewData(sender As Object, e As ElreVexEventArgs)
    Public Event ElreVexOnAfterNewData(sender As Object, e As ElreVexEventArgs)

    Public Event ElreVexOnBeforeOpenData(sender As Object, e As ElreVexEventArgs, id As Object)
    Public Event ElreVexOnAfterOpenData(sender As Object, e As ElreVexEventArgs, id As Object)

    ''' <summary>
    ''' Handlers cancel by setting the ByRef cancel argument to True; the form reads it back after
    ''' RaiseEvent returns.
    ''' </summary>
    Public Event ElreVexOnBeforeSaveData(sender As Object, e As ElreVexEventArgs, ByRef cancel As Boolean)
    Public Event ElreVexOnSavingData(sender As Object, e As ElreVexEventArgs, ByRef cancel As Boolean)
    Public Event ElreVexOnAfterSaveData(sender As Object, e As ElreVexEventArgs)

    Public Event ElreVexOnBeforeFormClosing(sender As Object, e As ElreVexEventArgs, ByRef cancel As Boolean)

    Public Event ElreVexOnPrint(sender As Object, e As ElreVexEventArgs, Preview As Boolean, Printformat As Enumerators.ElreVexExportFormatType)

    Public Event ElreVexOnActionMenuItemClick(sender As Object, e As ElreVexEventArgs, ActionId As Object)
    Public Event ElreVexOnSetCustomParameters(sender As Object, e As ElreVexEventArgs, Parameters As ElreVexParameterCollection)

    Public Event ElreVexOnDeleteItemClick(sender As Object, e As ElreVexEventArgs)

    ''' <summary>
    ''' Raised only when the manager reports no changes, so a handler can set IsChanged to True for
    ''' edits the manager does not track.
    ''' </summary>
    Public Event ElreVexOnCheckIsDataChanged(sender As Object, e As ElreVexEventArgs, ByRef IsChanged As Boolean)

#End Region

#Region " Private Members "
    ''' <summary>
    ''' Starts True, so a save with no earlier OpenData is reported to the callback as new data.
    ''' </summary>
    Private bNewData As Boolean = True

    Private _ElreVexDatabaseLayer As DatabaseLayer
    Private _ElreVexWindowMenu As ElreVexWindowMenu
    Private _ElreVexTransactionManager As TransactionManager
    ''' <summary>
    ''' Created up front, so the property returns Nothing only if a caller assigns Nothing.
    ''' </summary>
    Private _ElreVexActionMenu As New ElreVexActionMenuCollection
    ''' <summary>
    ''' True from the start, as the DefaultValue of CloseOnEscape says: designer code leaves the
    ''' default out, so a False start kept Esc from closing those windows.
    ''' </summary>
    Private _CloseOnEscape As Boolean = True
    Private _DataCallbackProc As ElreVexEditFormDataCallback

    ''' <summary>
    ''' Holds the collection given to the last NewData call; a NewData call without an argument sets
    ''' it back to Nothing.
    ''' </summary>
    Private _Parameters As ElreVexParameterCollection = Nothing

#End Region

#Region " Public Properties and Methods "

    <Browsable(False)>
    Public Property ElreVexDatabaseLayer As DatabaseLayer
        Get
            Return _ElreVexDatabaseLayer
        End Get
        Set(value As DatabaseLayer)
            _ElreVexDatabaseLayer = value

            ' Only this setter copies the layer into the manager; assigning
            ' ElreVexTransactionManager later does not.
            If Not ElreVexTransactionManager Is Nothing Then ElreVexTransactionManager.Common = _ElreVexDatabaseLayer

            SetDatabaseLayerForControls(Me)
        End Set
    End Property

    ''' <summary>
    ''' Walks the whole control tree depth first, recursing into every child and not only into
    ''' choosers. A chooser already holding a layer keeps it. A chooser inside a panel inside a tab
    ''' page is still reached, two levels below the form.
    ''' </summary>
    Private Sub SetDatabaseLayerForControls(ParentObject As Object)
        For Each c As Object In ParentObject.Controls
            If TypeOf (c) Is ElreVexChooserControl Then
                With CType(c, ElreVexChooserControl)
                    If .ElreVexDatabaseLayer Is Nothing Then .ElreVexDatabaseLayer = _ElreVexDatabaseLayer
                End With
            End If

            ' ricerca ricorsiva dei controlli elrevex
            SetDatabaseLayerForControls(c)
        Next
    End Sub

    Public Property ElreVexWindowMenu As ElreVexWindowMenu
        Get
            Return _ElreVexWindowMenu
        End Get
        Set(value As ElreVexWindowMenu)
            _ElreVexWindowMenu = value
        End Set
    End Property

    Public Property ElreVexTransactionManager As TransactionManager
        Get
            Return _ElreVexTransactionManager
        End Get
        Set(value As TransactionManager)
            _ElreVexTransactionManager = value
        End Set
    End Property

    <Browsable(False)>
    Public Property ElreVexActionMenu As ElreVexActionMenuCollection
        Get
            Return _ElreVexActionMenu
        End Get
        Set(value As ElreVexActionMenuCollection)
            _ElreVexActionMenu = value
        End Set
    End Property

    ''' <summary>
    ''' Reads and writes the manager's primary key; with no manager the getter returns an empty
    ''' string and the setter does nothing.
    ''' </summary>
    <Browsable(False)>
    Public Property DataID As String
        Get
            If Not ElreVexTransactionManager Is Nothing Then
                Return ElreVexTransactionManager.PrimaryKeyValue
            End If
            Return String.Empty
        End Get
        Set(value As String)
            If Not ElreVexTransactionManager Is Nothing Then ElreVexTransactionManager.PrimaryKeyValue = value
        End Set
    End Property

    ''' <summary>
    ''' The result starts as the manager's HasChanges; the event is asked only when that is False.
    ''' With no manager and no handler, the result is False.
    ''' </summary>
    <Browsable(False)>
    Public ReadOnly Property IsDataChanged() As Boolean
        Get
            Dim dataischanged As Boolean = False

            If Not ElreVexTransactionManager Is Nothing Then
                dataischanged = ElreVexTransactionManager.HasChanges()
            End If

            If Not dataischanged Then
                RaiseEvent ElreVexOnCheckIsDataChanged(Me, New ElreVexEventArgs, dataischanged)
            End If

            Return dataischanged
        End Get
    End Property

    ''' <summary>
    ''' The setter turns KeyPreview on when enabling but never off when disabling; KeyDown checks
    ''' the flag itself.
    ''' </summary>
    <DefaultValue(GetType(Boolean), "True")>
    Public Property CloseOnEscape As Boolean
        Get
            Return _CloseOnEscape
        End Get
        Set(value As Boolean)
            _CloseOnEscape = value

            If _CloseOnEscape AndAlso Not Me.KeyPreview Then Me.KeyPreview = True
        End Set
    End Property

    <Browsable(False)>
    Public Property DataCallbackProc As ElreVexEditFormDataCallback
        Get
            Return _DataCallbackProc
        End Get
        Set(value As ElreVexEditFormDataCallback)
            _DataCallbackProc = value
        End Set
    End Property

    <Browsable(False)>
    Public ReadOnly Property Parameters As ElreVexParameterCollection
        Get
            Return _Parameters
        End Get
    End Property

    ''' <summary>
    ''' Only raises the event; the form deletes nothing itself.
    ''' </summary>
    Public Sub RaiseDeleteItemClick()
        RaiseEvent ElreVexOnDeleteItemClick(Me, New ElreVexEventArgs)
    End Sub

    ''' <summary>
    ''' Parameters and the new-data flag are stored even when no manager is set, but then no events
    ''' fire and no NEW command runs.
    ''' </summary>
    Public Sub NewData(Optional Parameters As ElreVexParameterCollection = Nothing)
        _Parameters = Parameters

        bNewData = True

        If Not ElreVexTransactionManager Is Nothing Then
            RaiseEvent ElreVexOnBeforeNewData(Me, New ElreVexEventArgs)

            If Not Parameters Is Nothing Then
                Dim TmParams As New SortedList

                ' Only items marked IsTMObject become manager defaults. SortedList.Add throws on a
                ' duplicate key, so two such items with the same key stop NewData here.
                For Each p As ElreVexParameterItem In Parameters
                    If p.IsTMObject Then
                        TmParams.Add(p.Key, p.Value)
                    End If
                Next

                ' When no item qualifies, the manager's existing DefaultValues are left as they
                ' were.
                If TmParams.Count > 0 Then ElreVexTransactionManager.DefaultValues = TmParams
            End If

            ElreVexTransactionManager.Command(TransactionManager.CommandType.[NEW])

            RaiseEvent ElreVexOnAfterNewData(Me, New ElreVexEventArgs)
        End If
    End Sub

    Public Function SaveData(Optional SaveAndClose As Boolean = True) As Boolean
        Try
            Dim cancel As Boolean = False

            ' A cancel here returns False before any transaction is opened.
            RaiseEvent ElreVexOnBeforeSaveData(Me, New ElreVexEventArgs, cancel)

            If cancel Then Return False

            ElreVexDatabaseLayer.BeginTransaction()

            If Not ElreVexTransactionManager Is Nothing Then ElreVexTransactionManager.Command(TransactionManager.CommandType.SAVE)

            ' Handlers run inside the open transaction, so their own writes commit or roll back
            ' together with the manager's save.
            RaiseEvent ElreVexOnSavingData(Me, New ElreVexEventArgs, cancel)

            If cancel Then
                ElreVexDatabaseLayer.RollbackTransaction()
                Return False
            End If

            ElreVexDatabaseLayer.CommitTransaction()

            RaiseEvent ElreVexOnAfterSaveData(Me, New ElreVexEventArgs)

            SaveData = True

            ' The callback gets bNewData before it is cleared, so it can tell whether this save
            ' created a new record or updated an existing one.
            If Not DataCallbackProc Is Nothing Then
                DataCallbackProc.Invoke(Me, New ElreVexEventArgs, DataID, bNewData)
            End If

            bNewData = False

            ' Saving without closing reloads the stored key, which keeps the form open on the same
            ' record; later saves report it as existing data.
            If Not SaveAndClose AndAlso Not ElreVexTransactionManager Is Nothing Then
                OpenData(ElreVexTransactionManager.PrimaryKeyValue)

                Return True
            End If

            ' Closing raises ElreVexOnBeforeFormClosing, which may keep the form open. SaveData
            ' still returns True because the commit has already happened.
            Me.Close()

        Catch ex As Exception
            ' Any failure, including one thrown by a handler or the callback after the commit,
            ' triggers a rollback call and is rethrown with the same message and the original
            ' exception as inner.
            ElreVexDatabaseLayer.RollbackTransaction()

            Throw New Exception(ex.Message, ex)
        End Try

        Return True
    End Function

    ''' <summary>
    ''' The id goes only to the two events; the OPEN command takes no argument, so the key must
    ''' already be in the manager through DataID or a handler.
    ''' </summary>
    Public Sub OpenData(id As Object)
        bNewData = False

        RaiseEvent ElreVexOnBeforeOpenData(Me, New ElreVexEventArgs, id)

        If Not ElreVexTransactionManager Is Nothing Then ElreVexTransactionManager.Command(TransactionManager.CommandType.OPEN)

        RaiseEvent ElreVexOnAfterOpenData(Me, New ElreVexEventArgs, id)
    End Sub

    ''' <summary>
    ''' Runs for every close, including the Esc key and the close at the end of SaveData.
    ''' </summary>
    Private Sub ElreVexEditForm_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Dim cancel As Boolean = False

        RaiseEvent ElreVexOnBeforeFormClosing(Me, New ElreVexEventArgs, cancel)

        If cancel Then e.Cancel = True
    End Sub

    Private Sub ElreVexEditForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The designer does not store the default value, so the setter may never run.
        If _CloseOnEscape AndAlso Not Me.KeyPreview Then Me.KeyPreview = True
    End Sub

    ''' <summary>
    ''' With KeyPreview on, the form gets the key first even when a child control has focus.
    ''' </summary>
    Private Sub ElreVexEditForm_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If CloseOnEscape AndAlso e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Prints nothing itself; handlers of ElreVexOnPrint do the printing.
    ''' </summary>
    Public Sub PrintData(Preview As Boolean, Optional Printformat As Enumerators.ElreVexExportFormatType = Enumerators.ElreVexExportFormatType.RegularPrint)
        RaiseEvent ElreVexOnPrint(Me, New ElreVexEventArgs, Preview, Printformat)
    End Sub

    ''' <summary>
    ''' All values go to Functions.CheckRequired as one array.
    ''' </summary>
    Public Function IsFieldValueValid(ParamArray o() As Object) As Boolean
        Return Functions.CheckRequired(o)
    End Function

    ''' <summary>
    ''' Only raises the event; the collection is not stored, so the Parameters property keeps its
    ''' earlier value.
    ''' </summary>
    Public Sub SetCustomParameters(Parameters As ElreVexParameterCollection)
        RaiseEvent ElreVexOnSetCustomParameters(Me, New ElreVexEventArgs, Parameters)
    End Sub

#End Region

End Class
