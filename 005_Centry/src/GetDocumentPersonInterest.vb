' Looks up the interest name for the typed document person id in a SQL Server database and shows
' it in the label when the button is clicked.
Imports ObdaBex.Functions.Functions

Public Class GetDocumentPersonInterest
    Private Sub btnGetInterest_Click(sender As Object, e As EventArgs) Handles btnGetInterest.Click
        ' Common is replaced with a new connection on every click.
        Common = New ObdaBex.Database.DatabaseLayer(ObdaBex.Database.DatabaseLayer.eDatabaseType.SqlServer)
        Common.Connect(My.Settings.InterestServer, "db_user", "<password>", "Centry", "")

        Dim q = "select name from interest_head where id = " & GetInterestId(DBNullLong(txtDocumentPersonId.Text))
        Dim InterestName = Common.GetSingleValue(q)

        lblInterest.Text = InterestName.ToString
    End Sub
End Class
