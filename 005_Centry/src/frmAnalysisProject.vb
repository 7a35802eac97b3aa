' Designer part of an edit form: it releases the component container on disposal and declares a
' label plus private state fields.
Imports ObdaBex.Database
Imports ObdaBex.Workspace.ElreVexFormsUtility
Imports ObdaBex.Workspace
Imports ObdaBex.Workspace.ElreVexDataManager
Imports ObdaBex.Reporting
Imports DevExpress.XtraGrid.Views.Base

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmAnalysisProject
    Inherits ObdaBex.Workspace.ElreVexEditForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Runs only on an explicit Dispose, not finalization, and only if the designer created a
        ' container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Base disposal runs in every case, after the components.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ElreVexLabelControl4 As ObdaBex.Workspace.ElreVexLabelControl

    Private ParentId As Object

    Private newRowHandle As Object
    Private SavedFocused As Integer
    Private NeedRestoreFocused As Boolean

End Class
