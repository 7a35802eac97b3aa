Imports ObdaBex.Database
Imports ObdaBex.Functions
Imports ObdaBex.Reporting
Imports ObdaBex.Utilities
Imports ObdaBex.Workspace
Imports CentryInterface
Imports DevExpress.Utils
Imports DevExpress.Utils.Drawing
Imports DevExpress.XtraCharts
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Drawing
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.ViewInfo
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports System.IO

Partial Public Class frmImport
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Nested Classes"
    ''' <summary>
    ''' Holds one import field. ColumnName is the generated "fldN" data column, FieldName is the
    ''' defined "table.field" text, TableName is the part before the first dot (empty when there is
    ''' no dot), and Row is the definition row. DataType and ChangeValidation are not set here, so
    ''' the caller fills them in after construction.
    ''' </summary>
    Private Class FieldDefinition
        Public Property ColumnName() As String
        Public Property FieldName() As String
        Public Property TableName() As String
        Public Property DataType() As Type
        Public Property Row() As DataRow = Nothing
        Public Property ChangeValidation() As Boolean
        Public Sub New(ColumnName As String, FieldName As String, TableName As String, Row As DataRow)
            Me.ColumnName = ColumnName
            Me.FieldName = FieldName
            Me.TableName = TableName
            Me.Row = Row
        End Sub

        ''' <summary>
        ''' With no definition row this returns Nothing. Otherwise it returns the row's raw value,
        ''' which can be DBNull, so callers wrap it in DBNullStr or DBNullBool.
        ''' </summary>
        Public Function GetRowValue(ByVal FieldName As String) As Object
            If Me.Row Is Nothing Then
                Return Nothing
            Else
                Return Me.Row(FieldName)
            End If
        End Function

    End Class

#End Region

#Region "Import"
    ''' <summary>
    ''' For each row, finds an existing record in sqlTable whose identifier column equals the row's
    ''' identifier value. On a match it writes that record's id into the row's "id" column and
    ''' leaves the row in the Modified state. Rows with no match keep their Added or Unchanged
    ''' state.
    ''' </summary>
    Private Sub SetExistingRowsId(ByRef dt As DataTable, ByVal sqlTable As String, ByVal identificator As String, ByVal identificatorType As Type)
        Dim fieldName As String
        Dim query As String = ""
        Dim projectWhereSql As String = ""

        Try

            If Not String.IsNullOrEmpty(identificator) Then
                ' Takes the text after the first dot, so "person.code" gives "code". With no dot,
                ' IndexOf returns -1 and the whole string is kept. The row value is then read from
                ' a column with that bare name.
                fieldName = identificator.Substring(identificator.IndexOf(".") + 1, identificator.Length - identificator.IndexOf(".") - 1)

                ' Only document lookups are limited to the single selected project.
                If sqlTable = "document" Then
                    projectWhereSql = "AND project_id = " & chooserProjects.ID
                End If

                For T = dt.Rows.Count - 1 To 0 Step -1
                    ' Strings and dates are quoted, with each single quote doubled. Every other
                    ' type is written as a number through DBNullDec.
                    If identificatorType Is GetType(String) Or identificatorType Is GetType(System.DateTime) Then
                        query = "SELECT TOP 1 id FROM " & sqlTable & " WHERE " & identificator & " = '" & Replace(DBNullStr(dt.Rows(T).Item(fieldName)), "'", "''") & "'" & projectWhereSql
                    Else
                        query = "SELECT TOP 1 id FROM " & sqlTable & " WHERE " & identificator & " = " & DBNullDec(dt.Rows(T).Item(fieldName)) & projectWhereSql
                    End If

                    Dim existingRowId As Long = Common.GetSingleValue(query)

                    ' A result of 0 counts as "not found", so the row's id and state stay as they
                    ' were.
                    If existingRowId <> 0 Then
                        dt.Rows(T).Item("id") = existingRowId

                        dt.Rows(T).AcceptChanges()
                        ' SetModified only works on a row that is Unchanged, so AcceptChanges must
                        ' run first. Otherwise an Added row would throw here.
                        dt.Rows(T).SetModified()
                    End If
                Next
            End If

        Catch ex As Exception
            ShowMessage(ex.Message & " " & "Neispravan identifikator.", "")
        End Try
    End Sub

    ''' <summary>
    ''' Keeps the first row for each identifier value and removes the later ones. Values are
    ''' compared as Hashtable keys. Because DBNull.Value is a single instance, every row with a null
    ''' identifier after the first one is also removed as a duplicate.
    ''' </summary>
    Private Sub RemoveTableDuplicates(ByRef dt As DataTable, ByVal sqlTable As String, ByVal identificator As String, ByVal identificatorType As Type)
        Dim fieldName As String
        Dim ht As Hashtable
        Dim duplicateRows As ArrayList
        Dim fieldValue As Object

        Try

            If Not String.IsNullOrEmpty(identificator) Then
                fieldName = GetColumnNameFromFieldList(identificator)
                ht = New Hashtable()
                duplicateRows = New ArrayList()
                ' Duplicates are only collected during this loop and are removed afterwards.
                ' Removing rows while enumerating dt.Rows would break the enumeration.
                For Each row As DataRow In dt.Rows
                    fieldValue = row(fieldName)
                    If ht.Contains(fieldValue) Then
                        duplicateRows.Add(row)
                    Else
                        ht.Add(fieldValue, String.Empty)
                    End If
                Next

                For Each row As DataRow In duplicateRows
                    If dt.Columns.Contains("Greške") Then
                        ' Only a duplicate with an empty Greške lowers importRowsCount. A row that
                        ' already has error text leaves the count unchanged.
                        If DBNullStr(row("Greške")) = "" Then importRowsCount -= 1
                    End If
                    dt.Rows.Remove(row)
                Next
            End If

        Catch ex As Exception
            ShowMessage(ex.Message & " " & "Neispravan identifikator.", "")
        End Try
    End Sub

    ''' <summary>
    ''' Returns a copy of dt that holds only error-free rows. Any new error text is also written
    ''' into dt, which feeds the first grid. For targets other than "document" and "person", each
    ''' row's identifier must match a document in the selected projects. If an exception occurs, a
    ''' message is shown and the function returns Nothing.
    ''' </summary>
    Private Function CheckTableErrors(ByRef dt As DataTable, ByVal identificator As String, ByVal identificatorType As Type, ByVal tableName As String) As DataTable
        Dim query As String = ""
        Dim dt_new As DataTable
        Dim fieldName As String

        Try

            dt_new = dt.Copy
            fieldName = GetColumnNameFromFieldList(identificator)

            ' provjeri da li u odabranim projektima postoji predmet sa unesenim klijentom/brojem predmeta
            Dim projectWhereSql As String = ""
            ' With no project selected, the lookup is not limited by project at all.
            If chooserProjects.IDArray.Count > 0 Then
                projectWhereSql = chooserProjects.GetSQLWhere("project_id")
            End If
            Dim params(0) As DatabaseLayerParameter
            params(0) = New DatabaseLayerParameter("@project_id", ObdaBex.Database.Types.DatabaseLayerDBType.Number)
            params(0).Value = chooserProjects.SQLParameter.Value

            ' The loop runs backwards. Removing row T from dt_new therefore leaves every lower
            ' index unchanged, so dt_new.Rows(T) and dt.Rows(T) still refer to the same source
            ' row.
            For T = dt_new.Rows.Count - 1 To 0 Step -1
                ' For "document_payment" this lookup runs. It always queries the document table,
                ' whatever tableName is.
                If tableName <> "document" And tableName <> "person" And identificator <> "" Then
                    If identificatorType Is GetType(String) Or identificatorType Is GetType(System.DateTime) Then
                        query = "SELECT TOP 1 id FROM document WHERE " & identificator & " = '" & Replace(DBNullStr(dt_new.Rows(T).Item(fieldName)), "'", "''") & "'" & If(projectWhereSql <> "", " AND " & projectWhereSql, "")
                    Else
                        query = "SELECT TOP 1 id FROM document WHERE " & identificator & " = " & DBNullDec(dt_new.Rows(T).Item(fieldName)) & If(projectWhereSql <> "", " AND " & projectWhereSql, "")
                    End If

                    If CLng(Common.GetSingleValue(query, params)) = 0 Then
                        ' This temporary column is never added to a view. It only serves to get
                        ' the identifier's caption for the message text.
                        Dim dgc As New GridColumn
                        dgc.FieldName = GetColumnNameFromFieldList(identificator)
                        SetDefaultCaptions(dgc, False)
                        ' The count drops only on the row's first error. A row that already failed
                        ' a type check is not subtracted again.
                        If DBNullStr(dt_new.Rows(T).Item("Greške")) = "" Then importRowsCount -= 1
                        ' The message goes into both tables. In dt_new it makes the check below
                        ' drop the row, and in dt it shows up in the first grid.
                        dt_new.Rows(T).Item("Greške") &= "Ne postoji predmet s " & dgc.Caption & " = " & dt_new.Rows(T).Item(fieldName).ToString & " u odabranim projektima."
                        dt.Rows(T).Item("Greške") &= "Ne postoji predmet s " & dgc.Caption & " = " & dt_new.Rows(T).Item(fieldName).ToString & " u odabranim projektima."
                        errorNumber += 1
                    End If
                End If

                ' Any error text removes the row from the returned table, whether it came from a
                ' type check or from the lookup above.
                If DBNullStr(dt_new.Rows(T).Item("Greške")) <> "" Then
                    dt_new.Rows.RemoveAt(T)
                End If
            Next

            ' Columns are removed from the highest index down, so no column is skipped. Because
            ' the test uses Contains, any column name holding "_new" or "_existing" anywhere is
            ' removed. This leaves the compared-value columns only in the validation table.
            For I = dt.Columns.Count - 1 To 0 Step -1
                If dt.Columns(I).ColumnName.Contains("_new") Or dt.Columns(I).ColumnName.Contains("_existing") Then dt.Columns.RemoveAt(I)
            Next

            Return dt_new

        Catch ex As Exception
            ShowMessage(ex.Message & " " & "Neispravan identifikator.", "")
        End Try
    End Function

    ''' <summary>
    ''' Adds one Document_status row for the given document, using the form's current iDocPosition.
    ''' </summary>
    Private Sub UpdateDocumentStatus(ByVal documentID As Integer)
        Dim query As String = "INSERT INTO Document_status(document_position, document_id) VALUES (@document_position, @document_id)"
        Dim params(2) As DatabaseLayerParameter

        params(0) = New DatabaseLayerParameter("@document_position", Types.DatabaseLayerDBType.Number)
        params(0).Value = iDocPosition
        params(1) = New DatabaseLayerParameter("@document_id", Types.DatabaseLayerDBType.Number)
        params(1).Value = documentID

        Common.ExecuteSQL(query, params)
    End Sub

    ''' <summary>
    ''' Hides every grid column whose data column is null in all rows. It matches columns by index,
    ''' so the view's column order must follow dt's column order. With an empty table, 0 equals 0,
    ''' so every column is hidden. iColCount grows by one for each hidden column. A "new_id" column
    ''' must exist in the view.
    ''' </summary>
    Private Sub HideColumns(ByVal dt As DataTable, ByVal view As GridView)
        Dim dc As New GridColumn
        Dim rowCounter As Integer = 0
        For T = 0 To dt.Columns.Count - 1
            rowCounter = 0
            For Each r As DataRow In dt.Rows
                If r.IsNull(T) Then rowCounter += 1
            Next

            If rowCounter = dt.Rows.Count Then
                view.Columns(T).VisibleIndex = -1
                iColCount += 1
                rowCounter = 0
            End If
        Next

        view.Columns("new_id").VisibleIndex = -1
    End Sub

#End Region

#Region "Form Events"
    ''' <summary>
    ''' The import runs only after the user has ticked the confirmation box. The form then closes
    ''' right after Spremi.
    ''' </summary>
    Private Sub pb_import_Click(sender As Object, e As EventArgs) Handles pb_import.Click
        If checkEditProvjereno.Checked = False Then
            ShowMessage("Provjerite podatke prije importa.", "")
        Else
            Call Spremi()
            Me.Close()
        End If
    End Sub

    Private Sub AddColumn(ByRef view As DevExpress.XtraGrid.Views.Grid.GridView, ByVal caption As String, ByVal name As String, ByVal fieldName As String, Optional ByVal tVisible As Boolean = True)
        Dim dp As New DevExpress.XtraGrid.Columns.GridColumn()
        dp.Caption = caption
        dp.Name = name
        dp.FieldName = fieldName
        dp.Visible = tVisible
        view.Columns.Add(dp)
    End Sub

    ''' <summary>
    ''' Clearing the project also clears the import procedure, so no procedure stays chosen without
    ''' a project.
    ''' </summary>
    Private Sub chooserProjects_OnIdChanged(source As Object, e As EventArgs) Handles chooserProjects.OnIdChanged
        If chooserProjects.ID Is Nothing Then
            chooserImportProc.ID = Nothing
        End If
        Visibility()
    End Sub

    ''' <summary>
    ''' Loads the chosen procedure's type, field count and file type, then updates the info label
    ''' and the file filter. The query uses an inner join, so a procedure with no fields returns no
    ''' row. In that case the label stays hidden and the filter is left as it was.
    ''' </summary>
    Private Sub chooserImportProc_OnIdChanged(source As Object, e As EventArgs) Handles chooserImportProc.OnIdChanged
        Visibility()
        Dim dt As New DataTable

        ImportProcInfo.Text = ""
        ImportProcInfo.Visible = False

        If chooserImportProc.ID IsNot Nothing Then
            Dim importQuery As String = "SELECT pid.import_type, COUNT(pidf.field) AS brojPolja, pid.file_type FROM import_definition pid JOIN import_definition_fields pidf ON(pid.id = pidf.import_definition_id) WHERE pid.id = " & chooserImportProc.ID.ToString & " GROUP BY pid.import_type, pid.file_type"
            dt = Common.GetDataTable(importQuery)

            If dt IsNot Nothing Then
                If dt.Rows.Count > 0 Then
                    ImportProcInfo.Text = "Vrsta procedure: " & dt.Rows(0).Item(0).ToString & ", broj kolona u importu: " & dt.Rows(0).Item(1).ToString
                    ImportProcInfo.Visible = True
                End If
            End If

            If dt IsNot Nothing AndAlso dt.Rows.Count > 0 Then
                ' Only "csv" and "xls" change the filter. Any other file type keeps the previous
                ' one.
                If dt.Rows(0).Item(2).ToString = "csv" Then
                    fileDialogDatoteka.ElreVexFileFilter = "Comma Separated Values File|*.csv|All files (*.*)|*.*"
                ElseIf dt.Rows(0).Item(2).ToString = "xls" Then
                    fileDialogDatoteka.ElreVexFileFilter = "Excel File|*.xls; *.xlsx|All files (*.*)|*.*"
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Both controls are disabled first and then enabled step by step: a project enables the
    ''' procedure chooser, and a procedure enables the file dialog.
    ''' </summary>
    Private Sub Visibility()
        chooserImportProc.Enabled = False
        fileDialogDatoteka.Enabled = False

        If chooserProjects.ID IsNot Nothing Then
            chooserImportProc.Enabled = True
        End If

        If chooserImportProc.ID IsNot Nothing Then
            fileDialogDatoteka.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Closing this way reports Cancel to the caller.
    ''' </summary>
    Private Sub barBtnClose_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnClose.ItemClick
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' The import button simply follows the confirmation box.
    ''' </summary>
    Private Sub checkEditProvjereno_CheckedChanged(sender As Object, e As EventArgs) Handles checkEditProvjereno.CheckedChanged
        If checkEditProvjereno.Checked = True Then
            pb_import.Enabled = True
        Else
            pb_import.Enabled = False
        End If
    End Sub

    Private Sub btnStopImport_Click(sender As Object, e As EventArgs)
        bStopped = True
    End Sub

    ''' <summary>
    ''' Each cell in a "_new" column gets a fresh check editor with its glyph on the right. The
    ''' editor's caption is the row value from the column that GetColumnNameFromFieldList gives for
    ''' the "fldN" prefix, so the value appears beside its tick box.
    ''' </summary>
    Private Sub view_data_validation_CustomRowCellEdit(sender As Object, e As CustomRowCellEditEventArgs) Handles view_data_validation.CustomRowCellEdit
        If e.Column.FieldName.Contains("_new") Then
            Dim caption As String = e.Column.FieldName.Substring(0, e.Column.FieldName.IndexOf("_new"))
            caption = GetColumnNameFromFieldList(caption)
            Dim checkEdit As RepositoryItemCheckEdit = TryCast(If(e.Column.ColumnEdit, e.Column.RealColumnEdit), RepositoryItemCheckEdit)
            checkEdit = New RepositoryItemCheckEdit()
            checkEdit.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
            checkEdit.Caption = view_data_validation.GetDataRow(e.RowHandle).Item(caption).ToString
            e.RepositoryItem = checkEdit
        End If
    End Sub

    ''' <summary>
    ''' Returns False for Nothing, such as when a click hit no column.
    ''' </summary>
    Private Function IsBoolColumn(ByVal col As GridColumn) As Boolean
        If col Is Nothing Then
            Return False
        End If
        Return col.ColumnType Is GetType(Boolean)
    End Function

    Private Sub gridView1_MouseUp(sender As Object, e As MouseEventArgs) Handles grid_data_validation.MouseUp
        Dim hi As GridHitInfo = view_data_validation.CalcHitInfo(e.Location)
        ' A click on a Boolean column header is marked handled, so the grid's own header handling
        ' does not run. The click toggles the whole column instead, and LayoutChanged repaints the
        ' header check box.
        If hi.InColumnPanel AndAlso IsBoolColumn(hi.Column) Then
            DXMouseEventArgs.GetMouseArgs(e).Handled = True
            ToggleColumnCheckState(hi.Column)
            view_data_validation.LayoutChanged()
        End If
    End Sub

    ''' <summary>
    ''' If every row is True, all rows are set to False. If the rows are mixed or all False, all are
    ''' set to True; for example T, F, T becomes T, T, T. DataRowCount counts only the rows the
    ''' filter shows, so hidden rows are not changed.
    ''' </summary>
    Private Sub ToggleColumnCheckState(ByVal col As GridColumn)
        Dim allSelected As Boolean? = AreAllSelected(col)
        Dim toggleState As Boolean = False
        If allSelected Is Nothing OrElse allSelected = False Then
            toggleState = True
        End If
        For i As Integer = 0 To view_data_validation.DataRowCount - 1
            view_data_validation.SetRowCellValue(i, col, toggleState)
        Next i
    End Sub

    Private Sub repositoryItemCheckEdit1_CheckedChanged(sender As Object, e As EventArgs) Handles RepositoryCheckNewValue.CheckedChanged
        ' Posting the editor commits the tick right away, so the header state from AreAllSelected
        ' is correct when the view repaints.
        view_data_validation.PostEditor()
        view_data_validation.LayoutChanged()
    End Sub

    ''' <summary>
    ''' Paints a check box into the header bounds with RepositoryCheckNewValue's painter. It also
    ''' sets that shared item's glyph alignment and clears its caption. The graphics cache it
    ''' creates is disposed once drawing is done.
    ''' </summary>
    Protected Sub DrawCheckBox(ByVal g As Graphics, ByVal r As Rectangle, ByVal Checked As Boolean?)
        Dim info As CheckEditViewInfo = TryCast(RepositoryCheckNewValue.CreateViewInfo(), CheckEditViewInfo)
        Dim painter As CheckEditPainter = TryCast(RepositoryCheckNewValue.CreatePainter(), CheckEditPainter)
        RepositoryCheckNewValue.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        RepositoryCheckNewValue.Caption = ""
        info.EditValue = Checked
        info.Bounds = r
        info.CalcViewInfo(g)
        Dim args As New ControlGraphicsInfoArgs(info, New GraphicsCache(g), r)
        painter.Draw(args)
        args.Cache.Dispose()
    End Sub

    Private Sub gridView1_CustomDrawColumnHeader(ByVal sender As Object, ByVal e As ColumnHeaderCustomDrawEventArgs) Handles view_data_validation.CustomDrawColumnHeader
        If IsBoolColumn(e.Column) Then
            ' Clearing the inner elements leaves out the header caption and glyphs. Only the
            ' header background is drawn before the check box.
            e.Info.InnerElements.Clear()
            e.Painter.DrawObject(e.Info)

            DrawCheckBox(e.Graphics, e.Bounds, AreAllSelected(e.Column))
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Returns the first row's value when all visible rows agree, and Nothing as soon as one row
    ''' differs. For example, T, T, T gives True, while T, F gives Nothing.
    ''' </summary>
    Private Function AreAllSelected(ByVal col As GridColumn) As Boolean?
        Dim isPrevTrue As Boolean = Convert.ToBoolean(view_data_validation.GetRowCellValue(0, col))
        For i As Integer = 1 To view_data_validation.DataRowCount - 1
            Dim tempTrue As Boolean = Convert.ToBoolean(view_data_validation.GetRowCellValue(i, col))
            If isPrevTrue <> tempTrue Then
                Return Nothing
            End If
        Next i

        Return isPrevTrue
    End Function

#End Region

End Class
