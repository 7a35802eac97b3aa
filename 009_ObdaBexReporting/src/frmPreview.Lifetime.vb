' Handles the preview form's lifetime: the constructor builds the designer controls, disposal
' releases the component container before the base form, and the fields hold the chosen printer,
' duplex and orientation, which start empty, one-sided and portrait.
Imports ObdaBex.Workspace
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting
Imports System.Runtime.InteropServices
Imports System.Drawing.Printing
Imports System.IO.Compression
Imports DevExpress
Imports ObdaBex.Reporting.Variables
Imports ObdaBex.Reporting.frmTagsAUSL

Partial Friend Class frmPreview
    Inherits ElreVexSearchForm

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components may be Nothing, so it is checked first; it is released only when disposing is
        ' True, meaning an explicit Dispose call rather than finalization.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form

    Private _SelectedPrinter As String = ""
    Private _Duplex As ElreVexDuplexType = ElreVexDuplexType.OneSided
    Private _Orientation As ElreVexOrientationType = ElreVexOrientationType.Portrait
End Class
