Partial Class frmMain
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents pb_menu_statistics_communication As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_menu_data_measurement_unit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_menu_data_implementation_activity As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_menu_data_real_estate_type As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_voip_restart_line As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents CallList As CallListControl
    Friend WithEvents pb_menu_calendar As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_menu_statistics_analysis_report As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SSReminder As DevExpress.XtraScheduler.SchedulerStorage
    Friend WithEvents ReminderTimer As System.Windows.Forms.Timer
    Friend WithEvents DM As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents VoIPPanel As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents ControlContainer1 As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents VoIPMediaPanel As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents ControlContainer2 As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents pb_menu_statistics_analysis_config As DevExpress.XtraBars.BarSubItem
    Friend WithEvents pb_menu_statistics_analysis_template As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_menu_data_survey As DevExpress.XtraBars.BarSubItem
    Friend WithEvents pb_menu_data_survey_contact As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem1 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents panelContainer1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_menu_data_import_list As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_user_status As DevExpress.XtraBars.BarSubItem
    Friend WithEvents pb_users_status As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarLargeButtonItem1 As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents BarLinkContainerItem1 As DevExpress.XtraBars.BarLinkContainerItem
    Friend WithEvents pb_menu_administration_report As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_menu_survey As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_menu_organizations As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem8 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_menu_projects As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_menu_data_interest As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_menu_statistics_inbox As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_notifications As DevExpress.XtraBars.BarSubItem
    Friend WithEvents pb_menu_business As DevExpress.XtraBars.BarSubItem
    Friend WithEvents pb_business As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_work_track As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_menu_documentation_type As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_menu_invoice_type As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
End Class
