Imports ObdaBex.Licensing

''' <summary>
''' Centry's licence: the ObdaBexLicense set up for this application, the check the start and the
''' help menu run, and the subscription state the loader reports.
''' </summary>
Module mdlLicensing

    ''' <summary>
    ''' The licence service address; empty keeps the licence's own default. SetArguments sets it
    ''' from LICENSESERVICE=.
    ''' </summary>
    Friend LicenseServiceURL As String = ""

    ''' <summary>
    ''' True while the program runs on an evaluation licence (the status bar shows DEMO LICENCA).
    ''' </summary>
    Friend EvaluationLicense As Boolean = False

    Friend ApplicationSubscripted As Boolean = False
    Friend ApplicationSubscriptionDate As Date = Nothing
    Friend ApplicationSubscriptionDays As Integer = 0

    ''' <summary>
    ''' A licence object for Centry: name, description, image, store id and service URL. It holds no
    ''' validation key and no evaluation code, so only a registered code can make it valid.
    ''' </summary>
    Public Function CreateLicense() As ObdaBexLicense
        Dim License As New ObdaBexLicense
        With License
            .ApplicationName = AppConfig.ApplicationName
            .ApplicationDescription = "Call Management & Survey Processing System"
            .ApplicationImage = My.Resources.centry_ikona_48
            .ApplicationStoreID = AppID
            If LicenseServiceURL <> "" Then .LicenseServiceURL = LicenseServiceURL
        End With
        Return License
    End Function

    ''' <summary>
    ''' True when the stored licence is valid. Otherwise the registration screen opens; a code
    ''' registered there is checked once more. ShowMessage shows the licence's refusal text.
    ''' </summary>
    Public Function CheckLicense(ByVal ShowMessage As Boolean) As Boolean
        Dim License As ObdaBexLicense = CreateLicense()

        If Not License.IsValid(ShowMessage) Then
            If Not License.Register() OrElse Not License.IsValid(ShowMessage) Then
                EvaluationLicense = False
                Return False
            End If
        End If

        EvaluationLicense = License.IsEvaluation()
        Return True
    End Function

    ''' <summary>
    ''' Keeps the subscription state the loader's updater reports and shows it in the main window's
    ''' status bar (Pretplata), which opens the licence's subscription page.
    ''' </summary>
    Public Sub SetApplicationSubscriptionInfo(ByVal IsSubscripted As Boolean, ByVal SubscriptionDate As Date, ByVal SubscriptionDays As Integer)
        ApplicationSubscripted = IsSubscripted
        ApplicationSubscriptionDate = SubscriptionDate
        ApplicationSubscriptionDays = SubscriptionDays

        If AppMainForm Is Nothing OrElse AppMainForm.IsDisposed Then Exit Sub

        ' The loader reports from a timer thread.
        AppMainForm.InvokeGUIThread(Sub()
                                        With AppMainForm.pb_subscription
                                            If IsSubscripted Then
                                                .Caption = "Pretplata do " & SubscriptionDate.ToShortDateString & " (" & SubscriptionDays & " dana)"
                                            Else
                                                .Caption = "Pretplata istekla"
                                            End If
                                            .Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                                        End With
                                    End Sub)
    End Sub

End Module
