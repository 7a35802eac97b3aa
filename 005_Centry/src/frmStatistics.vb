' Declares the controls of an XtraForm that shows statistics: a recap grid with its view, an
' analytics grid view, their columns, a print popup menu with one button, and fields that remember
' a grid and a chart.
Imports ObdaBex.Workspace
Imports DevExpress.XtraGrid
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStatistics
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring these WithEvents lets methods bind to their events with Handles clauses.
    ''' </summary>
    Friend WithEvents ProjectUserActionAnaliticsView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn22 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn23 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn24 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn26 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ProjectUserActionRecapGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents ProjectUserActionRecapView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn27 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn29 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn30 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' The popup menu's print button.
    ''' </summary>
    Friend WithEvents PrintPopUpMenuPrint As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PrintPopUpMenu As DevExpress.XtraBars.PopupMenu

#Region "Form Methods"

    ''' <summary>
    ''' Starts as Nothing until assigned, so code that reads it must allow for that.
    ''' </summary>
    Private CurrentFocusedGrid As GridControl
    ''' <summary>
    ''' Also starts as Nothing; it holds a chart rather than a grid.
    ''' </summary>
    Private CurrentFocusedChart As DevExpress.XtraCharts.ChartControl

#End Region

End Class
