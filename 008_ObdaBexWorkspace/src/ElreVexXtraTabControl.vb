''' <summary>
''' Subclasses the DevExpress tab control without adding or changing behavior.
''' </summary>
Public Class ElreVexXtraTabControl
    Inherits DevExpress.XtraTab.XtraTabControl
End Class
