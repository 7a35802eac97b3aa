''' <summary>
''' Records one error occurrence. The three-argument constructor assigns a new GUID string as ID;
''' the parameterless one leaves every field unset.
''' </summary>
Public Class clsError
    Friend ErrorTime As DateTime
    Friend ErrorMessage As String
    Friend ErrorSource As String
    Friend ID As String

    Public Sub New()

    End Sub
    Public Sub New(ByVal ErrorTime As DateTime, ByVal ErrorMessage As String, ByVal ErrorSource As String)
        ID = System.Guid.NewGuid.ToString
        Me.ErrorTime = ErrorTime
        Me.ErrorMessage = ErrorMessage
        Me.ErrorSource = ErrorSource
    End Sub
End Class
