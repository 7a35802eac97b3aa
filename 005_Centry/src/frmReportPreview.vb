Imports DevExpress.XtraReports.UI

''' <summary>
''' Preview of one report in a tab of the main window (PreviewReport in mdlFunctions opens it):
''' the report's document is built and shown with print, export and zoom commands.
''' </summary>
Public Class frmReportPreview
    Private ReadOnly PreviewedReport As XtraReport

    Public Sub New(ByVal Report As XtraReport, ByVal Title As String)
        InitializeComponent()
        PreviewedReport = Report
        Me.Text = Title
    End Sub

    Private Sub frmReportPreview_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            PreviewedReport.CreateDocument(False)
            PControl.PrintingSystem = PreviewedReport.PrintingSystem
            PrintBarManager1.PrintControl = PControl
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub
End Class
