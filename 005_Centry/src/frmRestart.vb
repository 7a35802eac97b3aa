' A form whose only handler passes a picture-box click to the main form's update-and-restart
' routine.
Imports System.Security.Permissions
Imports Microsoft.VisualBasic.ApplicationServices
Imports System.Windows.Forms

Imports ObdaBex.Workspace

Imports DevExpress.Utils.Menu
Imports DevExpress.XtraEditors
Imports ObdaBex.VoIP
Imports DevExpress.XtraBars
Imports System.Data.SqlClient


Partial Public Class frmRestart
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub pb_restart_Click(sender As Object, e As EventArgs) Handles pb_restart.Click
        ' This form does no restart work itself; all of it is done by
        ' AppMainForm.ExecuteUpdateRestart.
        AppMainForm.ExecuteUpdateRestart()
    End Sub
End Class
