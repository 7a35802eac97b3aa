' Declares a document-list search form built on ElreVexSearchForm, with the toolbar, context-menu,
' grid-column and chooser controls it holds through WithEvents fields. String fields for alias,
' table, query, where and order-by parts, together with a selection table, project identity, four
' counters, the last search object and a focused row index, form per-instance state that the
' form's members share. The constructor builds the designer controls, and Dispose releases the
' component container before base cleanup.
Imports System.Data.SqlClient
Imports DevExpress.XtraReports.UI
Imports ObdaBex.Utilities
Imports ObdaBex.Workspace
Imports ObdaBex.Functions
Imports DevExpress.XtraGrid.Views.Grid
Imports ObdaBex.Controls
Imports DevExpress.Utils.Menu
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository
Imports Newtonsoft.Json

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmDocumentList
    Inherits ObdaBex.Workspace.ElreVexSearchForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods of this class attach to these controls' events with Handles clauses;
    ''' Friend keeps them reachable from the rest of the assembly.
    ''' </summary>
    Friend WithEvents barBtnContextSurvey As DevExpress.XtraBars.BarSubItem
    Friend WithEvents barBtnContextSurveyResetCanceled As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridColumn25 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents barBtnContextContactResult As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem1 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarToolbarsListItem1 As DevExpress.XtraBars.BarToolbarsListItem
    Friend WithEvents BarSubItem2 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarSubItem3 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarCheckItem1 As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents BarCheckItem2 As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents BarEditItem1 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents BarEditItem2 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents BarEditItem3 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemPopupContainerEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemPopupContainerEdit
    Friend WithEvents BarBtnContextImplementationActivity As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarBtnImplementationActivity As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarBtnContactStrategy As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem4 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents ElreVexGridSupportControl1 As Centry.GridSupportControl
    Friend WithEvents GridColumn26 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn27 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn28 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SearchDocumentType As Centry.ChooserControl
    Friend WithEvents ElreVexSpaceLabel10 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents GridColumn29 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn30 As DevExpress.XtraGrid.Columns.GridColumn

    ''' <summary>
    ''' These query parts all start as empty strings, so code that joins them gets no text from a
    ''' part until it is assigned.
    ''' </summary>
    Private CurrentAlias As String = ""
    Private CurrentTable As String = ""
    Private CurrentQuery As String = ""
    Private CurrentWhere As String = ""
    Private CurrentOrderBy As String = ""
    Private SearchQuery As String = ""

    ''' <summary>
    ''' Created at construction, so the field is never Nothing even before any rows are selected.
    ''' </summary>
    Private dtSelected As New DataTable

    ''' <summary>
    ''' Public and starting at 0 and an empty string, so code outside the form can set the project
    ''' before use.
    ''' </summary>
    Public iProjectID As Integer = 0
    Public sProjectName As String = ""

    Private dtNew As New DataTable()

    ''' <summary>
    ''' All four counters start at 0 for each new form instance.
    ''' </summary>
    Private iNaObradi As Integer = 0
    Private iTrebaPotvrdu As Integer = 0
    Private iURealizaciji As Integer = 0
    Private iObradeni As Integer = 0

    ''' <summary>
    ''' Each form gets its own search object rather than sharing one.
    ''' </summary>
    Private LastDocumentSearch As New Classes.DocumentSearchClass()

    Private focusedRow As Integer = 0

    ''' <summary>
    ''' InitializeComponent has to run first, because the WithEvents controls are Nothing until it
    ''' creates them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components may be Nothing, and disposing is False on finalizer calls, where managed
        ' objects must not be touched.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Always called, so base-class cleanup runs whether or not the container was disposed.
        MyBase.Dispose(disposing)
    End Sub

End Class
