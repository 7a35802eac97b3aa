' A dialog that sends one SMS text to many recipients and, when an action is chosen, logs a
' document action for each recipient. Before showing it, the caller assigns the recipient lists,
' ProjectIDs and DocumentIdArr. Load reads the config settings and the project IDs, fills the
' project label and the SMS template lookup, and then picks send-now mode. Choosing a template
' copies its body into the message box, which keeps a length label checked against the configured
' maximum. Double-clicking a person opens the person editor, and confirming it reruns
' SendMultiDocumentSMS for the same documents.
Imports ObdaBex.Database
Imports ObdaBex.Database.Types

Imports Centry.ModelSettings

Public Class frmMediaSMSMulti

    Private _PersonPhoneList As List(Of SMSPrototypeViewModel)
    ''' <summary>
    ''' The setter reads Count, so it expects a list rather than Nothing; it also refreshes the
    ''' count label, for example 1234 shows as "1,234", and binds the destination grid.
    ''' </summary>
    Public Property PersonPhoneList As List(Of SMSPrototypeViewModel)
        Get
            Return Me._PersonPhoneList
        End Get
        Set(ByVal value As List(Of SMSPrototypeViewModel))
            Me._PersonPhoneList = value
            Me.PhoneNumberCount.Text = Me._PersonPhoneList.Count.ToString("#,##0")

            Me.GridDestination.DataSource = value
        End Set
    End Property

    Private _PersonWithoutNumberList As List(Of SMSPrototypeViewModel)
    ''' <summary>
    ''' Persons with no usable number are only displayed here; the send loop never reads this list.
    ''' </summary>
    Public Property PersonWithoutNumberList As List(Of SMSPrototypeViewModel)
        Get
            Return Me._PersonWithoutNumberList
        End Get
        Set(ByVal value As List(Of SMSPrototypeViewModel))
            Me._PersonWithoutNumberList = value

            Me.GridPersonsWithoutNumber.DataSource = value
        End Set
    End Property

    Public ProjectIDs As List(Of Long)
    Private _DocumentIdArr() As Long
    Public Property DocumentIdArr As Long()
        Get
            Return Me._DocumentIdArr
        End Get
        Set(ByVal value As Long())
            Me._DocumentIdArr = value
        End Set
    End Property

    Private Sub SMSMessageText_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SMSMessageText.EditValueChanged
        Call SetMessageTextInfo()
    End Sub

    Private Sub SetMessageTextInfo()
        ' The shown length counts the trimmed text, so "  hi " counts as 2.
        Me.lblSMSLength.Text = Format(Trim(Me.SMSMessageText.Text).Length, "#,#")

        ' A configured maximum of 0 means no limit: no "(MAX n)" suffix is added and the colour is
        ' left unchanged.
        If Sett.SMSMaxCharNum <> 0 Then
            Me.lblSMSLength.Text &= " (MAX " & Sett.SMSMaxCharNum.ToString & ")"

            If Me.SMSMessageText.Text.Length > Sett.SMSMaxCharNum Then
                Me.lblSMSLength.ForeColor = Color.Red
            Else
                Me.lblSMSLength.ForeColor = Color.Black
            End If
        End If
    End Sub

    Private Sub pb_send_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_send.Click
        If Trim(Me.SMSMessageText.Text) = "" Then
            ShowMessage("Odredite tekst poruke.", "")
            Exit Sub
        End If

        If MsgBox(String.Format("Poslati poruku na {0} adresa?", Me.PersonPhoneList.Count.ToString), MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Try
                Dim i As Integer = 0
                ' The text goes through Truncate with the configured maximum once, before the
                ' loop, so every recipient gets the same body.
                Dim MessageText As String = Truncate(Me.SMSMessageText.Text, Sett.SMSMaxCharNum)

                PB.Properties.Minimum = 0
                ' The bar's maximum equals the recipient count and i climbs to it, so the bar is
                ' full after the last recipient.
                PB.Properties.Maximum = Me.PersonPhoneList.Count
                PB.EditValue = 0 'Startna vrijednost
                PB.Visible = True

                ShowWaitForm("Slanje u tijeku...", "", Me)

                For Each item In Me.PersonPhoneList
                    i += 1
                    PB.EditValue = i
                    PB.Refresh()

                    ' The document action row is written before this recipient's SMS is committed.
                    InsertDocumentAction(item)

                    Dim sendDate As DateTime? = CDate(Me.SendDateTIme.EditValue)
                    ' Only index 1, scheduled sending, keeps the picked date; any other choice
                    ' passes Nothing.
                    If Me.radioSendDateTime.SelectedIndex <> 1 Then
                        sendDate = Nothing
                    End If

                    Media.SMS.mdlMediaSMS.SMSCommit(item.PersonId, item.DocumentId, item.Destination, Trim(MessageText), Nothing, sendDate, Nothing)
                Next

                KillWaitForm()
            Catch ex As Exception
                KillWaitForm()
                Message(ex, True)
            End Try

            Me.DialogResult = Windows.Forms.DialogResult.OK
        End If
    End Sub

    ''' <summary>
    ''' Filled in Load; the length check and the send handler both read the SMS maximum from it.
    ''' </summary>
    Dim Sett As ConfigSettings = Nothing
    Private Sub frmMediaSMSMulti_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            Sett = mdlSettings.GetConfigSettings(Nothing)

            ' The IDs travel as one comma-joined string, for example {3, 7} becomes "3,7", and SQL
            ' breaks it apart with Split; Load therefore needs ProjectIDs already set.
            Dim projectIDs_string As String = String.Join(",", Me.ProjectIDs.ToArray())

            ' Project name
            Dim sql As String = ""
            Dim args As DatabaseLayerParameter() = Nothing
            Dim dt As DataTable = Nothing

            sql = "SELECT name FROM Project WHERE id IN (SELECT items FROM Split(@project_ids, ','))"
            AddDabaseLayerParameter(args, "project_ids", DatabaseLayerDBType.STRING, projectIDs_string)
            dt = Common.GetDataTable(sql, args)

            Dim projectNames As New List(Of String)
            For Each row In dt.Rows
                ' Projects that share a name are shown once.
                If Not projectNames.Contains(row("name").ToString) Then
                    projectNames.Add(row("name").ToString)
                End If
            Next
            Dim names As String = String.Join(", ", projectNames.ToArray)
            Me.lbl_projects.Text = names
            ' -------------------------------------------------


            ' Templates
            dt = Nothing
            args = Nothing
            sql = "SELECT id, name FROM Project_communication_definition WHERE active=1 AND data_type='S' AND project_id IN (SELECT items FROM Split(@project_ids, ','))"
            AddDabaseLayerParameter(args, "project_ids", DatabaseLayerDBType.STRING, projectIDs_string)
            dt = Common.GetDataTable(sql, args)

            Me.Template.Properties.DataSource = dt

            ' When exactly one template exists it is preselected, which fires
            ' Template_EditValueChanged and fills the message text.
            If (Not dt Is Nothing) AndAlso (dt.Rows.Count = 1) Then
                Me.Template.EditValue = dt.Rows(0)("id")
            End If
            '---------------------------------------------------------

            Me.radioSendDateTime.SelectedIndex = 0
        Catch ex As Exception
            Message(ex, True)
        End Try
    End Sub

    Private Sub Template_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Template.EditValueChanged
        Try
            ' A cleared lookup leaves the current message text as it is.
            If Me.Template.EditValue Is Nothing Then Exit Sub
            Dim sql As String = "SELECT body FROM Project_communication_definition WHERE id=@id"
            Dim a As DatabaseLayerParameter() = Nothing
            AddDabaseLayerParameter(a, "id", DatabaseLayerDBType.Number, Me.Template.EditValue)

            Dim dr As DataRow = Common.GetDataRow(sql, a)
            If dr Is Nothing Then Exit Sub

            ' A NULL body is passed through DBNullStr before it reaches the message box.
            Me.SMSMessageText.Text = ObdaBex.Functions.Functions.DBNullStr(dr.Item("body"))

        Catch ex As Exception
            Message(ex, True)
        End Try
    End Sub

    Private Sub InsertDocumentAction(ByVal item As SMSPrototypeViewModel)
        ' Dokumentna letva
        If Me.Action.ID.HasValue Then
            Dim sql As String = ""
            Dim a As DatabaseLayerParameter() = Nothing

            ' A missing document or document person ID is stored as a database NULL rather than a
            ' value.
            AddDabaseLayerParameter(a, "DocumentId", DatabaseLayerDBType.Number, IIf(item.DocumentId.HasValue, item.DocumentId, DBNull.Value))
            AddDabaseLayerParameter(a, "ActionId", DatabaseLayerDBType.Number, Me.Action.ID)
            AddDabaseLayerParameter(a, "Priority", DatabaseLayerDBType.Number, 1)
            AddDabaseLayerParameter(a, "ActionDate", DatabaseLayerDBType.DATETIME, Now)
            AddDabaseLayerParameter(a, "UserId", DatabaseLayerDBType.Number, LoggedUserID)
            AddDabaseLayerParameter(a, "Description", DatabaseLayerDBType.STRING, Me.Description.Text)
            AddDabaseLayerParameter(a, "DocumentPersonId", DatabaseLayerDBType.Number, IIf(item.DocumentPersonId.HasValue, item.DocumentPersonId, DBNull.Value))

            sql = "INSERT INTO Document_action (document_id, action_id, priority, action_date, user_id, description, document_person_id) VALUES (@DocumentId, @ActionId, @Priority, @ActionDate, @UserId, @Description, @DocumentPersonId)"

            Common.ExecuteSQL(sql, a)
        End If
    End Sub

    Private Sub PersonEdit(ByVal View As DevExpress.XtraGrid.Views.Grid.GridView)
        Try
            If View.SelectedRowsCount > 0 Then
                ' Only the first selected row is used, and its PersonId is expected to have a
                ' value.
                Dim person_id As Long? = DirectCast(View.GetRow(View.GetSelectedRows(0)), SMSPrototypeViewModel).PersonId
                CreateEventLog(DataObjectType.Person, eActionMode.OPEN, person_id.Value, 0L, "")

                If EditPersonModal(person_id.Value) = System.Windows.Forms.DialogResult.OK Then
                    ' Možda je uhićenik u međuvremenu dodao koju novu adresu. Zatvaranjem prozora ponovo se pokreni dohvat adresa (destinations) i probaj sad poslati sms.
                    Media.SMS.mdlMediaSMS.SendMultiDocumentSMS(Me.DocumentIdArr, Me)
                End If
            End If

        Catch ex As Exception
            Message(ex, True)
        End Try
    End Sub

    Private Sub radioSendDateTime_SelectedIndexChanged(sender As Object, e As EventArgs) Handles radioSendDateTime.SelectedIndexChanged
        ' Index 0 disables the date editor; any other index, including 1 (scheduled), enables it.
        If CType(sender, DevExpress.XtraEditors.RadioGroup).SelectedIndex = 0 Then
            Me.SendDateTIme.Enabled = False
        Else
            Me.SendDateTIme.Enabled = True
        End If
    End Sub

    Private Sub GridPersonsWithoutNumber_DoubleClick(sender As Object, e As EventArgs) Handles GridPersonsWithoutNumber.DoubleClick
        ' The hit test limits the editor to clicks on a data row, so clicks on headers or empty
        ' grid space do nothing.
        Dim pt As Point = GridPersonsWithoutNumber.PointToClient(MousePosition)
        Dim hitInfo As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo = Me.ViewPersonsWithoutNumber.CalcHitInfo(pt)
        If hitInfo.InRow OrElse hitInfo.InRowCell Then
            Call PersonEdit(Me.ViewPersonsWithoutNumber)
        End If
    End Sub

    Private Sub GridDestination_DoubleClick(sender As Object, e As EventArgs) Handles GridDestination.DoubleClick
        Dim pt As Point = GridDestination.PointToClient(MousePosition)
        ' This uses the same row hit test as the persons-without-number grid, but on the
        ' destination view.
        Dim hitInfo As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo = Me.ViewDestination.CalcHitInfo(pt)
        If hitInfo.InRow OrElse hitInfo.InRowCell Then
            Call PersonEdit(Me.ViewDestination)
        End If
    End Sub

    Private Sub lbl_projects_Click(sender As Object, e As EventArgs) Handles lbl_projects.Click

    End Sub
End Class
