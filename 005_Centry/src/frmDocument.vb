Imports ObdaBex.Workspace
Imports ObdaBex.Database
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports ObdaBex.Functions
Imports ObdaBex.Utilities
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraRichEdit.API.Native
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraEditors.Repository
Imports ObdaBex.Reporting
Imports DevExpress.XtraReports.UI
Imports ObdaBex.Reporting.ModelO2M
Imports ObdaBex.Reporting.ModelM2O

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmDocument
    Inherits ObdaBex.Workspace.ElreVexEditForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend makes every control here visible to the whole assembly, so renaming or removing one
    ''' can break code outside this form that refers to it.
    ''' </summary>
    Friend WithEvents PanelExtFields As ObdaBex.Workspace.ElreVexScrollableControl
    Friend WithEvents TC As ObdaBex.Workspace.ElreVexXtraTabControl
    ''' <summary>
    ''' Declaring an XtraTabPage field does not place it in any tab control; a page appears only
    ''' after it is added to a control's TabPages collection, which applies equally to PageMain,
    ''' PageFinance and PageTariff.
    ''' </summary>
    Friend WithEvents PageOstalo As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents BM As DevExpress.XtraBars.BarManager
    ''' <summary>
    ''' Each BarButtonItem belongs to the bar manager, while bars and menus hold links to items
    ''' rather than the items themselves. So one item can appear in several places and raises the
    ''' same ItemClick from each of them.
    ''' </summary>
    Friend WithEvents barBtnAddStatus As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' A DevExpress PopupMenu stays hidden until it is shown, for example through ShowPopup or by
    ''' being set as a control's popup menu. Declaring it WithEvents only lets Handles clauses catch
    ''' its events, such as BeforePopup.
    ''' </summary>
    Friend WithEvents popUpMenuStatus As DevExpress.XtraBars.PopupMenu
    Friend WithEvents barBtnStatusDelete As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' The four BarDockControl fields are the form-edge docking zones of the bar manager, and a bar
    ''' docked to an edge is laid out inside the matching control.
    ''' </summary>
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents popUpMenuAction As DevExpress.XtraBars.PopupMenu
    Friend WithEvents barBtnActionAdd As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barBtnActionDelete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents popUpMenuPosition As DevExpress.XtraBars.PopupMenu
    Friend WithEvents barBtnDocPos1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barBtnDocPos2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barBtnDocPos3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barBtnDocPos4 As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' Bar3, Bar4 and Bar5 are separate Bar instances. Where each one sits is decided by its own
    ''' dock settings, not by the number in its name.
    ''' </summary>
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents barBtnClose As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barBtnSave As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barBtnSaveAndContinue As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ElreVexPanelControl1 As ObdaBex.Workspace.ElreVexPanelControl
    Friend WithEvents PageMain As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents PanelMain As ObdaBex.Workspace.ElreVexScrollableControl
    ''' <summary>
    ''' Declaration order here says nothing about on-screen order. Position comes from each
    ''' control's parent, Location and Dock settings.
    ''' </summary>
    Friend WithEvents LabelLegalCaseNumber As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents LabelMidfielderNumber As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents LabelInternalNumber As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents LegalCaseNumber As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents MidfielderNumber As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents InternalNumber As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents MainPanel As ObdaBex.Workspace.ElreVexPanelControl
    Friend WithEvents NC As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents GroupOptions As DevExpress.XtraNavBar.NavBarGroup
    ''' <summary>
    ''' A NavBarItem raises LinkClicked through its links, and like a bar item it can be linked into
    ''' more than one group, such as GroupOptions and NavBarGroup1. A handler therefore cannot
    ''' assume which group was clicked.
    ''' </summary>
    Friend WithEvents ItemMain As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents ItemExtFields As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents ItemFinance As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents PageFinance As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents ElreVexGroupControl2 As ObdaBex.Workspace.ElreVexGroupControl
    Friend WithEvents ElreVexGroupControl3 As ObdaBex.Workspace.ElreVexGroupControl
    Friend WithEvents PanelFinance As ObdaBex.Workspace.ElreVexScrollableControl
    Friend WithEvents ElreVexSplitContainerControl2 As ObdaBex.Workspace.ElreVexSplitContainerControl
    Friend WithEvents ElreVexGroupControl5 As ObdaBex.Workspace.ElreVexGroupControl
    ''' <summary>
    ''' A StandaloneBarDockControl lets a bar dock inside any container rather than at a form edge.
    ''' A bar appears in one of these two only when that bar's StandaloneBarDockControl setting
    ''' points to it.
    ''' </summary>
    Friend WithEvents StandaloneBarDockControl1 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents StandaloneBarDockControl2 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents Bar4 As DevExpress.XtraBars.Bar
    Friend WithEvents Bar5 As DevExpress.XtraBars.Bar
    ''' <summary>
    ''' A GridControl shows rows through its MainView. FinanceDebtView, FinancePaymentView and
    ''' GridView4 are all GridView fields, and a view draws nothing until a GridControl owns it.
    ''' </summary>
    Friend WithEvents FinanceDebtGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents FinanceDebtView As DevExpress.XtraGrid.Views.Grid.GridView
    ''' <summary>
    ''' A GridColumn shows data only when it is visible and its FieldName matches a field of the
    ''' bound source. The numbered names do not tell which view a column belongs to, so check its
    ''' View property before moving or reusing it.
    ''' </summary>
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridView4 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents FinancePaymentGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents FinancePaymentView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents menu_Account_new As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents menu_Account_edit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents menu_Account_delete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents TakeoverDateLabel As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents menu_Data_new As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents menu_Data_edit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents menu_Data_delete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barBtnPrint As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' WorkflowItem is declared WithEvents like the controls, so its Handles-bound handlers follow
    ''' whatever instance is assigned to this field.
    ''' </summary>
    Friend WithEvents WorkflowItem As WorkflowDocumentItem
    ''' <summary>
    ''' Label and editor fields come in pairs by name, such as LabelMinimumPayment and
    ''' MinimumPayment, but each is an independent control. Hiding, disabling or moving one leaves
    ''' the other unchanged.
    ''' </summary>
    Friend WithEvents LabelMinimumPayment As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents MinimumPayment As ObdaBex.Workspace.ElreVexCalcEdit
    Friend WithEvents menu_communication_email_new As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents menu_communication_sms_new As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents menu_communication_voice_new As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents popUpMenuCommunication As DevExpress.XtraBars.PopupMenu
    ''' <summary>
    ''' A BarToolbarsListItem fills itself at run time with one check item per toolbar of its bar
    ''' manager, letting the user show or hide bars. A bar added to the manager therefore shows up
    ''' in it without extra code.
    ''' </summary>
    Friend WithEvents BarToolbarsListItem1 As DevExpress.XtraBars.BarToolbarsListItem
    Friend WithEvents menu_communication_resend As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents DPC As DocumentPersonControl
    Friend WithEvents PanelMainData As ObdaBex.Workspace.ElreVexPanelControl
    ''' <summary>
    ''' Project, FirstProject and the other ChooserControl fields are distinct instances. A Handles
    ''' clause naming one of them reacts only to events from the instance currently stored in that
    ''' field.
    ''' </summary>
    Friend WithEvents Project As ChooserControl
    Friend WithEvents ElreVexPanelControl5 As ObdaBex.Workspace.ElreVexPanelControl
    Friend WithEvents ResponsiblePreview As ObdaBex.Workspace.ElreVexLabelControl
    ''' <summary>
    ''' Because these button fields are WithEvents, setting one to Nothing or to another button
    ''' silently moves its Handles-bound Click handlers with the field. The old button then no
    ''' longer reaches them.
    ''' </summary>
    Friend WithEvents pb_responsible_change As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_responsible_list As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents NavBarGroup1 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents FirstStatus As ChooserControl
    Friend WithEvents lblFirstResponsiblePerson As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents FirstResponsiblePerson As ChooserControl
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents pb_save_new_case As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents ElreVexSpaceLabel1 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents FirstProject As ChooserControl
    Friend WithEvents NewCaseInfoCtrl As InformationControl
    Friend WithEvents PanelNewCaseProject As ObdaBex.Workspace.ElreVexPanelControl
    Friend WithEvents PanelNewCaseSplitter1 As ObdaBex.Workspace.ElreVexPanelControl
    Friend WithEvents ContactStrategy As ChooserControl
    Friend WithEvents LabelContactStrategy As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ImplementationActivity As ChooserControl
    Friend WithEvents LabelImplementationActivity As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents menu_finance_debt_refresh As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents menu_finance_payment_refresh As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents CaseInterest As CaseInterestListControl
    Friend WithEvents DocumentType As ChooserControl
    Friend WithEvents LabelDocumentType As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ItemTariff As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents PageTariff As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents DTC As DocumentTariffControl
    Friend WithEvents PanelTariff As DevExpress.XtraEditors.PanelControl
    Friend WithEvents ElreVexSpaceLabel16 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents TakeoverDate As ObdaBex.Workspace.ElreVexDateEdit
    ''' <summary>
    ''' A BarSubItem opens a submenu built from its own item links. An item such as
    ''' barBtnOptions_CaseNumber is reachable there only if it is linked into that submenu.
    ''' </summary>
    Friend WithEvents barBtnOptions As DevExpress.XtraBars.BarSubItem
    Friend WithEvents barBtnOptions_CaseNumber As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents menu_finance_debt_copy As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' The column fields are numbered with gaps, and GridColumn1 to GridColumn5 are listed apart
    ''' from GridColumn9 to GridColumn13 and GridColumn15. A column that no view owns is never
    ''' drawn, whatever its number.
    ''' </summary>
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn

    'Bevor kein Problem, das aber bei cached Update laufen kann!

    ''' <summary>
    ''' Dim at class level is Private in Visual Basic, so ProjSettings has the same scope as the
    ''' Private fields around it.
    ''' </summary>
    Dim ProjSettings As ModelSettings.ProjectSettings
    ''' <summary>
    ''' Starts at 0 until assigned.
    ''' </summary>
    Private ProjectId As Long
End Class
