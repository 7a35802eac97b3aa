Namespace Types

    ''' <summary>
    ''' Kind of value a DatabaseLayerParameter, a key or a filter column holds. The kinds are those
    ''' the filter control tells apart; DatabaseLayer maps each to its SQL Server type (Number by the
    ''' value: Integer, Long, Decimal or Double).
    ''' </summary>
    Public Enum DatabaseLayerDBType
        Binary = 0
        [Boolean] = 1
        [Char] = 2
        Number = 3
        [String] = 4
        DateTime = 5
        Guid = 6
    End Enum

End Namespace
