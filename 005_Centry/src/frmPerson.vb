Imports DevExpress.XtraGrid.Views.Grid
Imports System.ComponentModel
Imports System.ServiceModel
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors.Calendar
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports ObdaBex.VoIP
Imports ObdaBex.VoIP.VoIPManager
Imports ObdaBex.VoIP.VoIPCalls
Imports ObdaBex.Database
Imports ObdaBex.Utilities
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmPerson
  Inherits ObdaBex.Workspace.ElreVexEditForm

  'Required by the Windows Form Designer
  Private components As System.ComponentModel.IContainer

  ''' <summary>
  ''' Friend WithEvents lets any part of this partial class bind handlers to these fields with a
  ''' Handles clause. Assigning a new instance to such a field moves those handlers from the old
  ''' object to the new one, so replacing a bar or button at run time keeps its click handling.
  ''' </summary>
  Friend WithEvents Bar7 As DevExpress.XtraBars.Bar
  ''' <summary>
  ''' The Employer buttons set a pattern that all eight named groups here follow: one new, one edit
  ''' and one delete button. A group added later would need all three fields to match.
  ''' </summary>
  Friend WithEvents menu_employer_new As DevExpress.XtraBars.BarButtonItem
  Friend WithEvents menu_employer_edit As DevExpress.XtraBars.BarButtonItem
  Friend WithEvents menu_employer_delete As DevExpress.XtraBars.BarButtonItem
  Friend WithEvents Bar10 As DevExpress.XtraBars.Bar
  ''' <summary>
  ''' The AdEarnings buttons follow the same new, edit and delete pattern as the Employer buttons
  ''' above.
  ''' </summary>
  Friend WithEvents menu_AdEarnings_new As DevExpress.XtraBars.BarButtonItem
  Friend WithEvents menu_AdEarnings_edit As DevExpress.XtraBars.BarButtonItem
  Friend WithEvents menu_AdEarnings_delete As DevExpress.XtraBars.BarButtonItem
  Friend WithEvents Bar11 As DevExpress.XtraBars.Bar
  Friend WithEvents menu_RealEstate_new As DevExpress.XtraBars.BarButtonItem
  Friend WithEvents menu_RealEstate_edit As DevExpress.XtraBars.BarButtonItem
  Friend WithEvents menu_RealEstate_delete As DevExpress.XtraBars.BarButtonItem
  Friend WithEvents Bar12 As DevExpress.XtraBars.Bar
  ''' <summary>
  ''' MovableProperty and RealEstate are separate groups, each with its own new, edit and delete
  ''' buttons.
  ''' </summary>
  Friend WithEvents menu_MovableProperty_new As DevExpress.XtraBars.BarButtonItem
  Friend WithEvents menu_MovableProperty_edit As DevExpress.XtraBars.BarButtonItem
  Friend WithEvents menu_MovableProperty_delete As DevExpress.XtraBars.BarButtonItem
  Friend WithEvents Bar14 As DevExpress.XtraBars.Bar
  Friend WithEvents menu_Leadership_new As DevExpress.XtraBars.BarButtonItem
  Friend WithEvents menu_Leadership_edit As DevExpress.XtraBars.BarButtonItem
  Friend WithEvents menu_Leadership_delete As DevExpress.XtraBars.BarButtonItem
  Friend WithEvents Bar15 As DevExpress.XtraBars.Bar
  ''' <summary>
  ''' The Assets and Account groups each declare their own three buttons, so their handlers stay
  ''' independent of each other.
  ''' </summary>
  Friend WithEvents menu_Assets_new As DevExpress.XtraBars.BarButtonItem
  Friend WithEvents menu_Assets_edit As DevExpress.XtraBars.BarButtonItem
  Friend WithEvents menu_Assets_delete As DevExpress.XtraBars.BarButtonItem
  Friend WithEvents Bar16 As DevExpress.XtraBars.Bar
  Friend WithEvents menu_Account_new As DevExpress.XtraBars.BarButtonItem
  Friend WithEvents menu_Account_edit As DevExpress.XtraBars.BarButtonItem
  Friend WithEvents menu_Account_delete As DevExpress.XtraBars.BarButtonItem
  Friend WithEvents Bar17 As DevExpress.XtraBars.Bar
  ''' <summary>
  ''' The Data group is the last of the eight button groups and completes the repeated triple.
  ''' </summary>
  Friend WithEvents menu_Data_new As DevExpress.XtraBars.BarButtonItem
  Friend WithEvents menu_Data_edit As DevExpress.XtraBars.BarButtonItem
  Friend WithEvents menu_Data_delete As DevExpress.XtraBars.BarButtonItem
  ''' <summary>
  ''' A DevExpress BarManager docks its bars into BarDockControl areas. Four of them normally cover
  ''' the top, bottom, left and right edges of the form.
  ''' </summary>
  Friend WithEvents BarDockControl1 As DevExpress.XtraBars.BarDockControl
  Friend WithEvents BarDockControl2 As DevExpress.XtraBars.BarDockControl
  Friend WithEvents BarDockControl3 As DevExpress.XtraBars.BarDockControl
  Friend WithEvents BarDockControl4 As DevExpress.XtraBars.BarDockControl
  ''' <summary>
  ''' Status and action buttons come only as add and delete pairs with no edit button, unlike the
  ''' menu groups above.
  ''' </summary>
  Friend WithEvents barBtnAddStatus As DevExpress.XtraBars.BarButtonItem
  Friend WithEvents barBtnStatusDelete As DevExpress.XtraBars.BarButtonItem
  Friend WithEvents barBtnActionAdd As DevExpress.XtraBars.BarButtonItem
  Friend WithEvents barBtnActionDelete As DevExpress.XtraBars.BarButtonItem
  ''' <summary>
  ''' The three DocPos buttons are told apart only by number, so their meaning rests on how each one
  ''' is set up and handled.
  ''' </summary>
  Friend WithEvents barBtnDocPos1 As DevExpress.XtraBars.BarButtonItem
  Friend WithEvents barBtnDocPos2 As DevExpress.XtraBars.BarButtonItem
  Friend WithEvents barBtnDocPos3 As DevExpress.XtraBars.BarButtonItem
  ''' <summary>
  ''' Pages of an XtraTabControl share one display area and show one at a time. Here that is the
  ''' main data page and the extended fields page.
  ''' </summary>
  Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
  Friend WithEvents PageMainData As DevExpress.XtraTab.XtraTabPage
  Friend WithEvents PageExtendedFields As DevExpress.XtraTab.XtraTabPage
  ''' <summary>
  ''' PanelExtFields is typed as ObdaBex.Workspace.ElreVexScrollableControl, which comes from the
  ''' same namespace as this form's base class, ElreVexEditForm.
  ''' </summary>
  Friend WithEvents PanelExtFields As ObdaBex.Workspace.ElreVexScrollableControl
  ''' <summary>
  ''' GridColumn1 is a DevExpress grid column field. Its caption and data binding are set on the
  ''' column object, not in this declaration.
  ''' </summary>
  Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn

#Region "  Events "
  ''' <summary>
  ''' The argument list is fixed by the OnDataChangedEventHandler delegate. Subscribers attach with
  ''' AddHandler or a Handles clause on a WithEvents reference. RaiseEvent with no subscribers does
  ''' nothing, so the raiser needs no null check.
  ''' </summary>
  Public Event OnDataChanged As OnDataChangedEventHandler
#End Region

#Region "  Vars "

  '--Employer

  '--AdEarnings

  '--RealEstate

  '--MovableProperty

  '--Leadership

  '--Account 

  '--Assets

  '--Data

  ''' <summary>
  ''' Nothing until assigned. Check HasValue before reading Value, because Value throws
  ''' InvalidOperationException when there is none. A comparison such as _PersonId = 5 made while it
  ''' is Nothing yields Nothing, and an If treats that as False.
  ''' </summary>
  Private _PersonId As System.Nullable(Of Long)
#End Region

End Class
