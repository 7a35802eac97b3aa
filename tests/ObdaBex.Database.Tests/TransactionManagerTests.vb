Imports ObdaBex.Database
Imports Xunit

Public Class TransactionManagerTests

    ''' <summary>
    ''' An editor with an EditValue, as the edit forms' controls have.
    ''' </summary>
    Private Class EditBox
        Inherits TextBox
        ''' <summary>
        ''' The manager reads and writes this property for these boxes, not Text, as the tests on
        ''' Name and Amount show.
        ''' </summary>
        Public Property EditValue As Object
    End Class

    Private ReadOnly Name As New EditBox
    Private ReadOnly Amount As New EditBox
    Private ReadOnly Active As New CheckBox
    Private ReadOnly Caption As New Label
    ''' <summary>
    ''' xUnit makes a new instance of this class for each test, so every test gets fresh controls
    ''' and a fresh manager with these bindings.
    ''' </summary>
    Private ReadOnly TM As New TransactionManager With {.TableViewName = "person"}

    Public Sub New()
        ' Name, Amount and Active are saved on insert and update. Caption shares the "name" column
        ' but is only filled by a select.
        Bind(Name, "name", TransactionManager.DataFormatting.None, True)
        Bind(Amount, "amount", TransactionManager.DataFormatting.Number, True)
        Bind(Active, "active", TransactionManager.DataFormatting.Boolean, True)
        ' Active is read and written through its "checked" property. Its default of "1" checks it
        ' when a new record starts.
        TM.SettmBindableProperty(Active, "checked")
        TM.SettmDefaultValue(Active, "1")
        Bind(Caption, "name", TransactionManager.DataFormatting.None, False)
    End Sub

    ''' <summary>
    ''' Every bound control takes part in the select. Save turns on both insert and update together.
    ''' </summary>
    Private Sub Bind(Control As Control, Column As String, Formatting As TransactionManager.DataFormatting, Save As Boolean)
        TM.SettmColumnName(Control, Column)
        TM.SettmDataFormatting(Control, Formatting)
        TM.SettmUseInSelect(Control, True)
        TM.SettmUseInInsert(Control, Save)
        TM.SettmUseInUpdate(Control, Save)
    End Sub

    <Fact>
    Public Sub New_record_clears_the_controls_and_fills_the_defaults()
        Dim events As New List(Of String)
        AddHandler TM.TM_Pre_Bind, Sub(s, e) events.Add("pre")
        AddHandler TM.TM_Post_Bind, Sub(s, e) events.Add("post")
        Name.EditValue = "old"
        Caption.Text = "old"
        TM.PrimaryKeyValue = "5"
        TM.DefaultValues = New SortedList From {{"amount", "12"}, {"person_type_id", 3}}

        ' New returns 0 and clears the key. Editors get a Nothing EditValue and the label gets "".
        ' Defaults are then written: "amount" is formatted as a number, so "12" becomes 12D.
        ' "person_type_id" has no control and is not written to any control.
        Assert.Equal(0, TM.Command(TransactionManager.CommandType.New))
        Assert.Equal("", TM.PrimaryKeyValue)
        Assert.Null(Name.EditValue)
        Assert.Equal("", Caption.Text)
        Assert.Equal(12D, Amount.EditValue)
        Assert.True(Active.Checked)
        ' Pre-bind fires before the controls are filled and post-bind after, each exactly once.
        Assert.Equal({"pre", "post"}, events)
        ' Right after New, the default values count as unchanged. Only a later edit makes
        ' HasChanges True.
        Assert.False(TM.HasChanges())
        Name.EditValue = "Ana"
        Assert.True(TM.HasChanges())
    End Sub

    <Fact>
    Public Sub Values_read_back_as_null_numbers_and_booleans()
        Name.EditValue = ""
        Amount.EditValue = "3,5"
        Active.Checked = False
        ' Empty text reads back as DBNull.Value.
        Assert.Same(DBNull.Value, TM.GetCurrentValue(Name))
        ' The number text is parsed under the current culture, the same as CDec, so the test holds
        ' in any culture.
        Assert.Equal(CDec("3,5"), TM.GetCurrentValue(Amount))
        Assert.Equal(False, TM.GetCurrentValue(Active))
    End Sub

    <Fact>
    Public Sub Null_value_and_format_string_are_shown_in_the_control()
        ' A null value of "-" is shown for DBNull, and reading "-" back gives DBNull again.
        TM.SettmNullValue(Name, "-")
        TM.WriteControl(Name, DBNull.Value)
        Assert.Equal("-", Name.EditValue)
        Assert.Same(DBNull.Value, TM.GetCurrentValue(Name))
        TM.SettmDataFormatString(Amount, "0.00")
        TM.WriteControl(Amount, 3.5D)
        ' The format string is applied when the value is written, so the editor holds formatted
        ' text.
        Assert.Equal((3.5D).ToString("0.00"), Amount.EditValue)
        TM.WriteControl(Active, DBNull.Value)
        ' DBNull written to a check box leaves it unchecked.
        Assert.False(Active.Checked)
    End Sub

    <Fact>
    Public Sub An_insert_saves_its_columns_and_the_defaults_no_control_saves()
        ' "name" has a control, so the control's "Ana" is saved instead of the default "x".
        ' "person_type_id" has no control and is still saved.
        TM.DefaultValues = New SortedList From {{"name", "x"}, {"person_type_id", 3}}
        TM.Command(TransactionManager.CommandType.New)
        Name.EditValue = "Ana"
        Dim insert = TM.SaveValues(True)
        ' Columns come in binding order, with control-less defaults after them. Caption is left
        ' out because it is not used in insert.
        Assert.Equal({"name", "amount", "active", "person_type_id"}, insert.Select(Function(v) v.Key))
        Assert.Equal("Ana", insert(0).Value)
        TM.SettmUseInUpdate(Amount, False)
        ' The update list follows UseInUpdate alone and carries no defaults. With Amount switched
        ' off, only "name" and "active" remain.
        Assert.Equal({"name", "active"}, TM.SaveValues(False).Select(Function(v) v.Key))
    End Sub

    <Fact>
    Public Sub Select_reads_each_column_once_from_the_table_or_the_query()
        TM.SettmSelectExpression(Amount, "ISNULL(amount,0)")
        ' "name" appears once even though two controls bind it. A select expression is aliased
        ' back to its column. The row is picked by [id]=@pk.
        Assert.Equal("SELECT [name], ISNULL(amount,0) AS [amount], [active] FROM person WHERE [id]=@pk", TM.SelectSQL())
        TM.Query = "SELECT * FROM vwPerson"
        ' With Query set, the SELECT reads from that query wrapped as a subquery aliased q,
        ' instead of from TableViewName.
        Assert.EndsWith("FROM (SELECT * FROM vwPerson) AS q WHERE [id]=@pk", TM.SelectSQL())
    End Sub

End Class
