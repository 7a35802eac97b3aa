Imports System.IO
Imports System.Reflection
Imports Centry
Imports Xunit

''' <summary>
''' The data export (frmDocumentExport): the CSV file it writes, columns placed at their template
''' positions, and a template's fields chosen from the field tree.
''' </summary>
Public Class ProjectsExportTests

    ''' <summary>The export's column positions (caption, position), as FillDocDataTableCSV records them.</summary>
    Private Shared Sub SetPositions(form As frmDocumentExport, ParamArray positions() As Object)
        ' ColumnPosition is private and nested in the form, so the list of it is built by
        ' reflection as a List(Of ColumnPosition), the type the form's lstColumnPositions field
        ' holds.
        Dim cpType As Type = GetType(frmDocumentExport).GetNestedType("ColumnPosition", BindingFlags.NonPublic)
        Dim list As IList = CType(Activator.CreateInstance(GetType(List(Of )).MakeGenericType(cpType)), IList)
        ' Positions come in (caption, position) pairs; an odd count of arguments would index past
        ' the end at i + 1.
        For i As Integer = 0 To positions.Length - 1 Step 2
            Dim cp As Object = Activator.CreateInstance(cpType)
            cpType.GetProperty("ColumnName").SetValue(cp, positions(i))
            cpType.GetProperty("ColumnPosition").SetValue(cp, positions(i + 1))
            list.Add(cp)
        Next
        SetPrivate(form, "lstColumnPositions", list)
    End Sub

    <Fact> Public Sub Csv_ColumnsLandAtTheirPositions_ValuesQuoted_LeadingZerosKept_BooleansDaNe()
        Dim data As New DataTable
        data.Columns.Add("Broj") : data.Columns.Add("OIB") : data.Columns.Add("Aktivan", GetType(Boolean))
        data.Rows.Add("P-1", "0123", True)
        data.Rows.Add("P-2" & vbCrLf & "b", "45", False)
        Dim file As String = Path.GetTempFileName()
        Using form As New frmDocumentExport, guard As New ModalGuard
            ' Positions 2 and 3 are left without a column, so the CSV must hold empty fields
            ' there.
            SetPositions(form, "Broj", 1, "OIB", 4, "Aktivan", 5)
            Using writer As New StreamWriter(file)
                ' The header and the rows are written separately with the same separator; the
                ' writer is closed at the end of its Using before the file is read back.
                CallPrivate(form, "WriteHeaderCSV", data, writer, ";")
                CallPrivate(form, "WriteRowsCSV", data, writer, ";")
            End Using
            ' Any message box the export opens is closed and recorded by the guard, so an empty
            ' Shown means the writing raised none.
            Assert.Empty(guard.Shown)
        End Using
        ' Traced: Broj at 1 and OIB at 4 give "Broj;;;OIB"; "0123" is written as ="0123" so a
        ' spreadsheet keeps the zero, while "45" is only quoted; vbCrLf becomes two spaces, and
        ' True/False become "Da"/"Ne".
        Assert.Equal({"Broj;;;OIB;Aktivan", """P-1"";;;=""0123"";""Da""", """P-2  b"";;;""45"";""Ne"""}, IO.File.ReadAllLines(file))
        IO.File.Delete(file)
    End Sub

    <Fact> Public Sub Csv_AQuoteInAValue_IsDoubled_SoTheFieldStaysWhole()
        Dim data As New DataTable
        data.Columns.Add("Naziv") : data.Columns.Add("Grad")
        data.Rows.Add("Tvrtka ""Sjever"" d.o.o.", "Split")
        Dim file As String = Path.GetTempFileName()
        Using form As New frmDocumentExport, guard As New ModalGuard
            SetPositions(form, "Naziv", 1, "Grad", 2)
            Using writer As New StreamWriter(file)
                CallPrivate(form, "WriteRowsCSV", data, writer, ";")
            End Using
            Assert.Empty(guard.Shown)
        End Using
        ' Each embedded quote is doubled inside the quoted field, as CSV requires.
        Assert.Equal({"""Tvrtka """"Sjever"""" d.o.o."";""Split"""}, IO.File.ReadAllLines(file))
        IO.File.Delete(file)
    End Sub

    <Fact> Public Sub Template_FieldsChosenFromTheTree_TakeTheNextPosition_OnceEach()
        Using form As New frmDocumentExport, guard As New ModalGuard
            Dim fields As New DataTable
            fields.Columns.Add("id", GetType(Integer)) : fields.Columns.Add("field_name") : fields.Columns.Add("caption")
            fields.Columns.Add("position", GetType(Integer)) : fields.Columns.Add("export_template_id", GetType(Integer))
            ' An empty table with the template's schema, so TemplateNew and SelectField have rows
            ' to add to.
            SetPrivate(form, "dtActiveTemplateFields", fields)
            CallPrivate(form, "TemplateNew")

            Dim tree = form.treelist_template_fields
            ' Selects the tree node whose second column shows the field name, then runs
            ' SelectField as its own event handler would.
            Dim pick = Sub(fieldName As String)
                           tree.Selection.Clear()
                           tree.Selection.Add(tree.GetNodeList().First(Function(n) n.GetDisplayText(1) = fieldName))
                           CallPrivate(form, "SelectField")
                       End Sub
            pick("vwDocument.case_number")
            pick("vwDocumentAction.action_date")
            ' The case number is picked a second time; it must not be added again.
            pick("vwDocument.case_number")

            Dim chosen = CType(GetPrivate(form, "dtActiveTemplateFields"), DataTable).Rows.Cast(Of DataRow).ToArray
            ' The first pick takes the tree's caption; the second distinct field gets position 2.
            Assert.Equal({"Predmet->Broj", "2"}, {CStr(chosen(0)("caption")), CStr(chosen(1)("position"))})
            Assert.Equal(2, chosen.Length)
            ' Only the date field of the two ends up as a filter field of the report.
            Assert.Equal("Datum radnje", form.ElreVexFilterReport.ElreVexFilterFields.Cast(Of ObdaBex.Workspace.Classes.ElreVexFilterField).Single.Caption)
            Assert.True(CBool(CallPrivate(form, "ValidateGrid")))
            Assert.Empty(guard.Shown)
        End Using
    End Sub

End Class
