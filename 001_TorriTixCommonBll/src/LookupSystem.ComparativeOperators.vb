Partial Public Class LookupSystem

    ''' <summary>
    ''' How a comparison is stored in the database (report and search criteria).
    ''' </summary>
    Public Enum ComparativeOperatorsInDatabaseIntValues
        Equal = 1
        LowerThan = 2
        GreaterThan = 3
        Between = 4
    End Enum

End Class
