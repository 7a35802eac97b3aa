''' <summary>
''' Toggle button of the workspace (the soft phone's do-not-disturb button). Checked and
''' CheckedChanged come from the DevExpress check button.
''' </summary>
<System.ComponentModel.ToolboxItem(True)>
Public Class ElreVexCheckButton
    Inherits DevExpress.XtraEditors.CheckButton

End Class
