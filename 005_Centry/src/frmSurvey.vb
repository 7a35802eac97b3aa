' Designer half of the frmSurvey form: the constructor builds its controls through
' InitializeComponent, the fields hold form-wide state, and Dispose releases the component
' container before the base form cleans up.
Imports ObdaBex.Workspace
Imports DevExpress.XtraBars
Imports DevExpress.XtraPrinting.Native
Imports ObdaBex.Database
Imports DevExpress.XtraEditors
Imports ObdaBex.Utilities
Imports DevExpress.XtraPrinting
Imports Newtonsoft.Json.Linq
Imports System.Drawing.Drawing2D
Imports DevExpress.DataProcessing.InMemoryDataProcessor
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraTreeList.Columns

Partial Public Class frmSurvey
    Inherits DevExpress.XtraEditors.XtraForm

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declared without an As clause, so its type depends on the project's Option Infer and Option
    ''' Strict settings.
    ''' </summary>
    Dim iPosition = 0
    Dim dtPosition As New DataTable
    Dim dtGroup As New DataTable
    Dim sControl As String = ""
    Dim iParentId As Integer = 0
    Dim sGroupParentControl As String = ""
    Dim dtVisibilityCondition As New DataTable
    Dim sDefaultFont As String = ""
    Dim dFontSize As Decimal = 0
    Dim dNumericMin As Decimal = 0
    Dim dNumericMax As Decimal = 0

    ''' <summary>
    ''' InitializeComponent must run first, before any code touches the form's controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The check skips disposal when Dispose comes from finalization or when no components were
        ' ever created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs in every case, so the base form still frees its own resources.
        MyBase.Dispose(disposing)
    End Sub

End Class
