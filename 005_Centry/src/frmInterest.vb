' An edit form for one interest record: the header is handled by the TM transaction manager, and
' its dated rate rows are kept in tbBody and shown in the grid. Once TM binds the header, the rows
' stored under that header's id are loaded. The toolbar, keyboard and double-click handlers add,
' edit and delete rows only in that in-memory table. Saving checks Naziv, saves the header, logs
' the action, stamps each row with the header id, writes the table back and closes with OK.
Imports ObdaBex.Functions
Imports ObdaBex.Workspace
Imports DevExpress.XtraEditors.DXErrorProvider
Imports ObdaBex.Database
Imports System.Data
Imports DevExpress.LookAndFeel
Imports DevExpress.Utils.Frames
Imports DevExpress.XtraTab
Imports DevExpress.Utils
Imports DevExpress.Utils.Win
Imports DevExpress.Utils.Design
Imports DevExpress.Utils.Controls
Imports System.Windows.Forms
Imports DevExpress.Utils.Frames.ViewInfo
Imports DevExpress.XtraPrinting.Preview
Imports ObdaBex.VoIP
Imports DevExpress.XtraScheduler
Imports CentryInterface
Imports DevExpress.XtraEditors
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraBars

Public Class frmInterest
    ''' <summary>
    ''' Stays Nothing until TM_Post_Bind runs PrepareBody; the rate handlers and the save handler
    ''' all use it without a null check.
    ''' </summary>
    Dim tbBody As DataTable = Nothing

    Private Sub pb_spremi_Click(sender As System.Object, e As System.EventArgs) Handles pb_spremi.Click
        Dim Action As eActionMode

        If IsFieldValueValidWithMessage(Naziv) = False Then Exit Sub

        ' The mode is chosen before saving: an empty key means a new header, so the log records
        ' INSERT, and any other key records UPDATE.
        If TM.PrimaryKeyValue <> "" Then
            Action = eActionMode.UPDATE
        Else
            Action = eActionMode.INSERT
        End If

        ' A negative result from Save exits here, so nothing is logged, no rows are written and
        ' the dialog stays open.
        If TM.Command(TransactionManager.CommandType.Save) < 0 Then
            Exit Sub
        End If


        CreateEventLog(DataObjectType.Interest, Action, TM.PrimaryKeyValue)
        ' Rows added in this session have no head id until this step, which links them to the
        ' header that was just saved.
        FillDataColumnWithValue(tbBody, "interest_head_id", GetDataId(TM.PrimaryKeyValue))
        Common.UpdateDataTable("interest_body", tbBody, "", {"guid", "time_stamp", "counted"})

        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub
    Private Sub PrepareBody()
        ' If no id comes from the key, the If operator falls back to 0, so a new header queries
        ' interest_head_id=0.
        tbBody = Common.GetDataTable("SELECT * FROM interest_body WHERE interest_head_id=" & If(GetDataId(TM.PrimaryKeyValue), 0).ToString)
        Grid.DataSource = tbBody
    End Sub
    Private Sub TM_TM_Post_Bind(source As Object, e As TransactionManager.DataSetEventArgs) Handles TM.TM_Post_Bind
        PrepareBody()
    End Sub
    Private Sub InterestRateAdd()
        Dim I As New frmInterestRate
        If I.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            ' The new row leaves id and interest_head_id unset; the save handler fills the head
            ' id.
            Dim NewRow As DataRow = tbBody.NewRow
            With I.InterestRate
                NewRow("item_date") = .ItemDate
                NewRow("rate") = .Rate
                NewRow("mark") = .Mark
                NewRow("interest_type") = .InterestType
            End With
            tbBody.Rows.Add(NewRow)
        End If
    End Sub
    Private Sub InterestRateEdit()
        If View.SelectedRowsCount > 0 Then
            Dim I As New frmInterestRate
            Dim Interest As New InterestRatePrototypeViewModel
            ' Only the first selected row is edited, even when several are selected.
            Dim DR As DataRow = View.GetDataRow(View.GetSelectedRows(0))
            With Interest
                ' Only id goes through DBNullNothing, because a row added in this session has no
                ' id yet.
                .Id = DBNullNothing(DR("id"))
                .ItemDate = DR("item_date")
                .Rate = DR("rate")
                .Mark = DR("mark")
                .InterestType = DR("interest_type")
            End With
            I.InterestRate = Interest
            If I.ShowDialog = System.Windows.Forms.DialogResult.OK Then
                With I.InterestRate
                    ' The changes go straight into the bound DataRow, so the grid updates at once,
                    ' but nothing reaches the database until save.
                    DR("item_date") = .ItemDate
                    DR("rate") = .Rate
                    DR("mark") = .Mark
                    DR("interest_type") = .InterestType
                End With
            End If
        End If
    End Sub
    Private Sub InterestRateDelete()
        If View.SelectedRowsCount > 0 Then
            View.DeleteSelectedRows()
        End If
    End Sub
    Private Sub pb_rate_add_ItemClick(sender As Object, e As ItemClickEventArgs) Handles pb_rate_add.ItemClick
        InterestRateAdd()
    End Sub
    Private Sub pb_rate_edit_ItemClick(sender As Object, e As ItemClickEventArgs) Handles pb_rate_edit.ItemClick
        InterestRateEdit()
    End Sub
    Private Sub pb_rate_delete_ItemClick(sender As Object, e As ItemClickEventArgs) Handles pb_rate_delete.ItemClick
        InterestRateDelete()
    End Sub
    Private Sub View_KeyDown(sender As Object, e As KeyEventArgs) Handles View.KeyDown
        If e.KeyCode = Keys.Return Then
            InterestRateEdit()
        End If
        If e.KeyCode = Keys.Delete Then
            InterestRateDelete()
        End If
    End Sub
    Private Sub View_MouseDown(sender As Object, e As MouseEventArgs) Handles View.MouseDown
        ' Only a left double-click opens the editor.
        If e.Button = MouseButtons.Left AndAlso e.Clicks = 2 Then
            InterestRateEdit()
        End If
    End Sub

End Class
