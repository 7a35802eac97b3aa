' Small stand-in for the DevExpress.Sparkline namespace, written from the callers in this repository.
Namespace DevExpress.Sparkline
    Public Class SparklineViewBase
        Public Property Color As Color
        Public Property ScaleFactor As Single = 1.0F
        Public Property HighlightMaxPoint As Boolean
        Public Property HighlightMinPoint As Boolean
    End Class
    Public Class LineSparklineView
        Inherits SparklineViewBase
        Public Property LineWidth As Integer = 1
        Public Property ShowMarkers As Boolean
    End Class
    Public Class BarSparklineView
        Inherits SparklineViewBase
    End Class
End Namespace
