' Declares three delay modes with explicit values 0, 1 and 2.
Namespace Classes
    Public Enum DelayType
        NoDelay = 0
        TimeDelay = 1
        DateDelay = 2
    End Enum
End Namespace
