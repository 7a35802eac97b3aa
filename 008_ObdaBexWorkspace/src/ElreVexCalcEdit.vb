''' <summary>
''' Calculator editor of the workspace. The filter panel reads Value for number fields, where 0
''' counts as empty.
''' </summary>
<System.ComponentModel.ToolboxItem(True)>
Public Class ElreVexCalcEdit
    Inherits DevExpress.XtraEditors.CalcEdit

    ''' <summary>
    ''' Return a (Number Value) DatabaseLayerParameter for querying. An empty editor sends DBNull,
    ''' any other value is sent as the Decimal in Value.
    ''' </summary>
    Public Function GetDatabaseLayerParameter(ByVal ParameterName As String, ByVal DataType As Database.Types.DatabaseLayerDBType) As Database.DatabaseLayerParameter
        Dim oParameter As New Database.DatabaseLayerParameter(ParameterName, DataType)

        If ObdaBex.Functions.Functions.Is_Nothing(EditValue) Then
            oParameter.Value = DBNull.Value
        Else
            oParameter.Value = Value
        End If

        Return oParameter
    End Function

End Class
