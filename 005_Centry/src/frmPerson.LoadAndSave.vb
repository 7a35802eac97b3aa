' Loads, edits and saves one person or company record, and decides which panels and fields can be
' used from whether a type is chosen and whether the record already has a key. Setting PersonId
' gives the key to TM and issues a command. The post-bind handler then refreshes the related
' lists, starts the communication and case views when they are switched on, reads the data-check
' flag and reapplies Visibility. Choosing a type looks up its mark and switches between the person
' ("P") and company ("C") sub-panels. Every save runs the before-save checks first and writes an
' event log entry afterwards. Extended fields are built once at run time from a database function.
Imports ObdaBex.Database
Imports ObdaBex.Functions
Imports ObdaBex.Reporting
Imports ObdaBex.Utilities
Imports ObdaBex.Workspace
Imports ObdaBex.Workspace.Classes
Imports DevExpress.XtraBars
Imports System.ComponentModel

Partial Public Class frmPerson
    Inherits ElreVexEditForm

    ''' <summary>
    ''' The getter reads TM.PrimaryKeyValue, not _PersonId, so it reflects whatever key TM holds
    ''' after a save or reopen. An empty key gives Nothing; any other key is converted with CType,
    ''' which throws if the text is not numeric.
    ''' </summary>
    Public Overloads Property PersonId As Long?
        Get
            If TM.PrimaryKeyValue = "" Then
                Return Nothing
            Else
                Return CType(TM.PrimaryKeyValue, Long)
            End If
        End Get
        Set(value As Long?)
            _PersonId = value

            ' Skipping this in design mode keeps the designer from running database commands when
            ' the property is serialized.
            If Not Me.DesignMode Then
                ' TM gets Common before either command is issued, so both commands run against the
                ' form's own Common.
                TM.Common = Common
                ' For example, PersonId = 42 sets PrimaryKeyValue to "42" and issues Command(2).
                ' Nothing leaves the key untouched and issues Command(0).
                If _PersonId.HasValue Then
                    TM.PrimaryKeyValue = value.Value.ToString
                    TM.Command(2)
                Else
                    TM.Command(0)
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' Besides storing the flag, the setter strips taskbar, icon, minimize and maximize from a
    ''' modal window and passes the matching mode to the Cases view.
    ''' </summary>
    Public Property ShowModal As Boolean
        Get
            Return _ShowModal
        End Get
        Set(value As Boolean)
            _ShowModal = value
            Me.ShowInTaskbar = Not _ShowModal
            Me.MinimizeBox = Not _ShowModal
            Me.MaximizeBox = Not _ShowModal
            Me.ShowIcon = Not _ShowModal
            If _ShowModal Then
                Cases.CaseOpenModal = ModalType.Modal
            Else
                Cases.CaseOpenModal = ModalType.Modeless
            End If
        End Set
    End Property

    ''' <summary>
    ''' Only the visibility of the pb_data_check_required bar item follows this flag. Clicking that
    ''' item offers to clear the flag.
    ''' </summary>
    Public Property DataCheckRequested As Boolean
        Get
            Return _DataCheckRequested
        End Get
        Set(value As Boolean)
            _DataCheckRequested = value
            If _DataCheckRequested = True Then
                pb_data_check_required.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            Else
                pb_data_check_required.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            End If
        End Set
    End Property

    ''' <summary>
    ''' Read only in TM_TM_Post_Bind, so it must be set before data is bound for the case list to be
    ''' initialized.
    ''' </summary>
    <Browsable(False)>
    Public Property ShowCaseList As Boolean
        Get
            Return _ShowCaseList
        End Get
        Set
            _ShowCaseList = Value
        End Set
    End Property

    ''' <summary>
    ''' Like ShowCaseList, it takes effect only if it is set before the next bind.
    ''' </summary>
    <Browsable(False)>
    Public Property ShowCommunicationList As Boolean
        Get
            Return _ShowCommunicationList
        End Get
        Set
            _ShowCommunicationList = Value
        End Set
    End Property

    Private Sub TM_TM_Post_Bind(source As Object, e As ObdaBex.Database.TransactionManager.DataSetEventArgs) Handles TM.TM_Post_Bind
        Dim bNewRecord As Boolean

        If PersonId Is Nothing Then
            bNewRecord = True
        Else
            bNewRecord = False
        End If

        ' The lists are refreshed on every bind, both for new and for existing records.
        Call EmployerList()
        Call AdEarningsList()
        Call RealEstateList()
        Call MovablePropertyList()
        Call AssetsList()
        Call LeadershipList()

        Call DataList()
        Call DocumentInfo()


        ' The communication and case views and the data-check flag all need a stored id, so a new
        ' record skips them.
        If PersonId IsNot Nothing Then
            If ShowCommunicationList Then
                Communication.PersonId = PersonId
                Communication.Initialize()
            End If

            If ShowCaseList Then
                Cases.PersonId = PersonId
                Cases.Initialize()
            End If

            DataCheckRequested = DBNullBool(mdlPerson.GetPersonValue(PersonId.Value, "data_check_requested"))
        End If

        ' Visibility runs last so the enabled states use the freshly bound type and key.
        Call Visibility()

    End Sub

    Private Sub PersonType_OnIdChanged(sender As Object, e As EventArgs) Handles PersonType.OnIdChanged
        Call PersonTypeChanged()
    End Sub

    Private Sub PersonTypeChanged()
        Dim nPersonTypeId As Nullable(Of Long)
        Dim bCompany As Boolean

        nPersonTypeId = PersonType.ID

        If nPersonTypeId.HasValue Then
            bCompany = Not nPersonTypeId.HasValue
        Else
            bCompany = True
        End If


        Call Visibility()

        ' The mark lookup runs only when a type is selected. With no type, only Visibility is
        ' applied.
        If (nPersonTypeId.HasValue) AndAlso (nPersonTypeId.HasValue) Then
            Dim sSQL As String
            Dim params(0) As ObdaBex.Database.DatabaseLayerParameter
            Dim dRow As DataRow
            Dim sPersonTypeMark As String

            sSQL = "SELECT mark FROM person_type WHERE id=@id"
            params(0) = New ObdaBex.Database.DatabaseLayerParameter("@id", ObdaBex.Database.Types.DatabaseLayerDBType.Number)
            params(0).Value = nPersonTypeId.Value
            dRow = Common.GetDataRow(sSQL, params)

            ' If no row is found, panel visibility, label text and heights stay as they were.
            If (Not dRow Is Nothing) Then
                PanelName.Visible = True

                sPersonTypeMark = DBNullStr(dRow(0))

                ' All four sub-panels are hidden first, so that only the pair for the mark becomes
                ' visible. A mark other than "P" or "C" leaves all four hidden and the label and
                ' heights unchanged.
                PanelAdditionalDataPerson.Visible = False
                PanelAdditionalDataCompany.Visible = False
                PanelAssetPerson.Visible = False
                PanelAssetCompany.Visible = False

                Select Case sPersonTypeMark
                    Case "P"
                        PanelAdditionalDataPerson.Visible = True

                        PanelAssetPerson.Visible = True
                        lblName.Text = "Ime i prezime"
                        ' The container heights are copied from the chosen sub-panel, so the
                        ' assets panel can be placed right below it.
                        PanelAdditionalData.Height = PanelAdditionalDataPerson.Height
                        PanelAsset.Height = PanelAssetPerson.Height
                    Case "C"
                        PanelAdditionalDataCompany.Visible = True

                        PanelAssetCompany.Visible = True
                        lblName.Text = "Naziv"
                        PanelAdditionalData.Height = PanelAdditionalDataCompany.Height
                        PanelAsset.Height = PanelAssetCompany.Height
                End Select

                ' For example, with PanelAdditionalData at Top 100 and Height 240, PanelAsset
                ' moves to Top 350.
                PanelAsset.Top = PanelAdditionalData.Top + PanelAdditionalData.Height + 10
            End If
        End If
    End Sub

    ''' <summary>
    ''' Uses two conditions. bPersonTypeSelected is true when a type is chosen. bCompany is true
    ''' only when the record already has a key and a type is chosen. Basic identity and address
    ''' fields need only the first condition. Contacts, communication, cases, assets, company data
    ''' and the record buttons need the second.
    ''' </summary>
    Private Sub Visibility()
        Dim bPersonTypeSelected As Boolean
        Dim bCompany As Boolean
        Dim bNew As Boolean

        bPersonTypeSelected = PersonType.IdExists
        bNew = Me.TM.PrimaryKeyValue = ""
        bCompany = Not bNew AndAlso bPersonTypeSelected

        ' ne moze se mijenjati tip ako je vec unesena osoba
        PersonType.Enabled = Not bCompany

        ' ime ne moze biti unesen tip nije unesen ili osoba ili firma nije vec prethodno unesena
        txtName.Enabled = bPersonTypeSelected

        ' adresa osoba
        Address.Enabled = bPersonTypeSelected
        City.Enabled = bPersonTypeSelected
        ResidenceAddress.Enabled = bPersonTypeSelected
        ResidenceCity.Enabled = bPersonTypeSelected

        ' OIB je stavljen da se moze azurirati uvijek
        IdNumber.Enabled = bPersonTypeSelected

        ' pb_info_data_add is assigned again further down, and that later assignment sets its
        ' final state, which follows bCompany.
        pb_info_data_add.Enabled = bPersonTypeSelected

        ' kontakti se mogu uvesti samo ako je osoba vec snimljena
        InfoPhone.Enabled = bCompany
        InfoCellPhone.Enabled = bCompany
        InfoEmail.Enabled = bCompany

        PanelCommunication.Enabled = bCompany

        PanelCase.Enabled = bCompany

        menu_phone.Enabled = bCompany
        menu_email.Enabled = bCompany
        menu_sms.Enabled = bCompany


        PanelAssetPerson.Enabled = bCompany
        PanelAssetCompany.Enabled = bCompany


        PanelAdditionalDataCompany.Enabled = bCompany
        pb_info_data_add.Enabled = bCompany

        pb_add_record.Enabled = bCompany
        pb_record_history.Enabled = bCompany


        'ReadOnly i linked lookUpEdit
        Address.ReadOnly = bCompany
        City.CentryReadOnly = bCompany
        City.CentryEnabledEntry = Not bCompany

        ResidenceAddress.ReadOnly = bCompany
        ResidenceCity.CentryReadOnly = bCompany
        ResidenceCity.CentryEnabledEntry = Not bCompany


    End Sub

    ''' <summary>
    ''' All three contact editors share the PopUpData popup. It is attached to each editor just
    ''' before that editor's popup opens.
    ''' </summary>
    Private Sub InfoPhone_QueryPopUp(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles InfoPhone.QueryPopUp
        InfoPhone.Properties.PopupControl = PopUpData
    End Sub

    Private Sub InfoCellPhone_QueryPopUp(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles InfoCellPhone.QueryPopUp
        InfoCellPhone.Properties.PopupControl = PopUpData
    End Sub

    Private Sub InfoEmail_QueryPopUp(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles InfoEmail.QueryPopUp
        InfoEmail.Properties.PopupControl = PopUpData
    End Sub

    ''' <summary>
    ''' The window caption follows the name as it is typed.
    ''' </summary>
    Private Sub txtName_EditValueChanged(sender As Object, e As EventArgs) Handles txtName.EditValueChanged
        Me.Text = txtName.Text

        RaiseChanged(sender)
    End Sub

    Public Overloads Function IsValidEntry() As Boolean
        ' Only the name is checked here. The type and OIB are checked in ElreVexOnBeforeSaveData.
        IsValidEntry = CheckRequired(txtName)
    End Function

    ''' <summary>
    ''' Returns True without saving anything when no type is selected. Otherwise, a negative result
    ''' from TM.Command(4) is reported as failure.
    ''' </summary>
    Public Overloads Function Save() As Boolean
        Save = True

        If Not PersonType.IdExists Then
            Return True
        Else
            If TM.Command(4) < 0 Then
                Save = False
            Else
                Save = True
            End If
        End If
    End Function

    Public ReadOnly Property HasChanges As Boolean
        Get
            Return TM.HasChanges()
        End Get
    End Property

    Private Sub barBtnClose_ItemClick(sender As Object, e As ItemClickEventArgs) Handles barBtnClose.ItemClick
        Me.Close()
    End Sub

    Private Sub barBtnSave_ItemClick(sender As Object, e As ItemClickEventArgs) Handles barBtnSave.ItemClick
        ' The mode is taken before saving, because a successful insert gives TM a key. Checking
        ' afterwards would therefore log an insert as an update.
        Dim eActionMode As eActionMode

        If TM.PrimaryKeyValue <> "" Then
            eActionMode = mdlEnumerators.eActionMode.UPDATE
        Else
            eActionMode = mdlEnumerators.eActionMode.INSERT
        End If

        ' A modal form uses its own transaction path and sets DialogResult OK only when the save
        ' succeeds. A modeless form uses EditWindowSaveAction.
        If ShowModal Then
            If SaveDataModal(True) Then
                Me.DialogResult = DialogResult.OK
            End If
        Else
            EditWindowSaveAction(True)
        End If
        ' Logs only when a key exists after the save, so an insert that produced no key writes no
        ' log entry.
        If TM.PrimaryKeyValue <> "" Then
            CreateEventLog(mdlEnumerators.DataObjectType.Person, eActionMode, CType(TM.PrimaryKeyValue, Long), 0, "")
        End If
    End Sub

    Private Sub menu_save_continue_ItemClick(sender As Object, e As ItemClickEventArgs) Handles menu_save_continue.ItemClick
        Dim eActionMode As eActionMode

        If TM.PrimaryKeyValue <> "" Then
            eActionMode = mdlEnumerators.eActionMode.UPDATE
        Else
            eActionMode = mdlEnumerators.eActionMode.INSERT
        End If

        ' Same flow as the save button, but passes False so the form stays open after saving.
        If ShowModal Then
            SaveDataModal(False)
        Else
            EditWindowSaveAction(False)
        End If
        If TM.PrimaryKeyValue <> "" Then
            CreateEventLog(mdlEnumerators.DataObjectType.Person, eActionMode, CType(TM.PrimaryKeyValue, Long), 0, "")
        End If
    End Sub

    ''' <summary>
    ''' Calls the before-save handler directly, so the duplicate, required-field and OIB checks
    ''' apply here as well. Command(4) then runs inside a transaction, and a negative result rolls
    ''' it back. If ElreVexTransactionManager is Nothing, the transaction is committed without a
    ''' command.
    ''' </summary>
    Overloads Function SaveDataModal(Optional SaveAndClose As Boolean = True) As Boolean
        Dim cancel As Boolean
        Try
            cancel = False
            frmPerson_ElreVexOnBeforeSaveData(Me, New ElreVexEventArgs(), cancel)
            If cancel Then
                Return False
            End If
            ElreVexDatabaseLayer.BeginTransaction()
            If Not ElreVexTransactionManager Is Nothing Then
                If ElreVexTransactionManager.Command(4) < 0 Then
                    cancel = True
                End If
            End If
            If cancel Then
                ElreVexDatabaseLayer.RollbackTransaction()
                Return False
            End If
            ElreVexDatabaseLayer.CommitTransaction()
            ' The after-save handler is also called directly, which reapplies Visibility for the
            ' now-saved record.
            frmPerson_ElreVexOnAfterSaveData(Me, New ElreVexEventArgs())
            ' With SaveAndClose False, the saved key is reopened so the form shows the stored
            ' state. Otherwise the form closes.
            If Not SaveAndClose AndAlso Not ElreVexTransactionManager Is Nothing Then
                OpenData(ElreVexTransactionManager.PrimaryKeyValue)
                Return True
            End If
            Me.Close()
            Return True
        Catch ex As Exception
            ' Any exception rolls back the transaction and is rethrown with the same message,
            ' keeping the original as the inner exception.
            ElreVexDatabaseLayer.RollbackTransaction()
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    Private Sub frmPerson_ElreVexOnAfterNewData(sender As Object, e As ElreVexEventArgs) Handles Me.ElreVexOnAfterNewData
        Dim params() As ObdaBex.Database.DatabaseLayerParameter
        Dim sSQL As String
        Dim dRow As DataRow

        ' Prefills a new record from phone_book only when the form was opened with a phone_book_id
        ' parameter. If no row matches, the fields stay empty.
        If (Not Me.Parameters Is Nothing) AndAlso (Not Me.Parameters.GetItemByKey("phone_book_id") Is Nothing) Then
            mdlFunctions.AddDabaseLayerParameter(params, "id", _
                ObdaBex.Database.Types.DatabaseLayerDBType.Number, _
                Me.Parameters.GetItemByKey("phone_book_id").Value)

            sSQL = "SELECT * FROM phone_book WHERE id=@id"
            dRow = mdlVariables.Common.GetDataRow(sSQL, params)
            If Not dRow Is Nothing Then
                txtName.Text = DBNullStr(dRow("name"))
                Address.Text = DBNullStr(dRow("address"))
            End If
        End If
    End Sub
    Private Sub frmPerson_ElreVexOnAfterSaveData(ByVal sender As Object, ByVal e As ObdaBex.Workspace.Classes.ElreVexEventArgs) Handles Me.ElreVexOnAfterSaveData
        Call Visibility()
    End Sub

    Private Sub frmPerson_ElreVexOnBeforeFormClosing(ByVal sender As Object, ByVal e As ObdaBex.Workspace.Classes.ElreVexEventArgs, ByRef cancel As Boolean) Handles Me.ElreVexOnBeforeFormClosing
        Dim result As Integer

        ' Answering Yes saves and logs, and Cancel keeps the form open. Any other answer lets the
        ' form close without saving.
        If CType(sender, ElreVexEditForm).IsDataChanged Then
            result = MsgBox("Podaci o osobi su izmjenjeni. Spremiti promjene?", MsgBoxStyle.OkCancel Or MsgBoxStyle.AbortRetryIgnore Or MsgBoxStyle.DefaultButton3)
            If result = System.Windows.Forms.DialogResult.Yes Then
                ' The mode is taken before SaveData for the same reason as in the save button
                ' handler.
                Dim eMode As eActionMode = If(TM.PrimaryKeyValue <> "", eActionMode.UPDATE, eActionMode.INSERT)
                Call SaveData(True)
                If TM.PrimaryKeyValue <> "" Then
                    CreateEventLog(mdlEnumerators.DataObjectType.Person, eMode, CType(TM.PrimaryKeyValue, Long), 0, "")
                End If
            ElseIf result = System.Windows.Forms.DialogResult.Cancel Then
                cancel = True
            End If
        End If
    End Sub

    Private Sub frmPerson_ElreVexOnBeforeOpenData(ByVal sender As Object, ByVal e As ObdaBex.Workspace.Classes.ElreVexEventArgs, ByVal id As Object) Handles Me.ElreVexOnBeforeOpenData
        ' The extended-field controls are registered with ElreVexTransactionManager here, before
        ' data is opened.
        Call GenerateExtFields()
    End Sub


    Private Sub frmPerson_ElreVexOnBeforeSaveData(ByVal sender As Object, ByVal e As ObdaBex.Workspace.Classes.ElreVexEventArgs, ByRef cancel As Boolean) Handles Me.ElreVexOnBeforeSaveData
        Dim nPersonId As Nullable(Of Long)

        ' The duplicate check runs only for a record without a key. If IsPersonExists leaves
        ' nPersonId with a value, the form switches to that existing person and the save is
        ' cancelled.
        If TM.PrimaryKeyValue = "" Then
            nPersonId = Nothing
            If IsPersonExists(nPersonId, txtName.Text, IdNumber.Text, IdNumber2.Text) Then
                ' Postoji osoba sa navedenim podacima. Zatvorit cemo ovaj ekran i otvoriti stari.
                ShowMessage("Osoba sa tim podacima već postoji u sustavu. Unos nove osobe će se zatvoriti i otvoriti će se postojeća osoba.", "")
                cancel = True
                If nPersonId.HasValue Then
                    DataID = nPersonId.Value.ToString()
                    OpenData(nPersonId.Value)
                End If
                Exit Sub
            End If
        End If

        ' Type and name are checked before OIB, so at most one message is shown and missing data
        ' takes precedence.
        If (Not PersonType.IdExists) OrElse (Not IsFieldValueValid(txtName)) = True Then
            cancel = True
            ShowMessage("Popunite sve potrebne podatke", "")
        ElseIf Not IsPersonIdNumberValid(IdNumber.Text) Then
            ShowMessage("Neispravan OIB.", "")
            cancel = True
        End If
    End Sub

    Private Sub frmPerson_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Both sub-panel pairs are moved into their containers at 0,0 so they overlap.
            ' PersonTypeChanged then selects between them by visibility alone.
            PanelAdditionalData.Controls.Add(PanelAdditionalDataPerson)
            PanelAdditionalData.Controls.Add(PanelAdditionalDataCompany)

            PanelAsset.Controls.Add(PanelAssetPerson)
            PanelAsset.Controls.Add(PanelAssetCompany)

            PanelAdditionalDataPerson.Location = New Point(0, 0)
            PanelAdditionalDataCompany.Location = New Point(0, 0)

            PanelAssetPerson.Location = New Point(0, 0)
            PanelAssetCompany.Location = New Point(0, 0)

            Me.Communication.Dock = DockStyle.Fill
            Call Visibility()

        Catch ex As Exception
            ' Load failures are reported through Errors.Message instead of being propagated.
            Call Errors.Message(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' The e-mail, SMS and phone menu items pass the action to the Communication control.
    ''' Visibility enables them only for a saved record.
    ''' </summary>
    Private Sub menu_email_ItemClick(sender As Object, e As ItemClickEventArgs) Handles menu_email.ItemClick
        Call Me.Communication.SendMail()
    End Sub

    Private Sub menu_sms_ItemClick(sender As Object, e As ItemClickEventArgs) Handles menu_sms.ItemClick
        Call Me.Communication.SendSMS()
    End Sub

    Private Sub menu_phone_ItemClick(sender As Object, e As ItemClickEventArgs) Handles menu_phone.ItemClick
        Call Me.Communication.PhoneCall()
    End Sub

    Private Sub pb_record_history_Click(sender As Object, e As EventArgs) Handles pb_record_history.Click
        Try
            ' The history view is loaded for the current PersonId. Errors are shown rather than
            ' thrown.
            PersonHistory.PersonId = PersonId
            PersonHistory.Initialize()
        Catch ex As Exception
            Call Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub pb_add_record_Click(sender As Object, e As EventArgs) Handles pb_add_record.Click
        Try
            Dim frm As New Centry.frmPersonRecordChange


            ' The dialog gets the same Common and the current key text. After OK, its address and
            ' city values are copied back into this form's read-only fields.
            frm.TM.Common = Common
            frm.PersonId = TM.PrimaryKeyValue

            If frm.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                Address.Text = frm.Address.Text
                City.ID = frm.City.ID

                ResidenceAddress.Text = frm.ResidenceAddress.Text
                ResidenceCity.ID = frm.ResidenceCity.ID
            End If

        Catch ex As Exception
            Call Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub pb_data_check_required_ItemClick(sender As Object, e As ItemClickEventArgs) Handles pb_data_check_required.ItemClick
        Try
            ' Clears the flag only after the user confirms. The local flag and button change only
            ' when MarkPersonForDataCheck reports success.
            If MsgBox("Maknuti oznaku provjere podataka?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) <> MsgBoxResult.Yes Then Exit Sub

            If mdlPerson.MarkPersonForDataCheck(PersonId, False) Then
                DataCheckRequested = False
            End If
        Catch ex As Exception
            Call Errors.Message(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' The sender argument is not passed on. The event always reports Me with empty EventArgs.
    ''' </summary>
    Private Sub RaiseChanged(sender As Object)
        RaiseEvent OnDataChanged(Me, New System.EventArgs)
    End Sub

    Public Delegate Sub OnDataChangedEventHandler(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' One handler covers the ID number, address and contact editors, so every one of them raises
    ''' OnDataChanged the same way.
    ''' </summary>
    Private Sub IdNumber2_EditValueChanged(sender As Object, e As EventArgs) Handles _
    IdNumber2.EditValueChanged, IdNumber.EditValueChanged, ResidenceAddress.EditValueChanged, _
    InfoCellPhone.EditValueChanged, InfoEmail.EditValueChanged, InfoPhone.EditValueChanged, _
    Address.EditValueChanged

        RaiseChanged(sender)
    End Sub

    ''' <summary>
    ''' The lookup controls report changes through OnIdChanged instead of EditValueChanged, so they
    ''' have their own handler.
    ''' </summary>
    Private Sub City_OnIdChanged(sender As Object, e As EventArgs) Handles DebtorStatus.OnIdChanged, City.OnIdChanged, ImportanceStatus.OnIdChanged, ResidenceCity.OnIdChanged, PersonBehavior.OnIdChanged
        RaiseChanged(sender)
    End Sub

    Private Sub GenerateExtFields()
        Dim dtbExtFields As DataTable

        ' This guard means the fields are built only once per form, however often data is opened.
        If bExtFieldsGenerated Then Return

        PanelExtFields.Controls.Clear()

        dtbExtFields = New DataTable
        ' Each returned row describes one field through its "caption", "field" and "format"
        ' columns.
        dtbExtFields = Common.GetDataTable("SELECT * FROM getPersonExtendedFields()")

        If Not dtbExtFields Is Nothing Then
            iExtFieldsCount = dtbExtFields.Rows.Count
        Else
            iExtFieldsCount = 0
        End If

        ' With zero rows, or no table at all, no controls are created. The flag is still set at
        ' the end, so the query is not repeated.
        If iExtFieldsCount > 0 Then
            bExtFieldsGenerated = True

            Dim dRow As DataRow
            Dim lbl As ElreVexSpaceLabel = Nothing
            Dim cnt As Control = Nothing
            Dim nTop As Integer = 0
            Dim sFields As String = ""
            Dim sField As String = ""
            Dim sFormat As String = ""
            Dim nTabIndex As Integer = 0

            For Each dRow In dtbExtFields.Rows
                sFields &= "," & DBNullStr(dRow("field"))
            Next dRow

            ' Mid from position 2 drops the leading comma. For example, fields tex_a and num_b
            ' give ",tex_a,num_b", which becomes "tex_a,num_b".
            sFields = Mid(sFields, 2)

            ' Each row adds a label at Left 0 and an editor at Left 205, on the same Top. Rows are
            ' spaced 25 pixels apart, so the third row sits at Top 50.
            For Each dRow In dtbExtFields.Rows
                lbl = New ElreVexSpaceLabel
                lbl.Text = dRow("caption").ToString()
                lbl.Left = 0
                lbl.Width = 200
                lbl.Top = nTop
                PanelExtFields.Controls.Add(lbl)

                sFormat = Trim(DBNullStr(dRow("format")))
                sField = Trim(DBNullStr(dRow("field")))

                ' The editor type comes from the first three letters of the field name, in any
                ' case. For example, "num_income" gets a calc edit and "Dat_birth" gets a date
                ' edit.
                Select Case UCase(Mid(sField, 1, 3))
                    Case "TEX"
                        Dim txt As New ElreVexTextEdit
                        cnt = txt
                        With txt
                            .Properties.MaxLength = 100
                            .Width = 150
                            .EnterMoveNextControl = True
                            ElreVexTransactionManager.SettmDataFormatting(txt, ObdaBex.Database.TransactionManager.DataFormatting.None)
                            ElreVexTransactionManager.SettmBindableProperty(txt, "EditValue")
                        End With
                    Case "NUM"
                        Dim calc As New ElreVexCalcEdit
                        cnt = calc
                        ' A non-empty format is applied as display format, edit format and edit
                        ' mask together. An empty format keeps the editor's defaults.
                        If sFormat <> "" Then
                            With calc.Properties
                                .DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                                .DisplayFormat.FormatString = sFormat
                                .EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                                .EditFormat.FormatString = sFormat
                                .EditMask = sFormat
                            End With
                        End If
                        With calc
                            .Width = 150
                            .EnterMoveNextControl = True
                            ElreVexTransactionManager.SettmDataFormatting(calc, ObdaBex.Database.TransactionManager.DataFormatting.Number)
                            ElreVexTransactionManager.SettmBindableProperty(calc, "EditValue")
                        End With
                    Case "DAT"
                        Dim date_ As New ElreVexDateEdit
                        cnt = date_
                        If sFormat <> "" Then
                            With date_.Properties
                                .DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
                                .DisplayFormat.FormatString = sFormat
                                .EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
                                .EditFormat.FormatString = sFormat
                                .EditMask = sFormat
                            End With
                        End If
                        With date_
                            .Width = 150
                            .EnterMoveNextControl = True
                            ElreVexTransactionManager.SettmDataFormatting(date_, ObdaBex.Database.TransactionManager.DataFormatting.DateTime)
                            ElreVexTransactionManager.SettmBindableProperty(date_, "EditValue")
                        End With
                    Case "BIT"
                        Dim chk As New ElreVexCheckEdit
                        cnt = chk
                        With chk
                            .Text = ""
                            .Width = 30
                            .EnterMoveNextControl = True
                            ElreVexTransactionManager.SettmDataFormatting(chk, ObdaBex.Database.TransactionManager.DataFormatting.Boolean)
                            ElreVexTransactionManager.SettmBindableProperty(chk, "Checked")
                        End With
                End Select

                ' Tab indexes start at 1 and follow row order, so Enter moves through the fields
                ' top to bottom.
                nTabIndex += 1

                cnt.Left = 205
                cnt.Top = nTop
                cnt.TabIndex = nTabIndex
                PanelExtFields.Controls.Add(cnt)

                ' Each editor is bound to the column of the same name and used in insert, select
                ' and update, so its value is loaded and saved along with the person record.
                With ElreVexTransactionManager
                    .SettmColumnName(cnt, sField)
                    .SettmUseInInsert(cnt, True)
                    .SettmUseInSelect(cnt, True)
                    .SettmUseInUpdate(cnt, True)
                End With

                nTop += 25
            Next dRow
        End If
        bExtFieldsGenerated = True
    End Sub

End Class
