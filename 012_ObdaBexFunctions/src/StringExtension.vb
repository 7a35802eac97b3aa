Imports System.Runtime.CompilerServices
Imports System.Text.RegularExpressions

''' <summary>
''' String extensions shared by the parts: the e-mail address check and text for a parameter.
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

    ''' <summary>
    ''' The trimmed text for a database parameter, cut to MaxLength characters when MaxLength is
    ''' above 0; blank text and Nothing give DBNull.
    ''' </summary>
    <Extension()>
    Public Function ToDBParameterValue(Value As String, Optional MaxLength As Integer = 0) As Object
        If String.IsNullOrWhiteSpace(Value) Then Return DBNull.Value
        Dim text As String = Value.Trim()
        If MaxLength > 0 AndAlso text.Length > MaxLength Then text = text.Substring(0, MaxLength)
        Return text
    End Function

End Module
