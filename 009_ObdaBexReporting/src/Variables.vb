''' <summary>
''' Groups three Short-backed enumerations for duplex sides, page orientation and collation, each
''' numbered consecutively from zero.
''' </summary>
Module Variables

    Public Enum ElreVexDuplexType As Short
        OneSided = 0
        BothSidedLongEdge = 1
        BothSidedShortEdge = 2
    End Enum

    Public Enum ElreVexOrientationType As Short
        Portrait = 0
        Landscape = 1
    End Enum

    Public Enum ElreVexCollationType As Short
        Collated = 0
        Uncollated = 1
    End Enum

End Module
