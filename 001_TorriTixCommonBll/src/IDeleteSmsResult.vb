' Read-only result shape made of a Success flag, an untyped FailureCode, an Exception, and the
' Guid and DevTypes.ContactFrom that identify the message.
Imports DevTypes = TorriTix.Common.DevTypes
Public Interface IDeleteSmsResult
    ReadOnly Property FailureCode() As Object
    ReadOnly Property Success() As Boolean
    ReadOnly Property MessageGuid() As Guid
    ReadOnly Property ContactFrom() As DevTypes.ContactFrom
    ReadOnly Property [Error]() As Exception
End Interface
