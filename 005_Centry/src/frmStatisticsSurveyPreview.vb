Imports System.IO
Imports System.Xml.Serialization
Imports DevExpress.XtraReports.UI
Imports ObdaBex.Functions.Functions

''' <summary>
''' The surveys of the main window's statistics menu (Upitnici): for the chosen project, every
''' answer of each survey question with its count and share (GetReportDataSource), shown in the
''' grid and previewed through the project's survey print template (survey_print_template).
''' </summary>
Public Class frmStatisticsSurveyPreview

    Private dtSurvey As DataTable

    Private Sub frmStatisticsSurveyPreview_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            lookupProject.Properties.DataSource = Common.GetDataTable("SELECT id, name, survey_print_template FROM project WHERE ISNULL(active,0)=1 ORDER BY name")
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub lookupProject_EditValueChanged(sender As Object, e As EventArgs) Handles lookupProject.EditValueChanged
        Dim projectId As Long = DBNullLong(lookupProject.EditValue)
        If projectId <= 0 Then Exit Sub
        Try
            dtSurvey = GetReportDataSource(ReportType.Survey, projectId)
            SurveyGrid.DataSource = dtSurvey
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub btnReport_Click(sender As Object, e As EventArgs) Handles btnReport.Click
        Dim project As DataRowView = lookupProject.GetSelectedDataRow()
        If project Is Nothing OrElse dtSurvey Is Nothing Then Exit Sub
        Dim template As String = DBNullStr(project("survey_print_template"))
        If template = "" Then
            ShowMessage("Projekt nema predložak ispisa upitnika.", "")
            Exit Sub
        End If
        Try
            ' The template file wraps the report layout as a Base64 string, as the report
            ' administration stores it.
            Dim Report As ObdaBex.Reporting.Report
            Using xmlStream As New MemoryStream(FileSystem.mdlFileSystem.GetFile("", template))
                Report = New XmlSerializer(GetType(ObdaBex.Reporting.Report)).Deserialize(xmlStream)
            End Using
            If Report.Report_layout Is Nothing Then Exit Sub
            Dim rep As New XtraReport
            Using memStream As New MemoryStream(Convert.FromBase64String(Report.Report_layout))
                rep.LoadLayout(memStream)
            End Using
            rep.DataSource = dtSurvey
            rep.DataMember = "Survey"
            rep.DisplayName = lookupProject.Text
            PreviewReport(rep)
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        PrintGrid(SurveyGrid, "Ispis - Upitnici", True, Nothing, Nothing, Nothing)
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Close()
    End Sub

End Class
