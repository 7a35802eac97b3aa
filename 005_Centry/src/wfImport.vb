''' <summary>
''' The wait form frmImport's splash screen manager (ssmImport) shows while an import runs: a
''' caption and a description over a marquee bar.
''' </summary>
Public Class wfImport
    Inherits DevExpress.XtraWaitForm.WaitForm

    Private ReadOnly progressPanel As New DevExpress.XtraWaitForm.ProgressPanel With {.Dock = DockStyle.Fill, .Caption = "Import", .Description = "Import podataka u tijeku..."}

    Public Sub New()
        ClientSize = New Size(246, 66)
        Controls.Add(progressPanel)
    End Sub

    Public Overrides Sub SetCaption(ByVal caption As String)
        MyBase.SetCaption(caption)
        progressPanel.Caption = caption
    End Sub

    Public Overrides Sub SetDescription(ByVal description As String)
        MyBase.SetDescription(description)
        progressPanel.Description = description
    End Sub
End Class
