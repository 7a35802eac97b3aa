' Shows the current license state and lets the user buy or enter a license. The owner sets License
' and then calls Initialize, which fills in the labels and the evaluation bar. After a license is
' accepted in frmEnterLicense, LicenseEntered is raised and Initialize runs again. The close
' button only raises CloseButton for the host to handle.
Imports LogicNP.CryptoLicensing

<System.ComponentModel.DefaultEvent("LicenseEntered")> _
Public Class RegisterControl
    ''' <summary>
    ''' Must be set before Initialize or a click; otherwise the exception is caught and shown in a
    ''' message box.
    ''' </summary>
    Friend License As ObdaBexLicense = Nothing
    Public Event LicenseEntered(sender As Object, e As System.EventArgs)
    Public Event CloseButton(sender As Object, e As System.EventArgs)

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    Friend Sub Initialize()

        Try
            ' The designer text holds a {0} placeholder that receives the application name.
            LicenseInfo.Text = String.Format(LicenseInfo.Text, License.ApplicationName)
            PurchaseInfo.Text = String.Format(PurchaseInfo.Text, License.ApplicationName)

            PurchaseButton.Enabled = (Not License.PurchaseURL = "")

            If License.IsEvaluation Then
                EvaluationProgress.Properties.Minimum = 0
                ' The bar runs from zero to the full evaluation length, so with 30 maximum and 12
                ' remaining days it is 12/30 full.
                EvaluationProgress.Properties.Maximum = CType(License.MaxUsageDays, Integer)
                EvaluationProgress.EditValue = License.RemainingUsageDays

                If License.IsEvaluationExpired = True Then

                    EvaluationProgress.EditValue = 0
                    EvaluationInfo.Text = Functions.Translate(31, "")
                    EvaluationProgress.Visible = False
                    pb_close.Text = Functions.Translate(30, "")

                Else
                    EvaluationInfo.Text = String.Format(EvaluationInfo.Text, License.RemainingUsageDays, License.MaxUsageDays)
                End If
            Else
                EvaluationProgress.Visible = False
                EvaluationInfo.Visible = False
            End If


        Catch ex As Exception
            MsgBox(ex.Message.ToString)
        End Try

    End Sub
    Private Sub PurchaseButton_Click(sender As System.Object, e As System.EventArgs) Handles PurchaseButton.Click

        Try

            ' A blank purchase URL falls back to a fixed store page, and the store ID is appended
            ' as the id query parameter.
            Dim URL As String = Trim(License.PurchaseURL)
            If URL = "" Then
                URL = "http://www.shop.example/purchase.aspx"
            End If

            System.Diagnostics.Process.Start(URL & "?id=" & License.ApplicationStoreID)

        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub
    Private Sub LicenseButton_Click(sender As System.Object, e As System.EventArgs) Handles LicenseButton.Click

        Try
            Dim frmEnterLicense As New frmEnterLicense
            frmEnterLicense.License = License
            ' Only an OK result counts; listeners are told first, then the display is rebuilt from
            ' the updated license.
            If frmEnterLicense.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                RaiseEvent LicenseEntered(Me, New System.EventArgs)
                Initialize()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub pb_close_Click(sender As Object, e As EventArgs) Handles pb_close.Click
        RaiseEvent CloseButton(sender, New System.EventArgs)
    End Sub
End Class
