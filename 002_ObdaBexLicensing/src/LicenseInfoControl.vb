''' <summary>
''' Shows the state of the assigned ObdaBexLicense as a type label and license number, and lets the
''' user register or copy the number. The license's LicenseRegistered event is re-raised by the
''' control, which is why that event is the designer default.
''' </summary>
<System.ComponentModel.DefaultEvent("LicenseRegistered")>
Public Class LicenseInfoControl

    Public Sub New()
        InitializeComponent()
    End Sub

    Public WithEvents License As ObdaBexLicense = Nothing
    Public Event LicenseRegistered(ByVal sender As Object, ByVal e As EventArgs)

    ''' <summary>
    ''' Call this after assigning License, because nothing is rendered until then. With no license,
    ''' the register button stays hidden.
    ''' </summary>
    Public Sub Initialize()
        pb_copy.Visible = False

        If License Is Nothing Then
            LicenseButton.Visible = False
            Exit Sub
        End If

        ' An invalid license and an evaluation license get the same label and a "-" number. The
        ' copy icon appears only for a valid, non-evaluation license.
        If License.IsValid(False) = False OrElse License.IsEvaluation() = True Then
            LicenseType.Text = Translate(32, "").ToUpper 'translate
            LicenseNumber.Text = "-"
            If License.IsEvaluationExpired() Then LicenseType.Text &= " (" & Translate(31, "") & ")" 'translate
        Else
            LicenseType.Text = Translate(33, "").ToUpper 'translate
            LicenseNumber.Text = License.ID.ToString
            pb_copy.Visible = True
        End If

    End Sub

    Private Sub LicenseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LicenseButton.Click
        ' The display is refreshed only when Register returns True.
        If License.Register() Then Initialize()
    End Sub

    Private Sub pb_copy_Click(sender As Object, e As EventArgs) Handles pb_copy.Click
        Clipboard.SetText(LicenseNumber.Text)
    End Sub

    Private Sub License_LicenseRegistered(ByVal sender As Object, ByVal e As System.EventArgs) Handles License.LicenseRegistered
        ' The control passes itself as the sender, so subscribers see the control rather than the
        ' license.
        RaiseEvent LicenseRegistered(Me, New EventArgs)
    End Sub

End Class
