''' <summary>
''' Lets the user pick import definitions that belong to other projects and copy them into the
''' project passed to the constructor. Load fills the grid from a view and adds a Boolean "check"
''' column, which the select-all and uncheck-all buttons set on every row. Save then runs
''' CopyImportDefinition once for each checked row.
''' </summary>
Public Class frmCopyProc
    Public ProjectID As Integer = 0

    Dim dtProc As New DataTable

    Public Sub New(id As Integer)
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        ProjectID = id

    End Sub


    Private Sub FillDataGrid()
        ' ProjectID is joined straight into the SQL; with ProjectID 5, every definition whose
        ' project_id is not 5 is listed.
        Dim query = "SELECT * FROM vwProject_import_definition WHERE project_id <> " & ProjectID
        dtProc = mdlVariables.Common.GetDataTable(query)
        ' The check column is added after the query, so every row starts unchecked.
        dtProc.Columns.Add("check", GetType(Boolean))
        ObdaBex.Functions.Functions.FillDataColumnWithValue(dtProc, "check", False)
        gridImportProc.DataSource = dtProc
    End Sub


    Private Sub frmCopyProc_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        With dtProc.Columns
            .Add("id")
            .Add("name")
            .Add("description")
            .Add("type")
            .Add("project_id")
        End With

        FillDataGrid()
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Try

            Dim procParams(2) As ObdaBex.Database.DatabaseLayerParameter
            procParams(0) = New ObdaBex.Database.DatabaseLayerParameter("@projectID", ObdaBex.Database.Types.DatabaseLayerDBType.Number)
            procParams(0).Value = ProjectID
            procParams(1) = New ObdaBex.Database.DatabaseLayerParameter("@importDefinitionID", ObdaBex.Database.Types.DatabaseLayerDBType.Number)


            ' Both procedure parameters are built once; only @importDefinitionID changes per
            ' checked row.
            For i = 0 To viewImportProc.DataRowCount - 1
                If viewImportProc.GetRowCellValue(i, "check") = True Then
                    procParams(1).Value = viewImportProc.GetRowCellValue(i, "id")
                    ' Each copy has its own transaction, so copies committed before a failure
                    ' stay; the rollback in the Catch reaches only the current one.
                    mdlVariables.Common.BeginTransaction()
                    mdlVariables.Common.ExecuteProc("CopyImportDefinition", procParams)
                    mdlVariables.Common.CommitTransaction()
                End If
            Next

        Catch ex As Exception
            mdlVariables.Common.RollbackTransaction()
            Errors.Message(ex, True)
        End Try

        ' Runs after the Try block, so the dialog returns OK even after an error.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub btnSelectAll_Click(sender As Object, e As EventArgs) Handles btnSelectAll.Click
        For i = 0 To viewImportProc.DataRowCount - 1
            viewImportProc.SetRowCellValue(i, "check", True)
        Next
    End Sub

    Private Sub btnUncheckAll_Click(sender As Object, e As EventArgs) Handles btnUncheckAll.Click
        For i = 0 To viewImportProc.DataRowCount - 1
            viewImportProc.SetRowCellValue(i, "check", False)
        Next
    End Sub

    Private Function CheckProcExists() As Boolean
        Dim result As Boolean
        For i = 0 To viewImportProc.DataRowCount - 1

        Next

        Return result
    End Function

End Class
