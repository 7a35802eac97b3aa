' Saves an analysis folder record through the base form's SaveData and writes an event log entry
' marked as insert or update, while a parameter handler copies the type, statistics type and
' parent id supplied by the host into form-level fields.
Imports ObdaBex.Workspace.Classes


Public Class frmAnalysisFolder
    Dim sType As String = ""
    Dim sStatisticsType As String = ""
    Dim ParentId As Object
    Dim dt As New DataTable

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        MyBase.DialogResult = Windows.Forms.DialogResult.Cancel
        MyBase.Close()
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Dim Action As eActionMode

        ' Checked before SaveData so the mode reflects whether the record already had a key before
        ' this save.
        If Me.TM.PrimaryKeyValue <> "" Then
            Action = eActionMode.UPDATE
        Else
            Action = eActionMode.INSERT
        End If

        MyBase.SaveData(True)

        CreateEventLog(DataObjectType.Analysis, Action, CLng(Me.TM.PrimaryKeyValue), 0, "")
    End Sub

    Private Sub frmAnalysisFolder_ElreVexOnSetCustomParameters(sender As Object, e As ObdaBex.Workspace.Classes.ElreVexEventArgs, Parameters As ObdaBex.Workspace.Classes.ElreVexParameterCollection) Handles Me.ElreVexOnSetCustomParameters
        ' Unknown keys are ignored, and a repeated key keeps its last value.
        For Each p As ObdaBex.Workspace.Classes.ElreVexParameterItem In Parameters
            If p.Key = "type" Then
                sType = p.Value
            ElseIf p.Key = "statistics_type" Then
                sStatisticsType = p.Value
            ElseIf p.Key = "parent_id" Then
                ParentId = p.Value
            End If
        Next
    End Sub
End Class
