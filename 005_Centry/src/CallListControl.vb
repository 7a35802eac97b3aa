' Shows call history in a DevExpress grid bound to the public CallList, and lets the user redial,
' print and inspect calls. RefreshList reads rows from the GetCallHistory procedure, filtered by
' the direction toggles. It clears CallList and re-adds each row through AddToCallList so the grid
' repaints. Grid events choose the play editor from each row's direction and tint rows by state.
' The constructor builds one shared popup container; each popup opening fills it with a fresh
' CallInfo that CloseUp disposes, so at most one CallInfo exists at a time.
Imports System.ComponentModel
Imports ObdaBex.Database
Imports ObdaBex.Database.Types
Imports ObdaBex.Functions.Functions
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Public Class CallListControl

    ''' <summary>
    ''' On Load, Grid.DataSource is set to this same list instance, so code that changes it must
    ''' call Grid.RefreshDataSource afterward, as AddToCallList does.
    ''' </summary>
    Public CallList As New List(Of PhoneCallPrototypeViewModel)
    Private popupCallInfo As PopupContainerControl
    Private ucCallInfo As CallInfo

    ''' <summary>
    ''' Binding is skipped in the designer, so design-time rendering never touches the list.
    ''' </summary>
    Private Sub CallListControl_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        If Not DesignMode Then
            Grid.DataSource = CallList
        End If
    End Sub

    ''' <summary>
    ''' The grid is refreshed after every single add, so RefreshList triggers one refresh per row it
    ''' loads.
    ''' </summary>
    Public Sub AddToCallList(ByVal PhoneCall As PhoneCallPrototypeViewModel)
        CallList.Add(PhoneCall)
        Grid.RefreshDataSource()
    End Sub

    ''' <summary>
    ''' Both play buttons dial the selected row's number; the row's direction only decides which of
    ''' the two buttons is shown.
    ''' </summary>
    Private Sub pb_play_in_Click(ByVal sender As Object, ByVal e As EventArgs) Handles pb_play_in.Click
        MakeCall()
    End Sub
    Private Sub pb_play_out_Click(ByVal sender As Object, ByVal e As EventArgs) Handles pb_play_out.Click
        MakeCall()
    End Sub

    Private Sub pb_refresh_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_refresh.ItemClick
        RefreshList()
    End Sub

    Public Sub RefreshList()

        If Not Common Is Nothing Then
            Dim dbLayerParams() As DatabaseLayerParameter = Nothing
            ' TopN is passed as DBNull, leaving any row limit to the procedure.
            AddDabaseLayerParameter(dbLayerParams, "TopN", DatabaseLayerDBType.Number, DBNull.Value)
            Dim direction As String = ""
            ' These checks run in order, so if several toggles were checked the last one wins;
            ' with none checked the filter stays empty, the same as "all".
            If pb_condition_direction_all.Checked Then direction = ""
            If pb_condition_direction_in.Checked Then direction = "IN"
            If pb_condition_direction_out.Checked Then direction = "OUT"
            AddDabaseLayerParameter(dbLayerParams, "Direction", DatabaseLayerDBType.String, direction)
            Dim DT As DataTable = Common.ExecuteProc("GetCallHistory", dbLayerParams)
            ' The list is cleared and the grid refreshed before rows are read, so a Nothing result
            ' leaves an empty grid rather than stale rows.
            CallList.Clear()
            Grid.RefreshDataSource()
            If Not DT Is Nothing Then

                For Each DR As DataRow In DT.Rows
                    ' Only duration and sound_file pass through the DBNull helpers; id,
                    ' start_time, direction, state and from_to are assigned directly, so the
                    ' procedure must return them in a form these properties accept.
                    Dim PhoneCall As New PhoneCallPrototypeViewModel With {
                        .Id = DirectCast(DR("id"), Long?),
                        .CallDate = DR("start_time"),
                        .Direction = DR("direction"),
                        .State = DR("state"),
                        .PhoneNumber = DR("from_to"),
                        .Duration = DBNullLong(DR("duration")),
                        .SoundFile = DBNullStr(DR("sound_file"))
                    }
                    AddToCallList(PhoneCall)
                Next
            End If
        End If
    End Sub


    Private Sub MakeCall()
        If View.SelectedRowsCount > 0 Then
            ' With several rows selected, only the first selected row is dialled.
            Dim PhoneCall As PhoneCallPrototypeViewModel = View.GetRow(View.GetSelectedRows()(0))
            If Not PhoneCall Is Nothing Then
                ' Only the phone number is passed; the three leading arguments are left as
                ' Nothing.
                VoIPFunctions.MakePhoneCall(Nothing, Nothing, Nothing, PhoneCall.PhoneNumber, True)
            End If
        End If
    End Sub

    Private Sub pb_print_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_print.ItemClick
        PrintGrid(Grid, "Ispis - Pozivi", True, Nothing, Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Each direction toggle reloads the whole list from the database.
    ''' </summary>
    Private Sub pb_condition_direction_in_CheckedChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_condition_direction_in.CheckedChanged
        RefreshList()
    End Sub

    Private Sub pb_condition_direction_out_CheckedChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_condition_direction_out.CheckedChanged
        RefreshList()
    End Sub

    Private Sub pb_condition_direction_all_CheckedChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_condition_direction_all.CheckedChanged
        RefreshList()
    End Sub

    Private Sub View_CustomRowCellEdit(sender As Object, e As CustomRowCellEditEventArgs) Handles View.CustomRowCellEdit
        ' Rows whose Direction is neither "IN" nor "OUT" keep the column's default editor.
        If e.Column.Name = "ColPlay" Then
            Dim gridView As GridView = CType(sender, GridView)
            If e.RowHandle >= 0 Then
                Dim direction As String = gridView.GetRowCellValue(e.RowHandle, gridView.Columns("Direction")).ToString()
                Select Case direction
                    Case "IN"
                        e.RepositoryItem = pb_play_in
                        Exit Select
                    Case "OUT"
                        e.RepositoryItem = pb_play_out
                        Exit Select
                End Select
            End If
        End If
    End Sub

    Private Sub View_RowStyle(ByVal sender As Object, ByVal e As RowStyleEventArgs) Handles View.RowStyle
        Dim gridView As GridView = CType(sender, GridView)
        If e.RowHandle >= 0 Then
            ' The match is on display text, so a formatted State column must display exactly these
            ' labels. For example, a row showing "Cancelled" gets the same red gradient as
            ' "Rejected", while any unlisted text keeps the default appearance.
            Dim state As String = gridView.GetRowCellDisplayText(e.RowHandle, gridView.Columns("State"))
            Select Case state
                Case "Completed"
                    e.Appearance.BackColor = Color.FromArgb(208, 233, 198)
                    e.Appearance.BackColor2 = Color.FromArgb(85, 145, 86)
                    e.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal

                Case "Busy"
                    e.Appearance.BackColor = Color.FromArgb(188, 223, 241)
                    e.Appearance.BackColor2 = Color.FromArgb(57, 121, 151)
                    e.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal

                Case "Rejected"
                    e.Appearance.BackColor = Color.FromArgb(235, 204, 204)
                    e.Appearance.BackColor2 = Color.FromArgb(179, 71, 68)
                    e.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal

                Case "Cancelled"
                    e.Appearance.BackColor = Color.FromArgb(235, 204, 204)
                    e.Appearance.BackColor2 = Color.FromArgb(179, 71, 68)
                    e.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal

                Case "Error"
                    e.Appearance.BackColor = Color.FromArgb(250, 242, 204)
                    e.Appearance.BackColor2 = Color.FromArgb(146, 115, 61)
                    e.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal
            End Select
        End If
    End Sub

    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.popup_call_info.PopupSizeable = False
        ' A single container is created here and reused for every popup, and its size stays fixed
        ' because PopupSizeable is off.
        popupCallInfo = New PopupContainerControl()
        popupCallInfo.Width = 344
        popupCallInfo.Height = 188
        Me.popup_call_info.PopupControl = popupCallInfo
        Me.popup_call_info.ShowPopupCloseButton = False
        ' The CallInfo column uses the popup editor, so opening a cell there raises Popup for the
        ' selected row.
        View.Columns("CallInfo").ColumnEdit = popup_call_info
        AddHandler Me.Disposed, AddressOf CallListControl_Disposed
    End Sub

    ''' <summary>
    ''' A parented container is disposed along with its parent as part of normal control disposal,
    ''' so only an unparented one needs disposing here.
    ''' </summary>
    Private Sub CallListControl_Disposed(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Disposed
        If Not popupCallInfo.IsDisposed AndAlso popupCallInfo.Parent Is Nothing Then
            popupCallInfo.Dispose()
        End If
    End Sub

    Private Sub popup_call_info_CloseUp(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.CloseUpEventArgs) Handles popup_call_info.CloseUp
        ' Removing and disposing the control on close keeps the container empty, so the next Popup
        ' adds exactly one new CallInfo.
        popupCallInfo.Controls.Remove(ucCallInfo)
        If Not ucCallInfo Is Nothing Then
            ucCallInfo.Dispose()
            ucCallInfo = Nothing
        End If
    End Sub

    Private Sub popup_call_info_Popup(ByVal sender As Object, ByVal e As EventArgs) Handles popup_call_info.Popup
        Dim PhoneCall As PhoneCallPrototypeViewModel = View.GetRow(View.GetSelectedRows()(0))
        If PhoneCall Is Nothing Then
        Else
            ' The CallInfo is built from the first selected row's values and fills the whole
            ' container.
            ucCallInfo = New CallInfo(PhoneCall.Id, PhoneCall.PhoneNumber, PhoneCall.CallDate, PhoneCall.State, PhoneCall.Direction, PhoneCall.Duration, PhoneCall.SoundFile)
            popupCallInfo.Controls.Add(ucCallInfo)
            ucCallInfo.Dock = DockStyle.Fill
        End If
    End Sub
End Class
