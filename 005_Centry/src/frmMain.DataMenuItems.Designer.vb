Partial Class frmMain
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents pb_menu_data_work As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_menu_data_city As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_menu_data_debtor_status As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_menu_data_children_status As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_menu_data_importance_status As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_menu_data_county As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_menu_data_territory As DevExpress.XtraBars.BarSubItem
    Friend WithEvents pb_menu_data_finantial As DevExpress.XtraBars.BarSubItem
    Friend WithEvents pb_menu_data_currency As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_menu_data_exchange As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_menu_phone_book As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_menu_call As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_menu_inactivity_reason As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_menu_data_processing_email As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_menu_data_processing_sms As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_menu_data_processing_voice As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_menu_data_processing_call As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_menu_person As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_menu_data_tax As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_menu_data_person As DevExpress.XtraBars.BarSubItem
    Friend WithEvents pb_menu_data_debtor_position As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_voip_status As DevExpress.XtraBars.BarSubItem
    Friend WithEvents pb_voip_connect As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_voip_restart As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_menu_data_action_submenu As DevExpress.XtraBars.BarSubItem
    Friend WithEvents pb_menu_data_calendar_action As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_menu_project_legal_professional As DevExpress.XtraBars.BarSubItem
    Friend WithEvents pb_menu_project_legal_professional_import As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_menu_data_settlement_bid As DevExpress.XtraBars.BarSubItem
    Friend WithEvents pb_menu_data_settlement_type As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_menu_data_bid_rejection_reason As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_menu_data_bid_rejection_strategy As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents AudioCtrl As NaudioUserControl
    Friend WithEvents pb_menu_data_bid_contact_result As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_menu_data_contact_strategy As DevExpress.XtraBars.BarButtonItem
End Class
