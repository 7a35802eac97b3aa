''' <summary>
''' Edits a movable-property record through the TM transaction manager and writes event log entries.
''' When the form loads, a new record gets its currency chooser preset, and an existing record logs
''' an OPEN event. Saving checks the required fields and runs the TM save. If the save succeeds, it
''' logs an INSERT or UPDATE event and closes the dialog with OK.
''' </summary>
Public Class frmDocumentMovableProperty

    Private Sub pb_spremi_Click(sender As Object, e As EventArgs) Handles pb_spremi.Click

        ' A registration made only of spaces counts as blank, so saving is refused.
        If Not VehicleType.IdExists OrElse (Trim(Registration.Text) = "") Then
            MsgBox("Odredite vrstu vozila i registraciju.", MsgBoxStyle.Critical)
            Exit Sub
        End If

        ' The mode is taken from the key before the save runs.
        Dim mode As eActionMode

        'Provjeravamo da li se u pitanju INSERT ili UPDATE
        If Not (TM.PrimaryKeyValue = "") Then mode = eActionMode.UPDATE Else mode = eActionMode.INSERT


        ' A negative result is a failed save, so nothing is logged and the form stays open.
        If TM.Command(ObdaBex.Database.TransactionManager.CommandType.Save) >= 0 Then

            Dim person_id As Long

            ' If the stored person_id does not parse, the event is logged with person 0 and no
            ' parent type.
            If Long.TryParse(Common.GetSingleValue(TM.TableViewName, "person_id", TM.PrimaryKeyValue, "", "").ToString, person_id) Then

                CreateEventLog(DataObjectType.PersonMovableProperty, mode, TM.PrimaryKeyValue, person_id, "person")

            Else

                CreateEventLog(DataObjectType.PersonMovableProperty, mode, TM.PrimaryKeyValue, 0, "")

            End If

            Me.DialogResult = System.Windows.Forms.DialogResult.OK

        End If

    End Sub

    Private Sub frmDocumentMovableProperty_Load(sender As Object, e As EventArgs) Handles Me.Load

        If TM.PrimaryKeyValue = "" Then

            ' Only a new record gets this currency preset, taken from the parent document's
            ' currency.
            SetChooserValue(Currency, GetDocumentCurrency(CInt(TM.GetDefaultValue("document_id"))))

        Else

            Dim person_id As Long

            If Long.TryParse(Common.GetSingleValue(TM.TableViewName, "person_id", TM.PrimaryKeyValue, "", "").ToString, person_id) Then

                CreateEventLog(DataObjectType.PersonMovableProperty, eActionMode.OPEN, TM.PrimaryKeyValue, person_id, "person")

            Else

                CreateEventLog(DataObjectType.PersonMovableProperty, eActionMode.OPEN, TM.PrimaryKeyValue, 0, "")

            End If

        End If

    End Sub

End Class
