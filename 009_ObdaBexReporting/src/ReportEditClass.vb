Imports System.ComponentModel.Design
Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Windows.Forms
Imports System.Xml
Imports System.Xml.Serialization
Imports ObdaBex.Database
Imports ObdaBex.Functions.Functions
Imports ObdaBex.Workspace
Imports ObdaBex.Workspace.Classes
Imports ObdaBex.Workspace.Enumerators
Imports ObdaBex.Workspace.Functions
Imports DevExpress.XtraBars.Docking
Imports DevExpress.XtraBars.Docking2010.Views
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraReports.UserDesigner
Imports DevExpress.XtraReports.UserDesigner.Native

''' <summary>
''' Wraps a DevExpress report designer form so that reports can be created, opened from XML files
''' under a root folder and saved back to them. Each report is bound either to a data source and
''' member supplied by the caller, or to data sets built by running stored SQL definitions through a
''' database connection. CreateMDIController must run before anything else: it takes the form's MDI
''' controller, hooks the panel-loaded and document-activated events, and shows or removes the data
''' definition panel depending on whether a data source was supplied. Each loaded design panel gets
''' a SaveCommandHandler that takes over the new, open and save commands. The handler shares
''' ReportDataCollection, which pairs each open XtraReport with its definitions. Saved files hold
''' the layout and the serialized definitions as Base64 strings in an XML-serialized Report record,
''' and each write is reported back through OnSave.
''' </summary>
Public Class ReportEditClass
    ''' <summary>
    ''' Raised through OnSaveCallbackFunction after the save handler writes a file, carrying the
    ''' file path and that file's creation time.
    ''' </summary>
    Public Event OnSave(ByVal source As Object, ByVal Name As String, ByVal CreationDate As Date)
    Friend ReportFilePath As String
    Friend DatabaseConnection As DatabaseLayer
    ''' <summary>
    ''' When not Nothing, every report is bound to this object and Datamember instead of to data
    ''' sets built from SQL definitions, and the data definition panel is removed from the editor.
    ''' </summary>
    Friend DataSource As Object
    Friend FolderBrowserEnabled As Boolean
    Friend Datamember As String


    ''' <summary>
    ''' WithEvents lets the Handles clauses below receive the editor form's save and data-definition
    ''' events.
    ''' </summary>
    WithEvents FEditor As New frmReportEditor
    Private mdiController As XRDesignMdiController
    ''' <summary>
    ''' Holds ReportDataClass entries that pair an open report with its data definitions; the same
    ''' instance is handed to every SaveCommandHandler, so definitions added while opening or
    ''' editing are the ones written on save.
    ''' </summary>
    Private ReportDataCollection As New Microsoft.VisualBasic.Collection
    Private FuncClass As New FunctionClass


#Region "New and dispose Sub"
    ''' <summary>
    ''' Constructor for reports bound to a ready data source; DatabaseConnection is left as Nothing.
    ''' </summary>
    Friend Sub New(ByVal DataSource As Object, ByVal Datamember As String, ByVal ReportFilePath As String, ByVal FolderBrowserEnabled As Boolean)
        Me.DataSource = DataSource
        Me.ReportFilePath = ReportFilePath
        Me.FolderBrowserEnabled = FolderBrowserEnabled
        Me.Datamember = Datamember
    End Sub
    ''' <summary>
    ''' Constructor for reports whose data comes from SQL definitions run through the given
    ''' connection; DataSource stays Nothing, which selects that path in the open and save logic.
    ''' </summary>
    Friend Sub New(ByVal DatabaseConnection As DatabaseLayer, ByVal ReportFilePath As String, ByVal FolderBrowserEnabled As Boolean)
        Me.DatabaseConnection = DatabaseConnection
        Me.ReportFilePath = ReportFilePath
        Me.FolderBrowserEnabled = FolderBrowserEnabled
    End Sub
#End Region


#Region "Create report"
    Private Sub CreateMDIController()
        ' Setup runs only once; later calls reuse the controller, so the event handlers are not
        ' attached twice.
        If mdiController Is Nothing Then
            mdiController = FEditor.MDIController
            ' Every design panel the controller loads gets its own SaveCommandHandler from this
            ' handler.
            AddHandler mdiController.DesignPanelLoaded, AddressOf mdiController_DesignPanelLoaded
            AddHandler FEditor.MDIManager.AnyDocumentActivated, AddressOf MDIManager_AnyDocumentActivated


            ' With a supplied data source the data definition panel has no use, so it is hidden,
            ' disabled and removed from the dock manager, and the report explorer is shown in its
            ' place.
            If DataSource IsNot Nothing Then
                FEditor.DataDockPanel1.Visibility = DockVisibility.Hidden
                FEditor.DataDockPanel1.Enabled = False
                FEditor.DataDefinitionPanel.Visible = False
                FEditor.XrDesignDockManager1.RemovePanel(FEditor.DataDockPanel1)
                FEditor.ReportExplorerDockPanel1.Show()
            Else
                FEditor.DataDockPanel1.Visibility = DockVisibility.Visible
                FEditor.DataDockPanel1.Enabled = True
                FEditor.DataDefinitionPanel.Visible = True
                FEditor.DataDockPanel1.Show()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Creates a blank report, rebinds it to the supplied data source if there is one, then shows
    ''' the editor modally; CreateMDIController must come first because the next call uses the
    ''' controller.
    ''' </summary>
    Friend Sub CreateNewReport()
        CreateMDIController()
        mdiController.CreateNewReport()
        ' Replaces the blank report in the active panel with one bound to DataSource; does nothing
        ' when DataSource is Nothing.
        SetDataSetFromDatasource()

        FEditor.ShowDialog()
    End Sub
#End Region

#Region "Open report"
    ''' <summary>
    ''' Loads a saved report file into the designer and shows the editor modally. A blank ReportName
    ''' opens the file browser instead. Any exception is shown through Functions.Message, and the
    ''' editor is then not shown.
    ''' </summary>
    Friend Sub OpenReport(Optional ByVal ReportName As String = "")
        Try

            CreateMDIController()

            Dim showFileBrowse As Boolean = True

            ' Trim makes a name of only spaces count as blank, so the browser still opens.
            If Trim(ReportName) <> "" Then
                showFileBrowse = False
            End If


            If showFileBrowse Then
                Dim elrevexBrowse As New ElreVexFileBrowse
                elrevexBrowse.ElreVexRootFolder = Me.ReportFilePath
                elrevexBrowse.ElreVexFilter = "*.xml"
                elrevexBrowse.ElreVexFileSaveExtension = "xml"
                elrevexBrowse.ElreVexDialogType = ElreVexFileBrowserDialogTypeEnum.FileOpen
                ' Cancelling returns before any file is read and without showing the editor.
                If elrevexBrowse.ShowDialog <> DialogResult.OK Then
                    Exit Sub
                End If
                ReportName = elrevexBrowse.ElreVexSelectedFile
            End If

            ' The chosen name is passed through FuncClass.GetXMLNameFromFileName; the result is
            ' the path that is read and later stored as the panel's file name.
            Dim FileXMLName As String = Me.FuncClass.GetXMLNameFromFileName(ReportName)

            Dim objSerializer As New XmlSerializer(GetType(Report))
            Dim record As Report = Nothing
            ' The whole file is read into memory, and the XML record is then deserialized from a
            ' memory stream over that buffer.
            Dim reader As BinaryReader = New BinaryReader(File.OpenRead(FileXMLName))
            Dim buffer As Byte() = reader.ReadBytes(reader.BaseStream.Length)

            Dim memStream As New MemoryStream(buffer, 0, buffer.Length)
            memStream.Position = 0
            record = CType(objSerializer.Deserialize(memStream), Report)

            ' A record with no layout cannot be shown, so the method returns quietly without
            ' opening the editor.
            If record.Report_layout Is Nothing Then
                Exit Sub
            End If

            ' Report_layout holds the designer layout as Base64 text, as written by SaveLayout in
            ' the save handler.
            Dim cvt() As Byte = Convert.FromBase64String(record.Report_layout)

            Dim report As New XtraReport
            Using receiveStream As New MemoryStream(cvt)
                receiveStream.Position = 0

                report.LoadLayout(receiveStream)
            End Using

            ' Without a caller data source, the report's data comes from its stored SQL
            ' definitions; with one, the stored definitions are never decoded.
            If Me.DataSource Is Nothing Then

                If record.Report_data_definition IsNot Nothing Then
                    Dim cvtDefinition() As Byte = Convert.FromBase64String(record.Report_data_definition)

                    Dim DatadefinitionCollection As ReportDataDefinitionCollection
                    ' The definitions are stored as a Base64 BinaryFormatter payload; the binder
                    ' set here decides how the types named in the payload are resolved while
                    ' deserializing.
                    Dim bf As New BinaryFormatter() With {.Binder = New ReportDataDefinitionBinder()}

                    Using receiveDefinitionStream As New MemoryStream(cvtDefinition)
                        receiveDefinitionStream.Position = 0

                        DatadefinitionCollection = CType(bf.Deserialize(receiveDefinitionStream), ReportDataDefinitionCollection)
                    End Using

                    ' The definitions belong to the report opened here: no design panel may be active yet,
                    ' and an active one is given this report below.
                    If Me.FuncClass.GetCurrentReportDataDefinitionCollection(Me.ReportDataCollection, report, True) Is Nothing Then
                        Me.ReportDataCollection.Add(New ReportDataClass(report, DatadefinitionCollection))
                        ' Runs each definition's SQL now and binds the resulting data set, so the
                        ' designer has data for the report.
                        report.DataSource = Me.GetDataSetFromDataDefiniton(DatadefinitionCollection)
                    End If
                End If

            Else
                report.DataSource = Me.DataSource
                report.DataMember = Me.Datamember
            End If

            ' If a panel is active, the report is loaded into that panel; otherwise the controller
            ' opens a new document for it and that becomes the active panel.
            If Not Me.mdiController.ActiveDesignPanel Is Nothing Then
                Me.mdiController.ActiveDesignPanel.OpenReport(report)

                Me.mdiController.ActiveDesignPanel.FileName = FileXMLName
                ' OnComponentChanged is raised before ReportState is set, so the panel ends up
                ' marked Saved and a plain Save skips it until the user edits it.
                TryCast(Me.mdiController.ActiveDesignPanel.GetService(GetType(IComponentChangeService)), IComponentChangeService).OnComponentChanged(Me.mdiController.ActiveDesignPanel.Report, Nothing, Nothing, Nothing)
                Me.mdiController.ActiveDesignPanel.ReportState = ReportState.Saved
                Me.mdiController.ActiveDesignPanel.Activate()
            Else
                Me.mdiController.OpenReport(report)


                Me.mdiController.ActiveDesignPanel.FileName = FileXMLName
                ' Naming the report after the file without its extension sets the document title
                ' and the default name that Save As offers, and lets the handler's Open match it
                ' by DisplayName.
                Me.mdiController.ActiveDesignPanel.Report.Site.Name = Path.GetFileNameWithoutExtension(FileXMLName)
                Me.mdiController.ActiveDesignPanel.Report.DisplayName = Path.GetFileNameWithoutExtension(FileXMLName)
                TryCast(Me.mdiController.ActiveDesignPanel.GetService(GetType(IComponentChangeService)), IComponentChangeService).OnComponentChanged(Me.mdiController.ActiveDesignPanel.Report, Nothing, Nothing, Nothing)
                Me.mdiController.ActiveDesignPanel.ReportState = ReportState.Saved
                Me.mdiController.ActiveDesignPanel.Activate()
            End If

            ' Refreshes the SQL query count for the report that is now active.
            Me.ShowInfo()


            memStream.Close()
            reader.Close()

            Me.FEditor.ShowDialog()

        Catch ex As Exception
            Functions.Message(ex, "")
        End Try
    End Sub
#End Region

#Region "Function for open report"
    ''' <summary>
    ''' Keeps the query count label in step with whichever document tab the user switches to.
    ''' </summary>
    Private Sub MDIManager_AnyDocumentActivated(sender As Object, e As DocumentEventArgs)
        ShowInfo()
    End Sub
    ''' <summary>
    ''' Shows how many SQL definitions belong to the report in the active panel; the label stays
    ''' empty when no panel is active.
    ''' </summary>
    Private Sub ShowInfo()
        Me.FEditor.DataDefinitionInfo.Text = ""
        If Not Me.mdiController.ActiveDesignPanel Is Nothing Then
            Dim CurrentCollection As ReportDataDefinitionCollection = Me.FuncClass.GetCurrentReportDataDefinitionCollection(Me.ReportDataCollection, Me.mdiController.ActiveDesignPanel.Report, False)
            Me.FEditor.DataDefinitionInfo.Text = " SQL Queries: " & CurrentCollection.Count
        End If
    End Sub
    ''' <summary>
    ''' Called by the handler after it opens a report, so the query count label is refreshed.
    ''' </summary>
    Private Sub InfoCallbackFunction(ByVal sender As Object, ByVal e As ElreVexEventArgs)
        ShowInfo()
    End Sub

    ''' <summary>
    ''' Turns the handler's save callback into OnSave: e.Data carries the saved path and e.Param1
    ''' its creation time, as built in Save and saveAll.
    ''' </summary>
    Private Sub OnSaveCallbackFunction(ByVal sender As Object, ByVal e As ElreVexEventArgs)
        RaiseEvent OnSave(Me, e.Data, e.Param1)
    End Sub
#End Region

    ''' <summary>
    ''' Each panel gets a handler bound to that panel and to this instance's shared state, so its
    ''' new, open and save commands go to SaveCommandHandler instead of the designer's default
    ''' handling.
    ''' </summary>
    Private Sub mdiController_DesignPanelLoaded(ByVal sender As Object, ByVal e As DesignerLoadedEventArgs)
        Dim designPanel As XRDesignPanel = CType(sender, XRDesignPanel)
        Me.mdiController.AddCommandHandler(New SaveCommandHandler(Me.mdiController, designPanel, Me.DatabaseConnection, Me.ReportFilePath, Me.ReportDataCollection, Me.DataSource, Me.Datamember, New ElreVexCallbackFunction(AddressOf InfoCallbackFunction), New ElreVexCallbackFunction(AddressOf OnSaveCallbackFunction)))
    End Sub
    Private Sub RefreshReportList(ByVal sender As Object, ByVal e As DesignerLoadedEventArgs)
        Dim designPanel As XRDesignPanel = CType(sender, XRDesignPanel)
        Me.mdiController.AddCommandHandler(New SaveCommandHandler(Me.mdiController, designPanel, Me.DatabaseConnection, Me.ReportFilePath, Me.ReportDataCollection, Me.DataSource, Me.Datamember, New ElreVexCallbackFunction(AddressOf InfoCallbackFunction), New ElreVexCallbackFunction(AddressOf OnSaveCallbackFunction)))
    End Sub


    ''' <summary>
    ''' Swaps the file's extension for .xml, or adds .xml when there is none; for example
    ''' C:\R\Sales.rpt gives C:\R\Sales.xml, and C:\R\Sales also gives C:\R\Sales.xml. Empty input
    ''' returns an empty string.
    ''' </summary>
    Friend Function GetXMLNameFromFileName(ByVal FileName As String) As String
        If FileName = "" Then
            Return String.Empty
        End If
        Dim doc As New XmlDocument
        Dim FInfo As New IO.FileInfo(FileName)

        Dim RetName As String = ""
        If FInfo.Extension <> "" Then
            ' Mid is 1-based, so taking Len(FullName) - Len(Extension) characters drops the
            ' extension together with its dot.
            RetName = Mid(FInfo.FullName, 1, Len(FInfo.FullName) - Len(FInfo.Extension))
        Else
            RetName = FInfo.FullName
        End If

        RetName &= ".xml"

        Return RetName
    End Function

    Private Sub FEditor_ElreVexOnAfterSaveData(sender As Object, e As ElreVexEventArgs) Handles FEditor.ElreVexOnAfterSaveData
        Dim CountOnSave As Integer = 0

        CountOnSave = CountOnSave + 1
    End Sub


    ''' <summary>
    ''' Opens the data definition dialog on a clone of the active report's definitions, so
    ''' cancelling leaves the stored ones untouched. On OK the edited collection replaces the
    ''' report's entry or creates one, the data set is rebuilt, and the report is marked Changed.
    ''' </summary>
    Private Sub FEditor_OnDataDefinitionSettings(ByVal sender As Object, ByVal e As ElreVexEventArgs) Handles FEditor.OnDataDefinitionSettings
        If Not Me.mdiController.ActiveDesignPanel Is Nothing Then
            Dim DataCollection As ReportDataDefinitionCollection = Me.FuncClass.GetCurrentReportDataDefinitionCollection(Me.ReportDataCollection, Me.mdiController.ActiveDesignPanel.Report, False)
            Dim frmDataDefinition As New frmDataDefinition
            frmDataDefinition.DatabaseConnection = Me.DatabaseConnection
            frmDataDefinition.DataDefinitionCollection = DataCollection.Clone()

            If frmDataDefinition.ShowDialog(Me.FEditor) = DialogResult.OK Then
                Dim trovato As Boolean = False
                Dim CurrentReportDataClass As ReportDataClass = Nothing
                ' Reports are matched with Equals against the active report, and the loop stops at
                ' the first match.
                For Each ReportData As ReportDataClass In Me.ReportDataCollection
                    If ReportData.Report.Equals(Me.mdiController.ActiveDesignPanel.Report) Then
                        CurrentReportDataClass = ReportData
                        trovato = True
                        Exit For
                    End If
                Next

                If Not trovato Then
                    CurrentReportDataClass = New ReportDataClass(Me.mdiController.ActiveDesignPanel.Report, frmDataDefinition.DataDefinitionCollection)
                    Me.ReportDataCollection.Add(CurrentReportDataClass)
                Else
                    CurrentReportDataClass.DataDefinitionCollection = frmDataDefinition.DataDefinitionCollection
                End If

                Me.mdiController.ActiveDesignPanel.Report.DataSource = Me.GetDataSetFromDataDefiniton(CurrentReportDataClass.DataDefinitionCollection)
                ' Editing the data does not touch the layout, so the state is set by hand; this
                ' lets a plain Save write the file.
                Me.mdiController.ActiveDesignPanel.ReportState = ReportState.Changed

                ShowInfo()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Runs each definition's trimmed SQL through DatabaseConnection and adds the resulting table
    ''' under the definition's Name, skipping definitions with blank SQL. An empty collection gives
    ''' an empty data set. Nothing is returned for a Nothing collection, or when any query or table
    ''' add throws, for example when two definitions share a Name and the DataSet rejects the
    ''' duplicate table name.
    ''' </summary>
    Friend Function GetDataSetFromDataDefiniton(ByVal col As ReportDataDefinitionCollection) As DataSet
        Try
            If col Is Nothing Then Return Nothing
            Dim ds As New DataSet("dataset")
            Dim CurrentDataTable As DataTable = Nothing
            Dim SQLQuery As String = ""

            For Each Definition As ReportDataDefinitionItem In col
                SQLQuery = Trim(Definition.SQLQuery)
                If SQLQuery <> "" Then
                    CurrentDataTable = Me.DatabaseConnection.GetDataTable(SQLQuery)
                    CurrentDataTable.TableName = Definition.Name
                    ds.Tables.Add(CurrentDataTable)
                End If
            Next

            Return ds

        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Replaces the active panel's report with a new one named Report1 that is bound to DataSource
    ''' and Datamember; any error is swallowed and the blank report stays.
    ''' </summary>
    Friend Sub SetDataSetFromDatasource()
        Try
            If Me.DataSource IsNot Nothing Then
                Dim report As New XtraReport
                report.Name = "Report1"
                report.DataSource = DataSource
                report.DataMember = Me.Datamember

                Me.mdiController.ActiveDesignPanel.OpenReport(report)
            End If
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Registered once for each design panel; it takes over the new, open and save commands and
    ''' stores reports in the same XML record format that OpenReport reads.
    ''' </summary>
    Public Class SaveCommandHandler
        Implements ICommandHandler

        Private mdiController As XRDesignMdiController
        ''' <summary>
        ''' The panel this handler was created for; Open can point it at the panel of a newly opened
        ''' document.
        ''' </summary>
        Private panel As XRDesignPanel
        Private DatabaseConnection As DatabaseLayer
        Private ReportFilePath As String
        Private FuncClass As New FunctionClass
        Private ReportDataCollection As Microsoft.VisualBasic.Collection
        Private Datasource As Object
        Private Datamember As String


        Private InfoCallback As ElreVexCallbackFunction
        Private SaveCallback As ElreVexCallbackFunction


        ''' <summary>
        ''' ReportDataCollection is a reference to the owner's collection, so entries added here or
        ''' in ReportEditClass are seen by both.
        ''' </summary>
        Public Sub New(ByVal mdiController As XRDesignMdiController, ByVal panel As XRDesignPanel, ByVal DatabaseConnection As DatabaseLayer, ByVal ReportFilePath As String, ByRef ReportDataCollection As Microsoft.VisualBasic.Collection, ByVal Datasource As Object, ByVal Datamember As String, ByVal InfoCallback As ElreVexCallbackFunction, ByVal SaveCallback As ElreVexCallbackFunction)
            Me.mdiController = mdiController
            Me.panel = panel
            Me.DatabaseConnection = DatabaseConnection
            Me.ReportFilePath = ReportFilePath
            Me.ReportDataCollection = ReportDataCollection
            Me.Datasource = Datasource
            Me.Datamember = Datamember
            Me.InfoCallback = InfoCallback
            Me.SaveCallback = SaveCallback
        End Sub

        ''' <summary>
        ''' Only commands claimed by CanHandleCommand arrive here, so any command other than new or
        ''' open is one of the three save commands.
        ''' </summary>
        Public Sub HandleCommand(ByVal command As ReportCommand, ByVal args() As Object) Implements ICommandHandler.HandleCommand
            Select Case command
                Case ReportCommand.NewReport   'New report
                    Me.NewReport()
                Case ReportCommand.OpenFile
                    Me.Open()
                Case Else
                    Me.Save(command)
            End Select
        End Sub

        Public Function CanHandleCommand(ByVal command As ReportCommand, ByRef useNextHandler As Boolean) As Boolean Implements ICommandHandler.CanHandleCommand
            ' useNextHandler is True for every command except SaveFile, SaveFileAs, SaveAll,
            ' OpenFile and NewReport; those five are claimed here, and all other commands go on to
            ' the next handler.
            useNextHandler = Not command = ReportCommand.SaveFile AndAlso Not command = ReportCommand.SaveFileAs AndAlso Not command = ReportCommand.SaveAll AndAlso Not command = ReportCommand.OpenFile AndAlso Not command = ReportCommand.NewReport
            Return Not useNextHandler
        End Function
        ''' <summary>
        ''' Creates a new designer document, then replaces its report with a new XtraReport; with a
        ''' data source, the new report takes the generated site name and is bound to the data
        ''' source and member.
        ''' </summary>
        Private Sub NewReport()
            Dim report As New XtraReport
            Me.mdiController.CreateNewReport()
            If Me.Datasource IsNot Nothing Then
                report.Name = mdiController.ActiveDesignPanel.Report.Site.Name
                report.DataSource = Me.Datasource
                report.DataMember = Me.Datamember
            End If
            Me.mdiController.ActiveDesignPanel.OpenReport(report)
        End Sub
        ''' <summary>
        ''' Follows the same loading steps as ReportEditClass.OpenReport, then puts the report
        ''' either into this handler's panel or into a new document.
        ''' </summary>
        Private Sub Open()
            Try

                Dim elrevexBrowse As New ElreVexFileBrowse
                elrevexBrowse.ElreVexRootFolder = Me.ReportFilePath
                elrevexBrowse.ElreVexFilter = "*.xml"
                elrevexBrowse.ElreVexFileSaveExtension = "xml"
                elrevexBrowse.ElreVexDialogType = ElreVexFileBrowserDialogTypeEnum.FileOpen
                If elrevexBrowse.ShowDialog = DialogResult.OK Then

                    Dim FileXMLName As String = Me.FuncClass.GetXMLNameFromFileName(elrevexBrowse.ElreVexSelectedFile)


                    Dim objSerializer As New XmlSerializer(GetType(Report))
                    Dim record As Report = Nothing

                    Dim report As New XtraReport
                    Dim reader As BinaryReader = New BinaryReader(File.OpenRead(FileXMLName))
                    Dim buffer As Byte() = reader.ReadBytes(reader.BaseStream.Length)

                    Dim memStream As New MemoryStream(buffer, 0, buffer.Length)
                    memStream.Position = 0
                    record = CType(objSerializer.Deserialize(memStream), Report)

                    If record.Report_layout Is Nothing Then
                        Exit Sub
                    End If

                    Dim cvt() As Byte = Convert.FromBase64String(record.Report_layout)

                    Using receiveStream As New MemoryStream(cvt)
                        receiveStream.Position = 0

                        report.LoadLayout(receiveStream)
                    End Using

                    If Me.Datasource Is Nothing Then
                        If record.Report_data_definition IsNot Nothing Then
                            Dim cvtDefinition() As Byte = Convert.FromBase64String(record.Report_data_definition)

                            Dim DatadefinitionCollection As ReportDataDefinitionCollection
                            Dim bf As New BinaryFormatter() With {.Binder = New ReportDataDefinitionBinder()}

                            Using receiveDefinitionStream As New MemoryStream(cvtDefinition)
                                receiveDefinitionStream.Position = 0

                                DatadefinitionCollection = CType(bf.Deserialize(receiveDefinitionStream), ReportDataDefinitionCollection)
                            End Using

                            If Me.FuncClass.GetCurrentReportDataDefinitionCollection(Me.ReportDataCollection, report, True) Is Nothing Then
                                Me.ReportDataCollection.Add(New ReportDataClass(report, DatadefinitionCollection))
                                ' Here the data set is built by FuncClass with this handler's
                                ' connection, not by ReportEditClass.GetDataSetFromDataDefiniton.
                                report.DataSource = Me.FuncClass.GetDataSetFromDataDefiniton(DatabaseConnection, DatadefinitionCollection, "", Nothing)
                            End If
                        End If

                    Else
                        report.DataSource = Me.Datasource
                        report.DataMember = Me.Datamember
                    End If

                    ' If this handler's panel already shows a report whose display name matches
                    ' the chosen file, the report is reloaded in place; otherwise a new document
                    ' opens and the later steps work on its panel.
                    If Me.panel.Report.DisplayName = Path.GetFileNameWithoutExtension(FileXMLName) Then
                        Me.panel.OpenReport(report)
                    Else
                        Me.mdiController.OpenReport(report)
                        Me.Panel = Me.mdiController.ActiveDesignPanel
                    End If


                    Me.Panel.FileName = FileXMLName
                    Me.Panel.Report.Site.Name = Path.GetFileNameWithoutExtension(FileXMLName)
                    Me.Panel.Report.DisplayName = Path.GetFileNameWithoutExtension(FileXMLName)
                    TryCast(Me.Panel.GetService(GetType(IComponentChangeService)), IComponentChangeService).OnComponentChanged(Me.Panel.Report, Nothing, Nothing, Nothing)
                    Me.Panel.ReportState = ReportState.Saved
                    Me.Panel.Activate()

                    ' Lets ReportEditClass refresh the SQL query count label.
                    Me.InfoCallback.Invoke(Me, New ElreVexEventArgs)


                    memStream.Close()
                    reader.Close()
                End If
            Catch ex As Exception
                Functions.Message(ex, "")
            End Try
        End Sub
        ''' <summary>
        ''' Writes the active panel's report to its XML file. Save As, or a plain save with no file
        ''' name yet, asks for a path first. SaveAll is passed to saveAll. A plain save of an
        ''' unchanged report returns without writing.
        ''' </summary>
        Private Sub Save(ByVal command As ReportCommand)
            Try
                Dim file As String = mdiController.ActiveDesignPanel.FileName


                ' Traced: SaveFile with an empty FileName opens the dialog; SaveAll with an empty
                ' name skips it and reaches saveAll, which prompts for each panel that needs a
                ' name.
                If command = ReportCommand.SaveFileAs OrElse (file = "" And Not command = ReportCommand.SaveAll) Then
                    Dim elrevexBrowse As New ElreVexFileBrowse
                    elrevexBrowse.ElreVexRootFolder = Me.ReportFilePath
                    elrevexBrowse.ElreVexFilter = "*.xml"
                    elrevexBrowse.ElreVexFileSaveExtension = "xml"
                    elrevexBrowse.ElreVexDialogType = ElreVexFileBrowserDialogTypeEnum.FileSave
                    ' The report's site name, taken from the last file name or generated by the
                    ' designer, is offered as the default file name.
                    elrevexBrowse.defaultFileName = mdiController.ActiveDesignPanel.Report.Site.Name
                    If elrevexBrowse.ShowDialog <> DialogResult.OK Then
                        Exit Sub
                    End If
                    file = elrevexBrowse.ElreVexSelectedFile

                Else

                    If command = ReportCommand.SaveAll Then
                        Me.saveAll()
                        Exit Sub
                    End If

                    file = mdiController.ActiveDesignPanel.FileName


                    ' Only a plain save to a known file reaches this check; Save As writes even
                    ' when nothing changed.
                    If Not mdiController.ActiveDesignPanel.ReportState = ReportState.Changed Then
                        Exit Sub
                    End If
                End If

                Dim report As New Report

                Using memStr As New MemoryStream
                    mdiController.ActiveDesignPanel.Report.SaveLayout(memStr)
                    memStr.Position = 0
                    ' The layout is stored as Base64 so it fits in an XML text element of the
                    ' record.
                    report.Report_layout = Convert.ToBase64String(memStr.ToArray)
                End Using

                ' The report's definitions are serialized with BinaryFormatter and stored as
                ' Base64 as well; the open paths decode them with the binder.
                Dim DataCollection As ReportDataDefinitionCollection = Me.FuncClass.GetCurrentReportDataDefinitionCollection(Me.ReportDataCollection, Me.mdiController.ActiveDesignPanel.Report, False)

                Dim bf As New BinaryFormatter
                Using memStr As New MemoryStream
                    bf.Serialize(memStr, DataCollection)
                    memStr.Position = 0
                    report.Report_data_definition = Convert.ToBase64String(memStr.ToArray)
                End Using

                Dim objSerializer As New XmlSerializer(GetType(Report))
                ' The file is emptied first because OpenOrCreate does not truncate, so a shorter
                ' XML written over a longer one would leave old trailing bytes.
                System.IO.File.WriteAllText(file, "")
                Using fileStream As FileStream = System.IO.File.Open(file, FileMode.OpenOrCreate, FileAccess.Write)
                    objSerializer.Serialize(fileStream, report)
                End Using

                Me.SaveCallback.Invoke(Me, New ElreVexEventArgs(file, System.IO.File.GetCreationTime(file)))

                ' The panel and report then take the saved name and are marked Saved, so the next
                ' plain save writes nothing until another edit.
                mdiController.ActiveDesignPanel.FileName = file
                mdiController.ActiveDesignPanel.Report.Site.Name = Path.GetFileNameWithoutExtension(file)
                mdiController.ActiveDesignPanel.Report.DisplayName = Path.GetFileNameWithoutExtension(file)
                TryCast(mdiController.ActiveDesignPanel.GetService(GetType(IComponentChangeService)), IComponentChangeService).OnComponentChanged(mdiController.ActiveDesignPanel.Report, Nothing, Nothing, Nothing)
                mdiController.ActiveDesignPanel.ReportState = ReportState.Saved

            Catch ex As Exception
                Functions.Message(ex, "")
            End Try
        End Sub

        ''' <summary>
        ''' Walks every tabbed document that holds a design panel and saves each one that is changed
        ''' or has no file yet. A panel without a file name prompts for one, and cancelling that
        ''' prompt stops the whole loop, so later documents are not saved.
        ''' </summary>
        Private Sub saveAll()
            Try

                Dim file As String = ""
                For Each doc As BaseDocument In mdiController.XtraTabbedMdiManager.View.Documents
                    Dim form As XRDesignPanelForm = TryCast(doc.Form, XRDesignPanelForm)

                    If Not form Is Nothing Then
                        Dim panel As XRDesignPanel = form.DesignPanel

                        file = panel.FileName


                        ' The panel is saved unless it is both unchanged and already has a file;
                        ' for example, an unchanged report with no file is still saved after the
                        ' prompt.
                        If Not (Not panel.ReportState = ReportState.Changed And Not file = "") Then

                            If file = "" Then
                                Dim elrevexBrowse As New ElreVexFileBrowse
                                elrevexBrowse.ElreVexRootFolder = Me.ReportFilePath
                                elrevexBrowse.ElreVexFilter = "*.xml"
                                elrevexBrowse.ElreVexFileSaveExtension = "xml"
                                elrevexBrowse.ElreVexDialogType = ElreVexFileBrowserDialogTypeEnum.FileSave
                                elrevexBrowse.defaultFileName = panel.Report.Site.Name
                                If elrevexBrowse.ShowDialog <> DialogResult.OK Then
                                    Exit Sub
                                End If
                                file = elrevexBrowse.ElreVexSelectedFile

                            End If

                            Dim report As New Report

                            Using memStr As New MemoryStream
                                panel.Report.SaveLayout(memStr)
                                memStr.Position = 0
                                report.Report_layout = Convert.ToBase64String(memStr.ToArray)
                            End Using

                            Dim DataCollection As ReportDataDefinitionCollection = Me.FuncClass.GetCurrentReportDataDefinitionCollection(Me.ReportDataCollection, panel.Report, False)

                            Dim bf As New BinaryFormatter
                            Using memStr As New MemoryStream
                                bf.Serialize(memStr, DataCollection)
                                memStr.Position = 0
                                report.Report_data_definition = Convert.ToBase64String(memStr.ToArray)
                            End Using

                            Dim objSerializer As New XmlSerializer(GetType(Report))
                            System.IO.File.WriteAllText(file, "")
                            Using fileStream As FileStream = System.IO.File.Open(file, FileMode.OpenOrCreate, FileAccess.Write)
                                objSerializer.Serialize(fileStream, report)
                            End Using


                            Me.SaveCallback.Invoke(Me, New ElreVexEventArgs(file, System.IO.File.GetCreationTime(file)))

                            ' After writing, each panel takes the saved file name and is marked
                            ' Saved, so it is skipped on a later SaveAll until it is edited again.
                            panel.FileName = file
                            panel.Report.Site.Name = Path.GetFileNameWithoutExtension(file)
                            panel.Report.DisplayName = Path.GetFileNameWithoutExtension(file)
                            TryCast(panel.GetService(GetType(IComponentChangeService)), IComponentChangeService).OnComponentChanged(panel.Report, Nothing, Nothing, Nothing)
                            panel.ReportState = ReportState.Saved

                        End If
                    End If
                Next

            Catch ex As Exception
                Functions.Message(ex, "")
            End Try
        End Sub
    End Class
End Class
