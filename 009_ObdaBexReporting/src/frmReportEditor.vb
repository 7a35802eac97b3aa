Imports ObdaBex.Workspace
Imports ObdaBex.Workspace.Classes

''' <summary>
''' The report designer window ReportEditClass opens: an MDI window whose report windows are run by
''' MDIController (tabs of MDIManager), the report explorer and the data panel, where the data
''' definitions of the active report are edited (OnDataDefinitionSettings) and counted
''' (DataDefinitionInfo).
''' </summary>
Partial Friend Class frmReportEditor
    Inherits ElreVexEditForm

    Public Event OnDataDefinitionSettings(ByVal sender As Object, ByVal e As ElreVexEventArgs)

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub pb_data_definition_Click(sender As Object, e As EventArgs) Handles pb_data_definition.Click
        RaiseEvent OnDataDefinitionSettings(Me, New ElreVexEventArgs)
    End Sub
End Class
