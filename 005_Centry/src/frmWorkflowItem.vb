' Edits one workflow item in a dialog. Assigning WorkflowItem copies its fields into the controls.
' The bar buttons switch the item type and its detail panel, and the save button writes the
' controls back into the same object and closes with OK. WorkflowItems must be set before
' WorkflowItem, because the WorkflowItem setter builds the trigger target list from it at once. A
' start item ("S") is forced active and has its active checkbox, SBD and main panel hidden.
Imports Centry.Classes

Public Class frmWorkflowItem
    ''' <summary>
    ''' The setter is the form's entry point. It stores the item first, since GetItemsForLink below
    ''' reads WorkflowItem.Guid.
    ''' </summary>
    Public Property WorkflowItem As WorkflowItem
        Get
            Return mWorkflowItem
        End Get
        Set(value As WorkflowItem)
            mWorkflowItem = value

            With mWorkflowItem
                ItemName.Text = .Name
                ItemDescription.Text = .Description
                ItemStatus.ID = .StatusId
                ItemActive.Checked = .Active

                ' This goes through the WorkflowItemType property, so its setter checks the
                ' matching bar item and shows the matching panel.
                WorkflowItemType = .ItemType
                ' If WorkflowItems has not been assigned yet, the triggers control receives
                ' Nothing instead of a list.
                TriggersControl.WorkflowItems = GetItemsForLink()
                TriggersControl.StartItem = (.StartEnd = "S")
                TriggersControl.Triggers = .Triggers

                ' For a start item the checkbox is ticked before being hidden, so a save always
                ' stores Active = True.
                If .StartEnd = "S" Then
                    ItemActive.Checked = True
                    ItemActive.Visible = False
                    SBD.Visible = False
                    ItemMainPanel.Visible = False
                End If
            End With

            ' Save is enabled only after an item exists for pb_spremi_Click to write into.
            pb_spremi.Enabled = True

        End Set
    End Property
    Private mWorkflowItem As WorkflowItem

    ''' <summary>
    ''' All items of the workflow. They are used only as the pool of possible trigger targets.
    ''' </summary>
    Public Property WorkflowItems As List(Of WorkflowItem)
        Get
            Return mWorkflowItems
        End Get
        Set(value As List(Of WorkflowItem))
            mWorkflowItems = value
        End Set
    End Property
    Private mWorkflowItems As List(Of WorkflowItem)

    ''' <summary>
    ''' The setter resets all six panels and bar items before showing one. This way exactly one
    ''' panel is visible after any switch. A value outside the six cases leaves every panel hidden.
    ''' </summary>
    Private Property WorkflowItemType As mdlEnumerators.WorkflowItemTypeType
        Get
            Return mWorkflowItemType
        End Get
        Set(value As mdlEnumerators.WorkflowItemTypeType)
            mWorkflowItemType = value

            PanelCallCentar.Visible = False
            PanelDocument.Visible = False
            PanelEmail.Visible = False
            PanelVoice.Visible = False
            PanelSMS.Visible = False
            PanelCustomAction.Visible = False

            ' Standard paints the unselected buttons. CaptionGlyph marks the selected one below.
            ItemCallCenter.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.Standard
            ItemDocumentation.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.Standard
            ItemEmail.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.Standard
            ItemVoice.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.Standard
            ItemSMS.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.Standard
            ItemCustom.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.Standard

            Select Case mWorkflowItemType

                Case mdlEnumerators.WorkflowItemTypeType.CallCenter
                    ItemCallCenter.Checked = True
                    PanelCallCentar.Visible = True
                    ItemCallCenter.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph

                Case mdlEnumerators.WorkflowItemTypeType.Document
                    ItemDocumentation.Checked = True
                    PanelDocument.Visible = True
                    ItemDocumentation.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph

                Case mdlEnumerators.WorkflowItemTypeType.Email
                    ItemEmail.Checked = True
                    PanelEmail.Visible = True
                    ItemEmail.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph

                Case mdlEnumerators.WorkflowItemTypeType.Voice
                    ItemVoice.Checked = True
                    PanelVoice.Visible = True
                    ItemVoice.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph

                Case mdlEnumerators.WorkflowItemTypeType.SMS
                    ItemSMS.Checked = True
                    PanelSMS.Visible = True
                    ItemSMS.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph

                Case mdlEnumerators.WorkflowItemTypeType.Custom
                    ItemCustom.Checked = True
                    PanelCustomAction.Visible = True
                    ItemCustom.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph

            End Select
        End Set
    End Property
    Private mWorkflowItemType As mdlEnumerators.WorkflowItemTypeType

    ''' <summary>
    ''' Example: with items A (start), B and C, editing B returns only C. Start items can never be
    ''' link targets, and an item cannot link to itself.
    ''' </summary>
    Private Function GetItemsForLink() As List(Of WorkflowItem)

        If WorkflowItems Is Nothing Then Return Nothing

        Dim LinkToList As New List(Of WorkflowItem)

        For Each WKFI As WorkflowItem In WorkflowItems
            If WKFI.StartEnd = "S" Then Continue For
            ' Items are matched by Guid rather than by reference, so a separate copy of the edited
            ' item is also excluded.
            If WKFI.Guid.Equals(WorkflowItem.Guid) Then Continue For

            LinkToList.Add(WKFI)
        Next

        Return LinkToList
    End Function

    Private Sub pb_spremi_Click(sender As Object, e As EventArgs) Handles pb_spremi.Click
        ' If the name fails validation, nothing is written and the dialog stays open.
        If Not IsFieldValueValidWithMessage(ItemName) Then Exit Sub
        ' The caller's object is changed in place. Its edits are therefore visible through the
        ' reference the caller passed in.
        With WorkflowItem

            .Name = ItemName.Text
            .Description = ItemDescription.Text
            .StatusId = ItemStatus.ID
            ' The status text is stored next to its ID, so the item carries the display name
            ' without a lookup.
            .StatusName = ItemStatus.Text
            .Active = ItemActive.Checked
            .ItemType = WorkflowItemType

            .Triggers = TriggersControl.Triggers

        End With

        ' Setting DialogResult on a modal form closes it and returns OK to ShowDialog.
        DialogResult = DialogResult.OK
    End Sub

    ''' <summary>
    ''' Each bar button only sets the type. Its property setter does the panel switching.
    ''' </summary>
    Private Sub ItemCallCenter_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles ItemCallCenter.ItemClick
        WorkflowItemType = mdlEnumerators.WorkflowItemTypeType.CallCenter
    End Sub

    Private Sub ItemEmail_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles ItemEmail.ItemClick
        WorkflowItemType = mdlEnumerators.WorkflowItemTypeType.Email
    End Sub

    Private Sub ItemDocumentation_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles ItemDocumentation.ItemClick
        WorkflowItemType = mdlEnumerators.WorkflowItemTypeType.Document
    End Sub

    Private Sub ItemVoice_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles ItemVoice.ItemClick
        WorkflowItemType = mdlEnumerators.WorkflowItemTypeType.Voice
    End Sub

    Private Sub ItemSMS_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles ItemSMS.ItemClick
        WorkflowItemType = mdlEnumerators.WorkflowItemTypeType.SMS
    End Sub

    Private Sub ItemCustom_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles ItemCustom.ItemClick
        WorkflowItemType = mdlEnumerators.WorkflowItemTypeType.Custom
    End Sub

    ''' <summary>
    ''' The detail panels are reparented into ItemMainPanel here. Hiding that panel for start items
    ''' therefore hides all of them together.
    ''' </summary>
    Private Sub frmWorkflowItem_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ItemMainPanel.Controls.Add(PanelCallCentar)
        ItemMainPanel.Controls.Add(PanelDocument)
        ItemMainPanel.Controls.Add(PanelEmail)
        ItemMainPanel.Controls.Add(PanelVoice)
        ItemMainPanel.Controls.Add(PanelSMS)
        ItemMainPanel.Controls.Add(PanelCustomAction)

    End Sub
End Class
