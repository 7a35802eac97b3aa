''' <summary>
''' Date editor that applies a date pattern through Functions.SetDateEditRegex whenever a format
''' type other than Custom is chosen, starting with ShortDate. It also reports whether a date is set
''' and turns its value into a database parameter, where an empty value becomes DBNull.
''' </summary>
<System.ComponentModel.ToolboxItem(True)>
Public Class ElreVexDateEdit
    Inherits DevExpress.XtraEditors.DateEdit

    Private _ElreVexDateType As Enumerators.ElreVexDateFormatType = Enumerators.ElreVexDateFormatType.ShortDate

    Public Sub New()
        MyBase.New()

        ' The assignment goes through the property setter so the ShortDate pattern is actually
        ' applied; the field initializer alone never calls SetDateEditRegex.
        If DesignMode = True Then Exit Sub
        ElreVexDateType = Enumerators.ElreVexDateFormatType.ShortDate
    End Sub

    <System.ComponentModel.DefaultValue(Enumerators.ElreVexDateFormatType.ShortDate)> _
    Public Property ElreVexDateType() As Enumerators.ElreVexDateFormatType
        Get
            Return _ElreVexDateType
        End Get
        Set(ByVal value As Enumerators.ElreVexDateFormatType)
            _ElreVexDateType = value
            ' Choosing Custom only records the type and leaves any existing pattern on the editor
            ' in place.
            If value <> Enumerators.ElreVexDateFormatType.Custom Then
                Functions.SetDateEditRegex(Me, value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Return a (Date Value) DatabaseLayerParameter for querying.
    ''' </summary>
    ''' <param name="ParameterName">Input a paramteter for query.</param>
    ''' <param name="DataType">DataType of parameter.</param>
    Public Function GetDatabaseLayerParameter(ByVal ParameterName As String, ByVal DataType As ObdaBex.Database.Types.DatabaseLayerDBType) As Database.DatabaseLayerParameter
        Dim oParameter As New Database.DatabaseLayerParameter(ParameterName, DataType)
        ' An empty editor yields a DBNull parameter value.
        If ObdaBex.Functions.Functions.Is_Nothing(EditValue) Then
            oParameter.Value = System.DBNull.Value
        Else
            oParameter.Value = EditValue
        End If
        Return oParameter
    End Function

    Public Function HasValue() As Boolean
        ' Only Nothing and DBNull count as empty.
        If EditValue Is Nothing OrElse TypeOf (EditValue) Is DBNull Then
            Return False
        Else
            Return True
        End If
    End Function
End Class
