' Runs a four-step import wizard where the Korak counter decides which of the four panels (gNext1
' to gNext4) is shown and which navigation buttons are enabled. On step 1, Next loads the chosen
' file through LoadFile and stays put if a message comes back. On step 2 it jumps straight to step
' 4 when the validation view has no rows, and Back mirrors that jump. The form load registers the
' panels, starts at step 1, preselects the project and procedure, and sets the current table and
' query. Two helpers translate between field names and column names in FieldList.
Imports ObdaBex.Workspace

Partial Public Class frmImport
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' The setter first hides all panels and enables both buttons, then shows only the panel for
    ''' the new step. Step 1 disables Back and step 4 disables Next; any value outside 1 to 4 leaves
    ''' every panel hidden.
    ''' </summary>
    Private Property Korak As Integer
        Get
            Return iKorak
        End Get
        Set(value As Integer)
            iKorak = value
            gNext1.Visible = False
            gNext2.Visible = False
            gNext3.Visible = False
            gNext4.Visible = False
            pb_prethodno.Enabled = True
            pb_sljedeca.Enabled = True

            Select Case iKorak
                Case 1
                    pb_prethodno.Enabled = False
                    gNext1.Visible = True
                Case 2
                    gNext2.Visible = True
                Case 3
                    gNext3.Visible = True
                Case 4
                    gNext4.Visible = True
                    pb_sljedeca.Enabled = False
            End Select
        End Set
    End Property

    Private Sub pb_prethodno_Click(sender As Object, e As EventArgs) Handles pb_prethodno.Click
        ' When the validation view is empty, Next went from step 2 directly to 4, so Back from 4
        ' must return to 2, not to the skipped step 3.
        If Korak = 4 AndAlso view_data_validation.DataRowCount = 0 Then
            Korak = Korak - 2
        Else
            Korak = Korak - 1
        End If
    End Sub


    Private Sub pb_sljedeca_Click(sender As Object, e As EventArgs) Handles pb_sljedeca.Click
        ' Clearing the flag means a stop left over from an earlier load cannot make LoadFile
        ' report this load as interrupted.
        bStopped = False

        If Korak = 1 Then
            checkFile = LoadFile()
            ' Any non-empty result, whether a missing-input message or text returned by ReadFile,
            ' keeps the wizard on step 1.
            If checkFile <> "" Then
                ShowMessage(checkFile, "")
                Exit Sub
            End If

        ElseIf Korak = 2 Then
            ' Example: on step 2 with 0 validation rows, Korak goes 2 to 4 and the label reads
            ' "5."; with rows, control falls through to the increment, giving step 3 and label
            ' "6.".
            If view_data_validation.DataRowCount = 0 Then
                LabelImportStepNumber.Text = "5."
                Korak = Korak + 2
                Exit Sub
            Else
                LabelImportStepNumber.Text = "6."
            End If
        End If

        Korak = Korak + 1
    End Sub

    Private Sub frmImport_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        mainPanel.Controls.Add(gNext1)
        mainPanel.Controls.Add(gNext2)
        mainPanel.Controls.Add(gNext3)
        mainPanel.Controls.Add(gNext4)

        Korak = 1
        chooserImportProc.ElreVexDatabaseLayer = Common

        gNext1.Visible = True
        gNext2.Visible = False
        gNext3.Visible = False
        gNext4.Visible = False

        With g
            .Add(gNext1)
            .Add(gNext2)
            .Add(gNext3)
            .Add(gNext4)
        End With

        ' IDs of zero or less leave the choosers without a preselection.
        If ProjectID > 0 Then
            chooserProjects.ID = ProjectID
        End If

        If ProcedureID > 0 Then
            chooserImportProc.ID = ProcedureID
        End If
        CurrentTable = "import_definition"
        CurrentQuery =
            "SELECT d.*, pid.id, pid.name, pid.import_type FROM Document d JOIN import_definition pid ON(d.import_definition_id = pid.id)"
    End Sub

    Private Function LoadFile() As String
        ' The old tables are replaced with new empty ones only when they hold columns or rows, and
        ' the dataset is reset first, so a second load starts from clean tables.
        If dtProcedureFields.Columns.Count > 0 Then
            ds.Reset()
            ds.Relations.Clear()
            dtProcedureFields.Clear()
            dtProcedureFields.Dispose()
            dtProcedureFields = Nothing
            dtProcedureFields = New DataTable
        End If

        If dtImportData.Rows.Count > 0 Then
            ds.Reset()
            ds.Relations.Clear()
            dtImportData.Clear()
            dtImportData.Dispose()
            dtImportData = Nothing
            dtImportData = New DataTable
        End If

        Dim res As String
        Dim msg As String = ""

        ' Inputs are checked in order, procedure then file, and the first missing one returns its
        ' message without calling ReadFile.
        If chooserImportProc.Text = "" Then
            msg = "Odaberite importnu proceduru."
            res = msg
        ElseIf fileDialogDatoteka.Text = "" Then
            msg = "Odaberite datoteku."
            res = msg
        Else
            Dim importfilename As String = fileDialogDatoteka.Text
            lblFileName.Text = importfilename
            ShowLoadDataProgessBar()
            msg = ReadFile(importfilename)
            HideLoadDataProgressBar()
            ' If the stop flag was set during reading, the interrupt message replaces whatever
            ' ReadFile returned.
            If bStopped Then
                res = "Import podataka je prekinut"
            Else
                res = msg
            End If
        End If

        ' An empty string means the file loaded and the wizard may advance.
        LoadFile = res
    End Function

    Private Sub ShowLoadDataProgessBar()
        ' The data progress bar is hidden and undocked so the import bar can take the bottom of
        ' the form while loading.
        progressBarImportData.Visible = False
        progressBarImportData.Dock = DockStyle.None
        progressBarImport.Dock = DockStyle.Bottom
        progressBarImport.Visible = True
        btnStopImport.Visible = True
        progressBarImport.Properties.Stopped = False
        progressBarImport.Properties.ShowTitle = True
        progressBarImport.Text = "Učitavanje podataka u tijeku...."
    End Sub

    Private Sub HideLoadDataProgressBar()
        progressBarImport.Visible = False
        btnStopImport.Visible = False
        progressBarImport.Properties.Stopped = True
    End Sub

    Private Function GetColumnNameFromFieldList(ByVal FieldName As String) As String
        If FieldList Is Nothing Then
            Return String.Empty
        End If

        If FieldName = "" Then
            Return String.Empty
        End If

        ' Names are compared in upper case, and the first match wins. A missing list, an empty
        ' name and no match all return an empty string, so callers cannot tell these cases apart.
        For Each item As FieldDefinition In FieldList
            If item.FieldName.ToUpper().Equals(FieldName.ToUpper()) Then
                Return item.ColumnName
            End If
        Next
        Return String.Empty
    End Function

    Private Function GetFieldNameFromFieldList(ByVal ColumnName As String) As String
        If FieldList Is Nothing Then
            Return String.Empty
        End If

        If ColumnName = "" Then
            Return String.Empty
        End If

        ' Does the reverse lookup with the same case-insensitive, first-match rules.
        For Each item As FieldDefinition In FieldList
            If item.ColumnName.ToUpper().Equals(ColumnName.ToUpper()) Then
                Return item.FieldName
            End If
        Next
        Return String.Empty
    End Function
End Class
