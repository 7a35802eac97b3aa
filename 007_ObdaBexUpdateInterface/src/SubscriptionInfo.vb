''' <summary>
''' Records whether a license is subscribed and its end date, and derives the days left until that
''' date, or -1 when unsubscribed or undated.
''' </summary>
Public Class SubscriptionInfo
    Public IsSubscripted As Boolean = False
    Public SubscriptionDate As Date
    Public ReadOnly Property SubscriptionEndsInDays As Integer
        Get
            If IsSubscripted Then
                ' Year 1 is the default Date, meaning no end date was assigned; past dates give
                ' negative counts.
                If SubscriptionDate.Year = 1 Then
                    Return -1
                Else
                    Return CInt(DateDiff(DateInterval.Day, Now.Date, SubscriptionDate))
                End If
            Else
                Return -1
            End If
        End Get
    End Property
End Class
