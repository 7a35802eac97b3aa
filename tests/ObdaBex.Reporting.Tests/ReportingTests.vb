Imports System.IO
Imports System.Drawing.Printing
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraReports.UserDesigner
Imports ObdaBex.Database
Imports ObdaBex.Reporting
Imports ObdaBex.Workspace
Imports Xunit

' The jobs of frmReportAdministration and the report picker: new, open, copy and save a report file
' in the designer, its data definitions, and the print and export settings the picker hands on.
Public Class ReportingTests
    Implements IDisposable

    ''' <summary>
    ''' Root ends with a separator, so file names are joined to it by plain concatenation.
    ''' </summary>
    Private ReadOnly Root As String = Path.Combine(Path.GetTempPath(), "elrevex-reports-" & Guid.NewGuid().ToString("N")) & Path.DirectorySeparatorChar
    ''' <summary>
    ''' A one-table, one-row DataSet that the tests hand to reports as their data source.
    ''' </summary>
    Private ReadOnly Survey As New DataSet("dataset")

    Public Sub New()
        ' Every test gets its own folder, which Dispose removes with everything in it.
        Directory.CreateDirectory(Root)
        Dim t = Survey.Tables.Add("Survey")
        t.Columns.Add("question")
        t.Rows.Add("How?")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Directory.Delete(Root, True)
    End Sub

    Private Shared Function Definitions() As ReportDataDefinitionCollection
        Dim col As New ReportDataDefinitionCollection
        ' "Head" is the main query and has a description. "Rows" has neither, so both defaults are
        ' read back.
        col.Add(New ReportDataDefinitionItem("Head", "SELECT * FROM person", "The persons") With {.MainQuery = True})
        col.Add(New ReportDataDefinitionItem("Rows", "SELECT * FROM contact"))
        Return col
    End Function

    ''' <summary>
    ''' Writes a report file through the designer's save command, as the designer's Save button
    ''' does, and hands back what the save callback was told.
    ''' </summary>
    Private Function SaveReport(file As String, definitions As ReportDataDefinitionCollection) As ElreVexEventArgs
        Dim mdi As New XRDesignMdiController
        Dim saved As ElreVexEventArgs = Nothing
        ' A new, empty report in the design panel that the save command is built on.
        mdi.CreateNewReport()
        Dim panel = mdi.ActiveDesignPanel
        Try
            ' Landscape is the one layout change, so reading the file back shows the layout was
            ' stored.
            panel.Report.Landscape = True
            Dim reports As New Collection
            ' Definitions go in through ReportDataClass. With Nothing, the file holds only the
            ' layout.
            If definitions IsNot Nothing Then reports.Add(New ReportDataClass(panel.Report, definitions))
            ' Only the last callback does anything: it records the event args the save reports.
            Dim save As New ReportEditClass.SaveCommandHandler(mdi, panel, Nothing, Root, reports, Nothing, "", Sub(s, e) Return, Sub(s, e) saved = e)
            panel.FileName = file
            ' Marking the report Changed gives the save something to write. Once written, the
            ' state must be Saved.
            panel.ReportState = ReportState.Changed
            save.HandleCommand(ReportCommand.SaveFile, Nothing)
            Assert.Equal(ReportState.Saved, panel.ReportState)
        Finally
            ' The designer form is closed in Finally, so no window is left open when an assertion
            ' fails.
            panel.FindForm().Close()
        End Try
        Return saved
    End Function

    Private Shared Function Editor() As frmReportEditor
        ' Single throws unless exactly one report editor is open.
        Return Application.OpenForms.OfType(Of frmReportEditor)().Single()
    End Function

    <Fact> Public Sub SavedReportFile_ReadsBackWithLayoutAndDataDefinitions()
        Dim file = Root & "invoice.xml"
        Dim saved = SaveReport(file, Definitions())

        Dim back As ReportDataDefinitionCollection = Nothing
        ' ReadReportFile returns the report and fills the definitions through its ByRef argument.
        Dim report = New FunctionClass().ReadReportFile(file, back)

        ' The save callback's Data is the full path of the written file.
        Assert.Equal(file, saved.Data)
        Assert.True(report.Landscape)
        Assert.Equal({"Head", "Rows"}, back.Cast(Of ReportDataDefinitionItem).Select(Function(i) i.Name))
        Assert.Equal({True, False}, back.Cast(Of ReportDataDefinitionItem).Select(Function(i) i.MainQuery))
        Assert.Equal("SELECT * FROM person", back(0).SQLQuery)
        Assert.Equal("The persons", back(0).Description)
    End Sub

    <Fact> Public Sub NewReport_OnTheGivenDataSource_SavedUnderAName_WritesItsFileAndTellsOnSave()
        Dim rc As New ReportClass With {.ReportFilePath = Root, .Datasource = Survey, .Datamember = "Survey", .FolderBrowserEnabled = False}
        Dim savedName As String = Nothing
        AddHandler rc.OnSave, Sub(s, name, created) savedName = name
        Dim report As XtraReport = Nothing
        Dim dataPanelGone As Boolean
        ' The first handler reads the editor's report and data panel, then starts a save. The
        ' second types "survey" into the name form and confirms it.
        UI.Answer(Sub(f)
                      Dim panel = Editor().MDIController.ActiveDesignPanel
                      report = panel.Report
                      dataPanelGone = Editor().DataDockPanel1.IsDisposed
                      panel.ExecCommand(ReportCommand.SaveFile)
                  End Sub,
                  Sub(f)
                      f.Controls.Find("FileName", True).Single().Text = "survey"
                      UI.Click(f.Controls.Find("pb_save", True).Single())
                  End Sub)
        rc.NewReport()
        UI.Rethrow()

        Assert.Same(Survey, report.DataSource)
        Assert.Equal("Survey", report.DataMember)
        Assert.True(dataPanelGone)
        ' OnSave receives the full path: the report folder, the typed name and ".xml".
        Assert.Equal(Root & "survey.xml", savedName)
        Assert.True(File.Exists(savedName))
    End Sub

    <Fact> Public Sub OpenReport_ByNameInTheReportFolder_ShowsItSavedInTheDesigner()
        ' Saved without definitions, then opened by bare file name. ReportClass resolves that name
        ' against ReportFilePath.
        SaveReport(Root & "survey.xml", Nothing)
        Dim rc As New ReportClass With {.ReportFilePath = Root, .Datasource = Survey, .Datamember = "Survey"}
        Dim panel As XRDesignPanel = Nothing
        Dim state As ReportState
        UI.Answer(Sub(f)
                      panel = Editor().MDIController.ActiveDesignPanel
                      state = panel.ReportState
                  End Sub)
        rc.OpenReport("survey.xml")
        UI.Rethrow()

        Assert.Equal(Root & "survey.xml", panel.FileName)
        ' The display name is the file name without its extension.
        Assert.Equal("survey", panel.Report.DisplayName)
        Assert.True(panel.Report.Landscape)
        Assert.Same(Survey, panel.Report.DataSource)
        ' The state is read while the editor is open. A report just loaded from file is Saved, not
        ' Changed.
        Assert.Equal(ReportState.Saved, state)
    End Sub

    <Fact> Public Sub OpenReport_WithDataDefinitions_CountsThem_AndTheirDataStopsAtTheConnection()
        SaveReport(Root & "person.xml", Definitions())
        ' The layer is never connected. The definitions are still counted, but their queries
        ' cannot run, so the report is left with no data source.
        Dim rc As New ReportClass(New DatabaseLayer(DatabaseLayer.eDatabaseType.SqlServer)) With {.ReportFilePath = Root}
        Dim info As String = Nothing
        Dim data As Object = "unset"
        UI.Answer(Sub(f)
                      info = Editor().DataDefinitionInfo.Text
                      data = Editor().MDIController.ActiveDesignPanel.Report.DataSource
                  End Sub)
        rc.OpenReport(Root & "person.xml")
        UI.Rethrow()

        ' The text begins with a space and gives the number of definitions read from the file.
        Assert.Equal(" SQL Queries: 2", info)
        Assert.Null(data)
    End Sub

    <Fact> Public Sub CopyAndOpen_CopiesTheChosenFileUnderTheNewName_AndOpensTheCopy()
        SaveReport(Root & "a.xml", Nothing)
        Dim rc As New ReportClass With {.ReportFilePath = Root, .Datasource = Survey, .Datamember = "Survey"}
        Dim opened As String = Nothing
        ' The handlers act in turn: pick "a.xml" and confirm, name the copy "b" and confirm, then
        ' record which file the designer opened.
        UI.Answer(Sub(f) UI.Click(Picked(f, "a.xml")),
                  Sub(f)
                      f.Controls.Find("FileName", True).Single().Text = "b"
                      UI.Click(f.Controls.Find("pb_save", True).Single())
                  End Sub,
                  Sub(f) opened = Editor().MDIController.ActiveDesignPanel.FileName)
        rc.CopyAndOpen()
        UI.Rethrow()

        Assert.Equal(Root & "b.xml", opened)
        ' Identical contents show that the copy was made from the chosen file.
        Assert.Equal(File.ReadAllText(Root & "a.xml"), File.ReadAllText(Root & "b.xml"))
    End Sub

    ''' <summary>Focuses the file in the file picker's list and hands back its OK button.</summary>
    Private Shared Function Picked(dlg As Form, name As String) As System.Windows.Forms.Control
        ' FileGrid's main view is a GridView whose rows have a "name" column. The row holding the
        ' wanted file becomes the focused one.
        Dim view = CType(CType(dlg.Controls.Find("FileGrid", True).Single(), GridControl).MainView, DevExpress.XtraGrid.Views.Grid.GridView)
        For i As Integer = 0 To view.RowCount - 1
            If CStr(view.GetDataRow(i)("name")) = name Then view.FocusedRowHandle = i
        Next
        Return dlg.Controls.Find("pb_save", True).Single()
    End Function

    <Fact> Public Sub DataDefinitionDialog_AddedAndEditedDataSet_ComesBackOnSave()
        Using dlg As New frmDataDefinition With {.DataDefinitionCollection = Definitions()}
            dlg.Show()
            ' Add appends an entry after the two from Definitions, at index 2. It is then selected
            ' and its fields are edited.
            UI.Click(dlg.pb_add)
            dlg.DataList.SelectedIndex = 2
            dlg.DataName.Text = "Totals"
            dlg.DataSQL.Text = "SELECT COUNT(*) FROM contact"
            dlg.MainQuery.Checked = True
            UI.Leave(dlg.MainQuery)
            UI.Click(dlg.pb_spremi)

            Assert.Equal(DialogResult.OK, dlg.DialogResult)
            Dim added = dlg.DataDefinitionCollection(2)
            ' After the save, the collection entry holds the typed name and SQL.
            Assert.Equal({"Totals", "SELECT COUNT(*) FROM contact"}, {added.Name, added.SQLQuery})
            Assert.True(added.MainQuery)
        End Using
    End Sub

    <Fact> Public Sub DataDefinitionDialog_TestRun_EndsAtTheConnection_WithAMessage()
        Using dlg As New frmDataDefinition With {.DataDefinitionCollection = Definitions(), .DatabaseConnection = New DatabaseLayer(DatabaseLayer.eDatabaseType.SqlServer)}
            dlg.Show()
            dlg.DataList.SelectedIndex = 0
            Dim message As Form = Nothing
            UI.Answer(Sub(f) message = f)
            UI.Click(dlg.pb_test)
            UI.Rethrow()

            Assert.NotNull(message)
            ' The test run switches to the data page even when it fails, and the grid gets no
            ' data.
            Assert.Same(dlg.DataPage, dlg.TC.SelectedTabPage)
            Assert.Null(dlg.GridData.DataSource)
        End Using
    End Sub

    <Fact> Public Sub DataSet_OfDataDefinitions_SkipsBlankQueries_AndRunsTheOthersOnTheDatabase()
        Dim col As New ReportDataDefinitionCollection
        col.Add(New ReportDataDefinitionItem("Empty", "  "))
        Dim funcs As New FunctionClass
        ' A query of spaces only is skipped, so no table is made and the database is never used.
        ' That is why Nothing can be passed.
        Assert.Equal(0, funcs.GetDataSetFromDataDefiniton(Nothing, col).Tables.Count)

        col.Add(New ReportDataDefinitionItem("Rows", "SELECT 1"))
        ' A real query on a layer that was never connected throws InvalidOperationException.
        Assert.Throws(Of InvalidOperationException)(Sub() funcs.GetDataSetFromDataDefiniton(New DatabaseLayer(DatabaseLayer.eDatabaseType.SqlServer), col))
    End Sub

    <Fact> Public Sub Picker_ExportItems_HandOnTheirFormat()
        Using f As New frmPreview
            Dim formats As New List(Of Enumerators.ElreVexExportFormatType)
            ' Ten buttons. Both the doc and the rtf button hand on RTF, so RTF appears twice.
            Dim expected = New Enumerators.ElreVexExportFormatType() {Enumerators.ElreVexExportFormatType.Acrobat, Enumerators.ElreVexExportFormatType.Excel_XLS, Enumerators.ElreVexExportFormatType.Excel_XLSX,
                          Enumerators.ElreVexExportFormatType.RTF, Enumerators.ElreVexExportFormatType.RTF, Enumerators.ElreVexExportFormatType.CSV,
                          Enumerators.ElreVexExportFormatType.HTML, Enumerators.ElreVexExportFormatType.Image, Enumerators.ElreVexExportFormatType.MHT,
                          Enumerators.ElreVexExportFormatType.Text}
            AddHandler f.OnExport, Sub(s, e, format) formats.Add(format)
            ' The buttons are clicked in the same order as the expected list.
            For Each item In {f.pb_export_pdf, f.pb_export_xls, f.pb_export_xlsx, f.pb_export_doc, f.pb_export_rtf, f.pb_export_csv, f.pb_export_html, f.pb_export_image, f.pb_export_mht, f.pb_export_text}
                item.PerformClick()
            Next

            Assert.Equal(expected, formats.ToArray())
        End Using
    End Sub

    Private Function SurveyGrid() As GridControl
        Return New GridControl With {.DataSource = Survey.Tables(0)}
    End Function

    <Fact> Public Sub PrintObjectCollection_PreviewsEachPrintableControlOnATab()
        ' The TextBox is not printable and gets no tab. The two grids are numbered "Report 1" and
        ' "Report 2" in the order passed.
        Dim f = CType(New ReportClass().PrintObjectCollection(SurveyGrid(), New TextBox, SurveyGrid()), frmPreview)
        Using f
            Assert.Equal({"Report 1", "Report 2"}, f.TabPrintControl.TabPages.Cast(Of DevExpress.XtraTab.XtraTabPage).Select(Function(p) p.Text))
            ' With only controls and no report files, the report list is hidden and printing is
            ' available.
            Assert.False(f.ReportListGroup.Visible)
            Assert.True(f.PrintPanel.Enabled)
        End Using
    End Sub

    <Fact> Public Sub PrintObjectCollection_CalledTwice_PrintsOnceAClick()
        Dim report As New ReportClass()
        report.PrintObjectCollection(SurveyGrid())
        ' The second call on the same ReportClass must not add a second print handler.
        Dim f = CType(report.PrintObjectCollection(SurveyGrid()), frmPreview)
        Dim prints As Integer = 0
        ' Each tab's Tag holds its PrintingSystem. BeginPrint is counted and then cancelled, so
        ' nothing reaches a printer.
        AddHandler CType(f.TabPrintControl.TabPages(0).Tag, PrintingSystem).StartPrint, Sub(s, e) AddHandler e.PrintDocument.BeginPrint, Sub(d, p)
                                                                                                                                          prints += 1
                                                                                                                                          p.Cancel = True
                                                                                                                                      End Sub
        UI.Click(f.pb_print)
        Assert.Equal(1, prints)
    End Sub

    <Theory>
    <InlineData(Variables.ElreVexDuplexType.BothSidedShortEdge, Variables.ElreVexCollationType.Uncollated, 3, Duplex.Horizontal, False)>
    <InlineData(Variables.ElreVexDuplexType.BothSidedLongEdge, Variables.ElreVexCollationType.Collated, 1, Duplex.Vertical, True)>
    Public Sub Picker_PrintSettings_ReachThePrintDocument(duplex As Short, collation As Short, copies As Integer, expectedDuplex As Duplex, collate As Boolean)
        Dim f = CType(New ReportClass().PrintObjectCollection(SurveyGrid()), frmPreview)
        Dim settings As PrinterSettings = Nothing
        Dim ps = CType(f.TabPrintControl.TabPages(0).Tag, PrintingSystem)
        ' The settings are read when the document starts printing, after every StartPrint handler;
        ' the print stops there, as there is no printer here.
        AddHandler ps.StartPrint, Sub(s, e) AddHandler e.PrintDocument.BeginPrint, Sub(d, p)
                                                                                     ' The settings are taken from the document at
                                                                                     ' BeginPrint, after the picker has applied them.
                                                                                     settings = e.PrintDocument.PrinterSettings
                                                                                     p.Cancel = True
                                                                                 End Sub
        ' Short-edge duplex maps to Duplex.Horizontal and long-edge to Duplex.Vertical. Collated
        ' turns Collate on.
        f.Duplex = CType(duplex, Variables.ElreVexDuplexType)
        f.Collation = CType(collation, Variables.ElreVexCollationType)
        f.PrintCopies = copies
        UI.Click(f.pb_print)

        Assert.Equal(expectedDuplex, settings.Duplex)
        Assert.Equal(collate, settings.Collate)
        ' PrinterSettings.Copies is a Short, so the expected count is converted to match.
        Assert.Equal(CShort(copies), settings.Copies)
    End Sub

End Class
