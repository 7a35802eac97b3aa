Partial Class ElreVexClassicForm
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub InitializeComponent()
        SuspendLayout()
        '
        'ElreVexClassicForm
        '
        ClientSize = New System.Drawing.Size(324, 292)
        Name = "ElreVexClassicForm"
        ResumeLayout(False)

    End Sub
End Class
