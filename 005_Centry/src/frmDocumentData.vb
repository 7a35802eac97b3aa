' Edits one contact entry of a person: an e-mail address or a mobile, phone or fax number, bound
' through the TM transaction manager. Before a new record is bound, TM_TM_Pre_Bind takes preset
' values from TM's defaults. The load handler then fills the type lookup and, for an existing
' record, reads its person and logs the opening. Saving validates the input, rejects a name the
' person already has, saves through TM and logs an insert or update. Changing the type switches
' the text box between e-mail and phone formatting.
Imports ObdaBex.Database
Imports ObdaBex.Database.Types
Imports ObdaBex.Functions
Imports ObdaBex.Workspace

Public Class frmDocumentData
    ''' <summary>
    ''' Set from the block_data_type default before binding; on load it disables the type lookup for
    ''' a new record.
    ''' </summary>
    Dim bBlockDataType As Boolean = False
    Dim PersonId As Int64

    Private Sub pb_spremi_Click(sender As Object, e As EventArgs) Handles pb_spremi.Click

        ' Both a type and a non-empty text are required; text of only spaces passes this check and
        ' is trimmed below.
        If Data_Type.EditValue Is Nothing OrElse Naziv.Text = "" Then
            ShowMessage("Odredite vrstu podatka i podatak.", "")
            Naziv.Focus()
            Exit Sub
        End If

        ' Check e-mail address
        Dim currentDataType As String = DBNullStr(Data_Type.EditValue)
        Dim value As String = Trim(Naziv.Text)
        ' Only type E is checked as an e-mail; mobile, phone and fax values are accepted as typed.
        If (currentDataType = "E") AndAlso (Not value.IsValidEmail()) Then
            ShowMessage("Neispravno unešena e-mail adresa.", "")
            Exit Sub
        End If

        ' Provjeri da li već postoji unešeni telefonski broj ili e-mail adresa
        Dim query As String = "SELECT count(*) FROM person_data WHERE person_id = @person_id AND name = @name"
        Dim dbParams() As DatabaseLayerParameter = Nothing

        AddDabaseLayerParameter(dbParams, "person_id", DatabaseLayerDBType.Number, PersonId)
        AddDabaseLayerParameter(dbParams, "name", DatabaseLayerDBType.String, Trim(Naziv.Text))
        ' An edit that keeps its name (case and spaces aside, as SQL compares) would count this record itself.
        Dim sameAsStored As Boolean = TM.PrimaryKeyValue <> "" AndAlso String.Compare(Trim(DBNullStr(Common.GetSingleValue(TM.TableViewName, "name", TM.PrimaryKeyValue, "", ""))), value, True) = 0
        ' The count query runs only for a new record or a changed name; any match for this person,
        ' whatever its type, blocks the save.
        If (Not sameAsStored) AndAlso Common.GetSingleValue(query, dbParams) > 0 Then
            ShowMessage("Odabrani broj je već unešen za osobu.", "")
            Exit Sub
        End If

        Dim actionMode As eActionMode

        ' The mode is taken before saving, while an empty key still marks a new record.
        If TM.PrimaryKeyValue <> "" Then
            actionMode = eActionMode.UPDATE
        Else
            actionMode = eActionMode.INSERT
        End If

        ' A negative result from Save stops here, so the form stays open and no event is logged.
        If TM.Command(TransactionManager.CommandType.Save) < 0 Then
            Exit Sub
        End If

        Dim po As Long

        ' The person is read back from the saved row; if it does not parse as a number, the event
        ' is logged with person 0 and no object name.
        If Long.TryParse(Common.GetSingleValue(TM.TableViewName, "person_id", TM.PrimaryKeyValue, "", "").ToString, po) Then
            CreateEventLog(DataObjectType.PersonData, actionMode, CLng(TM.PrimaryKeyValue), po, "person")
        Else
            CreateEventLog(DataObjectType.PersonData, actionMode, CLng(TM.PrimaryKeyValue), 0, "")
        End If

        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub frmDocumentData_Load(sender As Object, e As EventArgs) Handles MyBase.Load


        Dim dt As New DataTable

        dt.Columns.Add("id")
        dt.Columns.Add("name")

        ' The ids are the stored codes: E drives the e-mail check and formatting, while C, P and F
        ' all get phone formatting.
        dt.Rows.Add("E", "E-mail")
        dt.Rows.Add("C", "Mobitel")
        dt.Rows.Add("P", "Telefon")
        dt.Rows.Add("F", "Fax")

        Data_Type.Properties.DataSource = dt


        If TM.PrimaryKeyValue = "" Then

            If TM.GetDefaultValue("data_type") IsNot Nothing Then Data_Type.Focus()

            ' The lookup is disabled only if TM_Pre_Bind has already run and found
            ' block_data_type.
            If bBlockDataType Then
                Data_Type.Enabled = False
                Naziv.Focus()
            End If

        Else

            Dim po As Long

            ' PersonId is set only when the stored person_id parses; otherwise it stays 0 for the
            ' duplicate check.
            If Long.TryParse(Common.GetSingleValue(TM.TableViewName, "person_id", TM.PrimaryKeyValue, "", "").ToString, po) Then
                PersonId = po
                CreateEventLog(DataObjectType.PersonData, eActionMode.OPEN, CLng(TM.PrimaryKeyValue), po, "person")
            Else
                CreateEventLog(DataObjectType.PersonData, eActionMode.OPEN, CLng(TM.PrimaryKeyValue), 0, "")
            End If

        End If

    End Sub

    Private Sub TM_TM_Pre_Bind(source As Object, e As ObdaBex.Database.TransactionManager.DataSetEventArgs) Handles TM.TM_Pre_Bind

        ' Presets apply only to a new record; each one used is removed from TM.DefaultValues, so a
        ' later GetDefaultValue for it returns Nothing.
        If TM.PrimaryKeyValue = "" Then
            If TM.GetDefaultValue("data_type") IsNot Nothing Then
                TM.SettmDefaultValue(Data_Type, TM.GetDefaultValue("data_type").ToString)
                TM.DefaultValues.Remove("data_type")
            End If

            If TM.GetDefaultValue("block_data_type") IsNot Nothing Then
                bBlockDataType = True
                TM.DefaultValues.Remove("block_data_type")
            End If

            If TM.GetDefaultValue("name") IsNot Nothing Then
                TM.SettmDefaultValue(Naziv, TM.GetDefaultValue("name").ToString)
                TM.DefaultValues.Remove("name")
            End If

            If TM.GetDefaultValue("person_id") IsNot Nothing Then
                ' PersonId is set here for new records (on load for existing ones), and it feeds
                ' the duplicate check in pb_spremi_Click.
                PersonId = CLng(TM.GetDefaultValue("person_id"))
            End If

        End If

    End Sub

    Private Sub Data_Type_EditValueChanged(sender As Object, e As EventArgs) Handles Data_Type.EditValueChanged
        Try
            ' A cleared lookup leaves EditValue as Nothing, which reads as an empty id.
            Dim dataTypeId As String = DBNullStr(Data_Type.EditValue)
            ' For example, picking F (Fax) or clearing the lookup both give phone formatting.
            If dataTypeId = "E" Then
                Naziv.ElreVexTextType = Enumerators.ElreVexTextFormatType.Email
            Else
                Naziv.ElreVexTextType = Enumerators.ElreVexTextFormatType.PhoneNumber
            End If
        Catch ex As Exception
            ' Any exception is reported through Errors.Message instead of propagating out of the
            ' handler.
            Errors.Message(ex, True)
        End Try
    End Sub
End Class
