' Lets a user arrange a pivot grid and a chart over one data set, filter the data, save and
' restore named layouts in the bi_project_layout table, and print or export the result. The form
' runs in one of two modes, picked by which incoming id is positive. With BiProjectID it builds
' filters and pivot fields from the bi_project_filter and bi_project_field rows and loads data by
' running the passed query. With ProjectID it builds them from the columns of a passed survey
' DataTable and filters that table in memory. Load fills the layout list, builds fields, selects
' any requested layout (which restores it through the lookup's change event) and then binds data.
' Saving stores the pivot and chart layouts as XML text with the splitter orientation and panel
' sizes, then reloads the list, reselects the saved name and refreshes the caller's grids.
Imports System.IO
Imports System.Text
Imports System.Xml
Imports ObdaBex.Database
Imports ObdaBex.Database.Types
Imports ObdaBex.Workspace
Imports ObdaBex.Workspace.Classes
Imports DevExpress.XtraCharts
Imports DevExpress.XtraCharts.Wizard
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrintingLinks

Public Class frmAnalysisLayout

#Region "Variables"

    Private ProjectName As String = ""
    Private LayoutName As String = ""
    ''' <summary>
    ''' A positive value puts the form in BI mode: data comes from Query, and layouts are keyed by
    ''' bi_project_id.
    ''' </summary>
    Private BiProjectID As Integer = 0
    ''' <summary>
    ''' A positive value puts the form in survey mode: data is dtSurvey, and layouts are keyed by
    ''' project_id.
    ''' </summary>
    Private ProjectID As Integer = 0
    Private LayoutID As Integer = 0
    ''' <summary>
    ''' SQL text run as the pivot source in BI mode; FilterData appends the filter's WHERE part to
    ''' it.
    ''' </summary>
    Private Query As String = ""
    Private dtSurvey As New DataTable
    ''' <summary>
    ''' Filtered copy of dtSurvey, rebuilt on each filter so the original table keeps every row.
    ''' </summary>
    Private dtSurveyCopy As New DataTable
    ''' <summary>
    ''' Wraps the table handed to GeneratePivotFields; it is replaced on each call and emptied when
    ''' the form closes.
    ''' </summary>
    Private ds As New DataSet("layout")
    Private dtPivotSource As New DataTable

    '- unos podrazumijeva parent, layout zadan id-jem i parent th-om
    '- unos podrazumijeva id layouta i parent th
    Private frm As New frmAnalysis
    Dim viewP As GridView
    Dim viewS As GridView
    Dim gridP As GridControl
    Dim gridS As GridControl
    Private groupPivotWidth As Long = 0
    ''' <summary>
    ''' Remembered pivot panel width for the side-by-side orientation; it is saved as
    ''' pivot_panel_width and reapplied when switching back to "V".
    ''' </summary>
    Private iGPLeftW As Integer = 0
    ''' <summary>
    ''' Remembered pivot panel height; both orientations use it for the stacked ("H") arrangement,
    ''' and it is saved as pivot_panel_height.
    ''' </summary>
    Private iGPLeftH As Integer = 0
    Private iGPTopW As Integer = 0
    Private iGPTopH As Integer = 0
    ''' <summary>
    ''' "V" means the pivot is docked left of the chart, "H" means it is docked above it; the value
    ''' is stored with each saved layout.
    ''' </summary>
    Dim sSplitterOrient As String = "V"
    Private groupPivotHeight As Long = 0

#End Region 'Variables

#Region "Background events"

    ''' <summary>
    ''' Copies the caller's values into the form's fields by exact key match; keys not listed are
    ''' ignored. Load later relies on these values, above all on which of the two ids is positive.
    ''' </summary>
    Private Sub frmAnalysisLayout_ElreVexOnSetCustomParameters(sender As Object, e As ElreVexEventArgs, Parameters As ElreVexParameterCollection) Handles MyBase.ElreVexOnSetCustomParameters
        For Each param As ElreVexParameterItem In Parameters
            If param.Key = "project_name" Then
                ProjectName = CType(param.Value, String)
            ElseIf param.Key = "project_id" Then
                BiProjectID = CType(param.Value, Integer)
            ElseIf param.Key = "query" Then
                Query = CType(param.Value, String)
            ElseIf param.Key = "survey_dt" Then
                dtSurvey = CType(param.Value, DataTable)
            ElseIf param.Key = "projectID" Then
                ProjectID = CType(param.Value, Integer)
            ElseIf param.Key = "layout_id" Then
                LayoutID = CType(param.Value, Integer)
            ElseIf param.Key = "viewP" Then
                viewP = CType(param.Value, GridView)
            ElseIf param.Key = "viewS" Then
                viewS = CType(param.Value, GridView)
            ElseIf param.Key = "gridP" Then
                gridP = CType(param.Value, GridControl)
            ElseIf param.Key = "gridS" Then
                gridS = CType(param.Value, GridControl)
            End If
        Next
    End Sub

    Private Sub frmAnalysisLayout_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Detaches the pivot source table from ds so the table is free to be added to another
        ' DataSet later.
        ds.Tables.Clear()
    End Sub

#End Region 'Background events

#Region "Frame events"

    Private Sub frmAnalysisLayout_Load(sender As Object, e As EventArgs) Handles Me.Load
        filterControlLayout.ElreVexDatabaseLayer = Common

        lblProject.Text = ProjectName
        ' GeneratePivotFields renames the table to "table" again when it runs in survey mode.
        dtSurvey.TableName = "data"

        ' The lookup needs its data source before a layout can be found by id further down.
        GetLayouts()

        If BiProjectID > 0 Then
            GetFilterFields()

            ' In BI mode the pivot fields come from the configured field list rather than from
            ' data columns, so fields exist even before the query runs.
            Dim sql As String = "SELECT field_name, caption FROM bi_project_field WHERE bi_project_id = " & BiProjectID
            Dim dt As New DataTable
            dt = Common.GetDataTable(sql)

            GeneratePivotFields(dt)
        End If

        If ProjectID > 0 Then
            GenerateFilterControl(dtSurvey)
            GeneratePivotFields(dtSurvey)
        End If

        ' Records the designer's starting panel size for the current dock side so the first
        ' orientation switch or save has a size to use.
        If groupPivot.Dock = DockStyle.Left Then
            iGPLeftH = groupPivot.Height
            iGPLeftW = groupPivot.Width

            sSplitterOrient = "V"
        ElseIf groupPivot.Dock = DockStyle.Top Then
            iGPTopH = groupPivot.Height
            iGPTopW = groupPivot.Width

            sSplitterOrient = "H"
        End If

        ' Setting ItemIndex raises EditValueChanged, which restores the stored pivot, chart and
        ' splitter layout; the pivot fields above must already exist for that restore to find
        ' them.
        If LayoutID > 0 Then
            ' GetDataSourceRowIndex returns the row position of the matching id in the lookup's
            ' data table.
            Dim RowIndex As Integer = lookupLayout.Properties.GetDataSourceRowIndex("id", LayoutID)
            lookupLayout.ItemIndex = RowIndex
        End If

        ' Binds the real data last, replacing the field-metadata table that GeneratePivotFields
        ' may have bound to the pivot.
        GetData()
    End Sub

    Private Sub barBtnClose_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnClose.ItemClick
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub barBtnSave_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnSave.ItemClick
        Save()
    End Sub

    ''' <summary>
    ''' With no layout selected, the user is prompted for a name and a new row is inserted; an empty
    ''' answer, as on Cancel, saves nothing. Otherwise the selected layout is overwritten under its
    ''' own name.
    ''' </summary>
    Private Sub Save()
        If lookupLayout.Text = "" Then
            LayoutName = InputBox("Naziv layout-a: ", "Spremi layout.")
            If LayoutName <> "" Then
                SaveLayout()
            End If
        Else
            SaveLayout(True, lookupLayout.Text)
        End If
    End Sub

    Private Sub barBtnSaveAs_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnSaveAs.ItemClick
        SaveAs()
    End Sub

    Private Sub SaveAs()
        LayoutName = InputBox("Naziv layout-a: ", "Spremi layout.")
        If LayoutName <> "" Then
            ' Looks for an existing layout with the same name in the current owner's scope. Quotes
            ' are doubled for the SQL literal, so a name such as Sales'Q becomes 'Sales''Q'.
            Dim sql As String = "SELECT name FROM bi_project_layout WHERE " & If(ProjectID > 0, "project_id = " & ProjectID, "bi_project_id = " & BiProjectID) & " AND name = '" & LayoutName.Replace("'", "''") & "'"
            Dim dr As DataRow = Common.GetDataRow(sql)
            If dr Is Nothing Then
                SaveLayout()
            Else
                If MessageBox.Show("Postoji layout s tim nazivom. Da li želite prebrisati postojeći layout?", "Upozorenje!", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.No Then Exit Sub

                ' The overwrite updates the row matched by owner id and LayoutName, which holds
                ' the name just entered.
                SaveLayout(True)
            End If
        End If
    End Sub

    ''' <summary>
    ''' With saveAs False a new row is inserted; with True the row with the same owner and name is
    ''' updated. sLayoutName, when given, overrides LayoutName as the row name.
    ''' </summary>
    Private Sub SaveLayout(Optional ByVal saveAs As Boolean = False, Optional ByVal sLayoutName As String = "")
        Dim doc As New XmlDocument
        doc = SavePivotLayout()
        Dim sChartLayout As String = SaveChartLayout()
        Dim sql As String = ""

        ' Slots 0 to 5 hold layout values that are common to both modes; slot 6 holds the owner
        ' id, chosen by mode below.
        Dim parameters(7) As DatabaseLayerParameter

        parameters(0) = New DatabaseLayerParameter("@name", DatabaseLayerDBType.String)
        parameters(0).Value = IIf(sLayoutName <> "", sLayoutName, LayoutName)

        parameters(1) = New DatabaseLayerParameter("@layout", DatabaseLayerDBType.String)
        parameters(1).Value = doc.InnerXml

        parameters(2) = New DatabaseLayerParameter("@layout_chart", DatabaseLayerDBType.String)
        parameters(2).Value = sChartLayout

        parameters(3) = New DatabaseLayerParameter("@splitter_orientation", DatabaseLayerDBType.String)
        parameters(3).Value = sSplitterOrient

        parameters(4) = New DatabaseLayerParameter("@pivot_panel_width", DatabaseLayerDBType.Number)
        ' The width and height saved here are the values remembered by splitVert_SplitterMoved and
        ' by restored layouts, not the live control sizes.
        parameters(4).Value = iGPLeftW

        parameters(5) = New DatabaseLayerParameter("@pivot_panel_height", DatabaseLayerDBType.Number)
        parameters(5).Value = iGPLeftH

        If Not saveAs Then
            If BiProjectID > 0 Then
                sql = "INSERT INTO bi_project_layout(name, layout, layout_chart, splitter_orientation, pivot_panel_width, pivot_panel_height, bi_project_id) VALUES(@name, @layout, @layout_chart, @splitter_orientation, @pivot_panel_width, @pivot_panel_height, @bi_project_id)"

                parameters(6) = New DatabaseLayerParameter("@bi_project_id", DatabaseLayerDBType.Number)
                parameters(6).Value = BiProjectID
            End If

            ' If both ids were positive, this branch runs second and its statement and slot 6 win.
            If ProjectID > 0 Then
                sql = "INSERT INTO bi_project_layout(name, layout, layout_chart,  splitter_orientation, pivot_panel_width, pivot_panel_height, project_id) VALUES(@name, @layout, @layout_chart, @splitter_orientation, @pivot_panel_width, @pivot_panel_height, @project_id)"

                parameters(6) = New DatabaseLayerParameter("@project_id", DatabaseLayerDBType.Number)
                parameters(6).Value = ProjectID
            End If

        Else 'saveAs
            If BiProjectID > 0 Then
                sql = "UPDATE bi_project_layout SET layout = @layout, layout_chart = @layout_chart, splitter_orientation = @splitter_orientation, pivot_panel_width = @pivot_panel_width, pivot_panel_height = @pivot_panel_height WHERE bi_project_id = @bi_project_id AND name = @name"

                parameters(6) = New DatabaseLayerParameter("@bi_project_id", DatabaseLayerDBType.Number)
                parameters(6).Value = BiProjectID
            End If

            If ProjectID > 0 Then
                sql = "UPDATE bi_project_layout SET layout = @layout, layout_chart = @layout_chart, splitter_orientation = @splitter_orientation, pivot_panel_width = @pivot_panel_width, pivot_panel_height = @pivot_panel_height WHERE project_id = @project_id AND name = @name"

                parameters(6) = New DatabaseLayerParameter("@project_id", DatabaseLayerDBType.Number)
                parameters(6).Value = ProjectID
            End If
        End If

        Common.ExecuteSQL(sql, parameters)
        ' Reloads the lookup so a new name appears. Reselecting it raises EditValueChanged and
        ' reapplies the layout just saved.
        GetLayouts()
        LoadNewLayout(IIf(sLayoutName <> "", sLayoutName, LayoutName))
        ' Refreshes the caller's layout grids, which were passed in as parameters, so the parent
        ' form lists the new or changed row.
        If BiProjectID > 0 Then
            SetNewGridData(BiProjectID, 0)
        End If
        If ProjectID > 0 Then
            SetNewGridData(0, ProjectID)
        End If

    End Sub

    Private Function SaveChartLayout() As String
        Dim stream As Stream = New MemoryStream()
        chartControlLayout.SaveToStream(stream)

        ' SaveToStream leaves the position at the end; without rewinding, ReadToEnd would return
        ' nothing.
        stream.Seek(0, SeekOrigin.Begin)

        Dim reader As StreamReader = New StreamReader(stream, Encoding.UTF8)
        Dim sXMLLay As String = reader.ReadToEnd
        reader.Close()
        stream.Close()

        Return sXMLLay
    End Function

    Private Function SavePivotLayout() As XmlDocument
        Dim stream As Stream = New MemoryStream()
        Dim settings As XmlWriterSettings = New XmlWriterSettings With {.OmitXmlDeclaration = True, .Encoding = New UTF8Encoding(False)}
        Dim writer As XmlWriter = XmlWriter.Create(stream, settings)
        Dim layoutDoc As XmlDocument = New XmlDocument
        ' The full pivot layout is written as XML into the memory stream, rewound, and parsed into
        ' an XmlDocument whose InnerXml is stored in the layout column.
        pivotControlLayout.SaveLayoutToStream(stream, DevExpress.Utils.OptionsLayoutBase.FullLayout)

        stream.Position = 0
        layoutDoc.Load(stream)
        writer.Flush()
        writer.Close()

        stream.Close()

        Return layoutDoc
    End Function

    ''' <summary>
    ''' Each id that is positive rebinds its own grid to a fresh list of that owner's layouts; a
    ''' zero id leaves that grid alone.
    ''' </summary>
    Private Sub SetNewGridData(Optional ByVal Bi_ProjectID As Integer = 0, Optional ByVal Project_ID As Integer = 0)
        If Bi_ProjectID > 0 Then
            Dim sql As String = "SELECT id, name, description FROM bi_project_layout WHERE bi_project_id = " & Bi_ProjectID
            Dim dt As New DataTable
            dt = Common.GetDataTable(sql)

            gridP.DataSource = dt
        End If
        If Project_ID > 0 Then
            Dim sql As String = "SELECT id, name, description FROM bi_project_layout WHERE project_id = " & Project_ID
            Dim dt As New DataTable
            dt = Common.GetDataTable(sql)

            gridS.DataSource = dt
        End If
    End Sub

    Private Sub LoadNewLayout(ByVal name As String)
        ' Finding the row by name works because names are unique per owner, which SaveAs checks
        ' before inserting.
        Dim RowIndex As Integer = lookupLayout.Properties.GetDataSourceRowIndex("name", name)
        lookupLayout.ItemIndex = RowIndex
    End Sub

    ''' <summary>
    ''' Reads one bi_project_layout row by id and applies the pivot layout first, then the chart
    ''' layout, then the splitter settings if any are stored.
    ''' </summary>
    Private Sub RestorePivotLayout(id As Integer)
        Dim layoutDoc As XmlDocument = New XmlDocument
        Dim drLayout As DataRow

        drLayout = Common.GetDataRow("SELECT name, layout, layout_chart, splitter_orientation, pivot_panel_width, pivot_panel_height FROM bi_project_layout WHERE id = " & id.ToString)

        If Not drLayout Is Nothing Then
            If Not drLayout.Item("layout") Is Nothing Then
                ' The stored XML is parsed, written back into a memory stream and rewound, because
                ' RestoreLayoutFromStream reads from a stream and starts at its current position.
                layoutDoc.LoadXml(drLayout.Item("layout"))
                Dim stream As Stream = New MemoryStream(), reader As XmlReader = XmlReader.Create(stream)
                layoutDoc.Save(stream)
                stream.Position = 0
                pivotControlLayout.RestoreLayoutFromStream(stream, DevExpress.Utils.OptionsLayoutBase.FullLayout)
                reader.Close()
                stream.Flush()
                stream.Close()

                If Not drLayout.Item("layout_chart") Is Nothing Then
                    Dim streamChart As Stream = StringToStream(drLayout.Item("layout_chart"))
                    chartControlLayout.LoadFromStream(streamChart)
                    streamChart.Close()
                    ' Reassigns the chart's data source after loading its layout so it keeps
                    ' drawing from the pivot grid.
                    chartControlLayout.DataSource = pivotControlLayout

                    ' Rows saved without an orientation keep the current panel arrangement;
                    ' otherwise the stored sizes are set before SetSplitterOrientation applies
                    ' them.
                    If Not IsDBNull(drLayout.Item("splitter_orientation")) Then
                        iGPLeftH = drLayout.Item("pivot_panel_height")
                        iGPLeftW = drLayout.Item("pivot_panel_width")
                        SetSplitterOrientation(drLayout.Item("splitter_orientation"))
                    End If
                End If

            End If
        End If
    End Sub

    ''' <summary>
    ''' Returns Nothing for a null or empty string. Otherwise it returns a memory stream holding the
    ''' UTF-8 text, rewound to the start. AutoFlush pushes the written text into the stream before
    ''' the seek. The writer is not closed, because closing it would also close the returned stream;
    ''' the caller closes the stream.
    ''' </summary>
    Public Function StringToStream(ByVal layoutString As String) As Stream
        If String.IsNullOrEmpty(layoutString) Then Return Nothing
        Dim streamWriter As StreamWriter = New StreamWriter(New MemoryStream(), Encoding.UTF8) With {.AutoFlush = True}
        streamWriter.Write(layoutString)
        streamWriter.BaseStream.Seek(0, SeekOrigin.Begin)
        Return streamWriter.BaseStream
    End Function

    ''' <summary>
    ''' Fires both on user choice and on code setting ItemIndex; a cleared selection or an id of
    ''' zero or less restores nothing.
    ''' </summary>
    Private Sub lookupLayout_EditValueChanged(sender As Object, e As EventArgs) Handles lookupLayout.EditValueChanged
        If Not lookupLayout.EditValue Is Nothing Then
            Dim Layout_Id As Integer = lookupLayout.GetColumnValue("id")

            If Layout_Id > 0 Then
                RestorePivotLayout(Layout_Id)
            End If
        End If
    End Sub

    Private Sub GetLayouts()
        Dim sql As String = ""
        ' If both ids were positive, the project_id query below replaces this one.
        If BiProjectID > 0 Then
            sql = "SELECT id, name FROM bi_project_layout WHERE bi_project_id = " & BiProjectID
        End If
        If ProjectID > 0 Then
            sql = "SELECT id, name FROM bi_project_layout WHERE project_id = " & ProjectID
        End If

        Dim dt As New DataTable
        dt = Common.GetDataTable(sql)

        lookupLayout.Properties.DataSource = dt
    End Sub

    Private Sub GetFilterFields()
        Dim sql As String = "SELECT field_name, caption, type, chooser_type, ranged_value FROM bi_project_filter WHERE bi_project_id = " & BiProjectID
        Dim dt As New DataTable
        dt = Common.GetDataTable(sql)

        ' An empty filter configuration leaves the filter control with no fields.
        If dt.Rows.Count > 0 Then
            GenerateFilterControl(dt)
        End If
    End Sub

    ''' <summary>
    ''' In BI mode each row of dt describes one filter field; the caption falls back to field_name
    ''' and RangedValue defaults to False when null. In survey mode each column of dt becomes a
    ''' text-captioned field typed from its data type.
    ''' </summary>
    Private Sub GenerateFilterControl(ByVal dt As DataTable)
        Dim field As ElreVexFilterField
        Dim dr As DataRow

        If BiProjectID > 0 Then
            For Each dr In dt.Rows
                field = New ElreVexFilterField
                field.FieldName = dr.Item("field_name")
                field.Caption = IIf(Not IsDBNull(dr.Item("caption")), dr.Item("caption"), dr.Item("field_name"))
                field.RangedValue = IIf(Not IsDBNull(dr.Item("ranged_value")), dr.Item("ranged_value"), False)

                filterControlLayout.ElreVexFilterFields.Add(field)
            Next
        End If

        If ProjectID > 0 Then
            For Each col As DataColumn In dt.Columns
                field = New ElreVexFilterField
                field.FieldName = col.ColumnName
                field.Caption = col.ColumnName
                SetSurveyFilterField(field, col.DataType.ToString)

                filterControlLayout.ElreVexFilterFields.Add(field)
            Next
        End If

    End Sub

    ''' <summary>
    ''' Wraps dt in a new DataSet and adds one pivot field to the filter area per entry, so a saved
    ''' layout can later move them to rows, columns or data. A table with no rows adds no fields.
    ''' </summary>
    Private Sub GeneratePivotFields(ByVal dt As DataTable)
        ' Renames the table even when it is dtSurvey, overriding the "data" name set in Load.
        dt.TableName = "table"

        ds = New DataSet("layout")
        ' A DataTable can belong to only one DataSet, and FormClosing clears ds to release it.
        ds.Tables.Add(dt)

        If dt.Rows.Count > 0 Then
            pivotControlLayout.DataSource = ds.Tables(0)

            Dim field As PivotGridField
            Dim i As Integer = 0

            If BiProjectID > 0 Then
                For Each dr As DataRow In dt.Rows
                    field = New PivotGridField(dr.Item("field_name"), PivotArea.FilterArea)
                    field.Caption = IIf(Not IsDBNull(dr.Item("caption")), dr.Item("caption"), dr.Item("field_name"))
                    ' The counter keeps names distinct when a caption is missing: a third row with
                    ' a null caption and field_name "amount" is named "amount2".
                    field.Name = IIf(Not IsDBNull(dr.Item("caption")), dr.Item("caption"), dr.Item("field_name") & i.ToString)
                    pivotControlLayout.Fields.Add(field)
                    i += 1
                Next
            End If

            If ProjectID > 0 Then
                For Each c As DataColumn In dt.Columns
                    field = New PivotGridField(c.ColumnName, PivotArea.FilterArea)
                    field.Caption = c.ColumnName
                    ' Survey fields always get the counter appended, so the first column "age" is
                    ' named "age0".
                    field.Name = c.ColumnName & i.ToString
                    pivotControlLayout.Fields.Add(field)
                    i += 1
                Next
            End If
        End If
    End Sub

    ''' <summary>
    ''' Maps a .NET type name to the filter and column types. Strings use the XLikeX compare. Types
    ''' not listed, such as System.Double, leave the field's existing settings.
    ''' </summary>
    Private Sub SetSurveyFilterField(ByRef field As ElreVexFilterField, ByVal type As String)
        If type.Equals("System.Boolean") Then
            field.FilterType = Enumerators.ElreVexFilterColumnType.Boolean
            field.ColumnType = DatabaseLayerDBType.Boolean
        ElseIf type.Equals("System.Int32") Then
            field.FilterType = Enumerators.ElreVexFilterColumnType.Number
            field.ColumnType = DatabaseLayerDBType.Number
        ElseIf type.Equals("System.Int64") Then
            field.FilterType = Enumerators.ElreVexFilterColumnType.Number
            field.ColumnType = DatabaseLayerDBType.Number
        ElseIf type.Equals("System.Decimal") Then
            field.FilterType = Enumerators.ElreVexFilterColumnType.Number
            field.ColumnType = DatabaseLayerDBType.Number
        ElseIf type.Equals("System.String") Then
            field.FilterType = Enumerators.ElreVexFilterColumnType.Text
            field.Compare1 = Enumerators.ElreVexFilterCompareType.XLikeX
            field.ColumnType = DatabaseLayerDBType.String
        ElseIf type.Equals("System.DateTime") Then
            field.FilterType = Enumerators.ElreVexFilterColumnType.Date
            field.ColumnType = DatabaseLayerDBType.DateTime
        End If
    End Sub

    ''' <summary>
    ''' BI mode runs Query unfiltered and binds the result; survey mode binds dtSurvey directly. The
    ''' chart is pointed at the pivot in both modes.
    ''' </summary>
    Private Sub GetData()
        Dim sql As String = ""
        dtPivotSource = New DataTable

        If BiProjectID > 0 Then
            sql = Query
            dtPivotSource = Common.GetDataTable(sql)

            ' With False, the chart builds its series from pivot rows instead of pivot columns.
            pivotControlLayout.OptionsChartDataSource.ProvideDataByColumns = False
            ' BeginUpdate and EndUpdate batch the rebind into a single refresh of the pivot.
            pivotControlLayout.BeginUpdate()
            pivotControlLayout.DataSource = dtPivotSource
            pivotControlLayout.EndUpdate()

            chartControlLayout.DataSource = pivotControlLayout
        ElseIf ProjectID > 0 Then
            pivotControlLayout.DataSource = dtSurvey
            chartControlLayout.DataSource = pivotControlLayout
        End If
    End Sub

    Private Sub FilterData()
        Try
            If BiProjectID > 0 Then
                pivotControlLayout.DataSource = Nothing
                dtPivotSource = New DataTable
                Dim sql As String = Query
                ' Chooses the joining word for the filter: a query such as "SELECT * FROM t" gets
                ' " WHERE " as the prefix, while one already containing "WHERE" or "where" gets "
                ' AND ".
                If sql.Contains("WHERE") OrElse sql.Contains("where") Then
                    sql &= filterControlLayout.GetFilterWherePart(" AND ")
                Else
                    sql &= filterControlLayout.GetFilterWherePart(" WHERE ")
                End If

                ' The filter supplies both the WHERE text and the parameter values it refers to.
                dtPivotSource = Common.GetDataTable(sql, filterControlLayout.GetFilterParameters)
                pivotControlLayout.BeginUpdate()
                pivotControlLayout.DataSource = dtPivotSource
                pivotControlLayout.EndUpdate()
                chartControlLayout.DataSource = pivotControlLayout
            End If
            If ProjectID > 0 Then
                dtSurveyCopy = New DataTable
                Dim filterString As String = filterControlLayout.GetFilterSQLQuery(" WHERE ", "")

                ' Filtering works on a copy so that clearing the filter can rebind the untouched
                ' dtSurvey.
                dtSurveyCopy = dtSurvey.Copy 'deep copy - copies schema and data
                Dim dv As New DataView(dtSurveyCopy)
                dv.RowFilter = filterString
                dtSurveyCopy = dv.ToTable

                pivotControlLayout.BeginUpdate()
                ' An empty filter string binds the original table instead of the copy.
                If filterString <> "" Then
                    pivotControlLayout.DataSource = dtSurveyCopy
                Else
                    pivotControlLayout.DataSource = dtSurvey
                End If
                pivotControlLayout.EndUpdate()
                chartControlLayout.DataSource = pivotControlLayout
            End If
        Catch ex As Exception
            ' Any failure while querying or filtering is reported, and the pivot keeps whatever
            ' source it had at that point.
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub filterControlLayout_OnFilter(sender As Object, e As System.EventArgs) Handles filterControlLayout.OnFilter
        FilterData()
    End Sub

    Private Sub btnChartWizard_Click(sender As System.Object, e As System.EventArgs) Handles btnChartWizard.Click
        Dim cw As New ChartWizard(chartControlLayout)
        cw.ShowDialog()
    End Sub

    ''' <summary>
    ''' Builds a two-page print document: the pivot on portrait A4, then the chart on landscape A4
    ''' with no left or right margin. The caller owns the returned link and its printing system and
    ''' must dispose them.
    ''' </summary>
    Friend Function SetPrintingOptions() As CompositeLink
        Dim printingSystem1 As New PrintingSystem()

        Dim pplMap As New PrintableComponentLink()
        Dim pplChart As New PrintableComponentLink()

        pplChart.Component = chartControlLayout
        pplChart.Landscape = True
        pplChart.PaperKind = System.Drawing.Printing.PaperKind.A4

        pplMap.Component = pivotControlLayout
        pplMap.PaperKind = System.Drawing.Printing.PaperKind.A4
        pplMap.Landscape = False

        pplChart.MinMargins.Left = 0
        pplChart.MinMargins.Right = 0

        pplChart.Margins.Left = 0
        pplChart.Margins.Right = 0

        'Create a Composite Link.
        Dim compositeLink1 As New CompositeLink(printingSystem1)
        compositeLink1.ClearDocument()
        compositeLink1.Links.Clear()

        compositeLink1.Links.AddRange(New Object() {pplMap, pplChart})
        ' Gives each sub-link its own page instead of running them together.
        compositeLink1.CreatePageForEachLink()

        Return compositeLink1


    End Function

    Private Sub Print()
        Call mdlFunctions.PrintGrid(Nothing, "Ispis - Analiza", False, pivotControlLayout, chartControlLayout, Nothing)
    End Sub

    Private Sub barBtnPrint_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnPrint.ItemClick
        Print()
    End Sub

    Private Sub barBtnExport_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnPrintMenuExportCsv.ItemClick, barBtnPrintMenuExportXls.ItemClick, barBtnPrintMenuExportPdf.ItemClick
        ' The clicked item's caption selects the action in PrintAnalysis.
        Dim action As String = e.Item.Caption
        Dim link As CompositeLink = SetPrintingOptions()
        Try
            PrintAnalysis(action, link)
        Finally
            ' The printing system is taken before the link is disposed, and the Finally block
            ' frees sub-links, link and system even when the export throws.
            Dim ps As PrintingSystem = link.PrintingSystem
            For Each subLink As LinkBase In link.Links
                subLink.Dispose()
            Next
            link.Dispose()
            ps.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Captions "Pregled ispisa" and "Ispis" open the preview or print dialog, and the ".CSV",
    ''' ".XLS" and ".PDF" captions export to a file the user picks. Any other caption, or cancelling
    ''' the file dialog, does nothing.
    ''' </summary>
    Private Sub PrintAnalysis(ByVal action As String, ByVal link As CompositeLink)
        Dim Save As New SaveFileDialog

        Select Case action
            Case "Pregled ispisa"
                link.ShowPreviewDialog()
            Case "Ispis"
                link.PrintDlg()
            Case ".CSV"
                Save.Filter = "csv files (*.csv)|*.csv"
                If Save.ShowDialog = DialogResult.OK Then
                    link.ExportToCsv(Save.FileName)
                    MessageBox.Show("Export završen.")
                End If
            Case ".XLS"
                Save.Filter = "xls files (*.xls)|*.xls"
                If Save.ShowDialog = DialogResult.OK Then
                    link.ExportToXls(Save.FileName)
                    MessageBox.Show("Export završen.")
                End If
            Case ".PDF"
                Save.Filter = "pdf files (*.pdf)|*.pdf"
                If Save.ShowDialog = DialogResult.OK Then
                    link.ExportToPdf(Save.FileName)
                    MessageBox.Show("Export završen.")
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Toggles between the side-by-side and stacked arrangements based on the splitter's current
    ''' dock side and reapplies the remembered size. It then updates sSplitterOrient so the next
    ''' save stores the new orientation.
    ''' </summary>
    Private Sub btnChangeLayout_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnChangeLayout.Click
        If splitVert.Dock = DockStyle.Left Then
            groupPivot.Dock = DockStyle.Top
            groupPivot.Height = iGPLeftH
            splitVert.Dock = DockStyle.Top

            ' The chart fills whatever space the pivot panel and splitter leave.
            groupChart.Dock = DockStyle.Fill

            btnChangeLayout.Image = My.Resources.horizontal_bar_24

            sSplitterOrient = "H"
        ElseIf splitVert.Dock = DockStyle.Top Then
            groupPivot.Dock = DockStyle.Left
            groupPivot.Width = iGPLeftW
            splitVert.Dock = DockStyle.Left

            groupChart.Dock = DockStyle.Fill

            btnChangeLayout.Image = My.Resources.vertical_bar_24

            sSplitterOrient = "V"
        End If
    End Sub

    ''' <summary>
    ''' Applies a stored orientation; only "V" and "H" are acted on, and other values leave the
    ''' layout unchanged.
    ''' </summary>
    Private Sub SetSplitterOrientation(ByVal orient As String)
        If orient = "V" Then
            groupPivot.Dock = DockStyle.Left
            groupPivot.Width = iGPLeftW
            splitVert.Dock = DockStyle.Left

            groupChart.Dock = DockStyle.Fill

            btnChangeLayout.Image = My.Resources.vertical_bar_24

            sSplitterOrient = "V"
        ElseIf orient = "H" Then
            groupPivot.Dock = DockStyle.Top
            groupPivot.Height = iGPLeftH
            splitVert.Dock = DockStyle.Top
            groupChart.Dock = DockStyle.Fill

            btnChangeLayout.Image = My.Resources.horizontal_bar_24

            sSplitterOrient = "H"
        End If
    End Sub

    ''' <summary>
    ''' Keeps the remembered size of the current orientation in step with the user's drag, so
    ''' switching orientation or saving uses the latest size.
    ''' </summary>
    Private Sub splitVert_SplitterMoved(ByVal sender As Object, ByVal e As SplitterEventArgs) Handles splitVert.SplitterMoved
        If groupPivot.Dock = DockStyle.Left Then
            iGPLeftW = groupPivot.Width
        ElseIf groupPivot.Dock = DockStyle.Top Then
            iGPLeftH = groupPivot.Height
        End If
    End Sub

#End Region 'Frame events

End Class
