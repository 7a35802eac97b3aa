' Shows one tab page for each non-deleted trigger in a list held by the caller. Each page holds a
' WorkflowItemTriggerControl bound to that trigger and to the workflow item list. Assigning
' Triggers rebuilds every page. The add and delete buttons add a new trigger to the list or flag
' the selected one as deleted. Page captions are then renumbered. The list is changed in place, so
' the caller sees additions and Deleted flags without any copy-back. WorkflowItems should be
' assigned before Triggers, because each page takes the WorkflowItems value current when it is
' created.
Imports DevExpress.XtraBars
Imports DevExpress.XtraTab
Imports ObdaBex.Workspace
Imports Centry.Classes


Public Class WorkflowItemTriggersControl
    ''' <summary>
    ''' Deleted triggers are flagged and kept, so this list can hold more entries than there are
    ''' pages.
    ''' </summary>
    Private mTriggers As List(Of WorkflowItemTrigger)
    Private mWorkflowItems As List(Of Classes.WorkflowItem)
    Private mStartItem As Boolean = False

    Property Triggers As List(Of WorkflowItemTrigger)
        Get
            Return mTriggers
        End Get
        Set(value As List(Of WorkflowItemTrigger))
            mTriggers = value
            ' The rebuild is skipped in design mode so the designer does not create trigger pages.
            ' Assigning Nothing clears the pages and shows none.
            If Not Me.DesignMode Then
                ClearTriggers()
                DisplayTriggers()
            End If
        End Set
    End Property

    Property WorkflowItems As List(Of Classes.WorkflowItem)
        Get
            Return mWorkflowItems
        End Get
        Set(value As List(Of Classes.WorkflowItem))
            mWorkflowItems = value
        End Set
    End Property


    Property StartItem As Boolean
        Get
            Return mStartItem
        End Get
        Set(value As Boolean)
            mStartItem = value
            ' Setting this to True disables adding and deleting. Setting it back to False does not
            ' enable them again.
            If mStartItem Then
                pb_add.Enabled = False
                pb_delete.Enabled = False
            End If
        End Set
    End Property

    Private Sub DisplayTriggers()
        If Triggers IsNot Nothing Then
            For Each trigger As WorkflowItemTrigger In Triggers
                ' Deleted triggers get no page, so a page's position need not match the trigger's
                ' index in the list. Deletion therefore finds the trigger by Guid instead of by
                ' index.
                If Not trigger.Deleted Then
                    CreatePage(trigger)
                End If
            Next
            NumerizePages()
        End If
    End Sub

    Private Sub ClearTriggers()
        TriggerTC.TabPages.Clear()
    End Sub

    ''' <summary>
    ''' Returns the new page so NewTrigger can select it. The page is added to the tab control
    ''' before its trigger control is filled.
    ''' </summary>
    Private Function CreatePage(trigger As WorkflowItemTrigger) As XtraTabPage
        'stvarenje prazne stranice
        Dim page As XtraTabPage = New DevExpress.XtraTab.XtraTabPage
        TriggerTC.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {page})

        'stvarenje i inicijalizacija triggerA
        Dim control As WorkflowItemTriggerControl = New WorkflowItemTriggerControl
        control.Trigger = trigger
        control.WorkflowItems = WorkflowItems
        page.Controls.Add(control)
        control.Dock = DockStyle.Fill

        'nema mijenjanja trigger "Aktivan"
        control.ItemActive.Enabled = False
        Return page
    End Function

    Private Sub NewTrigger()
        ' Triggers must already be assigned, because the new trigger is added straight to that
        ' list.
        Dim trigger As New WorkflowItemTrigger
        trigger.Active = True
        trigger.Name = "Trigger"
        ' The fresh Guid is the key pb_delete_ItemClick uses to find this trigger again.
        trigger.Guid = Guid.NewGuid

        Triggers.Add(trigger)
        TriggerTC.SelectedTabPage = CreatePage(trigger)
        NumerizePages()
    End Sub

    Private Sub pb_add_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_add.ItemClick
        NewTrigger()
    End Sub

    'numerizacija imena stranica
    Private Sub NumerizePages()
        ' Captions run 1 to n in tab order. For example, after the second of three pages is
        ' removed, the remaining pages read "1" and "2".
        Dim cnt As Integer = 0
        For Each page As XtraTabPage In TriggerTC.TabPages
            cnt = cnt + 1
            page.Text = CStr(cnt)
        Next
    End Sub


    Private Sub pb_delete_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_delete.ItemClick
        ' Does nothing when there are no pages. Otherwise the user must confirm before anything
        ' changes.
        If TriggerTC.TabPages.Count > 0 Then
            If MsgBox("Maknuti okidač?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Dim selectedTab As XtraTabPage = TriggerTC.SelectedTabPage
                ' Relies on CreatePage having made the trigger control the page's first control.
                Dim selectedTriggerGuid As Guid = CType(selectedTab.Controls(0), WorkflowItemTriggerControl).Trigger.Guid
                For Each trigger As WorkflowItemTrigger In Triggers
                    ' The trigger is only flagged, not removed from the list. If no Guid matches,
                    ' the page stays and the numbering is unchanged.
                    If trigger.Guid.Equals(selectedTriggerGuid) Then
                        trigger.Deleted = True
                        Me.TriggerTC.TabPages.Remove(selectedTab)
                        NumerizePages()
                        Exit For
                    End If
                Next
            End If
        End If
    End Sub


End Class
