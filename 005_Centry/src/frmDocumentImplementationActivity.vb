' Lets the user confirm one implementation activity for documents given as ID strings in DocArr.
' On load, the IDs go into a temporary table that is joined to Document, and the activity is
' preselected if all of those documents share it.
Imports ObdaBex.Workspace

Public Class frmDocumentImplementationActivity
    ''' <summary>
    ''' DocArr must be set before the form loads; if it is Nothing, the lookup is skipped.
    ''' </summary>
    Public Property DocArr As String()
    Public WriteOnly Property CaseCount() As Integer
        Set(ByVal value As Integer)
            txtCaseCount.Text = CStr(value)
        End Set
    End Property

    Private Sub pb_spremi_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_spremi.Click
        If Not implementation_activity.IdExists Then
            ShowMessage("Odaberite realizaciju aktivnosti.", "")
            Exit Sub
        End If
        DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub frmDocumentImplementationActivity_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim SQLString As String = ""
        If Not DocArr Is Nothing Then
            ' The GUID suffix keeps concurrent dialogs from sharing one global ## table name.
            Dim tempTable As String = "##tempDocuments_" & Guid.NewGuid().ToString("N")
            SQLString = "create table " & tempTable & "(id bigint)"
            Common.ExecuteSQL(SQLString)
            Dim dt As DataTable = Nothing
            Try
                SQLString = ""
                For Each item As String In DocArr
                    Dim docId As Long
                    ' Entries that are not numbers are skipped, so "12","x" yields a single
                    ' INSERT.
                    If Long.TryParse(item, docId) Then
                        SQLString = SQLString & "INSERT INTO " & tempTable & " VALUES(" & docId.ToString() & ") "
                    End If
                Next
                Common.ExecuteSQL(SQLString)
                SQLString = "SELECT DISTINCT implementation_activity_id FROM Document " & _
                     "INNER JOIN " & tempTable & " ON Document.id = " & tempTable & ".id"
                dt = Common.GetDataTable(SQLString)
            Finally
                ' Dropped after reading the result, and on an error as well.
                SQLString = "DROP TABLE " & tempTable
                Common.ExecuteSQL(SQLString)
            End Try
            ' Preselect only when exactly one non-null activity is found; otherwise the user
            ' chooses.
            If dt.Rows.Count = 1 AndAlso dt.Rows(0)(0) IsNot System.DBNull.Value Then
                implementation_activity.ID = CType(dt.Rows(0)(0), Long?)
            End If
        End If
    End Sub

End Class
