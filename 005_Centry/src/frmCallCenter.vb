Imports ObdaBex.Database
Imports ObdaBex.Functions.Functions

''' <summary>
''' The call centre: the active cases of active projects that wait in a call-centre step of their
''' workflow (item type "C"), for projects that show such cases only to their responsibles just
''' those the logged user is responsible for. The caller opens a case or calls its person.
''' </summary>
Public Class frmCallCenter

    Private Const CallCenterQuery As String =
        "SELECT d.id, d.project_name, d.workflow_item_name, d.case_number, d.person_name_preview, d.phone_preview, d.cell_phone_preview, d.status_name, d.last_action_date_preview " &
        "FROM vwDocument d INNER JOIN Workflow_item wi ON wi.id = d.workflow_item_id INNER JOIN Project p ON p.id = d.project_id " &
        "WHERE ISNULL(d.active, 0) = 1 AND ISNULL(p.active, 0) = 1 AND wi.item_type = 'C' " &
        "AND (ISNULL(p.call_center_responisble_only, 0) = 0 OR d.id IN (SELECT document_id FROM Document_responsible WHERE active = 1 AND user_id = @user_id)) " &
        "ORDER BY d.project_name, d.last_action_date_preview"

    Private Sub frmCallCenter_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LoadCases()
    End Sub

    Private Sub LoadCases()
        Try
            Dim Parameters As DatabaseLayerParameter() = Nothing
            AddDabaseLayerParameter(Parameters, "user_id", Types.DatabaseLayerDBType.Number, LoggedUserID)
            Dim Cases As DataTable = Common.GetDataTable(CallCenterQuery, Parameters)
            Grid.DataSource = Cases
            lblCount.Text = "Predmeta: " & Cases.Rows.Count
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Function SelectedCase() As DataRow
        If View.SelectedRowsCount <= 0 Then Return Nothing
        Return View.GetDataRow(View.GetSelectedRows(0))
    End Function

    Private Sub OpenCase()
        Dim R As DataRow = SelectedCase()
        If R Is Nothing Then Exit Sub
        Try
            EditRecord(New frmDocument, DBNullLong(R.Item("id")), Me)
            LoadCases()
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub CallPerson()
        Dim R As DataRow = SelectedCase()
        If R Is Nothing Then Exit Sub
        ' The cell phone is called where the case has one, else the phone.
        Dim PhoneNumber As String = Trim(DBNullStr(R.Item("cell_phone_preview")))
        If PhoneNumber = "" Then PhoneNumber = Trim(DBNullStr(R.Item("phone_preview")))
        VoIPFunctions.MakePhoneCall(Nothing, DBNullLong(R.Item("id")), Nothing, PhoneNumber)
    End Sub

    Private Sub pb_refresh_Click(sender As Object, e As EventArgs) Handles pb_refresh.Click
        LoadCases()
    End Sub

    Private Sub pb_open_Click(sender As Object, e As EventArgs) Handles pb_open.Click
        OpenCase()
    End Sub

    Private Sub pb_call_Click(sender As Object, e As EventArgs) Handles pb_call.Click
        CallPerson()
    End Sub

    Private Sub View_DoubleClick(sender As Object, e As EventArgs) Handles View.DoubleClick
        OpenCase()
    End Sub

End Class
