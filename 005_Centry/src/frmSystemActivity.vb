' A system activity viewer with four grids: user logins, system errors, event activities and
' communication logs. Each filter control raises OnFilter, and its handler appends that filter's
' WHERE fragment to a fixed query. It then binds the result of Common.GetDataTable, using the same
' filter's parameters, to the matching grid. Focusing an activity row parses its XML source column
' into a field/value preview grid. Double-clicking a communication log row opens the saved media
' item for its communication type.
Imports ObdaBex.Utilities
Imports ObdaBex.Workspace
Imports System.IO
Imports ObdaBex.Database
Imports ObdaBex.Workspace.Utils
Imports CentryInterface
Imports Centry.Media.Utils
Imports ObdaBex.Functions

Public Class frmSystemActivity

    ''' <summary>
    ''' Closes with Cancel so a caller using ShowDialog sees the form as cancelled.
    ''' </summary>
    Private Sub pb_izlaz_Click(sender As System.Object, e As System.EventArgs)
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub LoginFilter_OnFilter(sender As System.Object, e As System.EventArgs) Handles LoginFilter.OnFilter
        Dim strSQL As String

        ' The WHERE fragment and GetFilterParameters come from the same filter, so the fragment's
        ' placeholders line up with the parameter values passed next.
        strSQL = "SELECT * FROM vwUsersLogin " & LoginFilter.GetFilterWherePart("WHERE")

        GridLogin.DataSource = Common.GetDataTable(strSQL, LoginFilter.GetFilterParameters)
    End Sub

    Private Sub frmSystemActivity_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        ' Gives three of the filters the form's Common database layer when the form loads.
        LoginFilter.ElreVexDatabaseLayer = Common
        ActivitiesFilter.ElreVexDatabaseLayer = Common
        CommunicationFilter.ElreVexDatabaseLayer = Common
    End Sub

    Private Sub ErrorsFilter_OnFilter(sender As System.Object, e As System.EventArgs) Handles ErrorsFilter.OnFilter
        Dim strSQL As String

        strSQL = "SELECT * FROM vwSystemError " & ErrorsFilter.GetFilterWherePart("WHERE")

        GridErrors.DataSource = Common.GetDataTable(strSQL, ErrorsFilter.GetFilterParameters)
    End Sub

    Private Sub CommunicationFilter_OnFilter(sender As System.Object, e As System.EventArgs) Handles CommunicationFilter.OnFilter
        Dim strSQL As String

        ' The join to Communication exposes its type as communication_type, which
        ' CommunicationEdit reads to choose a media viewer. Rows are listed newest first.
        strSQL = "SELECT cl.id, cl.time_stamp, cl.message, cl.type as log_type, cl.communication_id, c.type as communication_type FROM Communication_log cl INNER JOIN Communication c ON c.id = cl.communication_id " & CommunicationFilter.GetFilterWherePart("WHERE") & " ORDER BY cl.time_stamp DESC"

        gridCommunicationLog.DataSource = Common.GetDataTable(strSQL, CommunicationFilter.GetFilterParameters)
    End Sub

    Private Sub barBtnClose_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnClose.ItemClick
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub ActivitiesFilter_OnFilter(sender As System.Object, e As System.EventArgs) Handles ActivitiesFilter.OnFilter
        Dim strSQL As String

        ' Both left joins match event_parent_id, and the CASE prefers the document. A parent id
        ' that matches a document row yields its case_number, and one matching only a person
        ' yields the name. The source column carries the XML that the preview grid parses.
        strSQL = "SELECT el.id, el.time_stamp as event_time_stamp, el.event_object, el.event_type, el.event_text, us.display_name as user_display_name, " & _
                 "CASE WHEN d.id <> '' THEN d.case_number WHEN p.id <> '' THEN p.name END as event_parent_name, el.event_parent_type, el.source FROM EventLog el " &
                 "left join vwUsers us on el.user_id = us.id " &
                 "left join document d on d.id = el.event_parent_id " &
                 "left join person p on p.id = el.event_parent_id " &
                 ActivitiesFilter.GetFilterWherePart("WHERE") & " ORDER BY el.time_stamp DESC"

        GridActivities.DataSource = Common.GetDataTable(strSQL, ActivitiesFilter.GetFilterParameters)
    End Sub

    Private Sub viewActivities_FocusedRowChanged(sender As System.Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles viewActivities.FocusedRowChanged
        Try
            If viewActivities.RowCount <> 0 Then
                ' Reads the first selected row rather than the row handle in e.
                Dim dbrLoginLog As DataRow = viewActivities.GetDataRow(viewActivities.GetSelectedRows()(0))
                Dim mEventLogId As Long? = dbrLoginLog("id")
                Dim reader As StringReader = New StringReader(dbrLoginLog("source").ToString())
                Dim sourceTable As DataTable = Nothing
                Dim preview As DataTable = New DataTable()
                Dim ds As DataSet = New DataSet()

                preview.Columns.Add("fieldname")
                preview.Columns.Add("fieldvalue")

                ' DTDs are prohibited and no resolver is set, so the XML cannot pull in external
                ' entities. Any parse failure, or a source with no tables, lands in the catch,
                ' leaves sourceTable Nothing and shows an empty two-column preview.
                Try
                    Dim settings As New System.Xml.XmlReaderSettings()
                    settings.DtdProcessing = System.Xml.DtdProcessing.Prohibit
                    settings.XmlResolver = Nothing
                    Using xmlReader As System.Xml.XmlReader = System.Xml.XmlReader.Create(reader, settings)
                        ds.ReadXml(xmlReader)
                    End Using
                    ' The copy detaches the table from the temporary DataSet.
                    sourceTable = ds.Tables(0).Copy()
                Catch ex As Exception
                    sourceTable = Nothing
                End Try

                If Not sourceTable Is Nothing Then
                    ' Pivots the first source row into one preview row per column. For example, a
                    ' table with columns name and age yields two rows, (name, its value) and (age,
                    ' its value). A table with columns but no rows makes Rows(0) throw, which the
                    ' outer catch reports.
                    For Each column As DataColumn In sourceTable.Columns
                        Dim row As DataRow = preview.NewRow()
                        row(0) = column.ColumnName
                        row(1) = sourceTable.Rows(0)(column.ColumnName).ToString()
                        preview.Rows.Add(row)
                    Next
                End If

                gridDataPreview.DataSource = preview

            Else
                ' With no rows left in the view, the preview is cleared.
                gridDataPreview.DataSource = Nothing
            End If

        Catch ex As Exception
            ShowMessage(ex.Message, "")
        End Try
    End Sub

    Private Sub gridCommunicationLog_DoubleClick(sender As Object, e As System.EventArgs) Handles gridCommunicationLog.DoubleClick
        Dim myPoint As Point = ViewCommunicationLog.GridControl.PointToClient(Control.MousePosition)
        ' The hit test ignores double-clicks on headers or empty grid space. Only a click inside a
        ' row opens the media viewer.
        Dim gridHitInfo As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo = ViewCommunicationLog.CalcHitInfo(myPoint)
        If (gridHitInfo.InRow OrElse gridHitInfo.InRowCell) Then
            CommunicationEdit()
        End If
    End Sub


    ''' <summary>
    ''' Opens the saved media for the first selected log row's communication. The type is
    ''' upper-cased before matching, so "sms" and "SMS" both map to SMS. Any type other than CALL,
    ''' SMS, MAIL or VOICE does nothing.
    ''' </summary>
    Private Sub CommunicationEdit()
        If (ViewCommunicationLog.SelectedRowsCount > 0) Then

            Dim dbr As DataRow = ViewCommunicationLog.GetDataRow(ViewCommunicationLog.GetSelectedRows()(0))
            Dim communicationId As Long = dbr("communication_id")
            Dim type As String = DBNullStr(dbr("communication_type")).ToString().ToUpper()

            Select Case type
                Case "CALL"
                    ViewSavedMedia(mdlEnumerators.MediaType.PHONE_CALL, communicationId, Nothing, Nothing, Nothing, Nothing, Nothing)
                Case "SMS"
                    ViewSavedMedia(mdlEnumerators.MediaType.SMS, communicationId, Nothing, Nothing, Nothing, Nothing, Nothing)
                Case "MAIL"
                    ViewSavedMedia(mdlEnumerators.MediaType.EMAIL, communicationId, Nothing, Nothing, Nothing, Nothing, Nothing)
                Case "VOICE"
                    ViewSavedMedia(mdlEnumerators.MediaType.VOICE_MESSAGE, communicationId, Nothing, Nothing, Nothing, Nothing, Nothing)
            End Select

        End If
    End Sub
End Class
