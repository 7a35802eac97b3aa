' Shows the report definition files (*.xml) of the current report folder in a grid, with their
' name and creation date, and lets the user create, edit, delete, preview and print them. Load
' selects the survey type and calls GetReportList, which sets ReportPath and Datasource before
' filling the grid; every later action depends on those two properties being set. New and edited
' reports go through ReportClass, whose OnSave event feeds ReportSaved so the grid's table is
' patched in place rather than rescanned. Preview reads the XML straight into a Report object and
' loads its Base64 layout into an XtraReport.
Imports System.IO
Imports System.Xml.Serialization
Imports ObdaBex.Functions
Imports ObdaBex.Reporting
Imports ObdaBex.Utilities
Imports CentryInterface
Imports DevExpress.XtraBars
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraReports.UI
Imports Centry.FileSystem
Imports Centry.FileSystem.mdlFileSystem
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo

Public Class frmReportAdministration

#Region "Properties"
    ''' <summary>
    ''' Folder that file names from the grid are combined with when reports are opened, deleted or
    ''' previewed; GetReportList assigns it.
    ''' </summary>
    Public Property ReportPath As String
    Public Property Datasource As Object
    Public Property RepType As mdlEnumerators.ReportType
#End Region

#Region "Enumerators"
    ''' <summary>
    ''' Tells UpdateReportList which change to apply to the grid's table.
    ''' </summary>
    Public Enum ReportAction
        Insert
        Update
        Delete
    End Enum
#End Region

#Region "Methods"


    ''' <summary>
    ''' Handler for ReportClass.OnSave: a saved "Monthly.xml" becomes "Monthly", and if row 3
    ''' already holds that name, row 3 gets the new date; otherwise a new row is appended.
    ''' </summary>
    Private Sub ReportSaved(ByVal source As Object, Name As String, CreationDate As Date)
        Dim dt As DataTable = Grid.DataSource
        Dim fileName As String = IO.Path.GetFileNameWithoutExtension(Name)
        For x As Integer = 0 To dt.Rows.Count - 1
            ' The first match wins, so only one existing row is updated.
            If dt.Rows(x).Item("Name") = fileName Then
                UpdateReportList(ReportAction.Update, fileName, CreationDate, x)
                Exit Sub
            End If
        Next

        UpdateReportList(ReportAction.Insert, fileName, CreationDate)
    End Sub

    ''' <summary>
    ''' Edits the DataTable already bound to the grid; Index is only read for Update, so its default
    ''' of 0 matters only if Update is called without it.
    ''' </summary>
    Private Sub UpdateReportList(ByVal action As ReportAction, fileName As String, CreationDate As Date, Optional Index As Integer = 0)
        Dim dt As DataTable = Grid.DataSource
        Select Case action
            Case ReportAction.Insert
                Dim dr As DataRow = dt.NewRow
                dr("Name") = fileName
                dr("CreatedDate") = CreationDate
                dt.Rows.Add(dr)
            Case ReportAction.Update
                dt.Rows(Index)("Name") = fileName
                dt.Rows(Index)("CreatedDate") = CreationDate
            Case ReportAction.Delete

                ' Walks backwards so RemoveAt does not shift unvisited rows, which lets every row
                ' with the same name be removed, duplicates included.
                For x As Integer = dt.Rows.Count - 1 To 0 Step -1
                    If dt.Rows(x).Item("Name") = fileName Then
                        dt.Rows.RemoveAt(x)
                    End If
                Next
        End Select
        ' Reassigns the same table to the grid after the change.
        Grid.DataSource = dt
    End Sub

    Private Sub NewReport()
        ' NewReport does nothing unless NC.SelectedLink is set; the Load handler sets it before
        ' the user can click.
        If NC.SelectedLink IsNot Nothing Then
            Dim RC As ReportClass = New ReportClass()
            AddHandler RC.OnSave, AddressOf ReportSaved
            RC.ReportFilePath = ReportPath
            RC.Datasource = Datasource
            ' "Survey" is the same data member that ReportPreview binds, so the editor and the
            ' preview see the same data.
            RC.Datamember = "Survey"
            RC.FolderBrowserEnabled = False
            RC.NewReport()
        End If
    End Sub

    Private Sub DeleteReport()
        If View.SelectedRowsCount > 0 Then
            Dim FileFullPath As String = ""
            ' Grid rows hold names without an extension, so ".xml" is appended to rebuild the file
            ' name; only the first selected row is used.
            Dim FileName As String = View.GetDataRow(View.GetSelectedRows(0))("Name").ToString & ".xml"
            FileFullPath = Path.Combine(ReportPath, FileName)
            ' The file is deleted only after the user answers Yes to the prompt.
            If MsgBox("Izbrisati izvještaj?", vbQuestion + vbYesNo, "Brisanje...") = MsgBoxResult.Yes Then
                My.Computer.FileSystem.DeleteFile(FileFullPath)
                UpdateReportList(ReportAction.Delete, Path.GetFileNameWithoutExtension(FileFullPath), File.GetCreationTime(FileFullPath))
            End If
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the table from disk with a fresh scan, skipping the rebuild when GetReportPath
    ''' returns nothing; unlike GetReportList, it does not reset ReportPath or Datasource.
    ''' </summary>
    Private Sub RefreshReportList()
        Dim repPath As String = GetReportPath(RepType)
        If repPath <> Nothing Then
            Dim dtReport As DataTable = New DataTable
            dtReport.Columns.Add("Name")
            dtReport.Columns.Add("CreatedDate")

            Dim lstFiles As FileInformation = BrowseDirectory(repPath, True, "*.xml")

            For Each RepName In lstFiles
                Dim dr As DataRow = dtReport.NewRow
                dr("Name") = Path.GetFileNameWithoutExtension(RepName.Name)
                dr("CreatedDate") = RepName.CreatedDate
                dtReport.Rows.Add(dr)
            Next

            Grid.DataSource = dtReport
        End If
    End Sub

    Private Sub OpenReport()
        If View.SelectedRowsCount > 0 Then
            Dim rp As ReportClass = New ReportClass
            AddHandler rp.OnSave, AddressOf ReportSaved
            ' As in DeleteReport, the stored name plus ".xml" must match a file in ReportPath.
            Dim FileName As String = View.GetDataRow(View.GetSelectedRows(0))("Name").ToString & ".xml"
            rp.ReportFilePath = ReportPath
            rp.Datasource = Datasource
            rp.Datamember = "Survey"
            rp.FolderBrowserEnabled = False
            rp.OpenReport(FileName)
        End If
    End Sub

    Private Sub ReportPreview()
        If View.SelectedRowsCount > 0 Then
            Dim rep As XtraReport = New XtraReport()
            Dim fileName As String = View.GetDataRow(View.GetSelectedRows(0))("Name").ToString & ".xml"

            fileName = Path.Combine(ReportPath, fileName)

            Dim reportFilePath As String = fileName
            Dim serializer = New XmlSerializer(GetType(ObdaBex.Reporting.Report))
            Dim Report As ObdaBex.Reporting.Report = Nothing
            ' Reads the whole file into memory and closes the reader before deserializing, so the
            ' file is not held open while the report is built.
            Dim redBinaryReader As BinaryReader = New BinaryReader(File.OpenRead(reportFilePath))
            Dim bytes = redBinaryReader.ReadBytes(CInt(redBinaryReader.BaseStream.Length))
            redBinaryReader.Close()
            Dim xmlStream As MemoryStream = New MemoryStream(bytes, 0, bytes.Length)
            xmlStream.Position = 0
            Report = serializer.Deserialize(xmlStream)

            ' A definition with no stored layout produces no preview and no message.
            If Report.Report_layout IsNot Nothing Then
                ' The layout is kept as Base64 text inside the XML and is decoded back into the
                ' bytes that LoadLayout reads.
                Dim buffer As Byte() = Convert.FromBase64String(Report.Report_layout)
                Using memStream As MemoryStream = New MemoryStream(buffer)
                    memStream.Position = 0
                    rep.LoadLayout(memStream)
                    rep.DataSource = Datasource
                    rep.DataMember = "Survey"
                End Using
                rep.DisplayName = Path.GetFileNameWithoutExtension(fileName)
                PreviewReport(rep)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Full reload for the current RepType, run when the form loads and when the survey link is
    ''' clicked.
    ''' </summary>
    Private Sub GetReportList()
        Dim dtReport As DataTable = New DataTable
        dtReport.Columns.Add("Name")
        dtReport.Columns.Add("CreatedDate")
        ReportPath = GetReportPath(RepType)

        ' Creates the folder when it is missing, so the scan below always has a directory to
        ' browse.
        If DirectoryExists(ReportPath) = False Then
            CreateDirectory(Nothing, Nothing, ReportPath)
        End If

        Dim lstFiles As FileInformation = BrowseDirectory(ReportPath, True, "*.xml")

        ' ReportPath is replaced by the GeneratePath result only after the scan, so the scan uses
        ' the raw path while later actions combine file names with the generated one.
        ReportPath = GeneratePath(ReportPath)

        ' Datasource is fetched once here and handed to every editor and preview opened
        ' afterwards.
        Datasource = GetReportDataSource(RepType, 0)

        For Each RepName In lstFiles
            Dim dr As DataRow = dtReport.NewRow
            dr("Name") = Path.GetFileNameWithoutExtension(RepName.Name)
            dr("CreatedDate") = RepName.CreatedDate
            dtReport.Rows.Add(dr)
        Next

        Grid.DataSource = dtReport
    End Sub

#End Region

#Region "Events"

    Private Sub ItemSurvey_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles ItemSurvey.LinkClicked
        RepType = mdlEnumerators.ReportType.Survey
        GetReportList()
    End Sub

    Private Sub pb_new_ItemClick(sender As Object, e As ItemClickEventArgs) Handles pb_new.ItemClick
        NewReport()

    End Sub

    Private Sub pb_edit_ItemClick(sender As Object, e As ItemClickEventArgs) Handles pb_edit.ItemClick
        OpenReport()
    End Sub

    Private Sub pb_delete_ItemClick(sender As Object, e As ItemClickEventArgs) Handles pb_delete.ItemClick
        DeleteReport()
    End Sub

    Private Sub pb_print_ItemClick(sender As Object, e As ItemClickEventArgs) Handles pb_print.ItemClick
        Dim DocName As String = ""
        ' The print title is the form's caption with a fixed prefix.
        DocName = "Ispis - " & Me.Text
        mdlFunctions.PrintGrid(Grid, DocName, True, Nothing, Nothing, Nothing)
    End Sub

    Private Sub pb_preview_ItemClick(sender As Object, e As ItemClickEventArgs) Handles pb_preview.ItemClick
        ReportPreview()
    End Sub

    Private Sub pb_refresh_ItemClick(sender As Object, e As ItemClickEventArgs) Handles pb_refresh.ItemClick
        RefreshReportList()
    End Sub

    Private Sub barBtnClose_ItemClick(sender As Object, e As ItemClickEventArgs) Handles barBtnClose.ItemClick
        ' Closing through this button always reports Cancel to a caller that shows the form as a
        ' dialog.
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Grid_DoubleClick(sender As Object, e As EventArgs) Handles Grid.DoubleClick
        ' MousePosition is in screen coordinates, so it is converted to the grid's client area
        ' before the hit test.
        Dim Pnt As Point = Me.View.GridControl.PointToClient(MousePosition)
        Dim ghi As GridHitInfo = Me.View.CalcHitInfo(Pnt)


        ' Double-clicks on headers or empty space are ignored, but OpenReport still opens the
        ' selected row, not necessarily the row under the cursor.
        If ghi.InRow OrElse ghi.InRowCell Then
            OpenReport()
        End If
    End Sub

    Private Sub Grid_ProcessGridKey(sender As Object, e As KeyEventArgs) Handles Grid.ProcessGridKey
        If e.KeyData = Keys.Delete Then
            DeleteReport()
        End If
    End Sub

    Private Sub frmReportAdministration_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Selects the survey link first so NewReport's selected-link check passes.
        NC.SelectedLink = ItemSurvey.Links(0)
        RepType = mdlEnumerators.ReportType.Survey
        GetReportList()
    End Sub

    Private Sub View_PopupMenuShowing(sender As Object, e As DevExpress.XtraGrid.Views.Grid.PopupMenuShowingEventArgs) Handles View.PopupMenuShowing
        Dim IsRow As Boolean = e.HitInfo.InRow

        ' Open and Preview are enabled only when the right-click lands on a row, though the menu
        ' is shown either way.
        barBtnOpenReport.Enabled = IsRow
        barBtnPreviewReport.Enabled = IsRow

        ViewPopUpMenu.ShowPopup(MousePosition)
    End Sub

    Private Sub barBtnOpenReport_ItemClick(sender As Object, e As ItemClickEventArgs) Handles barBtnOpenReport.ItemClick
        OpenReport()
    End Sub

    Private Sub barBtnPreviewReport_ItemClick(sender As Object, e As ItemClickEventArgs) Handles barBtnPreviewReport.ItemClick
        ReportPreview()
    End Sub

#End Region

End Class
