' Drives a form for building CSV export templates and for previewing the exported document data.
' On load, Init gives the template field grid the empty column layout of export_template_field,
' fills the encoding lookup with the code pages the runtime reports, and disables saving. The
' preview button rebuilds the shared dtDocument table and prints it through a grid built in
' memory. SaveTemplate writes the template header and its field rows in one transaction. It either
' updates the loaded template in place, or asks for a name, checks it with CheckTemplateExists,
' and then overwrites that template or inserts a new one.
Imports ObdaBex.Functions
Imports ObdaBex.Utilities
Imports ObdaBex.Database
Imports CentryInterface
Imports DMS.Helpers.NET40
Imports System.ComponentModel
Imports ObdaBex.Workspace
Imports DevExpress.XtraTreeList.Nodes
Imports DevExpress.Utils.MVVM
Imports DevExpress.Export
Imports System.Drawing.Printing
Imports DevExpress.XtraEditors.Filtering.Templates
Imports DevExpress.XtraScheduler.Drawing
Imports DevExpress.XtraEditors.Filtering
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports ObdaBex.Functions.Functions
Imports ObdaBex.Database.Types

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmDocumentExport
    Inherits DevExpress.XtraEditors.XtraForm

    Public ProjectIDs() As String = Nothing
    Public Documents() As String = Nothing

    Public dtDocuments As New DataTable
    Private lstColumnPositions As List(Of ColumnPosition)
    ''' <summary>
    ''' Id of the template being edited. 0 means none is loaded, which sends SaveTemplate down the
    ''' naming path. After a save it holds the id of the overwritten or newly inserted template.
    ''' </summary>
    Private TemplateID As Long
    ''' <summary>
    ''' Shown in the template label after a save and compared against export_template names.
    ''' SaveTemplate restores the previous value when the user declines an overwrite.
    ''' </summary>
    Private TemplateName As String = ""

    ''' <summary>
    ''' Field rows of the active template, bound to gridActiveTemplateFields. Init gives it the
    ''' table's columns with no rows, and SaveTemplate reloads it from the grid before writing.
    ''' </summary>
    Private dtActiveTemplateFields As New DataTable
    ''' <summary>
    ''' Shared by every query in the form. Each statement overwrites it just before its call, so its
    ''' value only matters to the call that follows.
    ''' </summary>
    Private sSQL As String = ""

    Private DefaultTemplatesLoaded As Boolean = False

    Private _WorkStarted As Boolean = False

    ''' <summary>
    ''' Data built for the last preview; it is cleared and replaced on each preview click.
    ''' </summary>
    Dim dtDocument As New DataTable

    Public Sub New()
        InitializeComponent()
    End Sub

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents treelist_template_fields As DevExpress.XtraTreeList.TreeList
    Friend WithEvents PanelStart As ObdaBex.Workspace.ElreVexPanelControl
    Friend WithEvents lblStartCaption As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents pb_template_new As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_template_open As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents ElreVexLabelControl1 As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents ElreVexLabelControl2 As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents groupConditions As ObdaBex.Workspace.ElreVexGroupControl
    Friend WithEvents ElreVexFilterReport As ObdaBex.Workspace.ElreVexFilterControl
    Friend WithEvents SplitContainerSelectedFields As DevExpress.XtraEditors.SplitContainerControl
    ''' <summary>
    ''' Every assignment runs Visibility again, even when the value does not change.
    ''' </summary>
    Private Property WorkStarted As Boolean
        Get
            Return _WorkStarted
        End Get
        Set(value As Boolean)
            _WorkStarted = value
            Visibility()
        End Set
    End Property
    Private Sub frmDocumentExport_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Init()
    End Sub

    Private Sub Init()
        Try
            groupFields.Location = PanelStart.Location
            ' Stretches the field group across panelMid with equal side margins and a 30 pixel
            ' bottom gap. For example, panelMid 800 wide with Left 10 gives a width of 780.
            groupFields.Size = New Size(New Point(panelMid.Width - 2 * groupFields.Left, panelMid.Height - groupFields.Top - 30))

            ' TOP 0 returns the table's columns without any rows, so the grid gets its layout
            ' before any template is loaded.
            sSQL = "SELECT TOP 0 * FROM export_template_field "

            dtActiveTemplateFields = Common.GetDataTable(sSQL)
            gridActiveTemplateFields.DataSource = dtActiveTemplateFields

            treelist_template_fields.BeginUpdate()
            With treelist_template_fields.Columns.Add()
                .Caption = ""
                .Name = "caption"
                .OptionsColumn.AllowEdit = False
                .OptionsColumn.ReadOnly = True
                .VisibleIndex = 0
            End With
            ' A hidden second column keeps the field name beside the caption the user sees.
            With treelist_template_fields.Columns.Add()
                .Caption = ""
                .Name = "field_name"
                .OptionsColumn.AllowEdit = False
                .OptionsColumn.ReadOnly = True
                .VisibleIndex = 1
                .Visible = False
            End With
            treelist_template_fields.EndUpdate()

            ' Keeps field rows ordered by their position value.
            viewActiveTemplateFields.Columns.Item("position").SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
            lbl_export_template.Text = ""

            SetStatistics()
            LoadEncodingList()

            BarBtnSaveAs.Enabled = False
            BarBtnSave.Enabled = False

            Visibility()

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Builds a page/name table with one row per encoding the runtime reports and uses it as the
    ''' lookup source. SaveTemplate later stores the selected code page number as the template's
    ''' encoding.
    ''' </summary>
    Private Sub LoadEncodingList()
        Dim dtEncoding As New DataTable
        With dtEncoding.Columns
            .Add("page", GetType(Integer))
            .Add("name", GetType(String))
        End With

        For Each encode As System.Text.EncodingInfo In System.Text.Encoding.GetEncodings
            Dim e As System.Text.Encoding = encode.GetEncoding
            dtEncoding.Rows.Add(e.CodePage, e.EncodingName.ToString)
        Next
        lookUpEncoding.Properties.DataSource = dtEncoding

    End Sub
    ''' <summary>
    ''' Clears the previous preview table, rebuilds it with FillDocDataTableCSV and prints it, so
    ''' each click reflects the current data.
    ''' </summary>
    Private Sub btnPreviewData_Click(sender As Object, e As EventArgs) Handles btnPreviewData.Click
        ClearDataTableData(dtDocument)
        dtDocument = FillDocDataTableCSV()
        shoWDataPreview(dtDocument)

    End Sub
    ''' <summary>
    ''' Builds a grid that is never placed on the form and hands it to PrintGrid with a fixed title.
    ''' </summary>
    Private Sub shoWDataPreview(dt As DataTable)
        Dim gcPredmeti As New GridControl
        Dim gvPredmeti As New GridView
        gcPredmeti.ViewCollection.Add(gvPredmeti)
        gcPredmeti.MainView = gvPredmeti

        ' A control without a parent form has no BindingContext to inherit, so one is created
        ' before the data source is bound.
        gcPredmeti.BindingContext = New BindingContext()
        gcPredmeti.DataSource = dt
        ' Creates one grid column per data table column, so the preview shows every column without
        ' a fixed layout.
        gvPredmeti.PopulateColumns()

        ' Completes the grid's setup without showing it, so the printout has its columns and rows.
        gcPredmeti.ForceInitialize()
        If gcPredmeti IsNot Nothing Then
            PrintGrid(gcPredmeti, "Ispis - predmeti", True, Nothing, Nothing, Nothing)
        End If

    End Sub
    ''' <summary>
    ''' Returns the id of the template that has the entered name, but only if the user agrees to
    ''' overwrite it. Returns 0 when no template has that name and -1 when the user declines. The
    ''' name's quotes are doubled so it can go inside the SQL literal.
    ''' </summary>
    Private Function CheckTemplateExists() As Long

        Dim nPredlozakID As Long = 0


        nPredlozakID = Common.GetSingleValue("SELECT id FROM export_template" &
                                " WHERE name = '" & Replace(TemplateName, "'", "''") & "'")

        ' A nonzero id means a clash and triggers the overwrite prompt. With no clash, the If is
        ' skipped and the function ends without a Return, so it yields the Long default of 0.
        If nPredlozakID <> 0 Then
            If MessageBox.Show("Predložak s tim nazivom već postoji. Prebrisati postojeći predložak?", "Upozorenje!", MessageBoxButtons.YesNo) = DialogResult.Yes Then
                Return nPredlozakID
            Else
                Return -1
            End If
        End If

    End Function

    ''' <summary>
    ''' Writes the active template and its field rows in one transaction. Field rows are always
    ''' inserted from the grid, and each new identity is written back into its row. Any exception
    ''' rolls everything back.
    ''' </summary>
    Private Sub SaveTemplate(Optional ByVal saveAs As Boolean = False)
        Try
            ' Nothing is written, and no transaction is opened, when the grid fails validation.
            If Not ValidateGrid() Then
                Exit Sub
            End If

            ' The grid's current rows become the table to save, so unsaved edits are included.
            dtActiveTemplateFields = gridActiveTemplateFields.DataSource

            Common.BeginTransaction()

            Dim delimeter As String = txtSeperator.Text
            Dim encoding As Integer = lookUpEncoding.EditValue

            ' Header parameters. The trailing SELECT in each statement fills @param_out with
            ' either the updated row count or the new identity.
            Dim Args(5) As DatabaseLayerParameter
            Args(0) = New DatabaseLayerParameter("@id", DatabaseLayerDBType.Number)
            Args(1) = New DatabaseLayerParameter("@timestamp", DatabaseLayerDBType.DateTime)
            Args(2) = New DatabaseLayerParameter("@encoding", DatabaseLayerDBType.Number)
            Args(3) = New DatabaseLayerParameter("@separator", DatabaseLayerDBType.String)
            Args(4) = New DatabaseLayerParameter("@name", DatabaseLayerDBType.String)
            Args(5) = New DatabaseLayerParameter("@param_out", DatabaseLayerDBType.Number)

            Args(0).Value = TemplateID
            Args(1).Value = Date.Now
            ' Code page 65001 is used when no encoding is picked in the lookup.
            Args(2).Value = IIf(lookUpEncoding.EditValue IsNot Nothing, lookUpEncoding.EditValue, 65001)
            Args(3).Value = txtSeperator.Text
            Args(4).Value = TemplateName
            Args(5).Direction = ParameterDirection.Output

            ' Field-row parameters shared by every insert loop. Only their values change per row,
            ' and @param_out returns SCOPE_IDENTITY for the inserted row.
            Dim i_args(6) As DatabaseLayerParameter
            i_args(0) = New DatabaseLayerParameter("@id", DatabaseLayerDBType.Number)
            i_args(1) = New DatabaseLayerParameter("@timestamp", DatabaseLayerDBType.DateTime)
            i_args(2) = New DatabaseLayerParameter("@fieldname", DatabaseLayerDBType.String)
            i_args(3) = New DatabaseLayerParameter("@caption", DatabaseLayerDBType.String)
            i_args(4) = New DatabaseLayerParameter("@position", DatabaseLayerDBType.Number)
            i_args(5) = New DatabaseLayerParameter("@export_template_id", DatabaseLayerDBType.Number)
            i_args(6) = New DatabaseLayerParameter("@param_out", DatabaseLayerDBType.Number)
            i_args(6).Direction = ParameterDirection.Output

            ' For a Long, <> Nothing means nonzero, so this branch is a plain save of an already
            ' loaded template. This UPDATE leaves the name unchanged.
            If TemplateID <> Nothing And Not saveAs Then
                'update
                sSQL = "UPDATE Export_template SET " &
                        "time_stamp = @timestamp, " &
                        "encoding = @encoding, " &
                        "separator = @separator " &
                        "WHERE id = @id " &
                        "SELECT @param_out= @@ROWCOUNT"

                Common.ExecuteSQL(sSQL, Args)
                ' Zero rows updated means the template row no longer exists, so the save is rolled
                ' back without a message.
                If DBNullLong(Args(5).Value) = 0 Then
                    Common.RollbackTransaction()
                    Exit Sub
                End If
                CreateEventLog(DataObjectType.ExportTemplate, eActionMode.UPDATE, TemplateID, 0, "")

                ' Fields are replaced as a whole: every row for this template is deleted, then
                ' each grid row is inserted again in the loop below.
                sSQL = "DELETE FROM Export_template_field WHERE export_template_id = " & TemplateID
                Common.ExecuteSQL(sSQL)

                FillDataColumnWithValue(dtActiveTemplateFields, "export_template_id", TemplateID)

                For Each r As DataRow In dtActiveTemplateFields.Rows

                    i_args(0).Value = r("id")
                    i_args(1).Value = Date.Now
                    i_args(2).Value = r("field_name").ToString
                    i_args(3).Value = r("caption").ToString
                    i_args(4).Value = r("position")
                    i_args(5).Value = r("export_template_id")

                    sSQL = "INSERT INTO Export_template_field " &
                    "(field_name, position, export_template_id, caption) " &
                    "VALUES " &
                    "(@fieldname, @position, @export_template_id, @caption) " &
                    "SELECT @param_out=SCOPE_IDENTITY()"

                    Common.ExecuteSQL(sSQL, i_args)
                    ' The new identity replaces the row's id so the in-memory table matches the
                    ' database.
                    r("id") = i_args(6).Value
                Next

            Else
                ' New or save-as path. An empty name aborts the save and rolls back the open
                ' transaction.
                Dim newName As String = CustomInputBox("Naziv predloška", "Spremanje predloška...", "")
                If newName = "" Then
                    Common.RollbackTransaction()
                    Exit Sub
                End If
                Dim previousName As String = TemplateName
                TemplateName = newName

                '      check if template with same name already exists
                Dim existingID As Long = CheckTemplateExists()
                If existingID < 0 Then
                    ' The name is taken and the user declined the overwrite, so the save stops.
                    TemplateName = previousName
                    Common.RollbackTransaction()
                    Exit Sub
                End If
                ' A 0 from CheckTemplateExists leaves TemplateID at zero and leads to an insert. A
                ' positive id makes the overwritten template the active one; for example, save-as
                ' onto template 12 makes 12 the form's TemplateID.
                TemplateID = existingID
                If TemplateID <> Nothing Then

                    'update
                    Args(0).Value = TemplateID
                    sSQL = "UPDATE Export_template SET " &
                        "time_stamp = @timestamp, " &
                        "encoding = @encoding, " &
                        "separator = @separator " &
                        "WHERE id = @id " &
                        "SELECT @param_out=@@ROWCOUNT"
                    Common.ExecuteSQL(sSQL, Args)

                    CreateEventLog(DataObjectType.ExportTemplate, eActionMode.UPDATE, TemplateID, 0, "")

                    sSQL = "DELETE FROM Export_template_field WHERE export_template_id = " & TemplateID
                    Common.ExecuteSQL(sSQL)

                    FillDataColumnWithValue(dtActiveTemplateFields, "export_template_id", TemplateID)
                    ' Dropping and re-adding id clears the ids the rows carried from their source
                    ' template before new identities are stored. The re-added column has no type
                    ' given, so it holds String values.
                    dtActiveTemplateFields.Columns.Remove("id")
                    dtActiveTemplateFields.Columns.Add("id")

                    For Each r As DataRow In dtActiveTemplateFields.Rows

                        i_args(0).Value = 0
                        i_args(1).Value = Date.Now
                        i_args(2).Value = r("field_name").ToString
                        i_args(3).Value = r("caption").ToString
                        i_args(4).Value = r("position")
                        i_args(5).Value = r("export_template_id")

                        sSQL = "INSERT INTO Export_template_field " &
                        "(field_name, position, export_template_id, caption) " &
                        "VALUES " &
                        "(@fieldname, @position, @export_template_id, @caption) " &
                        "SELECT @param_out=SCOPE_IDENTITY()"

                        Common.ExecuteSQL(sSQL, i_args)
                        r("id") = i_args(6).Value
                    Next

                Else
                    ' A new name inserts a header row. SCOPE_IDENTITY returns its id through
                    ' @param_out, and that id becomes TemplateID before the field rows are
                    ' written.
                    Args(4).Value = TemplateName
                    sSQL = "INSERT INTO Export_template " &
                        "(name, separator, encoding) " &
                        "VALUES" &
                        "(@name, @separator, @encoding) " &
                        "SELECT @param_out=SCOPE_IDENTITY()"

                    Common.ExecuteSQL(sSQL, Args)
                    TemplateID = Args(5).Value
                    CreateEventLog(DataObjectType.ExportTemplate, eActionMode.INSERT, TemplateID, 0, "")
                    FillDataColumnWithValue(dtActiveTemplateFields, "export_template_id", TemplateID)
                    dtActiveTemplateFields.Columns.Remove("id")
                    dtActiveTemplateFields.Columns.Add("id")

                    For Each r As DataRow In dtActiveTemplateFields.Rows

                        i_args(0).Value = 0
                        i_args(1).Value = Date.Now
                        i_args(2).Value = r("field_name").ToString
                        i_args(3).Value = r("caption").ToString
                        i_args(4).Value = r("position")
                        i_args(5).Value = r("export_template_id")

                        sSQL = "INSERT INTO Export_template_field " &
                        "(field_name, position, export_template_id, caption) " &
                        "VALUES " &
                        "(@fieldname, @position, @export_template_id, @caption) " &
                        "SELECT @param_out=SCOPE_IDENTITY()"

                        Common.ExecuteSQL(sSQL, i_args)
                        r("id") = i_args(6).Value
                    Next
                End If

            End If

            ' Commits only after the header and all field rows succeeded. The label and field
            ' count then reflect the saved template.
            Common.CommitTransaction()
            lbl_export_template.Text = "Predložak: " & TemplateName

            lblSelectedFieldsCount.Text = DBNullStr(dtActiveTemplateFields.Rows.Count)
            ShowMessage("Predložak spremljen", "")

        Catch ex As Exception
            ' Any failure, including a database error partway through a loop, undoes both the
            ' header and the field changes.
            Common.RollbackTransaction()
            Errors.Message(ex, True)
        End Try
    End Sub

End Class
