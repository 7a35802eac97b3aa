' Saves a recorded phone call against one or more cases of a person. On load, the audio control
' gets the recorded file. Then either the user is asked to pick a person, or the person and
' project go to PCC and the person's name and address are shown. Setting PersonId re-runs
' Visibility, so the layout follows whether a person is known. Saving needs a project and at least
' one checked case in PCC, then calls VoIPFunctions.SaveCall once per checked case and closes with
' OK.
Imports ObdaBex.Database
Imports ObdaBex.Functions
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid

Public Class frmMediaCallSave

    Private _PersonId As Long? = Nothing

    ''' <summary>
    ''' Id osobe u koju će se spremiti razgovor (kod rastuće komunikacije)
    ''' </summary>
    ''' <returns></returns>
    Public Property PersonId As Long?
        Get
            Return _PersonId
        End Get
        Set(value As Long?)
            _PersonId = value
            ' Visibility also reads WasPersonEmpty and PhoneNumber, so setting PersonId before
            ' PhoneNumber shows an empty phone label until Visibility runs again from Initialize.
            Visibility()
        End Set
    End Property

    Public Property ParentObjectId As Long? = Nothing
    ''' <summary>
    ''' Id projekta u koji će se spremiti razgovor (kod rastuće komunikacije)
    ''' </summary>
    ''' <returns></returns>
    Public Property ProjectId As Long?

    ''' <summary>
    ''' Id odabranog predmeta ukoliko je čovjek odabrao...
    ''' </summary>
    ''' <returns></returns>
    Public Property SelectedCaseList As Long()

    ''' <summary>
    ''' Telefonski broj
    ''' </summary>
    ''' <returns></returns>
    Public Property PhoneNumber As String

    ''' <summary>
    ''' Stats vezani uz poziv
    ''' </summary>
    ''' <returns></returns>
    Public Property PhoneCallInfo As MediaProtypeViewModel

    Public Property Stat As ObdaBex.VoIP.PhoneCallStat

    ''' <summary>
    ''' Set once the form has loaded without a person; from then on the person button stays visible
    ''' even after a person is picked, so the choice can be changed.
    ''' </summary>
    Private WasPersonEmpty As Boolean = False

    ''' <summary>
    ''' Inicijalizacija
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Initialize()
        ' PhoneCallInfo must be set before the form loads, because it is read here first.
        Ncontrol.AudioFileName = PhoneCallInfo.RecordedFileName

        If PersonId Is Nothing Then
            WasPersonEmpty = True
            ' After a successful pick, ChoosePerson sets PersonId and calls Initialize again, so
            ' returning avoids loading twice; if the pick is cancelled, Visibility is not run from
            ' this call.
            ChoosePerson()
            Return
        Else
            PCC.PersonId = PersonId
            PCC.ProjectId = ProjectId
        End If

        Dim strSQL As String = ""
        If PersonId IsNot Nothing Then
            strSQL = "SELECT name, address, city_name FROM vwPerson WHERE id=@id"

            'Parametri
            Dim sqlDparam As DatabaseLayerParameter() = Nothing
            AddDabaseLayerParameter(sqlDParam, "id", ObdaBex.Database.Types.DatabaseLayerDBType.Number, PersonId)

            'Osoba
            Dim dr As DataRow = Common.GetDataRow(strSQL, sqlDParam)
            ' When no row matches, the person and address labels keep whatever text they had.
            If dr IsNot Nothing Then
                InfoPerson.Text = Functions.DBNullStr(dr("name"))
                InfoAddress.Text = Functions.DBNullStr(dr("address"))
            End If
        End If

        Visibility()
    End Sub

    Private Sub frmMediaCallSave_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Initialize()

        Catch exception As Exception
            Errors.Message(exception, True)
        End Try
    End Sub

    Private Sub pb_spremi_Click(sender As Object, e As EventArgs) Handles pb_spremi.Click
        Try
            'Potrebno je određivanje projekta kod rastuće komunikacije
            If PCC.ProjectId Is Nothing Then
                ShowMessage("Odaberite projekt.", "")
                Return
            End If

            If PCC.CheckedCasesCount() <= 0 Then
                ShowMessage("Odaberite predmete.", "")
                Return
            End If

            Dim twoOrMore As Boolean = False
            Dim i As Integer = 0

            For Each CaseId As Long In PCC.GetCheckedCases()
                i += 1
                ' The flag is False only for the first case; for example, three checked cases pass
                ' False, True, True.
                If i > 1 Then twoOrMore = True
                ' Stat and PhoneCallInfo must both be set here, since their members are read for
                ' every case.
                VoIPFunctions.SaveCall(CaseId, PersonId, ParentObjectId, True, Stat.StartTime, Stat.EndTime, PhoneNumber, PhoneCallInfo.LocalPhone, Stat.State, PhoneCallInfo.RecordedFileId, twoOrMore)
            Next

            ' Reached only if every SaveCall returns; an exception partway leaves the earlier
            ' cases saved and the form open.
            Me.DialogResult = System.Windows.Forms.DialogResult.OK

        Catch exception As Exception
            Errors.Message(exception, True)
        End Try
    End Sub

#Region "Metode"

    ''' <summary>
    ''' Prikaz odgovarajućih informacija
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Visibility()
        Dim PersonEmpty As Boolean = False

        PersonEmpty = PersonId Is Nothing

        pb_person.Visible = PersonEmpty
        If WasPersonEmpty Then
            ' Overrides the line above when the form started without a person.
            pb_person.Visible = True
        End If

        InfoPerson.Visible = Not PersonEmpty
        InfoAddress.Visible = Not PersonEmpty

        ' The project and case selection is hidden until a person is known.
        ProjectGroup.Visible = Not PersonEmpty

        InfoPhoneNumber.Text = PhoneNumber
    End Sub

#End Region

    Private Sub pb_person_Click(sender As Object, e As EventArgs) Handles pb_person.Click
        ChoosePerson()
    End Sub

    ''' <summary>
    ''' Odabir osobe
    ''' </summary>
    Private Sub ChoosePerson()
        Try
            'Odabir osobe...
            Dim NewPersonId As Long?
            NewPersonId = GetPerson(False, "Određivanje osobe za spremanje razgovora...", "Odaberi osobu", False, Nothing, False, False)
            ' Cancelling the pick leaves the current person and layout unchanged.
            If NewPersonId Is Nothing Then Return

            Me.PersonId = NewPersonId

            Initialize()

        Catch exception As Exception
            Errors.Message(exception, True)
        End Try
    End Sub

End Class
