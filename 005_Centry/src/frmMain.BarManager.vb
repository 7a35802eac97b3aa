' Declares the main form's DevExpress bar manager, its four edge dock controls and a background
' picture editor as WithEvents fields, so the form's event handlers can attach to them with
' Handles clauses.
Imports ObdaBex.Workspace
Imports ObdaBex.Database
Imports ObdaBex.Functions
Imports ObdaBex.Reporting
Imports System.Data.SqlClient
Imports DevExpress.XtraPrinting.ViewInfo.ColumnViewInfo
Imports ObdaBex.VoIP
Imports ObdaBex.Utilities

Partial Public Class frmMain
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Properties"
    Private WithEvents BM As DevExpress.XtraBars.BarManager
    ''' <summary>
    ''' One dock control per form edge; a DevExpress BarManager places docked bars into these.
    ''' </summary>
    Private WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Private WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Private WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Private WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Private WithEvents picBackground As DevExpress.XtraEditors.PictureEdit

#End Region
End Class
