' Wraps a CryptoLicensing CryptoLicense object behind a simpler API with translated status
' messages. The constructor creates the inner license, gives it the service URL, copies the
' thread's culture into CurrentCultureCode and loads the string table, so every Translate call in
' the class has data. IsValid loads the stored license, falls back to EvaluationLicense when
' loading fails or the status is unmapped, records a translated message in LastError and can show
' it. Register opens frmRegister with this instance, and ValidateNewLicense assigns a code but
' saves it only when it is valid. The setters of ValidationKey, LicenseServiceURL and
' LicenseServiceSettingsFilePath pass their values to the inner license at once.
Imports System.Drawing

Public Class ObdaBexLicense

    Public Enum LicenseStorageMode As Short
        None
        ToFile
        ToRegistry
        FromAssembly
    End Enum

    ''' <summary>
    ''' Raised only by Register, after the dialog closes with OK and Status is Valid.
    ''' </summary>
    Public Event LicenseRegistered(ByVal sender As Object, ByVal e As EventArgs)


    Private _ValidationKey As String
    ''' <summary>
    ''' The setter pushes the key to the inner license immediately, while the getter returns the
    ''' cached copy.
    ''' </summary>
    Public Property ValidationKey() As String
        Get
            Return _ValidationKey
        End Get
        Set(value As String)
            _ValidationKey = value
            License.ValidationKey = _ValidationKey
        End Set
    End Property

    ''' <summary>
    ''' License code that IsValid assigns when no stored license loads or when the status falls to
    ''' Case Else. An empty string leaves the current code alone.
    ''' </summary>
    Private _EvaluationLicense As String = ""


    Public Property EvaluationLicense() As String
        Get
            Return _EvaluationLicense
        End Get
        Set(value As String)
            _EvaluationLicense = value
        End Set
    End Property
    Private _StorageMode As LicenseStorageMode
    Public Property StorageMode() As LicenseStorageMode
        Get
            Return _StorageMode
        End Get
        Set(value As LicenseStorageMode)
            _StorageMode = value
        End Set
    End Property
    ''' <summary>
    ''' Read live from the inner license, so it changes as soon as LicenseCode is assigned.
    ''' </summary>
    Public ReadOnly Property Status() As LogicNP.CryptoLicensing.LicenseStatus
        Get
            Return License.Status
        End Get
    End Property
    Public ReadOnly Property ID() As Long
        Get
            Return License.ID
        End Get
    End Property

    Private _PurchaseURL As String = "http://www.vendor.example"
    Public Property PurchaseURL() As String
        Get
            Return _PurchaseURL
        End Get
        Set(value As String)
            _PurchaseURL = value
        End Set
    End Property
    Private _ApplicationImage As Image
    Public Property ApplicationImage() As Image
        Get
            Return _ApplicationImage
        End Get
        Set(value As Image)
            _ApplicationImage = value
        End Set
    End Property
    Private _ApplicationName As String
    Public Property ApplicationName() As String
        Get
            Return _ApplicationName
        End Get
        Set(value As String)
            _ApplicationName = value
        End Set
    End Property
    Private _ApplicationDescription As String
    Public Property ApplicationDescription() As String
        Get
            Return _ApplicationDescription
        End Get
        Set(value As String)
            _ApplicationDescription = value
        End Set
    End Property
    Private _ApplicationManufacturer As String
    Public Property ApplicationManufacturer() As String
        Get
            Return _ApplicationManufacturer
        End Get
        Set(value As String)
            _ApplicationManufacturer = value
        End Set
    End Property
    Private _ApplicationStoreID As String
    Public Property ApplicationStoreID() As String
        Get
            Return _ApplicationStoreID
        End Get
        Set(value As String)
            _ApplicationStoreID = value
        End Set
    End Property

    Private _LicenseServiceURL As String
    Public Property LicenseServiceURL() As String
        Get
            ' When the stored URL is empty, the getter returns a built-in default. New passes this
            ' getter's value to the inner license, so the default applies until the setter is
            ' used.
            If _LicenseServiceURL <> "" Then
                Return _LicenseServiceURL
            Else
                Return "http://licenseservice.vendor.example/service.asmx"
            End If
        End Get
        Set(value As String)
            _LicenseServiceURL = value
            License.LicenseServiceURL = _LicenseServiceURL
        End Set
    End Property
    ''' <summary>
    ''' Written only by the status mapping in IsValid and not reset when IsValid starts, so it keeps
    ''' the last mapped message across calls.
    ''' </summary>
    Private _LastError As String = ""
    Public ReadOnly Property LastError() As String
        Get
            Return _LastError
        End Get
    End Property

    Private _LicenseServiceSettingsFilePath As String = ""
    Public Property LicenseServiceSettingsFilePath() As String
        Get
            Return _LicenseServiceSettingsFilePath
        End Get
        Set(value As String)
            _LicenseServiceSettingsFilePath = value
            ' Example: the value "MyApp" gives "%AppDomainAppPath%App_Data\MyApp_settings.xml" on
            ' the inner license, while the getter returns just "MyApp".
            License.LicenseServiceSettingsFilePath = "%AppDomainAppPath%App_Data\" & value & "_settings.xml"
        End Set
    End Property


    Public Sub New()
        License = Nothing
        License = New LogicNP.CryptoLicensing.CryptoLicense
        License.LicenseServiceURL = LicenseServiceURL

        ' CurrentCultureCode is module-wide, so each new instance sets the culture used by every
        ' Translate call in the process.
        CurrentCultureCode = System.Threading.Thread.CurrentThread.CurrentCulture.ToString()
        ' Reloaded on each construction; Translate, and so IsValid and GetStatusText, depend on
        ' it.
        LoadLanguageStringTable()
    End Sub

    Public Sub Close()
        Finalize()
    End Sub

    ''' <summary>
    ''' Declared WithEvents so that the FloatingHeartBeat and LeaseExpired handlers below are
    ''' attached.
    ''' </summary>
    Private WithEvents License As LogicNP.CryptoLicensing.CryptoLicense

    ''' <summary>
    ''' Returns the library's result of loading the stored license. When it is False, IsValid falls
    ''' back to the evaluation code.
    ''' </summary>
    Public Function Load() As Boolean
        Return License.Load()
    End Function
    ''' <summary>
    ''' Persists the current code of the inner license. IsValid calls it after assigning an
    ''' evaluation code, and ValidateNewLicense calls it only for a valid code.
    ''' </summary>
    Friend Function Save() As Boolean
        Return License.Save()
    End Function
    ''' <summary>
    ''' Example: there is no stored license and EvaluationLicense is set. Load returns False, the
    ''' evaluation code is assigned and saved, LastError is left as it was, and the result is
    ''' whether that code's Status is Valid. When ShowMessage is False, the message text is
    ''' available only through LastError.
    ''' </summary>
    Public Function IsValid(Optional ByVal ShowMessage As Boolean = True) As Boolean
        If Not Load() Then
            If _EvaluationLicense <> "" Then
                License.LicenseCode = _EvaluationLicense
            End If
            Save()
        ElseIf License.Status <> LogicNP.CryptoLicensing.LicenseStatus.Valid Then
            ' Select Case compares the whole status value. A status with several bits set
            ' therefore matches only a case that holds that exact combined value; otherwise it
            ' reaches Case Else.
            Select Case License.Status
                Case CType(64, LogicNP.CryptoLicensing.LicenseStatus)
                    _LastError = Translate(8)
                Case CType(8388608, LogicNP.CryptoLicensing.LicenseStatus)
                    _LastError = Translate(25)
                Case CType(16384, LogicNP.CryptoLicensing.LicenseStatus)
                    _LastError = Translate(16)
                Case CType(2097152, LogicNP.CryptoLicensing.LicenseStatus)
                    _LastError = Translate(23)
                Case CType(262144, LogicNP.CryptoLicensing.LicenseStatus)
                    _LastError = Translate(20)
                Case CType(524288, LogicNP.CryptoLicensing.LicenseStatus)
                    _LastError = Translate(21)
                Case CType(1048576, LogicNP.CryptoLicensing.LicenseStatus)
                    _LastError = Translate(22)
                Case CType(26496, LogicNP.CryptoLicensing.LicenseStatus)
                    _LastError = Translate(28)
                Case CType(1024, LogicNP.CryptoLicensing.LicenseStatus)
                    _LastError = Translate(12)
                Case CType(512, LogicNP.CryptoLicensing.LicenseStatus)
                    _LastError = Translate(11)
                Case CType(16, LogicNP.CryptoLicensing.LicenseStatus)
                    _LastError = Translate(6)
                Case CType(2048, LogicNP.CryptoLicensing.LicenseStatus)
                    _LastError = Translate(13)
                    ' Returns True without the message box even though Status is not Valid, and
                    ' LastError still holds the text. The 32768 case below does the same.
                    Return True
                Case CType(65536, LogicNP.CryptoLicensing.LicenseStatus)
                    _LastError = Translate(18)
                Case CType(4096, LogicNP.CryptoLicensing.LicenseStatus)
                    _LastError = Translate(14)
                Case CType(33554429, LogicNP.CryptoLicensing.LicenseStatus)
                    _LastError = Translate(27)
                Case CType(4194304, LogicNP.CryptoLicensing.LicenseStatus)
                    _LastError = Translate(24)
                Case CType(8, LogicNP.CryptoLicensing.LicenseStatus)
                    _LastError = Translate(5)
                Case CType(1, LogicNP.CryptoLicensing.LicenseStatus)
                    _LastError = Translate(2)
                Case CType(16777216, LogicNP.CryptoLicensing.LicenseStatus)
                    _LastError = Translate(26)
                Case CType(8192, LogicNP.CryptoLicensing.LicenseStatus)
                    _LastError = Translate(15)
                Case CType(2, LogicNP.CryptoLicensing.LicenseStatus)
                    _LastError = Translate(3)
                Case CType(32768, LogicNP.CryptoLicensing.LicenseStatus)
                    _LastError = Translate(17)
                    Return True
                Case CType(4, LogicNP.CryptoLicensing.LicenseStatus)
                    _LastError = Translate(4)
                Case CType(131072, LogicNP.CryptoLicensing.LicenseStatus)
                    _LastError = Translate(19)
                Case CType(256, LogicNP.CryptoLicensing.LicenseStatus)
                    _LastError = Translate(10)
                Case CType(128, LogicNP.CryptoLicensing.LicenseStatus)
                    _LastError = Translate(9)
                Case CType(32, LogicNP.CryptoLicensing.LicenseStatus)
                    _LastError = Translate(7)
                ' An unmapped status is replaced by the evaluation code, if one is set, and saved.
                ' The final check then judges that code.
                Case Else
                    If _EvaluationLicense <> "" Then
                        License.LicenseCode = _EvaluationLicense
                    End If
                    Save()
            End Select
        End If


        If _LastError <> "" Then
            If ShowMessage Then
                MsgBox(_LastError, vbInformation)
            End If
        End If

        ' Status is read again here, so it reflects any evaluation code assigned above.
        Return Status = LogicNP.CryptoLicensing.LicenseStatus.Valid
    End Function
    ''' <summary>
    ''' This and IsEvaluationExpired query the inner license as it stands and do not load it.
    ''' IsEvaluationInProgress runs IsValid first.
    ''' </summary>
    Public Function IsEvaluation() As Boolean
        Return License.IsEvaluationLicense()
    End Function
    Public Function IsEvaluationExpired() As Boolean
        Return License.IsEvaluationExpired()
    End Function
    Public Function IsEvaluationInProgress() As Boolean
        ' IsValid(False) loads the stored license or applies the evaluation code first, without a
        ' message box, so the evaluation checks see current data.
        Me.IsValid(False)
        If License.IsEvaluationLicense() AndAlso Not License.IsEvaluationExpired() Then
            Return True
        End If

        Return False
    End Function
    Public Function RemainingUsageDays() As Short
        Return Me.License.RemainingUsageDays
    End Function
    Public Function MaxUsageDays() As Short
        Return Me.License.MaxUsageDays
    End Function
    Public Function DateExpires() As Date
        Return Me.License.DateExpires
    End Function
    ''' <summary>
    ''' Counts calendar days from today's date to the expiry date. Example: an expiry 10 days ahead
    ''' gives 10 and an expiry today gives 0. A past date is clamped to 0, and more than 32767 days
    ''' is clamped to Short.MaxValue. A license without an expiry date also gives Short.MaxValue.
    ''' </summary>
    Public Function DaysToExpiration() As Short
        If Me.License.HasDateExpires Then
            Dim tmp As Integer = CInt(DateDiff(DateInterval.Day, Now.Date, Me.License.DateExpires))
            If tmp < 0 Then
                Return 0
            ElseIf tmp > Short.MaxValue Then
                Return Short.MaxValue
            Else
                Return CShort(tmp)
            End If
        Else
            Return Short.MaxValue
        End If
    End Function

    ''' <summary>
    ''' Numbers 1 to 31 map to Feature1 to Feature31. Any other number returns False without asking
    ''' the library. ConsiderHigherFeatures is passed through unchanged.
    ''' </summary>
    Public Function IsFeaturePresent(ByVal FeatureNum As Integer, Optional ByVal ConsiderHigherFeatures As Boolean = False) As Boolean
        Dim Feature As LogicNP.CryptoLicensing.LicenseFeatures
        Select Case FeatureNum
            Case 1
                Feature = LogicNP.CryptoLicensing.LicenseFeatures.Feature1
            Case 2
                Feature = LogicNP.CryptoLicensing.LicenseFeatures.Feature2
            Case 3
                Feature = LogicNP.CryptoLicensing.LicenseFeatures.Feature3
            Case 4
                Feature = LogicNP.CryptoLicensing.LicenseFeatures.Feature4
            Case 5
                Feature = LogicNP.CryptoLicensing.LicenseFeatures.Feature5
            Case 6
                Feature = LogicNP.CryptoLicensing.LicenseFeatures.Feature6
            Case 7
                Feature = LogicNP.CryptoLicensing.LicenseFeatures.Feature7
            Case 8
                Feature = LogicNP.CryptoLicensing.LicenseFeatures.Feature8
            Case 9
                Feature = LogicNP.CryptoLicensing.LicenseFeatures.Feature9
            Case 10
                Feature = LogicNP.CryptoLicensing.LicenseFeatures.Feature10
            Case 11
                Feature = LogicNP.CryptoLicensing.LicenseFeatures.Feature11
            Case 12
                Feature = LogicNP.CryptoLicensing.LicenseFeatures.Feature12
            Case 13
                Feature = LogicNP.CryptoLicensing.LicenseFeatures.Feature13
            Case 14
                Feature = LogicNP.CryptoLicensing.LicenseFeatures.Feature14
            Case 15
                Feature = LogicNP.CryptoLicensing.LicenseFeatures.Feature15
            Case 16
                Feature = LogicNP.CryptoLicensing.LicenseFeatures.Feature16
            Case 17
                Feature = LogicNP.CryptoLicensing.LicenseFeatures.Feature17
            Case 18
                Feature = LogicNP.CryptoLicensing.LicenseFeatures.Feature18
            Case 19
                Feature = LogicNP.CryptoLicensing.LicenseFeatures.Feature19
            Case 20
                Feature = LogicNP.CryptoLicensing.LicenseFeatures.Feature20
            Case 21
                Feature = LogicNP.CryptoLicensing.LicenseFeatures.Feature21
            Case 22
                Feature = LogicNP.CryptoLicensing.LicenseFeatures.Feature22
            Case 23
                Feature = LogicNP.CryptoLicensing.LicenseFeatures.Feature23
            Case 24
                Feature = LogicNP.CryptoLicensing.LicenseFeatures.Feature24
            Case 25
                Feature = LogicNP.CryptoLicensing.LicenseFeatures.Feature25
            Case 26
                Feature = LogicNP.CryptoLicensing.LicenseFeatures.Feature26
            Case 27
                Feature = LogicNP.CryptoLicensing.LicenseFeatures.Feature27
            Case 28
                Feature = LogicNP.CryptoLicensing.LicenseFeatures.Feature28
            Case 29
                Feature = LogicNP.CryptoLicensing.LicenseFeatures.Feature29
            Case 30
                Feature = LogicNP.CryptoLicensing.LicenseFeatures.Feature30
            Case 31
                Feature = LogicNP.CryptoLicensing.LicenseFeatures.Feature31
            Case Else
                Return False
        End Select
        Return License.IsFeaturePresent(Feature, ConsiderHigherFeatures)
    End Function

    Public Sub ClearLicence()
        ' Removes the stored license through the library.
        License.Remove()
    End Sub

    ''' <summary>
    ''' Returns False only when the dialog closes with something other than OK. After OK it returns
    ''' True even if Status is not Valid, and LicenseRegistered is raised only when Status is Valid.
    ''' </summary>
    Public Function Register() As Boolean
        Dim fRegister As New frmRegister
        ' The form gets this instance through its License member.
        fRegister.License = Me
        If fRegister.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then
            Return False
        End If

        If Me.Status = LogicNP.CryptoLicensing.LicenseStatus.Valid Then
            RaiseEvent LicenseRegistered(Me, New EventArgs())
        End If
        Return True
    End Function

    Public Function ValidateNewLicense(ByVal NewLicense As String, Optional ByRef ValidationError As String = "") As Boolean
        ' The inner license keeps this code even when it is invalid, so Status and the other
        ' members report it afterwards. Only a valid code is saved; otherwise the stored copy
        ' stays unchanged.
        License.LicenseCode = NewLicense

        Dim licenseStatus As LogicNP.CryptoLicensing.LicenseStatus = License.Status
        If licenseStatus <> LogicNP.CryptoLicensing.LicenseStatus.Valid Then
            ' The upper-cased text starts with a line feed and has one line per matched status
            ' value.
            ValidationError = GetStatusText(licenseStatus).ToUpper()
        Else
            ValidationError = ""
        End If

        If licenseStatus = LogicNP.CryptoLicensing.LicenseStatus.Valid Then
            Save()
        End If

        Return licenseStatus = LogicNP.CryptoLicensing.LicenseStatus.Valid
    End Function
    Public Function IsLicenseDisabledInService() As Boolean
        ' The service is asked about the disabled state only when the ping returns Nothing. Any
        ' other ping result gives False.
        If License.PingLicenseService() Is Nothing Then
            Return License.IsLicenseDisabledInService()
        End If

        Return False
    End Function

    ''' <summary>
    ''' Empty handler: this event and LeaseExpired below arrive but cause no action.
    ''' </summary>
    Private Sub License_FloatingHeartBeat(ByVal sender As Object, ByVal e As LogicNP.CryptoLicensing.FloatingHeartBeatEventArgs) Handles License.FloatingHeartBeat
    End Sub

    Private Sub License_LeaseExpired(ByVal sender As Object, ByVal e As EventArgs) Handles License.LeaseExpired
    End Sub

    ''' <summary>
    ''' Tests each value with HasFlag, which is true when all of that value's bits are set in
    ''' Status, and appends its translation after a line feed. The order follows the list, not
    ''' numeric order. Example: a status with bits 8 and 16 set gives a line feed, Translate(6), a
    ''' line feed, then Translate(5). When nothing matches, the enum's own text is returned.
    ''' </summary>
    Private Function GetStatusText(ByVal Status As LogicNP.CryptoLicensing.LicenseStatus) As String
        Dim Result As String = ""
        If Status.HasFlag(CType(64, LogicNP.CryptoLicensing.LicenseStatus)) Then Result &= vbLf & Translate(8)
        If Status.HasFlag(CType(8388608, LogicNP.CryptoLicensing.LicenseStatus)) Then Result &= vbLf & Translate(25)
        If Status.HasFlag(CType(16384, LogicNP.CryptoLicensing.LicenseStatus)) Then Result &= vbLf & Translate(16)
        If Status.HasFlag(CType(2097152, LogicNP.CryptoLicensing.LicenseStatus)) Then Result &= vbLf & Translate(23)
        If Status.HasFlag(CType(262144, LogicNP.CryptoLicensing.LicenseStatus)) Then Result &= vbLf & Translate(20)
        If Status.HasFlag(CType(524288, LogicNP.CryptoLicensing.LicenseStatus)) Then Result &= vbLf & Translate(21)
        If Status.HasFlag(CType(1048576, LogicNP.CryptoLicensing.LicenseStatus)) Then Result &= vbLf & Translate(22)
        If Status.HasFlag(CType(26496, LogicNP.CryptoLicensing.LicenseStatus)) Then Result &= vbLf & Translate(28)
        If Status.HasFlag(CType(1024, LogicNP.CryptoLicensing.LicenseStatus)) Then Result &= vbLf & Translate(12)
        If Status.HasFlag(CType(512, LogicNP.CryptoLicensing.LicenseStatus)) Then Result &= vbLf & Translate(11)
        If Status.HasFlag(CType(16, LogicNP.CryptoLicensing.LicenseStatus)) Then Result &= vbLf & Translate(6)
        If Status.HasFlag(CType(2048, LogicNP.CryptoLicensing.LicenseStatus)) Then Result &= vbLf & Translate(13)
        If Status.HasFlag(CType(65536, LogicNP.CryptoLicensing.LicenseStatus)) Then Result &= vbLf & Translate(18)
        If Status.HasFlag(CType(4096, LogicNP.CryptoLicensing.LicenseStatus)) Then Result &= vbLf & Translate(14)
        If Status.HasFlag(CType(33554429, LogicNP.CryptoLicensing.LicenseStatus)) Then Result &= vbLf & Translate(27)
        If Status.HasFlag(CType(4194304, LogicNP.CryptoLicensing.LicenseStatus)) Then Result &= vbLf & Translate(24)
        If Status.HasFlag(CType(8, LogicNP.CryptoLicensing.LicenseStatus)) Then Result &= vbLf & Translate(5)
        If Status.HasFlag(CType(1, LogicNP.CryptoLicensing.LicenseStatus)) Then Result &= vbLf & Translate(2)
        If Status.HasFlag(CType(16777216, LogicNP.CryptoLicensing.LicenseStatus)) Then Result &= vbLf & Translate(26)
        If Status.HasFlag(CType(8192, LogicNP.CryptoLicensing.LicenseStatus)) Then Result &= vbLf & Translate(15)
        If Status.HasFlag(CType(2, LogicNP.CryptoLicensing.LicenseStatus)) Then Result &= vbLf & Translate(3)
        If Status.HasFlag(CType(32768, LogicNP.CryptoLicensing.LicenseStatus)) Then Result &= vbLf & Translate(17)
        If Status.HasFlag(CType(4, LogicNP.CryptoLicensing.LicenseStatus)) Then Result &= vbLf & Translate(4)
        If Status.HasFlag(CType(131072, LogicNP.CryptoLicensing.LicenseStatus)) Then Result &= vbLf & Translate(19)
        If Status.HasFlag(CType(256, LogicNP.CryptoLicensing.LicenseStatus)) Then Result &= vbLf & Translate(10)
        If Status.HasFlag(CType(128, LogicNP.CryptoLicensing.LicenseStatus)) Then Result &= vbLf & Translate(9)
        If Status.HasFlag(CType(32, LogicNP.CryptoLicensing.LicenseStatus)) Then Result &= vbLf & Translate(7)
        If Result = "" Then
            Result = Status.ToString()
        End If
        Return Result
    End Function

End Class
