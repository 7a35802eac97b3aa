' Edits one project communication definition, where the data type is E-mail or SMS, plus a name,
' subject and body. The pre-bind handler reads the project id from defaults when the primary key
' is empty, or from the stored row otherwise, and applies one-shot data type and lock defaults.
' Load reads the bBlockDataType flag set there, so the lock only takes effect if pre-bind runs
' first. Save requires a type and name, logs an insert or update on a non-negative result and
' closes with OK, while field events splice placeholders into the body at the cursor.
Imports ObdaBex.Functions
Imports Centry
Public Class frmProjectCommunicationDefinition

    ''' <summary>
    ''' Set only in pre-bind when a block_data_type default exists; Load then disables the type
    ''' selector.
    ''' </summary>
    Private bBlockDataType As Boolean = False
    Private ProjectId As Long?

    Private Sub frmProjectCommunicationDefinition_Load(sender As Object, e As EventArgs) Handles Me.Load

        Dim dtById As New DataTable

        dtById.Columns.Add("id")
        dtById.Columns.Add("name")

        ' Data_Type_EditValueChanged compares against these ids, and only E enables the subject.
        dtById.Rows.Add("E", "E-mail")
        dtById.Rows.Add("S", "SMS")

        Data_Type.Properties.DataSource = dtById

        ' An empty primary key means a new record, while an existing one gets an OPEN event log
        ' entry instead.
        If TM.PrimaryKeyValue = "" Then
            If TM.GetDefaultValue("data_type") IsNot Nothing Then
                Data_Type.Focus()
            End If

            If bBlockDataType = True Then
                Data_Type.Enabled = False
                txtName.Focus()
            End If
        Else
            CreateEventLog(DataObjectType.ProjectCommunicationDefinition, eActionMode.OPEN, TM.PrimaryKeyValue, 0L, "")
        End If

    End Sub

    Private Sub TM_TM_Pre_Bind(source As Object, e As ObdaBex.Database.TransactionManager.DataSetEventArgs) Handles TM.TM_Pre_Bind

        If TM.PrimaryKeyValue = "" Then
            ProjectId = CLng(TM.GetDefaultValue("project_id"))
            If TM.GetDefaultValue("data_type") IsNot Nothing Then
                TM.SetTMDefaultValue(Data_Type, TM.GetDefaultValue("data_type").ToString())
                ' Removing the defaults once used keeps a later bind from applying them again.
                TM.DefaultValues.Remove("data_type")
            End If

            If TM.GetDefaultValue("block_data_type") IsNot Nothing Then
                bBlockDataType = True
                TM.DefaultValues.Remove("block_data_type")
            End If

        Else
            ProjectId = DBNullLong(Common.GetSingleValue("project_communication_definition", "project_id", TM.PrimaryKeyValue, "", ""))
        End If

        RF.ProjectId = ProjectId
        RF.Initialize()

    End Sub

    Private Sub Data_Type_EditValueChanged(sender As Object, e As EventArgs) Handles Data_Type.EditValueChanged

        Try
            ' Disabling first means SMS, and any other type than E, leaves the subject off.
            lblSubject.Enabled = False
            Subject.Enabled = False

            ' A null EditValue throws on ToString, and the Catch reports it.
            Select Case Data_Type.EditValue.ToString
                Case "E"
                    lblSubject.Enabled = True
                    Subject.Enabled = True
            End Select

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try

    End Sub

    Private Sub pb_spremi_Click(sender As Object, e As EventArgs) Handles pb_spremi.Click

        If DBNullStr(Data_Type.EditValue) = "" OrElse txtName.Text = "" Then
            ShowMessage("Odredite vrstu predloška i naziv.", "")
            txtName.Focus()
            Return
        End If

        Dim eAction As eActionMode
        ' Decided before saving, because the key value is read again afterwards for the log entry.
        If TM.PrimaryKeyValue <> "" Then
            eAction = eActionMode.UPDATE
        Else
            eAction = eActionMode.INSERT
        End If

        ' A negative save result leaves the dialog open and writes no log.
        If TM.Command(ObdaBex.Database.TransactionManager.CommandType.Save) >= 0 Then
            CreateEventLog(DataObjectType.ProjectCommunicationDefinition, eAction, TM.PrimaryKeyValue, 0L, "")
            Me.DialogResult = DialogResult.OK
        End If

    End Sub


    Private Sub RF_OnAddField(source As Object, e As EventArgs, FieldName As String, Format As String) Handles RF.OnAddField
        AddField(FieldName, Format)
    End Sub

    Private Sub AddField(FieldName As String, Format As String)
        Dim lenFormat As Integer = 0
        Dim sFormat As String = ""
        Dim SelectionStart As Integer = Body.SelectionStart
        Dim SelectionLength As Integer = Body.SelectionLength
        ' The selection is replaced. For example, with Body "Hi X", cursor 3 and 1 character
        ' selected, FieldName Name and Format d, the result is "Hi [#Name,d#]".
        sFormat = Mid(Body.Text, 1, SelectionStart) & "[#" & FieldName
        If Format <> "" Then
            sFormat &= "," & Format
            lenFormat = (Len(Format) + 1)
        End If
        sFormat &= "#]" & Mid(Body.Text, SelectionStart + SelectionLength + 1)
        Body.Text = sFormat
        Body.Focus()
        ' The 4 counts the "[#" and "#]" markers, so the cursor lands after the placeholder. In
        ' the example that is 3+4+2+4=13.
        Body.SelectionStart = SelectionStart + Len(FieldName) + lenFormat + 4
        Body.SelectionLength = 0
    End Sub

End Class
