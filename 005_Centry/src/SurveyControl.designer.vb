Partial Public Class SurveyControl
    Inherits DevExpress.XtraEditors.XtraScrollableControl

    Private Sub InitializeComponent()
        Me.SuspendLayout()
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Options.UseBackColor = True
        CreateMainPanel()
        Me.ResumeLayout(False)
    End Sub

End Class
