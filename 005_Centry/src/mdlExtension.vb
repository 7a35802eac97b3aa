' Adds an extension that reports whether a date editor holds a value, treating Nothing and DBNull
' as empty.
Imports ObdaBex.Workspace
Imports ObdaBex.Database

Module mdlExtension

    <System.Runtime.CompilerServices.Extension>
    Public Function IsDateDefined(ByVal obj As ElreVexDateEdit) As Boolean
        If TypeOf obj.EditValue Is DBNull OrElse obj.EditValue Is Nothing Then
            Return False
        Else
            Return True
        End If
    End Function

End Module
