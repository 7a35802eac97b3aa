' Small stand-in for the DevExpress.Office namespace, written from the callers in this repository.
Namespace DevExpress.Office
    Public Enum DocumentUnit
        Document = 0
        Inch = 1
        Millimeter = 2
        Centimeter = 3
        Point = 4
    End Enum
End Namespace
