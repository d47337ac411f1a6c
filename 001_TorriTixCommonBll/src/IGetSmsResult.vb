''' <summary>
''' Read-only result shape made of an untyped SmsMessage and FailureCode, a Success flag, additional
''' message text and an Exception.
''' </summary>
Public Interface IGetSmsResult
    ReadOnly Property SmsMessage() As Object
    ReadOnly Property FailureCode() As Object
    ReadOnly Property Success() As Boolean
    ReadOnly Property AdditionalMesage() As String
    ReadOnly Property [Error]() As Exception
End Interface
