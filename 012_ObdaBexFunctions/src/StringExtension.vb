Imports System.Runtime.CompilerServices
Imports System.Text.RegularExpressions

''' <summary>
''' String extensions shared by the parts (e-mail address check).
''' </summary>
Public Module StringExtension

    ''' <summary>
    ''' True when the text is one e-mail address (name@domain.tld); blank text is not valid.
    ''' </summary>
    <Extension()>
    Public Function IsValidEmail(Value As String) As Boolean
        If String.IsNullOrWhiteSpace(Value) Then Return False
        Return Regex.IsMatch(Value.Trim(), "^[^@\s;,<>""]+@[^@\s;,<>""]+\.[^@\s;,<>""]+$")
    End Function

End Module
