''' <summary>
''' Tests a SQL Server connection as soon as the form loads, using the public Server, Username,
''' Password and Catalog fields, which the caller must set before Load fires. It shows a blue
''' in-progress message, then opens and closes a connection, and writes either a success message or
''' the exception text into ResultText.
''' </summary>
Public Class frmDatabaseConnectionTest

    Public Server As String
    Public Username As String
    Public Password As String
    Public Catalog As String

    Private Sub frmDatabaseConnectionTest_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

            ' The form is shown and repainted before connecting so the progress message is visible
            ' while Connect blocks the UI thread.
            Show()
            Refresh()

            With ResultText
                .Font = New Drawing.Font("Verdana", 10, FontStyle.Bold)
                .Height = Height - 100
                .ForeColor = Color.Blue
                .Text = "Database connection test in progress..."
            End With

            Refresh()

            Dim DBHandler As New ObdaBex.Database.DatabaseLayer(ObdaBex.Database.DatabaseLayer.eDatabaseType.SQLServer)
            Dim MSSQL_ConnectionDetails As New ObdaBex.Database.DatabaseLayer.SQLClientConnectionProperties
            With MSSQL_ConnectionDetails
                .Catalog = Catalog
                .DataSource = Server
                .Username = Username
                .Password = Password
            End With

            ' The test only checks whether Connect throws; the connection is closed straight away.
            DBHandler.Connect(MSSQL_ConnectionDetails)
            DBHandler.Disconnect()

            ResultText.Text = "Uspješno spajanje na server."

        Catch ex As Exception
            ' On failure the same area turns red and shows the exception message.
            With ResultText
                .Font = New Drawing.Font("Verdana", 10, FontStyle.Bold)
                .Height = Height - 100
                .ForeColor = Color.Red
                .Text = ex.Message
            End With
        End Try
    End Sub
End Class
