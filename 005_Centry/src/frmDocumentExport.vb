Imports ObdaBex.Functions
Imports ObdaBex.Utilities
Imports ObdaBex.Database
Imports CentryInterface
Imports DMS.Helpers.NET40
Imports System.ComponentModel
Imports ObdaBex.Workspace
Imports DevExpress.XtraTreeList.Nodes
Imports DevExpress.Utils.MVVM
Imports DevExpress.Export
Imports System.Drawing.Printing
Imports DevExpress.XtraEditors.Filtering.Templates
Imports DevExpress.XtraScheduler.Drawing
Imports DevExpress.XtraEditors.Filtering

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmDocumentExport
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' ProjectIDs and Documents stay Nothing until a caller assigns them, so readers must handle
    ''' Nothing as well as an empty array.
    ''' </summary>
    Public ProjectIDs() As String = Nothing
    Public Documents() As String = Nothing

    ''' <summary>
    ''' This table is created with the form, so it is never Nothing unless a caller replaces it with
    ''' Nothing.
    ''' </summary>
    Public dtDocuments As New DataTable
    ''' <summary>
    ''' This list is not created here and stays Nothing until assigned.
    ''' </summary>
    Private lstColumnPositions As List(Of ColumnPosition)
    ''' <summary>
    ''' TemplateID starts at 0 until a template is set.
    ''' </summary>
    Private TemplateID As Long
    Private TemplateName As String = ""

    ''' <summary>
    ''' Created with the form, so this table is never Nothing before first use.
    ''' </summary>
    Private dtActiveTemplateFields As New DataTable
    Private sSQL As String = ""

    Private DefaultTemplatesLoaded As Boolean = False

    Private _WorkStarted As Boolean = False

    ''' <summary>
    ''' dtDocument is a separate private table from the public dtDocuments above; the names differ
    ''' by one letter only.
    ''' </summary>
    Dim dtDocument As New DataTable

    ''' <summary>
    ''' InitializeComponent creates and assigns every control field below; until it runs they are
    ''' Nothing, and no member may touch them before this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The disposing flag is True only on an explicit Dispose call; during finalization other
        ' managed objects may already be gone, so components are released only here. components
        ' stays Nothing when the designer added no components.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call must always run so the form's handle and child controls are released, even
        ' when components is Nothing.
        MyBase.Dispose(disposing)
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents treelist_template_fields As DevExpress.XtraTreeList.TreeList
    Friend WithEvents PanelStart As ObdaBex.Workspace.ElreVexPanelControl
    Friend WithEvents lblStartCaption As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents pb_template_new As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_template_open As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents ElreVexLabelControl1 As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents ElreVexLabelControl2 As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents groupConditions As ObdaBex.Workspace.ElreVexGroupControl
    Friend WithEvents ElreVexFilterReport As ObdaBex.Workspace.ElreVexFilterControl
    Friend WithEvents SplitContainerSelectedFields As DevExpress.XtraEditors.SplitContainerControl
End Class
