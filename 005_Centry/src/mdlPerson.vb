' Person helpers: a duplicate check for a new person against fields chosen in the config,
' validation of an 11-digit identification number by a mod-11 check digit, modal dialogs for
' picking, editing and adding people and their data, and small reads and updates on the person and
' person_data tables. Both checks reload the config settings on each call, so config table changes
' take effect on the next call. Database work goes through the shared Common layer with named
' parameters. The dialog helpers hand off to EditRecord or EditFormEditRecord and turn their
' results into an id or a DialogResult.
Imports System.Text.RegularExpressions
Imports ObdaBex.Database
Imports ObdaBex.Functions
Imports ObdaBex.Workspace
Imports ObdaBex.Workspace.Classes

Module mdlPerson

    ''' <summary>
    ''' Checks the fields listed in the semicolon-separated NewPersonCheck setting, in that order,
    ''' and stops at the first one that matches an existing person. On a match it writes that
    ''' person's id into the ByRef PersonId and returns True. For example, "ID_NUMBER;NAME" with an
    ''' empty IdNumber skips straight to the name lookup.
    ''' </summary>
    Public Function IsPersonExists(ByRef PersonId As Long?,
                                   Optional Name As String = "",
                                   Optional IdNumber As String = "",
                                   Optional IdNumber2 As String = "") As Boolean

        Dim Settings = Centry.ModelSettings.mdlSettings.GetConfigSettings

        If Not Settings.IsNewPersonCheckActive Then Return False

        Dim FieldValue As String = ""

        For Each item In Settings.NewPersonCheck.Split(";"c)

            If Trim(item) = "" Then Continue For

            Dim Params As DatabaseLayerParameter() = Nothing

            ' Only the names NAME, ID_NUMBER and ID_NUMBER2, in any letter case and with no
            ' surrounding spaces, get a value. Any other entry leaves FieldValue empty and is
            ' skipped, so only these three names reach the SQL text.
            Select Case UCase(item)
                Case "NAME" : FieldValue = Name
                Case "ID_NUMBER" : FieldValue = IdNumber
                Case "ID_NUMBER2" : FieldValue = IdNumber2
                Case Else : FieldValue = ""
            End Select

            If Trim(FieldValue) <> "" Then

                AddDabaseLayerParameter(Params, "p", Types.DatabaseLayerDBType.String, FieldValue)

                ' The column name is the config entry as written, while the value goes in as a
                ' parameter. When several rows match, the first row's id is taken.
                Dim sql As String = "SELECT id FROM person WHERE " & item & "=@p"
                Dim tbl As DataTable = Common.GetDataTable(sql, Params)

                If tbl IsNot Nothing AndAlso tbl.Rows.Count > 0 Then
                    PersonId = tbl.Rows(0)!id
                    Return True
                End If

            End If

        Next

        Return False


    End Function


    ''' <summary>
    ''' An empty id number, or a disabled check in config, counts as valid. Otherwise the number
    ''' must be exactly 11 digits whose last digit matches the check digit computed from the first
    ''' ten.
    ''' </summary>
    Public Function IsPersonIdNumberValid(IdNumber As String) As Boolean

        IdNumber = Trim(IdNumber)

        If IdNumber = "" Then Return True

        Dim Config = ModelSettings.mdlSettings.GetConfigSettings
        If Not Config.NewPersonIdNumberCheck Then Return True


        ' check length
        If IdNumber.Length <> 11 Then Return False

        ' check is numeric
        If Not IsNumeric(IdNumber) Then Return False

        ' Standardna provjera na temelju modula 11
        Dim a, p, i As Integer
        a = 0
        p = 0
        i = 1

        ' Running value p: on the first step it is the digit plus 10, and on later steps p plus
        ' the digit. Each step takes mod 10, maps 0 to 10, doubles, then takes mod 11. Since p is
        ' 1 to 10 before doubling, the result is never 0. For "12345678903", p after each of the
        ' ten digits is 2, 8, 2, 1, 1, 3, 9, 3, 4, 8.
        Do

            a = Mid(IdNumber, i, 1)
            If i = 1 Then
                p = a + 10
            Else
                p = p + a
            End If
            p = p Mod 10
            If p = 0 Then p = 10

            p = p * 2
            p = p Mod 11
            i = i + 1

            If i = 11 Then Exit Do

        Loop

        a = Mid(IdNumber, 11, 1)
        ' The check digit is 11 minus the final p, with 10 mapped to 0, so it is always one digit.
        ' In the example, 11 - 8 = 3 matches the last digit and the number is valid.
        p = 11 - p
        If p = 10 Then p = 0
        If p = a Then
            Return True
        Else
            Return False
        End If

    End Function


    Public Function GetPerson(Optional ShowPhoneBook As Boolean = True,
                              Optional Title As String = "",
                              Optional ReturnButtonText As String = "",
                              Optional NewPersonEnabled As Boolean = True,
                              Optional ParentForm As Object = Nothing,
                              Optional TopMost As Boolean = False,
                              Optional MustHaveCase As Boolean = False) As Long?


        ' The Using block disposes the search form whichever way it closes. Closing without OK
        ' returns Nothing; otherwise the form's SelectedPersonId is returned.
        Using frmP As New frmPersonSearch
            frmP.ShowPhoneBook = ShowPhoneBook
            frmP.MustHaveCase = MustHaveCase

            If Title <> "" Then
                frmP.Text = Title
            End If

            If ReturnButtonText <> "" Then
                frmP.pb_spremi.Text = ReturnButtonText
            End If

            frmP.pb_new_person.Visible = NewPersonEnabled
            frmP.TopMost = TopMost
            frmP.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedToolWindow

            If ParentForm IsNot Nothing Then
                If frmP.ShowDialog(ParentForm) <> DialogResult.OK Then Return Nothing
            Else
                If frmP.ShowDialog <> DialogResult.OK Then Return Nothing
            End If

            Return frmP.SelectedPersonId
        End Using

    End Function

    ''' <summary>
    ''' Opens the person form modally for an existing record. A result with a value is reported as
    ''' OK, and no value as Cancel.
    ''' </summary>
    Public Function EditPersonModal(PersonId As Long) As DialogResult


        Dim RetVal As Long? = EditFormEditRecord(New Centry.frmPerson With {.ShowModal = True},
                                                 PersonId,
                                                 Nothing,
                                                 Nothing)

        If Not RetVal.HasValue Then
            Return DialogResult.Cancel
        Else
            Return DialogResult.OK
        End If

    End Function


    Public Function GetPersonValue(PersonId As Long,
                                   Optional FieldName As String = "name") As Object

        ' The field name is placed straight into the SQL text because a column name cannot be a
        ' parameter. Only a plain identifier passes, so "id_number" is accepted while "name,id" or
        ' Nothing returns Nothing without a query.
        If FieldName Is Nothing OrElse Not Regex.IsMatch(FieldName, "^[A-Za-z_][A-Za-z0-9_]*$") Then Return Nothing

        Dim Params As DatabaseLayerParameter() = Nothing
        AddDabaseLayerParameter(Params, "id", Types.DatabaseLayerDBType.Number, PersonId)


        Dim sql As String = $"SELECT {FieldName} FROm person WHERE id=@id"
        Return Common.GetSingleValue(sql, Params)


    End Function


    ''' <summary>
    ''' Returns True once ExecuteSQL returns; the row count is not checked, so an unknown id also
    ''' gives True.
    ''' </summary>
    Public Function SetPersonDataChecked(PersonDataId As Long,
                                         Checked As Boolean) As Boolean


        Dim Params As DatabaseLayerParameter() = Nothing

        AddDabaseLayerParameter(Params, "id", Types.DatabaseLayerDBType.Number, PersonDataId)
        AddDabaseLayerParameter(Params, "checked", Types.DatabaseLayerDBType.Boolean, Checked)

        Dim sql As String = ("UPDATE person_data SET checked=@checked WHERE id=@id ")
        Common.ExecuteSQL(sql, Params)

        Return True


    End Function


    Public Function SetPersonDataValid(PersonDataId As Long,
                                       Valid As Boolean) As Boolean


        Dim Params As DatabaseLayerParameter() = Nothing

        AddDabaseLayerParameter(Params, "id", Types.DatabaseLayerDBType.Number, PersonDataId)
        AddDabaseLayerParameter(Params, "valid", Types.DatabaseLayerDBType.Boolean, Valid)

        Dim sql As String = ("UPDATE person_data SET valid=@valid WHERE id=@id ")
        Common.ExecuteSQL(sql, Params)

        Return True


    End Function


    ''' <summary>
    ''' A null PersonId is passed to the SetPersonDataCheck procedure unchanged; what happens then
    ''' depends on the procedure.
    ''' </summary>
    Public Function MarkPersonForDataCheck(PersonId As Long?,
                                           MarkCheck As Boolean) As Boolean
        Dim Params As DatabaseLayerParameter() = Nothing

        AddDabaseLayerParameter(Params, "PersonId", Types.DatabaseLayerDBType.Number, PersonId)
        AddDabaseLayerParameter(Params, "DataCheck", Types.DatabaseLayerDBType.Boolean, MarkCheck)

        Common.ExecuteProc("SetPersonDataCheck", Params)
        Return True
    End Function


    ''' <summary>
    ''' Opens the document data form for a new record. The form parameters are a flat array that
    ''' starts with "person_id" and the id as text, followed by AdditionalParams in the given order.
    ''' A null PersonId returns Nothing without showing a form.
    ''' </summary>
    Public Function AddNewPersonData(PersonId As Long?,
                                      Optional ParentForm As Object = Nothing,
                                      Optional TopMost As Boolean = False,
                                      Optional AdditionalParams As String() = Nothing) As Long?

        Try

            If Not PersonId.HasValue Then Return Nothing

            Dim NewParams As String() = Nothing
            AddToArray(NewParams, "person_id")
            AddToArray(NewParams, PersonId.Value.ToString)

            If AdditionalParams IsNot Nothing AndAlso AdditionalParams.Length > 0 Then
                For Each item In AdditionalParams
                    AddToArray(NewParams, item)
                Next
            End If


            Dim DocId = EditRecord(New Centry.frmDocumentData With {.TopMost = TopMost},
                                    Nothing,
                                    ParentForm,
                                    NewParams)


            Return DocId

        Catch ex As Exception
            Errors.Message(ex, True)


        End Try

    End Function


    ''' <summary>
    ''' Opens an empty person form modally with the given parameters and returns the new person's
    ''' id, or Nothing when no record comes back.
    ''' </summary>
    Public Function AddPersonModal(Optional Parameters As ElreVexParameterCollection = Nothing) As Long?

        Dim NewPersonId As Long? = EditFormEditRecord(New Centry.frmPerson With {.ShowModal = True},
                                                      Nothing,
                                                      Nothing,
                                                      Parameters)

        If Not NewPersonId.HasValue Then Return Nothing

        Return NewPersonId

    End Function


End Module
