' Runs one audio call in its own window, from dialing or answering through saving the call against
' cases. Load calls Initialize, which reads the current call from the shared soft-phone; Load may
' then dial the number in MediaCallParameters and calls StartCall unless the call is meant to
' start on click. Phone events arrive on other threads and reach the UI thread through
' InvokeGUIThread, where they set the IncomingCall, Answered, CallEnded and CallState properties.
' Each of those setters calls Visibility, which derives every button's state from the current
' flags. A background lookup matches the number to persons, and the call is recorded to a local
' file. After an answered call ends, pb_spremi stores the recording and the call, and outgoing
' calls on a document whose project uses recording mode 2 are stored automatically in
' VoIPPhone_CallEnded.
Imports DevExpress.XtraBars
Imports ObdaBex.Database
Imports ObdaBex.VoIP
Imports Centry.mdlFunctions
Imports Centry.mdlCase
Imports Centry.mdlPerson
Imports Centry.Errors
Imports ObdaBex.Functions
Imports ObdaBex.Workspace
Imports System.Threading
Imports DevExpress.Data
Imports DevExpress.Utils
Imports DevExpress.Utils.Menu


''' <summary>
''' The form opens nothing by itself when it is asked to raise OpenPerson or OpenCase, so a host
''' form can handle those requests.
''' </summary>
Public Class frmMediaCallManagement

    ''' <summary>
    ''' Raised by PersonView instead of opening frmPerson when IsAnotherThread is True.
    ''' </summary>
    Public Event OpenPerson(Id As Long)
    ''' <summary>
    ''' Raised for every case-edit request from the PCC control.
    ''' </summary>
    Public Event OpenCase(Id As Long)

    Dim CurrentAlias As String = ""
    Dim CurrentTable As String = ""
    Dim CurrentQuery As String = ""
    Dim CurrentWhere As String = ""
    Dim CurrentOrderBy As String = ""
    ''' <summary>
    ''' Rebuilt from a template on every run of SearchProc.
    ''' </summary>
    Dim SearchQuery As String = ""
    ''' <summary>
    ''' The single shared soft-phone instance, whose events are bound by the Handles clauses below.
    ''' It is set to Nothing when the form closes, which unbinds those handlers.
    ''' </summary>
    Public WithEvents VoIPPhone As VoIPSoftPhone = VoIPSoftPhone.GetInstance
    Public Property Stat As PhoneCallStat
    Public Property PhoneCallInfo As MediaProtypeViewModel
    ''' <summary>
    ''' When True, PersonView raises OpenPerson rather than opening a person tab itself.
    ''' </summary>
    Public Property IsAnotherThread As Boolean = False
    ''' <summary>
    ''' Passed to RemoveMediaCommunicationForm when the form closes.
    ''' </summary>
    Public Property FormCode As Guid
    Public Property MediaCallParameters As MediaCallParametersPrototypeViewModel
    ''' <summary>
    ''' Set only by CloseWindow. The phone event handlers check it so that events arriving while or
    ''' after the form closes change nothing.
    ''' </summary>
    Private Property IsClosing As Boolean = False
    Private Property StartTime As DateTime
    Private Property EndTime As DateTime
    Private Property CallSaved As Boolean = False
    ''' <summary>
    ''' Set when the call reaches Completed, Rejected, Busy or Error. The hang-up and exit buttons
    ''' then end the call and close the window.
    ''' </summary>
    Private Property IsError As Boolean = False

    ''' <summary>
    ''' Returning True lets the window appear without taking focus from the window the user is
    ''' working in.
    ''' </summary>
    Protected Overrides ReadOnly Property ShowWithoutActivation As Boolean
        Get
            Return True
        End Get
    End Property

    Protected Overrides ReadOnly Property CreateParams As CreateParams
        Get
            Dim Params As CreateParams = MyBase.CreateParams
            Params.ExStyle = Params.ExStyle Or 8
            Return Params
        End Get
    End Property

    ''' <summary>
    ''' Connection owned by this form, opened in ConnectToDatabase and used for the person lookup,
    ''' the transfer list and the config settings. SearchProc uses Common instead.
    ''' </summary>
    Dim CallCommon As DatabaseLayer = Nothing
    ''' <summary>
    ''' Reloaded each time DocumentId is assigned and stays Nothing until then. It chooses the dial
    ''' prefix and whether outgoing calls are saved automatically (PhoneCallRecording = 2).
    ''' </summary>
    Dim projSet As Centry.ModelSettings.ProjectSettings = Nothing

    Private Property PersonId() As Long?
        Get
            Return _PersonId
        End Get
        Set(value As Long?)
            _PersonId = value
            ' Enables the person-view button as soon as a person is known; the next Visibility
            ' call may change this again.
            pb_person_view.Enabled = _PersonId.HasValue()
        End Set
    End Property
    ''' <summary>
    ''' Id dokumenta 
    ''' </summary>
    ''' <value></value>
    Private Property DocumentId() As Long?
        Get
            Return _DocumentId
        End Get
        Set(value As Long?)
            _DocumentId = value
            ' Runs for every assignment, including Nothing, so projSet always follows the current
            ' document.
            projSet = ModelSettings.mdlSettings.GetProjectSettingsForDocument(_DocumentId)
        End Set
    End Property
    Private Property ParentObjectId() As Long?
        Get
            Return _ParentObjectId
        End Get
        Set(value As Long?)
            _ParentObjectId = value
        End Set
    End Property
    Private _PersonId As Long?
    Private _DocumentId As Long?
    Private _ParentObjectId As Long?
    Private _CallEnded As Boolean = False
    Public Property CallEnded() As Boolean
        Get
            Return _CallEnded
        End Get
        Set(ByVal value As Boolean)
            ' The setter stops the call timer and stamps EndTime whatever value is assigned, which
            ' freezes Elapsed at the end of the call.
            _CallEnded = value
            CallTimer.Stop()
            EndTime = Now()
            Visibility()
        End Set
    End Property
    Private _IncomingCall As Boolean = False
    Public Property IncomingCall() As Boolean
        Get
            Return _IncomingCall
        End Get
        Set(ByVal value As Boolean)
            ' The direction decides which branch of Visibility applies, so the UI is refreshed at
            ' once.
            _IncomingCall = value
            Visibility()
        End Set
    End Property
    Private _Answered As Boolean = False
    Public Property Answered() As Boolean
        Get
            Return _Answered
        End Get
        Set(ByVal value As Boolean)
            ' Each assignment restarts StartTime and the timer, so it should be set once, when the
            ' phone reports Answered. The minimum height is raised to 642 while keeping the
            ' current width, and the form becomes resizable only after this.
            _Answered = value
            CallTimer.Enabled = True
            CallTimer.Start()
            StartTime = Now()
            MinimumSize = New Size(Width, 642)
            Visibility()
        End Set
    End Property
    Private _PhoneNumber As String
    Public Property PhoneNumber() As String
        Get
            Return _PhoneNumber
        End Get
        Set(ByVal value As String)
            _PhoneNumber = value
            lblPhoneNumber.Text = PhoneNumber
            ' The lookup starts only for incoming calls, so IncomingCall must already be set when
            ' the number is assigned, as Initialize does.
            If IncomingCall Then StartFindByNumberThread()
        End Set
    End Property

    Private Sub StartFindByNumberThread()
        Try
            ' No number means nothing to look up, so no thread is started.
            If PhoneNumber = "" Then Exit Sub
            Dim t As New System.Threading.Thread(AddressOf Me.FindByNumber)
            ' The apartment state must be set before Start; setting it afterwards throws.
            t.SetApartmentState(ApartmentState.STA)
            t.Start()
        Catch ex As Exception
            Message(ex, True)
        End Try
    End Sub

    Private _LocalPhoneNumber As String
    Public Property LocalPhoneNumber() As String
        Get
            Return _LocalPhoneNumber
        End Get
        Set(ByVal value As String)
            _LocalPhoneNumber = value
        End Set
    End Property

    Private _CallState As ObdaBex.VoIP.Enumerators.PhoneCallState
    Public Property CallState() As ObdaBex.VoIP.Enumerators.PhoneCallState
        Get
            Return _CallState
        End Get
        Set(ByVal value As ObdaBex.VoIP.Enumerators.PhoneCallState)
            ' Refreshes the status text and the button states for the new state.
            _CallState = value
            Visibility()
        End Set
    End Property
    Private _RecordedFileName As String
    Public ReadOnly Property RecordedFileName() As String
        Get
            Return _RecordedFileName
        End Get
    End Property
    ''' <summary>
    ''' Whole seconds of talk time: 0 until answered, measured to Now while the call runs, and to
    ''' EndTime after it ends. Example: answered at 10:00:00 and read at 10:01:05, which gives 65.
    ''' </summary>
    Private ReadOnly Property Elapsed() As Integer
        Get
            Dim StartDate As DateTime = StartTime
            Dim EndDate As DateTime = EndTime
            If Not Answered Then Return 0
            If Not CallEnded Then
                EndDate = Now
            End If
            Return DateDiff(DateInterval.Second, StartDate, EndDate)
        End Get
    End Property

    Private Sub ConnectToDatabase()
        ' Any earlier connection is closed first, so the form holds only one.
        If Not CallCommon Is Nothing Then
            CallCommon.Disconnect()
            CallCommon = Nothing
        End If
        CallCommon = New DatabaseLayer(ObdaBex.Database.DatabaseLayer.eDatabaseType.SqlServer)
        CallCommon.Connect(mdlVariables.Common.ConnectionString)
    End Sub

    ''' <summary>
    ''' Sets IncomingCall to False first, so the PhoneNumber setter starts no lookup. A lookup is
    ''' started here only when the call info brings no person. DocumentId is taken only together
    ''' with PersonId.
    ''' </summary>
    Public Sub MakeOutgoingCall(ByVal PhoneNumber As String, ByVal PhoneCallInfo As MediaProtypeViewModel)
        IncomingCall = False
        Me.PhoneNumber = PhoneNumber
        Me.PhoneCallInfo = PhoneCallInfo
        If PhoneCallInfo IsNot Nothing AndAlso PhoneCallInfo.ParentObjectId IsNot Nothing Then
            Me.ParentObjectId = PhoneCallInfo.ParentObjectId
        End If
        If PhoneCallInfo IsNot Nothing AndAlso PhoneCallInfo.PersonId IsNot Nothing Then
            Me.PersonId = PhoneCallInfo.PersonId
            Me.DocumentId = PhoneCallInfo.DocumentId
            ShowPerson(PhoneCallInfo.PersonId)
            If Me.PersonId IsNot Nothing Then GetCases(Me.PersonId)
        ElseIf Trim(PhoneNumber) <> "" Then
            StartFindByNumberThread()
        End If
        Visibility()
    End Sub

    ''' <summary>
    ''' Dolazni poziv
    ''' </summary>
    ''' <param name="sender">Pokretač zahtjeva</param>
    ''' <param name="callInfo">Informacija o pozivu</param>
    Private Sub VoIPPhone_IncomingCall(sender As Object, callInfo As PhoneCallInfo) Handles VoIPPhone.IncomingCall
        ' Ignores rings that arrive after the call ended or during close. The flag change is
        ' marshalled to the UI thread because the setter touches controls.
        If IsClosing OrElse CallEnded Then Exit Sub
        InvokeGUIThread(Sub()
                            IncomingCall = True
                        End Sub)
    End Sub

    ''' <summary>
    ''' Promjena statusa poziva   
    ''' </summary>
    ''' <param name="sender">Pokretač zahtjeva</param>
    ''' <param name="callInfo">Informacija o poziv</param>
    ''' <param name="state">Status poziva</param>
    Private Sub VoIPPhone_PhoneCallStateHasChanged(sender As Object, callInfo As PhoneCallInfo, state As ObdaBex.VoIP.Enumerators.PhoneCallState) Handles VoIPPhone.PhoneCallStateHasChanged
        ' Late state events are dropped for the same reason as in the incoming-call handler.
        If IsClosing OrElse CallEnded Then Exit Sub
        InvokeGUIThread(Sub()
                            CallState = state
                        End Sub)

        ' InvokeGUIThread is synchronous, so CallState already holds the new state when it is read
        ' here. In this handler, the Answered state is what marks the call as answered, starts the call timer
        ' and lets the form be resized.
        Select Case CallState
            ' Ringing needs no change beyond the status text that CallState already refreshed.
            Case ObdaBex.VoIP.Enumerators.PhoneCallState.Ringing
            Case ObdaBex.VoIP.Enumerators.PhoneCallState.Answered
                InvokeGUIThread(Sub()
                                    Answered = True
                                    FormBorderStyle = FormBorderStyle.SizableToolWindow
                                End Sub)
            ' These states end the call. Flagging IsError lets hang-up and exit close the window
            ' straight away.
            Case ObdaBex.VoIP.Enumerators.PhoneCallState.Completed, ObdaBex.VoIP.Enumerators.PhoneCallState.Rejected, ObdaBex.VoIP.Enumerators.PhoneCallState.Busy, ObdaBex.VoIP.Enumerators.PhoneCallState.Error
                InvokeGUIThread(Sub()
                                    IsError = True
                                End Sub)
            Case ObdaBex.VoIP.Enumerators.PhoneCallState.Cancelled
                InvokeGUIThread(Sub()
                                    ' A cancelled call recomputes its direction from the call
                                    ' info, which refreshes the direction label.
                                    IncomingCall = callInfo.Direction = CallDirection.Incoming
                                End Sub)
            Case ObdaBex.VoIP.Enumerators.PhoneCallState.InCall
                InvokeGUIThread(Sub()
                                End Sub)
        End Select
    End Sub

    ''' <summary>
    ''' Can be called from any thread. Off the UI thread it re-invokes itself through Invoke so that
    ''' Close runs on the form's own thread.
    ''' </summary>
    Public Sub CloseForm()
        If Me.InvokeRequired() Then
            Me.Invoke(New MethodInvoker(AddressOf CloseForm))
        Else
            Me.Close()
        End If
    End Sub

    Private Sub frmMediaCallManagement_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' Unregisters the window by FormCode. Clearing VoIPPhone detaches the WithEvents handlers,
        ' so this form gets no more phone events.
        RemoveMediaCommunicationForm(FormCode)
        VoIPPhone = Nothing
    End Sub
    Private Sub frmMediaCallManagement_Load(sender As Object, e As EventArgs) Handles Me.Load

        Try
            ' The border is fixed until the call is answered. The Answered state switches it back to
            ' sizable.
            Me.FormBorderStyle = FormBorderStyle.FixedToolWindow

            Initialize()
            ' Parameters with a number dial that number as an outgoing call before StartCall runs.
            If MediaCallParameters IsNot Nothing AndAlso MediaCallParameters.PhoneNumber <> "" Then
                MakeOutgoingCall(MediaCallParameters.PhoneNumber, MediaCallParameters.PhoneCall)
            End If

            ' With CallOnClick the user starts the call with pb_call. In every other case the call
            ' starts at once: an incoming call is answered and an outgoing one is dialed.
            If MediaCallParameters Is Nothing OrElse Not MediaCallParameters.CallOnClick Then
                StartCall()
            End If

        Catch ex As Exception
            Message(ex, True)
        End Try

    End Sub

    Private Sub Initialize()
        PersonName.Text = ""
        PersonAddress.Text = ""

        ' The database is connected before PhoneNumber is assigned, because that setter may start
        ' a lookup that uses CallCommon.
        ConnectToDatabase()

        ' IncomingCall is assigned before PhoneNumber, so the number setter knows whether to start
        ' the caller lookup.
        IncomingCall = VoIPPhone.IsIncomingCall
        PhoneNumber = VoIPPhone.GetPhoneNumber
        ' If the phone reports no state, Created is used.
        CallState = If(VoIPPhone.PhoneCallState, ObdaBex.VoIP.Enumerators.PhoneCallState.Created)

    End Sub

    ''' <summary>
    ''' Rebuilds every control state from IncomingCall, Answered, CallEnded, PersonId, DocumentId
    ''' and PhoneCallInfo. Because each setter calls it, the UI does not depend on the order in
    ''' which the flags change.
    ''' </summary>
    Private Sub Visibility()
        Try
            lblSmjerPoziva.Text = IIf(IncomingCall, "Dolazni poziv", "Odlazni poziv")
            lblStatusPoziva.Text = VoIPPhone.GetCallStateText
            ' The three alternatives cover every combination except an answered call that has
            ' ended, so hang-up is disabled only then.
            pb_hangup.Enabled = (Answered = False AndAlso CallEnded = False) OrElse
                            (Answered = True AndAlso CallEnded = False) OrElse
                            (Answered = False AndAlso CallEnded = True)
            If IncomingCall Then
                pb_call.Enabled = Answered = False
                pb_mute.Enabled = Answered = True AndAlso CallEnded = False
                pb_transfer.Enabled = Answered = True AndAlso CallEnded = False
                ' On incoming calls, persons can be chosen or edited only when no call info came
                ' from the caller's side.
                pb_phone_add.Enabled = PhoneCallInfo Is Nothing AndAlso Answered = True AndAlso PersonId IsNot Nothing
                pb_person_choose.Enabled = PhoneCallInfo Is Nothing AndAlso Answered = True
                pb_person_view.Enabled = PhoneCallInfo Is Nothing AndAlso Answered = True AndAlso PersonId IsNot Nothing
                TabCases.Visible = Answered
                pb_spremi.Enabled = Answered AndAlso CallEnded
                pb_izlaz.Enabled = Answered AndAlso CallEnded
                pb_playback.Enabled = Answered And CallEnded
                PCC.Visible = PhoneCallInfo Is Nothing AndAlso Answered AndAlso PersonId IsNot Nothing
            Else
                pb_call.Enabled = Answered = False
                pb_mute.Enabled = Answered = True AndAlso CallEnded = False
                pb_transfer.Enabled = Answered = True AndAlso CallEnded = False
                ' On outgoing calls, choosing a person is allowed when either the document or the
                ' call info is missing. Viewing needs only an answered call and a known person.
                pb_phone_add.Enabled = (DocumentId Is Nothing OrElse PhoneCallInfo Is Nothing) AndAlso Answered = True AndAlso PersonId IsNot Nothing
                pb_person_choose.Enabled = (DocumentId Is Nothing OrElse PhoneCallInfo Is Nothing) AndAlso Answered = True
                pb_person_view.Enabled = Answered = True AndAlso PersonId IsNot Nothing
                TabCases.Visible = Answered AndAlso DocumentId Is Nothing
                pb_spremi.Enabled = Answered AndAlso CallEnded
                pb_izlaz.Enabled = Answered AndAlso CallEnded
                pb_playback.Enabled = Answered And CallEnded
                PCC.Visible = DocumentId Is Nothing AndAlso Answered AndAlso PersonId IsNot Nothing
            End If


            ' After an answered call ends, the exit button abandons saving. Until then it is
            ' enabled only while the call is unanswered, so a running call cannot be left through
            ' it. This overrides the Enabled values set above.
            If Answered AndAlso CallEnded Then
                pb_izlaz.Text = "Odustani od spremanja"
            Else
                pb_izlaz.Text = "Povratak"
                pb_izlaz.Enabled = Not Answered
            End If
            ' With no matched person, a placeholder replaces the name.
            If Not PersonId.HasValue Then
                PersonName.Text = "Nije pronađena odgovarajuća osoba"
            End If
        Catch ex As Exception
            Message(ex, True)
        End Try
    End Sub

    Private Sub pb_call_Click(sender As Object, e As EventArgs) Handles pb_call.Click

        StartCall()

    End Sub

    Private Sub StartCall()
        ' Acts only once, on a call that is neither answered nor ended. Incoming calls are
        ' answered; outgoing calls are dialed with a prefix.
        If Not CallEnded AndAlso Not Answered Then
            CallEnded = False
            If IncomingCall Then
                VoIPPhone.AnswerCall()
            Else
                Dim PhoneCallPrefix As String = ""
                Dim configSet As ModelSettings.ConfigSettings = ModelSettings.mdlSettings.GetConfigSettings(CallCommon)
                ' The project prefix wins over the config prefix, and either is used only when the
                ' number is longer than VoIPMinLengthForPrefix. Example: with a minimum of 5,
                ' "12345" is dialed bare and "0911234567" gets the prefix. projSet is Nothing when
                ' no document is known.
                If projSet IsNot Nothing AndAlso Not String.IsNullOrEmpty(projSet.PhoneNumberPrefix) AndAlso PhoneNumber.Length > configSet.VoIPMinLengthForPrefix Then
                    PhoneCallPrefix = projSet.PhoneNumberPrefix
                ElseIf PhoneNumber.Length > configSet.VoIPMinLengthForPrefix Then
                    PhoneCallPrefix = configSet.VoIPPhoneNumberPrefix
                End If

                VoIPPhone.Dial(PhoneNumber, ObdaBex.VoIP.Enumerators.PhoneCallType.Audio, PhoneCallPrefix)
            End If
        End If
    End Sub

    Private Sub pb_hangup_Click(sender As Object, e As EventArgs) Handles pb_hangup.Click
        ' An outgoing call that was never answered just closes the window. An errored call is
        ' ended and closed. Otherwise a running call is ended and the window stays open so it can
        ' be saved.
        If Not IncomingCall AndAlso Not Answered Then
            CloseWindow()
        End If
        If IsError Then
            VoIPPhone.EndCall()
            CloseWindow()
        End If
        If Not CallEnded Then
            VoIPPhone.EndCall()
        End If

    End Sub

    Private Sub StatusTimer_Tick(sender As Object, e As EventArgs) Handles StatusTimer.Tick
        ' A completed call closes the window. A call that errors before being answered closes it
        ' too; one that errors after being answered stays open.
        If CallState = ObdaBex.VoIP.Enumerators.PhoneCallState.Completed Then
            CloseWindow()
        End If

        If CallState = ObdaBex.VoIP.Enumerators.PhoneCallState.Error AndAlso Answered = False Then
            CloseWindow()
        End If
    End Sub

    Private Sub CloseWindow()
        ' IsClosing is set before Close, so phone events raised during closing are ignored.
        IsClosing = True
        Me.Close()
    End Sub

    Private Sub pb_person_choose_Click(sender As Object, e As EventArgs) Handles pb_person_choose.Click
        ' Nothing comes back when the dialog yields no person, and then the shown person stays as
        ' it was.
        Dim PersonId As Long? = GetPerson(False, "Pronađite osobu", "Odaberi osobu", True, Me, True, True)
        If PersonId IsNot Nothing Then ShowPerson(PersonId)
    End Sub

    ''' <summary>
    ''' Must run on the UI thread because it writes controls; FindByNumber reaches it through
    ''' InvokeGUIThread. It sets the person, loads the cases, then shows name and address. Example:
    ''' address "Street 1" with city "Town" gives "Street 1, Town".
    ''' </summary>
    Private Sub ShowPerson(PersonId As Long)
        Me.PersonId = PersonId
        GetCases(PersonId)

        Dim QueryParameters As DatabaseLayerParameter() = Nothing
        mdlFunctions.AddDabaseLayerParameter(QueryParameters, "id", Types.DatabaseLayerDBType.Number, PersonId)
        Dim Query As String = "SELECT p.name, p.address, p.city_id, c.name AS city_name FROM person p LEFT JOIN city c ON p.city_id=c.id WHERE p.id=@id"
        Dim RowPerson As DataRow = CallCommon.GetDataRow(Query, QueryParameters)
        If RowPerson IsNot Nothing Then
            PersonName.Text = DBNullStr(RowPerson.Item("name"))
            PersonAddress.Text = DBNullStr(RowPerson.Item("address"))
            If DBNullStr(RowPerson.Item("city_name")) <> "" Then
                PersonAddress.Text &= ", " & DBNullStr(RowPerson.Item("city_name"))
            End If
            ' Mirrors the name into the popup edit used when several persons match.
            MultiPerson.Text = PersonName.Text
        End If
        Visibility()
    End Sub

    ''' <summary>
    ''' Runs on the lookup thread, so every control access goes through InvokeGUIThread. It clears
    ''' the person, calls FindPersonByNumber, then handles the result by row count. With 0 rows the
    ''' placeholder stays; with 1 row the name is shown; with more rows the first person is shown
    ''' and a grid popup offers all matches.
    ''' </summary>
    Private Sub FindByNumber()
        InvokeGUIThread(Sub()
                            PersonId = Nothing
                            PersonAddress.Text = "Pretraga u tijeku..."
                        End Sub)
        If CallCommon IsNot Nothing Then
            Dim QueryParameters As DatabaseLayerParameter() = Nothing
            mdlFunctions.AddDabaseLayerParameter(QueryParameters, "PhoneNumber", Types.DatabaseLayerDBType.String, Me.PhoneNumber)
            Dim RowPerson As DataTable = Nothing
            RowPerson = CallCommon.ExecuteProc("FindPersonByNumber", QueryParameters)
            Dim NumberOfRows As Integer = If(RowPerson Is Nothing, 0, RowPerson.Rows.Count)
            InvokeGUIThread(Sub()
                                MultiPerson.Visible = False
                                PersonName.Visible = False
                            End Sub)
            ' The first row's person is always applied, even when several rows match, until the
            ' user picks another one in the grid.
            If RowPerson IsNot Nothing AndAlso NumberOfRows > 0 Then
                InvokeGUIThread(Sub()
                                    ShowPerson(RowPerson.Rows(0).Item("id"))
                                End Sub)
                If NumberOfRows = 1 Then
                    InvokeGUIThread(Sub()
                                        PersonName.Visible = True
                                    End Sub)
                Else
                    Dim phoneNumbers As String = ""
                    ' Extra text column that shows both numbers for each match in the grid.
                    RowPerson.Columns.Add("phone")
                    Dim itemRow As DataRow
                    For Each itemRow In RowPerson.Rows
                        ' Joins the phone and cell previews with "; ". Example: "123" and "456"
                        ' give "123; 456", and an empty phone with "456" gives "456".
                        phoneNumbers = ObdaBex.Functions.Functions.DBNullStr(itemRow.Item("phone_preview"))
                        If ObdaBex.Functions.Functions.DBNullStr(itemRow.Item("cell_phone_preview")) <> "" Then
                            If phoneNumbers <> "" Then
                                phoneNumbers &= "; "
                            End If
                            phoneNumbers = phoneNumbers & ObdaBex.Functions.Functions.DBNullStr(itemRow.Item("cell_phone_preview"))
                        End If
                        itemRow.Item("phone") = phoneNumbers
                    Next
                    InvokeGUIThread(Sub()
                                        MultiPersonGrid.DataSource = RowPerson
                                        MultiPerson.Visible = True
                                    End Sub)
                End If
            End If
            InvokeGUIThread(Sub()
                                If PersonId.HasValue Then
                                    GetCases(PersonId)
                                End If
                                ' The final Visibility call recomputes this button from the flags,
                                ' so the line only matters until then.
                                pb_phone_add.Enabled = True
                                Visibility()
                            End Sub)
        End If
    End Sub

    Private Sub GetCases(PersonId As Long)
        ' Cases are shown only when the call info does not already fix a document. Case edits are
        ' sent back as events instead of opening forms.
        If PhoneCallInfo Is Nothing OrElse PhoneCallInfo.DocumentId Is Nothing Then
            PCC.PersonId = PersonId
            PCC.CaseEditToEvent = True
            PCC.Initialize()
            Visibility()
        End If
    End Sub

    Private Sub TakePerson()
        ' Uses the first selected grid row, shows that person and closes the popup.
        If MultiPersonView.SelectedRowsCount > 0 Then
            Dim row_person As DataRow = MultiPersonView.GetDataRow(MultiPersonView.GetSelectedRows(0))
            If row_person IsNot Nothing Then
                ShowPerson(row_person.Item("id"))
                MultiPersonContainer.HidePopup()
            End If
        End If
    End Sub

    Private Sub VoIPPhone_CallStarted(sender As Object, Stat As PhoneCallStat, CustomPhoneCallInfo As Object) Handles VoIPPhone.CallStarted
        If IsClosing OrElse CallEnded Then Exit Sub
        ' Keeps the registered line name as the local number saved with the call.
        If Stat.CallInfo IsNot Nothing Then LocalPhoneNumber = Stat.CallInfo.PhoneLineInfo.RegisterName

        Dim FolderName As String = ""
        ' Recording goes to a fresh local path whose file name is kept for playback and saving.
        _RecordedFileName = Centry.FileSystem.mdlFileSystem.GetLocalRecordingPath(mdlEnumerators.RecordingPathType.RECORDED, FolderName)
        VoIPPhone.RecordStreaming = ObdaBex.VoIP.Enumerators.RecordStreamingType.ToFile
        VoIPPhone.StartRecord(RecordedFileName)
    End Sub
    Private Sub VoIPPhone_CallEnded(sender As Object, Stat As PhoneCallStat, CustomPhoneCallInfo As Object) Handles VoIPPhone.CallEnded
        ' Repeated end events do nothing. The flag is set on the UI thread because its setter
        ' stops the timer and refreshes controls.
        If CallEnded Then Exit Sub

        Dim DocumentId As Long? = Nothing, PersonId As Long? = Nothing
        InvokeGUIThread(Sub()
                            CallEnded = True
                        End Sub)
        ' A call that was never answered, or a form that is closing, gets no recording stop or
        ' save.
        If IsClosing OrElse Not Answered Then Exit Sub

        VoIPPhone.StopRecord()
        InvokeGUIThread(Sub() Me.Stat = Stat)

        ' Only outgoing calls with a document are saved here, and only when the project's
        ' PhoneCallRecording is 2. Incoming calls are saved through pb_spremi. An outgoing call
        ' without a document returns before the custom event is raised.
        If Not IncomingCall Then
            Dim myPhoneNumber As String = ""
            Dim myLocalPhoneNumber As String = ""
            Dim voip_id As Long? = Nothing
            If PhoneCallInfo IsNot Nothing Then
                DocumentId = PhoneCallInfo.DocumentId
                PersonId = PhoneCallInfo.PersonId
            End If

            If DocumentId Is Nothing Then
                Exit Sub
            End If

            If Is_Nothing(Me.StartTime) Then Me.StartTime = Stat.StartTime
            If Is_Nothing(Me.EndTime) Then Me.EndTime = Stat.StartTime

            myPhoneNumber = Me.PhoneNumber
            ' Falls back to the SIP user name when no line name was captured at call start.
            myLocalPhoneNumber = IIf(Me.LocalPhoneNumber = "", Stat.SIPUserName, Me.LocalPhoneNumber)
            If projSet IsNot Nothing AndAlso projSet.PhoneCallRecording = 2 Then  'Ako je po projektu potrebno bilježiti
                voip_id = VoIPFunctions.SaveRecordedFile(RecordedFileName, False)
                Dim VoipCommId As Long? = VoIPFunctions.SaveCall(DocumentId, PersonId, ParentObjectId, IncomingCall, Me.StartTime, Me.EndTime, myPhoneNumber, myLocalPhoneNumber, Stat.State, voip_id, False)
                If CustomPhoneCallInfo IsNot Nothing Then
                    ' The saved communication id is written back into the caller's info object
                    ' before the custom event passes that object on.
                    CType(CustomPhoneCallInfo, MediaProtypeViewModel).CommunicationID = VoipCommId
                End If
            End If
        End If

        VoIPPhone.RaiseCallEndedCustomEvent(sender, Stat, CustomPhoneCallInfo)

    End Sub

    Private Sub pb_person_view_Click(sender As Object, e As EventArgs) Handles pb_person_view.Click
        PersonView()
    End Sub
    Private Sub PersonView()
        Try
            ' Without a person this does nothing. Otherwise the request goes out as OpenPerson or
            ' opens a person tab here.
            If Not PersonId.HasValue Then Exit Sub
            If IsAnotherThread Then
                RaiseEvent OpenPerson(PersonId)
                Exit Sub
            End If
            TabbedWindowItemOpenExt(New frmPerson, PersonId, Nothing)
        Catch ex As Exception
            Message(ex, True)
        End Try
    End Sub

    Private Sub pb_phone_add_Click(sender As Object, e As EventArgs) Handles pb_phone_add.Click
        Try
            DataNew("P")
        Catch ex As Exception
            Message(ex, True)
        End Try
    End Sub

    Private Sub DataNew(ByVal DataType As String)
        Try
            If Not PersonId.HasValue Then Exit Sub
            ' Opens new person data with the type and the call's number prefilled. pb_phone_add
            ' passes "P".
            AddNewPersonData(PersonId, ParentForm, True, {"data_type", DataType, "name", PhoneNumber})
        Catch ex As Exception
            Message(ex, True)
        End Try
    End Sub

    Private Sub pb_playback_Click(sender As Object, e As EventArgs) Handles pb_playback.Click
        InvokeGUIThread(Sub() PlayAudioFile(RecordedFileName, True))
    End Sub

    Private Sub pb_spremi_Click(sender As Object, e As EventArgs) Handles pb_spremi.Click
        Try
            ' Validation runs only when no parent object is set. The person-case tab needs a
            ' person, and without a document it also needs a project and at least one checked
            ' case. The custom-case tab needs a found case and a person for it.
            If ParentObjectId Is Nothing Then
                Select Case SelectedTab
                    Case CaseSelectionType.PersonCase
                        If Not PersonId.HasValue Then
                            MsgBox("Odaberite osobu.")
                            Exit Sub
                        End If
                        If DocumentId Is Nothing Then
                            If Not PCC.ProjectId.HasValue Then
                                MsgBox("Odaberite projekt.")
                                Exit Sub
                            End If
                            If PCC.CheckedCasesCount <= 0 Then
                                MsgBox("Odaberite predmete.")
                                Exit Sub
                            End If
                        End If

                    Case CaseSelectionType.CustomCase
                        If Not GetCustomCase.HasValue OrElse Not GetCustomCase.HasValue Then
                            MsgBox("Odaberite predmet.")
                            Exit Sub
                        End If
                        If Not GetCustomCasePerson.HasValue OrElse Not GetCustomCasePerson.HasValue Then
                            MsgBox("Odaberite osobu.")
                            Exit Sub
                        End If
                End Select
            End If
            ' Outgoing calls on a mode-2 project were already saved in VoIPPhone_CallEnded, so
            ' they are skipped here; the window still closes. The recording is stored once and its
            ' id is reused for every call row.
            If projSet Is Nothing OrElse Not projSet.PhoneCallRecording = 2 OrElse IncomingCall Then
                Dim VoipWId As Long? = VoIPFunctions.SaveRecordedFile(RecordedFileName, False)
                Dim SaveCallNotSended As Boolean = False
                If DocumentId IsNot Nothing OrElse ParentObjectId IsNot Nothing Then
                    VoIPFunctions.SaveCall(DocumentId, PersonId, ParentObjectId, IncomingCall, StartTime, EndTime, PhoneNumber, LocalPhoneNumber, CallState.ToString, VoipWId, SaveCallNotSended)
                Else
                    Select Case SelectedTab
                        Case Centry.frmMediaCallManagement.CaseSelectionType.PersonCase
                            Dim counter As Integer = 0
                            For Each CaseId As Long In PCC.GetCheckedCases
                                counter += 1
                                ' Only the first checked case is saved with SaveCallNotSended
                                ' False. Example: three checked cases are saved with False, True
                                ' and True.
                                If counter > 1 Then SaveCallNotSended = True
                                VoIPFunctions.SaveCall(CaseId, PersonId, ParentObjectId, IncomingCall, Me.StartTime, Me.EndTime, Me.PhoneNumber, Me.LocalPhoneNumber,
                                        Me.CallState.ToString, VoipWId, SaveCallNotSended)
                            Next
                        Case Centry.frmMediaCallManagement.CaseSelectionType.CustomCase
                            VoIPFunctions.SaveCall(GetCustomCase.Value, GetCustomCasePerson.Value, ParentObjectId, IncomingCall, Me.StartTime, Me.EndTime, Me.PhoneNumber, Me.LocalPhoneNumber,
                                       Me.CallState.ToString, VoipWId, False)
                    End Select
                End If
            End If
            CallSaved = True
            CloseWindow()
        Catch ex As Exception
            Message(ex, True)
        End Try
    End Sub

    Private Sub pb_izlaz_Click(sender As Object, e As EventArgs) Handles pb_izlaz.Click
        ' Every path closes the window, and a call still running is ended first.
        If Not IncomingCall AndAlso Not Answered Then
            CloseWindow()
        End If

        If IsError Then
            If Not CallEnded Then
                VoIPPhone.EndCall()
            End If
            CloseWindow()
        End If

        If Not CallEnded Then
            VoIPPhone.EndCall()
        End If
        CloseWindow()
    End Sub

    Private Sub CallTimer_Tick(sender As Object, e As EventArgs) Handles CallTimer.Tick
        ' The title shows the talk time, for example "65 sec".
        Text = Elapsed.ToString & " sec"

    End Sub

    Private Sub TransferCallPopup_Popup(sender As Object, e As EventArgs) Handles TransferCallPopup.Popup
        GetVoIPList()
    End Sub

    Private Sub GetVoIPList()
        ' Lists active SIP accounts other than this phone's own, sorted by display name. With no
        ' username no query runs and the grid keeps its previous rows.
        Dim UserName As String = VoIPPhone.GetSIPAccountUsername

        If Not String.IsNullOrEmpty(UserName) Then
            Dim QueryParameters As DatabaseLayerParameter() = Nothing
            mdlFunctions.AddDabaseLayerParameter(QueryParameters, "username", Types.DatabaseLayerDBType.String, UserName)
            Dim Query As String = "SELECT id, display_name, username FROM vwSIPAccount " &
                " WHERE ISNULL(active,0)=1 AND username!=@username ORDER BY display_name "
            TransferGrid.DataSource = CallCommon.GetDataTable(Query, QueryParameters)
        End If
    End Sub
    Private Sub TransferCall(ByVal TransferNumber As String)
        VoIPPhone.TransferCall(TransferNumber, False)
    End Sub

    Private Sub pb_transfer_execute_Click(sender As Object, e As EventArgs) Handles pb_transfer_execute.Click
        If TransferView.SelectedRowsCount > 0 Then
            ' Transfers to the username of the first selected account.
            Dim UserName As String = DBNullStr(TransferView.GetDataRow(TransferView.GetSelectedRows(0)).Item("username"))
            TransferCall(UserName)

        End If
    End Sub

    Private Sub pb_mute_Click(sender As Object, e As EventArgs) Handles pb_mute.Click
        ' Hold toggles only during an answered, running call.
        If Answered AndAlso Not CallEnded Then
            VoIPPhone.ToggleHoldCall()
        End If
    End Sub

    Private Sub PCC_OnCaseEdit(Id As Long) Handles PCC.OnCaseEdit
        RaiseEvent OpenCase(Id)
    End Sub

    Private Sub MultiPersonView_KeyDown(sender As Object, e As KeyEventArgs) Handles MultiPersonView.KeyDown
        If e.KeyCode = Keys.Enter Then
            TakePerson()
        End If

    End Sub

    Private Sub MultiPersonView_MouseDown(sender As Object, e As MouseEventArgs) Handles MultiPersonView.MouseDown
        ' A left double-click, like Enter, takes the selected person.
        If e.Button = MouseButtons.Left AndAlso e.Clicks = 2 Then
            TakePerson()
        End If
    End Sub

    Public Sub InvokeGUIThread(ByVal action As Action)
        ' Control.Invoke blocks until the action has run on the UI thread. This lets the lookup
        ' thread read the results in order, and it also runs the action when called from the UI
        ' thread.
        Me.Invoke(action)
    End Sub

    Private Sub pb_search_clear_Click(sender As Object, e As EventArgs) Handles pb_search_clear.Click
        SearchPersonName.Text = ""
        SearchCaseNumber.Text = ""
        SearchMidfielderNumber.Text = ""
    End Sub

    Private Sub pb_search_Click(sender As Object, e As EventArgs) Handles pb_search.Click
        SearchProc()
    End Sub
    Private Sub SearchProc()
        ' Each filled field adds a parameterized condition starting with " AND", and the
        ' organization filter is appended after them. TOP 100 caps the rows returned.
        ShowWaitForm("Pretraga u tijeku", "", Me)
        Try
            SearchQuery = "SELECT TOP 100 * FROM vwDocument {0}"
            Dim Where As String = ""
            Dim QueryParameters As DatabaseLayerParameter() = Nothing
            If Trim(SearchPersonName.Text) <> "" Then
                mdlFunctions.AddDabaseLayerParameter(QueryParameters, "name", Types.DatabaseLayerDBType.String, Trim(SearchPersonName.Text))
                Where &= " AND id IN (SELECT document_id FROM vwDocumentPerson WHERE name LIKE '%' + @name + '%')"
            End If
            If Trim(SearchCaseNumber.Text) <> "" Then
                mdlFunctions.AddDabaseLayerParameter(QueryParameters, "case_number", Types.DatabaseLayerDBType.String, Trim(SearchCaseNumber.Text))
                Where &= " AND case_number LIKE '%' + @case_number + '%'"
            End If
            If Trim(SearchMidfielderNumber.Text) <> "" Then
                mdlFunctions.AddDabaseLayerParameter(QueryParameters, "midfielder_number", Types.DatabaseLayerDBType.String, Trim(SearchMidfielderNumber.Text))
                Where &= " AND midfielder_number LIKE '%' + @midfielder_number + '%'"
            End If
            Where &= mdlCase.GetOrganizationSQL("AND", "organization_id", "", Centry.mdlEnumerators.ProgramItemType.CASE)
            If Where <> "" Then
                ' Mid from position 5 drops the first four characters, which is the leading " AND"
                ' added by a field. Example: " AND case_number LIKE ..." becomes " WHERE
                ' case_number LIKE ...".
                Where = " WHERE " & Mid(Where, 5)
            End If
            SearchQuery = String.Format(SearchQuery, Where)
            Dim Items As DataTable = Common.GetDataTable(SearchQuery, QueryParameters)
            Grid.DataSource = Items
            ' The wait form is closed on both the success path and the error path.
            mdlFunctions.KillWaitForm()
            If View.RowCount > 0 Then
                Grid.Focus()
                View.Focus()
            End If
        Catch ex As Exception
            KillWaitForm()
            Message(ex, True)
        End Try
    End Sub

    Private Sub SearchPersonName_KeyDown(sender As Object, e As KeyEventArgs) Handles SearchPersonName.KeyDown
        If e.KeyCode = Keys.Enter Then
            SearchProc()
        End If
    End Sub

    Private Sub SearchMidfielderNumber_KeyDown(sender As Object, e As KeyEventArgs) Handles SearchMidfielderNumber.KeyDown
        If e.KeyCode = Keys.Enter Then
            SearchProc()
        End If
    End Sub

    Private Sub SearchCaseNumber_KeyDown(sender As Object, e As KeyEventArgs) Handles SearchCaseNumber.KeyDown
        If e.KeyCode = Keys.Enter Then
            SearchProc()
        End If
    End Sub

    Private Sub View_SelectionChanged(sender As Object, e As SelectionChangedEventArgs) Handles View.SelectionChanged
        SetCasePerson()
    End Sub

    Private Sub SetCasePerson()
        Try
            ' The person picker stays disabled unless a document is selected and it has a linked
            ' person.
            SearchCasePerson.Enabled = False
            If View.SelectedRowsCount <= 0 Then Exit Sub
            Dim DocumentId As Integer = CInt(DBNullLong(View.GetDataRow(View.GetSelectedRows(0)).Item("id")))
            ' Takes the person linked to the document earliest, by time_stamp, as the default
            ' choice.
            Dim QueryString As String = "SELECT TOP 1 person_id FROM document_person WHERE document_id=" & DocumentId.ToString() & " ORDER BY time_stamp ASC"
            Dim PersonId As Integer = CInt(DBNullLong(Common.GetSingleValue(QueryString)))
            If PersonId > 0 Then
                SearchCasePerson.ID = PersonId
            Else
                SearchCasePerson.ID = Nothing
                Exit Sub
            End If
            ' Limits the picker to persons linked to the selected document.
            SearchCasePerson.CentryWhere = " id IN (SELECT person_id FROM document_person WHERE document_id=" & DocumentId.ToString() & ")"
            SearchCasePerson.Enabled = True
        Catch ex As Exception
            Message(ex, True)
        End Try
    End Sub

    Private Enum CaseSelectionType
        PersonCase = 0
        CustomCase = 1
    End Enum
    ''' <summary>
    ''' PersonCasePage maps to PersonCase, and any other tab page maps to CustomCase.
    ''' </summary>
    Private ReadOnly Property SelectedTab() As CaseSelectionType
        Get
            If TabCases.SelectedTabPage Is PersonCasePage Then
                Return CaseSelectionType.PersonCase
            Else
                Return CaseSelectionType.CustomCase
            End If
        End Get
    End Property

    Private Function GetCustomCase() As Long?
        ' Id of the first selected search row, or Nothing when no row is selected.
        If View.SelectedRowsCount <= 0 Then Return Nothing
        Return DBNullLong(View.GetDataRow(View.GetSelectedRows(0)).Item("id"))
    End Function
    Private Function GetCustomCasePerson() As Long?
        ' Nothing until a case is selected, then the person chosen in the picker.
        If Not GetCustomCase.HasValue OrElse Not GetCustomCase.HasValue Then Return Nothing
        Return SearchCasePerson.ID
    End Function

End Class
