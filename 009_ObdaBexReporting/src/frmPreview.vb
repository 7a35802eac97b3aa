' Declares a print-preview form that derives from ElreVexSearchForm and exposes print-preview
' toolbar items as WithEvents fields, so handlers can attach to them with Handles clauses. It also
' publishes events for export, print, refresh, orientation, report changes and
' first/previous/next/last navigation, which a host form subscribes to. A private collation value
' is kept as form-level state.
Imports ObdaBex.Workspace
Imports DevExpress.XtraPrinting.Preview

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Friend Class frmPreview
    Inherits ElreVexSearchForm

#Region " Windows Form Designer generated code "
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

#End Region


    ''' <summary>
    ''' WithEvents lets these items be wired to handlers through Handles, and Friend makes them
    ''' reachable across the assembly.
    ''' </summary>
    Friend WithEvents PrintPreviewBarCheckItem9 As DevExpress.XtraPrinting.Preview.PrintPreviewBarCheckItem
    Friend WithEvents PrintPreviewBarCheckItem10 As DevExpress.XtraPrinting.Preview.PrintPreviewBarCheckItem
    Friend WithEvents PrintPreviewBarCheckItem11 As DevExpress.XtraPrinting.Preview.PrintPreviewBarCheckItem
    Friend WithEvents PrintPreviewBarCheckItem12 As DevExpress.XtraPrinting.Preview.PrintPreviewBarCheckItem
    Friend WithEvents PrintPreviewBarCheckItem13 As DevExpress.XtraPrinting.Preview.PrintPreviewBarCheckItem
    Friend WithEvents PrintPreviewBarCheckItem14 As DevExpress.XtraPrinting.Preview.PrintPreviewBarCheckItem
    Friend WithEvents PrintPreviewBarCheckItem15 As DevExpress.XtraPrinting.Preview.PrintPreviewBarCheckItem
    Friend WithEvents PrintPreviewBarCheckItem16 As DevExpress.XtraPrinting.Preview.PrintPreviewBarCheckItem
    Friend WithEvents PrintPreviewBarCheckItem17 As DevExpress.XtraPrinting.Preview.PrintPreviewBarCheckItem
    ''' <summary>
    ''' The type name needs no qualifier because DevExpress.XtraPrinting.Preview is imported.
    ''' </summary>
    Friend WithEvents PrintPreviewSubItem2 As PrintPreviewSubItem

    ''' <summary>
    ''' Each event has its own delegate type, so a subscriber must match that delegate's signature.
    ''' In VB, RaiseEvent with no subscribers does nothing.
    ''' </summary>
    Public Event OnExport As OnExportEventHandler
    Public Event OnPrintClick As OnPrintClickEventHandler
    Public Event OnRefreshClick As OnRefreshClickEventHandler
    Public Event OnOrientationClick As OnOrientationClickEventHandler
    Public Event OnReportChanged As OnReportChangedEventHandler
    Public Event OnMoveFirstClick As OnMoveFirstClickEventHandler
    Public Event OnMovePreviousClick As OnMovePreviousClickEventHandler
    Public Event OnMoveNextClick As OnMoveNextClickEventHandler
    Public Event OnMoveLastClick As OnMoveLastClickEventHandler

    ''' <summary>
    ''' Collation setting of type Variables.ElreVexCollationType, kept as form state.
    ''' </summary>
    Private _Collation As Variables.ElreVexCollationType
End Class
