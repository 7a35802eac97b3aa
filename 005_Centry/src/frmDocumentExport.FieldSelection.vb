' Drives the field-selection side of the export template editor: leaf nodes of the field tree are
' copied into the chosen-fields table dtActiveTemplateFields, which is bound to the grid. Each new
' row gets its tree path as caption and the next free position. Every add or remove also calls
' GenerateFilterField or RemoveFilterField, so the filter fields follow the chosen set. Order is
' kept only in the position column; the up and down buttons swap it between neighbouring rows.
' After adding fields or clearing all, the table is rebuilt sorted by position and rebound to the
' grid, so the dtActiveTemplateFields reference itself is replaced.
Imports ObdaBex.Workspace
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraTreeList.Nodes
Imports DevExpress.XtraTreeList
Imports CentryInterface
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.Data
Imports System.Windows.Forms
Imports ObdaBex.Database
Imports ObdaBex.Functions


Partial Public Class frmDocumentExport
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Variables"

    ''' <summary>
    ''' Pairs a column name with an ordinal position.
    ''' </summary>
    Private Class ColumnPosition
        Public Property ColumnName As String
        Public Property ColumnPosition As Integer
    End Class

#End Region

#Region "Template"

    ''' <summary>
    ''' Splits a "table.column" name at its first dot and lowercases both parts. For a fixed set of
    ''' id or zip columns it returns {lookup column, lookup table}; for any other column it returns
    ''' Nothing. For example, "Debtor.Residence_City_ID" gives {"name", "city"}, and "x.zipcode"
    ''' gives {"zip", "city"}. The input must contain a dot, otherwise the table-name Substring gets
    ''' a length of -1 and throws.
    ''' </summary>
    Private Function GetRealColumnName(sFieldName As String) As String()
        Dim sColumnName As String = sFieldName.Substring(sFieldName.IndexOf(".") + 1, sFieldName.Length - sFieldName.IndexOf(".") - 1)
        Dim sTableName As String = sFieldName.Substring(0, sFieldName.IndexOf("."))
        Dim aResult As String() = Nothing

        sColumnName = sColumnName.ToLower
        sTableName = sTableName.ToLower

        If sColumnName = "debtor_position_id" Then
            sColumnName = "name"
            sTableName = "debtor_position"
            aResult = New String() {sColumnName, sTableName}
        ElseIf sColumnName = "city_id" Then
            sColumnName = "name"
            sTableName = "city"
            aResult = New String() {sColumnName, sTableName}
        ElseIf sColumnName = "residence_city_id" Then
            sColumnName = "name"
            sTableName = "city"
            aResult = New String() {sColumnName, sTableName}
        ElseIf sColumnName = "zipcode" Then
            sColumnName = "zip"
            sTableName = "city"
            aResult = New String() {sColumnName, sTableName}
        ElseIf sColumnName = "residence_zipcode" Then
            sColumnName = "zip"
            sTableName = "city"
            aResult = New String() {sColumnName, sTableName}
        ElseIf sColumnName = "person_type_id" Then
            sColumnName = "name"
            sTableName = "person_type"
            aResult = New String() {sColumnName, sTableName}
        ElseIf sColumnName = "currency_id" Then
            sColumnName = "name"
            sTableName = "currency"
            aResult = New String() {sColumnName, sTableName}
        End If

        Return aResult
    End Function

    ''' <summary>
    ''' Returns the highest position plus one, so an empty table yields 1 and positions 1, 2 and 5
    ''' yield 6. Gaps left by removed rows are not reused.
    ''' </summary>
    Private Function GetMaxPosition(dt As DataTable) As Integer
        Dim nMax As Integer = 0
        For Each dr As DataRow In dt.Rows
            ' Deleted rows are skipped because reading a field of a row in the Deleted state
            ' throws.
            If dr.RowState <> DataRowState.Deleted AndAlso DBNullLong(dr("position")) > nMax Then
                nMax = CInt(DBNullLong(dr("position")))
            End If
        Next
        If nMax = 0 Then
            nMax = 0
        End If
        Return nMax + 1
    End Function

    ''' <summary>
    ''' Builds the caption by walking from the node up to the root, prepending the separator and the
    ''' first column's text at each level. For leaf "City" under "Address" under "Debtor" this gives
    ''' "-&gt;Debtor-&gt;Address-&gt;City", and cutting the leading separator leaves
    ''' "Debtor-&gt;Address-&gt;City". A Nothing node gives an empty string.
    ''' </summary>
    Public Function SelectedFieldCaption(node As TreeListNode, pathSeparator As String) As String
        If node Is Nothing Then
            SelectedFieldCaption = ""
        Else
            Dim sCaption As String = ""
            While node IsNot Nothing
                sCaption = pathSeparator + node.GetDisplayText(0) + sCaption
                node = node.ParentNode
            End While
            ' Removes exactly two characters, which matches only a two-character separator such as
            ' the "->" passed by both callers.
            sCaption = sCaption.Substring(2, sCaption.Length - 2)
            SelectedFieldCaption = sCaption
        End If
    End Function

    Private Sub pb_select_field_Click(sender As Object, e As EventArgs) Handles pb_select_field.Click
        SelectField()
    End Sub

    Private Sub pb_unselect_field_Click(sender As Object, e As EventArgs) Handles pb_unselect_field.Click
        UnselectField()
    End Sub

    Private Sub BarBtnSave_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarBtnSave.ItemClick
        SaveTemplate(False)
    End Sub

    ''' <summary>
    ''' Moves the focused row up by swapping its position value with the row above, then moves focus
    ''' so the same field stays selected. A handle of 0 or below (first row or no data row) leaves
    ''' everything unchanged.
    ''' </summary>
    Private Sub btnUp_Click(sender As Object, e As EventArgs) Handles btnUp.Click
        Try
            viewActiveTemplateFields.GridControl.Focus()
            Dim n As Integer = viewActiveTemplateFields.FocusedRowHandle
            If n <= 0 Then
                Exit Sub
            End If
            Dim s As DataRow = viewActiveTemplateFields.GetDataRow(n)
            Dim t As DataRow = viewActiveTemplateFields.GetDataRow(n - 1)

            Dim a As Object = s("position")
            Dim b As Object = t("position")

            s("position") = b
            t("position") = a

            viewActiveTemplateFields.FocusedRowHandle = n - 1
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub btnDown_Click(sender As Object, e As EventArgs) Handles btnDown.Click
        Try
            viewActiveTemplateFields.GridControl.Focus()
            Dim n As Integer = viewActiveTemplateFields.FocusedRowHandle
            ' The last data row has no row below it to swap with, so it stays put.
            If n >= viewActiveTemplateFields.DataRowCount - 1 Then
                Exit Sub
            End If


            Dim s As DataRow = viewActiveTemplateFields.GetDataRow(n)
            Dim t As DataRow = viewActiveTemplateFields.GetDataRow(n + 1)

            Dim a As Object = s("position")
            Dim b As Object = t("position")


            s("position") = b
            t("position") = a

            viewActiveTemplateFields.FocusedRowHandle = n + 1
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub barBtnNewTemplate_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnNewTemplate.ItemClick
        TemplateNew()
    End Sub

    ''' <summary>
    ''' Resets the editor to an unsaved template: TemplateID 0 marks it as new, the chosen fields
    ''' and separator are cleared, and the encoding is set to code page 65001 (UTF-8) before
    ''' LoadTemplate refreshes the form.
    ''' </summary>
    Private Sub TemplateNew()
        TemplateID = 0
        TemplateName = ""
        dtActiveTemplateFields.Clear()
        txtSeperator.Text = ""
        lookUpEncoding.EditValue = 65001
        lblSelectedFieldsCount.Text = "0"
        LoadTemplate()
    End Sub

    Private Sub BarBtnSaveAs_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarBtnSaveAs.ItemClick
        SaveTemplate(True)
    End Sub

    Private Sub pb_move_all_right_Click(sender As Object, e As EventArgs) Handles pb_move_all_right.Click
        SelectAll()
    End Sub

    Private Sub pb_move_all_left_Click(sender As Object, e As EventArgs) Handles pb_move_all_left.Click
        UnselectAll()
    End Sub

    ''' <summary>
    ''' Adds every leaf of the tree that is not already chosen, in the order of the tree's node
    ''' list. Each row asks GetMaxPosition anew, so positions keep counting up from the current
    ''' maximum. Parent nodes are skipped because only leaves stand for fields.
    ''' </summary>
    Private Sub SelectAll()
        Try

            Dim nodes As List(Of TreeListNode) = treelist_template_fields.GetNodeList()
            For Each node In nodes
                If node.HasChildren = False Then
                    ' A field counts as already chosen when the node's second column equals an
                    ' existing field_name, which prevents duplicate rows.
                    Dim exist As Boolean = dtActiveTemplateFields.AsEnumerable().Any(Function(row) node(1) = row.Field(Of String)("field_name"))
                    If exist = False Then
                        Dim dr As DataRow = dtActiveTemplateFields.NewRow
                        dr("field_name") = node.GetDisplayText(1)
                        dr("caption") = SelectedFieldCaption(node, "->")
                        dr("position") = GetMaxPosition(dtActiveTemplateFields)
                        dtActiveTemplateFields.Rows.Add(dr)

                        GenerateFilterField(dr("field_name").ToString(), GetFilterFieldCaption(dr("field_name").ToString))
                    End If
                End If
            Next
            ' ToTable returns a new, position-sorted table, so the form's reference and the grid
            ' binding must both be replaced.
            Dim dv As New DataView(dtActiveTemplateFields)
            dv.Sort = " position asc "

            dtActiveTemplateFields = dv.ToTable
            Me.gridActiveTemplateFields.DataSource = dtActiveTemplateFields
            If Me.viewActiveTemplateFields.RowCount = 0 Then
                pb_unselect_field.Enabled = False
            Else
                pb_unselect_field.Enabled = True
            End If
            Me.lblSelectedFieldsCount.Text = DBNullStr(dtActiveTemplateFields.Rows.Count)
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Removes rows from the end towards the start so the indexes still to be visited do not shift.
    ''' Each removed field's filter field is removed with it.
    ''' </summary>
    Private Sub UnselectAll()
        Try

            For n As Integer = dtActiveTemplateFields.Rows.Count - 1 To 0 Step -1
                Dim sFieldName As String = dtActiveTemplateFields.Rows(n)("field_name").ToString
                dtActiveTemplateFields.Rows.Remove(dtActiveTemplateFields.Rows(n))
                RemoveFilterField(sFieldName)
            Next

            Dim dv As New DataView(dtActiveTemplateFields)
            dv.Sort = " position ASC "
            dtActiveTemplateFields = dv.ToTable


            Me.gridActiveTemplateFields.DataSource = dtActiveTemplateFields
            If Me.viewActiveTemplateFields.RowCount = 0 Then
                pb_unselect_field.Enabled = False
            Else
                pb_unselect_field.Enabled = True
            End If
            Me.lblSelectedFieldsCount.Text = DBNullStr(dtActiveTemplateFields.Rows.Count)
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub


    ''' <summary>
    ''' Only the first selected grid row is removed, even when several are selected. Rows.Remove
    ''' drops the row outright instead of marking it Deleted, and the positions of the remaining
    ''' rows are not renumbered.
    ''' </summary>
    Private Sub UnselectField()
        Try

            If Me.viewActiveTemplateFields.SelectedRowsCount = 0 Then
                Exit Sub
            End If
            Dim RowIndex As Integer = Me.viewActiveTemplateFields.GetSelectedRows(0)
            Dim dr As DataRow = Me.viewActiveTemplateFields.GetDataRow(RowIndex)
            ' The name is read before the row is removed, because a detached row can no longer
            ' supply it to RemoveFilterField.
            Dim sFieldName As String = dr("field_name")
            dtActiveTemplateFields.Rows.Remove(dr)
            If Me.viewActiveTemplateFields.RowCount = 0 Then
                pb_unselect_field.Enabled = False
            End If
            Me.lblSelectedFieldsCount.Text = DBNullStr(dtActiveTemplateFields.Rows.Count)


            RemoveFilterField(sFieldName)
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Adds the first selected tree node as a new last-positioned field. Nothing happens when
    ''' nothing is selected, when the node has children, or when the field is already chosen.
    ''' </summary>
    Private Sub SelectField()
        Try
            If Me.treelist_template_fields.Selection.Count = 0 Then Exit Sub
            Dim CurrentNode As TreeListNode = Me.treelist_template_fields.Selection(0)
            If CurrentNode.HasChildren = True Then
                Exit Sub
            End If

            Dim exist As Boolean = dtActiveTemplateFields.AsEnumerable().Any(Function(row) CurrentNode(1) = row.Field(Of String)("field_name"))
            If exist = True Then

                Exit Sub
            End If

            Dim dr As DataRow = dtActiveTemplateFields.NewRow
            dr("field_name") = CurrentNode.GetDisplayText(1)
            dr("caption") = SelectedFieldCaption(CurrentNode, "->")
            dr("position") = GetMaxPosition(dtActiveTemplateFields)
            dtActiveTemplateFields.Rows.Add(dr)

            Dim dv As New DataView(dtActiveTemplateFields)
            dv.Sort = " position ASC "
            dtActiveTemplateFields = dv.ToTable


            ' After rebinding, the new row is found by field_name and focused, because its row
            ' handle in the rebuilt table is not known beforehand.
            Me.gridActiveTemplateFields.DataSource = dtActiveTemplateFields
            Dim RowIndex As Integer = Me.viewActiveTemplateFields.LocateByValue("field_name", dr("field_name"))
            If RowIndex <> GridControl.InvalidRowHandle Then
                Me.viewActiveTemplateFields.FocusedRowHandle = RowIndex
            End If
            If Me.viewActiveTemplateFields.RowCount <> 0 Then
                pb_unselect_field.Enabled = True
            Else
                pb_unselect_field.Enabled = False
            End If
            Me.lblSelectedFieldsCount.Text = DBNullStr(dtActiveTemplateFields.Rows.Count)

            ' The filter field is created only after the row and grid are updated, so an exception
            ' there is reported while the field stays selected.
            GenerateFilterField(dr("field_name").ToString(), GetFilterFieldCaption(dr("field_name").ToString))
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub




    ''' <summary>
    ''' Hit-tests the mouse position so that double-clicking empty tree space does not re-add
    ''' whatever node is still selected.
    ''' </summary>
    Private Sub treelist_template_fields_DoubleClick(sender As Object, e As EventArgs) Handles treelist_template_fields.DoubleClick

        Dim nodeInfo = TryCast(sender, TreeList).CalcHitInfo(TryCast(sender, TreeList).PointToClient(MousePosition))
        If nodeInfo.Node Is Nothing Then Exit Sub

        SelectField()
    End Sub

    Private Sub gridActiveTemplateFields_ProcessGridKey(sender As Object, e As KeyEventArgs) Handles gridActiveTemplateFields.ProcessGridKey

        Dim View As GridView = TryCast(TryCast(sender, GridControl).FocusedView, GridView)

        ' Delete removes the selected field only while no cell editor is open, so Delete inside an
        ' editor still edits text. Handled stops the grid from also processing the key.
        If e.KeyData = Keys.Delete And View.ActiveEditor Is Nothing Then
            UnselectField()
            e.Handled = True
        End If

    End Sub


    Private Sub pb_template_new_Click(sender As Object, e As EventArgs) Handles pb_template_new.Click
        TemplateNew()
    End Sub

    Private Sub pb_template_open_Click(sender As Object, e As EventArgs) Handles pb_template_open.Click
        TemplateOpen()
    End Sub


    ''' <summary>
    ''' Keeps the splitter at about 71% of the container width (width / 1.4), insets the grid 2
    ''' pixels on each side of its group box, and pins the down and up buttons 36 and 72 pixels from
    ''' the group's right edge.
    ''' </summary>
    Private Sub frmDocumentExport_SizeChanged(sender As Object, e As EventArgs) Handles Me.SizeChanged
        SplitContainerSelectedFields.SplitterPosition = CInt(SplitContainerSelectedFields.Width / 1.4)
        gridActiveTemplateFields.Location = New Point(groupChosenFields.Location.X + 2, gridActiveTemplateFields.Location.Y)
        gridActiveTemplateFields.Width = groupChosenFields.Width - 4
        btnDown.Location = New Point(groupChosenFields.Width - 36, btnDown.Location.Y)
        ' btnUp takes btnDown's Y so the two buttons always stay on one row.
        btnUp.Location = New Point(groupChosenFields.Width - 72, btnDown.Location.Y)
    End Sub
#End Region

End Class
