Imports Centry
Public Class frmGeneratedSurvey
    Private dt As New DataTable
    Public SurveyFont As String = ""
    Public SurveyFontSize As Decimal = 0

    ''' <summary>
    ''' Without a table, dt stays empty rather than Nothing.
    ''' </summary>
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Public Sub New(ByVal datatab As DataTable)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        dt = datatab
    End Sub

    ''' <summary>
    ''' SurveyFont and SurveyFontSize are read only here, so set them before showing the form.
    ''' </summary>
    Private Sub frmGeneratedSurvey_Load(sender As Object, e As EventArgs) Handles Me.Load
        genSurvey.SurveyFont = SurveyFont
        genSurvey.SurveyFontSize = SurveyFontSize
        genSurvey.SetDataTableData(dt)
    End Sub
End Class
