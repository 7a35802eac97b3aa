''' <summary>
''' Extends the DevExpress text box with two helpers. GetDatabaseLayerParameter wraps the current
''' EditValue in a new named, typed parameter and uses DBNull.Value when Is_Nothing reports the
''' value as empty. Setting ElreVexTextType stores the format. For any format other than Text, it
''' also passes this editor to SetTextEditRegex. Setting it back to Text only stores the value and
''' does not undo an earlier regex setup.
''' </summary>
Public Class ElreVexTextEdit
    Inherits DevExpress.XtraEditors.TextEdit

#Region " Eventi "

#End Region

#Region " Funzioni "
    Public Function GetDatabaseLayerParameter(ByVal ParameterName As String, ByVal DataType As Database.Types.DatabaseLayerDBType) As Database.DatabaseLayerParameter
        Dim oParameter As New Database.DatabaseLayerParameter(ParameterName, DataType)

        If ObdaBex.Functions.Functions.Is_Nothing(EditValue) = True Then
            oParameter.Value = DBNull.Value
        Else
            oParameter.Value = EditValue
        End If

        Return oParameter
    End Function
#End Region

#Region " Proprietà "
    Dim _ElreVexTextType As Enumerators.ElreVexTextFormatType = Enumerators.ElreVexTextFormatType.Text
    <System.ComponentModel.DefaultValue(Enumerators.ElreVexTextFormatType.Text)>
    Public Property ElreVexTextType As Enumerators.ElreVexTextFormatType
        Get
            Return _ElreVexTextType
        End Get
        Set(value As Enumerators.ElreVexTextFormatType)
            _ElreVexTextType = value

            If value <> Enumerators.ElreVexTextFormatType.Text Then
                SetTextEditRegex(Me, value)
            End If
        End Set
    End Property
#End Region

End Class
