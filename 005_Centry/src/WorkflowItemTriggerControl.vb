' A user control that edits one WorkflowItemTrigger's name, description, active flag and linked
' item. Each user edit is written straight into the trigger and then reported through
' TriggerChanged. Setting Trigger loads its values into the editors, and setting WorkflowItems
' fills the linked-item lookup. The bInitialized flag keeps the edit handlers from writing back
' while the control fills the editors itself.
Imports Centry.Classes

Public Class WorkflowItemTriggerControl

    ''' <summary>
    ''' Stays False until Trigger is first assigned, so editor events fired before then do nothing.
    ''' </summary>
    Private bInitialized As Boolean = False

    Public Event TriggerChanged(ByVal sender As WorkflowItemTrigger, ByVal e As EventArgs)

    Private mTrigger As WorkflowItemTrigger
    Public Property Trigger As WorkflowItemTrigger
        Get
            Return mTrigger
        End Get
        Set(value As WorkflowItemTrigger)
            mTrigger = value
            If Not DesignMode Then
                ' Clearing the flag around the reload stops the change handlers from echoing the
                ' loaded values back into the trigger and raising TriggerChanged.
                bInitialized = False
                SetInformation()
                bInitialized = True
            End If
        End Set
    End Property

    Private mWorkflowItems As List(Of WorkflowItem)

    Public Property WorkflowItems As List(Of WorkflowItem)
        Get
            Return mWorkflowItems
        End Get
        Set(value As List(Of WorkflowItem))
            mWorkflowItems = value
            If Not DesignMode Then
                Me.LinkedItem.Properties.DataSource = mWorkflowItems
                ' With a Nothing or empty list the lookup is neither enabled nor reloaded;
                ' otherwise the trigger is reapplied so its LinkedItemGuid can match a row.
                If Not mWorkflowItems Is Nothing AndAlso mWorkflowItems.Count > 0 Then
                    Me.LinkedItem.Enabled = True
                    SetInformation()
                End If
            End If
        End Set
    End Property

    Private Sub SetInformation()
        ' With no trigger, the editors keep whatever they showed before.
        If Not Trigger Is Nothing Then
            With Trigger
                Me.ItemName.Text = .Name
                Me.ItemDescription.Text = .Description
                Me.ItemActive.Checked = .Active
                Me.LinkedItem.EditValue = .LinkedItemGuid
            End With
        End If
    End Sub

    Private Sub ItemName_EditValueChanging(sender As Object, e As DevExpress.XtraEditors.Controls.ChangingEventArgs) Handles ItemName.EditValueChanging
        If bInitialized Then
            ' EditValueChanging fires before the editor commits, so the pending NewValue is used
            ' rather than Text.
            Trigger.Name = e.NewValue
            RaiseEvent TriggerChanged(Trigger, New EventArgs)
        End If
    End Sub

    Private Sub ItemDescription_EditValueChanging(sender As Object, e As DevExpress.XtraEditors.Controls.ChangingEventArgs) Handles ItemDescription.EditValueChanging
        If bInitialized Then
            Trigger.Description = e.NewValue
            RaiseEvent TriggerChanged(Trigger, New EventArgs)
        End If
    End Sub

    Private Sub ItemActive_CheckedChanged(sender As Object, e As EventArgs) Handles ItemActive.CheckedChanged
        If bInitialized Then
            Trigger.Active = Me.ItemActive.Checked
            RaiseEvent TriggerChanged(Trigger, New EventArgs)
        End If
    End Sub


    Private Sub LinkedItem_EditValueChanged(sender As Object, e As EventArgs) Handles LinkedItem.EditValueChanged
        If bInitialized Then
            Trigger.LinkedItemGuid = Me.LinkedItem.EditValue
            RaiseEvent TriggerChanged(Trigger, New EventArgs)
        End If
    End Sub

    Private Sub pb_LinkedItemClear_Click(sender As Object, e As EventArgs) Handles pb_LinkedItemClear.Click
        ' When bInitialized is set, this clear reaches LinkedItem_EditValueChanged, which stores
        ' Nothing in LinkedItemGuid and raises TriggerChanged.
        Me.LinkedItem.EditValue = Nothing
    End Sub
End Class
