' Shows a workflow item's name and its linked document count; assigning the WorkflowItem property
' fills both labels.
Imports Centry.Classes

Public Class frmWorkflowItemStatistics
    Private mWorkflowItem As WorkflowItem
    Public Property WorkflowItem As WorkflowItem
        Get
            Return mWorkflowItem
        End Get
        Set(ByVal value As WorkflowItem)
            mWorkflowItem = value

            ItemCaption.Text = mWorkflowItem.Name
            ' The "#0" format shows a zero count as 0 rather than blank.
            LinkedCases.Text = Format(GetWorkflowItemDocumentCount(mWorkflowItem.Id.Value), "#0")

        End Set
    End Property

End Class
