Imports Centry
Imports ObdaBex.Workspace
Imports Xunit

''' <summary>
''' A survey as SurveyControl builds it from its definition rows (project_survey): the questions,
''' a group that shows only for a given answer, and the answers it hands on (the survey XML and
''' the document_person_survey rows).
''' </summary>
Public Class ProjectsSurveyTests

    ''' <summary>
    ''' A name field, an "employed" checkbox with a group shown only when it is ticked (holding the
    ''' employer's name) and a number of children.
    ''' </summary>
    Private Shared Function Definition() As DataTable
        Dim t As New DataTable
        For Each c In {"name", "object_type", "text", "unformated_text", "default_value", "parent_object_value", "font_name", "date_format", "date_min", "date_max"}
            t.Columns.Add(c, GetType(String))
        Next
        For Each c In {"id", "parent_object_id", "position", "field_length", "text_length", "numeric_decimals"}
            t.Columns.Add(c, GetType(Integer))
        Next
        For Each c In {"numeric_min", "font_size"}
            t.Columns.Add(c, GetType(Decimal))
        Next
        t.Columns.Add("add_empty_row", GetType(Boolean))
        t.Columns.Add("radio_group", GetType(Boolean))
        Dim add = Sub(id As Integer, parent As Object, pos As Integer, type As String, name As String, caption As String, def As Object, parentValue As Object)
                      Dim r = t.NewRow
                      r("id") = id : r("parent_object_id") = parent : r("position") = pos : r("object_type") = type
                      r("name") = name : r("unformated_text") = caption : r("default_value") = def : r("parent_object_value") = parentValue
                      t.Rows.Add(r)
                  End Sub
        add(1, DBNull.Value, 1, "TextBox", "ime", "Ime i prezime", "Ana Horvat", DBNull.Value)
        add(2, DBNull.Value, 2, "CheckBox", "zaposlen", "Zaposlen", DBNull.Value, DBNull.Value)
        add(3, 2, 1, "Group", "grupa_posao", "Posao", DBNull.Value, "True")
        add(4, 3, 1, "TextBox", "poslodavac", "Poslodavac", "Tvornica d.o.o.", DBNull.Value)
        add(5, DBNull.Value, 3, "Numeric", "djeca", "Broj djece", 2D, DBNull.Value)
        Return t
    End Function

    <Fact> Public Sub Survey_GroupShowsOnlyForItsAnswer_AndAllAnswersGoToTheXml()
        Dim survey As New SurveyControl With {.Width = 600, .Height = 400}
        Using host As New Form With {.Width = 640, .Height = 480}
            host.Controls.Add(survey)
            host.Show()
            survey.SetDataTableData(Definition())
            Application.DoEvents()

            Dim group = ControlsOf(Of ElreVexGroupControl)(survey).Single
            Dim employed = ControlsOf(Of ElreVexCheckEdit)(survey).Single
            Assert.False(group.Visible)
            employed.Checked = True
            Application.DoEvents()
            Assert.True(group.Visible)

            Dim row = survey.GenerateSurveyXML().SelectSingleNode("/data/row")
            Assert.Equal("Ana Horvat", row.SelectSingleNode("ime").InnerText)
            Assert.Equal("true", row.SelectSingleNode("zaposlen").InnerText)
            Assert.Equal("Tvornica d.o.o.", row.SelectSingleNode("poslodavac").InnerText)
            Assert.Equal(2D, CDec(row.SelectSingleNode("djeca").InnerText))
        End Using
    End Sub

    <Fact> Public Sub Survey_FieldAfterAShownGroup_StartsRightBelowIt()
        Dim t = Definition()
        Dim r = t.NewRow
        r("id") = 6 : r("parent_object_id") = 2 : r("position") = 2 : r("object_type") = "TextBox"
        r("name") = "radno_mjesto" : r("unformated_text") = "Radno mjesto" : r("default_value") = "Skladištar"
        t.Rows.Add(r)
        Dim survey As New SurveyControl With {.Width = 600, .Height = 400}
        Using host As New Form With {.Width = 640, .Height = 480}
            host.Controls.Add(survey)
            host.Show()
            survey.SetDataTableData(t)
            ControlsOf(Of ElreVexCheckEdit)(survey).Single.Checked = True
            Application.DoEvents()

            Dim group = ControlsOf(Of ElreVexGroupControl)(survey).Single
            Dim job = ControlsOf(Of ElreVexTextEdit)(survey).Single(Function(e) e.Text = "Skladištar")
            Assert.True(group.Visible)
            Assert.Equal(group.Top + group.Height + 5, job.Top)
        End Using
    End Sub

    <Fact> Public Sub Survey_AnswersBecomeTypedRows_AndAnEmptyTextIsNull()
        Using survey As New SurveyControl
            survey.SetDataTableData(Definition())
            ControlsOf(Of ElreVexTextEdit)(survey).First(Function(t) t.Text = "Ana Horvat").Text = ""
            ControlsOf(Of ElreVexCheckEdit)(survey).Single.Checked = True
            ControlsOf(Of ElreVexCalcEdit)(survey).Single.EditValue = 3D

            Dim rows As New DataTable
            rows.Columns.Add("name") : rows.Columns.Add("type") : rows.Columns.Add("txt")
            rows.Columns.Add("num", GetType(Decimal)) : rows.Columns.Add("bit", GetType(Boolean)) : rows.Columns.Add("date", GetType(Date))
            CallPrivate(survey, "ExtractFields", rows)

            Dim byName = rows.Rows.Cast(Of DataRow).ToDictionary(Function(r) CStr(r("name")))
            Assert.Equal({"ime", "zaposlen", "poslodavac", "djeca"}, byName.Keys.ToArray)
            Assert.Equal({"C", "B", "C", "N"}, byName.Values.Select(Function(r) CStr(r("type"))).ToArray)
            Assert.True(IsDBNull(byName("ime")("txt")))
            Assert.True(CBool(byName("zaposlen")("bit")))
            Assert.Equal("Tvornica d.o.o.", byName("poslodavac")("txt"))
            Assert.Equal(3D, byName("djeca")("num"))
        End Using
    End Sub

    ''' <summary>
    ''' The number editor of a survey question, shown (its panel on a host form, as the editor's load
    ''' reads SQL Server): a default typed while no upper bound is set is kept, and one above an
    ''' upper bound the question came with is brought down to it.
    ''' </summary>
    <Fact> Public Sub SurveyEditor_NumberDefault_IsLimitedOnlyByAnUpperBoundThatIsSet()
        Using guard As New ModalGuard, editor As New frmSurvey, host As New Form
            Dim panel = DirectCast(GetPrivate(editor, "panelPodaciNumeric"), Control)
            Dim calc = Function(name As String) ControlsOf(Of ElreVexCalcEdit)(panel).Single(Function(c) c.Name = name)
            host.Controls.Add(panel)
            host.Show()
            ' As a Numeric question's editor shows it.
            panel.Visible = True
            calc("calcEditDefault").EditValue = 25D
            Assert.Equal(25D, calc("calcEditDefault").Value)
            Assert.Empty(guard.Shown)

            ' The question's bounds are read before its editor shows.
            panel.Visible = False
            calc("calcEditTo").EditValue = 50D
            panel.Visible = True
            calc("calcEditDefault").EditValue = 30D
            Assert.Equal(30D, calc("calcEditDefault").Value)
            calc("calcEditDefault").EditValue = 80D
            Assert.Equal(50D, calc("calcEditDefault").Value)
            Assert.Single(guard.Shown)
        End Using
    End Sub

    ''' <summary>
    ''' The survey statistics of a project whose questions outnumber the answers stored (no survey
    ''' filled in yet): one column per answer row there is, and no grid row from an incomplete run.
    ''' </summary>
    <Fact> Public Sub SurveyStatistics_FewerAnswersThanQuestions_LoadsTheColumnsThereAre()
        Using form As New frmStatisticsSurvey
            Dim values As New DataTable
            values.Columns.Add("value") : values.Columns.Add("object_type") : values.Columns.Add("node")
            values.Rows.Add("ime", "TextBox", "Ana Horvat")
            values.Rows.Add("djeca", "Numeric", "2")
            SetPrivate(form, "dtSurveyValues", values)
            SetPrivate(form, "iNodeCount", 3)

            CallPrivate(form, "FormatGridView")
            CallPrivate(form, "PopulateData")

            Dim grid = DirectCast(GetPrivate(form, "dtGridSource"), DataTable)
            Assert.Equal({"ime", "djeca"}, grid.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName).ToArray)
            Assert.Empty(grid.Rows)
        End Using
    End Sub

End Class
