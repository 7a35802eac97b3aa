' Sets up the survey item editor form when it loads. When a primary key is set, the item's type,
' parent, project and position are read from project_survey. Each Visibility helper is then called
' with True only for the matching type, which sets the panels, title, icon, tab order and form
' size. For "Odabir" items, the options in dtChooseItems are loaded from project_survey_list and
' copied into the ddlDefault dropdown, and the table's events keep that dropdown in step with grid
' edits. Date and numeric items load their stored default, and opening an existing record is
' logged.
Imports ObdaBex.Utilities
Imports ObdaBex.Database
Imports ObdaBex.Workspace
Imports ObdaBex.Functions
Imports ObdaBex.VoIP
Imports DevExpress
Imports DevExpress.XtraRichEdit.API.Native
Imports System.Drawing.Printing
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Web
Imports DevExpress.Office.Utils
Imports DevExpress.Office.Forms
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraRichEdit.Internal
Imports DevExpress.XtraPrinting
Imports System.Security.Policy
Imports DevExpress.Utils
Imports ObdaBex.Licensing

Partial Public Class frmSurvey
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents panelPodaciTextBox As System.Windows.Forms.Panel
    Friend WithEvents panelPodaciNumeric As System.Windows.Forms.Panel
    Friend WithEvents panelPodaciDate As System.Windows.Forms.Panel
    Friend WithEvents calcTxtLength As ObdaBex.Workspace.ElreVexCalcEdit
    Friend WithEvents panelPodaciDropDown As System.Windows.Forms.Panel
    Friend WithEvents ElreVexSpaceLabel1 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents panelPodaciCheck As System.Windows.Forms.Panel
    Friend WithEvents ElreVexSpaceLabel3 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents lblChoose As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel2 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents panelPodaciGroup As System.Windows.Forms.Panel
    Friend WithEvents ElreVexSpaceLabel4 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents panelTitle As ObdaBex.Workspace.ElreVexPanelControl
    Friend WithEvents lblTitle As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents picEdit As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents panelSplitterTop As System.Windows.Forms.Panel
    Friend WithEvents panelBottom As System.Windows.Forms.Panel
    Friend WithEvents panelFieldLength As System.Windows.Forms.Panel
    Friend WithEvents lblFieldLength As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents calcFieldLength As ObdaBex.Workspace.ElreVexCalcEdit
    Friend WithEvents chkRadioGroup As ObdaBex.Workspace.ElreVexCheckEdit
    Friend WithEvents chkAddEmptyRow As ObdaBex.Workspace.ElreVexCheckEdit
    Friend WithEvents panelChartType As System.Windows.Forms.Panel
    Friend WithEvents ElreVexSpaceLabel5 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents pb_chart_type As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txt_chart_type As ObdaBex.Workspace.ElreVexTextEdit

    ''' <summary>
    ''' Holds the choice options shown in gcChoose. Because it is WithEvents, assigning a new table
    ''' to it later moves the RowChanged, RowDeleted and TableNewRow handlers onto that table.
    ''' </summary>
    Private WithEvents dtChooseItems As New DataTable

    Private Sub frmSurvey_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' These columns only survive for existing non-Odabir items, because both the new-item
        ' branch and FillOdabirDefaultValues replace the table.
        With dtChooseItems.Columns
            .Add("name", GetType(String))
            .Add("project_survey_id", GetType(Integer))
        End With

        ' A new item gets an empty table with the database schema: the always-false WHERE returns
        ' columns but no rows.
        If TM.PrimaryKeyValue Is Nothing OrElse TM.PrimaryKeyValue = "" Then
            dtChooseItems = Common.GetDataTable("SELECT id, name, project_survey_id FROM project_survey_list WHERE 1=2")
        End If

        ' VB treats Nothing as equal to "" here, so a Nothing key skips this block as well.
        If TM.PrimaryKeyValue <> "" Then
            Dim sType As Object = Common.GetSingleValue("project_survey", "object_type", TM.PrimaryKeyValue, "", "")
            ' A NULL object_type leaves sControl at whatever value it already had.
            If Not IsDBNull(sType) Then sControl = CStr(sType)

            ' iGroupParentId must be set before GetGroupParentValue runs.
            iGroupParentId = Common.GetSingleValue("project_survey", "parent_object_id", TM.PrimaryKeyValue, "", "")

            GetGroupParentValue()

            iProjectId = CInt(Common.GetSingleValue("project_survey", "project_id", TM.PrimaryKeyValue, "", ""))
            iPosition = Common.GetSingleValue("project_survey", "position", TM.PrimaryKeyValue, "", "")

        End If
        txtFontName.Width = 200
        groupPodaci.Size = New Size(400, 400)

        If sControl = "Label" Then
            LabelVisibilityAndFormating(True)

            ' Only new labels take the default font; CInt rounds the size, so 10.5 becomes 10 and
            ' 11.5 becomes 12.
            If TM.PrimaryKeyValue Is Nothing OrElse TM.PrimaryKeyValue = "" Then
                If sDefaultFont <> "" Then ChangeFontNameItem1.EditValue = sDefaultFont
                If dFontSize > 0 Then ChangeFontSizeItem1.EditValue = CInt(dFontSize)
            End If
        Else
            LabelVisibilityAndFormating(False)


        End If

        If sControl = "TextBox" Then

            TextBoxVisibilityAndFormating(True) 'default view
        Else
            TextBoxVisibilityAndFormating(False)
        End If

        ' Filling the dropdown items comes before reading the saved default, so the stored text is
        ' set after the list exists.
        If sControl = "Odabir" Then
            OdabirVisibilityAndFormating(True)

            If Not TM.PrimaryKeyValue Is Nothing AndAlso TM.PrimaryKeyValue <> "" Then
                FillOdabirDefaultValues(CInt(TM.PrimaryKeyValue))
                GetOdabirDefaultValue(CInt(TM.PrimaryKeyValue))
            End If
        Else
            OdabirVisibilityAndFormating(False)

        End If

        If sControl = "Group" Then
            GroupVisibilityAndFormating(True)
        Else
            GroupVisibilityAndFormating(False)
        End If

        If sControl = "CheckBox" Then
            CheckVisibilityAndFormating(True)
        Else
            CheckVisibilityAndFormating(False)

        End If

        If sControl = "Date" Then
            DateVisibilityAndFormating(True)
            FillDateFormat()
            SetDateEditMask()

            If Not TM.PrimaryKeyValue = "" Then
                GetDateDefaultValue(CInt(TM.PrimaryKeyValue))
            End If
        Else
            DateVisibilityAndFormating(False)
        End If

        If sControl = "Numeric" Then
            NumericVisibilityAndFormating(True)
            FillCalcFormat()
            SetCalcEditMask("")

            If Not TM.PrimaryKeyValue = "" Then
                GetCalcDefaultValue(CInt(TM.PrimaryKeyValue))
            End If
        Else
            NumericVisibilityAndFormating(False)
        End If

        ' The field length panel is shown for every type except Label and Group.
        If Not sControl = "Label" AndAlso Not sControl = "Group" Then
            panelFieldLength.Visible = True
        End If

        ' Binding happens last, so the grid gets whichever table the branches above left in
        ' dtChooseItems.
        gcChoose.DataSource = dtChooseItems

        If Not TM.PrimaryKeyValue = "" Then
            ' Only existing records are logged as opened, with the key converted to Long.
            CreateEventLog(DataObjectType.ProjectSurvey, eActionMode.OPEN, CLng(TM.PrimaryKeyValue), 0L, "")

        End If
    End Sub

    ''' <summary>
    ''' Always reports False.
    ''' </summary>
    Private Function CheckSurveyInDocument() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Replaces dtChooseItems with the options stored for this item, then adds each option name to
    ''' the default dropdown.
    ''' </summary>
    Private Sub FillOdabirDefaultValues(id As Integer)
        dtChooseItems = Common.GetDataTable("SELECT id, name, project_survey_id FROM project_survey_list WHERE project_survey_id = " & CStr(id))


        For Each row As DataRow In dtChooseItems.Rows
            ddlDefault.Properties.Items.Add(row("name"))
        Next

    End Sub

    ''' <summary>
    ''' Exits without changing any control when no project_survey row has this id.
    ''' </summary>
    Private Sub GetOdabirDefaultValue(id As Integer)
        Dim row As DataRow = Common.GetDataRow("project_survey", id.ToString(), "")
        If row Is Nothing Then Exit Sub

        Dim oVal As Object = row("default_value")
        ' A NULL default_value shows as empty text.
        ddlDefault.Text = CStr(IIf(Not IsDBNull(oVal), oVal, ""))
        chkAddEmptyRow.Checked = DBNullBool(row("add_empty_row"))
        chkRadioGroup.Checked = DBNullBool(row("radio_group"))
    End Sub

    Private Sub GetCalcDefaultValue(id As Integer)
        Dim oVal As Object = Common.GetSingleValue("project_survey", "default_value", id.ToString(), "", "")
        ' A NULL default falls back to dNumericMin.
        calcEditDefault.EditValue = IIf(Not IsDBNull(oVal), oVal, dNumericMin)
    End Sub

    Private Sub GetDateDefaultValue(id As Integer)

        Dim oVal As Object = Common.GetSingleValue("project_survey", "default_value", id.ToString(), "", "")
        ' A NULL default falls back to the current From date, which is why this runs after the
        ' date format and mask are set.
        dateEditDefault.EditValue = IIf(Not IsDBNull(oVal), oVal, dateEditFrom.EditValue)
    End Sub

    ''' <summary>
    ''' Rebuilds the dropdown from scratch on every change. Deleted rows are skipped because reading
    ''' a field of a deleted DataRow throws.
    ''' </summary>
    Private Sub CheckForChanges()
        ddlDefault.Properties.Items.Clear()

        For Each row As DataRow In dtChooseItems.Rows
            If row.RowState = DataRowState.Deleted Then Continue For
            ddlDefault.Properties.Items.Add(row("name"))
        Next
    End Sub

    ''' <summary>
    ''' Any edit, deletion or new row in the options table refreshes the dropdown.
    ''' </summary>
    Private Sub dtChooseItems_RowChanged(sender As Object, e As DataRowChangeEventArgs) Handles dtChooseItems.RowChanged
        CheckForChanges()
    End Sub
    Private Sub dtChooseItems_RowDeleted(sender As Object, e As DataRowChangeEventArgs) Handles dtChooseItems.RowDeleted
        CheckForChanges()
    End Sub
    Private Sub dtChooseItems_TableNewRow(sender As Object, e As DataTableNewRowEventArgs) Handles dtChooseItems.TableNewRow
        CheckForChanges()
    End Sub


    ''' <summary>
    ''' Passing False does nothing. True switches to a rich text editor that fills a fixed 965x700
    ''' form and hides the font, data and basic groups.
    ''' </summary>
    Private Sub LabelVisibilityAndFormating(visibility As Boolean)
        If visibility Then
            lblTitle.Text = "Label"
            Me.Text = "Label"
            panelTitle.SendToBack()

            barPanel.Visible = True
            picEdit.Image = My.Resources.label_16
            barPanel.Dock = DockStyle.Top
            recLabel.Visible = True
            recLabel.Dock = DockStyle.Fill
            recLabel.BringToFront()

            groupFont.Visible = False
            groupPodaci.Visible = False
            groupOsnovni.Visible = False

            Me.Height = 700
            Me.Width = 965
        End If

    End Sub


    ''' <summary>
    ''' Passing False does nothing. True moves the text box panel into groupPodaci and shows it
    ''' along with the basic and font groups.
    ''' </summary>
    Private Sub TextBoxVisibilityAndFormating(visibility As Boolean)

        If visibility Then
            groupPodaci.Controls.Add(panelPodaciTextBox)

            groupOsnovni.Visible = True
            groupFont.Visible = True
            groupPodaci.Visible = True
            panelPodaciTextBox.Visible = True
            ' The group height is the panel plus the field length panel plus a 30 margin, so a
            ' 120-high panel with a 40-high field length panel gives 190.
            groupPodaci.Height = panelPodaciTextBox.Height + panelFieldLength.Height + 30
            panelPodaciTextBox.Dock = DockStyle.Fill


            lblTitle.Text = "TextBox"
            Me.Text = "TextBox"
            picEdit.Image = My.Resources.text_box_16

            ' txtStatistic gets index 1, so tabbing goes name, statistic, text, then the font
            ' controls.
            txtName.TabIndex = 0
            memoEditText.TabIndex = 2
            txtFontName.TabIndex = 3
            chkUseProjectFont.TabIndex = 4
            calcEditFontSize.TabIndex = 5
            chkFontBold.TabIndex = 6
            chkFontItalic.TabIndex = 7
            txtStatistic.TabIndex = 1
            calcTxtLength.TabIndex = 8
            txtDefault.TabIndex = 9

            ' The form width ends 50 past the right edge of groupPodaci.
            Me.Width = groupPodaci.Location.X + groupPodaci.Width + 50

            Me.Height = groupOsnovni.Height + 220
        End If

    End Sub

    ''' <summary>
    ''' Passing False does nothing. True adds the dropdown panel and the chart type panel to
    ''' groupPodaci.
    ''' </summary>
    Private Sub OdabirVisibilityAndFormating(visibility As Boolean)
        If visibility Then
            groupPodaci.Controls.Add(panelPodaciDropDown)
            groupPodaci.Controls.Add(panelChartType)
            lblTitle.Text = "Odabir"
            Me.Text = "Odabir"

            ' The height covers the dropdown, field length and chart type panels plus a 30 margin.
            ' The dropdown panel is then docked top and the chart type panel bottom.
            groupPodaci.Height = panelPodaciDropDown.Height + panelFieldLength.Height + panelChartType.Height + 30

            panelPodaciDropDown.Dock = DockStyle.Top
            panelPodaciDropDown.Visible = True
            panelChartType.Dock = DockStyle.Bottom
            panelChartType.Visible = True

            groupOsnovni.Visible = True
            groupFont.Visible = True
            groupPodaci.Visible = True
            picEdit.Image = My.Resources.drop_down_16
            txtName.Focus()
            ' The tab order runs name, statistic, text, then the font controls, then the options
            ' grid and finally the default dropdown.
            txtName.TabIndex = 1
            memoEditText.TabIndex = 3
            scrollChoose.TabIndex = 9
            chkUseProjectFont.TabIndex = 4
            txtFontName.TabIndex = 5
            calcEditFontSize.TabIndex = 6
            chkFontBold.TabIndex = 7
            chkFontItalic.TabIndex = 8
            txtStatistic.TabIndex = 2
            ddlDefault.TabIndex = 10

            Me.Width = groupPodaci.Location.X + groupPodaci.Width + 50


            Me.Height = groupOsnovni.Height + 220

        End If

    End Sub
End Class
