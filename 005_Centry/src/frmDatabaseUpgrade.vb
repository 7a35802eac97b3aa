' Applies a list of database upgrade groups in one transaction, running each group's SQL commands
' and then recording the group id in Database_Version. A progress bar advances once per group, and
' the form closes with OK only if every group succeeded. Any exception rolls back the whole
' transaction and shows the error.
Imports ObdaBex.Database
Imports ObdaBex.Database.Types
Imports ObdaBex.Utilities
Imports ObdaBex.Workspace
Imports DevExpress.XtraEditors

Partial Public Class frmDatabaseUpgrade
    Inherits XtraForm

    ''' <summary>
    ''' Must be filled by the caller before the update button is pressed; its count sets the
    ''' progress maximum.
    ''' </summary>
    Public UpgradeGroupList As List(Of UpdateGroup)

    Public sLastInsert As String = ""

    Private Sub pb_update_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_update.Click
        Try
            pb_update.Visible = False
            pb_izlaz.Visible = False

            Progress.Visible = True
            With Progress.Properties
                .Minimum = 0
                .Maximum = UpgradeGroupList.Count
            End With
            Progress.EditValue = 0

            ' A single transaction spans all groups, so a failure in any command undoes earlier
            ' groups and their version rows too.
            Common.BeginTransaction()
            Upgrade()
            Common.CommitTransaction()

            DialogResult = Windows.Forms.DialogResult.OK
        Catch ex As Exception
            Common.RollbackTransaction()
            Errors.Message(ex, True)
            MsgBox(sLastInsert)
        End Try

        ' Buttons are restored and the bar hidden after both success and failure.
        pb_update.Visible = True
        pb_izlaz.Visible = True

        Progress.Visible = False
    End Sub

    ''' <summary>
    ''' With 3 groups the bar moves to 1, 2 and 3; each group's version row is inserted only after
    ''' all its commands ran.
    ''' </summary>
    Private Function Upgrade() As Boolean
        Dim VersionCommand As String = "INSERT INTO Database_Version (group_id) VALUES (@group_id)"
        Dim CurrentIndex As Integer
        Dim GroupId As String

        For Each Group As UpdateGroup In UpgradeGroupList
            CurrentIndex = CurrentIndex + 1
            GroupId = Group.Id

            For Each Item As UpdateItem In Group.Items
                Common.ExecuteSQL(Item.Command)
            Next

            Dim Params As DatabaseLayerParameter() = Nothing
            ' Group.Id must parse as a Guid, otherwise New Guid throws and everything is rolled
            ' back.
            AddDabaseLayerParameter(Params, "@group_id", DatabaseLayerDBType.Guid, New Guid(Group.Id))
            Common.ExecuteSQL(VersionCommand, Params)

            Progress.EditValue = CurrentIndex
            ' Forces a repaint because the loop runs on the UI thread.
            Progress.Refresh()
        Next

        Return True
    End Function

    Private Sub pb_izlaz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_izlaz.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

End Class
