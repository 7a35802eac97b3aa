Imports DevExpress.XtraEditors.Controls

Public Class frmAbout


    Private Sub frmAbout_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Reads the version of the assembly that holds this form, not of the entry assembly.
        ' ToString gives its dotted parts, such as 1.2.0.0.
        Dim AppVersion As Version = System.Reflection.Assembly.GetExecutingAssembly.GetName.Version
        InfoVersion.Text = "Version: " & AppVersion.ToString
    End Sub
    ''' <summary>
    ''' Opens the address with the shell's default handler.
    ''' </summary>
    Private Sub InfoManufacturer_OpenLink(sender As Object, e As OpenLinkEventArgs) Handles InfoManufacturer.OpenLink
        ' The link from the event arguments is not used, so the same fixed address opens whatever
        ' the label shows.
        System.Diagnostics.Process.Start("http://www.examplesoftware.example")
    End Sub
End Class
