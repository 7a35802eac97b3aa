' Small stand-in for the DevExpress.XtraPrinting.Preview namespace, written from the callers in this repository.
' The preview bars are ordinary bars; an item's command acts on the bar manager's PrintControl (print, zoom,
' first/last page, exports to a file chosen in a dialog, close). Items whose command the printing system hides
' are hidden when the control is set. Other commands, the zoom edits and the status items are stored only.
Imports System.ComponentModel
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraPrinting.Control

Namespace DevExpress.XtraPrinting.Preview
    Public Class PrintBarManager : Inherits BarManager
        Private _control As PrintControl
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            MyBase.New(container)
        End Sub
        Public Property PreviewBar As Bar
        Public Property TransparentEditors As Boolean
        Public Property PrintControl As PrintControl
            Get
                Return _control
            End Get
            Set(value As PrintControl)
                _control = value
                If value Is Nothing OrElse value.PrintingSystem Is Nothing Then Return
                For Each item In Items
                    Dim cmd = CommandOf(item)
                    If cmd <> PrintingSystemCommand.None AndAlso value.PrintingSystem.GetCommandVisibility(cmd) = CommandVisibility.None Then item.Visibility = BarItemVisibility.Never
                Next
            End Set
        End Property
        Private Shared Function CommandOf(item As BarItem) As PrintingSystemCommand
            If TypeOf item Is PrintPreviewBarItem Then Return CType(item, PrintPreviewBarItem).Command
            If TypeOf item Is PrintPreviewBarCheckItem Then Return CType(item, PrintPreviewBarCheckItem).Command
            If TypeOf item Is PrintPreviewSubItem Then Return CType(item, PrintPreviewSubItem).Command
            Return PrintingSystemCommand.None
        End Function
        Friend Shared Sub Execute(item As BarItem)
            Dim m = TryCast(item.Manager, PrintBarManager)
            If m IsNot Nothing AndAlso m.PrintControl IsNot Nothing Then m.PrintControl.ExecCommand(CommandOf(item))
        End Sub
    End Class
    Public Class PreviewBar : Inherits Bar
    End Class
    Public Class PrintPreviewBarItem : Inherits BarButtonItem
        Public Sub New()
            AddHandler ItemClick, Sub() PrintBarManager.Execute(Me)
        End Sub
        Public Property Command As PrintingSystemCommand
    End Class
    Public Class PrintPreviewBarCheckItem : Inherits BarCheckItem
        Public Sub New()
            AddHandler ItemClick, Sub() PrintBarManager.Execute(Me)
        End Sub
        Public Property Command As PrintingSystemCommand
    End Class
    Public Class PrintPreviewSubItem : Inherits BarSubItem
        Public Property Command As PrintingSystemCommand
    End Class
    Public Class PrintPreviewStaticItem : Inherits BarStaticItem
        Public Property Type As String
        Public Property Size As Size
    End Class
    Public Class ProgressBarEditItem : Inherits BarEditItem
    End Class
    Public Class ZoomBarEditItem : Inherits BarEditItem
    End Class
    Public Class ZoomTrackBarEditItem : Inherits BarEditItem
        Public Property Range As Integer()
    End Class
    Public Class PrintPreviewRepositoryItemComboBox : Inherits RepositoryItemComboBox
    End Class
End Namespace
