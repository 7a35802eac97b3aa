' Backs the project editor's navigation sections and the load and save of everything attached to a
' project. The transaction manager's pre-bind and post-bind events fill lookups, enable sections
' once the project has a key, and load statuses, actions, extended fields, communication templates
' and permissions. SelectedItemType switches which panel is visible and loads that section's data
' when it is chosen. On save, every child grid's table is stamped with the project key and written
' before one commit. Pop-up menu buttons built from the status and action lookups add rows to
' those grids and skip entries already present.
Imports ObdaBex.Functions
Imports ObdaBex.Database
Imports ObdaBex.Database.Types
Imports ObdaBex.Workspace.Classes
Imports system.Reflection
Imports System.Data
Imports ObdaBex.Utilities
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports ObdaBex.Licensing
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports ObdaBex.Reporting
Imports Centry.Reporting
Imports System.IO
Imports Centry.FileSystem
Imports DevExpress.XtraEditors.Controls
Imports Centry.PivotGrid

Partial Public Class frmProjectNew
    Inherits ObdaBex.Workspace.ElreVexEditForm

    ''' <summary>
    ''' Only one section panel is visible at a time: every panel is hidden first, then the case for
    ''' the new value shows its own panel, selects its navigation link and sets the caption.
    ''' </summary>
    Private Property SelectedItemType As ItemType
        Get
            Return _SelectedItemType
        End Get
        Set(value As ItemType)
            _SelectedItemType = value
            Dim Title As String = ""

            PanelMainData.Visible = False
            PanelImportProc.Visible = False
            PanelAction.Visible = False
            PanelStatus.Visible = False
            PanelExtendedFields.Visible = False
            PanelSurvey1.Visible = False
            PanelSurvey2.Visible = False
            PanelCommunicationDefinition.Visible = False

            Select Case value
                Case ItemType.Main
                    PanelMainData.Visible = True
                    NC.SelectedLink = ItemMain.Links(0)
                    Title = "Osnovni podaci"
                Case ItemType.ImportProc
                    PanelImportProc.Visible = True
                    NC.SelectedLink = ItemImportProc.Links(0)
                    Title = "Importne procedure"

                    ' Marks import definitions as the table in use, then the query below filters
                    ' the view by the current project key before Trazi fills the grid.
                    Me.CurrentTable = "import_definition"

                    ' The project key is joined into the SQL text here, so this case assumes TM
                    ' already holds a key; the post-bind handler only enables this section when
                    ' the key is neither empty nor "0".
                    Me.CurrentQuery = "SELECT * FROM vwProject_import_definition WHERE project_id = " & TM.PrimaryKeyValue
                    Me.Trazi()
                Case ItemType.Action
                    PanelAction.Visible = True
                    NC.SelectedLink = ItemAction.Links(0)
                    Title = "Radnje"
                    Me.CurrentTable = "project_action"
                Case ItemType.Status
                    PanelStatus.Visible = True
                    NC.SelectedLink = ItemStatus.Links(0)
                    Title = "Statusi"
                    Me.CurrentTable = "project_status"
                Case ItemType.ExtendedFields
                    PanelExtendedFields.Visible = True
                    NC.SelectedLink = ItemExtendedFields.Links(0)
                    Title = "Dodatna polja"
                Case ItemType.Survey
                    NC.SelectedLink = ItemSurvey.Links(0)
                    Title = "Upitnik"

                    fontEdit.Enabled = True
                    calcEditFontSize.Enabled = True

                    ' bNewProject is set only by the new-data handler, so the Tahoma 10 default
                    ' applies to projects being created, and an opened project keeps its stored
                    ' values.
                    If bNewProject Then
                        fontEdit.Text = "Tahoma"
                        calcEditFontSize.EditValue = 10
                    End If

                    If fontEdit.Text <> "" Then
                        SurveyPreview.SurveyFont = fontEdit.Text
                    End If

                    ' DBNullLong turns an empty or null size into a number, so the preview font
                    ' size only changes when a positive size has been entered.
                    If DBNullLong(calcEditFontSize.EditValue) > 0 Then
                        SurveyPreview.SurveyFontSize = calcEditFontSize.EditValue
                    End If

                    ' Lists the XML report files in the survey report folder, and the flag is
                    ' passed through to BrowseDirectory; each file becomes a lookup row keyed by
                    ' its relative path and shown by its name without extension.
                    Dim reportList As FileInformation = FileSystem.mdlFileSystem.BrowseDirectory(GetReportPath(ReportType.Survey), True, $"*.xml")

                    ' The data source is cleared before the new table is built, so the lookup is
                    ' rebound each time the Survey section is chosen.
                    LookUpReport.Properties.DataSource = Nothing
                    Dim dtReports As New DataTable
                    dtReports.Columns.Add("ReportPath")
                    dtReports.Columns.Add("ReportName")
                    For Each it As FileInformation In reportList
                        Dim row As DataRow = dtReports.NewRow
                        row("ReportPath") = it.RelativePath
                        row("ReportName") = IO.Path.GetFileNameWithoutExtension(it.Name)
                        dtReports.Rows.Add(row)
                    Next

                    LookUpReport.Properties.Columns.Add(New LookUpColumnInfo("ReportPath"))
                    LookUpReport.Properties.Columns.Add(New LookUpColumnInfo("ReportName"))
                    LookUpReport.Properties.DataSource = dtReports

                    ' After the columns are populated, the path column is hidden so the user picks
                    ' by report name while the path stays the stored value.
                    LookUpReport.Properties.PopulateColumns()
                    LookUpReport.Properties.Columns("ReportPath").Visible = False
                    LookUpReport.Properties.NullText = ""

                    TraziSurvey()

                    ' The survey panels are shown only after TraziSurvey has run, unlike the other
                    ' cases, which show their panel first.
                    PanelSurvey1.Visible = True
                    PanelSurvey2.Visible = True
                Case ItemType.CommunicationDefinition
                    PanelCommunicationDefinition.Visible = True
                    NC.SelectedLink = ItemCommunicationDefinition.Links(0)
                    Title = "Predlošci komunikacije"
                    Me.CurrentTable = "project_communication_definition"
            End Select

            LabelItemType.Text = Title

        End Set
    End Property

    Private Sub frmProjectNew_ElreVexOnAfterNewData(sender As Object, e As ElreVexEventArgs) Handles Me.ElreVexOnAfterNewData
        Me.Text = "Novi projekt"
        ' Read by the Survey case of SelectedItemType to decide whether to apply default font
        ' settings.
        bNewProject = True
    End Sub

    Private Sub frmProjectNew_ElreVexOnAfterOpenData(sender As Object, e As ElreVexEventArgs, id As Object) Handles Me.ElreVexOnAfterOpenData
        ' Keeps the name as it was when the project was opened, separate from later edits to
        ' txtName.
        sProjectName = txtName.Text
        Me.Text = txtName.Text
        lblCaption.Text = txtName.Text
    End Sub

    Private Sub SetDefaultProjectInterest()

        ' Config is read as a single row; column 0 is the person interest id and column 1 the
        ' company interest id, and DBNullNothing turns a missing value into Nothing before it
        ' reaches the choosers.
        Dim sqlTemp As String = "select finance_person_interest_id, finance_company_interest_id from Config"
        Dim drTemp As DataRow = Common.GetDataRow(sqlTemp)

        Me.chooserPersonInterest.ID = Functions.DBNullNothing(drTemp(0))
        Me.chooserCompanyInterest.ID = Functions.DBNullNothing(drTemp(1))

    End Sub

    ''' <summary>
    ''' Runs after each bind: all secondary sections start disabled and are enabled only when the
    ''' project has a real key, so a project that has not been saved cannot load or edit child
    ''' records.
    ''' </summary>
    Private Sub TM_TM_Post_Bind(source As Object, e As ObdaBex.Database.TransactionManager.DataSetEventArgs) Handles TM.TM_Post_Bind
        ItemImportProc.Enabled = False
        ItemAction.Enabled = False
        ItemStatus.Enabled = False
        ItemExtendedFields.Enabled = False
        ItemSurvey.Enabled = False
        ItemCommunicationDefinition.Enabled = False

        ' An empty key or "0" means the record has not been saved yet; in that case only default
        ' interests are set and no child data is loaded.
        If TM.PrimaryKeyValue = "" OrElse TM.PrimaryKeyValue = "0" Then
            barBtnDocuments.Enabled = False
            barBtnImport.Enabled = False
            barBtnExport.Enabled = False

            SetDefaultProjectInterest()
        Else
            ItemImportProc.Enabled = True
            ItemAction.Enabled = True
            ItemStatus.Enabled = True
            ItemExtendedFields.Enabled = True
            ItemSurvey.Enabled = True
            ItemCommunicationDefinition.Enabled = True

            barBtnDocuments.Enabled = True
            barBtnImport.Enabled = True
            barBtnExport.Enabled = True

            ' These loaders pass the key through CType to Long, so they rely on this branch having
            ' ruled out an empty key.
            LoadStatusData()
            LoadActionData()
            LoadExtendedFields()
            SearchCommunicationDefinition()

            Dim projectId As Integer = TM.PrimaryKeyValue
            Dim dataObjectGuid As Guid = GetDataObjectGuid(mdlEnumerators.DataObjectType.Project, projectId)
            ObjectPropertyCtrl.Initialize(mdlEnumerators.DataObjectType.Project, dataObjectGuid)
        End If

        ' Permissions load in both branches; GetProjectPermission itself maps an empty key to 0.
        Call GetProjectPermission()

        ' Main is selected only on the first bind, while no section has been chosen yet; later
        ' rebinds keep the section the user is viewing.
        If _SelectedItemType = ItemType.None Then SelectedItemType = ItemType.Main
    End Sub


    ''' <summary>
    ''' Builds the fixed priority lookup (1 high, 2 medium, 3 low) before the data is bound, so the
    ''' Priority editor can display bound values; any failure is reported and the bind continues.
    ''' </summary>
    Private Sub TM_TM_Pre_Bind(source As Object, e As ObdaBex.Database.TransactionManager.DataSetEventArgs) Handles TM.TM_Pre_Bind
        Try
            Dim dt As New DataTable
            dt.Columns.Add("id", GetType(Integer))
            dt.Columns.Add("name")
            AddDataRow(dt, 1, "High priority")
            AddDataRow(dt, 2, "Medium priority")
            AddDataRow(dt, 3, "Low priority")
            Priority.Properties.DataSource = dt
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub frmProjectNew_ElreVexOnBeforeSaveData(sender As Object, e As ElreVexEventArgs, ByRef cancel As Boolean) Handles Me.ElreVexOnBeforeSaveData
        ' If txtName, Mark or PhoneCallRecording fails the base-class check, cancel stops the save
        ' and the user is told to fill in the required data.
        If Not MyBase.IsFieldValueValid(txtName, Mark, PhoneCallRecording) Then
            cancel = True
            ShowMessage("Popunite sve potrebne podatke", "")
        End If
    End Sub

    Private Sub frmProjectNew_ElreVexOnSavingData(sender As Object, e As ElreVexEventArgs, ByRef cancel As Boolean) Handles Me.ElreVexOnSavingData
        ' CloseEditor pushes any cell still being edited into the grid's data source; without it
        ' the last typed value would be missing from the tables written below.
        gvActions.CloseEditor()
        gvStatus.CloseEditor()

        ' Each child table is stamped with the project key in its project_id column before being
        ' written, so rows added in the grids belong to this project.
        Dim dt As DataTable
        dt = gcStatus.DataSource
        Functions.FillDataColumnWithValue(dt, "project_id", TM.PrimaryKeyValue)
        Common.UpdateDataTable("project_status", dt)

        dt = gcActions.DataSource
        Functions.FillDataColumnWithValue(dt, "project_id", TM.PrimaryKeyValue)
        Common.UpdateDataTable("project_action", dt)

        dt = ProjectPermissionTB
        Functions.FillDataColumnWithValue(dt, "project_id", TM.PrimaryKeyValue)
        ' The permission table comes from getCurrentUserOrGroup, and its name column is excluded
        ' from the write.
        Common.UpdateDataTable("project_permission", dt, excludeFieldsOrSql:="name")

        ' All four extended-field grids write to the same project_extended_fields table; they
        ' differ only by the field-name prefix set when they were loaded.
        dt = gcTextual.DataSource
        Functions.FillDataColumnWithValue(dt, "project_id", TM.PrimaryKeyValue)
        Common.UpdateDataTable("project_extended_fields", dt)

        dt = gcNumeric.DataSource
        Functions.FillDataColumnWithValue(dt, "project_id", TM.PrimaryKeyValue)
        Common.UpdateDataTable("project_extended_fields", dt)

        dt = gcDate.DataSource
        Functions.FillDataColumnWithValue(dt, "project_id", TM.PrimaryKeyValue)
        Common.UpdateDataTable("project_extended_fields", dt)

        dt = gcBit.DataSource
        Functions.FillDataColumnWithValue(dt, "project_id", TM.PrimaryKeyValue)
        Common.UpdateDataTable("project_extended_fields", dt)

        ' The survey tree table is written as it is, without project_id being filled in.
        dt = treeList.DataSource
        Common.UpdateDataTable("project_survey", dt)

        ' All of the writes above are committed together here, after the last table has been
        ' written.
        Common.CommitTransaction()
    End Sub

    Private Sub frmProjectNew_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Defines the columns of dtDelNodes (id and object_type) before any rows can be added to
        ' it.
        With dtDelNodes.Columns
            .Add("id")
            .Add("object_type")
        End With

        GenerateSurveyButtonControls()

        ' The section panels are placed in MainPanel so that switching sections only needs to
        ' toggle their Visible property.
        MainPanel.Controls.Add(PanelMainData)
        MainPanel.Controls.Add(PanelImportProc)
        MainPanel.Controls.Add(PanelAction)
        MainPanel.Controls.Add(PanelStatus)
        MainPanel.Controls.Add(PanelExtendedFields)
        MainPanel.Controls.Add(PanelSurvey1)
        MainPanel.Controls.Add(PanelSurvey2)
        MainPanel.Controls.Add(PanelCommunicationDefinition)

        NC.SelectedLink = ItemMain.Links(0)

        Dim dt As New DataTable
        dt.Columns.Add("id", GetType(Integer))
        dt.Columns.Add("name")
        ' Fixed call-recording options 1 to 4 used as the PhoneCallRecording lookup source, which
        ' the save check treats as required.
        AddDataRow(dt, 1, "Razgovor se ne snima/sprema")
        AddDataRow(dt, 2, "Razgovor se snima i automatski sprema")
        AddDataRow(dt, 3, "Razgovor se snima, korisnik inicira spremanje")
        AddDataRow(dt, 4, "Korisnik pokreće snimanje i spremanje")

        PhoneCallRecording.Properties.DataSource = dt
        ' Default table, query and empty filter and ordering for the communication template
        ' search.
        CurrentCommTable = "project_communication_definition"
        CurrentCommQuery = "SELECT * FROM vwProjectCommunicationDefinition "
        CurrentCommWhere = ""
        CurrentCommOrderBy = ""

        Visiblity()
    End Sub

    Private Sub GetProjectPermission()
        ' The key is sent as a typed parameter; an unsaved project sends 0.
        Dim params As DatabaseLayerParameter() = Nothing
        If TM.PrimaryKeyValue = "" Then
            AddDabaseLayerParameter(params, "project_id", Types.DatabaseLayerDBType.Number, 0)
        Else
            AddDabaseLayerParameter(params, "project_id", Types.DatabaseLayerDBType.Number, CType(TM.PrimaryKeyValue, Long))
        End If

        Dim sql As String = "SELECT * FROM getCurrentUserOrGroup(@project_id)"
        ProjectPermissionTB = Common.GetDataTable(sql, params)

    End Sub

    Private Sub LoadExtendedFields()
        LoadTextFields()
        LoadNumericFields()
        LoadDateFields()
        LoadBitFields()
    End Sub

    Private Sub LoadTextFields()
        ' Sorting by LEN(field) first keeps numeric order, so text2 comes before text10, which
        ' plain text sorting would reverse.
        Dim sql As String = "SELECT id, caption, field, format FROM Project_extended_fields WHERE project_id = @project_id AND field LIKE 'text%' ORDER BY LEN(field), field "
        Dim params As DatabaseLayerParameter() = Nothing
        AddDabaseLayerParameter(params, "project_id", Types.DatabaseLayerDBType.Number, CType(TM.PrimaryKeyValue, Long))

        Dim dt As New DataTable
        dt = Common.GetDataTable(sql, params)
        ' The query returns no project_id column, so one is added for the save handler to fill
        ' before writing.
        dt.Columns.Add("project_id")

        gcTextual.DataSource = dt
        Dim i As Integer

        ' A project with no text fields gets 11 blank rows (indexes 0 to 10) for the user to fill
        ' in.
        If dt.Rows.Count < 1 Then
            For i = 0 To 10
                gvTextual.AddNewRow()
            Next
        End If

        ' Field names are reassigned by row position, so row 0 becomes text1 and row 9 becomes
        ' text10; the loop stops at RowCount - 2, so the last row the view counts gets no name.
        For i = 0 To gvTextual.RowCount - 2
            gvTextual.SetRowCellValue(i, gcField, "text" & (i + 1).ToString)
        Next


    End Sub

    ''' <summary>
    ''' Same steps as LoadTextFields, for fields whose names start with num.
    ''' </summary>
    Private Sub LoadNumericFields()
        Dim sql As String = "SELECT id, caption, field, format FROM Project_extended_fields WHERE project_id = @project_id AND field LIKE 'num%' ORDER BY LEN(field), field "
        Dim params As DatabaseLayerParameter() = Nothing
        AddDabaseLayerParameter(params, "project_id", Types.DatabaseLayerDBType.Number, CType(TM.PrimaryKeyValue, Long))

        Dim dt As New DataTable
        dt = Common.GetDataTable(sql, params)
        dt.Columns.Add("project_id")

        gcNumeric.DataSource = dt
        Dim i As Integer

        If dt.Rows.Count < 1 Then
            For i = 0 To 10
                gvNumeric.AddNewRow()
            Next
        End If

        For i = 0 To gvNumeric.RowCount - 2
            gvNumeric.SetRowCellValue(i, gcField, "num" & (i + 1).ToString)
        Next

    End Sub

    ''' <summary>
    ''' Same steps as LoadTextFields, for fields whose names start with date.
    ''' </summary>
    Private Sub LoadDateFields()
        Dim sql As String = "SELECT id, caption, field, format FROM Project_extended_fields WHERE project_id = @project_id AND field LIKE 'date%' ORDER BY LEN(field), field "
        Dim params As DatabaseLayerParameter() = Nothing
        AddDabaseLayerParameter(params, "project_id", Types.DatabaseLayerDBType.Number, CType(TM.PrimaryKeyValue, Long))

        Dim dt As New DataTable
        dt = Common.GetDataTable(sql, params)
        dt.Columns.Add("project_id")

        gcDate.DataSource = dt

        Dim i As Integer

        If dt.Rows.Count < 1 Then
            For i = 0 To 10
                gvDate.AddNewRow()
            Next
        End If

        For i = 0 To gvDate.RowCount - 2
            gvDate.SetRowCellValue(i, gcField, "date" & (i + 1).ToString)
        Next

    End Sub

    ''' <summary>
    ''' Same steps as LoadTextFields, for fields whose names start with bit.
    ''' </summary>
    Private Sub LoadBitFields()
        Dim sql As String = "SELECT id, caption, field, format FROM Project_extended_fields WHERE project_id = @project_id AND field LIKE 'bit%' ORDER BY LEN(field), field "
        Dim params As DatabaseLayerParameter() = Nothing
        AddDabaseLayerParameter(params, "project_id", Types.DatabaseLayerDBType.Number, CType(TM.PrimaryKeyValue, Long))

        Dim dt As New DataTable
        dt = Common.GetDataTable(sql, params)
        dt.Columns.Add("project_id")

        gcBit.DataSource = dt
        Dim i As Integer

        If dt.Rows.Count < 1 Then
            For i = 0 To 10
                gvBit.AddNewRow()
            Next
        End If

        For i = 0 To gvBit.RowCount - 2
            gvBit.SetRowCellValue(i, gcField, "bit" & (i + 1).ToString)
        Next

    End Sub

    ''' <summary>
    ''' The status lookup is also the source for the add-status menu; doSearch lets a caller rebuild
    ''' the lookups without reloading the project's statuses.
    ''' </summary>
    Private Sub LoadStatusData(Optional ByVal doSearch As Boolean = True)
        dtStatusType = New DataTable
        Dim sql As String = ""

        'prikazi se i neaktivni status ukoliko je postavljen na projektu
        sql = "SELECT id, name, status_type FROM status WHERE ISNULL(active,0)=1 OR (ISNULL(active,0)!=1 AND id IN (SELECT status_id FROM project_status WHERE project_id=@project_id)) ORDER BY name"
        Dim params As DatabaseLayerParameter() = Nothing
        AddDabaseLayerParameter(params, "project_id", Types.DatabaseLayerDBType.Number, CType(TM.PrimaryKeyValue, Long))

        ' The lookup holds every active status plus any inactive status this project already uses,
        ' so existing rows still show a name.
        repStatusItemLookUp.DataSource = Common.GetDataTable(sql, params)

        GenerateStatusAddButtons(repStatusItemLookUp.DataSource)

        ' Fixed status kinds: 1 for a processing status, 2 for a final status.
        With dtStatusType.Columns
            .Add("id")
            .Add("name")
        End With

        With dtStatusType.Rows
            .Add(1, "Status obrade")
            .Add(2, "Završni status")
        End With

        repTypeItemLookUp.DataSource = dtStatusType

        If doSearch Then
            TraziStatus()
        End If
    End Sub

    ''' <summary>
    ''' Mirrors LoadStatusData for actions: the lookup holds every active action plus inactive ones
    ''' this project already uses, and it also feeds the add-action menu.
    ''' </summary>
    Private Sub LoadActionData(Optional ByVal doSearch As Boolean = True)
        dtPriority = New DataTable
        Dim sql As String = ""

        'prikazi se i neaktivna radnja ukoliko je postavljena na projektu
        sql = "SELECT id, name, priority FROM action WHERE ISNULL(active,0)=1 OR (ISNULL(active,0)!=1 AND id IN (SELECT action_id FROM project_action WHERE project_id=@project_id)) ORDER BY name"
        Dim params As DatabaseLayerParameter() = Nothing
        AddDabaseLayerParameter(params, "project_id", Types.DatabaseLayerDBType.Number, CType(TM.PrimaryKeyValue, Long))

        repActionItemLookUp.DataSource = Common.GetDataTable(sql, params)

        GenerateActionAddButtons(repActionItemLookUp.DataSource)

        With dtPriority.Columns
            .Add("id")
            .Add("priority")
        End With

        ' Priority values 1 to 3 carry their own number as display text.
        With dtPriority.Rows
            .Add(1, "1")
            .Add(2, "2")
            .Add(3, "3")
        End With

        repPriorityItemLookUp.DataSource = dtPriority

        If doSearch Then
            TraziAction()
        End If
    End Sub

    ''' <summary>
    ''' The menu is cleared first so repeated loads do not duplicate buttons; each button's Tag
    ''' packs the action id and priority separated by a space.
    ''' </summary>
    Private Sub GenerateActionAddButtons(ByVal dt As DataTable)
        popUpMenuActionAdd.ItemLinks.Clear()

        For Each objRow As DataRow In dt.Rows
            Dim btn As New BarButtonItem
            btn.Caption = objRow("name")
            ' For id 7 and priority 2 the Tag is "7 2"; a null priority gives "7 ", which splits
            ' into "7" and an empty string.
            btn.Tag = objRow("id").ToString + " " + objRow("priority").ToString
            AddHandler btn.ItemClick, AddressOf ActionAddBtn_ItemClick
            popUpMenuActionAdd.ItemLinks.Add(btn)
        Next
    End Sub

    Private Sub ActionAddBtn_ItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs)
        ' Splits the Tag built in GenerateActionAddButtons back into id (index 0) and priority
        ' (index 1).
        Dim values As String() = e.Item.Tag.ToString.Split(" ")

        ' An action already in the grid is not added twice; CheckActionExists focuses its row
        ' instead.
        If Not CheckActionExists(values(0)) Then
            gvActions.AddNewRow()
            ' The action column receives the action id, not its name, and is displayed through the
            ' action lookup.
            gvActions.SetRowCellValue(GridControl.NewItemRowHandle, gcActionName, values(0))
            gvActions.SetRowCellValue(GridControl.NewItemRowHandle, gcActionPriority, values(1))

            'poziv sprema unos
            gvActions.UpdateCurrentRow()
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as GenerateActionAddButtons, with status_type as the second value in the Tag.
    ''' </summary>
    Private Sub GenerateStatusAddButtons(ByVal dt As DataTable)
        popUpMenuStatusAdd.ItemLinks.Clear()

        For Each objRow As DataRow In dt.Rows
            Dim btn As New BarButtonItem
            btn.Caption = objRow("name")
            btn.Tag = objRow("id").ToString + " " + objRow("status_type").ToString
            AddHandler btn.ItemClick, AddressOf StatusAddBtn_ItemClick
            popUpMenuStatusAdd.ItemLinks.Add(btn)
        Next
    End Sub

    ''' <summary>
    ''' Adds the chosen status with its type unless CheckStatusExists finds it already in the grid.
    ''' </summary>
    Private Sub StatusAddBtn_ItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs)
        Dim values As String() = e.Item.Tag.ToString.Split(" ")

        If Not CheckStatusExists(values(0)) Then
            gvStatus.AddNewRow()
            gvStatus.SetRowCellValue(GridControl.NewItemRowHandle, gcStatusName, values(0))
            gvStatus.SetRowCellValue(GridControl.NewItemRowHandle, gcStatusType, values(1))
            'spremanje
            gvStatus.UpdateCurrentRow()
        End If

    End Sub

    Private Function CheckActionExists(ByVal action As String) As Boolean
        ' Compares each data row's action cell, as a string, with the id from the button Tag; on a
        ' match it also moves focus to that row.
        For i As Integer = 0 To gvActions.DataRowCount - 1
            If CStr(gvActions.GetRowCellValue(i, gcActionName)) = action Then
                gvActions.FocusedRowHandle = i
                Return True
            End If
        Next
        'akcija nije pronađena u listi i može se unijeti u bazu
        Return False
    End Function

    'funkcija koja provjerava postoji li vec status u nazivu statusa kod unosa
    Private Function CheckStatusExists(ByVal status As String) As Boolean
        ' Same check as CheckActionExists for the status grid, including moving focus to the
        ' matching row.
        For i As Integer = 0 To gvStatus.DataRowCount - 1
            If CStr(gvStatus.GetRowCellValue(i, gcStatusName)) = status Then
                gvStatus.FocusedRowHandle = i
                Return True
            End If
        Next

        Return False
    End Function

    Private Sub Trazi()
        Try
            ' whereClause is always empty here, so the SQL is the current query followed by the
            ' ordering; with query "SELECT * FROM t WHERE project_id = 5" and ordering "ORDER BY
            ' id" the result is "SELECT * FROM t WHERE project_id = 5  ORDER BY id".
            Dim sql As String = "{0} {1} {2}"
            Dim whereClause As String = ""
            sql = String.Format(sql, Me.CurrentQuery, whereClause, Me.CurrentOrderBy)
            Dim dt As DataTable = Common.GetDataTable(sql)
            Grid.DataSource = dt

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Public Sub Novi()

        Try
            ' The current query is reset to the unfiltered view before CreateGridRow uses it to
            ' build the new grid row.
            Me.CurrentQuery = "SELECT * FROM vwProject_import_definition"
            Dim InsertedID As Long? = Nothing
            ' Opens the import procedure editor with project_id set to the current key; a returned
            ' id means a record was inserted, and Nothing leaves the grid unchanged.
            InsertedID = mdlFunctions.EditRecord(New frmImportProc("e"), Nothing, Me, "project_id", CStr(CInt(Me.TM.PrimaryKeyValue)))

            If InsertedID IsNot Nothing Then
                mdlFunctions.CreateGridRow(Me.Grid, Nothing, Me.CurrentQuery, CInt(InsertedID.Value), eActionMode.INSERT, CurrentAlias)

                ' The new row is found by its id, then selected, scrolled into view and focused,
                ' so the user sees the record just added.
                View.ClearSelection()

                Dim rowIndex As Integer = mdlFunctions.GetGridViewRowIndex(View, CStr(InsertedID.Value), "id")
                View.SelectRow(rowIndex)
                View.MakeRowVisible(rowIndex, True)
                View.Focus()
            End If

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try

    End Sub

End Class
