Imports Centry
Imports Centry.Classes
Imports Xunit

''' <summary>
''' A workflow step's rules (frmWorkflowItem with its triggers control): the steps a trigger may
''' link to, the locked start step, saving back into the step, and the numbering of its triggers.
''' </summary>
Public Class ProjectsWorkflowTests

    ''' <summary>
    ''' Four steps in list order: a start step (StartEnd "S"), a call-centre step, an email step and
    ''' an end step (StartEnd "E"). Each gets a fresh Guid, so the form and the trigger lists can
    ''' tell apart steps that would otherwise look alike.
    ''' </summary>
    Private Shared Function Steps() As List(Of WorkflowItem)
        Return New List(Of WorkflowItem) From {
            New WorkflowItem With {.Guid = Guid.NewGuid, .Name = "Početak", .StartEnd = "S"},
            New WorkflowItem With {.Guid = Guid.NewGuid, .Name = "Poziv", .ItemType = mdlEnumerators.WorkflowItemTypeType.CallCenter},
            New WorkflowItem With {.Guid = Guid.NewGuid, .Name = "Opomena", .ItemType = mdlEnumerators.WorkflowItemTypeType.Email},
            New WorkflowItem With {.Guid = Guid.NewGuid, .Name = "Kraj", .StartEnd = "E"}}
    End Function

    ''' <summary>
    ''' The call-centre step, items(1), is edited. The trigger control offers neither the start step
    ''' nor the edited step itself, so only "Opomena" and "Kraj" remain, in list order.
    ''' </summary>
    <Fact> Public Sub Step_LinksToEveryOtherStepButTheStart_AndSavesNameTypeAndTriggers()
        Dim items = Steps()
        ' The full step list is given in the initializer, before the edited step is assigned and
        ' before Show. The trigger control's list is asserted straight after showing.
        Using form As New frmWorkflowItem With {.WorkflowItems = items}
            form.WorkflowItem = items(1)
            form.Show()
            Assert.Equal({"Opomena", "Kraj"}, form.TriggersControl.WorkflowItems.Select(Function(i) i.Name).ToArray)
            Assert.True(form.TriggersControl.pb_add.Enabled)

            form.ItemName.Text = "Poziv dužnika"
            ' Choosing the email type here is what the save later writes back as
            ' WorkflowItemTypeType.Email on items(1).
            form.ItemEmail.PerformClick()
            ' One click on add gives exactly one trigger. After the save, that trigger carries the
            ' name "Trigger" and a non-empty Guid.
            form.TriggersControl.pb_add.PerformClick()
            form.pb_spremi.PerformClick()

            Assert.Equal(DialogResult.OK, form.DialogResult)
        End Using
        ' The form is disposed by now. These values are read from the list entry the form wrote
        ' into, not from the form.
        Assert.Equal("Poziv dužnika", items(1).Name)
        Assert.Equal(mdlEnumerators.WorkflowItemTypeType.Email, items(1).ItemType)
        Assert.Equal("Trigger", items(1).Triggers.Single.Name)
        Assert.NotEqual(Guid.Empty, items(1).Triggers.Single.Guid)
    End Sub

    <Fact> Public Sub StartStep_StaysActive_AndItsTriggersCannotBeAddedOrRemoved()
        Dim items = Steps()
        ' The start step is deliberately inactive beforehand, so the final assertion shows that
        ' saving forces Active back to True.
        items(0).Active = False
        Using form As New frmWorkflowItem With {.WorkflowItems = items}
            form.WorkflowItem = items(0)
            form.Show()
            ' For the start step, the Active box is hidden and both trigger buttons are disabled.
            Assert.False(form.ItemActive.Visible)
            Assert.False(form.TriggersControl.pb_add.Enabled)
            Assert.False(form.TriggersControl.pb_delete.Enabled)
            form.pb_spremi.PerformClick()
        End Using
        Assert.True(items(0).Active)
    End Sub

    <Fact> Public Sub Triggers_DeletedOnesGetNoPage_AndPagesAreNumberedInOrder()
        ' The middle trigger is flagged Deleted and should produce no tab page.
        Dim triggers As New List(Of WorkflowItemTrigger) From {
            New WorkflowItemTrigger With {.Guid = Guid.NewGuid, .Name = "Plaćeno"},
            New WorkflowItemTrigger With {.Guid = Guid.NewGuid, .Name = "Obrisan", .Deleted = True},
            New WorkflowItemTrigger With {.Guid = Guid.NewGuid, .Name = "Nije plaćeno"}}
        ' The step list is set before Triggers, the same order the form uses.
        Using control As New WorkflowItemTriggersControl With {.WorkflowItems = Steps()}
            control.Triggers = triggers
            ' Captions count only the shown triggers. "Nije plaćeno", at index 2 in the list, gets
            ' page "2" rather than "3".
            Assert.Equal({"1", "2"}, control.TriggerTC.TabPages.Cast(Of DevExpress.XtraTab.XtraTabPage).Select(Function(p) p.Text).ToArray)
            ' Each page's first control is the trigger editor, and its Trigger is the very list
            ' entry, in the original order.
            Assert.Equal({"Plaćeno", "Nije plaćeno"}, control.TriggerTC.TabPages.Cast(Of DevExpress.XtraTab.XtraTabPage).Select(Function(p) CType(p.Controls(0), WorkflowItemTriggerControl).Trigger.Name).ToArray)
        End Using
    End Sub

    <Fact> Public Sub StartStep_NotMovableButSizeable_StaysPutWhenItsCaptionIsDragged()
        Dim start = Steps()(0)
        ' Moveable False with a set size. The drag below must not shift the control or change the
        ' step's position.
        start.Width = 200 : start.Height = 100 : start.Moveable = False
        Using control As New WorkflowItemControl With {.WorkflowItem = start, .Location = New Point(10, 10)}
            ' A left-button press at (50, 5) in MainPanel coordinates, near the top edge where the
            ' caption sits.
            Dim onCaption As New MouseEventArgs(MouseButtons.Left, 1, 50, 5, 0)
            For Each handler In {"MainPanel_MouseDown", "MainPanel_MouseMove", "MainPanel_MouseUp"}
                ' The cursor moves by (30, 20) only before the move handler, so that handler sees
                ' a real displacement it would apply if the step were movable.
                If handler = "MainPanel_MouseMove" Then Cursor.Position = Cursor.Position + New Size(30, 20)
                ' The three mouse handlers are private. They are found by reflection and called
                ' with MainPanel as sender, in the order down, move, up.
                GetType(WorkflowItemControl).GetMethod(handler, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(control, {control.MainPanel, onCaption})
            Next
            Assert.Equal(New Point(10, 10), control.Location)
            ' X is never set in Steps, so it keeps its initial value of 0; any drag offset would
            ' show here.
            Assert.Equal(0, start.X)
        End Using
    End Sub

    <Fact> Public Sub ItemTypeCodes_RoundTrip_AndUnknownCodesAreCustom()
        For Each t As mdlEnumerators.WorkflowItemTypeType In [Enum].GetValues(GetType(mdlEnumerators.WorkflowItemTypeType))
            ' Each enum value must survive the trip type → code → type, so no two types may share
            ' a code.
            Assert.Equal(t, mdlWorkflow.WorkflowItemCode2Type(mdlWorkflow.WorkflowItemType2Code(t)))
        Next
        ' A code that matches no type, such as "X", falls back to Custom rather than failing.
        Assert.Equal(mdlEnumerators.WorkflowItemTypeType.Custom, mdlWorkflow.WorkflowItemCode2Type("X"))
    End Sub

End Class
