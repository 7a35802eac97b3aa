' Handles toolbar and tab events of the preview form and declares the delegate types for its
' events. Each orientation button sets the Orientation value and then raises OnOrientationClick,
' so handlers read the new value. Changing the selected tab points the shared print bar manager
' PBM at that tab's print control and hides the Help, Customize and Exit commands on its printing
' system.
Imports ObdaBex.Workspace.Classes
Imports ObdaBex.Workspace.Enumerators

Partial Friend Class frmPreview
    Inherits Workspace.ElreVexSearchForm

    ''' <summary>
    ''' The value is assigned before the event is raised, so listeners see Portrait already in
    ''' place.
    ''' </summary>
    Private Sub Orientation_portrait_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles Orientation_portrait.ItemClick
        Orientation = Variables.ElreVexOrientationType.Portrait
        RaiseEvent OnOrientationClick(Me, New ObdaBex.Workspace.Classes.ElreVexEventArgs())
    End Sub

    ''' <summary>
    ''' The order matches the portrait handler, so listeners see Landscape already in place.
    ''' </summary>
    Private Sub Orientation_landscape_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles Orientation_landscape.ItemClick
        Orientation = Variables.ElreVexOrientationType.Landscape
        RaiseEvent OnOrientationClick(Me, New ObdaBex.Workspace.Classes.ElreVexEventArgs())
    End Sub

    Private Sub GetReportPageInfo()
    End Sub

    ''' <summary>
    ''' The typed For Each casts every child of the selected page to PrintControl, so the page must
    ''' hold only print controls. If a page holds several, PBM ends up bound to the last one.
    ''' </summary>
    Private Sub TabPrintControl_SelectedPageChanged(ByVal sender As Object, ByVal e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles TabPrintControl.SelectedPageChanged
        If TabPrintControl.SelectedTabPage IsNot Nothing Then
            For Each c As DevExpress.XtraPrinting.Control.PrintControl In TabPrintControl.SelectedTabPage.Controls
                ' Return leaves the whole handler, not just this one control.
                If c Is Nothing Then Return
                PBM.PrintControl = c
                Dim ps As DevExpress.XtraPrinting.PrintingSystem = c.PrintingSystem
                ' The commands are hidden again each time a tab is selected, because each print
                ' control has its own printing system.
                ps.SetCommandVisibility(DevExpress.XtraPrinting.PrintingSystemCommand.ShowHelp, DevExpress.XtraPrinting.CommandVisibility.None)
                ps.SetCommandVisibility(DevExpress.XtraPrinting.PrintingSystemCommand.Customize, DevExpress.XtraPrinting.CommandVisibility.None)
                ps.SetCommandVisibility(DevExpress.XtraPrinting.PrintingSystemCommand.Exit, DevExpress.XtraPrinting.CommandVisibility.None)
            Next
        End If
    End Sub

    ''' <summary>
    ''' The export handler also receives the format that was requested.
    ''' </summary>
    Public Delegate Sub OnExportEventHandler(ByVal sender As Object, ByVal e As ObdaBex.Workspace.Classes.ElreVexEventArgs, ByVal format As ObdaBex.Workspace.Enumerators.ElreVexExportFormatType)
    Public Delegate Sub OnMoveFirstClickEventHandler(ByVal sender As Object, ByVal e As ObdaBex.Workspace.Classes.ElreVexEventArgs)
    Public Delegate Sub OnMoveLastClickEventHandler(ByVal sender As Object, ByVal e As ObdaBex.Workspace.Classes.ElreVexEventArgs)
    Public Delegate Sub OnMoveNextClickEventHandler(ByVal sender As Object, ByVal e As ObdaBex.Workspace.Classes.ElreVexEventArgs)
    Public Delegate Sub OnMovePreviousClickEventHandler(ByVal sender As Object, ByVal e As ObdaBex.Workspace.Classes.ElreVexEventArgs)
    Public Delegate Sub OnOrientationClickEventHandler(ByVal sender As Object, ByVal e As ObdaBex.Workspace.Classes.ElreVexEventArgs)
    Public Delegate Sub OnPrintClickEventHandler(ByVal sender As Object, ByVal e As ObdaBex.Workspace.Classes.ElreVexEventArgs)
    Public Delegate Sub OnRefreshClickEventHandler(ByVal sender As Object, ByVal e As ObdaBex.Workspace.Classes.ElreVexEventArgs)
    ''' <summary>
    ''' ErrorText is passed ByRef so a handler can write an error message back to the code that
    ''' raised the event, and reportID tells the handler which report was selected.
    ''' </summary>
    Public Delegate Sub OnReportChangedEventHandler(ByVal sender As Object, ByVal e As ObdaBex.Workspace.Classes.ElreVexEventArgs, ByVal reportID As Integer, ByRef ErrorText As String)

End Class
