' Adapts one survey-item editing form to the kind of item being edited: a group, check box, date
' or numeric item. Each layout method moves its own panel into groupPodaci and sets the caption,
' icon and tab order, then sizes the form from the positions of its group boxes. For groups, the
' parent item's object_type in project_survey decides which of five condition editors is shown in
' the txtVisibilityCondition slot. GetGroupParentValue also loads the stored parent_object_value
' for the current record into that editor. Saving goes through Save, and CheckSurveyNames reports
' name clashes inside the project.
Imports ObdaBex.Database
Imports DevExpress.XtraEditors

Partial Public Class frmSurvey
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Limits the name-clash count in CheckSurveyNames to items of one project.
    ''' </summary>
    Dim iProjectId As Integer
    ''' <summary>
    ''' Declared as Object so it can hold DBNull; both condition methods test IsDBNull before
    ''' comparing, and a value of 0 or less leaves the condition editors untouched.
    ''' </summary>
    Dim iGroupParentId As Object

    ''' <summary>
    ''' PrimaryKeyValue is an empty string for a record not yet saved, otherwise the id of the
    ''' edited project_survey row; the name check and the parent_object_value lookups both key on
    ''' it.
    ''' </summary>
    Public WithEvents TM As ObdaBex.Database.TransactionManager

    Friend WithEvents lblText As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents memoEditText As ObdaBex.Workspace.ElreVexMemoEdit


#Region "Prikaz i ponašanje prozora"

    ''' <summary>
    ''' Does nothing when visibility is False. For groups the font box is hidden and groupPodaci
    ''' takes its place, so the condition panel sits where font settings appear for other item
    ''' kinds.
    ''' </summary>
    Private Sub GroupVisibilityAndFormating(visibility As Boolean)
        If visibility = True Then
            groupPodaci.Controls.Add(panelPodaciGroup)
            groupPodaci.Location = groupFont.Location
            groupPodaci.Visible = True
            groupPodaci.BringToFront()
            panelPodaciGroup.BringToFront()
            ' The data box only has to fit the condition editor, so its height is the text box
            ' height plus a 50 margin.
            groupPodaci.Height = txtVisibilityCondition.Height + 50
            panelPodaciGroup.Dock = DockStyle.Fill
            panelPodaciGroup.Visible = True

            ' The form's right edge is the data box's right edge plus 50; for example, groupPodaci
            ' at X=300 with width 400 gives a form width of 750.
            Me.Width = groupPodaci.Location.X + groupPodaci.Width + 50
            ' This uses groupOsnovni's height from before the resize further down, because that
            ' resize runs after the form is sized.
            Me.Height = groupOsnovni.Height + 220

            groupOsnovni.Visible = True
            groupFont.Visible = False

            'sakrij labelu i polje za statistiku
            lblStatistic.Visible = False
            txtStatistic.Visible = False

            'sakrij labelu i polje naziv
            txtName.Visible = False
            lblName.Visible = False

            'SLIKA
            picEdit.Image = My.Resources.group_box_16

            ' Groups have no name field, so the memo and its label take over the name field's
            ' place.
            memoEditText.Location = txtName.Location
            lblText.Location = lblName.Location
            Me.Text = "Grupa"
            lblTitle.Text = "Grupa"
            ' Runs after the form sizing above so that the Label branch, which hides groupPodaci
            ' and sizes the form again, takes precedence.
            SetGroupParentValue()

            'TAB INDEXI
            memoEditText.TabIndex = 0
            ' All five condition editors share tab index 1; after SetGroupParentValue at most one
            ' of them is visible.
            txtVisibilityCondition.TabIndex = 1
            chkVisibilityCondition.TabIndex = 1
            ddlVisibilityCondition.TabIndex = 1
            dateVisibilityCondition.TabIndex = 1
            calcVisibilityCondition.TabIndex = 1

            ' Fits the basic box to the memo plus 70.
            groupOsnovni.Height = memoEditText.Height + 70

        End If
    End Sub

    ''' <summary>
    ''' Looks up the parent item's object_type and shows the matching condition editor in the
    ''' txtVisibilityCondition position, hiding the other four. It does not load a stored value;
    ''' GetGroupParentValue does that. An object_type matching no branch changes nothing.
    ''' </summary>
    Private Sub SetGroupParentValue()

        If Not (IsDBNull(iGroupParentId)) Then
            If iGroupParentId > 0 Then

                Dim dt As New DataTable

                ' The lookup is stored in the class field sGroupParentControl, so later code can
                ' tell which editor holds the condition.
                sGroupParentControl = Common.GetSingleValue("project_survey", "object_type", CStr(iGroupParentId), "", "")

                If sGroupParentControl = "Odabir" Then

                    ' Each list row of the parent dropdown item adds its name as a dropdown entry,
                    ' so the condition can only be one of the parent's options.
                    dt = Common.GetDataTable("SELECT id, name, project_survey_id FROM project_survey_list WHERE project_survey_id = " & iGroupParentId)
                    For Each item As DataRow In dt.Rows
                        Me.ddlVisibilityCondition.Properties.Items.Add(item("name"))
                    Next

                    'postavi visibility za polja i načini dropdown
                    lblVisibilityCondition.Visible = True
                    ddlVisibilityCondition.Visible = True

                    'prebaci ga na mjesto iza txtVisibilityCondition
                    ddlVisibilityCondition.Location = txtVisibilityCondition.Location

                    chkVisibilityCondition.Visible = False
                    txtVisibilityCondition.Visible = False
                    dateVisibilityCondition.Visible = False
                    calcVisibilityCondition.Visible = False

                ElseIf sGroupParentControl = "CheckBox" Then
                    'postavi visibility za polja i načini dropdown
                    lblVisibilityCondition.Visible = True
                    ' The check box needs no item list; only its position is moved.
                    ddlVisibilityCondition.Visible = False
                    txtVisibilityCondition.Visible = False
                    chkVisibilityCondition.Visible = True
                    'prebaci ga na mjesto iza txtVisibilityCondition
                    chkVisibilityCondition.Location = txtVisibilityCondition.Location
                    dateVisibilityCondition.Visible = False
                    calcVisibilityCondition.Visible = False

                ElseIf sGroupParentControl = "TextBox" Then
                    'postavi visibility za polja i načini dropdown
                    lblVisibilityCondition.Visible = True
                    ' The text box already sits in the shared slot, so this branch moves nothing.
                    ddlVisibilityCondition.Visible = False
                    txtVisibilityCondition.Visible = True
                    chkVisibilityCondition.Visible = False
                    dateVisibilityCondition.Visible = False
                    calcVisibilityCondition.Visible = False

                ElseIf sGroupParentControl = "Date" Then
                    'postavi visibility za polja i načini dropdown
                    chkVisibilityCondition.Visible = False
                    ddlVisibilityCondition.Visible = False
                    txtVisibilityCondition.Visible = False
                    calcVisibilityCondition.Visible = False
                    dateVisibilityCondition.Visible = True
                    'prebaci ga na mjesto iza txtVisibilityCondition
                    dateVisibilityCondition.Location = txtVisibilityCondition.Location
                    lblVisibilityCondition.Visible = True

                ElseIf sGroupParentControl = "Numeric" Then
                    'postavi visibility za polja i načini dropdown
                    chkVisibilityCondition.Visible = False
                    ddlVisibilityCondition.Visible = False
                    txtVisibilityCondition.Visible = False
                    dateVisibilityCondition.Visible = False
                    calcVisibilityCondition.Visible = True
                    'prebaci ga na mjesto iza txtVisibilityCondition
                    calcVisibilityCondition.Location = txtVisibilityCondition.Location
                    lblVisibilityCondition.Visible = True
                ElseIf sGroupParentControl = "Label" Then
                    groupPodaci.Visible = False
                    ' The memo is widened to 600 and the basic box is set to memo plus label plus
                    ' 50; with a 100-wide label the box becomes 750, and a box at X=10 makes the
                    ' form 810 wide.
                    memoEditText.Width = 600
                    groupOsnovni.Width = memoEditText.Width + lblText.Width + 50
                    Me.Width = groupOsnovni.Location.X + groupOsnovni.Width + 50
                    ' The extra height is 120 rather than 220 because groupPodaci is hidden.
                    Me.Height = groupOsnovni.Height + 120
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Repeats the type lookup and editor switching of SetGroupParentValue and also reads
    ''' parent_object_value of the current record into the visible editor. It does not add dropdown
    ''' items, and it has no Label branch, so a Label parent changes nothing here.
    ''' </summary>
    Private Sub GetGroupParentValue()

        'vrijednosti za uvjet prikazivanja grupe

        If Not (IsDBNull(iGroupParentId)) Then
            If iGroupParentId > 0 Then

                Dim dt As New DataTable

                sGroupParentControl = Common.GetSingleValue("project_survey", "object_type", CStr(iGroupParentId), "", "")

                If sGroupParentControl = "Odabir" Then

                    'postavi visibility za polja i načini dropdown
                    ddlVisibilityCondition.Visible = True
                    lblVisibilityCondition.Visible = True

                    'prebaci ga na mjesto iza txtVisibilityCondition
                    ddlVisibilityCondition.Location = txtVisibilityCondition.Location
                    chkVisibilityCondition.Visible = False
                    txtVisibilityCondition.Visible = False
                    dateVisibilityCondition.Visible = False
                    calcVisibilityCondition.Visible = False

                    'vrijednosti za uvjet prikazivanja grupe
                    Dim visibilityValue = Common.GetSingleValue("project_survey", "parent_object_value", CStr(TM.PrimaryKeyValue), "", "")
                    ' A DBNull stored value becomes an empty string, leaving the dropdown blank.
                    ddlVisibilityCondition.Text = CStr(IIf(Not IsDBNull(visibilityValue), visibilityValue, ""))

                ElseIf sGroupParentControl = "CheckBox" Then

                    'vrijednosti za uvjet prikazivanja grupe
                    Dim visibilityValue = Common.GetSingleValue("project_survey", "parent_object_value", CStr(TM.PrimaryKeyValue), "", "")
                    ' A DBNull stored value becomes False; any other value must be one that CBool
                    ' can convert, such as True, False or a number.
                    chkVisibilityCondition.Checked = CBool(IIf(Not IsDBNull(visibilityValue), visibilityValue, False))

                    'postavi visibility za polja i načini dropdown
                    ddlVisibilityCondition.Visible = False
                    txtVisibilityCondition.Visible = False
                    dateVisibilityCondition.Visible = False
                    calcVisibilityCondition.Visible = False
                    chkVisibilityCondition.Visible = True

                    'prebaci ga na mjesto iza txtVisibilityCondition
                    chkVisibilityCondition.Location = txtVisibilityCondition.Location

                    lblVisibilityCondition.Visible = True

                ElseIf sGroupParentControl = "TextBox" Then

                    'vrijednosti za uvjet prikazivanja grupe
                    Dim visibilityValue = Common.GetSingleValue("project_survey", "parent_object_value", CStr(TM.PrimaryKeyValue), "", "")
                    ' As with the dropdown, DBNull becomes an empty text box.
                    txtVisibilityCondition.Text = CStr(IIf(Not IsDBNull(visibilityValue), visibilityValue, ""))

                    'postavi visibility za polja i načini dropdown
                    chkVisibilityCondition.Visible = False
                    ddlVisibilityCondition.Visible = False
                    dateVisibilityCondition.Visible = False
                    calcVisibilityCondition.Visible = False
                    txtVisibilityCondition.Visible = True

                    lblVisibilityCondition.Visible = True


                ElseIf sGroupParentControl = "Date" Then

                    'vrijednosti za uvjet prikazivanja grupe
                    Dim visibilityValue = Common.GetSingleValue("project_survey", "parent_object_value", CStr(TM.PrimaryKeyValue), "", "")
                    ' The raw stored value goes to EditValue; DBNull becomes Nothing, which clears
                    ' the date editor.
                    dateVisibilityCondition.EditValue = IIf(Not IsDBNull(visibilityValue), visibilityValue, Nothing)

                    'postavi visibility za polja i načini dropdown
                    chkVisibilityCondition.Visible = False
                    ddlVisibilityCondition.Visible = False
                    txtVisibilityCondition.Visible = False
                    calcVisibilityCondition.Visible = False
                    dateVisibilityCondition.Visible = True
                    'prebaci ga na mjesto iza txtVisibilityCondition
                    dateVisibilityCondition.Location = txtVisibilityCondition.Location

                    lblVisibilityCondition.Visible = True


                ElseIf sGroupParentControl = "Numeric" Then
                    'vrijednosti za uvjet prikazivanja grupe
                    Dim visibilityValue = Common.GetSingleValue("project_survey", "parent_object_value", CStr(TM.PrimaryKeyValue), "", "")
                    ' Same mapping as the date editor: the stored value or Nothing.
                    calcVisibilityCondition.EditValue = IIf(Not IsDBNull(visibilityValue), visibilityValue, Nothing)

                    'postavi visibility za polja i načini dropdown
                    chkVisibilityCondition.Visible = False
                    ddlVisibilityCondition.Visible = False
                    txtVisibilityCondition.Visible = False
                    dateVisibilityCondition.Visible = False
                    calcVisibilityCondition.Visible = True
                    'prebaci ga na mjesto iza txtVisibilityCondition
                    calcVisibilityCondition.Location = txtVisibilityCondition.Location
                    lblVisibilityCondition.Visible = True
                End If

            End If


        End If

    End Sub

    ''' <summary>
    ''' Check-box layout. Does nothing when visibility is False. Unlike groups, the font box stays
    ''' visible and the name and statistic fields are kept.
    ''' </summary>
    Private Sub CheckVisibilityAndFormating(visibility As Boolean)
        If visibility = True Then

            groupPodaci.Controls.Add(panelPodaciCheck)
            groupOsnovni.Visible = True
            groupFont.Visible = True
            groupPodaci.Visible = True
            panelPodaciCheck.Visible = True
            ' The data box holds the check panel above panelFieldLength plus a 30 margin; panels
            ' of 80 and 40 give 150.
            groupPodaci.Height = panelPodaciCheck.Height + panelFieldLength.Height + 30
            panelPodaciCheck.Dock = DockStyle.Fill
            lblTitle.Text = "CheckBox"

            Me.Text = "CheckBox"

            'SLIKA
            picEdit.Image = My.Resources.check_box_16

            'TAB INDEX
            txtName.TabIndex = 0
            memoEditText.TabIndex = 2
            txtStatistic.TabIndex = 1
            chkUseProjectFont.TabIndex = 3
            txtFontName.TabIndex = 4
            calcEditFontSize.TabIndex = 5
            chkFontBold.TabIndex = 6
            chkFontItalic.TabIndex = 7
            chkDefault.TabIndex = 8

            Me.Width = groupPodaci.Location.X + groupPodaci.Width + 50
            Me.Height = groupOsnovni.Height + 220

        End If
    End Sub

    ''' <summary>
    ''' Date layout, built the same way as the check-box layout but with the date panel and its
    ''' range, format and default fields.
    ''' </summary>
    Private Sub DateVisibilityAndFormating(visibility As Boolean)
        If visibility = True Then

            groupPodaci.Controls.Add(panelPodaciDate)

            groupOsnovni.Visible = True
            lblTitle.Text = "Date"
            groupFont.Visible = True

            groupPodaci.Visible = True
            groupPodaci.Height = panelPodaciDate.Height + panelFieldLength.Height + 30
            panelPodaciDate.Visible = True

            panelPodaciDate.Dock = DockStyle.Fill
            Me.Text = "Date"

            'SLIKA
            picEdit.Image = My.Resources.date_picker_16

            'TAB INDEX
            txtName.TabIndex = 0
            memoEditText.TabIndex = 2
            chkUseProjectFont.TabIndex = 3
            txtFontName.TabIndex = 4
            calcEditFontSize.TabIndex = 5
            chkFontBold.TabIndex = 6
            chkFontItalic.TabIndex = 7
            ' The date range, format and default fields follow the font settings at 8 to 11.
            dateEditFrom.TabIndex = 8
            dateEditTo.TabIndex = 9
            ddlDateFormat.TabIndex = 10
            txtStatistic.TabIndex = 1
            dateEditDefault.TabIndex = 11

            ' Same sizing rule as the other layouts: the data box's right edge plus 50 wide, and
            ' the basic box plus 220 tall.
            Me.Width = groupPodaci.Location.X + groupPodaci.Width + 50
            Me.Height = groupOsnovni.Height + 220

        End If
    End Sub

    ''' <summary>
    ''' Numeric layout, matching the date layout but with range, decimals, format and default
    ''' calculator fields.
    ''' </summary>
    Private Sub NumericVisibilityAndFormating(visibility As Boolean)
        If visibility = True Then

            groupPodaci.Controls.Add(panelPodaciNumeric)

            lblTitle.Text = "Numeric"
            groupOsnovni.Visible = True
            groupFont.Visible = True

            groupPodaci.Height = panelPodaciNumeric.Height + panelFieldLength.Height + 30

            panelPodaciNumeric.Dock = DockStyle.Fill
            groupPodaci.Visible = True

            panelPodaciNumeric.Visible = True

            Me.Text = "Numeric"

            'SLIKA
            picEdit.Image = My.Resources.numeric_16

            'TAB INDEX
            txtName.TabIndex = 0
            memoEditText.TabIndex = 2
            ' Numeric fields come after the font settings, running range 8 and 9, decimals 10,
            ' format 11 and default 12.
            calcEditFrom.TabIndex = 8
            calcEditTo.TabIndex = 9
            calcEditNumericDecimals.TabIndex = 10
            txtStatistic.TabIndex = 1
            ddlCalcFormat.TabIndex = 11
            calcEditDefault.TabIndex = 12

            chkUseProjectFont.TabIndex = 3
            txtFontName.TabIndex = 4
            calcEditFontSize.TabIndex = 5
            chkFontBold.TabIndex = 6
            chkFontItalic.TabIndex = 7

            Me.Width = groupPodaci.Location.X + groupPodaci.Width + 50
            Me.Height = groupOsnovni.Height + 220

        End If
    End Sub

#End Region


#Region "spremi"

    Private Sub pb_spremi_Click(sender As Object, e As EventArgs) Handles pb_spremi.Click
        ' Save is used for both new and edited records.
        Save()
    End Sub

    ''' <summary>
    ''' Returns True when another item in the same project already uses the name typed in txtName.
    ''' Single quotes in the name are doubled so they stay inside the SQL string literal.
    ''' </summary>
    Private Function CheckSurveyNames() As Boolean

        Dim result As Boolean
        Dim sSql As String
        ' A new record has no id yet, so every row with the name counts. When editing, the
        ' record's own row is excluded so keeping an unchanged name is not a clash.
        If TM.PrimaryKeyValue = "" Then
            ' Dodavanje
            sSql = "SELECT COUNT(ps.name) FROM Project_survey ps WHERE ps.name = '" & txtName.Text.Replace("'", "''") & "' AND ps.project_id = " & iProjectId
        Else
            ' Ažuriranje
            sSql = "SELECT COUNT(ps.name) FROM Project_survey ps WHERE ps.name = '" & txtName.Text.Replace("'", "''") & "' AND ps.project_id = " & iProjectId & " AND id <> " & TM.PrimaryKeyValue
        End If

        Dim dt As New DataTable
        dt = Common.GetDataTable(sSql)

        ' A missing table or an empty result counts as no clash.
        If Not dt Is Nothing AndAlso dt.Rows.Count > 0 Then
            ' COUNT yields one number; for example, "Age" used once elsewhere in the project gives
            ' 1, so the result is True.
            If CType(dt.Rows(0).Item(0), Integer) > 0 Then
                result = True
            Else
                result = False
            End If
        Else
            result = False
        End If

        Return result

    End Function


#End Region

End Class
