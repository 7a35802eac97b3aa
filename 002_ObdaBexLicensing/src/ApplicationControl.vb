''' <summary>
''' frmRegister's header: the application's image, name, description and manufacturer as the licence gives them.
''' </summary>
Public Class ApplicationControl

    Friend License As ObdaBexLicense = Nothing

    ''' <summary>
    ''' Set License first; a null License throws and lands in frmRegister's message box. Without an
    ''' application image the designer's key stays.
    ''' </summary>
    Friend Sub Initialize()
        If License.ApplicationImage IsNot Nothing Then ApplicationImage.EditValue = License.ApplicationImage
        ApplicationName.Text = License.ApplicationName
        ApplicationDescription.Text = License.ApplicationDescription
        ApplicationManufacturer.Text = License.ApplicationManufacturer
    End Sub

End Class
