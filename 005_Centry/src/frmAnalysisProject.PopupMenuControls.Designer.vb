Partial Class frmAnalysisProject
    Inherits ObdaBex.Workspace.ElreVexEditForm

    Friend WithEvents popUpContextFields As DevExpress.XtraBars.PopupMenu
    Friend WithEvents barBtnContextFileldNewRow As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barBtnContextFieldFillAll As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barBtnContextFieldDelete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barBtnContextFieldCopyFilterAll As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barBtnContextFieldCopyFilterSelected As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem8 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem9 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem10 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barBtnFieldDeleteAll As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barBtnFilterDeleteAll As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barBtnContextFieldDeleteAll As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barBtnContextFilterNewRow As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barBtnContextFilterFillAll As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barBtnContextFilterDelete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barBtnContextFilterDeleteAll As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barBtnContextFilterCopyFieldAll As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barBtnContextFilterCopyFieldSelected As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents popUpContextFilter As DevExpress.XtraBars.PopupMenu
    Friend WithEvents btnDataPreview As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents splitContainerFields As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents splitControlFilter As DevExpress.XtraEditors.SplitterControl
    Friend WithEvents barBtnFieldMenuDelete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barBtnFieldMenuDeleteAll As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents popUpMenuFieldDelete As DevExpress.XtraBars.PopupMenu
    Friend WithEvents popUpMenuFieldCopy As DevExpress.XtraBars.PopupMenu
    Friend WithEvents barBtnFieldMenuCopyFilter As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barBtnFieldMenuCopyFilterAll As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barBtnFilterMenuDelete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barBtnFilterMenuDeleteAll As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents popUpMenuFilterDelete As DevExpress.XtraBars.PopupMenu
    Friend WithEvents popUpMenuFilterCopy As DevExpress.XtraBars.PopupMenu
    Friend WithEvents barBtnFilterMenuCopyField As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barBtnFilterMenuCopyFileldAll As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents barBtnClose As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barBtnSave As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ElreVexPanelControl1 As ObdaBex.Workspace.ElreVexPanelControl
End Class
