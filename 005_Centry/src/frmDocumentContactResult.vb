''' <summary>
''' Records a contact result for a document (action date, result and outcome), validates it on save
''' and closes with OK. Only in single-entry mode does it save through TM and write an event log; in
''' multi-entry mode it returns without saving. Defaults are applied only to new records before
''' binding. The outcome list is reloaded for the chosen contact result each time it drops down.
''' </summary>
Public Class frmDocumentContactResult

    Private _MultiEntry As Boolean = False
    Public Property MultiEntry As Boolean
        Get
            Return _MultiEntry
        End Get
        Set(value As Boolean)
            _MultiEntry = value
            If _MultiEntry Then
                ' Multi-entry starts from the current date and time, while a new single record
                ' defaults to today's date in pre-bind.
                ContactDate.DateTime = Now()
            End If
        End Set
    End Property

    Public WriteOnly Property CaseCount As Integer
        Set(value As Integer)
            txtCaseCount.Text = value
        End Set
    End Property

    Private Sub pb_spremi_Click(sender As Object, e As EventArgs) Handles pb_spremi.Click
        If ContactDate.EditValue Is Nothing Then
            MsgBox("Odredite datum radnje.", MsgBoxStyle.Critical)
            Exit Sub
        ElseIf Not ContactResult.IdExists Then
            MsgBox("Odredite rezultat kontakta.", MsgBoxStyle.Critical)
            Exit Sub
        End If

        If Not MultiEntry Then
            ' The mode is read before saving because the save may fill the primary key; an empty
            ' key means INSERT.
            Dim ActionMode As eActionMode = IIf(TM.PrimaryKeyValue <> "", eActionMode.UPDATE, eActionMode.INSERT)
            ' A negative result means the save failed, so the dialog stays open and nothing is
            ' logged.
            If TM.Command(ObdaBex.Database.TransactionManager.CommandType.Save) >= 0 Then
                CreateEventLog(DataObjectType.DocumentPersonContactResult, ActionMode, TM.PrimaryKeyValue, 0, "")
            Else
                Exit Sub
            End If
        End If

        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub TM_TM_Pre_Bind(source As Object, e As ObdaBex.Database.TransactionManager.DataSetEventArgs) Handles TM.TM_Pre_Bind
        ' Defaults apply only when the key is empty, so an edited record keeps its stored values.
        If TM.PrimaryKeyValue = "" Then
            TM.SettmDefaultValue(ContactDate, Now.Date)
            TM.SettmDefaultValue(UserId, LoggedUserID)
        End If
    End Sub

    Private Sub Outcome_EditValueChanged(sender As Object, e As EventArgs) Handles Outcome.EditValueChanged
        If Not Outcome.EditValue Is Nothing Then
            ' Copies the outcome's display text, not its key, into OutcomeText.
            OutcomeText.Text = Outcome.Text
        End If
    End Sub

    Private Sub Outcome_QueryPopUp(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Outcome.QueryPopUp
        ' With no contact result chosen, the previous outcome list stays in place.
        If ContactResult.ID.HasValue Then
            Dim Parameters As ObdaBex.Database.DatabaseLayerParameter() = Nothing
            AddDabaseLayerParameter(Parameters, "contact_result_id", ObdaBex.Database.Types.DatabaseLayerDBType.Number, ContactResult.ID)
            Dim sSQL As String = "SELECT id, name FROM contact_result_outcome WHERE contact_result_id=@contact_result_id ORDER BY NAME"
            Outcome.Properties.DataSource = Common.GetDataTable(sSQL, Parameters)
        End If
    End Sub


End Class
