' Shows one person's cases from vwDocumentPerson in a grid, optionally narrowed to a project
' picked in a lookup editor, and totals their current debt. The selected case opens in a modal
' form, in a tab, or through the OnCaseEdit event. Setting PersonId rebuilds the project list and
' visibility, and setting ProjectId reapplies visibility and reloads the grid;
' Project_EditValueChanged sets ProjectId on every lookup change. The grid is otherwise loaded by
' Initialize, the refresh menu and DataItemChangedCallbackProc. Visiblity derives what is shown
' from the shared flags, so each flag setter calls it. When CanCheckData is on, each row carries a
' column_check_data tick that CheckAll, MarkCheckBox and GetCheckedCases read and write directly
' on the bound DataTable.
Imports ObdaBex.Database.Types
Imports ObdaBex.Functions
Imports ObdaBex.Database
Public Class PersonCaseControl

    ''' <summary>
    ''' Raised by CaseEdit with the selected row's document_id instead of opening a form, when
    ''' CaseEditToEvent is True.
    ''' </summary>
    Public Event OnCaseEdit(Id As Long)
    Public Property CaseEditToEvent As Boolean = False

    Dim CurrentCommunicationAlias As String = ""
    Dim CurrentCommunicationTable As String = "document_person"
    Dim CurrentCommunicationQuery As String = "SELECT * FROM vwDocumentPerson"
    Dim CurrentCommunicationWhere As String = ""
    Dim CurrentCommunicationOrderBy As String = ""
    ''' <summary>
    ''' Backing field of PersonId; assigning it directly skips the project list reload and the
    ''' visibility update that the property setter performs.
    ''' </summary>
    Public _PersonId As Long?

    Private _ShowMainMenu As Boolean = True
    Private _ProjectId As Long?
    Private _ProjectChooseVisible As Boolean = False
    Private _MustChooseProject As Boolean = False
    Private _CanRemoveProject As Boolean = False
    Private _CanCheckData As Boolean = False
    Private _GridType As PersonCaseGridType = PersonCaseGridType.Default
    Private _CaseOpenModal As ModalType = ModalType.Modeless

    ''' <summary>
    ''' The setter rebuilds the project lookup and visibility but does not itself reload the grid.
    ''' With MustChooseProject and a single project, FillProjectList sets the lookup value, whose
    ''' change handler sets ProjectId and so loads the grid.
    ''' </summary>
    Public Property PersonId() As Long?
        Get
            Return _PersonId
        End Get
        Set(ByVal value As Long?)
            _PersonId = value
            FillProjectList()
            Visiblity()
        End Set
    End Property

    Private Function GetProjectId() As Long?
        If Project.EditValue Is Nothing Then
            GetProjectId = Nothing
        Else
            GetProjectId = CLng(Project.EditValue)
        End If
    End Function
    ''' <summary>
    ''' Fills the project lookup with the distinct projects of the person's cases, leaving it empty
    ''' when there is no person. It returns early in the designer so no database query runs at
    ''' design time.
    ''' </summary>
    Private Sub FillProjectList()
        If Me.DesignMode Then
            Return
        End If

        ' Cleared first so that a person change or a cleared PersonId never leaves the previous
        ' person's projects listed.
        If Not Project.Properties.DataSource Is Nothing Then
            Project.Properties.DataSource = Nothing
        End If

        If PersonId.HasValue Then
            Dim SQLCommand As String
            Dim SQLParameters() As DatabaseLayerParameter = Nothing
            SQLCommand = "SELECT DISTINCT project_id AS id, project_name AS name FROM vwDocumentPerson WHERE person_id=@person_id "
            Call AddDabaseLayerParameter(SQLParameters, "person_id", DatabaseLayerDBType.Number, PersonId)
            Dim pt As DataTable = Common.GetDataTable(SQLCommand, SQLParameters)
            Project.Properties.DataSource = pt

            ' Preselects the only project; for example, a person whose cases all belong to one
            ' project gets it chosen at once, so the grid is not hidden waiting for a choice.
            If MustChooseProject Then
                If Not pt Is Nothing Then
                    If pt.Rows.Count = 1 Then
                        Project.EditValue = pt.Rows(0).Item("id")
                    End If
                End If
            End If
        End If
    End Sub

    Public Sub Initialize()
        CaseList()
        Visiblity()
    End Sub


    ''' <summary>
    ''' Grid and bottom panel need a person and, under MustChooseProject, a picked project. The menu
    ''' needs only a person, and the project panel needs a person plus ProjectChooseVisible.
    ''' </summary>
    Private Sub Visiblity()
        Dim visibility As Boolean = PersonId.HasValue
        If MustChooseProject Then
            If Not GetProjectId().HasValue Then
                visibility = False
            End If
        End If
        Grid.Visible = visibility
        BottomPanel.Visible = visibility
        MainMenu.Visible = PersonId.HasValue
        ProjectPanel.Visible = ProjectChooseVisible AndAlso PersonId.HasValue
        Grid.BringToFront()

        ' The lookup's second button is shown only when CanRemoveProject is set.
        Project.Properties.Buttons(1).Visible = CanRemoveProject

        If Me.DesignMode Then
            Return
        End If

        ' The tick buttons show only when ticking is allowed and the grid itself is visible.
        SelectionPanel.Visible = If(CanCheckData, visibility, False)
        ColumnChecked.Visible = CanCheckData

        ' Columns are reset to shown first, so switching GridType back to Default brings back the
        ' columns that the VoIPCase branch hides.
        ColumnProject.Visible = True
        ColumnActive.Visible = True
        ColumnInactivityReason.Visible = True
        ColumnResponsible.Visible = True

        Select Case GridType
            Case PersonCaseGridType.VoIPCase
                ColumnProject.Visible = False
                ColumnActive.Visible = False
                ColumnInactivityReason.Visible = False
                ColumnResponsible.Visible = False

                ColumnCase.Width = 60
                ColumnPosition.Width = 60
                ColumnStatus.Width = 60
                ColumnDebt.Width = 70
        End Select

        ' The view is editable only when ticking is allowed, so the column_check_data box can be
        ' changed; otherwise it is read-only.
        View.OptionsBehavior.Editable = CanCheckData
        View.OptionsBehavior.ReadOnly = Not CanCheckData
    End Sub

    ''' <summary>
    ''' Loads the person's cases into the grid, filtered by ProjectId when set, and writes the sum
    ''' of current_debt into LabelDebt.
    ''' </summary>
    Private Sub CaseList()
        If Me.DesignMode Then
            Return
        End If
        ' With no project chosen the grid is emptied, so no rows or ticks of an earlier project
        ' stay behind the grid that Visiblity hides in this state.
        If MustChooseProject Then
            If Not GetProjectId().HasValue Then
                Grid.DataSource = Nothing
                Return
            End If
        End If


        If Not PersonId.HasValue Then
            Grid.DataSource = Nothing
            LabelDebt.Text = Format(0, "n2")
        Else
            Dim pt As DataTable = Nothing
            ' column_check_data is a constant false bit per row that only holds the user's ticks
            ' in the DataTable, so every reload clears all ticks.
            Dim SQLCommand As String = "SELECT document_id, case_number, project_name, debtor_position_name, debtor_position_name, status_name, current_debt, active, " _
                                    & " inactivity_reason_name, responsible_preview, CAST(0 AS BIT) AS column_check_data " _
                                    & " FROM vwDocumentPerson WHERE person_id=@person_id"
            Dim SQLParameters() As DatabaseLayerParameter = Nothing
            Call AddDabaseLayerParameter(SQLParameters, "person_id", DatabaseLayerDBType.Number, PersonId)
            ' The filter and its value both come from ProjectId, which Project_EditValueChanged sets
            ' from the lookup editor and a caller may set directly.
            If ProjectId.HasValue Then
                SQLCommand += " AND project_id=@project_id"
                Call AddDabaseLayerParameter(SQLParameters, "project_id", DatabaseLayerDBType.Number, ProjectId)
            End If
            pt = Common.GetDataTable(SQLCommand, SQLParameters)
            Grid.DataSource = pt

            ' Summed over exactly the rows bound to the grid, so the label follows the project
            ' filter; for example, rows of 100 and 25.5 show 125.50 under format n2.
            Dim full_debt As Decimal = 0
            If Not pt Is Nothing Then
                For Each dr As DataRow In pt.Rows
                    full_debt += DBNullDec(dr("current_debt"))
                Next
            End If
            LabelDebt.Text = Format(full_debt, "n2")
        End If
    End Sub

    Private Sub menu_refresh_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles menu_refresh.ItemClick
        CaseList()
    End Sub


    Private Sub View_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles View.KeyDown
        ' Enter opens the selected case, the same as a left double-click.
        If e.KeyCode = Keys.Enter Then
            CaseEdit()
        End If
    End Sub

    Private Sub View_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles View.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left AndAlso e.Clicks = 2 Then
            CaseEdit()
        End If
    End Sub

    ''' <summary>
    ''' Runs the action synchronously on the control's UI thread through Control.Invoke.
    ''' </summary>
    Public Sub InvokeGUIThread(action As System.Action)
        MyBase.Invoke(action)
    End Sub

    ''' <summary>
    ''' Uses only the first selected row and does nothing without a selection. Errors are shown
    ''' through Errors.Message instead of being propagated to the caller.
    ''' </summary>
    Private Sub CaseEdit()
        Try
            If View.SelectedRowsCount > 0 Then
                Dim document_id As Long = CLng(View.GetDataRow(View.GetSelectedRows()(0))("document_id"))

                If CaseEditToEvent Then
                    RaiseEvent OnCaseEdit(document_id)
                    Return
                End If

                ' A modal edit goes through EditFormEditRecord with the parent form; otherwise the
                ' case opens as a tabbed window.
                If CaseOpenModal = ModalType.Modal Then
                    EditFormEditRecord(New frmDocument, document_id, ParentForm, Nothing)
                Else
                    TabbedWindowItemOpenExt(New frmDocument, document_id, Nothing)
                End If
            End If
        Catch ex As Exception
            Call Errors.Message(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Reloads the grid when an edited item reports a change; all arguments are ignored.
    ''' </summary>
    Public Sub DataItemChangedCallbackProc(ByVal sender As Object, ByVal e As ObdaBex.Workspace.Classes.ElreVexEventArgs, id As Object, newdata As Boolean)
        CaseList()
    End Sub

    ''' <summary>
    ''' Returns a new frmDocument instance on every read.
    ''' </summary>
    Public ReadOnly Property ElreVexEditFormReference() As Object
        Get
            Return New frmDocument
        End Get
    End Property
    Private Sub Project_OnIdChanged(sender As Object, e As System.EventArgs)
        CaseList()
    End Sub

    ''' <summary>
    ''' A button tagged DEL clears the lookup, which through Project_EditValueChanged sets ProjectId
    ''' to Nothing. The grid then reloads for all projects, or is emptied under MustChooseProject.
    ''' </summary>
    Private Sub Project_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles Project.ButtonClick
        Try
            If DBNullStr(e.Button.Tag) = "DEL" Then
                Project.EditValue = Nothing
            End If
        Catch ex As Exception
            Call Errors.Message(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Mirrors the lookup into ProjectId, which reloads the grid. Then, when ticking is allowed and
    ''' exactly one case remains, that case is ticked at once.
    ''' </summary>
    Private Sub Project_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles Project.EditValueChanged
        ProjectId = GetProjectId()
        If CanCheckData AndAlso GetCaseCount() = 1 Then
            CheckAll()
        End If
    End Sub

    Private Sub pb_check_all_Click(sender As Object, e As System.EventArgs) Handles pb_check_all.Click
        CheckAll()
    End Sub

    Private Sub pb_uncheck_all_Click(sender As Object, e As System.EventArgs) Handles pb_uncheck_all.Click
        MarkCheckBox(False)
    End Sub

    ''' <summary>
    ''' Sets the tick on every bound row; the uncheck button uses it. Unlike CheckAll, it does not
    ''' test CanCheckData or close an open editor.
    ''' </summary>
    Private Sub MarkCheckBox(Checked As Boolean)
        If Not Grid.DataSource Is Nothing Then
            Dim pt As DataTable = CType(Grid.DataSource, DataTable)
            For Each dr As DataRow In pt.Rows
                dr("column_check_data") = Checked
            Next
        End If
    End Sub

    ''' <summary>
    ''' Returns Nothing when no data is bound or ticking is disabled; otherwise returns the document
    ''' ids of ticked rows, possibly as an empty array.
    ''' </summary>
    Public Function GetCheckedCases() As Long()
        If Grid.DataSource Is Nothing Then
            Return Nothing
        End If
        If Not CanCheckData Then
            Return Nothing
        End If

        ' Commits a pending cell edit so that a box ticked just before this call is counted.
        View.CloseEditor()

        Dim retLong As New List(Of Long)

        Dim pt As DataTable = CType(Grid.DataSource, DataTable)
        For Each dr As DataRow In pt.Rows
            If DBNullBool(dr("column_check_data")) = True Then
                retLong.Add(CLng(dr("document_id")))
            End If
        Next

        Return retLong.ToArray
    End Function

    ''' <summary>
    ''' Gives 0 both when nothing is ticked and when GetCheckedCases returns Nothing.
    ''' </summary>
    Public Function CheckedCasesCount() As Integer
        Dim ret() As Long = GetCheckedCases()
        If ret Is Nothing Then Return 0
        Return ret.Length
    End Function

    ''' <summary>
    ''' Goes through the lookup, so the same path as a user choice runs: ProjectId, grid reload and
    ''' the single-case auto tick.
    ''' </summary>
    Public Sub SetProjectId(ProjectId As Long)
        Project.EditValue = ProjectId
    End Sub

    ''' <summary>
    ''' Counts rows in the bound DataTable after any project filter, and gives 0 when nothing is
    ''' bound.
    ''' </summary>
    Public Function GetCaseCount() As Integer
        If Grid.DataSource Is Nothing Then
            Return 0
        End If

        Dim pt As DataTable = CType(Grid.DataSource, DataTable)
        Return pt.Rows.Count
    End Function

    Public Sub CheckAll()
        If Grid.DataSource Is Nothing Then
            Return
        End If
        If Not CanCheckData Then
            Return
        End If

        ' Posts any open cell edit first so that it cannot later overwrite the value set here.
        View.CloseEditor()
        Dim pt As DataTable = CType(Grid.DataSource, DataTable)
        For Each dr As DataRow In pt.Rows
            dr("column_check_data") = True
        Next
    End Sub

    <System.ComponentModel.DefaultValue(True)>
    Public Property ShowMainMenu() As Boolean
        Get
            Return _ShowMainMenu
        End Get
        Set(ByVal value As Boolean)
            _ShowMainMenu = value
            ' Applied at once, but the next Visiblity call sets MainMenu.Visible from PersonId
            ' alone.
            MainMenu.Visible = _ShowMainMenu
        End Set
    End Property

    ''' <summary>
    ''' Setting it, from the lookup or by a caller, applies visibility and reloads the grid filtered
    ''' to that project. Nothing lists every project of the person unless MustChooseProject hides
    ''' the grid.
    ''' </summary>
    Public Property ProjectId() As Long?
        Get
            Return _ProjectId
        End Get
        Set(ByVal value As Long?)
            _ProjectId = value
            Visiblity()
            CaseList()
        End Set
    End Property

    Public Property ProjectChooseVisible() As Boolean
        Get
            Return _ProjectChooseVisible
        End Get
        Set(ByVal value As Boolean)
            _ProjectChooseVisible = value
            Visiblity()
        End Set
    End Property

    Public Property MustChooseProject() As Boolean
        Get
            Return _MustChooseProject
        End Get
        Set(ByVal value As Boolean)
            _MustChooseProject = value
            Visiblity()
        End Set
    End Property

    Public Property CanRemoveProject() As Boolean
        Get
            Return _CanRemoveProject
        End Get
        Set(ByVal value As Boolean)
            _CanRemoveProject = value
            Visiblity()
        End Set
    End Property

    Public Property CanCheckData() As Boolean
        Get
            Return _CanCheckData
        End Get
        Set(ByVal value As Boolean)
            _CanCheckData = value
            Visiblity()
        End Set
    End Property

    ''' <summary>
    ''' VoIPCase hides the project, active, inactivity reason and responsible columns and narrows
    ''' the case, position, status and debt columns in Visiblity.
    ''' </summary>
    Public Enum PersonCaseGridType
        [Default]
        VoIPCase
    End Enum

    Public Property GridType() As PersonCaseGridType
        Get
            Return _GridType
        End Get
        Set(ByVal value As PersonCaseGridType)
            _GridType = value
            Visiblity()
        End Set
    End Property

    ''' <summary>
    ''' Read by CaseEdit only when CaseEditToEvent is False.
    ''' </summary>
    <System.ComponentModel.DefaultValue(ModalType.Modeless)>
    Public Property CaseOpenModal() As ModalType
        Get
            Return _CaseOpenModal
        End Get
        Set(ByVal value As ModalType)
            _CaseOpenModal = value
        End Set
    End Property
End Class
