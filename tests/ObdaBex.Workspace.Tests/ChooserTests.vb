Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports ObdaBex.Database
Imports ObdaBex.Database.Types
Imports ObdaBex.Workspace
Imports Xunit

' The chooser over a custom table. Its rows come from the database when the popup opens; here the
' popup grid is given the table those rows would form, and the user picks from it.
Public Class ChooserTests

    Private Shared Function Partners() As DataTable
        Dim t As New DataTable()
        t.Columns.Add("id", GetType(Long))
        t.Columns.Add("name", GetType(String))
        t.Rows.Add(3L, "Alfa d.o.o.")
        t.Rows.Add(8L, "Beta d.d.")
        t.Rows.Add(11L, "Gama obrt")
        Return t
    End Function

    Private Shared Function NewChooser() As ElreVexChooserControl
        Return New ElreVexChooserControl With {.ElreVexCustomTableName = "partner", .ElreVexCustomPrimaryKey = "id", .ElreVexCustomDisplayField = "name"}
    End Function

    ''' <summary>Opens the popup with F10, shows the table in its grid and picks the row with Enter.</summary>
    Private Shared Sub Pick(chooser As ElreVexChooserControl, rows As DataTable, index As Integer)
        ' Each part is looked up by its control name inside the chooser, so renaming any of these
        ' controls breaks every test that picks a row.
        Dim edit = UI.Part(Of PopupContainerEdit)(chooser, "PopUpEdit")
        UI.PressKey(edit, Keys.F10)
        Dim grid = UI.Part(Of GridControl)(chooser, "Grid")
        Dim view = UI.Part(Of GridView)(chooser, "View")
        ' The table is given only after F10, because the popup fills its grid from the database
        ' when it opens.
        grid.DataSource = rows
        ' The index is used as the row handle; with the three partner rows, 1 is the second row,
        ' id 8, and 2 is the third, id 11.
        view.FocusedRowHandle = index
        UI.PressKey(grid, Keys.Enter)
    End Sub

    <Fact> Public Sub PickingARow_SetsItsId_WhichTheParameterCarries()
        Dim chooser = NewChooser()
        Dim events As New List(Of String)
        ' Each handler records the id as it stands when the event fires. So "changed:8" also
        ' proves the id is set before OnIdChanged is raised.
        AddHandler chooser.OnIdChanged, Sub() events.Add("changed:" & CStr(chooser.ID))
        AddHandler chooser.OnIdClear, Sub() events.Add("clear")
        Dim form = UI.Host(chooser)
        Try
            Pick(chooser, Partners(), 1)

            Assert.Equal(8L, chooser.ID)
            Assert.Equal(8L, chooser.EditValue)
            Assert.True(chooser.IDExists())
            ' Picking with Enter closes the popup as well as setting the id.
            Assert.False(UI.Part(Of PopupContainerEdit)(chooser, "PopUpEdit").IsPopupOpen)
            ' Exactly one entry: a pick on an empty chooser raises OnIdChanged once and never
            ' OnIdClear.
            Assert.Equal({"changed:8"}, events)
            ' The parameter takes the name and database type passed in. Its value is the chosen
            ' id, not the shown name.
            Dim p = chooser.GetDatabaseLayerParameter("@partner", DatabaseLayerDBType.Number)
            Assert.Equal("@partner", p.ParameterName)
            Assert.Equal(8L, p.Value)
            ' The name for the id is read from the database, which is not connected here.
            Assert.Equal("Database connection not set.", chooser.Text)

            ' Back: the id the record holds selects the same partner again.
            chooser.EditValue = DBNull.Value
            ' Setting EditValue to DBNull leaves ID as Nothing, not as DBNull.
            Assert.Null(chooser.ID)
            ' The id comes back boxed as a Long, as a record's column would give it. Setting it as
            ' EditValue restores ID 8 without opening the popup.
            chooser.EditValue = Partners().Rows(1)("id")
            Assert.Equal(8L, chooser.ID)
        Finally
            form.Dispose()
        End Try
    End Sub

    <Fact> Public Sub DeleteButton_ClearsTheId_ClearEventFirst()
        Dim chooser = NewChooser()
        Dim form = UI.Host(chooser)
        Try
            ' The pick, id 11, happens before the handlers are attached, so its own change event
            ' is not in the list.
            Pick(chooser, Partners(), 2)
            Dim events As New List(Of String)
            AddHandler chooser.OnIdChanged, Sub() events.Add("changed")
            AddHandler chooser.OnIdClear, Sub() events.Add("clear")
            Dim edit = UI.Part(Of PopupContainerEdit)(chooser, "PopUpEdit")

            ' The delete button is found by its Tag. Single fails the test unless exactly one
            ' button carries "DELETE".
            edit.PerformClick(edit.Properties.Buttons.Cast(Of EditorButton).Single(Function(b) CStr(b.Tag) = "DELETE"))

            Assert.Null(chooser.ID)
            Assert.False(chooser.IDExists())
            ' After a clear the text is empty, not the lookup message that a pick leaves.
            Assert.Equal("", chooser.Text)
            ' Order matters: OnIdClear is raised before OnIdChanged.
            Assert.Equal({"clear", "changed"}, events)
            ' An empty chooser gives DBNull.Value as the parameter value, so the query gets a
            ' database null.
            Assert.Equal(DBNull.Value, chooser.GetDatabaseLayerParameter("@partner", DatabaseLayerDBType.Number).Value)
        Finally
            form.Dispose()
        End Try
    End Sub

    <Fact> Public Sub DisabledChooser_DoesNotOpen_AndHidesItsButtons()
        Dim chooser = NewChooser()
        ' The new-data button is made visible first, so the check also covers a button that would
        ' otherwise show.
        chooser.ElreVexNewDataVisible = True
        chooser.ElreVexEnabled = False
        Dim form = UI.Host(chooser)
        Try
            Dim edit = UI.Part(Of PopupContainerEdit)(chooser, "PopUpEdit")
            UI.PressKey(edit, Keys.F10)
            ' Opening is tried both by key and by a direct ShowPopup call, and neither may open
            ' it.
            edit.ShowPopup()

            Assert.False(edit.IsPopupOpen)
            ' Only buttons that carry a Tag are checked, and every one of them must be hidden;
            ' untagged buttons are not checked.
            Assert.All(edit.Properties.Buttons.Cast(Of EditorButton).Where(Function(b) b.Tag IsNot Nothing), Sub(b) Assert.False(b.Visible))
        Finally
            form.Dispose()
        End Try
    End Sub

    <Fact> Public Sub NewWherePart_ThenPopupAgain_KeepsOneSetOfFilterFields()
        ' A built-in data table type is used here instead of a custom table name, key and display
        ' field.
        Dim chooser As New ElreVexChooserControl With {.ElreVexDataTable = Enumerators.ElreVexDataTableType.City}
        Dim form = UI.Host(chooser)
        Try
            Dim edit = UI.Part(Of PopupContainerEdit)(chooser, "PopUpEdit")
            Dim filter = UI.Part(Of ElreVexFilterControl)(chooser, "BF")
            UI.PressKey(edit, Keys.F10)
            ' The first open sets up two filter fields.
            Assert.Equal(2, filter.ElreVexFilterFields.Count)
            edit.ClosePopup()

            ' The where part changes between two opens. The second open must not add the fields
            ' again, so the list stays at two, not four.
            chooser.ElreVexWherePart = "country_id=1"
            UI.PressKey(edit, Keys.F10)

            ' City filters by postal code and name, once each.
            Assert.Equal({"code", "name"}, filter.ElreVexFilterFields.Cast(Of Classes.ElreVexFilterField).Select(Function(f) f.FieldName))
        Finally
            form.Dispose()
        End Try
    End Sub

    <Fact> Public Sub EquipmentFilteredByType_ComparesTheTypeIdForEquality()
        Dim chooser As New ElreVexChooserControl With {.ElreVexDataTable = Enumerators.ElreVexDataTableType.Equipment}
        Dim form = UI.Host(chooser)
        Try
            UI.PressKey(UI.Part(Of PopupContainerEdit)(chooser, "PopUpEdit"), Keys.F10)
            Dim filter = UI.Part(Of ElreVexFilterControl)(chooser, "BF")

            ' The value is set by field name, as a Long.
            filter.SetFieldValue("equipment_id", 5L)

            ' The whole string is compared, leading spaces included. The field is tested with "="
            ' against a named parameter, so the type id must match exactly.
            Assert.Equal("  equipment_id=@filter_field3", filter.GetFilterWherePart(""))
        Finally
            form.Dispose()
        End Try
    End Sub

    <Fact> Public Sub ActiveFieldName_SetBeforeTheFlag_AsTheDesignerDoes_IsKept()
        Dim chooser = NewChooser()
        ' The designer writes the properties in alphabetical order: the name, then the flag.
        chooser.ElreVexActiveDataFieldName = "enabled"
        ' The flag is set after the name. Setting it must not overwrite the name already given.
        chooser.ElreVexActiveEnabled = True

        Assert.Equal("enabled", chooser.ElreVexActiveDataFieldName)
    End Sub

End Class
