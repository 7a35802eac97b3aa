' Declares the designer half of an XtraForm-based import form: its WithEvents controls, the
' private state the form keeps between calls, a constructor and the Dispose override. Field
' initializers run after the implicit base constructor call and before the constructor body, so
' every field here, including those declared below Sub New, already holds its initial value when
' InitializeComponent starts. Dispose first releases the component container, then hands off to
' the base form.
Imports ObdaBex.Database
Imports ObdaBex.Utilities
Imports ObdaBex.VoIP
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraSplashScreen

Imports CentryInterface
Imports DevExpress.XtraEditors.ButtonPanel

Imports System.Data.OleDb

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImport
    Inherits DevExpress.XtraEditors.XtraForm


    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer


    ''' <summary>
    ''' WithEvents makes Handles clauses for these controls attach automatically whenever the field
    ''' is assigned; assigning a different control moves the handlers to it.
    ''' </summary>
    Friend WithEvents ElreVexLabelControl1 As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents meDescription As ObdaBex.Workspace.ElreVexMemoEdit
    Friend WithEvents ElreVexSpaceLabel11 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents checkEditProvjereno As ObdaBex.Workspace.ElreVexCheckEdit
    Friend WithEvents ElreVexSpaceLabel10 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel9 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel8 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ElreVexLabelControl5 As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents labelValidationRows As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ElreVexLabelControl7 As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents labelFileNameValidation As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents grid_data_validation As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents view_data_validation As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gNext3 As ObdaBex.Workspace.ElreVexGroupControl
    Friend WithEvents RepositoryCheckNewValue As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents chooserProjects As ChooserControl

    Private CurrentAlias As String = ""
    Private CurrentTable As String = ""
    Private CurrentQuery As String = ""
    Private CurrentWhere As String = ""
    Private CurrentOrderBy As String = ""

    Private checkFile As String
    ''' <summary>
    ''' Both tables are created empty together with the form, so reading their Rows or Columns never
    ''' meets Nothing, though they have no columns until something fills them.
    ''' </summary>
    Private dtProcedureFields As New DataTable
    Private dtImportData As New DataTable
    ''' <summary>
    ''' Created as an empty list when the form is constructed, so it can be added to without a prior
    ''' New; the group controls it holds stay referenced until they are removed.
    ''' </summary>
    Private g As List(Of ObdaBex.Workspace.ElreVexGroupControl) = New List(Of ObdaBex.Workspace.ElreVexGroupControl)
    Private iMaxGroup As Integer
    Private iMaxColumn As Integer

    Private ds As New DataSet()
    Private iColCount As Integer
    Private iDocPosition As Integer

    ''' <summary>
    ''' These are public so the calling code can set them before showing the form; if they are never
    ''' set, both stay 0.
    ''' </summary>
    Public ProjectID As Integer = 0
    Public ProcedureID As Integer = 0

    Private bStopped As Boolean = False
    Private identificatorDocument As String
    Private identificatorPerson As String
    Private identificatorDocumentType As Type
    Private identificatorPersonType As Type
    Private importType As String
    Private documentTransactionType As String = ""

    Private errorNumber As Integer = 0
    Private importRowsCount As Integer = 0

    Private rowErrorCount As Integer = 0
    ''' <summary>
    ''' Unlike the tables above, this starts as Nothing, so it must be given a new list before any
    ''' Add or Count is used on it.
    ''' </summary>
    Private importedDocuments As List(Of String) = Nothing

    Public Sub New()
        Me.InitializeComponent()
    End Sub

    ''' <summary>
    ''' This is declared after Sub New, but like every field initializer it is set before the
    ''' constructor body runs, so clickNumber and iKorak are 0 when InitializeComponent is called.
    ''' </summary>
    Private clickNumber As Integer = 0
    Private iKorak As Integer = 0
    Private FieldList As List(Of FieldDefinition)

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The disposing flag is True only on an explicit Dispose call; the Nothing check covers a
        ' form whose designer code never created a component container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' This is reached on both the explicit and the finalizer paths, so the base form always
        ' gets to release its own resources.
        MyBase.Dispose(disposing)
    End Sub
End Class
