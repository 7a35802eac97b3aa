' A dialog lets the user move a document from its current workflow item to one picked from a list
' of previous or next items. The caller sets PreviousTB, NextTB and CurrentWorkflowItem, which
' bind the tables to the two lists and show the current item's name. An empty or missing table
' disables its list and button. A button click with a selection asks for confirmation, stores the
' chosen id in MoveToItemId and closes with OK for the caller to read.
Imports ObdaBex.Workspace

Public Class frmDocumentWorkflowItemChange

    Private _PreviousTB As DataTable
    Private _NextTB As DataTable
    Private _CurrentWorkflowItem As Classes.WorkflowItem
    Private _MoveToItemId? As Long

    Public Property PreviousTB As DataTable
        Set(value As DataTable)
            _PreviousTB = value
            Me.PreviousL1.DataSource = _PreviousTB
            ' Disabling is one-way here: assigning a non-empty table later does not re-enable the
            ' list or button.
            If _PreviousTB Is Nothing OrElse _PreviousTB.Rows.Count <= 0 Then
                Me.pb_previous.Enabled = False
                Me.PreviousL1.Enabled = False
            End If
        End Set
        Get
            Return _PreviousTB
        End Get
    End Property

    Public Property NextTB As DataTable
        Set(value As DataTable)
            _NextTB = value
            Me.NextL1.DataSource = _NextTB

            If _NextTB Is Nothing OrElse _NextTB.Rows.Count <= 0 Then
                Me.pb_next.Enabled = False
                Me.NextL1.Enabled = False
            End If

        End Set
        Get
            Return _NextTB
        End Get
    End Property

    Public Property CurrentWorkflowItem As Classes.WorkflowItem
        Set(value As Classes.WorkflowItem)
            _CurrentWorkflowItem = value
            If _CurrentWorkflowItem Is Nothing Then
                Me.lblCurrentWorkflowItem.Text = "<nema aktivne točke dijagrama>"
                Return
            End If
            Me.lblCurrentWorkflowItem.Text = _CurrentWorkflowItem.Name
        End Set
        Get
            Return _CurrentWorkflowItem
        End Get
    End Property

    ''' <summary>
    ''' Stays Nothing unless the user confirmed a move, so callers should check DialogResult or
    ''' HasValue first.
    ''' </summary>
    Public ReadOnly Property MoveToItemId() As Long?
        Get
            Return _MoveToItemId
        End Get
    End Property

    Public Sub Initialize()

    End Sub

    Private Sub pb_next_Click(sender As Object, e As EventArgs) Handles pb_next.Click
        ' With nothing selected the click does nothing and the dialog stays open.
        If Me.NextL1.SelectedIndex < 0 Then
            Return
        End If
        ' The selected value must convert to Long, so the list's values are expected to be numeric
        ' item ids.
        ChangeItemId(CType(Me.NextL1.SelectedValue, Long))
    End Sub

    Private Sub pb_previous_Click(sender As Object, e As EventArgs) Handles pb_previous.Click
        If Me.PreviousL1.SelectedIndex < 0 Then
            Return
        End If
        ChangeItemId(CType(Me.PreviousL1.SelectedValue, Long))
    End Sub

    Private Sub ChangeItemId(ItemId As Long)
        If MsgBox("Promjeniti točku dijagrama?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            _MoveToItemId = ItemId
            ' Setting DialogResult closes a modally shown form. Answering No leaves the form open
            ' and MoveToItemId unchanged.
            Me.DialogResult = Windows.Forms.DialogResult.OK
        End If
    End Sub

End Class
