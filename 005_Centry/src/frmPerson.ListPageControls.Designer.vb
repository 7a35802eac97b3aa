Partial Class frmPerson

    Inherits ObdaBex.Workspace.ElreVexEditForm

    Friend WithEvents GridColumn70 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn44 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridView11 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents XtraTabPage9 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents PopUpMovableProperty As DevExpress.XtraEditors.PopupContainerControl
    Friend WithEvents ElreVexGroupControl10 As ObdaBex.Workspace.ElreVexGroupControl
    Friend WithEvents MovablePropertyGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents MovablePropertyView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn45 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn46 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn47 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn48 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn49 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn71 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn50 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridView12 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents XtraTabPage10 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents PopUpLeadership As DevExpress.XtraEditors.PopupContainerControl
    Friend WithEvents ElreVexGroupControl11 As ObdaBex.Workspace.ElreVexGroupControl
    Friend WithEvents LeadershipGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents LeadershipView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn51 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LeadershipPersonTypeEdit As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents GridColumn55 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn56 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn57 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn58 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn59 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn60 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridView14 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents XtraTabPage11 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents PopUpAssets As DevExpress.XtraEditors.PopupContainerControl
    Friend WithEvents ElreVexGroupControl12 As ObdaBex.Workspace.ElreVexGroupControl
    Friend WithEvents AssetsGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents AssetsView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn63 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn64 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn65 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn66 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn75 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridView15 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents XtraTabPage12 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents PopUpAccount As DevExpress.XtraEditors.PopupContainerControl
    Friend WithEvents ElreVexGroupControl13 As ObdaBex.Workspace.ElreVexGroupControl
    Friend WithEvents AccountGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents AccountView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn72 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn73 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn74 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridView17 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents XtraTabPage13 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents PopUpData As DevExpress.XtraEditors.PopupContainerControl
    Friend WithEvents ElreVexGroupControl14 As ObdaBex.Workspace.ElreVexGroupControl
    Friend WithEvents DataGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents DataView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn61 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DataDataTypeEdit As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents GridColumn62 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridView16 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents PagePersonOther As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents ElreVexDateEdit1 As ObdaBex.Workspace.ElreVexDateEdit
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager

End Class
