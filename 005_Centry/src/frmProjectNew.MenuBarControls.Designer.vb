Partial Class frmProjectNew
    Inherits ObdaBex.Workspace.ElreVexEditForm

    Friend WithEvents barBtnContextExpandAll As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barBtnContextCollapseAll As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barBtnContextNumeric As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barBtnContextChildLabel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barBtnContextChildTextBox As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barBtnContextChildOdabir As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barBtnContextChildCheckBox As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barBtnContextChildGroup As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barBtnContextChildDate As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barBtnContextChildNumeric As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridColumn25 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn26 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn27 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn28 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents barBtnPlus As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents lblCaption As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents viewProcPopUpMenu As DevExpress.XtraBars.PopupMenu
    Friend WithEvents contextMenuNewProc As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents contextMenuUpdateProc As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents contextMenuProcPrint As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents barBtnSurveyAdd As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barBtnChildNodeAdd As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barBtnSurveyUpdate As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barBtnSurveyDelete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barBtnPreview As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barBtnProjectCopyProc As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarStaticItem1 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents pnlMoveControl As ObdaBex.Workspace.ElreVexPanelControl
    Friend WithEvents btnPlus As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents btnMinus As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents barBtnActionNew As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barBtnActionRefresh As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem9 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridColumn29 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents repItemBtnActionDelete As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents standAloneBarStatus As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents Bar4 As DevExpress.XtraBars.Bar
    Friend WithEvents barBtnStatusNew As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barBtnStatusRefresh As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridColumn30 As DevExpress.XtraGrid.Columns.GridColumn
End Class
