' Edits a person's address and city fields and saves them. Assigning PersonId at runtime enables
' the save button and opens the record through TM. Clicking save writes the fields through a
' stored procedure, then logs an update event and returns OK.
Imports ObdaBex.Database
Imports ObdaBex.Workspace
Imports ObdaBex.Functions

Public Class frmPersonRecordChange

#Region "private members"
    Private _PersonId As Long?
#End Region

#Region "properties"
    <ComponentModel.Browsable(False)> _
Public Property PersonId() As Long?
        Get
            PersonId = _PersonId
        End Get
        Set(value As Long?)
            _PersonId = value
            ' Outside design mode only, so the designer never runs TM commands.
            If Not DesignMode Then
                If _PersonId IsNot Nothing Then

                    Me.pb_spremi.Enabled = True

                    ' The key is stored as a string here; pb_spremi_Click later converts it back
                    ' with CLng for the event log.
                    TM.PrimaryKeyValue = _PersonId.Value.ToString
                    TM.Command(TransactionManager.CommandType.Open)

                End If
            End If
        End Set
    End Property
#End Region

#Region "Form Members"

    Private Sub pb_spremi_Click(sender As Object, e As EventArgs) Handles pb_spremi.Click
        ' Only a successful save is logged and closes the dialog; after a failure the form stays
        ' open.
        If SetData() Then
            CreateEventLog(mdlEnumerators.DataObjectType.Person, mdlEnumerators.eActionMode.UPDATE, CLng(TM.PrimaryKeyValue), 0, "")
            Me.DialogResult = Windows.Forms.DialogResult.OK
        End If
    End Sub
#End Region

    Private Function SetData() As Boolean
        Try

            Dim params As DatabaseLayerParameter() = Nothing

            AddDabaseLayerParameter(params, "person_id", Types.DatabaseLayerDBType.Number, PersonId)
            AddDabaseLayerParameter(params, "address", Types.DatabaseLayerDBType.String, Address.Text.ToDBParameterValue(150))
            AddDabaseLayerParameter(params, "city_id", Types.DatabaseLayerDBType.Number, City.ID)
            AddDabaseLayerParameter(params, "residence_address", Types.DatabaseLayerDBType.String, ResidenceAddress.Text.ToDBParameterValue(150))
            AddDabaseLayerParameter(params, "residence_city_id", Types.DatabaseLayerDBType.Number, ResidenceCity.ID)

            Common.ExecuteProc("ChangePersonRecordData", params)

            Return True
        Catch ex As Exception
            ' Any exception is reported here and becomes False instead of propagating.
            Errors.Message(ex, True)
            Return False
        End Try

    End Function

End Class
