''' <summary>
''' Check box editor of the workspace. The filter panel reads Checked for yes/no fields and treats
''' an EditValue of Nothing (the grayed state) as "any".
''' </summary>
<System.ComponentModel.ToolboxItem(True)>
Public Class ElreVexCheckEdit
    Inherits DevExpress.XtraEditors.CheckEdit

    ''' <summary>
    ''' Return a (Boolean Value) DatabaseLayerParameter for querying. The grayed state, where
    ''' EditValue is Nothing or DBNull, is sent as DBNull.
    ''' </summary>
    Public Function GetDatabaseLayerParameter(ByVal ParameterName As String, ByVal DataType As Database.Types.DatabaseLayerDBType) As Database.DatabaseLayerParameter
        Dim oParameter As New Database.DatabaseLayerParameter(ParameterName, DataType)

        If ObdaBex.Functions.Functions.Is_Nothing(EditValue) Then
            oParameter.Value = DBNull.Value
        Else
            oParameter.Value = Checked
        End If

        Return oParameter
    End Function

End Class
