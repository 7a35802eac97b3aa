' Gathers document search criteria from a modal dialog and hands them to the caller through the
' public DocumentSearch object. The search button or F11 runs Search, which copies every filter
' control into DocumentSearch and then sets DialogResult to OK so the caller can read the filled
' object. Load fills the multiline-field lookup before the user picks a field, and the clear
' button resets the controls without touching DocumentSearch until the next Search.
Imports DevExpress.XtraEditors
Imports ObdaBex.Functions.Functions
Public Class frmDocumentSearch

    ''' <summary>
    ''' Created with the form, so a caller that reads it after the dialog closes with OK gets the
    ''' criteria from the last successful Search.
    ''' </summary>
    Public DocumentSearch As Classes.DocumentSearchClass = New Classes.DocumentSearchClass() ' Detalji pretrage, koji se koriste za ucitavanje dokumenata

    Private Sub pb_trazi_Click(sender As Object, e As EventArgs) Handles pb_trazi.Click
        Search()
    End Sub
    Private Sub frmDocumentSearch_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F11 Then Search()
    End Sub
    ''' <summary>
    ''' Copies every control into DocumentSearch, including the project filter's SQL WHERE text and
    ''' parameter. An empty date editor becomes a null Date.
    ''' </summary>
    Private Sub Search()
        Try
            DocumentSearch.ProjectIds = SearchProject.IDArray
            DocumentSearch.ProjectWhere = SearchProject.GetSQLWhere("project_id")
            DocumentSearch.ProjectParameterName = SearchProject.SQLParameter.ParameterName
            DocumentSearch.ProjectParameterValue = CStr(SearchProject.SQLParameter.Value)
            DocumentSearch.MidfielderNumber = SearchMidfielderNumber.Text
            DocumentSearch.WorkflowItem = SearchWorkflowItem.ID
            DocumentSearch.CaseNumber = SearchCaseNumber.Text
            DocumentSearch.StatusId = SearchStatus.ID
            DocumentSearch.ResponsibleUserId = SearchUser.ID
            DocumentSearch.ResponsibleBeforeUserId = SearchUserBefore.ID
            DocumentSearch.MyCases = SearchMyDocuments.Checked
            DocumentSearch.NonResponsible = SearchNonResponisible.Checked
            DocumentSearch.MultilineField = DBNullStr(SearchMultilineField.EditValue)
            DocumentSearch.MultilineText = DBNullStr(SearchMultilineText.Text)

            DocumentSearch.SurveyFinished = SearchSurveyFinished.Checked
            DocumentSearch.SurveyCanceled = SearchSurveyCanceled.Checked ' Otkazane ankete
            DocumentSearch.SurveyContactResultId = SearchSurveyContactResult.ID

            DocumentSearch.ActionDateFrom = CType(SearchActionDateFrom.EditValue, Date?)
            DocumentSearch.ActionDateTo = CType(SearchActionDateTo.EditValue, Date?)

            DocumentSearch.PersonName = SearchPersonName.Text
            DocumentSearch.PersonMBG = SearchPersonMBG.Text
            DocumentSearch.PersonOIB = SearchPersonOIB.Text
            DocumentSearch.PersonContact = SearchPersonContact.Text
            DocumentSearch.PersonCityId = SearchPersonCity.ID
            DocumentSearch.PersonResidenceCityId = SearchPersonResidenceCity.ID
            DocumentSearch.PersonDebtorStatusId = SearchPersonDebtorStatus.ID

            DocumentSearch.PersonBehaviorId = SearchPersonBehaviour.ID
            DocumentSearch.PersonImportanceStatusId = SearchPersonImportanceStatus.ID

            ' Set only after every field is copied, so an exception skips it and leaves the dialog
            ' open. Otherwise the caller could read half-filled criteria.
            Me.DialogResult = DialogResult.OK
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub frmDocumentSearch_Load(sender As Object, e As EventArgs) Handles Me.Load
        FillValues()
        Me.TP.SelectedPageIndex = 0 ' Osnovna pretraga
    End Sub

    ''' <summary>
    ''' Builds the lookup source for the multiline search: "id" holds the key and "name" holds the
    ''' label shown to the user. Search stores the selected EditValue in MultilineField.
    ''' </summary>
    Private Sub FillValues()
        Dim dtSource As DataTable = Nothing
        dtSource = New DataTable()
        dtSource.Columns.Add("id")
        dtSource.Columns.Add("name")
        AddDataRow(dtSource, "id_number", "OIB")
        AddDataRow(dtSource, "id_number2", "JMBG")
        AddDataRow(dtSource, "case_number", "Broj predmeta")
        AddDataRow(dtSource, "midfielder_number", "Vezni broj")
        AddDataRow(dtSource, "legal_case_number", "Predmet kod odvjetnika")
        SearchMultilineField.Properties.DataSource = dtSource
    End Sub

    Private Sub SearchMultilineText_EditValueChanged(sender As Object, e As EventArgs) Handles SearchMultilineText.EditValueChanged
        Try
            ' Counts lines by splitting on carriage returns. An empty box gives 1, "a" CR LF "b"
            ' gives 2, and a trailing line break adds one more empty row.
            Dim nRows As String() = SearchMultilineText.Text.Split(New Char() {ControlChars.Cr})
            SearchMultilineTextRows.Text = nRows.Length.ToString
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Resets only the controls. DocumentSearch keeps its earlier values until Search runs again.
    ''' </summary>
    Private Sub pb_clear_Click(sender As Object, e As EventArgs) Handles pb_clear.Click
        Try
            SearchProject.Clear()
            SearchMidfielderNumber.Text = ""
            SearchWorkflowItem.ID = Nothing
            SearchCaseNumber.Text = ""
            SearchStatus.ID = Nothing
            SearchUser.ID = Nothing
            SearchUserBefore.ID = Nothing
            SearchMyDocuments.Checked = False
            SearchNonResponisible.Checked = False

            SearchSurveyFinished.Checked = False ' Završene ankete
            SearchSurveyCanceled.Checked = False ' Otkazane ankete

            SearchSurveyContactResult.ID = Nothing

            SearchMultilineField.EditValue = Nothing
            SearchMultilineText.Text = ""

            SearchActionDateFrom.EditValue = Nothing
            SearchActionDateTo.EditValue = Nothing

            SearchPersonName.Text = ""
            SearchPersonOIB.Text = ""
            SearchPersonContact.Text = ""
            SearchPersonMBG.Text = ""

            SearchPersonResidenceCity.Clear()
            SearchPersonCity.Clear()
            SearchPersonDebtorStatus.Clear()
            SearchPersonImportanceStatus.Clear()
            SearchPersonBehaviour.Clear()
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub
End Class
