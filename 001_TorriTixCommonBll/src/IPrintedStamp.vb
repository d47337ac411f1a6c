' Pairs a read-write stamp string with the read-write DateTime used in it.
Imports DevTypes = TorriTix.Common.DevTypes
Public Interface IPrintedStamp
    Property PrintedTimeUsedInStamp() As DateTime
    Property PrintedStamp() As String
End Interface
