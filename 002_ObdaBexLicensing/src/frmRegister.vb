' Hosts the AppCtrl and RegCtrl controls, which share the License object assigned to this form. On
' load it hands License to both controls before either is initialized, so the caller must set
' License first. Both the close button and license entry end the dialog with OK.
Imports System.Reflection.Assembly
Imports System.Windows.Forms.Application

Public Class frmRegister

    Friend License As ObdaBexLicense = Nothing

#Region " Events "

    Public Event LicenseEntered(ByVal sender As Object, ByVal e As System.EventArgs)

#End Region

#Region " Form Events "

    Private Sub frmRegister_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.AppCtrl.License = Me.License
            Me.RegCtrl.License = Me.License

            Me.AppCtrl.Initialize()
            Me.RegCtrl.Initialize()
        Catch ex As Exception
            ' A load failure is only reported; the form still opens.
            MsgBox(ex.Message)
        End Try
    End Sub

#End Region

#Region " Control Events "

    Private Sub RegCtrl_CloseButton(ByVal sender As Object, ByVal e As System.EventArgs) Handles RegCtrl.CloseButton
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub RegCtrl_LicenseEntered(ByVal sender As Object, ByVal e As System.EventArgs) Handles RegCtrl.LicenseEntered
        ' DialogResult is OK for both closing and entering a license, so callers distinguish the
        ' two through this event.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        RaiseEvent LicenseEntered(Me, New System.EventArgs)
    End Sub

#End Region

End Class
