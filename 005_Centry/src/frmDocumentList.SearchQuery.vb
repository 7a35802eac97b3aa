' Builds and runs the document search behind the list form and loads the matching rows from
' vwDocument into the grid. Trazi gathers filter conditions from one of two sources, either the
' form's search controls or a DocumentSearchClass object. Each condition appends an " AND ..."
' fragment to one WHERE string and adds a matching named parameter to a shared list, and an
' organization restriction is appended after either source. After the grid is bound, GetInfo
' refreshes the dependent display, and selection changes in the grid call GetInfo again.
Imports ObdaBex.Database.Types
Imports ObdaBex.Database
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Data
Imports Centry.Classes

Partial Public Class frmDocumentList
    Inherits ObdaBex.Workspace.ElreVexSearchForm

    ''' <summary>
    ''' With no argument the criteria come from the search controls; when an object is passed, the
    ''' controls are ignored entirely. The finished SQL is left in the form-level SearchQuery field.
    ''' </summary>
    Private Sub Trazi(Optional DocumentSearch As DocumentSearchClass = Nothing)
        ShowWaitForm("Pretraga u tijeku", "", Me)

        Try
            ' The {0} placeholder receives the WHERE clause at the end; when no filter applies it
            ' becomes an empty string and every row of the view is selected.
            SearchQuery = "SELECT * FROM vwDocument {0}"

            ' Every fragment must begin with " AND " so that the Mid call further down can turn
            ' the first one into a WHERE.
            Dim WhereQuery As String = ""
            ' Starts as Nothing and is passed to AddDabaseLayerParameter with each fragment. If no
            ' filter adds a parameter, it reaches GetDataTable unchanged.
            Dim listOfParams As DatabaseLayerParameter() = Nothing

            If DocumentSearch Is Nothing Then

                ' Both the SQL fragment and its single string parameter come from SearchProject,
                ' so the parameter name always matches the name used in the fragment.
                If SearchProject.IDArray.Count > 0 Then
                    Dim ProjectWhere As String = SearchProject.GetSQLWhere("project_id")

                    If ProjectWhere <> "" Then
                        WhereQuery &= " AND " & ProjectWhere
                        AddDabaseLayerParameter(listOfParams, SearchProject.SQLParameter.ParameterName, DatabaseLayerDBType.STRING, SearchProject.SQLParameter.Value)
                    End If

                End If

                If Trim(SearchPersonName.Text) <> "" Then
                    AddDabaseLayerParameter(listOfParams, "name", DatabaseLayerDBType.STRING, Trim(SearchPersonName.Text))
                    ' The contains-match wildcards are built in SQL around a bound parameter. Any
                    ' % or _ the user types still acts as a wildcard.
                    WhereQuery &= " AND id IN (SELECT document_id FROM vwDocumentPerson WHERE name LIKE '%' + @name + '%')"
                End If

                If Trim(SearchCaseNumber.Text) <> "" Then
                    AddDabaseLayerParameter(listOfParams, "case_number", DatabaseLayerDBType.STRING, Trim(SearchCaseNumber.Text))
                    WhereQuery &= " AND case_number LIKE '%' + @case_number + '%'"
                End If

                If SearchWorkflowItem.IdExists Then
                    AddDabaseLayerParameter(listOfParams, "workflow_item_id", DatabaseLayerDBType.Number, SearchWorkflowItem.ID)
                    WhereQuery &= " AND workflow_item_id=@workflow_item_id"
                End If

                If SearchStatus.IdExists Then
                    AddDabaseLayerParameter(listOfParams, "status_id", DatabaseLayerDBType.Number, SearchStatus.ID)
                    WhereQuery &= " AND status_id=@status_id"
                End If

                If Trim(SearchMidfielderNumber.Text) <> "" Then
                    AddDabaseLayerParameter(listOfParams, "midfielder_number", DatabaseLayerDBType.STRING, Trim(SearchMidfielderNumber.Text))
                    WhereQuery &= " AND midfielder_number LIKE '%' + @midfielder_number + '%'"
                End If

                If SearchUser.IdExists Then
                    AddDabaseLayerParameter(listOfParams, "user_id", DatabaseLayerDBType.Number, SearchUser.ID)
                    ' Only responsibility rows flagged active count. A NULL active value is
                    ' treated as 0 and excluded.
                    WhereQuery &= " AND id IN (SELECT document_id FROM Document_responsible WHERE user_id = @user_id AND ISNULL(active,0)=1) "
                End If


                'Vrsta predmeta
                If SearchDocumentType.IdExists Then
                    AddDabaseLayerParameter(listOfParams, "document_type_id", DatabaseLayerDBType.Number, SearchDocumentType.ID)
                    WhereQuery &= " AND document_type_id=@document_type_id"
                End If

            Else

                ' Offers more criteria than the form controls. Where both paths filter the same
                ' column, they use the same parameter names and SQL.
                With DocumentSearch

                    If .ProjectIds.Count > 0 Then
                        Dim ProjectWhere As String = .ProjectWhere

                        If ProjectWhere <> "" Then
                            WhereQuery &= " AND " & ProjectWhere
                            AddDabaseLayerParameter(listOfParams, .ProjectParameterName, DatabaseLayerDBType.STRING, .ProjectParameterValue)
                        End If

                    End If

                    ' VB's Trim returns an empty string for Nothing, so an unset string property
                    ' simply skips its filter.
                    If Trim(.CaseNumber) <> "" Then
                        AddDabaseLayerParameter(listOfParams, "case_number", DatabaseLayerDBType.STRING, Trim(.CaseNumber))
                        WhereQuery &= " AND case_number LIKE '%' + @case_number + '%'"
                    End If

                    If .WorkflowItem.HasValue Then
                        AddDabaseLayerParameter(listOfParams, "workflow_item_id", DatabaseLayerDBType.Number, .WorkflowItem.Value)
                        WhereQuery &= " AND workflow_item_id=@workflow_item_id"
                    End If

                    If .StatusId.HasValue Then
                        AddDabaseLayerParameter(listOfParams, "status_id", DatabaseLayerDBType.Number, .StatusId.Value)
                        WhereQuery &= " AND status_id=@status_id"
                    End If

                    If Trim(.MidfielderNumber) <> "" Then
                        AddDabaseLayerParameter(listOfParams, "midfielder_number", DatabaseLayerDBType.STRING, Trim(.MidfielderNumber))
                        WhereQuery &= " AND midfielder_number LIKE '%' + @midfielder_number + '%'"
                    End If

                    ' This uses parameter user_id while MyCases uses me_id, so both can apply
                    ' together. A document then needs both users as active responsibles.
                    If .ResponsibleUserId.HasValue Then
                        AddDabaseLayerParameter(listOfParams, "user_id", DatabaseLayerDBType.Number, .ResponsibleUserId.Value)
                        WhereQuery &= " AND id IN (SELECT document_id FROM Document_responsible WHERE user_id=@user_id AND ISNULL(active,0)=1)"
                    End If

                    If .MyCases Then
                        AddDabaseLayerParameter(listOfParams, "me_id", DatabaseLayerDBType.Number, LoggedUserID)
                        WhereQuery &= " AND id IN (SELECT document_id FROM Document_responsible WHERE user_id=@me_id AND ISNULL(active,0)=1)"
                    End If

                    ' This matches users whose responsibility row is inactive, meaning active is 0
                    ' or NULL.
                    If .ResponsibleBeforeUserId.HasValue Then
                        AddDabaseLayerParameter(listOfParams, "before_user_id", DatabaseLayerDBType.Number, .ResponsibleBeforeUserId.Value)
                        WhereQuery &= " AND id IN (SELECT document_id FROM Document_responsible WHERE user_id=@before_user_id AND ISNULL(active,0)=0)"
                    End If

                    ' Keeps documents whose responsible_preview is NULL or an empty string.
                    If .NonResponsible Then
                        AddDabaseLayerParameter(listOfParams, "responsible_id", DatabaseLayerDBType.Number, LoggedUserID)
                        WhereQuery &= " AND ISNULL(responsible_preview,'')=''"
                    End If

                    ' Both the field name and the text must be non-empty. Unlike the other text
                    ' filters, neither value is trimmed.
                    If .MultilineField <> "" AndAlso .MultilineText <> "" Then

                        ' In SQL, CR+LF line breaks in the text are replaced with '|'. The
                        ' resulting list goes to dbo.ExistInList along with this separator, so "A"
                        ' CRLF "B" becomes "A|B".
                        AddDabaseLayerParameter(listOfParams, "multiline_text", DatabaseLayerDBType.STRING, .MultilineText)
                        AddDabaseLayerParameter(listOfParams, "multiline_separator", DatabaseLayerDBType.STRING, "|")

                        ' A column name cannot be bound as a parameter, so it is concatenated.
                        ' Bracket-quoting with ] doubled keeps it a single identifier, so a]b
                        ' becomes [a]]b].
                        Dim multilineColumn As String = "[" & .MultilineField.Replace("]", "]]") & "]"

                        ' The comparison is case-insensitive through ToUpper. ID_NUMBER and
                        ' ID_NUMBER2 are read from the person table through document_person, and
                        ' any other field name is used as a column of vwDocument.
                        Select Case .MultilineField.ToUpper
                            Case "ID_NUMBER", "ID_NUMBER2"
                                WhereQuery &= " AND id IN (SELECT dp.document_id FROM document_person dp INNER JOIN person p ON dp.person_id=p.id WHERE dbo.ExistInList(p." & multilineColumn & ", REPLACE(@multiline_text,CHAR(13)+CHAR(10),'|'), @multiline_separator)=1)"
                            Case Else
                                WhereQuery &= " AND dbo.ExistInList(" & multilineColumn & ", REPLACE(@multiline_text,CHAR(13)+CHAR(10),'|'), @multiline_separator)=1"
                        End Select

                    End If


                    ' The filter applies only when the flag is True. Leaving it False does not
                    ' restrict the results to unfinished surveys. NULL is treated as 0.
                    If .SurveyFinished Then
                        AddDabaseLayerParameter(listOfParams, "survey_finished", DatabaseLayerDBType.Boolean, .SurveyFinished)
                        WhereQuery &= " AND ISNULL(survey_finished_preview,0) = @survey_finished"
                    End If

                    ' This works the same way as SurveyFinished. Only True adds a condition, and
                    ' NULL counts as not canceled.
                    If .SurveyCanceled Then
                        AddDabaseLayerParameter(listOfParams, "survey_canceled", DatabaseLayerDBType.Boolean, .SurveyCanceled)
                        WhereQuery &= " AND ISNULL(survey_canceled_preview,0) = @survey_canceled"
                    End If

                    If .SurveyContactResultId.HasValue Then
                        AddDabaseLayerParameter(listOfParams, "survey_contact_result_id", DatabaseLayerDBType.Number, .SurveyContactResultId)
                        WhereQuery &= " AND survey_contact_result_preview_id = @survey_contact_result_id"
                    End If

                    ' From and To are separate subqueries, so one action on or after From and a
                    ' different action on or before To satisfy them together. No single action has
                    ' to fall inside the range.
                    If .ActionDateFrom.HasValue Then
                        AddDabaseLayerParameter(listOfParams, "action_date_from", DatabaseLayerDBType.DateTime, .ActionDateFrom)
                        WhereQuery &= " AND id in (SELECT document_id FROM document_action WHERE action_date>=@action_date_from)"
                    End If

                    If .ActionDateTo.HasValue Then
                        AddDabaseLayerParameter(listOfParams, "action_date_to", DatabaseLayerDBType.DateTime, .ActionDateTo)
                        WhereQuery &= " AND id in (SELECT document_id FROM document_action WHERE action_date<=@action_date_to)"
                    End If


                    ' Each person criterion is its own subquery, so different persons on the same
                    ' document can satisfy different criteria.
                    If Trim(.PersonName) <> "" Then
                        AddDabaseLayerParameter(listOfParams, "person_name", DatabaseLayerDBType.STRING, Trim(.PersonName))
                        WhereQuery &= " AND id IN (SELECT document_id FROM vwDocumentPerson WHERE name LIKE '%' + @person_name + '%')"
                    End If

                    If Trim(.PersonMBG) <> "" Then
                        AddDabaseLayerParameter(listOfParams, "person_mbg", DatabaseLayerDBType.STRING, Trim(.PersonMBG))
                        WhereQuery &= " AND id IN (SELECT document_id FROM vwDocumentPerson WHERE id_number2 LIKE '%' + @person_mbg + '%')"
                    End If

                    If Trim(.PersonOIB) <> "" Then
                        AddDabaseLayerParameter(listOfParams, "person_oib", DatabaseLayerDBType.STRING, Trim(.PersonOIB))
                        WhereQuery &= " AND id IN (SELECT document_id FROM vwDocumentPerson WHERE id_number LIKE '%' + @person_oib + '%')"
                    End If

                    If Trim(.PersonContact) <> "" Then
                        AddDabaseLayerParameter(listOfParams, "person_contact", DatabaseLayerDBType.STRING, Trim(.PersonContact))
                        ' ISNULL keeps a single missing field from nulling the whole
                        ' concatenation. Because the three values are joined with no separator, a
                        ' match can span two fields.
                        WhereQuery &= " AND id IN (SELECT document_id FROM vwDocumentPerson WHERE isnull(email_preview,'') + isnull(phone_preview,'') + isnull(cell_phone_preview,'') LIKE '%' + @person_contact + '%')"
                    End If

                    If .PersonCityId.HasValue Then
                        AddDabaseLayerParameter(listOfParams, "person_city_id", DatabaseLayerDBType.Number, .PersonCityId.Value)
                        WhereQuery &= " AND id IN (SELECT document_id FROM vwDocumentPerson WHERE city_id = @person_city_id)"
                    End If

                    If .PersonResidenceCityId.HasValue Then
                        AddDabaseLayerParameter(listOfParams, "person_residence_city_id", DatabaseLayerDBType.Number, .PersonResidenceCityId.Value)
                        WhereQuery &= " AND id IN (SELECT document_id FROM vwDocumentPerson WHERE residence_city_id = @person_residence_city_id)"
                    End If

                    If .PersonDebtorStatusId.HasValue Then
                        AddDabaseLayerParameter(listOfParams, "person_debtor_status_id", DatabaseLayerDBType.Number, .PersonDebtorStatusId.Value)
                        WhereQuery &= " AND id IN (SELECT document_id FROM vwDocumentPerson WHERE debtor_status_id = @person_debtor_status_id)"
                    End If

                    If .PersonBehaviorId.HasValue Then
                        AddDabaseLayerParameter(listOfParams, "person_behavior_id", DatabaseLayerDBType.Number, .PersonBehaviorId.Value)
                        WhereQuery &= " AND id IN (SELECT document_id FROM vwDocumentPerson WHERE person_behavior_id = @person_behavior_id)"
                    End If

                    If .PersonImportanceStatusId.HasValue Then
                        AddDabaseLayerParameter(listOfParams, "person_importance_status_id", DatabaseLayerDBType.Number, .PersonImportanceStatusId.Value)
                        WhereQuery &= " AND id IN (SELECT document_id FROM vwDocumentPerson WHERE importance_status_id = @person_importance_status_id)"
                    End If

                End With
            End If


            ' This is added on both paths. Because the Mid step below trims whatever fragment
            ' comes first, this one must also start with " AND" when it is the only fragment.
            WhereQuery &= GetOrganizationSQL("AND", "organization_id", "", ProgramItemType.CASE)

            If WhereQuery <> "" Then
                ' Mid from position 5 drops " AND". For example, " AND status_id=@status_id"
                ' becomes " WHERE  status_id=@status_id", where the extra space is harmless.
                WhereQuery = " WHERE " & Mid(WhereQuery, 5)
            End If

            SearchQuery = String.Format(SearchQuery, WhereQuery)


            ' The same parameter list built alongside the fragments is passed here, so every @name
            ' in the SQL has its value.
            Dim searchDataTable As DataTable = Common.GetDataTable(SearchQuery, listOfParams)

            ' Binding a new table replaces the previous results completely.
            Grid.DataSource = searchDataTable

            ' This is called after binding so that the info reflects the new rows.
            GetInfo()

            ' The wait form is closed before focusing, and focus moves to the grid only when rows
            ' were found.
            KillWaitForm()
            If Me.View.RowCount > 0 Then
                Grid.Focus()
                View.Focus()
            End If

        Catch ex As Exception
            ' The wait form is also closed on failure so it does not stay open. The exception is
            ' passed to Errors.Message.
            KillWaitForm()
            Errors.Message(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' DataRowCount counts only data rows, not group rows, so export stays disabled when no data
    ''' row is present.
    ''' </summary>
    Private Sub DocumentExportVisibility()
        If View.DataRowCount > 0 Then
            barBtnExport.Enabled = True
        Else
            barBtnExport.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Toolbar and context-menu print buttons share one handler and print the grid with a fixed
    ''' title.
    ''' </summary>
    Private Sub barBtnPrintTable_ItemClick(sender As Object, e As ItemClickEventArgs) Handles barBtnPrintTable.ItemClick, barBtnContextPrintTable.ItemClick
        mdlFunctions.PrintGrid(Grid, "Ispis - Dokumenti", True, Nothing, Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Keeps the info display in step with the current grid selection.
    ''' </summary>
    Private Sub View_SelectionChanged(sender As Object, e As DevExpress.Data.SelectionChangedEventArgs) Handles View.SelectionChanged
        GetInfo()
    End Sub

End Class
