''' <summary>
''' Shared helpers of Centry: conversions of database values (DBNull) to plain values and small
''' data/XML helpers. Callers write ObdaBex.Functions.X or ObdaBex.Functions.Functions.X.
''' </summary>
Public Module Functions

    ''' <summary>
    ''' Text of a database value: DBNull and Nothing become "", anything else its ToString.
    ''' </summary>
    Public Function DBNullStr(Value As Object) As String
        If Value Is Nothing OrElse TypeOf Value Is DBNull Then Return ""
        Return Value.ToString()
    End Function

End Module
