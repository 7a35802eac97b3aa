' A user control that links the shared softphone to person lookup and case listing. When a call
' comes in, the work moves to the UI thread and searches for persons whose stored data matches the
' dialed number. It shows the first match and loads that person's cases into PCC. Answered
' incoming calls are recorded from start to end. When the call ends, the recording is saved and,
' unless the project's setting stops it, a dialog links the call to the person, the project and
' the checked cases.
Imports ObdaBex.Database
Imports ObdaBex.Functions
Imports ObdaBex.VoIP

Public Class VoIPCaseControl
#Region " Variables "
    ''' <summary>
    ''' A single shared instance. WithEvents lets the Handles clauses below receive its call events.
    ''' </summary>
    Private WithEvents VoIPPhone As VoIPSoftPhone = VoIPSoftPhone.GetInstance
    Private FileName As String = ""
    Private _PersonId As Long?
    Private Property PersonId As Long?
        Get
            Return _PersonId
        End Get
        Set(value As Long?)
            _PersonId = value
            ' The view button is enabled only while a person is set, so the guard in PersonView
            ' only repeats this check.
            pb_person_view.Enabled = _PersonId.HasValue
        End Set
    End Property
    Private _PhoneNumber As String
    Private Property PhoneNumber As String
        Get
            Return _PhoneNumber
        End Get
        Set(value As String)
            _PhoneNumber = value
            PersonPhone.Text = value
        End Set
    End Property
#End Region

#Region " Basic form functions "
    Public Sub New()
        InitializeComponent()
        Initialize()
    End Sub
    Private Sub Initialize()
        If Not DesignMode Then
            PersonName.Text = ""
            PersonAddress.Text = ""
            PersonPhone.Text = ""
        End If
    End Sub
#End Region

#Region " Private sub "
    Private Sub pb_person_choose_Click(sender As Object, e As EventArgs) Handles pb_person_choose.Click
        Dim fPersonId As Long? = mdlPerson.GetPerson(False, "", "", True, Nothing, False, False)
        If fPersonId Is Nothing Then
            Return
        End If
        ShowPerson(fPersonId.Value)
    End Sub
    ''' <summary>
    ''' PersonId is set first so the view button turns on before the cases load. If no row comes
    ''' back, the name, address and city labels keep their old values.
    ''' </summary>
    Private Sub ShowPerson(PersonId As Long)
        Me.PersonId = PersonId
        GetCases(PersonId)
        Dim _ParamArray As DatabaseLayerParameter() = Nothing
        AddDabaseLayerParameter(_ParamArray, "id", ObdaBex.Database.Types.DatabaseLayerDBType.Number, PersonId)
        Dim _SelectCommand As String = "SELECT name, address, city_id FROM person WHERE id=@id"
        Dim dr As DataRow = Common.GetDataRow(_SelectCommand, _ParamArray)
        If dr IsNot Nothing Then
            PersonName.Text = DBNullStr(dr("name"))
            PersonAddress.Text = DBNullStr(dr("address"))
            PersonCity.ID = DBNullNothing(dr("city_id"))
        End If
    End Sub
    ''' <summary>
    ''' PhoneNumber is stored even when the number is empty. An empty number then exits before
    ''' PersonId is cleared, so the previous person stays shown and the add-phone button is not
    ''' touched.
    ''' </summary>
    Private Sub FindByNumber(DialedNumber As String)
        PhoneNumber = DialedNumber
        If DialedNumber = "" Then Exit Sub
        PersonId = Nothing
        ' The first search finds stored data that contains the dialed number. For example, dialing
        ' 5551234 matches a stored 0215551234.
        Dim _SelectCommand As String = "SELECT DISTINCT p.id, p.name, p.address FROM person p INNER JOIN person_data pd ON p.id=pd.person_id WHERE pd.name like '%' + @number + '%'"
        Dim _ParamArray As DatabaseLayerParameter() = Nothing
        AddDabaseLayerParameter(_ParamArray, "number", ObdaBex.Database.Types.DatabaseLayerDBType.String, DialedNumber)
        Dim dt As DataTable = Common.GetDataTable(_SelectCommand, _ParamArray)
        If dt Is Nothing OrElse dt.Rows.Count <= 0 Then
            ' The fallback is the reverse match: stored data contained in the dialed number. For
            ' example, a stored 5551234 matches a dialed 0215551234.
            _SelectCommand = "SELECT DISTINCT p.id, p.name, p.address FROM person p INNER JOIN person_data pd ON p.id=pd.person_id WHERE @number like '%' + pd.name + '%'"
            _ParamArray = Nothing
            AddDabaseLayerParameter(_ParamArray, "number", ObdaBex.Database.Types.DatabaseLayerDBType.String, DialedNumber)
            dt = Common.GetDataTable(_SelectCommand, _ParamArray)
        End If
        PersonList.Properties.DataSource = dt
        If dt IsNot Nothing AndAlso dt.Rows.Count > 0 Then
            ShowPerson(CLng(dt.Rows(0)("id")))
            PersonList.EditValue = dt.Rows(0)("id")
            ' The dropdown button is shown only when more than one person matched.
            PersonList.Properties.Buttons(0).Visible = dt.Rows.Count > 1
        Else
            PersonName.Text = ""
            PersonAddress.Text = ""
            PersonCity.ID = Nothing
            ' Clearing the person in PCC and reinitialising it empties the case list when nothing
            ' matched.
            PCC.PersonId = Nothing
            PCC.Initialize()
        End If
        pb_phone_add.Enabled = True
    End Sub
    Private Sub GetCases(PersonId As Long)
        PCC.PersonId = PersonId
        PCC.Initialize()
    End Sub

    Private Sub VoIPPhone_CallEnded(sender As Object, Stat As PhoneCallStat, CustomPhoneCallInfo As Object) Handles VoIPPhone.CallEnded
        ' Recording starts only for incoming calls, and only answered ones have audio worth
        ' saving, so stopping and saving is limited to that case.
        If Stat.Incoming AndAlso Stat.Answered Then
            VoIPPhone.StopRecord()
            ' The save step opens a modal dialog, so it is run on the UI thread.
            InvokeGUIThread(Sub() SaveRecordedAudio(Stat, CustomPhoneCallInfo))
        End If
    End Sub
    Private Sub SaveRecordedAudio(Stat As PhoneCallStat, CustomPhoneCallInfo As Object)
        Dim PhoneCallInfo As MediaProtypeViewModel = CType(CustomPhoneCallInfo, MediaProtypeViewModel)
        ' The file is saved before the project check, so it is stored even when the project's
        ' recording option is NO_RECORD_NO_SAVE.
        PhoneCallInfo.RecordedFileId = VoIPFunctions.SaveRecordedFile(PhoneCallInfo.RecordedFileName, False)
        ' With no project selected, the dialog is always shown.
        If PCC.ProjectId IsNot Nothing Then
            Select Case Centry.ModelSettings.mdlSettings.GetProjectSettings(PCC.ProjectId).RecordingOption
                Case mdlEnumerators.RecordingType.NO_RECORD_NO_SAVE
                    Exit Sub
            End Select
        End If
        Dim frm As New frmMediaCallSave With {
            .PersonId = Me.PersonId,
            .ProjectId = PCC.ProjectId,
            .SelectedCaseList = PCC.GetCheckedCases(),
            .PhoneNumber = Me.PhoneNumber,
            .PhoneCallInfo = PhoneCallInfo,
            .Stat = Stat
        }
        frm.ShowDialog(Me)
    End Sub
    Private Sub VoIPPhone_CallStarted(sender As Object, Stat As PhoneCallStat, CustomPhoneCallInfo As Object) Handles VoIPPhone.CallStarted
        If Stat.Incoming Then
            ' Every incoming call starts recording as soon as it connects; CallEnded stops it.
            VoIPPhone.StartRecord("")
        End If
    End Sub

    Private Sub VoIPPhone_IncomingCall(sender As Object, phoneCallInfo As PhoneCallInfo) Handles VoIPPhone.IncomingCall
        InvokeGUIThread(Sub() FindByNumber(phoneCallInfo.Dial))
    End Sub

    ''' <summary>
    ''' Invoke blocks the calling thread until the action finishes. If the control's handle does not
    ''' exist yet, the action is dropped without notice.
    ''' </summary>
    Public Sub InvokeGUIThread(action As System.Action)
        If IsHandleCreated Then
            Invoke(action)
        End If
    End Sub

    Private Sub pb_person_view_Click(sender As Object, e As EventArgs) Handles pb_person_view.Click
        PersonView()
    End Sub
    Private Sub PersonView()
        Try
            If Not PersonId.HasValue Then Exit Sub
            TabbedWindowItemOpenExt(New frmPerson, PersonId.Value, Nothing)
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub
    Private Sub pb_phone_add_Click(sender As Object, e As EventArgs) Handles pb_phone_add.Click
        Try
            DataNew("P")
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub
    Private Sub DataNew(DataType As String)
        Try
            If Not PersonId.HasValue Then Exit Sub
            ' The current call number is prefilled as the value of a new data entry of type "P"
            ' for the shown person.
            mdlPerson.AddNewPersonData(PersonId, ParentForm, False, New String() {"data_type", DataType, "name", PhoneNumber})
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub
#End Region

End Class
