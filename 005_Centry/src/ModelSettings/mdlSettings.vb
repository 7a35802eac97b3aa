' Loads settings from the database into settings objects: per-project settings come from the
' project row, and application-wide settings come from the config table. A document lookup first
' calls GetProjectId to find the document's project, then reads that project's settings. Each
' reader returns a new settings object even when the id is null or no row is found, so callers get
' an object rather than Nothing, with unmapped properties left at their defaults. Reads use the
' shared Common database layer unless GetConfigSettings is given another layer.
Imports ObdaBex.Database
Imports ObdaBex.Functions.Functions

Namespace ModelSettings
Module mdlSettings

    Public Function GetProjectSettings(ProjectId As Long?) As ProjectSettings

        ' A missing project id returns default settings without touching the database.
        If Not ProjectId.HasValue OrElse ProjectId Is Nothing Then Return New ProjectSettings

        Dim row As DataRow = Common.GetDataRow("project", ProjectId, "")
        Dim Settings As New ProjectSettings

        If row Is Nothing Then Return Settings

        Settings.CommissionFee = DBNullDec(row("commission_fee"))
        Settings.NewCaseStatusId = DBNullNothing(row("new_case_status_id"))
        ' The If operator substitutes 1 when the column is null, so a project row with no value
        ' here reads as PhoneCallRecording = 1, not Nothing.
        Settings.PhoneCallRecording = If(DBNullNothing(row("phone_call_recording")), 1)
        Settings.MediaMailEnabled = DBNullBool(row("media_mail_enabled"))
        Settings.MediaSMSEnabled = DBNullBool(row("media_sms_enabled"))
        Settings.MediaPhoneEnabled = DBNullBool(row("media_phone_enabled"))
        Settings.PhoneNumberPrefix = DBNullStr(row("phone_number_prefix"))

        ' The guid column is parsed with no DBNull guard, so a project row needs a valid GUID text
        ' there or this call throws.
        Settings.ObjectProperty = New ObjectPropertyViewModel(mdlEnumerators.DataObjectType.Project,
                                                              New Guid(row("guid").ToString))


        Return Settings

    End Function

    ''' <summary>
    ''' A null document id, or a document whose project_id is null, falls through
    ''' GetProjectSettings' early return and yields default settings.
    ''' </summary>
    Public Function GetProjectSettingsForDocument(DocumentId As Long?) As ProjectSettings

        Dim ProjectId = GetProjectId(DocumentId)
        Return GetProjectSettings(ProjectId)

    End Function

    Public Function GetProjectId(DocumentId As Long?) As Long?

        If Not DocumentId.HasValue OrElse DocumentId Is Nothing Then Return Nothing

        Dim Params As DatabaseLayerParameter() = Nothing

        AddDabaseLayerParameter(Params, "id", Types.DatabaseLayerDBType.Number, DocumentId)
        Dim sql As String = "SELECT project_id FROM document WHERE id=@id"

        ' The document id is passed as a named parameter, so only the single project_id value of
        ' that row is read.
        Return DBNullLong(Common.GetSingleValue(sql, Params))

    End Function

    ''' <summary>
    ''' CustomLayer lets a caller read the config through its own database layer, for example one
    ''' bound to another connection; when omitted the shared Common layer is used.
    ''' </summary>
    Public Function GetConfigSettings(Optional CustomLayer As DatabaseLayer = Nothing) As ConfigSettings
        Dim MyDatabaseLayer As DatabaseLayer = If(CustomLayer, Common)

        ' SELECT * means every column named below, apart from the two guarded by Columns.Contains,
        ' must exist in the config table, or row(name) throws.
        Dim row As DataRow = MyDatabaseLayer.GetDataRow("SELECT * FROM config")
        Dim Settings As New ConfigSettings

        If row Is Nothing Then Return Settings

        With Settings

            .LockMinutes = DBNullLong(row("lock_minutes"))
            ' A null, zero or negative lock_minutes is replaced by 30, so a stored value of 0
            ' gives LockMinutes = 30 while 15 stays 15.
            If .LockMinutes <= 0 Then .LockMinutes = 30
            .VoIPPhoneNumberPrefix = DBNullStr(row("voip_phone_number_prefix"))
            .VoIPMinLengthForPrefix = DBNullLong(row("voip_min_length_for_prefix"))
            .NewPersonCheck = DBNullStr(row("new_person_check"))
            .NewPersonIdNumberCheck = DBNullBool(row("new_person_id_number_check"))
            .NewPersonIdNumber2Check = DBNullBool(row("new_person_id_number2_check"))
            .VoIPPhoneCallUndefined = DBNullBool(row("voip_phone_call_undefined"))
            .MailSendService = DBNullStr(row("mail_send_service"))
            .MailEmail = DBNullStr(row("mail_email"))
            .MailIncomingServer = DBNullStr(row("mail_incoming_server"))
            .MailIncomingServerPort = DBNullLong(row("mail_incoming_server_port"))
            .MailName = DBNullStr(row("mail_name"))
            .MailOutgoingServer = DBNullStr(row("mail_outgoing_server"))
            .MailOutgoingServerPort = DBNullLong(row("mail_outgoing_server_port"))
            .MailIncomingProtocol = DBNullStr(row("mail_incoming_protocol"))
            .MailIncomingEncryption = DBNullStr(row("mail_incoming_encryption"))
            .MailOutgoingEncryption = DBNullStr(row("mail_outgoing_encryption"))
            .MailPassword = DBNullStr(row("mail_password"))
            .MailUsername = DBNullStr(row("mail_username"))
            .SMSSendService = DBNullStr(row("sms_send_service"))
            .SMSUrl = DBNullStr(row("sms_url"))
            .SMSAttrUsername = DBNullStr(row("sms_attr_username"))
            .SMSAttrPassword = DBNullStr(row("sms_attr_password"))
            .SMSAttrPhone = DBNullStr(row("sms_attr_phone"))
            .SMSAttrMessage = DBNullStr(row("sms_attr_message"))
            .SMSAttrPort = DBNullStr(row("sms_attr_port"))
            .SMSUsername = DBNullStr(row("sms_username"))
            .SMSPassword = DBNullStr(row("sms_password"))
            .SMSPort = DBNullStr(row("sms_port"))
            .SMSMultilineString = DBNullStr(row("sms_multiline_string"))
            .SMSMaxCharNum = DBNullLong(row("sms_max_char_number"))
            .VOIPLogActive = DBNullBool(row("voip_log_active"))

            ' These two columns are read only if the config table has them; otherwise the
            ' properties keep their default values and loading still succeeds.
            If row.Table.Columns.Contains("show_case_invoiced_amount") Then
                .ShowCaseInvoicedAmount = DBNullBool(row("show_case_invoiced_amount"))
            End If

            If row.Table.Columns.Contains("show_case_uninvoiced_amount") Then
                .ShowCaseUninvoicedAmount = DBNullBool(row("show_case_uninvoiced_amount"))
            End If

        End With

        Return Settings


    End Function

End Module
End Namespace
