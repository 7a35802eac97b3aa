' Shows one workflow item on a canvas as a panel with its name, status text and a row of numbered
' buttons, one per trigger, and lets the user drag it, resize it from its left, right or bottom
' edge, edit a trigger, or open settings and statistics dialogs. The control keeps no list of its
' own: when a dialog needs the other items, it raises RequestWorkflowItems with a ByRef list for
' the host to fill. Finished drags and resizes, trigger edits and settings edits are written into
' the item and reported through WorkflowItemUpdated. Deleting only raises WorkflowItemDelete.
' WorkflowItem must be assigned before any mouse or menu handler runs, because they read
' mWorkflowItem.
Imports DevExpress.XtraBars
Imports ObdaBex.Workspace
Imports Centry.Classes
Imports DevExpress.XtraEditors

Public Class WorkflowItemControl


    Public Event WorkflowItemUpdated(item As WorkflowItem)
    ''' <summary>
    ''' The handler is expected to assign the list to the ByRef argument; if no handler assigns it,
    ''' the caller sees Nothing.
    ''' </summary>
    Public Event RequestWorkflowItems(ByRef Items As List(Of WorkflowItem))
    Public Event WorkflowItemDelete(item As WorkflowItem)

    ''' <summary>
    ''' Both flags start True but are overwritten from the item on every SetInformation call.
    ''' </summary>
    Private _Moveable As Boolean = True
    Private _Sizeable As Boolean = True
    Public Property Moveable As Boolean
        Get
            Return _Moveable
        End Get
        Set(ByVal value As Boolean)
            _Moveable = value
        End Set
    End Property
    Public Property Sizeable As Boolean
        Get
            Return _Sizeable
        End Get
        Set(ByVal value As Boolean)
            _Sizeable = value
        End Set
    End Property

    Private mWorkflowItem As WorkflowItem
    ''' <summary>
    ''' Assigning an item immediately rebuilds the whole display, trigger buttons included.
    ''' </summary>
    Public Property WorkflowItem As WorkflowItem
        Get
            Return mWorkflowItem
        End Get
        Set(ByVal value As WorkflowItem)
            mWorkflowItem = value
            SetInformation()
        End Set
    End Property
    ''' <summary>
    ''' With WithoutCurrentItem, a new list is built that leaves out entries whose Guid matches this
    ''' item; for example, a host list of three items that includes this one yields two. Otherwise
    ''' the host's own list object is returned, and Nothing passes straight through.
    ''' </summary>
    Private Function RequestItems(Optional ByVal WithoutCurrentItem As Boolean = False) As List(Of WorkflowItem)
        Dim Items As List(Of WorkflowItem) = Nothing
        RaiseEvent RequestWorkflowItems(Items)

        If Items Is Nothing Then
            Return Items
        Else
            If WithoutCurrentItem = True Then
                Dim result = New List(Of WorkflowItem)
                For Each item In Items
                    If item.Guid.Equals(Me.WorkflowItem.Guid) = False Then result.Add(item)
                Next
                Return result
            Else
                Return Items
            End If
        End If
    End Function
    ''' <summary>
    ''' Copies the item's geometry and flags onto the control. The definition picture is hidden when
    ''' StartEnd is "S" or "E".
    ''' </summary>
    Private Sub SetInformation()
        With mWorkflowItem
            Me.Width = .Width
            Me.Height = .Height

            MainPanel.Text = .Name
            Me.Sizeable = .Sizeable
            Me.Moveable = .Moveable

            If .StartEnd = "S" OrElse .StartEnd = "E" Then
                pb_definition.Visible = False
            Else
                pb_definition.Visible = True
            End If

            Dim desc As String = ""
            ' The label stays empty unless the item has a status name.
            If .StatusName <> "" Then desc = desc + "Status: " + .StatusName + vbLf
            lblDescription.Text = desc

            'Triggers
            TriggersPanel.Visible = False
            ' Clearing first keeps repeated calls from stacking duplicate buttons.
            TriggersPanel.Controls.Clear()
            If .Triggers.Count > 0 Then
                TriggersPanel.Visible = True

                Dim index As Integer = 0
                Dim count As Integer = .Triggers.Count
                ' The Count > 0 check above prevents a division by zero. The division yields a
                ' fraction that is rounded into an Integer: for a 200-pixel panel and 3 triggers,
                ' 66.67 becomes 67, so buttons start at 0, 67 and 134.
                Dim Width As Integer = TriggersPanel.Width / count

                Dim trig_lbl As ElreVexSimpleButton = Nothing
                For Each trigger In .Triggers
                    index = index + 1

                    ' The caption is the 1-based position, and Width - 2 leaves a 2-pixel gap
                    ' between buttons.
                    Dim current_trig_lbl As New ElreVexSimpleButton With {.Text = index.ToString, .Width = Width - 2, .Top = 0, .Left = (index - 1) * Width, .Height = TriggersPanel.Height, .AllowFocus = False}
                    current_trig_lbl.Cursor = Cursors.Hand
                    current_trig_lbl.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
                    current_trig_lbl.BackColor = Color.White
                    ' TriggerButtonClick uses the Guid stored here to find the matching trigger.
                    current_trig_lbl.Tag = trigger.Guid
                    trig_lbl = current_trig_lbl
                    ' An inactive trigger shows "-X-" instead of its number.
                    If trigger.Active = False Then trig_lbl.Text = "-X-"

                    TriggersPanel.Controls.Add(trig_lbl)
                    AddHandler trig_lbl.Click, AddressOf TriggerButtonClick
                Next
            End If
        End With
    End Sub

    ''' <summary>
    ''' The dialog edits a clone, so cancelling leaves the item's trigger unchanged. On OK, the
    ''' edited copy is applied to the original with the same Guid, the host is notified and the
    ''' buttons are rebuilt.
    ''' </summary>
    Private Sub TriggerButtonClick(sender As Object, e As EventArgs)
        ' Reads the Guid from the button's Tag through a late-bound call.
        Dim TriggerGuid As Guid = sender.tag
        Dim CurrentTrigger As WorkflowItemTrigger = Nothing
        For Each item In WorkflowItem.Triggers
            If item.Guid.Equals(TriggerGuid) Then
                CurrentTrigger = item.Clone
                Exit For
            End If
        Next
        Dim frm As New frmWorkflowTrigger
        frm.TriggerC.Trigger = CurrentTrigger
        ' Passes the candidate target items with this item left out.
        frm.TriggerC.WorkflowItems = RequestItems(True)
        ' For start and end items, meaning StartEnd holds any text, the active toggle is disabled.
        If WorkflowItem.StartEnd <> "" Then frm.TriggerC.ItemActive.Enabled = False

        If frm.ShowDialog(Me) = DialogResult.OK Then
            CurrentTrigger = frm.TriggerC.Trigger
            For Each item In WorkflowItem.Triggers
                ' If the returned trigger's Guid matches no trigger, nothing is updated or raised.
                If item.Guid.Equals(CurrentTrigger.Guid) Then
                    item.Update(CurrentTrigger)
                    RaiseEvent WorkflowItemUpdated(WorkflowItem)
                    SetInformation()
                    Return
                End If
            Next
        End If
    End Sub

    Public Function IsOnCaption(ByVal p As Point) As Boolean
        Return True
    End Function

    ' Sizing and Dragging
    Private PanelPoint As Point
    ''' <summary>
    ''' Both points are in screen coordinates. During a drag StartCursorPoint stays fixed; during
    ''' sizing it is reset on every move.
    ''' </summary>
    Private StartCursorPoint As Point
    Private EndCursorPoint As Point
    Private Dragging As Boolean = False

    ''' <summary>
    ''' Captured while hovering and reapplied when sizing starts.
    ''' </summary>
    Private SizingCursor As Cursor = Cursors.Default
    Private Sizing As Boolean = False
    Private InSizableArea As Boolean = False
    ''' <summary>
    ''' Set on each hover move while not sizing, so the edges used by a resize are those from the
    ''' last hover before the press.
    ''' </summary>
    Private SizingFrom As New SizingFromClass
    Private Class SizingFromClass
        Public Top As Boolean
        Public Bottom As Boolean
        Public Right As Boolean
        Public Left As Boolean
    End Class


    ''' <summary>
    ''' A drag starts only outside the edge band and with any button. Sizing starts only inside the
    ''' band and only with the left button.
    ''' </summary>
    Private Sub MainPanel_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles MainPanel.MouseDown
        If Moveable = False And Sizeable = False Then Return
        If InSizableArea = False AndAlso Moveable = True Then
            If MainPanel.IsOnCaption(e.Location) = True Then
                Dragging = True
                StartCursorPoint = Cursor.Position
                PanelPoint = Location
            End If
        End If

        If InSizableArea = True AndAlso e.Button = Windows.Forms.MouseButtons.Left Then
            Sizing = True
            StartCursorPoint = Cursor.Position
            Me.Cursor = SizingCursor
        End If
    End Sub

    ''' <summary>
    ''' Writes the final location or size into the item and raises one update per gesture, not per
    ''' move.
    ''' </summary>
    Private Sub MainPanel_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles MainPanel.MouseUp
        If Dragging = True Then
            Dragging = False
            mWorkflowItem.X = Location.X
            mWorkflowItem.Y = Location.Y
            RaiseEvent WorkflowItemUpdated(mWorkflowItem)
        End If
        If Sizing = True Then
            Sizing = False
            mWorkflowItem.Width = Width
            mWorkflowItem.Height = Height
            RaiseEvent WorkflowItemUpdated(mWorkflowItem)
        End If
    End Sub



    Private Sub MainPanel_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles MainPanel.MouseMove
        If Dragging = True Then
            EndCursorPoint = Cursor.Position
            Dim NewPanelPoint As New Point
            ' Screen coordinates are used so that moving the control does not change the measured
            ' delta. For example, a panel at (50,40) with the cursor going from (300,200) to
            ' (320,190) ends at (70,30).
            NewPanelPoint.X = PanelPoint.X + (EndCursorPoint.X - StartCursorPoint.X)
            NewPanelPoint.Y = PanelPoint.Y + (EndCursorPoint.Y - StartCursorPoint.Y)
            Me.Location = NewPanelPoint
        Else
            If Me.Sizeable = True Then

                If Sizing = True Then 'definisemo velicinu
                    If e.Button = Windows.Forms.MouseButtons.Left Then
                        Me.Cursor = SizingCursor


                        EndCursorPoint = Cursor.Position 'Cursor Position in StartMoving
                        ' Moving the cursor 10 pixels right shrinks the width by 10 and shifts
                        ' Left by 10, so the right edge stays put.
                        If SizingFrom.Left = True Then 'Ako kliknemo sa leve strane - Left Resize
                            Me.Width -= EndCursorPoint.X - StartCursorPoint.X ' smanjujemo sirinu forme sa desne
                            Me.Left += EndCursorPoint.X - StartCursorPoint.X ' a povlacimo je sa leve
                            ' Widths and heights below 100 pixels are clamped back to 100.
                            If Me.Width < 100 Then Me.Width = 100 ' ne smemo ici ispod!
                        End If

                        If SizingFrom.Right = True Then 'Ako kliknemo sa desne strane -> Right Resize
                            Me.Width += EndCursorPoint.X - StartCursorPoint.X 'povecavamo sirinu forme
                            If Me.Width < 100 Then Me.Width = 100 ' ne smemo ici ispod!
                        End If

                        If SizingFrom.Bottom = True Then 'Ako kliknemo sa donje strane -> Bottom Resize
                            Me.Height += EndCursorPoint.Y - StartCursorPoint.Y
                            If Me.Height < 100 Then Me.Height = 100 ' ne smemo ici ispod!
                        End If
                        ' Resetting the start point makes each move apply only its own new delta.
                        StartCursorPoint = Cursor.Position 'Cursor Position in StartMoving
                    End If
                Else 'Odredjujemo sa cursor treba da izgleda
                    ' onTop is fixed at False, so the top edge never resizes and the top-corner
                    ' cursor branches are never reached.
                    Dim SizeSize As Integer = 9 'how thick is the Sizing part

                    Dim onLeft As Boolean = (e.X >= 0 AndAlso e.X <= SizeSize)
                    ' For a width of 150, an e.X of 141 to 150 counts as the right edge.
                    Dim onRight As Boolean = (e.X >= Me.Width - SizeSize AndAlso e.X <= Me.Width)
                    Dim onTop As Boolean = False
                    Dim onBottom As Boolean = (e.Y >= Me.Height - SizeSize AndAlso e.Y <= Me.Height)

                    If onLeft = True Then 'prikazujemo odgovarajuce oblike kursora
                        If onTop = True Then
                            Me.Cursor = Cursors.SizeNWSE
                        ElseIf onBottom = True Then
                            Me.Cursor = Cursors.SizeNESW
                        Else
                            Me.Cursor = Cursors.SizeWE
                        End If
                    Else
                        If onRight = True Then
                            If onTop = True Then
                                Me.Cursor = Cursors.SizeNESW
                            ElseIf onBottom = True Then
                                Me.Cursor = Cursors.SizeNWSE
                            Else
                                Me.Cursor = Cursors.SizeWE
                            End If
                        Else
                            If onTop = True OrElse onBottom = True Then
                                Me.Cursor = Cursors.SizeNS
                            Else
                                Me.Cursor = Cursors.Default
                            End If
                        End If
                    End If


                    SizingFrom = New SizingFromClass With {.Left = onLeft, .Right = onRight, .Top = onTop, .Bottom = onBottom}
                    SizingCursor = Me.Cursor

                    ' This flag decides in MouseDown whether a press starts a resize or a drag.
                    If onLeft = True OrElse onRight = True OrElse onTop = True OrElse onBottom = True Then
                        InSizableArea = True
                    Else
                        InSizableArea = False
                    End If
                End If
            End If


        End If

    End Sub

    Private Sub MainPanel_MouseLeave(sender As Object, e As EventArgs) Handles MainPanel.MouseLeave
        ' Restores the normal cursor after an edge cursor was shown.
        Me.Cursor = Cursors.Default
    End Sub

#Region "Menu Functions"
    ''' <summary>
    ''' The settings dialog gets the full item list, this item included. On OK, assigning
    ''' WorkflowItem already calls SetInformation before the explicit call runs.
    ''' </summary>
    Private Sub OpenSettings()
        Dim frm As New frmWorkflowItem
        frm.WorkflowItems = RequestItems
        frm.WorkflowItem = WorkflowItem
        If frm.ShowDialog(ParentForm) = DialogResult.OK Then
            WorkflowItem = frm.WorkflowItem
            SetInformation()
            RaiseEvent WorkflowItemUpdated(mWorkflowItem)
        End If
    End Sub
    Private Sub MenuItemSettings_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles MenuItemSettings.ItemClick
        OpenSettings()
    End Sub
    ''' <summary>
    ''' The statistics dialog's result is ignored; nothing is updated.
    ''' </summary>
    Private Sub MenuItemStatistics_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles MenuItemStatistics.ItemClick
        Dim frm As New frmWorkflowItemStatistics
        frm.WorkflowItem = WorkflowItem
        frm.ShowDialog(ParentForm)
    End Sub
    ''' <summary>
    ''' Only asks the host to delete; the control does not remove itself.
    ''' </summary>
    Private Sub MenuItemDelete_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles MenuItemDelete.ItemClick
        RaiseEvent WorkflowItemDelete(WorkflowItem)
    End Sub
#End Region
End Class
