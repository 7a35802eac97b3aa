' Declares controls and private state for a designer-generated administration form built on
' ElreVexEditForm. The controls cover invoice defaults (business space, payment device, payment
' type), a counter type lookup, and invoice, reference and document number pattern editors, each
' paired with a chooser button. A popup menu with bar button items and two check boxes for case
' invoiced and uninvoiced amounts complete them. Declaring the fields WithEvents lets methods of
' the class attach to their events through Handles clauses.
Imports ObdaBex.Database
Imports ObdaBex.VoIP
Imports DevExpress.Utils
Imports System.ComponentModel
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraBars
Imports ObdaBex.Licensing
Imports ObdaBex.Functions
Imports ObdaBex.Utilities
Imports System.Net.Mime.MediaTypeNames
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports DMS.Helpers
Imports DevExpress.Data.Helpers
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraScheduler.Tools

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmAdministration
    Inherits ObdaBex.Workspace.ElreVexEditForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

#Region "Windows Form Designer generated code"

    Friend WithEvents ElreVexSpaceLabel53 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel59 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents InvoiceDefaultBusinessSpace As ChooserControl
    Friend WithEvents InvoiceDefaultPaymentDevice As ChooserControl
    Friend WithEvents InvoiceDefaultPaymentType As ChooserControl
    Friend WithEvents InvoiceReferenceNumberPattern As DevExpress.XtraEditors.TextEdit
    Friend WithEvents InvoiceNumberPattern As DevExpress.XtraEditors.TextEdit
    ''' <summary>
    ''' LookUpEdit only accepts values from its bound list, so the counter type cannot be typed in
    ''' freely.
    ''' </summary>
    Friend WithEvents InvoiceCounterType As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents InvoiceNumberPatternChooser As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents InvoiceNumberPatternMenu As DevExpress.XtraBars.PopupMenu
    ''' <summary>
    ''' The pb_menu_ fields are BarButtonItems, the item kind a PopupMenu lists, and each can have
    ''' its own ItemClick handler.
    ''' </summary>
    Friend WithEvents pb_menu_br As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_menu_nu As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_menu_pp As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_menu_yy As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_menu_yyyy As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents InvoiceReferenceNumberPatternChooser As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents DocumentNumberPatternChooser As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DocumentNumberPattern As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ElreVexSpaceLabel55 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexGroupControl19 As ObdaBex.Workspace.ElreVexGroupControl
    Friend WithEvents chkCaseUninvoicedAmount As ObdaBex.Workspace.ElreVexCheckEdit
    Friend WithEvents chkCaseInvoicedAmount As ObdaBex.Workspace.ElreVexCheckEdit

#End Region

    ''' <summary>
    ''' Both DataTables stay Nothing until assigned, so code reading their Rows must check for
    ''' Nothing first.
    ''' </summary>
    Private NewPersonCheckDataList As DataTable
    Private NewPersonCheckData As DataTable

    ''' <summary>
    ''' Like every uninitialised Boolean field in Visual Basic, this flag starts as False.
    ''' </summary>
    Private updatingUI As Boolean

    Private _SelectedItemType As ItemType

End Class
