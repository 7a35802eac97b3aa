Imports ObdaBex.Database
Imports ObdaBex.Workspace
Imports ObdaBex.Workspace.Classes
Imports Xunit

Public Class SearchFormTests

    ''' <summary>
    ''' NewItem must build a new window of the template's type rather than return the template
    ''' itself. It must also hand the window the list's database layer, raise the positioning and
    ''' new-item events in that order, and run the window's hooks with the given parameters.
    ''' </summary>
    <Fact> Public Sub NewItem_OpensAFreshEditWindow_WiredToRefreshTheList()
        Dim list As New ElreVexSearchForm()
        Dim template As New PersonEditForm()
        Dim layer As New DatabaseLayer(DatabaseLayer.eDatabaseType.SqlServer)
        list.ElreVexEditFormReference = template
        list.DatabaseLayer = layer
        Dim log As New List(Of String)
        Dim positioned As ElreVexEditForm = Nothing
        AddHandler list.ElreVexOnEditWindowPositioning, Sub(s As Object, e As ElreVexEventArgs, ByRef f As ElreVexEditForm, id As Object)
                                                             positioned = f
                                                             log.Add("Positioning")
                                                         End Sub
        AddHandler list.ElreVexOnNewItemClick, Sub(s As Object, e As ElreVexEventArgs, ByRef f As ElreVexEditForm) log.Add("NewItemClick")
        AddHandler list.ElreVexOnItemChanged, Sub(s As Object, e As ElreVexEventArgs, id As Object, newdata As Boolean) log.Add("ItemChanged:" & CStr(id) & ":" & CStr(newdata))
        Dim parameters As New ElreVexParameterCollection()
        parameters.Add("name", "Ana")

        Dim form = DirectCast(list.NewItem(parameters), PersonEditForm)

        Assert.NotSame(template, form)
        Assert.Same(form, positioned)
        Assert.Same(layer, form.ElreVexDatabaseLayer)
        ' The window's own log shows its custom parameters applied before BeforeNew, and the
        ' "name" value reaching AfterNew.
        Assert.Equal({"CustomParameters", "BeforeNew", "AfterNew:Ana"}, form.Log)
        Assert.Equal({"Positioning", "NewItemClick"}, log)

        ' A save of the window reports the record back to the list through its callback.
        form.DataCallbackProc.Invoke(form, New ElreVexEventArgs(), "15", True)
        Assert.Equal("ItemChanged:15:True", log.Last())
    End Sub

    ''' <summary>
    ''' With no template set, NewItem returns whatever window the ElreVexOnNewItemClick handler
    ''' assigns to its ByRef argument.
    ''' </summary>
    <Fact> Public Sub NewItem_WithoutTemplate_ReturnsTheWindowTheHandlerGives()
        Dim list As New ElreVexSearchForm()
        Dim given As New PersonEditForm()
        AddHandler list.ElreVexOnNewItemClick, Sub(s As Object, e As ElreVexEventArgs, ByRef f As ElreVexEditForm) f = given

        Assert.Same(given, list.NewItem())
    End Sub

End Class
