Imports ObdaBex.Database
Imports ObdaBex.Database.Types
Imports ObdaBex.Workspace
Imports ObdaBex.Workspace.Classes
Imports ObdaBex.Workspace.Enumerators
Imports Xunit

' The filter panel of the list windows: an editor per field, and the WHERE text with its parameters
' made of what is entered in them.
Public Class FilterControlTests

    ''' <summary>
    ''' Builds one filter field for the panel. Compare2 applies to the upper bound of a ranged
    ''' field, so a field that is not ranged keeps the default Equal and yields a single condition
    ''' from compare1.
    ''' </summary>
    Private Shared Function Field(caption As String, fieldName As String, kind As ElreVexFilterColumnType, dbType As DatabaseLayerDBType,
                                  compare1 As ElreVexFilterCompareType, Optional compare2 As ElreVexFilterCompareType = ElreVexFilterCompareType.Equal,
                                  Optional ranged As Boolean = False) As ElreVexFilterField
        Dim f As New ElreVexFilterField(caption, fieldName, 120, kind, dbType, compare1)
        f.Compare2 = compare2
        f.RangedValue = ranged
        Return f
    End Function

    Private Shared Function Panel(ParamArray fields() As ElreVexFilterField) As ElreVexFilterControl
        Dim filter As New ElreVexFilterControl()
        ' The fields are added between BeginUpdate and EndUpdate. The tests then reach each
        ' field's editor and the panel's buttons, so they expect those controls to exist once
        ' Panel returns.
        filter.BeginUpdate()
        For Each f As ElreVexFilterField In fields
            filter.ElreVexFilterFields.Add(f)
        Next
        filter.EndUpdate()
        Return filter
    End Function

    ''' <summary>
    ''' Finds a panel button by its exact caption, looking only at the panel's child controls and
    ''' their direct children. It returns Nothing when no button matches.
    ''' </summary>
    Private Shared Function Button(filter As ElreVexFilterControl, caption As String) As ElreVexSimpleButton
        For Each c As Control In filter.Controls
            For Each b As Control In c.Controls
                If TypeOf b Is ElreVexSimpleButton AndAlso b.Text = caption Then Return DirectCast(b, ElreVexSimpleButton)
            Next
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Sets a value in one field of each kind. The conditions must join with AND in field order,
    ''' and the parameters must come back in the same order with each field's database type and the
    ''' value as entered.
    ''' </summary>
    <Fact> Public Sub EachFieldKind_GivesItsConditionAndParameter()
        Dim partner = Field("Partner", "partner_id", ElreVexFilterColumnType.Chooser, DatabaseLayerDBType.Number, ElreVexFilterCompareType.Equal)
        partner.ChooserCustomTableName = "partner"
        partner.ChooserCustomPrimaryKey = "id"
        partner.ChooserCustomDisplayField = "name"
        Dim filter = Panel(Field("Naziv", "name", ElreVexFilterColumnType.Text, DatabaseLayerDBType.String, ElreVexFilterCompareType.XLikeX),
                           Field("Iznos", "amount", ElreVexFilterColumnType.Number, DatabaseLayerDBType.Number, ElreVexFilterCompareType.GreaterOrEqual, ElreVexFilterCompareType.LessOrEqual, True),
                           Field("Datum", "created", ElreVexFilterColumnType.Date, DatabaseLayerDBType.DateTime, ElreVexFilterCompareType.Equal),
                           Field("Aktivan", "active", ElreVexFilterColumnType.Boolean, DatabaseLayerDBType.Boolean, ElreVexFilterCompareType.Equal),
                           partner)

        filter.SetFieldValue("name", "Ana")
        ' A ranged field takes its lower bound at index 1 and its upper bound at index 2, here
        ' giving amount>=10 and amount<=20.5, each with its own parameter.
        filter.SetFieldValue("amount", 10D, 1)
        filter.SetFieldValue("amount", 20.5D, 2)
        filter.SetFieldValue("created", #5/1/2024#)
        filter.SetFieldValue("active", False)
        ' The name is given in capitals while the field is partner_id, so the lookup by field name
        ' ignores case. The read-back below uses lower case and still gets 7.
        filter.SetFieldValue("PARTNER_ID", 7L)

        ' The ranged amount takes two slots, so the date gets @filter_field3 and the chooser,
        ' fifth in the list, gets @filter_field5. XLikeX wraps its parameter in '%' on both sides.
        Assert.Equal(" WHERE name LIKE '%' + @filter_field0 + '%' AND amount>=@filter_field1 AND amount<=@filter_field2" &
                     " AND created=@filter_field3 AND active=@filter_field4 AND partner_id=@filter_field5", filter.GetFilterWherePart("WHERE"))
        Dim p() As DatabaseLayerParameter = filter.GetFilterParameters()
        Assert.Equal({"@filter_field0", "@filter_field1", "@filter_field2", "@filter_field3", "@filter_field4", "@filter_field5"}, p.Select(Function(x) x.ParameterName).ToArray())
        Assert.Equal({DatabaseLayerDBType.String, DatabaseLayerDBType.Number, DatabaseLayerDBType.Number, DatabaseLayerDBType.DateTime, DatabaseLayerDBType.Boolean, DatabaseLayerDBType.Number}, p.Select(Function(x) x.LayerDBType).ToArray())
        Assert.Equal(New Object() {"Ana", 10D, 20.5D, #5/1/2024#, False, 7L}, p.Select(Function(x) x.Value).ToArray())
        Assert.Equal(7L, filter.GetFieldValue("partner_id"))
    End Sub

    ''' <summary>
    ''' Checks which editor states count as empty: blank text and a zero number add nothing, and the
    ''' yes/no box adds nothing until a value is set.
    ''' </summary>
    <Fact> Public Sub EmptyEditors_AddNoCondition_ButAnUncheckedBoxDoes()
        Dim filter = Panel(Field("Naziv", "name", ElreVexFilterColumnType.Text, DatabaseLayerDBType.String, ElreVexFilterCompareType.Equal),
                           Field("Iznos", "amount", ElreVexFilterColumnType.Number, DatabaseLayerDBType.Number, ElreVexFilterCompareType.Equal),
                           Field("Aktivan", "active", ElreVexFilterColumnType.Boolean, DatabaseLayerDBType.Boolean, ElreVexFilterCompareType.Equal))
        filter.SetFieldValue("name", "   ")
        filter.SetFieldValue("amount", 0D)

        ' Blank text, a zero amount and the grayed box (the default state) mean "any".
        Assert.Equal("", filter.GetFilterWherePart("WHERE"))
        ' With no condition, the parameters come back as Nothing, not as an empty array.
        Assert.Null(filter.GetFilterParameters())

        filter.SetFieldValue("active", False)
        ' The parameter keeps the index of the field's position (third field, index 2), even
        ' though the two fields before it add no condition.
        Assert.Equal(" WHERE active=@filter_field2", filter.GetFilterWherePart("WHERE"))
        Assert.Equal(False, filter.GetFilterParameters().Single().Value)
    End Sub

    ''' <summary>
    ''' A Custom field's condition, parameter name and value all come from its FilterCallback
    ''' through Param1, Param2 and Param3. The panel adds the condition only when it gets a value of
    ''' a type it maps.
    ''' </summary>
    <Fact> Public Sub CustomField_CallbackGivesTheCondition_AndNoValueDropsIt()
        Dim answer As Object = Nothing
        Dim custom = Field("Grupa", "group_id", ElreVexFilterColumnType.Custom, DatabaseLayerDBType.Number, ElreVexFilterCompareType.Equal)
        custom.CustomControl = New TextBox()
        ' The callback runs again on every call to GetFilterWherePart, so changing answer below
        ' changes the result without rebuilding the panel.
        custom.FilterCallback = Sub(sender As Object, ByRef e As ElreVexEventArgs)
                                    e.Param1 = "id IN (SELECT user_id FROM user_group WHERE group_id=@grp)"
                                    e.Param2 = "@grp"
                                    e.Param3 = answer
                                End Sub
        Dim filter = Panel(custom)

        ' answer is still Nothing here, so the custom condition is left out.
        Assert.Equal("", filter.GetFilterWherePart("WHERE"))

        ' The parameter's kind follows the value's type.
        Dim cases As New Dictionary(Of Object, DatabaseLayerDBType) From {
            {5, DatabaseLayerDBType.Number}, {2.5D, DatabaseLayerDBType.Number}, {"x", DatabaseLayerDBType.String},
            {True, DatabaseLayerDBType.Boolean}, {#1/2/2024#, DatabaseLayerDBType.DateTime}, {Guid.NewGuid(), DatabaseLayerDBType.Guid}, {CByte(1), DatabaseLayerDBType.Binary}}
        ' Each pass sets a value of one type and checks the inferred database type. Integer and
        ' Decimal give Number, String gives String, Boolean, Date and Guid give their own kinds,
        ' and a Byte gives Binary.
        For Each c In cases
            answer = c.Key
            ' The keyword is placed between single spaces ahead of the conditions, so "AND" gives
            ' " AND ...".
            Assert.Equal(" AND id IN (SELECT user_id FROM user_group WHERE group_id=@grp)", filter.GetFilterWherePart("AND"))
            Dim p = filter.GetFilterParameters().Single()
            Assert.Equal("@grp", p.ParameterName)
            Assert.Equal(c.Value, p.LayerDBType)
            Assert.Equal(c.Key, p.Value)
        Next

        ' A value of a type the panel does not know drops the condition too.
        answer = "x"c
        ' A Char is not among the mapped types, so the condition is dropped and the text is empty.
        Assert.Equal("", filter.GetFilterWherePart("WHERE"))
    End Sub

    ''' <summary>
    ''' Pins the text the panel puts before and after the parameter for each pair of database type
    ''' and compare type. The '%' wildcards appear only in the String and DateTime rows, while
    ''' Number and Boolean get a bare LIKE.
    ''' </summary>
    <Theory>
    <InlineData(DatabaseLayerDBType.String, ElreVexFilterCompareType.Equal, "=", "")>
    <InlineData(DatabaseLayerDBType.String, ElreVexFilterCompareType.Greater, ">", "")>
    <InlineData(DatabaseLayerDBType.String, ElreVexFilterCompareType.GreaterOrEqual, ">=", "")>
    <InlineData(DatabaseLayerDBType.String, ElreVexFilterCompareType.Less, "<", "")>
    <InlineData(DatabaseLayerDBType.String, ElreVexFilterCompareType.LessOrEqual, "<=", "")>
    <InlineData(DatabaseLayerDBType.String, ElreVexFilterCompareType.Like, " LIKE ", "")>
    <InlineData(DatabaseLayerDBType.String, ElreVexFilterCompareType.LikeX, " LIKE ", " + '%'")>
    <InlineData(DatabaseLayerDBType.String, ElreVexFilterCompareType.XLike, " LIKE '%' + ", "")>
    <InlineData(DatabaseLayerDBType.DateTime, ElreVexFilterCompareType.XLikeX, " LIKE '%' + ", " + '%'")>
    <InlineData(DatabaseLayerDBType.String, ElreVexFilterCompareType.Different, "=", "")>
    <InlineData(DatabaseLayerDBType.String, ElreVexFilterCompareType.Custom, "=", "")>
    <InlineData(DatabaseLayerDBType.Number, ElreVexFilterCompareType.XLikeX, " LIKE ", "")>
    <InlineData(DatabaseLayerDBType.Boolean, ElreVexFilterCompareType.LikeX, " LIKE ", "")>
    <InlineData(DatabaseLayerDBType.Number, ElreVexFilterCompareType.Less, "<", "")>
    Public Sub CompareType_GivesOperatorAndWildcards(dbType As DatabaseLayerDBType, compare As ElreVexFilterCompareType, prefix As String, suffix As String)
        ' Both methods are called on an empty panel, so the results depend only on the two
        ' arguments.
        Dim filter As New ElreVexFilterControl()
        Assert.Equal(prefix, filter.GetFilterComparePrefix(dbType, compare))
        Assert.Equal(suffix, filter.GetFilterCompareSufix(dbType, compare))
    End Sub

    ''' <summary>
    ''' Checks the literal form: values are written into the SQL in single quotes, each apostrophe
    ''' is doubled, and the Boolean is written as 'True'.
    ''' </summary>
    <Fact> Public Sub LiteralSql_QuotesValuesAndHandsTheWherePartBack()
        Dim filter = Panel(Field("Naziv", "name", ElreVexFilterColumnType.Text, DatabaseLayerDBType.String, ElreVexFilterCompareType.XLikeX),
                           Field("Aktivan", "active", ElreVexFilterColumnType.Boolean, DatabaseLayerDBType.Boolean, ElreVexFilterCompareType.Equal))
        filter.SetFieldValue("name", "O'Brien")
        filter.SetFieldValue("active", True)

        Dim wherePart As String = ""
        ' wherePart is passed by reference and receives the condition with " WHERE " in front,
        ' while the return value is the bare condition.
        Dim condition As String = filter.GetFilterSQLQuery(wherePart, "WHERE")

        Assert.Equal("name = 'O''Brien' AND active = 'True'", condition)
        Assert.Equal(" WHERE name = 'O''Brien' AND active = 'True'", wherePart)
    End Sub

    ''' <summary>
    ''' Checks that the two buttons raise OnFilter and OnClearFilter in click order. Clearing
    ''' empties the text, date and custom editors but puts the yes/no box back to the state it was
    ''' configured with.
    ''' </summary>
    <Fact> Public Sub SearchAndClearButtons_RaiseTheirEvents_AndClearResetsEveryEditor()
        Dim cleared As Boolean = False
        Dim flag = Field("Aktivan", "active", ElreVexFilterColumnType.Boolean, DatabaseLayerDBType.Boolean, ElreVexFilterCompareType.Equal)
        flag.CheckState = CheckState.Checked
        flag.Checked = True
        Dim custom = Field("Grupa", "group_id", ElreVexFilterColumnType.Custom, DatabaseLayerDBType.Number, ElreVexFilterCompareType.Equal)
        custom.CustomControl = New TextBox() With {.Text = "x"}
        ' The custom editor is cleared only through this callback. The clear handler below checks
        ' its text to confirm the callback ran before OnClearFilter was raised.
        custom.ClearCallback = Sub(s As Object, e As ElreVexEventArgs) DirectCast(custom.CustomControl, TextBox).Text = ""
        ' An empty FilterCallback sets no value, so the custom field adds no condition to the
        ' filter text checked below.
        custom.FilterCallback = Sub(s As Object, ByRef e As ElreVexEventArgs)
                                End Sub
        Dim filter = Panel(Field("Naziv", "name", ElreVexFilterColumnType.Text, DatabaseLayerDBType.String, ElreVexFilterCompareType.Equal),
                           Field("Od", "created", ElreVexFilterColumnType.Date, DatabaseLayerDBType.DateTime, ElreVexFilterCompareType.GreaterOrEqual, ElreVexFilterCompareType.Less, True),
                           flag, custom)
        Dim events As New List(Of String)
        ' An empty keyword still leaves the two spaces that surround it, which is why the expected
        ' text below starts with "filter:  name".
        AddHandler filter.OnFilter, Sub() events.Add("filter:" & filter.GetFilterWherePart(""))
        AddHandler filter.OnClearFilter, Sub()
                                             ' This is evaluated inside the event, so it shows the
                                             ' editors were already cleared when OnClearFilter was
                                             ' raised.
                                             cleared = filter.GetFieldValue("name") Is Nothing AndAlso DirectCast(custom.CustomControl, TextBox).Text = ""
                                             events.Add("clear")
                                         End Sub
        ' The panel is shown on a form before any click, since the clicks and the editor state
        ' tested here need a shown control.
        Dim form = Host(filter)
        Try
            filter.SetFieldValue("name", "Ana")
            filter.SetFieldValue("created", #1/1/2024#, 1)
            filter.SetFieldValue("created", #2/1/2024#, 2)
            filter.SetFieldValue("active", False)

            UI.Click(Button(filter, "Traži"))
            UI.Click(Button(filter, "Očisti"))

            ' The date range gives created>=@filter_field1 and created<@filter_field2 from Compare
            ' and Compare2, and active=@filter_field3 uses the False set above.
            Assert.Equal({"filter:  name=@filter_field0 AND created>=@filter_field1 AND created<@filter_field2 AND active=@filter_field3", "clear"}, events)
            Assert.True(cleared)
            ' Both ends of the date range are cleared; index 2 reads the upper end.
            Assert.Null(filter.GetFieldValue("created", 2))
            ' The yes/no box returns to its configured default, so it still filters.
            Assert.Equal(" WHERE active=@filter_field3", filter.GetFilterWherePart("WHERE"))
            Assert.Equal(True, filter.GetFilterParameters().Single().Value)
        Finally
            form.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Fields of Level1 and Level2 start hidden. Each "+" reveals the next level, "-" hides the
    ''' highest one shown, and each button is disabled at its end of the range.
    ''' </summary>
    <Fact> Public Sub HigherLevels_StartHidden_AndOpenOneAtATime()
        Dim first = Field("Naziv", "name", ElreVexFilterColumnType.Text, DatabaseLayerDBType.String, ElreVexFilterCompareType.Equal)
        Dim second = Field("Opis", "description", ElreVexFilterColumnType.Text, DatabaseLayerDBType.String, ElreVexFilterCompareType.Equal)
        second.Level = ElreVexFilterLevelType.Level1
        Dim third = Field("Šifra", "code", ElreVexFilterColumnType.Text, DatabaseLayerDBType.String, ElreVexFilterCompareType.Equal)
        third.Level = ElreVexFilterLevelType.Level2
        Dim filter = Panel(first, second, third)
        Dim form = Host(filter)
        Try
            Dim editorOf = Function(name As String) DirectCast(filter.GetFieldObject(name), Control)
            Dim plus = Button(filter, "+"), minus = Button(filter, "-")
            Assert.True(editorOf("name").Visible)
            Assert.False(editorOf("description").Visible)
            Assert.False(minus.Enabled)

            UI.Click(plus)
            Assert.True(editorOf("description").Visible)
            Assert.False(editorOf("code").Visible)
            UI.Click(plus)
            Assert.True(editorOf("code").Visible)
            ' With Level2 shown there is no higher level, so "+" is disabled.
            Assert.False(plus.Enabled)

            UI.Click(minus)
            Assert.False(editorOf("code").Visible)
            Assert.True(editorOf("description").Visible)
            Assert.True(plus.Enabled AndAlso minus.Enabled)
        Finally
            form.Dispose()
        End Try
    End Sub

End Class
