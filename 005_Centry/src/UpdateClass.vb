' Runs the updater's Check routine on a new foreground thread and returns immediately, without
' joining the thread or observing any result.
Imports System.Threading
Public Class UpdateClass
    Public Sub New()
    End Sub
    Public Sub CheckForUpdate()
        Dim updater As UpdaterClass = New Centry.UpdateClass.UpdaterClass()
        Dim otherThread As Thread = New Thread(New ThreadStart(AddressOf updater.Check))
        otherThread.Start()
    End Sub
    Private Class UpdaterClass
        Public Sub Check()
        End Sub
    End Class
End Class
