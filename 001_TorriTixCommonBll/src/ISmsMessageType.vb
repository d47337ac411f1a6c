''' <summary>
''' Same value, display and description triple for an SMS message type.
''' </summary>
Public Interface ISmsMessageType
  ReadOnly Property ValueMember() As String
  ReadOnly Property DisplayMember() As String
  ReadOnly Property Description() As String
End Interface
