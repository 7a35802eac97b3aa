''' <summary>
''' Preselects the contact strategy shared by a set of documents, then lets the user confirm a
''' choice. On load, the ids in DocArr go into a uniquely named global temp table, which is joined
''' to Document to get the distinct contact_strategy_id values and then dropped. DocArr must be set
''' before the form loads.
''' </summary>
Public Class frmDocumentContactStrategy

    Property DocArr As String()

    Public WriteOnly Property CaseCount As Integer
        Set(value As Integer)
            txtCaseCount.Text = value
        End Set
    End Property

    Private Sub frmDocumentContactStrategy_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

        Dim fsSQL As String = ""

        If DocArr IsNot Nothing Then

            'Kreiranje temp tablice
            Dim tempTable As String = "##tempDocuments_" + Guid.NewGuid().ToString("N")
            fsSQL = "create table " + tempTable + "(id bigint)"
            Common.ExecuteSQL(fsSQL)

            fsSQL = ""

            'Punjenje temp tablice
            For Each Document As String In DocArr
                Dim documentId As Long
                ' Non-numeric entries are skipped, so only parsed ids are concatenated into the
                ' SQL.
                If Long.TryParse(Document, documentId) Then
                    fsSQL += "INSERT INTO " + tempTable + " VALUES(" + documentId.ToString() + ") "
                End If
            Next

            Common.ExecuteSQL(fsSQL)

            fsSQL = "SELECT DISTINCT contact_strategy_id FROM Document INNER JOIN " + tempTable + " ON Document.id = " + tempTable + ".id"

            Dim datariKontaktStrategija As DataTable = Common.GetDataTable(fsSQL)

            'Brisanje temp tablice
            fsSQL = "DROP TABLE " + tempTable
            Common.ExecuteSQL(fsSQL)

            ' A strategy is preselected only when every matched document shares one non-null
            ' strategy; for example, strategies 5 and 5 give one row, while 5 and 7 give two rows
            ' and nothing is selected.
            If datariKontaktStrategija.Rows.Count() = 1 AndAlso datariKontaktStrategija.Rows(0).Item(0) IsNot DBNull.Value Then
                contact_strategy.ID = datariKontaktStrategija.Rows(0).Item(0)
            End If

        End If

    End Sub

    Private Sub pb_spremi_Click(sender As Object, e As EventArgs) Handles pb_spremi.Click

        ' Exiting without setting DialogResult keeps the form open until a strategy is chosen.
        If Not contact_strategy.IdExists Then
            ShowMessage("Odaberite strategiju kontaktiranja.", "")
            Exit Sub
        End If

        Me.DialogResult = System.Windows.Forms.DialogResult.OK

    End Sub

End Class
