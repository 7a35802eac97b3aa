' Edits one person-leadership record, bound through TM, and writes an event log entry when the
' record is opened and when it is saved. On load it fills the person-type list and logs an OPEN
' event. On save it checks the input, saves through TM, then logs an insert or update against the
' linked person.
Imports ObdaBex.Database
Public Class frmDocumentLeadership
    Private Sub pb_spremi_Click(sender As Object, e As EventArgs) Handles pb_spremi.Click

        If PersonType.EditValue Is Nothing OrElse Naziv.Text = "" Then
            MsgBox("Odredite vrstu osobe i naziv.") : Naziv.Focus() : Exit Sub
        End If

        Dim eTmAction As eActionMode
        ' An empty primary key means a new record, so the mode is chosen before the save runs.
        If Not TM.PrimaryKeyValue = "" Then eTmAction = eActionMode.UPDATE Else eTmAction = eActionMode.INSERT
        ' A negative result stops here: the dialog stays open and nothing is logged.
        If TM.Command(TransactionManager.CommandType.Save) < 0 Then Exit Sub

        Dim PID As Long
        ' If person_id does not parse as a number, the log entry gets 0 and no related object
        ' type.
        If Long.TryParse(Common.GetSingleValue(TM.TableViewName, "person_id", TM.PrimaryKeyValue, "", "").ToString(), PID) = True Then
            CreateEventLog(DataObjectType.PersonLeadership, eTmAction, TM.PrimaryKeyValue, PID, "person")
        Else
            CreateEventLog(DataObjectType.PersonLeadership, eTmAction, TM.PrimaryKeyValue, 0, "")
        End If
        DialogResult = DialogResult.OK

    End Sub

    Private Sub frmDocumentLeadership_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Person type
        Dim dt As New DataTable
        dt.Columns.Add("id") : dt.Columns.Add("name")
        ' The single-letter codes are the stored ids, and the names are what the list shows.
        dt.Rows.Add("O", "Vlasnik") : dt.Rows.Add("M", "Direktor")
        PersonType.Properties.DataSource = dt

        Dim PID As Long
        If Long.TryParse(Common.GetSingleValue(TM.TableViewName, "person_id", TM.PrimaryKeyValue, "", "").ToString(), PID) = True Then
            CreateEventLog(DataObjectType.PersonLeadership, eActionMode.OPEN, TM.PrimaryKeyValue, PID, "person")
        Else
            CreateEventLog(DataObjectType.PersonLeadership, eActionMode.OPEN, TM.PrimaryKeyValue, 0, "")
        End If

    End Sub
End Class
