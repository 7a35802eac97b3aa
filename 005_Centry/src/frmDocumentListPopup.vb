' A popup for searching documents together with their linked people, where the user picks one row;
' the chosen document, person and document-person ids come back through the public properties.
' Trazi builds a filtered query from the four search boxes and binds the result to the grid. It
' runs on load, on the search button and on Enter in any box. If the caller set DocumentPersonId
' before showing the form, loading then focuses the matching row. Accept copies the ids from the
' focused row and closes with OK.
Imports ObdaBex.Functions
Public Class frmDocumentListPopup

    ''' <summary>
    ''' Ends with a space and no WHERE so Trazi can append clauses. It gives one row per
    ''' document-person link, and city and status are left joined so people without them still
    ''' appear.
    ''' </summary>
    Private SearchQuery As String = "SELECT d.id as document_id, dp.id as document_person_id, p.id as person_id, pr.id as project_id, pr.name as project_name, d.case_number, d.midfielder_number, p.name as person_name, p.address, c.zip as city_zip, c.name as city_name, p.id_number, s.name as status_name FROM Document d inner join project pr on pr.id = d.project_id inner join document_person dp on dp.document_id = d.id inner join person p on p.id = dp.person_id left join city c on c.id = p.city_id left join status s on s.id = d.status_id "

    Public Property DocumentId As Long
    Public Property PersonId As Long
    Public Property DocumentPersonId As Long

    Private Sub Trazi()

        ShowWaitForm("Pretraga u tijeku", "", Me)

        Try

            Dim _Where As String = ""

            Dim Parameters() As ObdaBex.Database.DatabaseLayerParameter = Nothing
            Dim Query As String = SearchQuery
            If Trim(SearchPersonName.Text) <> "" Then
                ' Spaces become % wildcards, so "ana ko" matches "ana kovac": the words must
                ' appear in order, with anything between them.
                Dim Search As String = Trim(SearchPersonName.Text).Replace(" ", "%")
                AddDabaseLayerParameter(Parameters, "name", ObdaBex.Database.Types.DatabaseLayerDBType.String, Search)
                _Where += " AND d.id IN (SELECT document_id FROM vwDocumentPerson WHERE name LIKE '%' + @name + '%')"
            End If
            If Trim(SearchCaseNumber.Text) <> "" Then
                Dim Search As String = Trim(SearchCaseNumber.Text).Replace(" ", "%")
                AddDabaseLayerParameter(Parameters, "case_number", ObdaBex.Database.Types.DatabaseLayerDBType.String, Search)
                _Where += " AND case_number LIKE '%' + @case_number + '%'"
            End If
            If Trim(SearchMidfielderNumber.Text) <> "" Then
                Dim Search As String = Trim(SearchMidfielderNumber.Text).Replace(" ", "%")
                AddDabaseLayerParameter(Parameters, "midfielder_number", ObdaBex.Database.Types.DatabaseLayerDBType.String, Search)
                _Where += " AND midfielder_number LIKE '%' + @midfielder_number + '%'"
            End If
            If Trim(SearchContact.Text) <> "" Then
                Dim Search As String = Trim(SearchContact.Text).Replace(" ", "%")
                AddDabaseLayerParameter(Parameters, "contact", ObdaBex.Database.Types.DatabaseLayerDBType.String, Search)
                ' Matches across the concatenated email, phone and cell previews, and isnull keeps
                ' one null field from making the whole concatenation null.
                _Where += " AND isnull(p.email_preview,'') + isnull(p.phone_preview,'') + isnull(p.cell_phone_preview,'') LIKE '%' + @contact + '%'"
            End If

            ' Every clause starts with " AND ", and Mid from position 5 drops the leading " AND"
            ' so that the first condition follows WHERE directly.
            If _Where <> "" Then _Where = " WHERE " & Mid(_Where, 5)

            Query += _Where

            ' With all boxes empty, Parameters stays Nothing and no WHERE is added, so the full
            ' list loads.
            Dim dt As DataTable = Common.GetDataTable(Query, Parameters)

            Grid.DataSource = dt

            ' Called here and again in the Catch so the wait form closes on both paths.
            KillWaitForm()

            If View.RowCount > 0 Then
                Grid.Focus()
                View.Focus()
            End If

        Catch ex As Exception
            KillWaitForm()
            Errors.Message(ex, True)
        End Try

    End Sub

    ''' <summary>
    ''' Finds the first row whose document_person_id equals DocumentPersonId and maps its DataTable
    ''' index to a grid row handle, then focuses and selects it. It returns quietly when there is no
    ''' data or no match.
    ''' </summary>
    Private Sub FocusRequiredRow()

        Dim bsGrid As New BindingSource
        bsGrid.DataSource = Grid.DataSource

        If bsGrid.DataSource Is Nothing Then Return

        Dim dt As DataTable = TryCast(bsGrid.DataSource, DataTable)

        If dt Is Nothing Then Return

        Dim rows = (From row In dt Where row.Field(Of Long)("document_person_id") = DocumentPersonId Select row)

        If rows.FirstOrDefault Is Nothing Then Return

        ' Makes the grid build its rows before GetRowHandle is called, since during Load it may
        ' not be initialized yet.
        Grid.ForceInitialize()

        Dim rowIndex As Integer = View.GetRowHandle(dt.Rows.IndexOf(rows.FirstOrDefault))

        View.ClearSelection()

        View.FocusedRowHandle = rowIndex

        View.SelectRow(rowIndex)

    End Sub

    Private Sub Accept()

        ' Nothing happens unless a row is selected, and the ids are then read from the focused
        ' row.
        If View.SelectedRowsCount > 0 Then

            Dim dr As DataRow = View.GetDataRow(View.FocusedRowHandle)

            DocumentId = DBNullNothing(dr("document_id"))
            PersonId = DBNullNothing(dr("person_id"))
            DocumentPersonId = DBNullNothing(dr("document_person_id"))

            ' Setting DialogResult closes the modal form and tells the caller the properties are
            ' filled.
            Me.DialogResult = Windows.Forms.DialogResult.OK

        End If

    End Sub

    Private Sub DoRowDoubleClick(pt As Point)
        Dim info As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo = View.CalcHitInfo(pt)
        ' Only double-clicks on a row or cell accept; clicks on headers or empty space are
        ' ignored.
        If info.InRow OrElse info.InRowCell Then
            Accept()
        End If
    End Sub

    Private Sub pb_prihvati_Click(sender As Object, e As EventArgs) Handles pb_prihvati.Click
        Accept()
    End Sub

    Private Sub View_DoubleClick(sender As Object, e As EventArgs) Handles View.DoubleClick
        Dim pt As Point = View.GridControl.PointToClient(Control.MousePosition)
        DoRowDoubleClick(pt)
    End Sub

    Private Sub pb_search_Click(sender As Object, e As EventArgs) Handles pb_search.Click
        Trazi()
    End Sub

    Private Sub frmDocumentListPopup_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Trazi()
        ' Must run after Trazi so the grid already holds the rows to search.
        If DocumentPersonId <> 0 Then FocusRequiredRow()
    End Sub

    Private Sub SearchCase_KeyDown(sender As Object, e As KeyEventArgs) Handles SearchPersonName.KeyDown, SearchMidfielderNumber.KeyDown, SearchContact.KeyDown, SearchCaseNumber.KeyDown
        If e.KeyCode = Keys.Enter Then Trazi()
    End Sub

End Class
