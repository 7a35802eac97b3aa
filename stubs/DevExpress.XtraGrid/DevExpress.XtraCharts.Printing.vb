' A small stand-in for the DevExpress.XtraCharts.Printing namespace, written from the callers in this repo.
Namespace DevExpress.XtraCharts.Printing
    Public Enum PrintSizeMode : None : Stretch : Zoom : End Enum
End Namespace
