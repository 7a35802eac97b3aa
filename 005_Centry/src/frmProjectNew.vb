' Designer-generated partial form class derived from the workspace edit form; it holds a data
' table, a saved tree-list node with a restore flag, and two collections.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmProjectNew
    Inherits ObdaBex.Workspace.ElreVexEditForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

#Region "Variables"

    Private ProjectPermissionTB As DataTable

    Private SavedFocused As DevExpress.XtraTreeList.Nodes.TreeListNode
    Private NeedRestoreFocused As Boolean

    Private hasTab As Collection

#End Region


#Region "Properties"
    Public col As Collection

#End Region


End Class
