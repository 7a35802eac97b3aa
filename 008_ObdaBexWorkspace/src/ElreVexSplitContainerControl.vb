''' <summary>
''' Subclasses the DevExpress split container without adding or changing behavior.
''' </summary>
Public Class ElreVexSplitContainerControl
    Inherits DevExpress.XtraEditors.SplitContainerControl

End Class
