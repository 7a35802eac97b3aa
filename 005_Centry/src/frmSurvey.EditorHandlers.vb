' Keeps a survey question's editors consistent with each other. The date-format dropdown supplies
' the mask, edit format and display format for the three date editors. The From and To editors
' bound the default value: date bounds go straight onto the default date editor, while numeric
' bounds are held in the dNumericMin and dNumericMax fields and checked when the default number
' changes. The remaining handlers toggle the font panel, prefill the statistic name, and pick a
' chart type through a reduced DevExpress chart wizard.
Imports DevExpress.XtraCharts
Imports DevExpress.XtraCharts.Wizard
Imports DevExpress.XtraCharts.Native
Imports ObdaBex.Workspace
Imports ObdaBex.Functions

Partial Public Class frmSurvey
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' One format string serves as mask, edit format and display format, so typed and displayed
    ''' dates match. The text is copied when this runs, so it must run again after ddlDateFormat
    ''' changes.
    ''' </summary>
    Private Sub SetDateEditMask()
        CType(dateEditFrom.Properties, DevExpress.XtraEditors.Repository.RepositoryItemTextEdit).Mask.EditMask = ddlDateFormat.Text
        dateEditFrom.Properties.EditFormat.FormatString = ddlDateFormat.Text
        dateEditFrom.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        dateEditFrom.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        dateEditFrom.Properties.DisplayFormat.FormatString = ddlDateFormat.Text

        CType(dateEditTo.Properties, DevExpress.XtraEditors.Repository.RepositoryItemTextEdit).Mask.EditMask = ddlDateFormat.Text
        dateEditTo.Properties.EditFormat.FormatString = ddlDateFormat.Text
        dateEditTo.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        dateEditTo.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        dateEditTo.Properties.DisplayFormat.FormatString = ddlDateFormat.Text

        CType(dateEditDefault.Properties, DevExpress.XtraEditors.Repository.RepositoryItemTextEdit).Mask.EditMask = ddlDateFormat.Text
        dateEditDefault.Properties.EditFormat.FormatString = ddlDateFormat.Text
        dateEditDefault.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        dateEditDefault.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        dateEditDefault.Properties.DisplayFormat.FormatString = ddlDateFormat.Text
    End Sub

    ''' <summary>
    ''' The chosen From date becomes the default editor's MinValue. A DBNull value or a hidden
    ''' editor leaves the previous bound in place.
    ''' </summary>
    Private Sub dateEditFrom_EditValueChanged(sender As Object, e As EventArgs) Handles dateEditFrom.EditValueChanged
        If Not dateEditFrom Is Nothing Then
            If Not IsDBNull(dateEditFrom.EditValue) AndAlso dateEditFrom.Visible = True Then
                dateEditDefault.Properties.MinValue = dateEditFrom.EditValue
            End If
        End If
    End Sub

    ''' <summary>
    ''' Mirrors the From handler: the To date becomes the default editor's MaxValue, under the same
    ''' DBNull and visibility conditions.
    ''' </summary>
    Private Sub dateEditTo_EditValueChanged(sender As Object, e As EventArgs) Handles dateEditTo.EditValueChanged
        If Not dateEditTo Is Nothing Then
            If Not IsDBNull(dateEditTo.EditValue) AndAlso dateEditTo.Visible = True Then
                dateEditDefault.Properties.MaxValue = dateEditTo.EditValue
            End If
        End If
    End Sub

    ''' <summary>
    ''' Stores the lower numeric bound in a field that calcEditDefault_EditValueChanged reads. It
    ''' updates only while the editor is visible.
    ''' </summary>
    Private Sub calcEditFrom_EditValueChanged(sender As Object, e As EventArgs) Handles calcEditFrom.EditValueChanged
        If Not calcEditFrom Is Nothing Then
            If Not IsDBNull(calcEditFrom.EditValue) AndAlso calcEditFrom.Visible = True Then
                dNumericMin = calcEditFrom.EditValue
            End If
        End If
    End Sub

    ''' <summary>
    ''' Unlike the From handler, this has no Visible check, so dNumericMax tracks the To editor even
    ''' while it is hidden.
    ''' </summary>
    Private Sub calcEditTo_EditValueChanged(sender As Object, e As EventArgs) Handles calcEditTo.EditValueChanged
        If Not calcEditTo Is Nothing Then
            If Not IsDBNull(calcEditTo.EditValue) Then
                dNumericMax = calcEditTo.EditValue
            End If
        End If
    End Sub

    ''' <summary>
    ''' This handler is also wired to calcVisibilityCondition, but it always validates
    ''' calcEditDefault whichever control raised the event.
    ''' </summary>
    Private Sub calcEditDefault_EditValueChanged(sender As Object, e As EventArgs) Handles calcVisibilityCondition.EditValueChanged, calcEditDefault.EditValueChanged
        If Not calcEditDefault Is Nothing Then
            If Not IsDBNull(calcEditDefault.EditValue) AndAlso calcEditDefault.Visible = True Then
                ' Clamp to the lower bound first, then the upper. With From 10 and To 50, a
                ' default of 5 becomes 10 and 80 becomes 50. The lower bound stays 0 until the From
                ' editor gets a value; the upper bound follows the To editor, also when a loaded
                ' question fills it, and applies only while it holds a value.
                If calcEditDefault.EditValue < dNumericMin Then
                    ' Warns the user that the value is below the defined minimum, then replaces it
                    ' with that minimum.
                    MessageBox.Show("Vrijednost je manja od definirane minimalne vrijednosti.")
                    calcEditDefault.EditValue = dNumericMin
                End If
                If Not Is_Nothing(calcEditTo.EditValue) AndAlso calcEditDefault.EditValue > dNumericMax Then
                    MessageBox.Show("Vrijednost je veća od definirane maksimalne vrijednosti.")
                    calcEditDefault.EditValue = dNumericMax
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reapplies the numeric mask only while the format dropdown is shown.
    ''' </summary>
    Private Sub ddlCalcFormat_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ddlCalcFormat.SelectedIndexChanged
        If Not ddlCalcFormat Is Nothing Then
            If ddlCalcFormat.Visible = True Then
                SetCalcEditMask("")
            End If
        End If
    End Sub
    ''' <summary>
    ''' While the project font is in use, the custom font controls are disabled so they cannot be
    ''' edited.
    ''' </summary>
    Private Sub chkUseProjectFont_CheckedChanged(sender As Object, e As EventArgs) Handles chkUseProjectFont.CheckedChanged
        If chkUseProjectFont.Checked = True Then
            panelFont.Enabled = False
        Else
            panelFont.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Fills the statistic name from the name only when it is empty, so text the user typed there
    ''' survives later focus changes.
    ''' </summary>
    Private Sub txtName_LostFocus(sender As Object, e As EventArgs) Handles txtName.LostFocus
        If txtStatistic.Text = "" Then
            txtStatistic.Text = txtName.Text
        End If
    End Sub

    ''' <summary>
    ''' Builds a temporary chart holding one series of the current type, so the wizard opens on that
    ''' type. The wizard's second group and pages 1 to 3 of the first group are removed, leaving
    ''' only its first page.
    ''' </summary>
    Private Sub ChooseChartType()
        Dim chartControl As ChartControl = New ChartControl()
        Dim type As ViewType
        ' With no stored type, no series is added. The Count check after the dialog then prevents
        ' any write-back.
        If txt_chart_type.Text <> "" Then
            type = SeriesViewFactory.GetViewType(txt_chart_type.Text)
            Dim series As Series = New Series("Series", type)
            chartControl.Series.Add(series)
        End If

        Dim wizard As ChartWizard = New ChartWizard(chartControl)
        wizard.UnregisterGroup(wizard.Groups(1))

        Dim group As WizardGroup = wizard.Groups(0)
        ' Pages are removed from the highest index down, so each removal leaves the lower indices
        ' unchanged.
        group.UnregisterPage(group.Pages(3))
        group.UnregisterPage(group.Pages(2))
        group.UnregisterPage(group.Pages(1))

        If wizard.ShowDialog() = DialogResult.OK AndAlso chartControl.Series.Count > 0 Then
            ' The view's ToString text is what SeriesViewFactory.GetViewType reads on the next
            ' call, so the choice round-trips through txt_chart_type.
            txt_chart_type.Text = chartControl.Series(0).View.ToString()
        End If
        ' Only the type name is kept; the temporary chart is released here.
        chartControl.Dispose()
    End Sub
    Private Sub pb_chart_type_Click(sender As Object, e As EventArgs) Handles pb_chart_type.Click
        ChooseChartType()
    End Sub

End Class
