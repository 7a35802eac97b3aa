Imports System.Xml
Imports ObdaBex.Functions
Imports Xunit

Public Class FunctionsTests

    <Fact>
    Public Sub DBNull_values_become_empty_values()
        ' Each helper maps DBNull to its type's empty value: "", Nothing, 0D, no date, or a
        ' Nullable without a value.
        Assert.Equal("", DBNullStr(DBNull.Value))
        Assert.Equal("7", DBNullStr(7))
        Assert.Null(DBNullNothing(DBNull.Value))
        Assert.Equal(0D, DBNullDec(DBNull.Value))
        Assert.Null(DBNullDate(DBNull.Value))
        Assert.False(DBNullableInt(DBNull.Value).HasValue)
    End Sub

    <Fact>
    Public Sub DBNullLong_reads_numbers_and_gives_0_for_other_text()
        Assert.Equal(12L, DBNullLong("12"))
        ' Text that is not a whole number gives 0 instead of throwing; so does empty text.
        Assert.Equal(0L, DBNullLong("12a"))
        Assert.Equal(0L, DBNullLong(""))
    End Sub

    <Fact>
    Public Sub DBNullBool_is_true_for_true_numbers_other_than_0_and_the_text_true()
        Assert.True(DBNullBool(1))
        Assert.True(DBNullBool("True"))
        Assert.False(DBNullBool(0))
        ' Only a non-zero number or the text "True" counts. Other words, such as "yes", give
        ' False.
        Assert.False(DBNullBool("yes"))
    End Sub

    <Fact>
    Public Sub Is_Nothing_takes_blank_text_and_the_empty_date_as_nothing()
        Assert.True(Is_Nothing("  "))
        ' A Date left at its default value counts as nothing, as does text of spaces only. The
        ' number 0 does not.
        Assert.True(Is_Nothing(New Date))
        Assert.False(Is_Nothing(0))
    End Sub

    <Fact>
    Public Sub Values_for_the_database_turn_blank_into_DBNull()
        Assert.Same(DBNull.Value, DBFormatNull(Nothing))
        ' The argument is the maximum length. Blank text becomes DBNull.
        Assert.Same(DBNull.Value, "  ".ToDBParameterValue(5))
        ' Text is trimmed and then cut to the length: " abcdefg" becomes "abcdefg" and then
        ' "abcde".
        Assert.Equal("abcde", " abcdefg".ToDBParameterValue(5))
        ' With True the time part is dropped and the date is written quoted as yyyyMMdd.
        Assert.Equal("'20240229'", DBFormatDateSQL(#2/29/2024 13:45#, True))
    End Sub

    <Fact>
    Public Sub ToNumberExt_takes_the_last_mark_as_the_decimal_mark()
        ' Whichever of "." and "," comes last is taken as the decimal mark, and the other as the
        ' thousands separator.
        Assert.Equal(1234.56D, ToNumberExt("1.234,56"))
        Assert.Equal(1234.56D, ToNumberExt("1,234.56"))
    End Sub

    <Fact>
    Public Sub IsValidEmail_wants_one_address()
        Assert.True("ana@firma.hr".IsValidEmail)
        Assert.False("ana@firma".IsValidEmail)
        ' A list of two addresses is refused, as is a domain with no dot.
        Assert.False("ana@firma.hr; ivo@firma.hr".IsValidEmail)
    End Sub

    <Fact>
    Public Sub Table_helpers_skip_deleted_rows_and_fill_nulls_by_column_type()
        Dim t As New DataTable()
        t.Columns.Add("name", GetType(String))
        t.Columns.Add("amount", GetType(Decimal))
        t.Columns.Add("day", GetType(Date))
        AddDataRow(t, Nothing, Nothing, Nothing)
        ' The second row is deleted. The helpers below must skip it, because a deleted row's
        ' values cannot be read.
        AddDataRow(t, "x", 1D, Nothing).Delete()
        FillDataColumnWithValue(t, "amount", 5D)
        RemoveDataTableDBNull(t)
        ' RemoveDataTableDBNull filled the null text with "" and the amount was set to 5. The date
        ' column has no empty value, so it stays null.
        Assert.Equal("", t.Rows(0)("name"))
        Assert.Equal(5D, t.Rows(0)("amount"))
        Assert.True(t.Rows(0).IsNull("day"))
        Assert.Equal(eNativeColType.ncDate, NativeDataColType(t.Columns("day")))
    End Sub

    <Fact>
    Public Sub ExtractNodeText_gives_the_default_for_a_missing_element()
        Dim doc As New XmlDocument()
        ' CreateXMLElement builds a child element holding the given text.
        doc.AppendChild(doc.CreateElement("settings")).AppendChild(CreateXMLElement(doc, "LastServer", "srv"))
        Assert.Equal("srv", ExtractNodeText(doc.DocumentElement, "LastServer", ""))
        ' When the element is missing, the given default is returned instead of Nothing or an
        ' error.
        Assert.Equal("-", ExtractNodeText(doc.DocumentElement, "LastUserName", "-"))
    End Sub

End Class
