' Lists the active reports stored in the elrevex_report table on a preview form, loads the chosen
' report's layout and data, and previews, prints and exports it. It can also preview and print a
' set of grid, tree list, pivot grid and chart controls instead. CreateReportForm or
' PrintObjectCollection creates the single frmPreview, sets the mode held in ReportType and
' attaches the form's handlers once; from then on the form drives the class through those
' handlers. The PrintingSystems array is shared state: OnReportChanged or PrintObjectCollection
' fills it, CreateReportFormPages turns each entry into a preview tab, and OnPrint prints from it
' or from ReportObject depending on the mode. Report design is handed to a ReportEditClass created
' on first use, and its OnSave event is raised again as this class's own.
Imports ObdaBex.Database
Imports ObdaBex.Database.Types
Imports ObdaBex.Workspace
Imports ObdaBex.Workspace.Classes
Imports ObdaBex.Functions
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrinting.Control
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.Parameters
Imports DevExpress.XtraGrid
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraCharts
Imports DevExpress.XtraTab
Imports DevExpress.XtraTabbedMdi
Imports System.Data.OleDb
Imports System.Xml
Imports System.IO
Imports System.Runtime.Serialization

Public Class ReportClass
    ''' <summary>
    ''' Chooses what OnPrint prints: Report prints the single ReportObject, ObjectCollection prints
    ''' every entry of PrintingSystems as its own job.
    ''' </summary>
    Private Enum ReportTypeType As Short
        Report = 0
        ObjectCollection = 1
    End Enum
    ''' <summary>
    ''' Raised with this instance as source whenever the report designer saves, carrying the name
    ''' and creation date the designer reports.
    ''' </summary>
    Public Event OnSave(source As Object, Name As String, CreationDate As Date)
    ''' <summary>
    ''' With this constructor Common must be assigned before CreateReportForm or OnReportChanged
    ''' run, because both call it without a null check.
    ''' </summary>
    Public Sub New()
    End Sub
    ''' <summary>
    ''' Assigning through the Common property also sets DatabaseConnection, which CreateReport and
    ''' the report designer use.
    ''' </summary>
    Public Sub New(Common As DatabaseLayer, Optional TransactionID As Integer = 0, _
                   Optional DocumentID As Integer = 0, Optional EntityID As Integer = 0, _
                   Optional ReportGroup As String = "", Optional WherePart As String = "", _
                   Optional Parameters() As DatabaseLayerParameter = Nothing)
        Me.Common = Common
        Me.TransactionID = TransactionID
        Me.DocumentID = DocumentID
        Me.EntityID = EntityID
        Me.ReportGroup = ReportGroup
        ReportWherePart = WherePart
        ReportDatabaseParameters = Parameters
    End Sub
    Public Property Datasource As Object
    Public Property Datamember As String
    Public Property FolderBrowserEnabled As Boolean = True
    ''' <summary>
    ''' Set by CreateReportForm and PrintObjectCollection, so the mode follows whichever of the two
    ''' was called last.
    ''' </summary>
    Private Property ReportType As ReportTypeType = ReportTypeType.Report
    Private ReportForm As frmPreview = Nothing
    ' The form is created once, so its handlers are attached once however often it is filled.
    Private ReportFormHandlersAdded As Boolean = False
    Private WithEvents ReportEdit As ReportEditClass
    Private DatabaseConnection As DatabaseLayer
    Private FuncClass As New FunctionClass
    ''' <summary>
    ''' One entry per preview tab; OnReportChanged fills it with the loaded report's own printing
    ''' system, PrintObjectCollection with one system per accepted control.
    ''' </summary>
    Private PrintingSystems() As PrintingSystem
    Private _ReportObject As XtraReport = Nothing
    ''' <summary>
    ''' The setter also enables or disables the form's print and option panels, so assigning Nothing
    ''' greys them out while no report is loaded.
    ''' </summary>
    Private Property ReportObject As XtraReport
        Get
            Return _ReportObject
        End Get
        Set(ByVal value As XtraReport)
            _ReportObject = value
            If ReportForm IsNot Nothing Then
                Dim enabled As Boolean = (_ReportObject IsNot Nothing)
                ReportForm.PrintPanel.Enabled = enabled
                ReportForm.OptionPanel.Enabled = enabled
            End If
        End Set
    End Property
    ''' <summary>
    ''' Common and DatabaseConnection always hold the same layer; the setter keeps them in step.
    ''' </summary>
    Public Property Common() As DatabaseLayer
        Get
            Return _Common
        End Get
        Set(ByVal value As DatabaseLayer)
            _Common = value
            DatabaseConnection = _Common
        End Set
    End Property
    Private _Common As DatabaseLayer
    Public Property DocumentID As Integer = 0
    Public Property TransactionID As Integer = 0
    Public Property EntityID As Integer = 0
    Public Property ReportGroup As String = ""
    Public Property ReportWherePart As String = ""
    Public Property ReportDatabaseParameters As DatabaseLayerParameter()
    Private _ReportFilePath As String = ""
    ''' <summary>
    ''' FindReport joins this path and the stored file name with no separator, so the path must end
    ''' with a directory separator: "C:\Reports\" and "a.xml" give "C:\Reports\a.xml", while
    ''' "C:\Reports" gives "C:\Reportsa.xml".
    ''' </summary>
    Public Property ReportFilePath As String
        Get
            Return _ReportFilePath
        End Get
        Set(ByVal value As String)
            _ReportFilePath = value
        End Set
    End Property
    ''' <summary>
    ''' Create the search form
    ''' </summary>
    ''' <returns>The report form to show or to include in an MDI form</returns>
    Public Function CreateReportForm() As ElreVexSearchForm
        ' The form is reused across calls, so its list is refilled instead of a new window being
        ' made.
        If ReportForm Is Nothing Then
            ReportForm = New frmPreview
        End If
        ReportType = ReportTypeType.Report
        Dim sql As String = "SELECT * " & _
                            "FROM elrevex_report "
        Dim where As String = ""
        ' All three parameters are passed whatever filters are chosen; each holds 0 when its ID is
        ' unset.
        Dim Parameters(2) As DatabaseLayerParameter

        Parameters(0) = New DatabaseLayerParameter("@transaction_id", DatabaseLayerDBType.Number)
        Parameters(0).Value = TransactionID

        Parameters(1) = New DatabaseLayerParameter("@document_id", DatabaseLayerDBType.Number)
        Parameters(1).Value = DocumentID

        Parameters(2) = New DatabaseLayerParameter("@entity_id", DatabaseLayerDBType.Number)
        Parameters(2).Value = EntityID

        ' A group name takes precedence: when set, the transaction, document and entity filters
        ' are ignored. Quotes are removed because the name goes straight into the SQL text.
        If ReportGroup <> "" Then
            where = " AND UPPER(group_name)=UPPER('" & ReportGroup.Replace("'", "") & "')"
        Else
            ' Each ID above 0 adds its own condition, so with several IDs a report must be linked
            ' to all of them.
            If TransactionID > 0 Then
                where = where & " AND id IN (SELECT report_id FROM elrevex_report_transaction WHERE transaction_id=@transaction_id)"
            End If

            If DocumentID > 0 Then
                where = where & " AND id IN (SELECT report_id FROM elrevex_report_document WHERE document_id=@document_id)"
            End If

            If EntityID > 0 Then
                where = where & " AND id IN (SELECT report_id FROM elrevex_report_entity WHERE entity_id=@entity_id)"
            End If
        End If
        ' ISNULL turns a null active flag into 0, so reports whose flag is null are left out like
        ' inactive ones.
        where = where & " AND ISNULL(active,0)=1"

        ' Every condition starts with " AND", and Mid from position 5 drops that leading keyword:
        ' " AND ISNULL(active,0)=1" becomes " ISNULL(active,0)=1", giving "WHERE
        ' ISNULL(active,0)=1". Because the active test is always appended, a WHERE clause is
        ' always produced.
        If where <> "" Then where = "WHERE " & Mid(where, 5)

        Dim dt As DataTable = Common.GetDataTable(sql & where, Parameters)
        ' The list gets a display column and an image index column, filled below with the report
        ' name and 0 for every row.
        dt.Columns.Add("list_display_name")
        dt.Columns.Add("image", GetType(Integer))

        For Each dr As DataRow In dt.Rows
            dr("list_display_name") = dr("name")
            dr("image") = 0
        Next

        ReportForm.ReportList.DataSource = dt
        AddReportFormHandlers()
        Return ReportForm
    End Function
    ''' <summary>
    ''' The flag makes this safe to call from both CreateReportForm and PrintObjectCollection
    ''' without doubling each handler.
    ''' </summary>
    Private Sub AddReportFormHandlers()
        If ReportForm IsNot Nothing AndAlso Not ReportFormHandlersAdded Then
            ReportFormHandlersAdded = True
            AddHandler ReportForm.OnExport, AddressOf OnExport
            AddHandler ReportForm.OnPrintClick, AddressOf OnPrint
            AddHandler ReportForm.OnReportChanged, AddressOf OnReportChanged
            AddHandler ReportForm.OnRefreshClick, AddressOf OnRefreshClick
            AddHandler ReportForm.OnMoveFirstClick, AddressOf OnMoveFirstClick
            AddHandler ReportForm.OnMovePreviousClick, AddressOf OnMovePreviousClick
            AddHandler ReportForm.OnMoveNextClick, AddressOf OnMoveNextClick
            AddHandler ReportForm.OnMoveLastClick, AddressOf OnMoveLastClick
            AddHandler ReportForm.OnOrientationClick, AddressOf OnOrientationClick
            AddHandler ReportForm.ElreVexOnNewItemClick, AddressOf OnNewReportClick
            AddHandler ReportForm.ElreVexOnOpenItemClick, AddressOf OnEditReportClick
        End If
    End Sub
    ''' <summary>
    ''' Nothing happens until a report is loaded; object collections, which leave ReportObject unset
    ''' by themselves, cannot be exported here.
    ''' </summary>
    Private Sub OnExport(sender As Object, e As ElreVexEventArgs, format As Enumerators.ElreVexExportFormatType)
        If ReportObject Is Nothing Then Exit Sub
        Dim Filter As String = ""
        Select Case format
            Case Enumerators.ElreVexExportFormatType.Acrobat
                Filter = "Adobe Acrobat|*.pdf"
            Case Enumerators.ElreVexExportFormatType.Excel_XLS
                Filter = "Excel|*.xls"
            Case Enumerators.ElreVexExportFormatType.Excel_XLSX
                Filter = "Excel|*.xlsx"
            Case Enumerators.ElreVexExportFormatType.RTF
                Filter = "Rich Text Format|*.rtf"
            Case Enumerators.ElreVexExportFormatType.CSV
                Filter = "Comma separated values|*.csv"
            Case Enumerators.ElreVexExportFormatType.HTML
                Filter = "HTML|*.htm"
            Case Enumerators.ElreVexExportFormatType.Image
                Filter = "Image|*.jpg"
            Case Enumerators.ElreVexExportFormatType.MHT
                Filter = "MIME HTML|*.mht"
            Case Enumerators.ElreVexExportFormatType.Text
                Filter = "Text|*.txt"
        End Select
        Dim fileDlg As New SaveFileDialog()
        ' The SaveFileDialog's Filters property accepts a
        ' string built according to the following pattern:
        ' "FilterName1|Filter1|FilterName2|Filter2".
        fileDlg.Filter = Filter

        ' A cancelled dialog exports nothing.
        If fileDlg.ShowDialog = DialogResult.OK Then
            ' The report is exported into memory first and then copied whole into the chosen file.
            Dim stream As MemoryStream = New MemoryStream()
            Select Case format
                Case Enumerators.ElreVexExportFormatType.Acrobat
                    ReportObject.ExportToPdf(stream, Nothing)
                Case Enumerators.ElreVexExportFormatType.Excel_XLS
                    ReportObject.ExportToXls(stream, Nothing)
                Case Enumerators.ElreVexExportFormatType.Excel_XLSX
                    ReportObject.ExportToXlsx(stream, Nothing)
                Case Enumerators.ElreVexExportFormatType.RTF
                    ReportObject.ExportToRtf(stream, Nothing)
                Case Enumerators.ElreVexExportFormatType.CSV
                    ReportObject.ExportToCsv(stream, Nothing)
                Case Enumerators.ElreVexExportFormatType.HTML
                    ReportObject.ExportToHtml(stream, Nothing)
                Case Enumerators.ElreVexExportFormatType.Image
                    ReportObject.ExportToImage(stream, Nothing)
                Case Enumerators.ElreVexExportFormatType.MHT
                    ReportObject.ExportToMht(stream, Nothing)
                Case Enumerators.ElreVexExportFormatType.Text
                    ReportObject.ExportToText(stream, Nothing)
            End Select
            If stream IsNot Nothing Then
                stream.Position = 0
                Dim fileBytes() As Byte = New Byte((stream.Length) - 1) {}
                stream.Read(fileBytes, 0, CInt(stream.Length))
                ' File.Create replaces any existing file of that name.
                Dim fs As FileStream = File.Create(fileDlg.FileName, fileBytes.Length)
                fs.Write(fileBytes, 0, fileBytes.Length)
                fs.Close()
            End If
        End If
    End Sub
    Private Sub OnPrint(sender As Object, e As ElreVexEventArgs)
        Select Case ReportType
            ' Printer and orientation are copied from the form onto the report just before
            ' printing, so the latest choices apply.
            Case ReportTypeType.Report
                If ReportObject IsNot Nothing Then
                    ReportObject.PrinterName = ReportForm.SelectedPrinter
                    ReportObject.Landscape = IIf(ReportForm.Orientation = Variables.ElreVexOrientationType.Landscape, True, False)
                    Select Case ReportForm.Collation
                        Case Variables.ElreVexCollationType.Collated
                        Case Variables.ElreVexCollationType.Uncollated
                    End Select
                    ' StartPrint is where duplex, collation and copies are applied to the print
                    ' document.
                    AddHandler ReportObject.PrintingSystem.StartPrint, AddressOf PrintingSystem_StartPrint
                    Dim pt As New ReportPrintTool(ReportObject, False)
                    pt.Print(ReportForm.SelectedPrinter)
                End If
            ' Each collected control prints as a separate job on the same selected printer.
            Case ReportTypeType.ObjectCollection
                If PrintingSystems IsNot Nothing Then
                    Select Case ReportForm.Collation
                        Case Variables.ElreVexCollationType.Collated
                        Case Variables.ElreVexCollationType.Uncollated
                    End Select
                    For Each ps As PrintingSystem In PrintingSystems
                        AddHandler ps.StartPrint, AddressOf PrintingSystem_StartPrint
                        Dim pt As New PrintTool(ps)
                        pt.Print(ReportForm.SelectedPrinter)
                    Next
                End If
        End Select
    End Sub
    ''' <summary>
    ''' Duplex, collation and copies are read when printing starts, so a change on the form after
    ''' previewing still applies. A duplex value not listed keeps the printer default. Vertical is
    ''' the flip on the long edge, Horizontal the one on the short edge.
    ''' </summary>
    Private Sub PrintingSystem_StartPrint(sender As Object, e As PrintDocumentEventArgs)
        Select Case ReportForm.Duplex
            Case Variables.ElreVexDuplexType.OneSided
                e.PrintDocument.PrinterSettings.Duplex = System.Drawing.Printing.Duplex.Simplex
            Case Variables.ElreVexDuplexType.BothSidedLongEdge
                e.PrintDocument.PrinterSettings.Duplex = System.Drawing.Printing.Duplex.Vertical
            Case Variables.ElreVexDuplexType.BothSidedShortEdge
                e.PrintDocument.PrinterSettings.Duplex = System.Drawing.Printing.Duplex.Horizontal
        End Select
        e.PrintDocument.PrinterSettings.Collate = (ReportForm.Collation = Variables.ElreVexCollationType.Collated)
        ' CShort throws an OverflowException if PrintCopies is above 32767.
        e.PrintDocument.PrinterSettings.Copies = CShort(ReportForm.PrintCopies)
    End Sub
    ''' <summary>
    ''' Called when the user picks a report in the list; a missing file is reported back through
    ''' ErrorText rather than thrown.
    ''' </summary>
    Private Sub OnReportChanged(sender As Object, e As ElreVexEventArgs, reportID As Integer, _
                                 Optional ByRef ErrorText As String = "")
        ' IDs of 0 or below mean no selection and leave the current preview as it is.
        If reportID <= 0 Then Exit Sub
        ' The preview tab stays hidden until a report file has actually been found.
        ReportForm.TabPrintControl.Visible = False
        Dim sql As String = "SELECT * FROM elrevex_report WHERE id=" & reportID.ToString
        Dim rDr As DataRow = Common.GetDataRow(sql)
        If rDr Is Nothing Then Exit Sub
        ' An empty report is assigned first so the print and option panels are enabled;
        ' CreateReport later replaces it, and the not-found path resets it to Nothing.
        ReportObject = New XtraReport
        Dim Report As String = DBNullStr(rDr("file_name"))
        ' FindReport returns an empty string both for an empty file_name and for a file that is
        ' not in ReportFilePath.
        Dim ReportName As String = FindReport(Report)
        If ReportName = "" Then
            ReportForm.TabPrintControl.Visible = False
            ReportObject = Nothing
            ErrorText = "File not found - " & ReportName
            Exit Sub
        End If

        If File.Exists(ReportName) Then
            ReportForm.TabPrintControl.Visible = True
            CreateReport(ReportName)
            ' The loaded report becomes the only entry of PrintingSystems, so exactly one preview
            ' tab is built for it.
            ReDim PrintingSystems(0)
            PrintingSystems(0) = ReportObject.PrintingSystem
            CreateReportFormPages()
            ReportObject.Landscape = IIf(ReportForm.Orientation = Variables.ElreVexOrientationType.Landscape, True, False)
        Else
            ReportForm.TabPrintControl.Visible = False
            ErrorText = "File not found - " & ReportName
        End If
    End Sub

    ''' <summary>
    ''' Only ReportFilePath is searched; the stored name is not tried on its own, unlike OpenReport.
    ''' </summary>
    Private Function FindReport(Report As String) As String
        If Report = "" Then Return String.Empty

        'cerca report
        If File.Exists(ReportFilePath & Report) Then Return ReportFilePath & Report
        Return String.Empty
    End Function
    ''' <summary>
    ''' Reads the report file the designer writes: the XML file, named by GetXMLNameFromFileName,
    ''' that holds the layout and the data definitions (see FunctionClass.ReadReportFile).
    ''' FileMode.Open throws if that file is missing. The definitions are read even when a
    ''' Datasource set on this class replaces the data they would load.
    ''' </summary>
    Private Sub CreateReport(ReportName As String)
        Dim xmlName As String = FuncClass.GetXMLNameFromFileName(ReportName)

        Dim rc As ReportDataDefinitionCollection = Nothing
        ' ReadReportFile returns the layout and, through the ByRef argument, the data definitions.
        ReportObject = FuncClass.ReadReportFile(xmlName, rc)
        ' An externally set Datasource takes precedence over the data the definitions would load,
        ' using ReportWherePart and ReportDatabaseParameters.
        If Datasource Is Nothing Then
            ReportObject.DataSource = FuncClass.GetDataSetFromDataDefiniton(DatabaseConnection, rc, ReportWherePart, ReportDatabaseParameters)
        Else
            ReportObject.DataSource = Datasource
        End If

        ' In VB a string compared with Nothing is compared with "", so an empty Datamember also
        ' leaves the report's own data member unchanged.
        If Datamember <> Nothing Then
            ReportObject.DataMember = Datamember
        End If
        ' Builds the pages the preview tab shows.
        ReportObject.CreateDocument()
    End Sub
    Private Sub OnOrientationClick(sender As Object, e As ElreVexEventArgs)
        If ReportObject Is Nothing Then Exit Sub
        ReportObject.Landscape = IIf(ReportForm.Orientation = Variables.ElreVexOrientationType.Landscape, True, False)
        ' Rebuilds the pages so the new orientation shows in the preview.
        ReportObject.CreateDocument(True)
    End Sub
    ''' <summary>
    ''' Rebuilding the document reruns the report over its current data source.
    ''' </summary>
    Private Sub OnRefreshClick(sender As Object, e As ElreVexEventArgs)
        If ReportObject Is Nothing Then Exit Sub
        ReportObject.CreateDocument(True)
    End Sub
    Private Sub OnMoveFirstClick(sender As Object, e As ElreVexEventArgs)
        If ReportObject Is Nothing Then Exit Sub
    End Sub
    Private Sub OnMovePreviousClick(sender As Object, e As ElreVexEventArgs)
        If ReportObject Is Nothing Then Exit Sub
    End Sub
    Private Sub OnMoveNextClick(sender As Object, e As ElreVexEventArgs)
        If ReportObject Is Nothing Then Exit Sub
    End Sub
    Private Sub OnMoveLastClick(sender As Object, e As ElreVexEventArgs)
        If ReportObject Is Nothing Then Exit Sub
    End Sub
    ''' <summary>
    ''' Does the same as NewReport; the editor is created on first use.
    ''' </summary>
    Private Sub OnNewReportClick(sender As Object, e As ElreVexEventArgs, ByRef EditForm As ElreVexEditForm)
        InitializeReportEditor()
        ReportEdit.CreateNewReport()
    End Sub
    ''' <summary>
    ''' Opens the report file of the report with this ID in the designer.
    ''' </summary>
    Private Sub OnEditReportClick(sender As Object, e As ElreVexEventArgs, ReportID As Integer)
        ' Unlike OnReportChanged, this query passes the ID as a parameter. The stored file name is
        ' resolved by OpenReport.
        If ReportID <= 0 Then Exit Sub
        Dim rDr As DataRow = Common.GetDataRow("SELECT file_name FROM elrevex_report WHERE id=@id", New DatabaseLayerParameter("@id", DatabaseLayerDBType.Number, ReportID))
        If rDr IsNot Nothing Then OpenReport(DBNullStr(rDr("file_name")))
    End Sub
    Public Sub NewReport()
        InitializeReportEditor()
        ReportEdit.CreateNewReport()
    End Sub
    ''' <summary>
    ''' Blank names are ignored. A name that does not exist as given is looked up in ReportFilePath;
    ''' if neither exists, nothing is opened and no error is raised.
    ''' </summary>
    Public Sub OpenReport(FileName As String)
        If Trim(FileName) = "" Then Exit Sub
        If Not File.Exists(FileName) Then
            ' Path.Combine inserts the separator itself, so here ReportFilePath may end with or
            ' without one.
            FileName = Path.Combine(ReportFilePath, FileName)
        End If
        If File.Exists(FileName) Then
            InitializeReportEditor()
            ReportEdit.OpenReport(FileName)
        End If
    End Sub
    ''' <summary>
    ''' Asks for an existing XML report and then a target name, both under ReportFilePath, copies
    ''' the first onto the second and opens the copy in the designer. Cancelling either dialog
    ''' copies nothing.
    ''' </summary>
    Public Sub CopyAndOpen()
        Dim FileName As String = ""
        Dim NewFileName As String = ""
        Dim Title As String = ""
        Dim filebrowse As New ElreVexFileBrowse()
        filebrowse.ElreVexRootFolder = ReportFilePath
        filebrowse.ElreVexFilter = "*.xml"
        filebrowse.ElreVexFileSaveExtension = "xml"
        filebrowse.ElreVexDialogType = Enumerators.ElreVexFileBrowserDialogTypeEnum.FileOpen
        If filebrowse.ShowDialog = Windows.Forms.DialogResult.OK Then
            FileName = filebrowse.ElreVexSelectedFile
            filebrowse = New ElreVexFileBrowse()
            filebrowse.ElreVexRootFolder = ReportFilePath
            filebrowse.ElreVexFilter = "*.xml"
            filebrowse.ElreVexFileSaveExtension = "xml"
            filebrowse.ElreVexDialogType = Enumerators.ElreVexFileBrowserDialogTypeEnum.FileSave
            If filebrowse.ShowDialog = Windows.Forms.DialogResult.OK Then
                NewFileName = filebrowse.ElreVexSelectedFile
                ' The third argument overwrites an existing target file.
                File.Copy(FileName, NewFileName, True)
                OpenReport(NewFileName)
            End If
        End If
    End Sub

    ''' <summary>
    ''' The editor is created only once, so Datasource, Datamember, ReportFilePath and
    ''' FolderBrowserEnabled are read only on that first call; changing them later does not reach
    ''' the existing editor.
    ''' </summary>
    Private Sub InitializeReportEditor()
        If ReportEdit Is Nothing Then
            ' With no Datasource the designer works against the database; otherwise it works
            ' against the supplied data source and member.
            If Datasource Is Nothing Then
                ReportEdit = New ReportEditClass(DatabaseConnection, ReportFilePath, FolderBrowserEnabled)
            Else
                ReportEdit = New ReportEditClass(Datasource, Datamember, ReportFilePath, FolderBrowserEnabled)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Returns Nothing only when Nothing itself is passed; calling with no arguments gives an empty
    ''' array, leaving no tabs and the print panels disabled.
    ''' </summary>
    Public Function PrintObjectCollection(ParamArray PrintControl() As Object) As ElreVexSearchForm
        If PrintControl Is Nothing Then Return Nothing
        If ReportForm Is Nothing Then
            ReportForm = New frmPreview
        End If
        ' Switching the mode makes OnPrint print every collected printing system instead of
        ' ReportObject.
        ReportType = ReportTypeType.ObjectCollection
        AddReportFormHandlers()
        ' Cleared so that systems from an earlier call or report are not kept.
        PrintingSystems = Nothing
        Dim PrintingSystem As PrintingSystem = Nothing
        Dim link As PrintableComponentLink = Nothing
        Dim pos As Integer = 0

        For Each PC As Object In PrintControl
            PrintingSystem = Nothing
            ' Grids, tree lists and pivot grids each get their own printing system with an A4
            ' landscape link. Any other object is skipped without notice.
            If TypeOf PC Is GridControl OrElse _
                TypeOf PC Is TreeList OrElse _
                TypeOf PC Is TreeList OrElse _
                TypeOf PC Is DevExpress.XtraPivotGrid.PivotGridControl Then
                PrintingSystem = New PrintingSystem()
                link = New PrintableComponentLink(PrintingSystem)
                PrintingSystem.Links.AddRange(New Object() {link})
                link.Component = PC
                link.PaperKind = System.Drawing.Printing.PaperKind.A4
                link.Landscape = True
                link.CreateDocument()
            ElseIf TypeOf PC Is ChartControl Then
                PrintingSystem = New PrintingSystem()
                link = New PrintableComponentLink(PrintingSystem)
                PrintingSystem.Links.AddRange(New Object() {link})
                link.Component = PC
                link.PaperKind = System.Drawing.Printing.PaperKind.A4
                link.Landscape = True
                link.CreateDocument()
                'sets AutoFitToPagesWidth option
                link.PrintingSystem.Document.AutoFitToPagesWidth = 1
            End If
            ' The array grows by one slot per accepted control: a grid, a text box and a chart
            ' give two entries, shown as tabs "Report 1" and "Report 2".
            If PrintingSystem IsNot Nothing Then
                ReDim Preserve PrintingSystems(0 To pos)
                PrintingSystems(pos) = PrintingSystem
                pos = pos + 1
            End If
        Next
        CreateReportFormPages()
        ' The report list does not apply to control collections, so it is hidden and the print
        ' panel moves up into its place.
        With ReportForm
            .ReportListGroup.Visible = False
            .PrintPanel.Top = .ReportListGroup.Top
        End With
        Return ReportForm
    End Function

    ''' <summary>
    ''' Rebuilds every preview tab from PrintingSystems; with the array unset, the tabs are cleared
    ''' and the print and option panels disabled.
    ''' </summary>
    Private Sub CreateReportFormPages()
        ReportForm.TabPrintControl.TabPages.Clear()
        ReportForm.PrintPanel.Enabled = (PrintingSystems IsNot Nothing)
        ReportForm.OptionPanel.Enabled = (PrintingSystems IsNot Nothing)
        If PrintingSystems IsNot Nothing Then
            Dim page As XtraTabPage
            Dim printControl As PrintControl
            Dim count As Integer = 0
            For Each ps As PrintingSystem In PrintingSystems
                page = New XtraTabPage()
                printControl = New PrintControl()
                printControl.Dock = System.Windows.Forms.DockStyle.Fill
                count = count + 1
                ' Tabs are numbered from 1 in array order.
                page.Text = "Report " & count.ToString
                printControl.PrintingSystem = ps
                page.Controls.Add(printControl)
                ' The tag keeps the printing system reachable from the tab page itself.
                page.Tag = ps
                ReportForm.TabPrintControl.TabPages.Add(page)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Passes the designer's save on to this class's listeners with this instance as the source.
    ''' </summary>
    Private Sub ReportEdit_OnSave(source As Object, Name As String, CreationDate As Date) Handles ReportEdit.OnSave
        RaiseEvent OnSave(Me, Name, CreationDate)
    End Sub
End Class
