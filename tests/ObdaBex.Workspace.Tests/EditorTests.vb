Imports DevExpress.XtraEditors.Mask
Imports ObdaBex.Database.Types
Imports ObdaBex.Workspace
Imports ObdaBex.Workspace.Enumerators
Imports Xunit

' The data-aware editors: input masks from their format type, and the query parameter of their value.
Public Class EditorTests

    ''' <summary>
    ''' Each text format type gives a RegEx mask with exactly this pattern, also used as the display
    ''' format.
    ''' </summary>
    <Theory>
    <InlineData(ElreVexTextFormatType.Email, "(\w|[\.\-])+@([\w\-]+\.)*(\w|[\-]){2,63}\.[a-zA-Z]{2,4}")>
    <InlineData(ElreVexTextFormatType.PhoneNumber, "[0-9\+]{1,}[0-9\-]{2,15}")>
    Public Sub TextEdit_FormatType_SetsItsPatternMask(format As ElreVexTextFormatType, pattern As String)
        Dim edit As New ElreVexTextEdit With {.ElreVexTextType = format}
        Assert.Equal(MaskType.RegEx, edit.Properties.Mask.MaskType)
        Assert.Equal(pattern, edit.Properties.Mask.EditMask)
        Assert.True(edit.Properties.Mask.UseMaskAsDisplayFormat)
    End Sub

    <Fact> Public Sub TextEdit_EmailMask_TakesAnAddressWithASubdomainAndATwoPartSuffix()
        Dim edit As New ElreVexTextEdit With {.ElreVexTextType = ElreVexTextFormatType.Email}
        ' The email mask accepts this address. The local part matches (\w|[\.\-])+, "mail." and
        ' "example." match ([\w\-]+\.)*, "co" fills (\w|[\-]){2,63}, and "uk" the last
        ' [a-zA-Z]{2,4}.
        edit.InnerControl.Text = "ana.horvat@mail.example.co.uk"
        Assert.Equal("ana.horvat@mail.example.co.uk", edit.EditValue)
    End Sub

    <Fact> Public Sub TextEdit_TextFormat_LeavesTheEditorUnmasked()
        Dim edit As New ElreVexTextEdit With {.ElreVexTextType = ElreVexTextFormatType.Text}
        Assert.Equal(MaskType.None, edit.Properties.Mask.MaskType)
        ' Calling the mask setter directly with Text also leaves no mask, and it clears EditMask
        ' to an empty string.
        Functions.SetTextEditRegex(edit, ElreVexTextFormatType.Text)
        Assert.Equal(MaskType.None, edit.Properties.Mask.MaskType)
        Assert.Equal("", edit.Properties.Mask.EditMask)
    End Sub

    ''' <summary>
    ''' The masks are the .NET standard date and time format letters: short and long date, short and
    ''' long time, and date with short or long time.
    ''' </summary>
    <Theory>
    <InlineData(ElreVexDateFormatType.ShortDate, "d")>
    <InlineData(ElreVexDateFormatType.LongDate, "D")>
    <InlineData(ElreVexDateFormatType.ShortTime, "t")>
    <InlineData(ElreVexDateFormatType.LongTime, "T")>
    <InlineData(ElreVexDateFormatType.DateAndShortTime, "g")>
    <InlineData(ElreVexDateFormatType.DateAndLongTime, "G")>
    Public Sub DateEdit_FormatType_SetsItsDateMask(format As ElreVexDateFormatType, mask As String)
        Dim edit As New ElreVexDateEdit With {.ElreVexDateType = format}
        Assert.Equal(MaskType.DateTimeAdvancingCaret, edit.Properties.Mask.MaskType)
        Assert.Equal(mask, edit.Properties.Mask.EditMask)
    End Sub

    <Fact> Public Sub DateEdit_StartsShortDate_AndCustomKeepsTheCallersMask()
        Dim edit As New ElreVexDateEdit()
        ' A new date editor starts on ShortDate, mask "d".
        Assert.Equal("d", edit.Properties.Mask.EditMask)
        edit.Properties.Mask.EditMask = "dd.MM.yyyy HH:mm"
        ' Custom keeps whatever mask was set before it, rather than writing a format letter.
        edit.ElreVexDateType = ElreVexDateFormatType.Custom
        Assert.Equal("dd.MM.yyyy HH:mm", edit.Properties.Mask.EditMask)
    End Sub

    <Fact> Public Sub Editors_GiveTheirValueAsParameter_AndDBNullWhenEmpty()
        Dim text As New ElreVexTextEdit()
        Dim memo As New ElreVexMemoEdit()
        Dim dateEdit As New ElreVexDateEdit()
        Dim calc As New ElreVexCalcEdit()
        Dim check As New ElreVexCheckEdit()
        ' AllowGrayed lets the check editor hold no value, so it can be empty like the other
        ' editors.
        check.Properties.AllowGrayed = True
        check.EditValue = Nothing

        For Each p In {text.GetDatabaseLayerParameter("@a", DatabaseLayerDBType.String), memo.GetDatabaseLayerParameter("@b", DatabaseLayerDBType.String),
                       dateEdit.GetDatabaseLayerParameter("@c", DatabaseLayerDBType.DateTime), calc.GetDatabaseLayerParameter("@d", DatabaseLayerDBType.Number),
                       check.GetDatabaseLayerParameter("@e", DatabaseLayerDBType.Boolean)}
            ' Every empty editor gives DBNull.Value, whatever database type is asked for.
            Assert.Equal(DBNull.Value, p.Value)
        Next
        Assert.False(dateEdit.HasValue())

        text.EditValue = "Ana"
        memo.EditValue = "red 1" & vbCrLf & "red 2"
        dateEdit.EditValue = #3/4/2024#
        ' 12.5D is a Decimal, and the parameter returns that Decimal unchanged.
        calc.EditValue = 12.5D
        check.Checked = True

        Dim param = calc.GetDatabaseLayerParameter("@amount", DatabaseLayerDBType.Number)
        Assert.Equal("@amount", param.ParameterName)
        ' The parameter carries the database type it was asked for.
        Assert.Equal(DatabaseLayerDBType.Number, param.LayerDBType)
        Assert.Equal(12.5D, param.Value)
        Assert.Equal("Ana", text.GetDatabaseLayerParameter("@a", DatabaseLayerDBType.String).Value)
        Assert.Equal("red 1" & vbCrLf & "red 2", memo.GetDatabaseLayerParameter("@b", DatabaseLayerDBType.String).Value)
        Assert.Equal(#3/4/2024#, dateEdit.GetDatabaseLayerParameter("@c", DatabaseLayerDBType.DateTime).Value)
        Assert.True(dateEdit.HasValue())
        Assert.Equal(True, check.GetDatabaseLayerParameter("@e", DatabaseLayerDBType.Boolean).Value)
    End Sub

    Private Shared Function Statuses() As DataTable
        Dim t As New DataTable()
        t.Columns.Add("code", GetType(String))
        t.Columns.Add("name", GetType(String))
        t.Columns.Add("rank", GetType(Long))
        t.Rows.Add("NEW", "Novi", 1L)
        t.Rows.Add("DONE", "Završen", 2L)
        Return t
    End Function

    <Fact> Public Sub ComboBox_BoundToATable_SelectsByValueText()
        Dim combo As New ElreVexComboBoxEdit With {.ValueMember = "code", .DisplayMember = "name"}
        ' The items shown are the DisplayMember values, in table order.
        combo.DataSource = Statuses()

        Assert.Equal({"Novi", "Završen"}, combo.Properties.Items.Cast(Of Object).Select(Function(i) i.ToString()))
        ' "done" selects the "DONE" row, so the text match ignores case. SelectedValueStr then
        ' gives the row's own "DONE".
        combo.SelectedValueStr = "done"
        Assert.Equal("Završen", combo.Text)
        Assert.Equal("DONE", combo.SelectedValueStr)
        Assert.Equal("DONE", combo.SelectedValue)

        ' No match keeps the selection, Nothing clears it.
        combo.SelectedValueStr = "OTHER"
        ' "OTHER" matches no row, so the earlier selection stays.
        Assert.Equal("DONE", combo.SelectedValueStr)
        combo.SelectedValueStr = Nothing
        Assert.Null(combo.SelectedValueStr)
    End Sub

    <Fact> Public Sub ComboBox_ARowWithoutAValue_DoesNotStopTheSelection()
        Dim t = Statuses()
        Dim none = t.NewRow()
        none("name") = "Bez statusa"
        ' The row inserted first has no code, so its value is DBNull, and the search must pass
        ' over it.
        t.Rows.InsertAt(none, 0)
        Dim combo As New ElreVexComboBoxEdit With {.ValueMember = "code", .DisplayMember = "name"}
        combo.DataSource = t

        combo.SelectedValueStr = "done"
        Assert.Equal("Završen", combo.Text)
        combo.SelectedValue = "NEW"
        Assert.Equal("Novi", combo.Text)
        combo.SelectedIndex = 0
        ' Selecting the row without a code gives Nothing as the value text.
        Assert.Null(combo.SelectedValueStr)
    End Sub

    <Fact> Public Sub ComboBox_SelectedValue_MatchesOnlyTheSameType()
        Dim combo As New ElreVexComboBoxEdit With {.ValueMember = "rank", .DisplayMember = "name"}
        combo.DataSource = Statuses()

        combo.SelectedValue = 2L
        Assert.Equal("Završen", combo.Text)
        ' The Integer 1 does not match the Long 1 in rank, so the selection stays on rank 2.
        combo.SelectedValue = 1
        Assert.Equal("Završen", combo.Text)
        ' The value text of the Long 2 is "2".
        Assert.Equal("2", combo.SelectedValueStr)
    End Sub

End Class
