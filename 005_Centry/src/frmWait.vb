''' <summary>
''' The wait window behind ShowWaitForm and KillWaitForm: a caption and a description over a
''' running bar, shown while a long piece of work holds the GUI thread.
''' </summary>
Public Class frmWait
    Inherits DevExpress.XtraWaitForm.WaitForm

    Private ReadOnly progressPanel As New DevExpress.XtraWaitForm.ProgressPanel With {.Dock = DockStyle.Fill, .Caption = "Molimo pričekajte", .Description = "Učitavanje..."}

    Public Sub New()
        ClientSize = New Size(246, 66)
        ShowInTaskbar = False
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
