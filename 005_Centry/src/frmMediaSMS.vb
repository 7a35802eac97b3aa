''' <summary>
''' Collects an SMS text and a set of recipient phone numbers for one person. The caller sets the Id
''' properties and calls Initialize, which loads the person's name, phone entries and SMS templates,
''' and then the length settings. Checking list items keeps the selected-numbers label current, and
''' choosing a template replaces the message text. On send, the trimmed and truncated text and the
''' semicolon-joined numbers are stored in SMSMessage and PhoneNumber, and DialogResult is set to OK
''' so the caller can read them.
''' </summary>
Public Class frmMediaSMS

#Region "Public properties"

    Public Property DocumentId As Long?
    Public Property PersonId As Long?
    Public Property ParentObjectId As Long?
    Public Property PersonDataId As Long?

    ''' <summary>
    ''' Only pb_send_Click assigns this, after validation, so it is empty unless the dialog ended
    ''' with OK.
    ''' </summary>
    Public ReadOnly Property SMSMessage As String
        Get
            Return _SMSMessage
        End Get
    End Property
    Private _SMSMessage As String = ""

    ''' <summary>
    ''' Holds the checked items' display texts joined by ";", for example "A;B", and is also set
    ''' only on send.
    ''' </summary>
    Public ReadOnly Property PhoneNumber As String
        Get
            Return _PhoneNumber
        End Get
    End Property

    Private _PhoneNumber As String = ""

#End Region

#Region "Private Variables"

    ''' <summary>
    ''' Stays Nothing until Initialize has loaded it, and SetMessageTextInfo skips the limit display
    ''' while it is Nothing.
    ''' </summary>
    Private Sett As ModelSettings.ConfigSettings = Nothing

#End Region

#Region "Initialize"

    Public Sub Initialize()

        Try

            SetTitle()


            FillPhoneList()
            SelectDefaultPhone()
            FillTemplates()
            Visibility()

            ' Settings load after FillTemplates, whose automatic template pick can fire
            ' SetMessageTextInfo while Sett is still Nothing, so the call below redraws the label
            ' with the limit.
            Sett = ModelSettings.mdlSettings.GetConfigSettings(Nothing)
            SetMessageTextInfo()

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try

    End Sub

#End Region

#Region "Pb_send click"

    Private Sub pb_send_Click(sender As Object, e As EventArgs) Handles pb_send.Click

        Try
            If Me.PhoneList.CheckedIndices.Count <= 0 Then
                mdlFunctions.ShowMessage("Odaberite barem jedan telefon.", "")
            ElseIf Trim(Me.SMSMessageText.Text) = "" Then
                mdlFunctions.ShowMessage("Odredite poruku.", "")
            Else

                ' Relies on Initialize having set Sett. The text is truncated to the configured
                ' maximum first and trimmed afterwards, so the stored text can be shorter than the
                ' limit.
                _SMSMessage = Trim(Truncate(Me.SMSMessageText.Text, Sett.SMSMaxCharNum))
                _PhoneNumber = GetSelectedData()

                Me.DialogResult = System.Windows.Forms.DialogResult.OK

            End If
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Builds the joined text from display texts, not ids. Checked "A" and "B" give "A;B;", and Mid
    ''' drops the trailing separator to leave "A;B". With nothing checked the result is "".
    ''' </summary>
    Private Function GetSelectedData() As String
        Dim ret As String = ""
        For Each Index As Integer In PhoneList.CheckedIndices
            ret = ret & PhoneList.GetItemText(Index) & ";"
        Next

        If ret <> "" Then
            ret = Mid(ret, 1, Len(ret) - 1)
        End If

        Return ret
    End Function

#End Region

#Region "PersonNote data add"

    Private Sub pb_data_add_Click(sender As Object, e As EventArgs) Handles pb_data_add.Click

        Try
            ' This local hides the PersonDataId property, so the default selection is not changed.
            ' A new entry is created with data type C, and a missing id means nothing was added.
            Dim PersonDataId As Long? = mdlPerson.AddNewPersonData(PersonId, Me, False, New String() {"data_type", "C", "block_data_type", "1"})
            If Not PersonDataId.HasValue Then
                Exit Sub
            End If

            ' Rebinding keeps the earlier checks, and the new entry is checked as well.
            FillPhoneList()
            CheckItemById(PersonDataId)

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try

    End Sub

#End Region

#Region "Fill Phone list"

    Private Sub FillPhoneList()
        Try
            Dim CheckedIds As New List(Of Long)
            ' Checked ids are collected before DataSource is replaced, because rebinding loses the
            ' check states and they are restored by id below.
            If PhoneList.ItemCount > 0 Then
                For Each Index As Integer In Me.PhoneList.CheckedIndices
                    CheckedIds.Add(CLng(PhoneList.GetItemValue(Index)))
                Next
            End If

            Dim DbLayerParam() As ObdaBex.Database.DatabaseLayerParameter = Nothing
            AddDabaseLayerParameter(DbLayerParam, "person_id", ObdaBex.Database.Types.DatabaseLayerDBType.Number, PersonId)
            Dim QueryDataLike As String = "SELECT id, name FROM person_data WHERE data_type IN ('C','P') AND person_id=@person_id"
            Dim pDs As DataTable = Common.GetDataTable(QueryDataLike, DbLayerParam)

            PhoneList.DataSource = pDs

            If CheckedIds.Count > 0 Then
                For Each chk As Long In CheckedIds
                    CheckItemById(chk)
                Next
            End If

            ' A lone phone entry is checked automatically, so the user does not have to pick it.
            If PhoneList.ItemCount = 1 Then
                CheckAll()
            End If

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub SelectDefaultPhone()

        If PersonDataId.HasValue AndAlso PhoneList.ItemCount > 0 Then
            CheckItemById(PersonDataId)
        End If
    End Sub

    ''' <summary>
    ''' Checks only the first item whose value equals Id and then stops. A null Id does nothing.
    ''' </summary>
    Private Sub CheckItemById(Id As Long?)

        If Id.HasValue Then
            For i As Integer = 0 To PhoneList.ItemCount - 1
                If PhoneList.GetItemValue(i).Equals(Id.Value) Then
                    PhoneList.SetItemChecked(i, True)
                    Exit For
                End If
            Next
        End If

    End Sub

#End Region

#Region "Set title"

    Private Sub SetTitle()
        Try

            Dim DbLayerParam() As ObdaBex.Database.DatabaseLayerParameter = Nothing
            AddDabaseLayerParameter(DbLayerParam, "id", ObdaBex.Database.Types.DatabaseLayerDBType.Number, PersonId)
            Dim Q As String = "SELECT name FROM person WHERE id=@id"
            Me.Title.Text = ObdaBex.Functions.Functions.DBNullStr(Common.GetSingleValue(Q, DbLayerParam))

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

#End Region

#Region "Pb check all click"

    Private Sub pb_check_all_Click(sender As Object, e As EventArgs) Handles pb_check_all.Click
        CheckAll()
    End Sub

    Private Sub CheckAll()
        Try
            For i As Integer = 0 To PhoneList.ItemCount - 1
                Me.PhoneList.SetItemChecked(i, True)
            Next
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try

    End Sub


#End Region

    Private Sub SMSMessageText_EditValueChanged(sender As Object, e As EventArgs) Handles SMSMessageText.EditValueChanged
        SetMessageTextInfo()
    End Sub

    Private Sub SetMessageTextInfo()

        ' Shows the trimmed length with group separators, for example 1234 as "1,234" in a culture
        ' that uses commas.
        Me.lblSMSLength.Text = Format(Trim(Me.SMSMessageText.Text).Length, "#,#")

        If Sett IsNot Nothing AndAlso Sett.SMSMaxCharNum <> 0 Then
            Me.lblSMSLength.Text &= " (MAX " & Sett.SMSMaxCharNum.ToString() & ")"

            ' The colour check uses the untrimmed length. With a maximum of 160 and 165 characters
            ' the label reads "165 (MAX 160)" in red.
            If Me.SMSMessageText.Text.Length > Sett.SMSMaxCharNum Then
                lblSMSLength.ForeColor = Color.Red
            Else
                lblSMSLength.ForeColor = Color.Black
            End If
        End If

    End Sub

    ''' <summary>
    ''' Refreshes the label with the currently checked numbers, using the same joining as on send.
    ''' </summary>
    Private Sub Visibility()
        lblSelected.Text = GetSelectedData()

    End Sub

    Private Sub PhoneList_ItemCheck(sender As Object, e As DevExpress.XtraEditors.Controls.ItemCheckEventArgs) Handles PhoneList.ItemCheck
        Visibility()
    End Sub

#Region "Templates"

    Private Sub FillTemplates()
        ' Templates depend on the case project, so without a document the template list stays
        ' unbound.
        If Not DocumentId.HasValue Then
            Exit Sub
        End If

        Dim ProjectId As Long? = mdlCase.GetCaseProjectId(DocumentId.Value)
        Dim Q As String
        Q = "SELECT id, name FROM Project_communication_definition WHERE project_id=@project_id AND active=1 AND data_type='S'"

        Dim DbLayerParam() As ObdaBex.Database.DatabaseLayerParameter = Nothing
        AddDabaseLayerParameter(DbLayerParam, "project_id", ObdaBex.Database.Types.DatabaseLayerDBType.Number, ProjectId)
        Dim dt As DataTable = Common.GetDataTable(Q, DbLayerParam)

        Me.Template.Properties.DataSource = dt
        ' A single active SMS template is selected automatically, which fires
        ' Template_EditValueChanged and fills the message body.
        If Not dt Is Nothing AndAlso dt.Rows.Count = 1 Then
            Me.Template.EditValue = dt.Rows(0)("id")
        End If

    End Sub

    Private Sub Template_EditValueChanged(sender As Object, e As EventArgs) Handles Template.EditValueChanged
        Try
            If Me.Template.EditValue Is Nothing Then
                Exit Sub
            End If

            Dim Q As String = "SELECT body FROM Project_communication_definition WHERE id=@id"

            Dim DbLayerParam() As ObdaBex.Database.DatabaseLayerParameter = Nothing
            AddDabaseLayerParameter(DbLayerParam, "id", ObdaBex.Database.Types.DatabaseLayerDBType.Number, Me.Template.EditValue)
            Dim dr As DataRow = Common.GetDataRow(Q, DbLayerParam)

            If dr Is Nothing Then
                Exit Sub
            End If

            ' Overwrites whatever the user had typed with the template body. A DBNull body goes
            ' through DBNullStr.
            Me.SMSMessageText.Text = ObdaBex.Functions.Functions.DBNullStr(dr.Item("body"))

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try

    End Sub

#End Region

End Class
