' Supplies a DevExpress ExpressApp splash that shows a frmLoading window on Start, closes it on
' Stop, and tracks that state for IsStarted.
Imports DevExpress.ExpressApp.Win

Public Class MySplash
    Implements ISplash
    ''' <summary>
    ''' Shared, so one form is held across all instances.
    ''' </summary>
    Private Shared form As frmLoading
    Public Sub Start() Implements ISplash.Start
        _isStarted = True
        form = New frmLoading
        form.Show()
        System.Windows.Forms.Application.DoEvents()
    End Sub

    Public Sub [Stop]() Implements ISplash.Stop
        If form IsNot Nothing Then
            form.Hide()
            form.Close()
            form = Nothing
        End If
        _isStarted = False
    End Sub

    ''' <summary>
    ''' Display text is ignored.
    ''' </summary>
    Public Sub SetDisplayText(ByVal displayText As String) Implements ISplash.SetDisplayText
    End Sub

    Private _isStarted As Boolean
    Public ReadOnly Property IsStarted() As Boolean Implements ISplash.IsStarted
        Get
            Return _isStarted
        End Get
    End Property
End Class
