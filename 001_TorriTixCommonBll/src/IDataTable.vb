' Table contract whose only member is a read-only TableName2 string.
Option Explicit On
Option Strict On
Imports DevTypes = TorriTix.Common.DevTypes
Public Interface IDataTable
    ReadOnly Property TableName2() As String
End Interface
