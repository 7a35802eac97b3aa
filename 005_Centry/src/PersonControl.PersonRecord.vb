' Edits one person record through a single bound record object whose primary key drives opening or
' creating the record, with layout that switches between individual and company panels according
' to the chosen person type. Setting PersonId opens an existing record or starts a new one, and
' after binding every related list is reloaded. Choosing a person type looks up its mark and shows
' the matching pair of panels. Save and HasChanges pass through to the same record object, and the
' history, address and name buttons work from its current primary key.
Imports ObdaBex.Database
Imports ObdaBex.Database.Types
Imports ObdaBex.Utilities
Imports ObdaBex.Functions
Imports DevExpress.XtraRichEdit.Commands
Imports DevExpress.XtraRichEdit
Imports ObdaBex.Workspace
Imports DevExpress.XtraRichEdit.API.Native
Imports DevExpress.XtraEditors
Imports ObdaBex.Licensing

Partial Public Class PersonControl
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Mark read from person_type for the selected type; "P" and "C" pick the individual or company
    ''' panels, and any other value hides both.
    ''' </summary>
    Private PersonMark As String = ""
    ''' <summary>
    ''' Guards the one-time moving of the four variant panels into their containers, so repeated
    ''' type changes do not add them again.
    ''' </summary>
    Private ControlsLoaded As Boolean = False

#Region "Trgovacka Drustva"
    Private CurrentEmployerAlias As String = ""
    Private CurrentEmployerTable As String = ""
    Private CurrentEmployerQuery As String = ""
    Private CurrentEmployerWhere As String = ""
    Private CurrentEmployerOrderBy As String = ""
#End Region

#Region "Dodatni prihod"
    Private CurrentAdEarningsAlias As String = ""
    Private CurrentAdEarningsTable As String = ""
    Private CurrentAdEarningsQuery As String = ""
    Private CurrentAdEarningsWhere As String = ""
    Private CurrentAdEarningsOrderBy As String = ""
#End Region

#Region "Nekretnine"
    Private CurrentRealEstateAlias As String = ""
    Private CurrentRealEstateTable As String = ""
    Private CurrentRealEstateQuery As String = ""
    Private CurrentRealEstateWhere As String = ""
    Private CurrentRealEstateOrderBy As String = ""
#End Region

#Region "nekretnine u vlasništvu 3. osoba"
    Private CurrentMovablePropertyAlias As String = ""
    Private CurrentMovablePropertyTable As String = ""
    Private CurrentMovablePropertyQuery As String = ""
    Private CurrentMovablePropertyWhere As String = ""
    Private CurrentMovablePropertyOrderBy As String = ""
#End Region

#Region "Clan uprave"
    Private CurrentLeadershipAlias As String = ""
    Private CurrentLeadershipTable As String = ""
    Private CurrentLeadershipQuery As String = ""
    Private CurrentLeadershipWhere As String = ""
    Private CurrentLeadershipOrderBy As String = ""
#End Region

#Region "Ziro racuni"
    Private CurrentAccountAlias As String = ""
    Private CurrentAccountTable As String = ""
    Private CurrentAccountQuery As String = ""
    Private CurrentAccountWhere As String = ""
    Private CurrentAccountOrderBy As String = ""
#End Region

#Region "Investicije"
    Private CurrentAssetsAlias As String = ""
    Private CurrentAssetsTable As String = ""
    Private CurrentAssetsQuery As String = ""
    Private CurrentAssetsWhere As String = ""
    Private CurrentAssetsOrderBy As String = ""
#End Region

#Region "Data"
    Private CurrentDataAlias As String = ""
    Private CurrentDataTable As String = ""
    Private CurrentDataQuery As String = ""
    Private CurrentDataWhere As String = ""
    Private CurrentDataOrderBy As String = ""
#End Region

    ''' <summary>
    ''' Write-only; the value is only stored in _SID.
    ''' </summary>
    WriteOnly Property SID() As Guid
        Set(ByVal Value As Guid)
            _SID = Value
        End Set
    End Property

    ''' <summary>
    ''' The getter reads the key back from TM.PrimaryKeyValue rather than from _PersonId, so it
    ''' reflects whatever record is currently loaded; an empty key gives Nothing, and a non-numeric
    ''' key makes CLng throw.
    ''' </summary>
    Property PersonId() As Nullable(Of Long)
        Get
            If TM.PrimaryKeyValue = "" Then Return Nothing
            Return CLng(TM.PrimaryKeyValue)
        End Get
        Set(ByVal Value As Nullable(Of Long))
            _PersonId = Value
            ' At design time nothing is loaded; otherwise a value opens that record and Nothing
            ' starts a new one.
            If Not Me.DesignMode Then
                TM.Common = Common
                If _PersonId.HasValue Then
                    TM.PrimaryKeyValue = Value.Value.ToString
                    TM.Command(TransactionManager.CommandType.Open)
                Else
                    TM.Command(TransactionManager.CommandType.[New])
                End If

            End If
        End Set
    End Property

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
        If Not Me.DesignMode Then
            FillSQLDefinition()
            FillDefaultLists()
        End If
    End Sub

    ''' <summary>
    ''' Runs after every bind, whether a record was opened or a new one started, so each related
    ''' list and the document info follow the current key.
    ''' </summary>
    Private Sub TM_TM_Post_Bind(ByVal source As Object, ByVal e As ObdaBex.Database.TransactionManager.DataSetEventArgs) Handles TM.TM_Post_Bind

        Dim bNewRecord As Boolean = Me.PersonId Is Nothing

        EmployerList()
        AdEarningsList()
        RealEstateList()
        MovablePropertyList()
        AssetsList()
        LeadershipList()
        DataList()
        DocumentInfo()
    End Sub

    Private Sub PersonType_OnIdChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PersonType.OnIdChanged
        PersonTypeChanged()
    End Sub

    ''' <summary>
    ''' Called on every person type change; PersonMark and the panel layout are recomputed each
    ''' time.
    ''' </summary>
    Private Sub PersonTypeChanged()
        If ControlsLoaded = False Then

            PanelAdditionalData.Controls.Add(PanelAdditionalDataPerson)
            PanelAdditionalData.Controls.Add(PanelAdditionalDataCompany)
            PanelAsset.Controls.Add(PanelAssetPerson)
            PanelAsset.Controls.Add(PanelAssetCompany)

            PanelAdditionalDataPerson.Location = New Point(0, 0)
            PanelAdditionalDataCompany.Location = New Point(0, 0)
            PanelAssetPerson.Location = New Point(0, 0)
            PanelAssetCompany.Location = New Point(0, 0)

            ControlsLoaded = True
        End If

        Dim dr As DataRow
        Dim Params As DatabaseLayerParameter() = Nothing
        AddDabaseLayerParameter(Params, "id", DatabaseLayerDBType.Number, PersonType.ID)
        dr = Common.GetDataRow("SELECT pt.mark FROM person_type pt WHERE pt.id=@id", Params)


        ' With no matching person_type row the previous mark and layout stay as they are.
        If Not dr Is Nothing Then
            PersonMark = DBNullStr(dr.Item(0))
            ' All four panels are hidden first, so a mark other than "P" or "C" leaves none
            ' visible and the container heights unchanged.
            PanelAdditionalDataPerson.Visible = False
            PanelAdditionalDataCompany.Visible = False
            PanelAssetPerson.Visible = False
            PanelAssetCompany.Visible = False
            Select Case PersonMark
                Case "P"    'Fizicka osoba
                    PanelAdditionalDataPerson.Visible = True
                    PanelAssetPerson.Visible = True
                    lblName.Text = "Ime i prezime"
                    PanelAdditionalData.Height = PanelAdditionalDataPerson.Height
                    PanelAsset.Height = PanelAssetPerson.Height
                    Exit Select
                Case "C"    'Pravna osoba
                    PanelAdditionalDataCompany.Visible = True
                    PanelAssetCompany.Visible = True
                    lblName.Text = "Naziv"
                    PanelAdditionalData.Height = PanelAdditionalDataCompany.Height
                    PanelAsset.Height = PanelAssetCompany.Height
                    Exit Select
            End Select
            ' Keeps the asset panel 10 pixels below the additional data panel; for example a Top
            ' of 20 and a height of 150 put PanelAsset.Top at 180.
            PanelAsset.Top = PanelAdditionalData.Top + PanelAdditionalData.Height + 10
        End If
    End Sub

    ''' <summary>
    ''' The phone, cell phone and email editors share one popup control, which is attached to
    ''' whichever editor is opening.
    ''' </summary>
    Private Sub InfoPhone_QueryPopUp(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles InfoPhone.QueryPopUp
        InfoPhone.Properties.PopupControl = PopUpData
    End Sub

    Private Sub InfoCellPhone_QueryPopUp(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles InfoCellPhone.QueryPopUp
        InfoCellPhone.Properties.PopupControl = PopUpData
    End Sub

    Private Sub InfoEmail_QueryPopUp(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles InfoEmail.QueryPopUp
        InfoEmail.Properties.PopupControl = PopUpData
    End Sub

    ''' <summary>
    ''' With no person type selected nothing is saved and True is returned; otherwise a negative
    ''' result from the Save command means failure.
    ''' </summary>
    Public Function Save() As Boolean

        If PersonType.IdExists = False Then
            Return True
        Else
            If TM.Command(TransactionManager.CommandType.Save) < 0 Then
                Return False
            Else
                Return True
            End If
        End If
    End Function

    ReadOnly Property HasChanges As Boolean
        Get
            Return TM.HasChanges()
        End Get
    End Property

    Public Delegate Sub DataAddedEventHandler(ByVal sender As Object, ByVal e As System.EventArgs)

    Public Delegate Sub NameChangedEventHandler(ByVal SID As Guid, ByVal Name As String)

    Private Sub pb_record_history_Click(sender As Object, e As EventArgs) Handles pb_record_history.Click
        Try
            PersonHistory.PersonId = Me.PersonId
            PersonHistory.Initialize()
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub pb_add_record_Click(sender As Object, e As EventArgs) Handles pb_add_record.Click
        Try
            ' CLng of an empty key throws for a record that has no key yet, and the Catch below
            ' shows that error; on OK the new address and residence values are copied back before
            ' the dialog is disposed.
            Using addressChanging As New frmPersonRecordChange()
                addressChanging.TM.Common = Common
                addressChanging.PersonId = CLng(Me.TM.PrimaryKeyValue)

                Dim result = addressChanging.ShowDialog(Me)
                If result = DialogResult.OK Then
                    Address.Text = addressChanging.Address.Text
                    City.ID = addressChanging.City.ID
                    ResidenceAddress.Text = addressChanging.ResidenceAddress.Text
                    ResidenceCity.ID = addressChanging.ResidenceCity.ID
                End If
            End Using

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try

    End Sub

    Private Sub pb_change_name_Click(sender As Object, e As EventArgs) Handles pb_change_name.Click
        Try
            ' Same pattern as the address dialog: the name and both id numbers are copied back
            ' only when the dialog returns OK.
            Using nameChanging As New frmPersonNameChange()
                nameChanging.TM.Common = Common
                nameChanging.PersonId = CLng(Me.TM.PrimaryKeyValue)

                Dim result = nameChanging.ShowDialog(Me)
                If result = DialogResult.OK Then
                    PersonName.Text = nameChanging.PersonName.Text
                    IdNumber.Text = nameChanging.IdNumber.Text
                    IdNumber2.Text = nameChanging.IdNumber2.Text
                End If
            End Using
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub
End Class
