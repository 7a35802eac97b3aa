''' <summary>
''' Exposes the DevExpress drop-down button unchanged, under this name, in the toolbox.
''' </summary>
<System.ComponentModel.ToolboxItem(True)>
Public Class ElreVexDropDownButton
    Inherits DevExpress.XtraEditors.DropDownButton

End Class
