' Small stand-in for the DevExpress.XtraReports.UserDesigner namespace, written from the callers in this repository.
' The designer is a plain one: each open report gets a window with a toolbar (new, open, save, save as, save all,
' which go to the command handlers) and a property grid of the report. Nothing is drawn or laid out.
Imports System.ComponentModel
Imports System.ComponentModel.Design
Imports DevExpress.XtraBars.Docking
Imports DevExpress.XtraReports.UI

Namespace DevExpress.XtraReports.UserDesigner
    Public Enum ReportCommand : None : NewReport : OpenFile : SaveFile : SaveFileAs : SaveAll : End Enum
    Public Enum ReportState : None : Opened : Changed : Saved : End Enum
    Public Interface ICommandHandler
        Sub HandleCommand(command As ReportCommand, args As Object())
        Function CanHandleCommand(command As ReportCommand, ByRef useNextHandler As Boolean) As Boolean
    End Interface
    Public Class DesignerLoadedEventArgs : Inherits EventArgs
        Public Sub New(host As IDesignerHost)
            DesignerHost = host
        End Sub
        Public ReadOnly Property DesignerHost As IDesignerHost
    End Class
    Public Delegate Sub DesignerLoadedEventHandler(sender As Object, e As DesignerLoadedEventArgs)

    Public Class XRDesignMdiController : Inherits Component
        Private ReadOnly handlers As New List(Of ICommandHandler), panels As New List(Of XRDesignPanel)
        Private count As Integer, active As XRDesignPanel
        Public Event DesignPanelLoaded As DesignerLoadedEventHandler
        Private _form As Form, _tabs As XRTabbedMdiManager
        ' The window the report windows open in (as MDI children, in the tabs of the MDI manager, when it is an MDI container).
        Public Property Form As Form
            Get
                Return _form
            End Get
            Set(value As Form)
                _form = value
                If value IsNot Nothing AndAlso value.IsMdiContainer AndAlso XtraTabbedMdiManager.MdiParent Is Nothing Then XtraTabbedMdiManager.MdiParent = value
            End Set
        End Property
        Public Property XtraTabbedMdiManager As XRTabbedMdiManager
            Get
                If _tabs Is Nothing Then _tabs = New XRTabbedMdiManager
                Return _tabs
            End Get
            Set(value As XRTabbedMdiManager)
                _tabs = value
            End Set
        End Property
        Public Property DesignDockManager As XRDesignDockManager
        Public Property ActiveDesignPanel As XRDesignPanel
            Get
                Return active
            End Get
            Set(value As XRDesignPanel)
                active = value
                If DesignDockManager IsNot Nothing Then DesignDockManager.ShowReport(If(value Is Nothing, Nothing, value.Report))
            End Set
        End Property
        Public Sub AddCommandHandler(handler As ICommandHandler)
            handlers.Add(handler)
        End Sub
        Public Sub CreateNewReport()
            count += 1 : OpenReport(New XtraReport With {.Name = "Report" & count, .DisplayName = "Report" & count})
        End Sub
        Public Sub OpenReport(report As XtraReport)
            Dim f As New XRDesignPanelForm
            f.DesignPanel.Controller = Me : panels.Add(f.DesignPanel)
            AddHandler f.Activated, Sub() ActiveDesignPanel = f.DesignPanel
            AddHandler f.FormClosed, Sub()
                                         panels.Remove(f.DesignPanel)
                                         If ActiveDesignPanel Is f.DesignPanel Then ActiveDesignPanel = panels.LastOrDefault()
                                     End Sub
            f.DesignPanel.OpenReport(report)
            ActiveDesignPanel = f.DesignPanel
            If Form IsNot Nothing AndAlso Form.IsMdiContainer Then f.MdiParent = Form
            f.Show()
            ' The event args carry no designer host here, while DevExpress passes the loaded
            ' panel's IDesignerHost, so handlers that read e.DesignerHost get null.
            RaiseEvent DesignPanelLoaded(f.DesignPanel, New DesignerLoadedEventArgs(Nothing))
        End Sub
        ' The newest handler that takes the command runs it; NewReport with no handler opens an empty report.
        Friend Sub ExecCommand(command As ReportCommand)
            For i = handlers.Count - 1 To 0 Step -1
                Dim useNext As Boolean
                If handlers(i).CanHandleCommand(command, useNext) Then handlers(i).HandleCommand(command, New Object() {}) : If Not useNext Then Return
            Next
            ' OpenFile, SaveFile, SaveFileAs and SaveAll do nothing when no handler takes them,
            ' whereas the DevExpress designer then opens or saves the report itself through its
            ' own dialogs.
            If command = ReportCommand.NewReport Then CreateNewReport()
        End Sub
    End Class

    Public Class XRDesignPanel : Inherits Panel : Implements IComponentChangeService
        Private ReadOnly grid As New PropertyGrid With {.Dock = DockStyle.Fill, .ToolbarVisible = False}
        Friend Controller As XRDesignMdiController
        Public Event ComponentChanged As ComponentChangedEventHandler Implements IComponentChangeService.ComponentChanged
        Public Event ComponentChanging As ComponentChangingEventHandler Implements IComponentChangeService.ComponentChanging
        Public Event ComponentAdded As ComponentEventHandler Implements IComponentChangeService.ComponentAdded
        Public Event ComponentAdding As ComponentEventHandler Implements IComponentChangeService.ComponentAdding
        Public Event ComponentRemoved As ComponentEventHandler Implements IComponentChangeService.ComponentRemoved
        Public Event ComponentRemoving As ComponentEventHandler Implements IComponentChangeService.ComponentRemoving
        Public Event ComponentRename As ComponentRenameEventHandler Implements IComponentChangeService.ComponentRename
        Public ReadOnly Property Report As XtraReport
        Public Property FileName As String = ""
        Public Property ReportState As ReportState
        Public Sub New()
            Dim bar As New ToolStrip
            Dim captions = {"New", "Open", "Save", "Save As", "Save All"}, commands = {ReportCommand.NewReport, ReportCommand.OpenFile, ReportCommand.SaveFile, ReportCommand.SaveFileAs, ReportCommand.SaveAll}
            For i = 0 To commands.Length - 1
                Dim cmd = commands(i) : bar.Items.Add(captions(i), Nothing, Sub() ExecCommand(cmd))
            Next
            Controls.Add(grid) : Controls.Add(bar)
            AddHandler grid.PropertyValueChanged, Sub(s, e) OnComponentChanged(Report, Nothing, e.OldValue, e.ChangedItem.Value)
        End Sub
        Public Sub OpenReport(report As XtraReport)
            _Report = report
            report.Site = New DesignSite(report, Me)
            grid.SelectedObject = report
            ReportState = ReportState.Opened
            Dim f = FindForm() : If f IsNot Nothing Then f.Text = report.Name
        End Sub
        Public Sub ExecCommand(command As ReportCommand)
            If Controller IsNot Nothing Then Controller.ActiveDesignPanel = Me : Controller.ExecCommand(command)
        End Sub
        Public Shadows Function GetService(serviceType As Type) As Object
            ' Only IComponentChangeService is served by the panel here; the DevExpress design
            ' panel also provides IDesignerHost, ISelectionService and other designer services.
            If serviceType Is GetType(IComponentChangeService) Then Return Me
            Return MyBase.GetService(serviceType)
        End Function
        Public Sub Activate()
            Dim f = FindForm()
            If f IsNot Nothing Then f.Activate()
            If Controller IsNot Nothing Then Controller.ActiveDesignPanel = Me
        End Sub
        Public Sub OnComponentChanged(component As Object, member As MemberDescriptor, oldValue As Object, newValue As Object) Implements IComponentChangeService.OnComponentChanged
            ReportState = ReportState.Changed : grid.Refresh()
            Dim f = FindForm() : If f IsNot Nothing AndAlso Report IsNot Nothing Then f.Text = Report.Name
            RaiseEvent ComponentChanged(Me, New ComponentChangedEventArgs(component, member, oldValue, newValue))
        End Sub
        Public Sub OnComponentChanging(component As Object, member As MemberDescriptor) Implements IComponentChangeService.OnComponentChanging
            RaiseEvent ComponentChanging(Me, New ComponentChangingEventArgs(component, member))
        End Sub
    End Class

    ' The report's site in the designer: its name is the report's name.
    Friend Class DesignSite : Implements ISite
        Private ReadOnly report As XtraReport, panel As XRDesignPanel
        Public Sub New(report As XtraReport, panel As XRDesignPanel)
            Me.report = report : Me.panel = panel
        End Sub
        Public ReadOnly Property Component As IComponent Implements ISite.Component
            Get
                Return report
            End Get
        End Property
        Public ReadOnly Property Container As IContainer Implements ISite.Container
            Get
                Return Nothing
            End Get
        End Property
        Public ReadOnly Property DesignMode As Boolean Implements ISite.DesignMode
            Get
                Return True
            End Get
        End Property
        Public Property Name As String Implements ISite.Name
            Get
                Return report.Name
            End Get
            Set(value As String)
                report.Name = value
            End Set
        End Property
        Public Function GetService(serviceType As Type) As Object Implements IServiceProvider.GetService
            Return panel.GetService(serviceType)
        End Function
    End Class

    ' The designer's tabbed MDI manager: AnyDocumentActivated follows the activation of its report windows.
    Public Class XRTabbedMdiManager : Inherits DevExpress.XtraBars.Docking2010.DocumentManager
        Public Event AnyDocumentActivated As DevExpress.XtraBars.Docking2010.Views.DocumentEventHandler
        Public Sub New()
            AddHandler View.DocumentActivated, Sub(s, e) RaiseEvent AnyDocumentActivated(Me, e)
        End Sub
        Public Sub New(container As IContainer)
            Me.New() : container.Add(Me)
        End Sub
    End Class

    ' The designer's dock manager: it shows the active report in its report explorer panels.
    Public Class XRDesignDockManager : Inherits DockManager
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            MyBase.New(container)
        End Sub
        Friend Sub ShowReport(report As XtraReport)
            For Each p In Panels.OfType(Of ReportExplorerDockPanel)() : p.ShowReport(report) : Next
        End Sub
    End Class
    ' Lists the active report with the tables and fields of its data source.
    Public Class ReportExplorerDockPanel : Inherits DockPanel
        Private ReadOnly tree As New TreeView With {.Dock = DockStyle.Fill}
        Public Sub New()
            Dim c As New ControlContainer With {.Dock = DockStyle.Fill} : c.Controls.Add(tree) : Controls.Add(c)
        End Sub
        Friend Sub ShowReport(report As XtraReport)
            tree.Nodes.Clear()
            If report Is Nothing Then Return
            ' The data source's tables and columns are listed under the report name here, whereas
            ' the DevExpress report explorer shows the report's bands, controls and styles, and
            ' fields appear in the field list panel.
            Dim root = tree.Nodes.Add(report.Name), ds = report.DataSource
            Dim tables = If(TypeOf ds Is DataSet, CType(ds, DataSet).Tables.Cast(Of DataTable)(), If(TypeOf ds Is DataTable, {CType(ds, DataTable)}, Enumerable.Empty(Of DataTable)()))
            For Each t In tables
                Dim n = root.Nodes.Add(t.TableName)
                For Each c As DataColumn In t.Columns : n.Nodes.Add(c.ColumnName) : Next
            Next
            root.Expand()
        End Sub
    End Class

    Public Class XRDesignPanelForm : Inherits Form
        Public ReadOnly Property DesignPanel As New XRDesignPanel With {.Dock = DockStyle.Fill}
        Public Sub New()
            Size = New Size(700, 500) : Controls.Add(DesignPanel)
        End Sub
    End Class
End Namespace
