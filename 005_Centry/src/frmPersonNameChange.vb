' Lets a user change a person's name and two ID numbers and save them through a stored procedure.
' Setting PersonId enables the save button and opens that record in TM by its primary key. On
' save, the name is checked, SetData runs the procedure, and only on success is an update event
' logged and OK returned as the dialog result.
Imports ObdaBex
Imports ObdaBex.Functions

Public Class frmPersonNameChange
    Private _PersonId As System.Nullable(Of Long)

    <System.ComponentModel.Browsable(False)> _
    Public Property PersonId() As System.Nullable(Of Long)
        Get
            Return _PersonId
        End Get
        Set(ByVal value As System.Nullable(Of Long))
            _PersonId = value

            ' Skipped at design time so that setting the property in the designer opens no record.
            If Not Me.DesignMode Then
                If _PersonId.HasValue Then
                    pb_spremi.Enabled = True
                    TM.PrimaryKeyValue = _PersonId.Value.ToString
                    TM.Command(Database.TransactionManager.CommandType.Open)
                End If
            End If
        End Set
    End Property

    Private Sub pb_spremi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_spremi.Click
        ' Whitespace counts as empty, so a name like "   " is rejected before any database call.
        If Trim(PersonName.Text) = "" Then
            ShowMessage("Naziv osobe ne može biti prazan", "")
            Exit Sub
        End If

        ' When SetData fails, no event is logged and DialogResult is left unchanged.
        If SetData() Then
            ' The id comes from the key string that the PersonId setter stored in TM.
            CreateEventLog(DataObjectType.Person, eActionMode.UPDATE, CLng(TM.PrimaryKeyValue), 0, "")
            Me.DialogResult = Windows.Forms.DialogResult.OK
        End If
    End Sub

    ''' <summary>
    ''' Reports exceptions through Errors.Message and returns False instead of rethrowing them.
    ''' </summary>
    Private Function SetData() As Boolean
        Try
            Dim DBParameters() As Database.DatabaseLayerParameter = Nothing
            AddDabaseLayerParameter(DBParameters, "person_id", Database.Types.DatabaseLayerDBType.Number, PersonId)
            AddDabaseLayerParameter(DBParameters, "name", Database.Types.DatabaseLayerDBType.String, PersonName.Text.ToDBParameterValue(200))
            AddDabaseLayerParameter(DBParameters, "id_number", Database.Types.DatabaseLayerDBType.String, IdNumber.Text.ToDBParameterValue(50))
            AddDabaseLayerParameter(DBParameters, "id_number2", Database.Types.DatabaseLayerDBType.String, IdNumber2.Text.ToDBParameterValue(50))

            Common.ExecuteProc("ChangePersonRecordName", DBParameters)

            Return True
        Catch ex As Exception
            Errors.Message(ex, True)
            Return False
        End Try

    End Function

End Class
