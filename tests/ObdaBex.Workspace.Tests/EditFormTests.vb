Imports ObdaBex.Database
Imports ObdaBex.Workspace
Imports ObdaBex.Workspace.Classes
Imports Xunit

''' <summary>
''' A record window as 005 writes them: editors bound to columns through its TransactionManager,
''' hooks on the base form's events. The hooks write into Log in the order they run.
''' </summary>
Public Class PersonEditForm
    Inherits ElreVexEditForm

    ''' <summary>
    ''' The hooks append to Log in the order they run, and the tests compare the whole list.
    ''' </summary>
    Public ReadOnly Log As New List(Of String)
    ''' <summary>
    ''' CancelAt names the hook that cancels. An empty string matches no hook name, so by default
    ''' nothing cancels.
    ''' </summary>
    Public CancelAt As String = ""
    Public ReadOnly NameEdit As New ElreVexTextEdit()
    Public ReadOnly CityEdit As New ElreVexTextEdit()
    Public ReadOnly TM As New TransactionManager()

    Public Sub New()
        Controls.Add(NameEdit)
        ' CityEdit is moved down so the two editors do not overlap.
        CityEdit.Top = 30
        Controls.Add(CityEdit)
        TM.TableViewName = "person"
        ' Each editor is bound to its column before the manager is handed to the form.
        TM.SettmColumnName(NameEdit, "name")
        TM.SettmColumnName(CityEdit, "city")
        ElreVexTransactionManager = TM
    End Sub

    ''' <summary>
    ''' cancel is passed ByRef from the base form's event. Setting it here is what the base form
    ''' sees after raising the event.
    ''' </summary>
    Private Sub Hook(name As String, ByRef cancel As Boolean)
        Log.Add(name)
        If name = CancelAt Then cancel = True
    End Sub

    Private Sub OnBeforeNew(sender As Object, e As ElreVexEventArgs) Handles Me.ElreVexOnBeforeNewData
        Log.Add("BeforeNew")
    End Sub
    Private Sub OnAfterNew(sender As Object, e As ElreVexEventArgs) Handles Me.ElreVexOnAfterNewData
        ' The name is logged with the event, to show whether the default value has already reached
        ' the editor when AfterNew runs.
        Log.Add("AfterNew:" & NameEdit.Text)
    End Sub
    Private Sub OnBeforeOpen(sender As Object, e As ElreVexEventArgs, id As Object) Handles Me.ElreVexOnBeforeOpenData
        Log.Add("BeforeOpen:" & CStr(id))
    End Sub
    Private Sub OnAfterOpen(sender As Object, e As ElreVexEventArgs, id As Object) Handles Me.ElreVexOnAfterOpenData
        Log.Add("AfterOpen:" & CStr(id))
    End Sub
    Private Sub OnBeforeSave(sender As Object, e As ElreVexEventArgs, ByRef cancel As Boolean) Handles Me.ElreVexOnBeforeSaveData
        Hook("BeforeSave", cancel)
    End Sub
    Private Sub OnSaving(sender As Object, e As ElreVexEventArgs, ByRef cancel As Boolean) Handles Me.ElreVexOnSavingData
        Hook("Saving", cancel)
    End Sub
    Private Sub OnAfterSave(sender As Object, e As ElreVexEventArgs) Handles Me.ElreVexOnAfterSaveData
        Log.Add("AfterSave")
    End Sub
    Private Sub OnBeforeClosing(sender As Object, e As ElreVexEventArgs, ByRef cancel As Boolean) Handles Me.ElreVexOnBeforeFormClosing
        Hook("BeforeClosing", cancel)
    End Sub
    ''' <summary>
    ''' No expected log in these tests contains this entry, so none of the flows tested here raises
    ''' it.
    ''' </summary>
    Private Sub OnCustomParameters(sender As Object, e As ElreVexEventArgs, Parameters As ElreVexParameterCollection) Handles Me.ElreVexOnSetCustomParameters
        Log.Add("CustomParameters")
    End Sub
End Class

Public Class EditFormTests

    <Fact> Public Sub NewData_FillsTheDefaultsBetweenItsHooks()
        Dim form As New PersonEditForm()
        Dim parameters As New ElreVexParameterCollection()
        parameters.Add("name", "Ana")
        ' "caller" is added with a third argument of False. The asserts below show that such a
        ' parameter does not become a TM default value, while "name" does.
        parameters.Add("caller", "list", False)

        form.NewData(parameters)

        ' Only the TM parameters become default values, and they are in the editors by AfterNew.
        Assert.Equal({"BeforeNew", "AfterNew:Ana"}, form.Log)
        ' "city" has no parameter, so its editor stays empty.
        Assert.Equal("", form.CityEdit.Text)
        ' A new record has an empty DataID.
        Assert.Equal("", form.DataID)
        ' The form keeps the caller's collection itself, not a copy of its entries.
        Assert.Same(parameters, form.Parameters)
        Assert.False(form.TM.DefaultValues.ContainsKey("caller"))
    End Sub

    <Fact> Public Sub SaveData_CancelledBeforeSaving_TouchesNoDatabase()
        ' BeforeSave cancels, so SaveData returns False and Saving never runs.
        Dim form As New PersonEditForm With {.CancelAt = "BeforeSave"}

        ' No database layer is set: a save that reached it would fail.
        Assert.False(form.SaveData())
        Assert.Equal({"BeforeSave"}, form.Log)
    End Sub

    <Fact> Public Sub SaveData_EndsAtTheDatabase_WithoutRunningTheLaterHooks()
        Dim form As New PersonEditForm()
        form.ElreVexDatabaseLayer = New DatabaseLayer(DatabaseLayer.eDatabaseType.SqlServer)

        ' The layer has no connection, so the save fails when it reaches the database.
        Dim ex = Assert.Throws(Of Exception)(Sub() form.SaveData())

        ' The base form rethrows the failure as a plain Exception, with the original as its inner
        ' exception and the same message.
        Assert.IsType(Of InvalidOperationException)(ex.InnerException)
        Assert.Equal(ex.InnerException.Message, ex.Message)
        ' Saving and AfterSave are missing from the log, so both come after the database step that
        ' threw.
        Assert.Equal({"BeforeSave"}, form.Log)
        ' SaveData hands the form's database layer to TM as its Common, the same instance.
        Assert.Same(form.ElreVexDatabaseLayer, form.TM.Common)
    End Sub

    <Fact> Public Sub OpenData_RaisesItsHooksWithTheId()
        Dim form As New PersonEditForm()
        ' Without a transaction manager OpenData still raises both hooks. No data is loaded.
        form.ElreVexTransactionManager = Nothing

        form.OpenData(42)

        Assert.Equal({"BeforeOpen:42", "AfterOpen:42"}, form.Log)
    End Sub

    <Fact> Public Sub RequiredCheck_StopsAtTheFirstEmptyEnabledEditor()
        Dim filled As New ElreVexTextEdit With {.EditValue = "Ana"}
        Dim disabled As New ElreVexTextEdit With {.Enabled = False}
        Dim missing As New ElreVexTextEdit()
        Dim later As New ElreVexTextEdit()
        Dim form As New PersonEditForm()
        Dim host = UI.Host(filled, disabled, missing, later)
        Try
            ' The disabled editor is empty but passes. The check fails at the first empty enabled
            ' editor and gives it the focus.
            Assert.False(form.IsFieldValueValid(filled, disabled, missing, later))
            Assert.True(missing.ContainsFocus)

            ' 0 and False count as filled values, not as empty ones.
            missing.EditValue = 0
            later.EditValue = False
            Assert.True(form.IsFieldValueValid(filled, disabled, missing, later))

            ' Blank text, DBNull and the empty Guid count as missing.
            For Each empty As Object In {"  ", DBNull.Value, Guid.Empty}
                later.EditValue = empty
                ' Each of blank text, DBNull and Guid.Empty fails the check on its own.
                Assert.False(form.IsFieldValueValid(filled, later))
            Next
            ' With no editors passed, the check succeeds.
            Assert.True(form.IsFieldValueValid())
        Finally
            host.Dispose()
        End Try
    End Sub

    <Fact> Public Sub Escape_ClosesTheWindow_UnlessTheClosingHookCancels()
        Dim form As New PersonEditForm With {.CancelAt = "BeforeClosing"}
        form.Show()
        ' Escape raises BeforeClosing. Because the hook cancels, the window stays shown.
        UI.PressKey(form, Keys.Escape)
        Assert.True(form.Visible)

        form.CancelAt = ""
        UI.PressKey(form, Keys.Escape)
        ' A form opened with Show is disposed when it closes, so IsDisposed shows that the second
        ' Escape closed it.
        Assert.True(form.IsDisposed)
        ' One BeforeClosing entry for each Escape: the cancelled one and the one that closed the
        ' form.
        Assert.Equal({"BeforeClosing", "BeforeClosing"}, form.Log)
    End Sub

    <Fact> Public Sub Escape_InAnEditor_ClosesTheWindow()
        Dim form As New PersonEditForm()
        form.Show()
        ' The key as Windows Forms hands it on from the focused editor: KeyPreview lets the form see it first.
        Dim args As Object() = {Message.Create(form.NameEdit.Handle, &H100, New IntPtr(Keys.Escape), IntPtr.Zero)}
        ' ProcessKeyPreview is protected on Control and is reached by reflection. Called on the
        ' editor, it passes the message on to its parent, the form.
        GetType(Control).GetMethod("ProcessKeyPreview", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(form.NameEdit, args)
        Assert.True(form.IsDisposed)
    End Sub

End Class
