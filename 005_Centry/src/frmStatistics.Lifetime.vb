Imports ObdaBex.Functions
Imports DevExpress.XtraEditors
Imports DevExpress.XtraCharts
Imports ObdaBexCommandHandler
Imports ObdaBex.VoIP
Imports DevExpress.XtraTreeList

Partial Class frmStatistics
    Inherits DevExpress.XtraEditors.XtraForm

    'Richiesto da Progettazione Windows Form

    Dim iGeneralTimerElapsed As Integer = 0
    Private WithEvents GeneralTimer As New Timer

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on explicit disposal, never from the finalizer; components
        ' stays Nothing when the designer creates none.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
