' Declares a DevExpress invoice form's control fields, a few private data tables and an update
' flag, a constructor and disposal of the component container. The WithEvents fields let Handles
' clauses attach to grid columns, the bar manager's popup menu and delete button, and the chooser
' controls. These fields stay Nothing until InitializeComponent, called from the constructor,
' assigns them. Dispose releases the container they are registered in.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmInvoice
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ColInvoiceDiscountedAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents spin_position As DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit
    Friend WithEvents popupMenuItem As DevExpress.XtraBars.PopupMenu
    Friend WithEvents BM As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents pb_item_delete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BC As BrowserControl
    Friend WithEvents memo_invoice_name As DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit
    Friend WithEvents ColInvoiceItemCaseNumber As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColInvoiceItemDocumentId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ElreVexSpaceLabel12 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel11 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel7 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents InvoicePaymentType As ChooserControl
    Friend WithEvents InvoiceBusinessSpace As ChooserControl
    Friend WithEvents InvoicePaymentDevice As ChooserControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ElreVexLabelControl2 As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents ElreVexLabelControl1 As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents ElreVexSpaceLabel13 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel14 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel15 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel16 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel17 As ObdaBex.Workspace.ElreVexSpaceLabel

    ''' <summary>
    ''' The constructor does not create these tables, so they are Nothing until assigned and need
    ''' filling or a Nothing check before use.
    ''' </summary>
    Private dtPayments As DataTable
    Private dtItems As DataTable
    Private dtUsers As DataTable
    Private dtTax As DataTable

    ''' <summary>
    ''' Starts as False, because the constructor never sets it.
    ''' </summary>
    Private UIupdating As Boolean

    ''' <summary>
    ''' Any setup code must follow InitializeComponent, because the control fields are Nothing
    ''' before it runs.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only when disposing is True, meaning an explicit Dispose
        ' call rather than finalization. The Nothing check covers a container that was never
        ' created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Base disposal runs in both cases so the form's own resources are still released.
        MyBase.Dispose(disposing)
    End Sub
End Class
