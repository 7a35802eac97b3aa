' Shows one person's address history in a grid: callers set PersonId, then call Initialize, which
' queries vwPersonRecordHistory for that id and binds the resulting table; with no id, the grid is
' cleared.
Imports DevExpress.XtraGrid.Columns
Imports ObdaBex.Database.Types
Imports ObdaBex.Database
Public Class PersonRecordHistoryControl

    Private _PersonId As Long?

    <ComponentModel.Browsable(False)>
    Public Property PersonId() As Long?
        Get
            Return _PersonId
        End Get
        Set(ByVal value As Long?)
            _PersonId = value
        End Set
    End Property

    Public Sub Initialize()
        ' Skips the database query while the control is hosted in the designer.
        If Not DesignMode Then
            RefreshList()
        End If
    End Sub

    Private Sub RefreshList()
        Try
            If PersonId.HasValue Then
                Dim sqlCommand As String = ""

                sqlCommand = "SELECT * FROM vwPersonRecordHistory WHERE person_id=@person_id AND data_type='ADDRESS'"
                Dim parameters() As DatabaseLayerParameter = Nothing
                AddDabaseLayerParameter(parameters, "person_id", DatabaseLayerDBType.Number, PersonId)
                GridHistory.DataSource = Common.GetDataTable(sqlCommand, parameters)
            Else
                GridHistory.DataSource = Nothing
            End If

        Catch ex As Exception
            ' Query or binding errors go to Errors.Message rather than propagating to the caller.
            Errors.Message(ex, True)
        End Try
    End Sub
End Class
