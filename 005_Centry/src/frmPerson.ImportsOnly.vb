Imports ObdaBex.Workspace
Imports ObdaBex.Database
Imports DevExpress.XtraEditors
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraRichEdit
Imports ObdaBex.Licensing
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraReports.UI

Partial Public Class frmPerson
    Inherits ElreVexEditForm

End Class
