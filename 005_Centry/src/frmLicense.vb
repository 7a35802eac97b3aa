' On load, hands the license built by CreateLicense to the LicCtrl control and then initializes
' that control.
Imports ObdaBex.Licensing
Imports DevExpress.XtraEditors
Public Class frmLicense


    Private Sub frmLicense_Load(sender As Object, e As EventArgs) Handles Me.Load
        '****************LICENSING
        LicCtrl.License = CreateLicense()
        ' Runs after the assignment, so the control already holds the license when it initializes.
        LicCtrl.Initialize()
        '***************END LICENSING
    End Sub

    Private Sub LicCtrl_LicenseRegistered(sender As Object, e As EventArgs) Handles LicCtrl.LicenseRegistered

    End Sub
End Class
