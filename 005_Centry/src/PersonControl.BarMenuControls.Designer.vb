Partial Class PersonControl
    Inherits DevExpress.XtraEditors.XtraUserControl


    Friend WithEvents menu_employer_delete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents StandaloneBarDockControl5 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents menu_status_new As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents menu_status_edit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents menu_status_delete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents menu_substatus_new As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents menu_substatus_edit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents menu_substatus_delete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Bar10 As DevExpress.XtraBars.Bar
    Friend WithEvents menu_AdEarnings_new As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents menu_AdEarnings_edit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents menu_AdEarnings_delete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Bar11 As DevExpress.XtraBars.Bar
    Friend WithEvents menu_RealEstate_new As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents menu_RealEstate_edit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents menu_RealEstate_delete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Bar12 As DevExpress.XtraBars.Bar
    Friend WithEvents menu_MovableProperty_new As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents menu_MovableProperty_edit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents menu_MovableProperty_delete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents menu_action_new As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents menu_action_edit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents menu_action_delete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents menu_action_refresh As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents menu_action_print As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Bar14 As DevExpress.XtraBars.Bar
    Friend WithEvents menu_Leadership_new As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents menu_Leadership_edit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents menu_Leadership_delete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Bar15 As DevExpress.XtraBars.Bar
    Friend WithEvents menu_Assets_new As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents menu_Assets_edit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents menu_Assets_delete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents StandaloneBarDockControl13 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents Bar16 As DevExpress.XtraBars.Bar
    Friend WithEvents menu_Account_new As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents menu_Account_edit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents menu_Account_delete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents StandaloneBarDockControl14 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents Bar17 As DevExpress.XtraBars.Bar
    Friend WithEvents menu_Data_new As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents menu_Data_edit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents menu_Data_delete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents StandaloneBarDockControl15 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barBtnDocPos1 As DevExpress.XtraBars.BarButtonItem
End Class
