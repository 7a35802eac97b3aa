''' <summary>
''' The loader's splash: shown by SplashScreenManager.ShowForm (or MySplash) while updates are
''' copied and the main assembly loads, closed once the main application raises Initialized.
''' </summary>
Public Class frmLoading

    Public Sub New()
        InitializeComponent()
        picLogo.Image = My.Resources.centry_ikona_48
    End Sub

End Class
