Imports System.Timers
Imports ObdaBex.Database
Imports ObdaBex.Reporting
Imports ObdaBex.Workspace
Imports ObdaBex.Utilities
Imports ObdaBex.VoIP
Imports ObdaBex.License
Imports ObdaBex.Functions
Imports CentryInterface
Imports Newtonsoft.Json
Imports System.ServiceModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMain
    Inherits DevExpress.XtraEditors.XtraForm

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declared WithEvents, so every method with a Handles clause naming this field is attached
    ''' when the field is assigned, and moves over if another manager is assigned later. Child forms
    ''' appear as tabs only when this form is an MDI container and the manager's MdiParent is set to
    ''' it.
    ''' </summary>
    Friend WithEvents MDI As DevExpress.XtraTabbedMdi.XtraTabbedMdiManager

    ''' <summary>
    ''' A BarStaticItem shows whatever its Caption holds, so a change of server or user is displayed
    ''' only when code writes that Caption again.
    ''' </summary>
    Friend WithEvents StatusLabelServer As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents StatusLabelUser As DevExpress.XtraBars.BarStaticItem
    ''' <summary>
    ''' Its command runs from the ItemClick event, which a method reaches through a Handles clause
    ''' on this field. The same item can sit in several bars or menus through separate links, and
    ''' all of them raise that one event.
    ''' </summary>
    Friend WithEvents pb_logoff As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' Friend access lets any code in this assembly reach these login fields. Assigning a new
    ''' instance to one of them moves Handles clauses to the new control but leaves the old control
    ''' on the form.
    ''' </summary>
    Friend WithEvents password As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents username As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents Servers As ObdaBex.Workspace.ElreVexLookUpEdit
    Friend WithEvents pb_exit As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_login As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents lblLoginError As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents LoginPanel As ObdaBex.Workspace.ElreVexGroupControl
    Friend WithEvents ElreVexPanelControl1 As ObdaBex.Workspace.ElreVexPanelControl
    Friend WithEvents ElreVexLabelControl2 As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents ElreVexLabelControl1 As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents ElreVexPictureEdit1 As ObdaBex.Workspace.ElreVexPictureEdit
    Friend WithEvents LoginInsidePanel As ObdaBex.Workspace.ElreVexPanelControl
    Friend WithEvents LoginWaitLabel As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents LastErrorPanel As ObdaBex.Workspace.ElreVexGroupControl
    Friend WithEvents VoIPControl As ObdaBex.VoIP.VoIPSoftPhoneControl
    Friend WithEvents VoIPMonitor As ObdaBex.VoIP.VoIPSoftPhoneStatusMonitorControl

    Friend WithEvents pb_subscription As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_demo_license As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' A PopupControlContainer stays hidden until an owner shows it, and it needs its Manager set
    ''' to a BarManager to do so. The controls placed inside it are therefore not visible on the
    ''' form itself.
    ''' </summary>
    Friend WithEvents LoginHelpPopUp As DevExpress.XtraBars.PopupControlContainer
    Friend WithEvents LoginInfoHelp As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents pb_help As ObdaBex.Workspace.ElreVexDropDownButton
    Friend WithEvents pictureBoxCentry As PictureBox
    ''' <summary>
    ''' A PopupMenu appears only on a ShowPopup call at a screen point, and it lists the links added
    ''' to it. What it offers follows its own ItemLinks, not the bar menu.
    ''' </summary>
    Friend WithEvents VoIPPopUpMenu As DevExpress.XtraBars.PopupMenu
    ''' <summary>
    ''' A Bar shows items through links, so one item can appear here and in a popup at once. Setting
    ''' the item's Visibility hides all of its links together.
    ''' </summary>
    Friend WithEvents CentryMenu As DevExpress.XtraBars.Bar
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' A BarSubItem opens a drop-down of the links added to it. The items that run commands are the
    ''' BarButtonItems, each with its own ItemClick.
    ''' </summary>
    Friend WithEvents pb_menu_project As DevExpress.XtraBars.BarSubItem
    Friend WithEvents pb_menu_project_list As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_menu_project_import As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_menu_project_data_processing As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_menu_project_data_validation As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_menu_data As DevExpress.XtraBars.BarSubItem
    Friend WithEvents pb_menu_statistics As DevExpress.XtraBars.BarSubItem
    Friend WithEvents pb_menu_administration As DevExpress.XtraBars.BarSubItem
    Friend WithEvents pb_menu_help As DevExpress.XtraBars.BarSubItem
    Friend WithEvents pb_menu_data_import As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_menu_data_export As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_menu_data_rollback As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_menu_data_partner As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_menu_data_status As DevExpress.XtraBars.BarSubItem
    Friend WithEvents pb_menu_data_document_status As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_menu_data_educational_status As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_menu_data_employment_status As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_menu_data_action As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_menu_data_marital_status As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_menu_statistics_project As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_menu_statistics_survey As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_menu_statistics_analysis As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_menu_administration_system As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_menu_administration_activity As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_menu_administration_user As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_menu_administration_group As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_menu_administration_voip As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_menu_help_instruction As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_menu_help_license As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_menu_help_update As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_menu_help_subscription As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_menu_help_about As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_menu_skin_gallery As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GalleryPopUpMenu As DevExpress.XtraBars.PopupMenu
    Friend WithEvents BarSubItem7 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents pb_menu_call_center As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem30 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_menu_payment_type As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_menu_data_person_type As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_menu_data_vehicle_type As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents dw As DevExpress.XtraBars.Bar
    Friend WithEvents pb_menu_data_assets_type As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_menu_data_person_behavior As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_menu_data_company_status As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_menu_data_company_type As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_menu_options As DevExpress.XtraBars.BarSubItem
    ''' <summary>
    ''' This item fills itself at run time with one entry per open MDI child and activates the
    ''' chosen one. It lists nothing unless this form hosts MDI children.
    ''' </summary>
    Friend WithEvents pb_menu_options_window As DevExpress.XtraBars.BarMdiChildrenListItem
    Friend WithEvents pb_menu_options_close_all As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_menu_project_workflow As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_menu_project_manage As DevExpress.XtraBars.BarSubItem
    Friend WithEvents pb_menu_data_processing As DevExpress.XtraBars.BarSubItem
    Friend WithEvents pb_menu_case As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_menu_data_processing_sms_create As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_menu_data_country As DevExpress.XtraBars.BarButtonItem

    ''' <summary>
    ''' Like the menu items above, each of these raises ItemClick when clicked. Enabled or
    ''' Visibility set on an item applies to every link that shows it.
    ''' </summary>
    Friend WithEvents pb_input_invoices As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_invoices As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_menu_document_type As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_tariff_calculation As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_tariff_calculation_type As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_tariff As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_menu_business_space As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_menu_payment_device As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_menu_content_type As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_menu_content As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_menu_contacting As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_menu_contacting_status As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' Like the other status items, this shows whatever its Caption holds. lblVersion below is a
    ''' separate control with its own Text, so writing one leaves the other unchanged.
    ''' </summary>
    Friend WithEvents StatusVersion As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents lblVersion As DevExpress.XtraEditors.LabelControl

#Region " Variables"
    ''' <summary>
    ''' A public field that stays Nothing until code assigns a form to it, and any caller holding
    ''' this form can replace it. Since it is not WithEvents, the reminder form's events reach here
    ''' only through AddHandler.
    ''' </summary>
    Public ReminderForm As frmCustomReminderForm

    ''' <summary>
    ''' RaiseEvent on these with no handler attached does nothing and raises no error, so a listener
    ''' has to subscribe before the first raise to receive it.
    ''' </summary>
    Public Delegate Sub CheckForUpdateEventHandler()
    ''' <summary>
    ''' Like CheckForUpdateEventHandler, these take no parameters, so a handler learns nothing about
    ''' which form raised the event or why.
    ''' </summary>
    Public Delegate Sub StartUpdateEventHandler()
    Public Delegate Sub UpdateRestartEventHandler()

    ''' <summary>
    ''' Handlers run one after another on the thread that executes RaiseEvent, in the order they
    ''' were attached. An exception in one goes back to that caller, and the later handlers do not
    ''' run.
    ''' </summary>
    Public Event CheckForUpdate As CheckForUpdateEventHandler
    ''' <summary>
    ''' Visual Basic allows RaiseEvent only inside the type that declares the event, so outside code
    ''' can attach or detach handlers but cannot raise these events.
    ''' </summary>
    Public Event StartUpdate As StartUpdateEventHandler
    ''' <summary>
    ''' A handler attached with AddHandler stays until RemoveHandler. If a listener lives shorter
    ''' than this form and does not detach, this form keeps it referenced through the event.
    ''' </summary>
    Public Event UpdateRestart As UpdateRestartEventHandler
    ''' <summary>
    ''' Nothing until an update window is created, so it has to be checked before any call on it.
    ''' </summary>
    Dim UpdateForm As frmUpdate

    ''' <summary>
    ''' The callback of a System.Threading.Timer runs on a thread-pool thread, so any change to
    ''' controls made from it has to go through Invoke or BeginInvoke. This field also keeps the
    ''' timer referenced, since a Threading.Timer with no live reference can be collected and stop
    ''' firing.
    ''' </summary>
    Dim notificationsTimer As Threading.Timer

    ''' <summary>
    ''' Not declared WithEvents, so its ItemClick handler has to be attached with AddHandler, or
    ''' clicking the item runs nothing.
    ''' </summary>
    Dim incomingMessages As DevExpress.XtraBars.BarButtonItem

#End Region 'Variables

End Class
