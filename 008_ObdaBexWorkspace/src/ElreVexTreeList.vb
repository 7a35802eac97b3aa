''' <summary>
''' Subclasses the DevExpress tree list without adding or changing behavior.
''' </summary>
Public Class ElreVexTreeList
    Inherits DevExpress.XtraTreeList.TreeList

End Class
