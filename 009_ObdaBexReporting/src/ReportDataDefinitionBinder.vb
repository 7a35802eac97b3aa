Imports System.Runtime.Serialization

''' <summary>
''' Restricts the types a report's binary-serialized data definitions may contain when read back.
''' A saved ReportDataDefinitionCollection holds only itself, the ArrayList of CollectionBase and
''' its ReportDataDefinitionItem entries (strings and booleans need no binding). Any other type
''' throws instead of being created.
''' </summary>
Friend NotInheritable Class ReportDataDefinitionBinder
    Inherits SerializationBinder

    Private Shared ReadOnly AllowedTypes As Type() = {GetType(ReportDataDefinitionCollection), GetType(ReportDataDefinitionItem), GetType(ArrayList)}

    Public Overrides Function BindToType(assemblyName As String, typeName As String) As Type
        ' Only the simple assembly name is compared, so files saved by another version still load.
        Dim requestedAssembly As String = New System.Reflection.AssemblyName(assemblyName).Name
        For Each allowedType As Type In AllowedTypes
            If String.Equals(allowedType.FullName, typeName, StringComparison.Ordinal) AndAlso String.Equals(allowedType.Assembly.GetName().Name, requestedAssembly, StringComparison.OrdinalIgnoreCase) Then
                Return allowedType
            End If
        Next
        Throw New SerializationException("Unexpected type in report data definition: " & typeName)
    End Function
End Class
