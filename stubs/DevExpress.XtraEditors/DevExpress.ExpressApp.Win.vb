' Small stand-in for the DevExpress.ExpressApp.Win namespace, written from the callers in this repository.
Namespace DevExpress.ExpressApp.Win
    Public Interface ISplash
        Sub Start()
        Sub [Stop]()
        Sub SetDisplayText(ByVal displayText As String)
        ReadOnly Property IsStarted As Boolean
    End Interface
End Namespace
