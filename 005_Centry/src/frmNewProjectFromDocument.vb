' Creates a new project from a dialog and reports the new record's ID back to the caller. The save
' handler checks the required fields, packs the form values and three option flags into
' stored-procedure parameters, and calls CreateProject. It stores the returned ID, writes an
' insert event log entry, can open the project in a tab, and closes the dialog with OK. Choosing a
' template project pre-fills the partner, workflow, currency, status and interest choosers from
' that project, using Config defaults for any interest the template leaves empty.
Imports ObdaBex
Imports ObdaBex.Functions.Functions

Public Class frmNewProjectFromDocument
    ''' <summary>
    ''' Only its length is used, shown in DocumentCount on load, and only when the caller set it
    ''' before showing the form.
    ''' </summary>
    Public Documents() As String = Nothing
    ''' <summary>
    ''' Stays 0 until CreateProject returns a row, so callers should read ID only after DialogResult
    ''' is OK.
    ''' </summary>
    Private _ID As Integer = 0
    Public ReadOnly Property ID As Integer
        Get
            Return _ID
        End Get
    End Property
    Private _OpenAfterCreation As Boolean = True
    Public Property OpenAfterCreation() As Boolean
        Get
            Return _OpenAfterCreation
        End Get
        Set(value As Boolean)
            _OpenAfterCreation = value
        End Set
    End Property
    ''' <summary>
    ''' Both choosers get the shared Common database layer so they can look up their records.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        TemplateProjectID.ElreVexDatabaseLayer = Common
        Partner.ElreVexDatabaseLayer = Common
    End Sub
    Private Sub frmNewProjectFromDocument_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Not Documents Is Nothing AndAlso Documents.Length > 0 Then
            DocumentCount.Text = Documents.Length.ToString
        End If
    End Sub
    Private Sub pb_spremi_Click(sender As Object, e As EventArgs) Handles pb_spremi.Click
        If CheckRequired(ProjectName, Partner) = False Then
            MsgBox("Odredite potrebne podatke.", MsgBoxStyle.Critical)
            Exit Sub
        End If
        ' OrElse asks the confirmation question only when no template is chosen, and saving
        ' continues on Yes.
        If Not TemplateProjectID.ID Is Nothing OrElse MsgBox("Predložak nije odabran. Nastaviti sa izradom novog projekta?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Dim ParameterList As String = ""
            ' With only Action checked this builds "ACTION=Y;FIELDS=N;COMMUNICATIONTEMPLATE=N",
            ' which is sent as one string parameter.
            ParameterList &= "ACTION=" & IIf(OptionAction.Checked = True, "Y", "N")
            ParameterList &= ";FIELDS=" & IIf(OptionFields.Checked = True, "Y", "N")
            ParameterList &= ";COMMUNICATIONTEMPLATE=" & IIf(OptionCommunicationTemplate.Checked = True, "Y", "N")
            Dim params() As ObdaBex.Database.DatabaseLayerParameter
            AddDabaseLayerParameter(params, "name", Database.Types.DatabaseLayerDBType.String, ProjectName.Text)
            AddDabaseLayerParameter(params, "mark", Database.Types.DatabaseLayerDBType.String, Mark.Text)
            AddDabaseLayerParameter(params, "description", Database.Types.DatabaseLayerDBType.String, Description.Text)
            ' This can be Nothing when the user confirmed creating the project without a template.
            AddDabaseLayerParameter(params, "template_project_id", Database.Types.DatabaseLayerDBType.Number, TemplateProjectID.ID)
            AddDabaseLayerParameter(params, "partner_id", Database.Types.DatabaseLayerDBType.Number, Partner.ID)
            AddDabaseLayerParameter(params, "active", Database.Types.DatabaseLayerDBType.boolean, OptionActive.Checked)
            AddDabaseLayerParameter(params, "workflow_id", Database.Types.DatabaseLayerDBType.Number, Workflow.ID)
            AddDabaseLayerParameter(params, "currency_id", Database.Types.DatabaseLayerDBType.Number, Currency.ID)
            AddDabaseLayerParameter(params, "status_id", Database.Types.DatabaseLayerDBType.Number, Status.ID)
            AddDabaseLayerParameter(params, "person_interest_id", Database.Types.DatabaseLayerDBType.Number, chooserPersonInterest.ID)
            AddDabaseLayerParameter(params, "company_interest_id", Database.Types.DatabaseLayerDBType.Number, chooserCompanyInterest.ID)

            AddDabaseLayerParameter(params, "parameters", Database.Types.DatabaseLayerDBType.String, ParameterList)
            ' If no row comes back, _ID stays unchanged, no log entry is written and the dialog
            ' stays open.
            Dim dt As DataTable = Common.ExecuteProc("CreateProject", params)
            If Not dt Is Nothing AndAlso dt.Rows.Count > 0 Then
                ' The first column of the first result row is taken as the new project's ID.
                Dim ProjectID As Long = dt.Rows(0).Item(0)
                _ID = ProjectID
                CreateEventLog(DataObjectType.Project, eActionMode.INSERT, ProjectID, 0, "")
                If OpenAfterCreation Then
                    ' The new project's ID is passed as the argument object for the frmProjectNew
                    ' tab.
                    TabbedWindowItemOpen(New frmProjectNew(), New System.EventArgs(), CType(ProjectID, Object), Nothing)
                End If
                ' Setting DialogResult closes a form that was shown modally.
                Me.DialogResult = DialogResult.OK
            End If
        End If
    End Sub
    ''' <summary>
    ''' Clearing the template does not reset the fields that an earlier template filled.
    ''' </summary>
    Private Sub TemplateProjectID_OnIdChanged(source As Object, e As EventArgs) Handles TemplateProjectID.OnIdChanged
        If Not TemplateProjectID.ID Is Nothing Then
            Dim sql As String = "SELECT * FROM project WHERE id=" & CLng(TemplateProjectID.ID).ToString
            Dim dr As DataRow
            dr = Common.GetDataRow(sql)
            If Not dr Is Nothing Then
                Partner.ID = DBNullNothing(dr.Item("partner_id"))
                Workflow.ID = DBNullNothing(dr.Item("workflow_id"))
                Currency.ID = DBNullNothing(dr.Item("currency_id"))
                Status.ID = DBNullNothing(dr.Item("new_case_status_id"))

                ' Or evaluates both sides. If both interests are set on the template, neither
                ' chooser changes here. Example: person interest null and company interest 15
                ' gives the Config person default and company 15.
                If DBNullLong(dr.Item("company_interest_id")) = 0 Or DBNullLong(dr.Item("person_interest_id")) = 0 Then
                    'The object for creation are company or person default interests
                    'Query to obtain default interests
                    sql = "select finance_person_interest_id, finance_company_interest_id from Config"
                    ' Config is read once and supplies whichever default is needed.
                    Dim drConfigInterests As DataRow = Common.GetDataRow(sql)
                    If DBNullLong(dr.Item("person_interest_id")) = 0 Then
                        chooserPersonInterest.ID = DBNullNothing(drConfigInterests.Item("finance_person_interest_id"))
                    Else
                        chooserPersonInterest.ID = DBNullNothing(dr.Item("person_interest_id"))
                    End If
                    If DBNullLong(dr.Item("company_interest_id")) = 0 Then
                        chooserCompanyInterest.ID = DBNullNothing(drConfigInterests.Item("finance_company_interest_id"))
                    Else
                        chooserCompanyInterest.ID = DBNullNothing(dr.Item("company_interest_id"))
                    End If
                End If
            End If
        End If
    End Sub
End Class
