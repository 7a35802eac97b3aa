' Saves one survey control definition from this form and prepares the form's state before data
' binding. Save checks the input according to the control kind held in sControl and commits the
' main record through TM inside a transaction. It then writes the event log and runs follow-up
' UPDATEs on Project_survey, keyed by TM.PrimaryKeyValue. TM_TM_Pre_Bind runs first: it moves the
' values passed in TM.DefaultValues (project, kind, parent, group parent, position, font) into
' form variables, which Save reads later. The other handlers keep checkbox captions in step with
' their state, apply decimal precision to the numeric editors and fill the format drop-downs.
Imports ObdaBex.Functions, ObdaBex.Database
Imports Centry.mdlFunctions, Centry.mdlEnumerators, Centry.mdlVariables
Imports DevExpress.XtraEditors, System.IO, DevExpress.XtraRichEdit.API.Native

Partial Public Class frmSurvey
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents recLabel As DevExpress.XtraRichEdit.RichEditControl

    Private Sub Save()
        ' Group and Label controls skip both name checks. Every other kind needs a non-empty
        ' txtName, and a True result from CheckSurveyNames stops the save with the duplicate-name
        ' message.
        If sControl <> "Group" AndAlso sControl <> "Label" Then
            If IsFieldValueValid(txtName) = False Then
                MessageBox.Show("Upišite naziv.")
                Exit Sub
            End If

            If CheckSurveyNames() Then
                MessageBox.Show("Postoji kontrola s tim nazivom.")
                Exit Sub
            End If
        End If

        ' Labels take their text from the rich edit control and all other kinds from memoEditText.
        ' Empty text stops the save before any database work is done.
        If sControl = "Label" Then
            If IsFieldValueValid(recLabel) = False Then
                MessageBox.Show("Upišite tekst kontrole.")
                Exit Sub
            End If
        Else
            If IsFieldValueValid(memoEditText) = False Then
                MessageBox.Show("Upišite tekst kontrole.")
                Exit Sub
            End If
        End If

        Dim bCommitted As Boolean = False
        Try
            Dim eActionMode_ As eActionMode

            ' The mode is decided before the save runs, because after an insert TM.PrimaryKeyValue
            ' already holds the new key and could no longer tell an insert from an update. The
            ' mode is only passed on to the event log.
            If TM.PrimaryKeyValue <> "" Then
                eActionMode_ = eActionMode.UPDATE
            Else
                eActionMode_ = eActionMode.INSERT
            End If

            ' Only the TM save runs inside the transaction. A negative result from Command rolls
            ' it back and exits without setting DialogResult, so the form stays open.
            Common.BeginTransaction()
            If TM.Command(TransactionManager.CommandType.Save) < 0 Then
                Common.RollbackTransaction()
                Exit Sub
            End If
            Common.CommitTransaction()
            ' Once this flag is set, the Catch block skips the rollback. A follow-up UPDATE that
            ' throws must not try to roll back a transaction that is already committed.
            bCommitted = True

            ' The log entry is written after the commit, so it uses the key assigned by the save,
            ' which matters for inserts.
            CreateEventLog(DataObjectType.ProjectSurvey, eActionMode_, TM.PrimaryKeyValue, 0, "")

            Dim sSqlUpdate As String
            Dim arrStaticParameters() As DatabaseLayerParameter

            'project_id i object_type
            If iProjectId > 0 Then
                ' Runs only when a project_id default was passed in. It stamps the row with its
                ' project and stores sControl as object_type, which is how the control kind
                ' reaches the database.
                sSqlUpdate = "UPDATE Project_survey SET project_id = @project_id, object_type = @object_type WHERE id = @id"
                ReDim arrStaticParameters(3)
                arrStaticParameters(0) = New DatabaseLayerParameter("@id", Types.DatabaseLayerDBType.Number)
                arrStaticParameters(0).Value = TM.PrimaryKeyValue

                arrStaticParameters(1) = New DatabaseLayerParameter("@project_id", Types.DatabaseLayerDBType.Number)
                arrStaticParameters(1).Value = iProjectId

                arrStaticParameters(2) = New DatabaseLayerParameter("@object_type", Types.DatabaseLayerDBType.Char)
                arrStaticParameters(2).Value = sControl

                Common.ExecuteSQL(sSqlUpdate, arrStaticParameters)
            End If

            'parent_object_id
            If iParentId > 0 Then
                ' Runs only when a parent_id default was supplied. Otherwise parent_object_id
                ' keeps whatever value the TM save left in it.
                sSqlUpdate = "UPDATE Project_survey SET parent_object_id = @parent_object_id WHERE id = @id"
                ReDim arrStaticParameters(2)
                arrStaticParameters(0) = New DatabaseLayerParameter("@id", Types.DatabaseLayerDBType.Number)
                arrStaticParameters(0).Value = TM.PrimaryKeyValue

                arrStaticParameters(1) = New DatabaseLayerParameter("@parent_object_id", Types.DatabaseLayerDBType.Number)
                arrStaticParameters(1).Value = iParentId

                Common.ExecuteSQL(sSqlUpdate, arrStaticParameters)
            End If

            If sControl = "Label" Then
                ' Labels store the plain Text of recLabel, without its formatting, in
                ' unformated_text. Position is stored here as passed, even when it is 0.
                sSqlUpdate = "UPDATE Project_survey SET unformated_text = @unformated_text, position = @position WHERE id = @id"
                ReDim arrStaticParameters(3)

                arrStaticParameters(0) = New DatabaseLayerParameter("@unformated_text", Types.DatabaseLayerDBType.Char)
                arrStaticParameters(0).Value = recLabel.Text

                arrStaticParameters(1) = New DatabaseLayerParameter("@id", Types.DatabaseLayerDBType.Number)
                arrStaticParameters(1).Value = TM.PrimaryKeyValue

                arrStaticParameters(2) = New DatabaseLayerParameter("@position", Types.DatabaseLayerDBType.Number)
                arrStaticParameters(2).Value = iPosition

                Common.ExecuteSQL(sSqlUpdate, arrStaticParameters)
            End If

            ' The shared statement is built for every kind, but only non-Group kinds execute it.
            ' Group uses its own statement below.
            sSqlUpdate = "UPDATE Project_survey SET default_value = @default_value, position = @position, font_name = @font_name, font_size = @font_size, " &
                        " add_empty_row = @add_empty_row, radio_group = @radio_group WHERE id = @id"

            ' The parameter slots are: 0 id, 1 default_value, 2 position, 3 font_name, 4
            ' font_size, 5 add_empty_row, 6 radio_group.
            ReDim arrStaticParameters(6)

            arrStaticParameters(0) = New DatabaseLayerParameter("@id", Types.DatabaseLayerDBType.Number)
            arrStaticParameters(0).Value = TM.PrimaryKeyValue

            arrStaticParameters(1) = New DatabaseLayerParameter("@default_value", Types.DatabaseLayerDBType.Char)

            arrStaticParameters(2) = New DatabaseLayerParameter("@position", Types.DatabaseLayerDBType.Number)

            arrStaticParameters(3) = New DatabaseLayerParameter("@font_name", Types.DatabaseLayerDBType.Char)

            arrStaticParameters(4) = New DatabaseLayerParameter("@font_size", Types.DatabaseLayerDBType.Number)

            arrStaticParameters(5) = New DatabaseLayerParameter("@add_empty_row", Types.DatabaseLayerDBType.Boolean)
            ' Both boolean columns start as NULL and only the Odabir branch sets them, so every
            ' other kind stores NULL there.
            arrStaticParameters(5).Value = DBNull.Value

            arrStaticParameters(6) = New DatabaseLayerParameter("@radio_group", Types.DatabaseLayerDBType.Boolean)
            arrStaticParameters(6).Value = DBNull.Value

            ' A non-positive position is stored as NULL. For example, when no position default was
            ' passed, iPosition stays 0 and the column becomes NULL.
            If iPosition > 0 Then
                arrStaticParameters(2).Value = iPosition
            Else
                arrStaticParameters(2).Value = DBNull.Value
            End If

            If sControl = "Label" Then
                ' Labels clear the default value and both font columns.
                arrStaticParameters(1).Value = DBNull.Value
                arrStaticParameters(3).Value = DBNull.Value
                arrStaticParameters(4).Value = DBNull.Value
            End If

            If sControl = "TextBox" Then
                ' Both branches of this IIf give the text itself, so an empty box stores an empty
                ' string, not NULL. The font editors fall back to DBNull when they hold no value.
                arrStaticParameters(1).Value = IIf(txtDefault.Text <> "", txtDefault.Text, "")
                arrStaticParameters(3).Value = IIf(txtFontName.EditValue IsNot Nothing, txtFontName.EditValue, DBNull.Value)
                arrStaticParameters(4).Value = IIf(calcEditFontSize.EditValue IsNot Nothing, calcEditFontSize.EditValue, DBNull.Value)
            End If

            If sControl = "Odabir" Then
                arrStaticParameters(1).Value = IIf(ddlDefault.Text <> "", ddlDefault.Text, "")
                arrStaticParameters(3).Value = IIf(txtFontName.EditValue IsNot Nothing, txtFontName.EditValue, DBNull.Value)
                arrStaticParameters(4).Value = IIf(calcEditFontSize.EditValue IsNot Nothing, calcEditFontSize.EditValue, DBNull.Value)
                ' For Odabir, the two checkboxes fill the boolean columns. Every item row in
                ' dtChooseItems is then stamped with the saved key before the table is written to
                ' project_survey_list, so items of a newly inserted control are linked to its new
                ' id.
                arrStaticParameters(5).Value = chkAddEmptyRow.Checked
                arrStaticParameters(6).Value = chkRadioGroup.Checked

                FillDataColumnWithValue(dtChooseItems, "project_survey_id", TM.PrimaryKeyValue)
                Common.UpdateDataTable("project_survey_list", dtChooseItems, "", Nothing, Nothing, False, Types.DatabaseLayerDBType.Number)
            End If

            If sControl = "CheckBox" Then
                ' The CheckBox default is chkDefault.Text, which the CheckedChanged handler below
                ' keeps at "True" or "False" to match the check state.
                arrStaticParameters(1).Value = IIf(chkDefault.Text <> "", chkDefault.Text, "")
                arrStaticParameters(3).Value = IIf(txtFontName.EditValue IsNot Nothing, txtFontName.EditValue, DBNull.Value)
                arrStaticParameters(4).Value = IIf(calcEditFontSize.EditValue IsNot Nothing, calcEditFontSize.EditValue, DBNull.Value)
            End If

            If sControl = "Date" Then
                ' Date and Numeric defaults take the editor's value, with NULL when the editor is
                ' empty.
                arrStaticParameters(1).Value = IIf(dateEditDefault.EditValue IsNot Nothing, dateEditDefault.EditValue, DBNull.Value)
                arrStaticParameters(3).Value = IIf(txtFontName.EditValue IsNot Nothing, txtFontName.EditValue, DBNull.Value)
                arrStaticParameters(4).Value = IIf(calcEditFontSize.EditValue IsNot Nothing, calcEditFontSize.EditValue, DBNull.Value)
            End If

            If sControl = "Numeric" Then
                arrStaticParameters(1).Value = IIf(calcEditDefault.EditValue IsNot Nothing, calcEditDefault.EditValue, DBNull.Value)
                arrStaticParameters(3).Value = IIf(txtFontName.EditValue IsNot Nothing, txtFontName.EditValue, DBNull.Value)
                arrStaticParameters(4).Value = IIf(calcEditFontSize.EditValue IsNot Nothing, calcEditFontSize.EditValue, DBNull.Value)

            End If

            If sControl = "Group" Then
                ' A Group with no parent control runs no statement in this block. Otherwise
                ' parent_object_value is taken from the editor that matches the parent's kind:
                ' text for Odabir and TextBox, a Boolean for CheckBox, the edit value for Date and
                ' Numeric, and NULL for Label.
                If sGroupParentControl <> "" Then
                    sSqlUpdate = "UPDATE Project_survey SET parent_object_value = @parent_object_value, position = @position WHERE id = @id"
                    ReDim arrStaticParameters(3)

                    arrStaticParameters(0) = New DatabaseLayerParameter("@parent_object_value", Types.DatabaseLayerDBType.Char)
                    If sGroupParentControl = "Odabir" Then
                        arrStaticParameters(0).Value = IIf(ddlVisibilityCondition.Text <> "", ddlVisibilityCondition.Text, "")
                    ElseIf sGroupParentControl = "CheckBox" Then
                        arrStaticParameters(0).Value = chkVisibilityCondition.Checked
                    ElseIf sGroupParentControl = "TextBox" Then
                        arrStaticParameters(0).Value = IIf(txtVisibilityCondition.Text <> "", txtVisibilityCondition.Text, "")
                    ElseIf sGroupParentControl = "Label" Then
                        arrStaticParameters(0).Value = DBNull.Value
                    ElseIf sGroupParentControl = "Date" Then
                        arrStaticParameters(0).Value = IIf(dateVisibilityCondition.EditValue IsNot Nothing, dateVisibilityCondition.EditValue, DBNull.Value)
                    ElseIf sGroupParentControl = "Numeric" Then
                        arrStaticParameters(0).Value = IIf(calcVisibilityCondition.EditValue IsNot Nothing, calcVisibilityCondition.EditValue, DBNull.Value)
                    End If


                    arrStaticParameters(1) = New DatabaseLayerParameter("@id", Types.DatabaseLayerDBType.Number)
                    arrStaticParameters(1).Value = TM.PrimaryKeyValue

                    arrStaticParameters(2) = New DatabaseLayerParameter("@position", Types.DatabaseLayerDBType.Number)
                    arrStaticParameters(2).Value = iPosition

                    Common.ExecuteSQL(sSqlUpdate, arrStaticParameters)
                End If
            Else
                ' Every non-Group kind, Label included, writes the shared statement here. For a
                ' Label, this repeats the position update with the same rule as above.
                Common.ExecuteSQL(sSqlUpdate, arrStaticParameters)
            End If

        Catch ex As Exception
            Errors.Message(ex, True)
            ' Errors.Message reports the exception. A rollback happens only if the failure came
            ' before the commit.
            If Not bCommitted Then Common.RollbackTransaction()
            Exit Sub
        End Try
        ' This line is not reached after the Catch, so the dialog stays open when a follow-up
        ' UPDATE threw. The validation exits, a failed save and any error keep the form open.
        DialogResult = DialogResult.OK

    End Sub

    ''' <summary>
    ''' Runs before TM binds its data. Each recognised key is copied into a form variable and then
    ''' removed from DefaultValues, so it no longer sits there when binding goes on. Keys that are
    ''' absent leave their variables unchanged.
    ''' </summary>
    Private Sub TM_TM_Pre_Bind(source As Object, e As ObdaBex.Database.TransactionManager.DataSetEventArgs) Handles TM.TM_Pre_Bind

        ' When DefaultValues is Nothing, none of the form variables is touched.
        If TM.DefaultValues IsNot Nothing Then

            Dim DefaultObject As Object
            DefaultObject = TM.GetDefaultValue("project_id")

            If DefaultObject IsNot Nothing Then
                iProjectId = TM.GetDefaultValue("project_id")
                TM.DefaultValues.Remove("project_id")
            End If

            DefaultObject = TM.GetDefaultValue("object")

            If DefaultObject IsNot Nothing Then
                sControl = TM.GetDefaultValue("object").ToString
                TM.DefaultValues.Remove("object")
            End If

            DefaultObject = TM.GetDefaultValue("parent_id")

            If DefaultObject IsNot Nothing Then
                iParentId = TM.GetDefaultValue("parent_id")
                TM.DefaultValues.Remove("parent_id")
            End If

            DefaultObject = TM.GetDefaultValue("group_parent_id")

            If DefaultObject IsNot Nothing Then
                ' group_parent_id and position go through CInt, so a value that cannot be
                ' converted throws here.
                iGroupParentId = CInt(TM.GetDefaultValue("group_parent_id"))
                TM.DefaultValues.Remove("group_parent_id")
            End If

            DefaultObject = TM.GetDefaultValue("group_parent_control")

            If DefaultObject IsNot Nothing Then
                sGroupParentControl = TM.GetDefaultValue("group_parent_control").ToString
                TM.DefaultValues.Remove("group_parent_control")
            End If

            DefaultObject = TM.GetDefaultValue("position")

            If DefaultObject IsNot Nothing Then
                iPosition = CInt(TM.GetDefaultValue("position"))
                TM.DefaultValues.Remove("position")
            End If

            DefaultObject = TM.GetDefaultValue("font")

            If DefaultObject IsNot Nothing Then
                sDefaultFont = TM.GetDefaultValue("font")
                TM.DefaultValues.Remove("font")
            End If

            ' font_size is looked up by key index rather than by a Nothing check like the other
            ' keys. The value goes through DBNullLong, and any result of 4 or less is replaced by
            ' 10. For example, 4 becomes 10 and 8 stays 8.
            If TM.DefaultValues.IndexOfKey("font_size") >= 0 Then
                dFontSize = DBNullLong(TM.GetDefaultValue("font_size"))

                If dFontSize <= 4 Then
                    dFontSize = 10
                End If

                TM.DefaultValues.Remove("font_size")
            End If

        End If

    End Sub

    Private Sub gcChoose_KeyDown(sender As Object, e As KeyEventArgs) Handles gcChoose.KeyDown
        ' The Delete key removes the selected rows from the choice grid view.
        If e.KeyCode = Keys.Delete Then gvChoose.DeleteSelectedRows()
    End Sub

    ''' <summary>
    ''' One handler serves four checkboxes and refreshes both captions on every change. Changes to
    ''' chkRadioGroup or chkAddEmptyRow therefore only re-sync the other two captions. The captions
    ''' matter because Save stores chkDefault.Text and the group logic reads
    ''' chkVisibilityCondition.Checked.
    ''' </summary>
    Private Sub chkVisibilityCondition_CheckedChanged(sender As Object, e As EventArgs) Handles chkVisibilityCondition.CheckedChanged, chkDefault.CheckedChanged, chkRadioGroup.CheckedChanged, chkAddEmptyRow.CheckedChanged
        If chkVisibilityCondition.Checked = False Then
            chkVisibilityCondition.Text = "False"
        Else
            chkVisibilityCondition.Text = "True"
        End If

        If chkDefault.Checked = False Then
            chkDefault.Text = "False"
        Else
            chkDefault.Text = "True"
        End If
    End Sub

    Private Sub calcEditNumericDecimals_EditValueChanged(sender As Object, e As EventArgs) Handles calcEditNumericDecimals.EditValueChanged
        ' The mask is applied only when a decimals value exists and the editor is visible.
        ' SetCalcEditMask calls ToString on that value, so a Nothing value would throw there.
        If calcEditNumericDecimals.EditValue IsNot Nothing AndAlso calcEditNumericDecimals.Visible Then
            SetCalcEditMask()
        End If
    End Sub
    ''' <summary>
    ''' Gives the from, to and default numeric editors the same precision and "n" format string. For
    ''' example, 2 decimals produces "n2", so 1234.5 displays as 1,234.50, with separators taken
    ''' from the current culture.
    ''' </summary>
    Private Sub SetCalcEditMask(Optional ByVal mask As String = "")

        calcEditFrom.Properties.Precision = calcEditNumericDecimals.EditValue
        calcEditFrom.Properties.Mask.EditMask = "n" + calcEditNumericDecimals.EditValue.ToString
        calcEditFrom.Properties.DisplayFormat.FormatString = "n" + calcEditNumericDecimals.EditValue.ToString
        calcEditFrom.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        calcEditFrom.Properties.EditFormat.FormatString = "n" + calcEditNumericDecimals.EditValue.ToString
        calcEditFrom.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric

        calcEditTo.Properties.Precision = calcEditNumericDecimals.EditValue
        calcEditTo.Properties.EditMask = "n" + calcEditNumericDecimals.EditValue.ToString
        calcEditTo.Properties.DisplayFormat.FormatString = "n" + calcEditNumericDecimals.EditValue.ToString
        calcEditTo.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        calcEditTo.Properties.EditFormat.FormatString = "n" + calcEditNumericDecimals.EditValue.ToString
        calcEditTo.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric

        calcEditDefault.Properties.Precision = calcEditNumericDecimals.EditValue
        calcEditDefault.Properties.EditMask = "n" + calcEditNumericDecimals.EditValue.ToString
        calcEditDefault.Properties.DisplayFormat.FormatString = "n" + calcEditNumericDecimals.EditValue.ToString
        calcEditDefault.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        calcEditDefault.Properties.EditFormat.FormatString = "n" + calcEditNumericDecimals.EditValue.ToString
        calcEditDefault.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    End Sub
    ''' <summary>
    ''' Appends one item per row of GetDateTimeFormat, taken from its date_format column. Items are
    ''' added without clearing the list first, so a second call adds duplicates.
    ''' </summary>
    Private Sub FillDateFormat()
        Dim dt As New DataTable
        dt = GetDateTimeFormat()

        For Each row As DataRow In dt.Rows
            ddlDateFormat.Properties.Items.Add(row("date_format"))
        Next

    End Sub
    ''' <summary>
    ''' Works the same way as the date list, reading the num_format column of GetNumericFormat into
    ''' ddlCalcFormat.
    ''' </summary>
    Private Sub FillCalcFormat()
        Dim dt As New DataTable
        dt = GetNumericFormat()

        For Each row As DataRow In dt.Rows
            ddlCalcFormat.Properties.Items.Add(row("num_format"))
        Next

    End Sub
    Private Sub ddlDateFormat_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ddlDateFormat.SelectedIndexChanged
        ' SetDateEditMask runs only while the date format drop-down is visible.
        If ddlDateFormat IsNot Nothing AndAlso ddlDateFormat.Visible Then
            Call SetDateEditMask()

        End If
    End Sub
End Class
