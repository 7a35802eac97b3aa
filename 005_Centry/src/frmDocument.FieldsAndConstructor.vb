' Holds the per-form state of a document editing form: case flags, a position counter and three
' parallel groups of settings for debt, payment and status data. Each group pairs a base table
' with a select query, plus alias, filter and sort strings that start empty. Debt reads its table
' directly, while payment and status read from views. The constructor builds the designer
' components, and Dispose releases them before the base form's cleanup.
Imports ObdaBex.Workspace
Imports ObdaBex.Database
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports ObdaBex.Functions
Imports ObdaBex.Reporting
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraPivotGrid
Imports ObdaBex.Utilities
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraBars
Imports DevExpress.XtraRichEdit

Partial Public Class frmDocument
    Inherits ObdaBex.Workspace.ElreVexEditForm

    'Required by the Windows Form Designer

    Private bNewDataExecuted As Boolean = False
    '******************************************************************************************
    '************* Parametres aquests n'han de ser globals del formulari
    '******************************************************************************************
    Private bNewCase As Boolean = True
    Private DocumentPosition As Integer = 0
    Private bExtFieldsGenerated As Boolean = False
    Private iExtFieldsCount As Integer = 0

    ''' <summary>
    ''' Each group keeps five strings in the same order: alias, table name, query, WHERE text and
    ''' ORDER BY text.
    ''' </summary>
    Private CurrentDebtAlias As String = ""
    Private CurrentDebtTable As String = "document_transaction"
    Private CurrentDebtQuery As String = "SELECT * FROM document_transaction"
    Private CurrentDebtWhere As String = ""
    Private CurrentDebtOrderBy As String = ""

    ''' <summary>
    ''' Payment names document_payment as its table but queries the vwDocumentPayment view, so the
    ''' two strings differ.
    ''' </summary>
    Private CurrentPaymentAlias As String = ""
    Private CurrentPaymentTable As String = "document_payment"
    Private CurrentPaymentQuery As String = "SELECT * FROM vwDocumentPayment"
    Private CurrentPaymentWhere As String = ""
    Private CurrentPaymentOrderBy As String = ""

    Private CurrentStatusAlias As String = ""
    Private CurrentStatusTable As String = "document_status"
    Private CurrentStatusQuery As String = "SELECT * FROM vwDocumentStatus"
    Private CurrentStatusWhere As String = ""
    Private CurrentStatusOrderBy As String = ""

    Private _ProjectCommissionFee As Decimal = 0

    Private _SelectedItemType As ItemType = ItemType.None

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on an explicit Dispose call, not from the finalizer, and
        ' only if the designer created a container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base form's cleanup runs on both the disposing and the finalizer paths.
        MyBase.Dispose(disposing)
    End Sub

End Class
