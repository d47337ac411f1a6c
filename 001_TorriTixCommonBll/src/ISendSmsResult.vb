' Read-only outcome of one SMS send: success flag, failure code, any exception, message Guid,
' receiver, the message and extra text.
Imports Commbroker.Windows.Communication

Public Interface ISendSmsResult

  ReadOnly Property AdditionalMessage() As String

  ReadOnly Property FailureCode() As Object

  ReadOnly Property SmsMessage() As Object

  ReadOnly Property Success() As Boolean

  ReadOnly Property MessageGuid() As Guid

  ReadOnly Property Receiver() As MobileInfo

  ReadOnly Property [Error]() As Exception

End Interface
