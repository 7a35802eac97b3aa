' Holds the form's working state (current alias, table, query, where and order-by text for two
' parallel sets, status and priority tables, project name and a new-project flag) plus its
' constructor and disposal.
Imports ObdaBex.Workspace

Partial Public Class frmProjectNew
    Inherits ElreVexEditForm

    'Required by the Windows Form Designer

    Dim CurrentAlias As String = ""
    Dim CurrentTable As String = ""
    Dim CurrentQuery As String = ""
    Dim CurrentWhere As String = ""
    Dim CurrentOrderBy As String = ""
    Dim CurrentCommAlias As String = ""
    Dim CurrentCommTable As String = ""
    Dim CurrentCommQuery As String = ""
    Dim CurrentCommWhere As String = ""
    Dim CurrentCommOrderBy As String = ""
    Dim dtStatusType As New DataTable
    Dim dtPriority As New DataTable
    Dim sProjectName As String = ""
    Dim bNewProject As Boolean = False

    Private _SelectedItemType As ItemType = ItemType.None

    Dim dtDelNodes As New DataTable

    ''' <summary>
    ''' Field initializers above have already run when InitializeComponent builds the designer
    ''' controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on an explicit Dispose call, not from a finalizer, and only
        ' if any exist.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
End Class
