' Lists the exception rows that belong to one interest head and lets the user add, edit and delete
' them. The caller sets InterestHeadId and InterestHeadName before the form loads, because the
' load handler uses them to label the form and filter the grid. Add and edit open
' frmInterestException through EditRecord with the head id passed as a preset, then refresh a
' single grid row from sQuery instead of reloading the whole table. Delete removes the selected
' rows from the database one at a time and drops each row from the grid only after its database
' delete succeeds.
Imports ObdaBex.Database

Public Class frmInterestExceptionList

    ''' <summary>
    ''' Base query with no filter; the load handler appends the head filter to it, and CreateGridRow
    ''' receives it unchanged when a single row is refreshed.
    ''' </summary>
    Private sQuery As String = "SELECT * FROM Interest_head_exception"

    Private _InterestHeadId As Int64
    Public Property InterestHeadId() As Int64
        Get
            Return _InterestHeadId
        End Get
        Set(ByVal value As Int64)
            _InterestHeadId = value
        End Set
    End Property
    Private _InterestHeadName As String
    Public Property InterestHeadName() As String
        Get
            Return _InterestHeadName
        End Get
        Set(ByVal value As String)
            _InterestHeadName = value
        End Set
    End Property

#Region "Sub & Functions"
    Public Sub InterestExceptionNew()
        Try
            ' Stays Nothing unless the edit form returns a value; a non-Nothing result is taken as
            ' the id of the newly saved row.
            Dim prim As Int64? = Nothing

            prim = EditRecord(New frmInterestException, Nothing, Nothing, New String() {"interest_head_id", InterestHeadId.ToString})
            If prim Is Nothing = False Then
                CreateGridRow(gcInterestExceptions, Nothing, sQuery, CInt(prim), eActionMode.INSERT, "")
                Me.gvInterestExceptions.ClearSelection()
                ' The new row's handle is found by searching the "id" column, so that row can be
                ' selected and focused after it is added.
                Dim iRowIndex As Integer = GetGridViewRowIndex(gvInterestExceptions, CStr(prim), "id")
                gvInterestExceptions.SelectRow(iRowIndex)
                gvInterestExceptions.FocusedRowHandle = iRowIndex
                gvInterestExceptions.Focus()
            End If
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub
    Private Sub InterestExceptionEdit()
        Try
            ' Only the first selected row is edited, even when several rows are selected.
            If gvInterestExceptions.SelectedRowsCount <= 0 Then Exit Sub
            Dim DataRow As DataRow = gvInterestExceptions.GetDataRow(gvInterestExceptions.GetSelectedRows(0))

            Dim prim As Int64? = CType(DataRow.Item("id"), Int64?)
            prim = EditRecord(New frmInterestException, prim, Nothing, New String() {"interest_head_id", InterestHeadId.ToString})
            If prim Is Nothing = False Then
                ' UPDATE mode is given the existing DataRow, so the row is refreshed in place and
                ' keeps its position in the grid.
                CreateGridRow(gcInterestExceptions, DataRow, sQuery, CInt(prim), eActionMode.UPDATE, "")
                gvInterestExceptions.RefreshRow(gvInterestExceptions.GetSelectedRows(0))
                gvInterestExceptions.SelectRow(gvInterestExceptions.GetSelectedRows(0))
            End If
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub
    Private Sub InterestExceptionDelete()
        Try
            If gvInterestExceptions.SelectedRowsCount <= 0 Then Exit Sub
            ' One confirmation covers every selected row.
            If MsgBox("OBRISATI OZNAČENE IZNIMKE?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub

            Dim pos As Integer = 0
            Dim id As Integer = 0

            ' The ids are collected before the loop starts; each row's position is looked up again
            ' inside the loop because every deletion shifts the positions of later rows.
            For Each row As String In GetGridViewListArray(gvInterestExceptions, "id", True)
                id = CInt(row)
                pos = GetGridViewRowIndex(gvInterestExceptions, id, "id")
                ' A result of zero or less stops the loop, which leaves that row and any later
                ' selected rows in both the database and the grid.
                If Common.DeleteDataRow("Interest_head_exception", id.ToString, "") > 0 Then
                    gvInterestExceptions.DeleteRow(pos)
                Else
                    Exit Sub
                End If
            Next
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub
#End Region

#Region "Form"
    Private Sub frmInterestExceptionList_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            lbl_interest_name.Text = InterestHeadName
            ' The parameter limits the grid to exceptions of the current head, so InterestHeadId
            ' must already be set when the form loads.
            Dim sqlstring As String = sQuery & " WHERE interest_head_id = @interest_head_id"
            Dim parameters() As DatabaseLayerParameter = Nothing
            AddDabaseLayerParameter(parameters, "interest_head_id", Types.DatabaseLayerDBType.Number, InterestHeadId)
            Dim dt As DataTable = Common.GetDataTable(sqlstring, parameters)
            gcInterestExceptions.DataSource = dt
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub
    Private Sub gcInterestExceptions_ProcessGridKey(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles gcInterestExceptions.ProcessGridKey
        Try
            If e.KeyData = Keys.Delete Then
                InterestExceptionDelete()
                ' Marking the key as handled keeps the grid from also acting on Delete itself.
                e.Handled = True
            End If
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub
    Private Sub gcInterestExceptions_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gcInterestExceptions.DoubleClick
        Try
            ' The cursor position is hit-tested so that double-clicks on headers or empty space do
            ' not open the editor.
            Dim pt As Point = gvInterestExceptions.GridControl.PointToClient(Control.MousePosition)
            Dim info As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo = gvInterestExceptions.CalcHitInfo(pt)
            If info.InRow OrElse info.InRowCell Then
                Me.InterestExceptionEdit()
            End If
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub
    Private Sub pb_add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_add.Click
        InterestExceptionNew()
    End Sub
    Private Sub pb_edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_edit.Click
        InterestExceptionEdit()
    End Sub
    Private Sub pb_delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_delete.Click
        InterestExceptionDelete()
    End Sub
    Private Sub pb_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_close.Click
        Me.Close()
    End Sub
#End Region

End Class
