' Declares, for one part of the partial PersonControl user control, the grid view, grid columns,
' lookup editor, tab page, popup container, labels and button it uses, plus two public events and
' two private fields. Because the controls are Friend WithEvents fields, Handles clauses in the
' class can attach to their events. NameChanged and DataAdded let outside code react when the
' header name changes or a history entry is added. None of these declarations holds logic.
Imports System.Data.SqlClient
Imports ObdaBex.Workspace
Imports ObdaBex.Database
Imports ObdaBex.Utilities
Imports ObdaBex.Functions
Imports ObdaBex.Reporting

Imports DMS.Helpers.Web
Imports Newtonsoft.Json
Imports System.ServiceModel
Imports System.Data.Common
Imports ObdaBex.Workspace.MainToolbar

Imports CentryInterface
Imports Centry.PersonControl.PersonComunicationActions

Imports DevExpress.XtraTreeList
Imports DevExpress.XtraCharts
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraReports
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid.Columns

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class PersonControl
    Inherits DevExpress.XtraEditors.XtraUserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents LeadershipView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn51 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' A RepositoryItemLookUpEdit is an editor template that grid columns can share for in-cell
    ''' lookups, so one instance can serve several columns.
    ''' </summary>
    Friend WithEvents LeadershipPersonTypeEdit As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents GridColumn55 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn56 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn57 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn58 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn59 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn60 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridView14 As DevExpress.XtraGrid.Views.Grid.GridView
    ''' <summary>
    ''' A StandaloneBarDockControl lets a toolbar dock inside the control's own layout rather than
    ''' at the edge of the form.
    ''' </summary>
    Friend WithEvents LeadershipStandaloneBarControl As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents PageOstalo As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents popupContainerRecordHistory As DevExpress.XtraBars.PopupControlContainer
    Friend WithEvents PersonHistory As PersonRecordHistoryControl
    Friend WithEvents ResidenceAddress As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Address As DevExpress.XtraEditors.LabelControl
    Friend WithEvents pb_change_name As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents IdNumber As DevExpress.XtraEditors.LabelControl
    Friend WithEvents IdNumber2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PersonName As DevExpress.XtraEditors.LabelControl


    'evento che comunica ad esterno che è stato effettuato un cambiamento del nome della persona nella testata
    Public Event NameChanged As NameChangedEventHandler

    'evento che comunica ad esterno che è stato effettuato un nuovo inserimento nella storia della persona
    Public Event DataAdded As DataAddedEventHandler


#Region "Employer"



#End Region

#Region "AdEarnings"

#End Region

#Region "RealEstate"

#End Region

#Region "MovableProperty"

#End Region

#Region "Leadership"


#End Region

#Region "Account"


#End Region

#Region "Assets"


#End Region


#Region "Data"


#End Region

    ''' <summary>
    ''' As a Guid this starts as Guid.Empty until assigned, unlike _PersonId, which starts as
    ''' Nothing.
    ''' </summary>
    Private _SID As Guid
    ''' <summary>
    ''' Nullable, so it can hold Nothing; check HasValue before reading Value, because Value throws
    ''' InvalidOperationException when it is empty.
    ''' </summary>
    Private _PersonId As Long?

End Class
