' Connects a softphone to the application database and handles calls on it. InitializeVoIP opens a
' dedicated connection in VoIPCommon, loads the active SIP account for this computer or the logged
' user and starts the shared VoIPPhone with it. MakePhoneCall works out the number, then opens a
' call-management form on its own STA thread through ShowMediaCallManagement. The softphone's
' events gate outgoing calls, update the user's in-call and do-not-disturb state, and write
' finished calls to Call_history. VoIPCommon is created only in InitializeVoIP, so the methods
' that query through it depend on that having run first.
Imports ObdaBex.Database
Imports ObdaBex.Functions
Imports ObdaBex.VoIP
Imports System.IO
Imports System.Threading
Imports Centry.FileSystem

Module VoIPFunctions
    ''' <summary>
    ''' Declared WithEvents so that the Handles clauses further down receive the phone's events; the
    ''' instance comes from GetInstance rather than a constructor.
    ''' </summary>
    Public WithEvents VoIPPhone As VoIPSoftPhone = VoIPSoftPhone.GetInstance
    ''' <summary>
    ''' Reset to False at the start of every InitializeVoIP and set to True only once a matching
    ''' account row has been read.
    ''' </summary>
    Private HaveVoIPAccount As Boolean = False
    ''' <summary>
    ''' Filled from the chosen account's display_name and copied as LocalPhone into each outgoing
    ''' call record built by MakePhoneCall.
    ''' </summary>
    Private LocalPhoneDisplayName As String = ""

    ''' <summary>
    ''' Disconnects any existing VoIPCommon before replacing it, so repeated initialization does not
    ''' leave the old connection open; the new one uses the main Common connection string.
    ''' </summary>
    Public Sub ReinitializeVoIPDatabase()
        If VoIPCommon IsNot Nothing Then VoIPCommon.Disconnect()
        VoIPCommon = New DatabaseLayer(DatabaseLayer.eDatabaseType.SqlServer)
        VoIPCommon.Connect(Common.ConnectionString)
    End Sub

    Public Sub InitializeVoIP()
        Try
            ' Without database properties there is nothing to load the account from, so the phone
            ' is left uninitialized and nothing is reported.
            If LastDatabaseProperties Is Nothing Then Exit Sub

            Dim ConfigSettings As ModelSettings.ConfigSettings = ModelSettings.GetConfigSettings(Nothing)

            ReinitializeVoIPDatabase()

            ' VoIP račun
            HaveVoIPAccount = False
            ' Matches active accounts by computer name or by logged user; ISNULL(user_id,1000000)
            ' sorts rows that have a user_id below 1000000 ahead of rows that are bound only to
            ' the computer.
            Dim SQL As String = "SELECT * FROM SIP_account WHERE (computer_name='{0}' OR (user_id IS NOT NULL AND user_id={1})) AND ISNULL(active,0)=1 ORDER BY ISNULL(user_id,1000000) ASC"
            ' Quotes in the computer name are doubled for the SQL literal; a user id of 0 or less
            ' becomes NULL, and user_id=NULL is never true, so then only the computer name can
            ' match.
            SQL = String.Format(SQL, My.Computer.Name.Replace("'", "''"), IIf(LoggedUserID <= 0, "NULL", LoggedUserID.ToString))
            Dim DT As DataRow = VoIPCommon.GetDataRow(SQL)
            ' No active account means HaveVoIPAccount stays False and InitializeSoftPhone is never
            ' called.
            If DT Is Nothing Then Exit Sub
            HaveVoIPAccount = True

            Dim VoIPDomain As String = DBNullStr(DT.Item("domain"))

            ' sistemska IP adresa na koju je instaliran ovaj račun na ovom računaru
            Dim VoIPAdapterIPAddress As Net.IPAddress = VoIPPhone.GetAdapterIPAddress(VoIPDomain)
            ' Prefers the adapter address associated with the account's domain and falls back to
            ' the phone's default IP when none is found.
            If VoIPAdapterIPAddress Is Nothing Then VoIPAdapterIPAddress = VoIPPhone.GetDefaultIP()

            LocalPhoneDisplayName = DBNullStr(DT.Item("display_name"))
            VoIPPhone.MessageLanguage = Enumerators.LanguageType.Croatian
            VoIPPhone.LogActive = ConfigSettings.VOIPLogActive
            ' Set together with the AfterManualPhoneNumberEntry handler below, which takes over
            ' numbers typed in by hand.
            VoIPPhone.ManualPhoneEntryViaEvent = True
            ' The username column is passed for two consecutive arguments, followed by the
            ' password and the domain from the same row.
            VoIPPhone.InitializeSoftPhone(VoIPAdapterIPAddress.ToString, DBNullStr(DT.Item("display_name")), DBNullStr(DT.Item("username")), DBNullStr(DT.Item("username")), DBNullStr(DT.Item("password")), VoIPDomain, "", True)
        Catch ex As Exception
            ' Any failure is shown to the user, and the phone can be left with only some of the
            ' properties above applied.
            Errors.Message(ex, True)
        End Try
    End Sub

    Public Sub UninitializeVoIP()
        ' Errors while disposing are ignored, so RestartVoIP always goes on to InitializeVoIP.
        On Error Resume Next

        VoIPPhone.Dispose()
    End Sub

    ''' <summary>
    ''' Order matters: the phone is disposed before the account is reread and the phone initialized
    ''' again.
    ''' </summary>
    Public Sub RestartVoIP()
        On Error Resume Next

        UninitializeVoIP()
        InitializeVoIP()
    End Sub

    Public Sub RestartVoIPLine()
        On Error Resume Next

        VoIPPhone.ResetPhoneCall()
    End Sub

    ''' <summary>
    ''' When the phone is not registered the call goes to the operating system; otherwise the number
    ''' is resolved, normalized with FormatPhoneNumber and handed to the call-management window
    ''' together with the linked ids.
    ''' </summary>
    Public Sub MakePhoneCall(PersonId As Long?, DocumentId As Long?, ParentObjectId As Long?, Optional PhoneNumber As String = "", Optional CallOnClick As Boolean = True)
        Try
            If VoIPPhone.IsRegistered = False Then
                ' This path skips the number lookup and formatting, so an empty or unformatted
                ' number is passed to the tel: handler as it is.
                System.Diagnostics.Process.Start("tel:" & PhoneNumber)
                Exit Sub
            End If

            If VoIPPhone.IsPhoneCallActive Then
                ShowMessage("Telefonska linija nije slobodna. Poziv nije moguće izvršiti.", "")
                Exit Sub
            End If

            Dim SQL As String = ""
            Dim Parameters() As DatabaseLayerParameter = Nothing

            ' ako broj telefona nije naveden, vidi da li ima više brojeva od kojih treba izabrati
            If PhoneNumber = "" Then
                If PersonId IsNot Nothing Then
                    SQL = "SELECT DISTINCT name FROM Person_data WHERE person_id=@person_id AND data_type IN ('C','P')"
                    AddDabaseLayerParameter(Parameters, "person_id", Types.DatabaseLayerDBType.Number, PersonId.Value)
                ElseIf DocumentId IsNot Nothing Then
                    SQL = "SELECT DISTINCT name FROM Person_data WHERE person_id IN (SELECT person_id FROM document_person WHERE document_id=@document_id) AND data_type IN ('C','P')"
                    AddDabaseLayerParameter(Parameters, "document_id", Types.DatabaseLayerDBType.Number, DocumentId.Value)
                End If

                Dim PhoneNumbers As New List(Of String)
                ' With neither id set, SQL stays empty and the chooser dialog is shown with an
                ' empty list.
                If SQL <> "" Then
                    Dim DT As DataTable = VoIPCommon.GetDataTable(SQL, Parameters)
                    Dim tmpPhoneNumber As String = ""
                    For Each DR As DataRow In DT.Rows
                        tmpPhoneNumber = DBNullStr(DR.Item("name"))
                        If tmpPhoneNumber <> "" Then PhoneNumbers.Add(tmpPhoneNumber)
                    Next
                End If

                Dim frm As New frmMediaCallChoose
                frm.PhoneNumbers = PhoneNumbers
                ' Cancelling the chooser ends the call attempt without any message.
                If frm.ShowDialog() <> DialogResult.OK Then Exit Sub

                PhoneNumber = frm.SelectedPhoneNumber
            End If

            ' formatiraj broj telefona
            PhoneNumber = FormatPhoneNumber(PhoneNumber)

            ' A number with no digits formats to an empty string, so no call window is opened.
            If PhoneNumber <> "" Then
                Dim PhoneCall As New MediaProtypeViewModel With {.DocumentId = DocumentId, .PersonId = PersonId, .ParentObjectId = ParentObjectId, .DataType = "C", .PersonPhone = PhoneNumber, .LocalPhone = LocalPhoneDisplayName}
                ShowMediaCallManagement(PhoneNumber, PhoneCall, CallOnClick)
            End If
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Keeps only digits plus a '+' in the first position after trimming, then turns that '+' into
    ''' 00. Example: " +385 (1) 234-567 " trims to "+385 (1) 234-567", filters to "+3851234567" and
    ''' returns "0038512345671"-style output with the plus replaced, i.e. "003851234567". A '+'
    ''' anywhere else is dropped, and an input of only spaces returns an empty string.
    ''' </summary>
    Public Function FormatPhoneNumber(PhoneNumber As String) As String
        If PhoneNumber = "" Then Return String.Empty

        Dim sbPhoneNumber As String = ""
        Dim Znak As String = ""
        'Trim
        PhoneNumber = Trim(PhoneNumber)

        For I As Integer = 1 To PhoneNumber.Length
            Znak = Mid$(PhoneNumber, I, 1)
            If IsNumeric(Znak) OrElse (I = 1 AndAlso Znak = "+") Then sbPhoneNumber = sbPhoneNumber & Znak
        Next
        'zamjeni + sa 00
        PhoneNumber = sbPhoneNumber.Replace("+", "00")

        Return PhoneNumber
    End Function


    ''' <summary>
    ''' Only a blank number can be blocked here, and only when the VoIPPhoneCallUndefined setting is
    ''' off; any non-blank number passes.
    ''' </summary>
    Private Sub VoIPPhone_BeforeStartCall(sender As Object, PhoneNumber As String, ByRef cancel As Boolean) Handles VoIPPhone.BeforeStartCall
        On Error Resume Next

        If Trim(PhoneNumber) = "" Then
            Dim ConfigSettings As ModelSettings.ConfigSettings = ModelSettings.GetConfigSettings(Nothing)

            If ConfigSettings.VoIPPhoneCallUndefined = False Then
                ShowMessage("Nije dozvoljeno pozivanje nedefiniranih brojeva.", "")
                cancel = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' cancel is set to True in both branches, so the phone never dials a hand-entered number
    ''' itself; when undefined numbers are allowed, the number goes through ShowMediaCallManagement
    ''' with no linked person or document.
    ''' </summary>
    Private Sub VoIPPhone_AfterManualPhoneNumberEntry(sender As Object, PhoneNumber As String, ByRef cancel As Boolean) Handles VoIPPhone.AfterManualPhoneNumberEntry
        On Error Resume Next

        Dim ConfigSettings As ModelSettings.ConfigSettings = ModelSettings.GetConfigSettings(Nothing)

        If ConfigSettings.VoIPPhoneCallUndefined = False Then
            ShowMessage("Nije dozvoljeno pozivanje nedefiniranih brojeva.", "")
            cancel = True
        Else
            cancel = True

            ShowMediaCallManagement(PhoneNumber, Nothing, True)
        End If
    End Sub

    ''' <summary>
    ''' Copies an existing recording into the RECORDED directory and registers it in Files as type
    ''' WAV. Returns the new Files id, or Nothing when the source file is missing, the save returns
    ''' an empty string or an exception occurs.
    ''' </summary>
    Public Function SaveRecordedFile(FileName As String, Optional Overwrite As Boolean = False) As Long?
        Try
            If File.Exists(FileName) = False Then Return Nothing

            If DirectoryExists("RECORDED") = False Then CreateDirectory(Nothing, "RECORDED", "")

            Dim FileInf As New FileInfo(FileName)
            ' The stored file_name is the relative path RECORDED plus the file name, not the
            ' original absolute path.
            Dim RelativeFile As String = Path.Combine("RECORDED", FileInf.Name)

            If SaveFileToDirectory(File.ReadAllBytes(FileName), "RECORDED", FileInf.Name, Nothing, Overwrite) = "" Then Return Nothing

            ' OUTPUT INSERTED.id is captured in a table variable and then copied into the output
            ' parameter @param_out, which the caller reads after ExecuteSQL.
            Dim SQL As String = "DECLARE @ids TABLE(id BIGINT) INSERT INTO Files (file_name, file_type) " &
                                " OUTPUT INSERTED.id INTO @ids VALUES (@file_name, @file_type) SELECT TOP 1 @param_out=id FROM @ids; "
            Dim Parameters() As DatabaseLayerParameter = Nothing
            AddDabaseLayerParameter(Parameters, "file_name", Types.DatabaseLayerDBType.String, RelativeFile)
            AddDabaseLayerParameter(Parameters, "file_type", Types.DatabaseLayerDBType.String, "WAV")
            Dim OutParameter As DatabaseLayerParameter = AddDabaseLayerParameter(Parameters, "param_out", Types.DatabaseLayerDBType.Number, Nothing)
            OutParameter.Direction = ParameterDirection.Output
            VoIPCommon.ExecuteSQL(SQL, Parameters)

            Return CLng(OutParameter.Value)
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Function

    ''' <summary>
    ''' Inserts one CALL row into Communication. StartTime is stored as send_received,
    ''' date_processed and start_time, processed is always True, and the row is stamped with
    ''' LoggedUserID. Returns the new id, or Nothing if no id came back or an exception occurred.
    ''' </summary>
    Public Function SaveCall(DocumentId As Long?, PersonId As Long?, ParentObjectId As Long?, Incoming As Boolean, StartTime As Date, EndTime As Date, FromToNumber As String, LocalNumber As String, State As String, FileId As Long?, Optional Copy As Boolean = False) As Long?
        Try
            Dim SQL As String = "DECLARE @ids TABLE(id BIGINT) INSERT INTO Communication(document_id, person_id, type, direction, send_received, from_to, subject, processed, date_processed, file_id, start_time, end_time, state, local_number, copy, user_id, parent_object_id) " &
                                " OUTPUT INSERTED.id INTO @ids VALUES (@document_id, @person_id, @type, @direction, @send_received, @from_to, @subject, @processed, @date_processed, @file_id, @start_time, @end_time, @state, @local_number, @copy, @user_id, @parent_object_id) SELECT TOP 1 @param_out=id FROM @ids; "
            Dim Parameters() As DatabaseLayerParameter = Nothing
            ' DBFormatNull is applied to each nullable id so that an empty value is stored as a
            ' database null.
            AddDabaseLayerParameter(Parameters, "document_id", Types.DatabaseLayerDBType.Number, DBFormatNull(DocumentId))
            AddDabaseLayerParameter(Parameters, "person_id", Types.DatabaseLayerDBType.Number, DBFormatNull(PersonId))
            AddDabaseLayerParameter(Parameters, "type", Types.DatabaseLayerDBType.String, "CALL")
            AddDabaseLayerParameter(Parameters, "direction", Types.DatabaseLayerDBType.String, IIf(Incoming = True, "IN", "OUT"))
            AddDabaseLayerParameter(Parameters, "send_received", Types.DatabaseLayerDBType.DateTime, StartTime)
            AddDabaseLayerParameter(Parameters, "from_to", Types.DatabaseLayerDBType.String, FromToNumber)
            AddDabaseLayerParameter(Parameters, "subject", Types.DatabaseLayerDBType.String, "PHONE CALL")
            AddDabaseLayerParameter(Parameters, "processed", Types.DatabaseLayerDBType.Boolean, True)
            AddDabaseLayerParameter(Parameters, "date_processed", Types.DatabaseLayerDBType.DateTime, StartTime)
            AddDabaseLayerParameter(Parameters, "file_id", Types.DatabaseLayerDBType.Number, DBFormatNull(FileId))
            AddDabaseLayerParameter(Parameters, "start_time", Types.DatabaseLayerDBType.DateTime, StartTime)
            AddDabaseLayerParameter(Parameters, "end_time", Types.DatabaseLayerDBType.DateTime, EndTime)
            AddDabaseLayerParameter(Parameters, "state", Types.DatabaseLayerDBType.String, State)
            AddDabaseLayerParameter(Parameters, "local_number", Types.DatabaseLayerDBType.String, LocalNumber)
            AddDabaseLayerParameter(Parameters, "copy", Types.DatabaseLayerDBType.Boolean, Copy)
            AddDabaseLayerParameter(Parameters, "user_id", Types.DatabaseLayerDBType.Number, LoggedUserID)
            AddDabaseLayerParameter(Parameters, "parent_object_id", Types.DatabaseLayerDBType.Number, DBFormatNull(ParentObjectId))
            AddDabaseLayerParameter(Parameters, "param_out", Types.DatabaseLayerDBType.Number, Nothing).Direction = ParameterDirection.Output
            VoIPCommon.ExecuteSQL(SQL, Parameters)

            ' DBNullNothing turns a DBNull output into Nothing, which becomes a Nothing return
            ' value.
            Dim param_out As Object = DBNullNothing(GetDabaseLayerParameterValue(Parameters, "param_out"))
            If param_out Is Nothing Then
                Return Nothing
            Else
                Return CType(param_out, Long)
            End If
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Function

    ''' <summary>
    ''' Each call gets a new thread in STA mode, which WinForms requires, so the caller returns at
    ''' once while the form runs its own message loop.
    ''' </summary>
    Public Sub ShowMediaCallManagement(Optional PhoneNumber As String = "", Optional PhoneCall As MediaProtypeViewModel = Nothing, Optional CallOnClick As Boolean = True)
        Try
            Dim Parameters As New MediaCallParametersPrototypeViewModel With {.PhoneNumber = PhoneNumber, .PhoneCall = PhoneCall, .CallOnClick = CallOnClick}
            Dim CallThread As New Thread(AddressOf Task_CallManagement)
            CallThread.SetApartmentState(System.Threading.ApartmentState.STA)
            CallThread.Start(Parameters)
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Thread entry point; obj must be the MediaCallParametersPrototypeViewModel built by
    ''' ShowMediaCallManagement, and a null argument ends the thread.
    ''' </summary>
    Public Sub Task_CallManagement(obj As Object)
        Try
            If obj Is Nothing Then Exit Sub

            Dim Parameters As MediaCallParametersPrototypeViewModel = CType(obj, MediaCallParametersPrototypeViewModel)

            Dim frmMediaCallManagement As New frmMediaCallManagement
            frmMediaCallManagement.IsAnotherThread = True
            ' A new Guid identifies this form in MediaCommunicationFormsList.
            frmMediaCallManagement.FormCode = Guid.NewGuid
            frmMediaCallManagement.MediaCallParameters = Parameters

            ' The main form's OpenCase and OpenPerson handlers are attached here, so they are
            ' invoked from this call thread.
            AddHandler frmMediaCallManagement.OpenCase, AddressOf AppMainForm.OpenCase
            AddHandler frmMediaCallManagement.OpenPerson, AddressOf AppMainForm.OpenPerson
            MediaCommunicationFormsList.Add(New FormPrototypeViewModel(frmMediaCallManagement.FormCode, frmMediaCallManagement))
            ' Blocks until the form closes, and the thread ends after that.
            System.Windows.Forms.Application.Run(frmMediaCallManagement)
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub VoIPPhone_CallStarted(sender As Object, Stat As PhoneCallStat, CustomPhoneCallInfo As Object) Handles VoIPPhone.CallStarted
        MarkUserCallStatus(True)
    End Sub

    Private Sub VoIPPhone_CallEnded(sender As Object, Stat As PhoneCallStat, CustomPhoneCallInfo As Object) Handles VoIPPhone.CallEnded
        ' Errors are ignored line by line, so a failed status update or insert does not stop the
        ' remaining steps.
        On Error Resume Next

        ' marker da je korisnik završio razgovor
        MarkUserCallStatus(False)

        Dim PhoneNumber As String = VoIPPhone.GetPhoneNumber()
        Dim RecordingFileName As String = VoIPPhone.GetRecordingFileName()

        ' Call_history records the number read from the phone together with the recording file
        ' name, timing and state from Stat.
        Dim SQL As String = "DECLARE @ids TABLE(id BIGINT) INSERT INTO Call_history(direction, send_received, from_to, start_time, end_time, state, local_number, user_id, sound_file) " &
                            " OUTPUT INSERTED.id INTO @ids VALUES (@direction, @send_received, @from_to, @start_time, @end_time, @state, @local_number, @user_id, @sound_file) SELECT TOP 1 @param_out=id FROM @ids; "
        Dim Parameters() As DatabaseLayerParameter = Nothing
        AddDabaseLayerParameter(Parameters, "type", Types.DatabaseLayerDBType.String, "CALL")
        AddDabaseLayerParameter(Parameters, "direction", Types.DatabaseLayerDBType.String, IIf(Stat.Incoming, "IN", "OUT"))
        AddDabaseLayerParameter(Parameters, "send_received", Types.DatabaseLayerDBType.DateTime, Stat.StartTime)
        AddDabaseLayerParameter(Parameters, "from_to", Types.DatabaseLayerDBType.String, PhoneNumber)
        AddDabaseLayerParameter(Parameters, "start_time", Types.DatabaseLayerDBType.DateTime, Stat.StartTime)
        AddDabaseLayerParameter(Parameters, "end_time", Types.DatabaseLayerDBType.DateTime, Stat.EndTime)
        AddDabaseLayerParameter(Parameters, "state", Types.DatabaseLayerDBType.String, Stat.State)
        AddDabaseLayerParameter(Parameters, "local_number", Types.DatabaseLayerDBType.String, Stat.CallInfo.PhoneLineInfo.DisplayName)
        AddDabaseLayerParameter(Parameters, "user_id", Types.DatabaseLayerDBType.Number, LoggedUserID)
        AddDabaseLayerParameter(Parameters, "sound_file", Types.DatabaseLayerDBType.String, RecordingFileName)
        AddDabaseLayerParameter(Parameters, "param_out", Types.DatabaseLayerDBType.Number, Nothing).Direction = ParameterDirection.Output
        VoIPCommon.ExecuteSQL(SQL, Parameters)

        Dim param_out As Object = DBNullNothing(GetDabaseLayerParameterValue(Parameters, "param_out"))

        ' If no id came back, CLng(Nothing) yields 0, and the entry is added to the main form's
        ' call list with that id.
        Dim _PhoneCall As New PhoneCallPrototypeViewModel With {.Id = CLng(param_out), .CallDate = Stat.StartTime, .Direction = CStr(IIf(Stat.Incoming, "IN", "OUT")), .State = Stat.State, .PhoneNumber = PhoneNumber}
        AppMainForm.AddToCallList(_PhoneCall)
    End Sub

    ''' <summary>
    ''' Uses the main Common connection rather than VoIPCommon, and reads from_to from the first row
    ''' returned by GetLastCall; returns an empty string when Common is missing or no rows come
    ''' back.
    ''' </summary>
    Public Function GetLastCallNumber() As String
        If Common Is Nothing Then Return String.Empty

        Dim Parameters() As DatabaseLayerParameter = Nothing
        Dim DT As DataTable = Common.ExecuteProc("GetLastCall", Parameters)
        If DT Is Nothing OrElse DT.Rows.Count <= 0 Then Return String.Empty
        Return DBNullStr(DT.Rows(0).Item("from_to"))
    End Function

    ''' <summary>
    ''' ChangeUserCallStatus records whether the logged user is in a call, and the call_dnd value in
    ''' its first row is applied to the phone's do-not-disturb setting.
    ''' </summary>
    Private Sub MarkUserCallStatus(CallStarted As Boolean)
        Dim Parameters() As DatabaseLayerParameter = Nothing
        AddDabaseLayerParameter(Parameters, "user_id", Types.DatabaseLayerDBType.Number, LoggedUserID)
        AddDabaseLayerParameter(Parameters, "in_call", Types.DatabaseLayerDBType.Boolean, CallStarted)
        Dim DT As DataTable = VoIPCommon.ExecuteProc("ChangeUserCallStatus", Parameters)

        If DT IsNot Nothing Then SetPhoneDND(DBNullBool(DT.Rows(0).Item("call_dnd")))
    End Sub

    Public Sub SetPhoneDND(DND As Boolean)
        VoIPPhone.SetDND(DND)
    End Sub
End Module
