' Small stand-in for the DevExpress.XtraRichEdit.Design and .Forms.Design namespaces, written from the callers in
' this repository. The ribbon's editors for font size, style and table border line: combo boxes that know their control.
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraRichEdit.Design
    Public Class RepositoryItemRichEditFontSizeEdit : Inherits RepositoryItemComboBox
        Public Property Control As RichEditControl
    End Class
    Public Class RepositoryItemRichEditStyleEdit : Inherits RepositoryItemComboBox
        Public Property Control As RichEditControl
    End Class
End Namespace
Namespace DevExpress.XtraRichEdit.Forms.Design
    Public Class RepositoryItemBorderLineStyle : Inherits RepositoryItemComboBox
        Public Property Control As RichEditControl
    End Class
    Public Class RepositoryItemBorderLineWeight : Inherits RepositoryItemComboBox
        Public Property Control As RichEditControl
    End Class
End Namespace
