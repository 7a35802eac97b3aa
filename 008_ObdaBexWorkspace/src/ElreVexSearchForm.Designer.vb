Partial Class ElreVexSearchForm
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'ElreVexSearchForm
        '
        Me.ClientSize = New System.Drawing.Size(284, 261)
        Me.Name = "ElreVexSearchForm"
        Me.ResumeLayout(False)

    End Sub

End Class
