''' <summary>
''' Read-only value, display text and description for one SMS status.
''' </summary>
Public Interface ISmsMessageStatus
  ReadOnly Property ValueMember() As String
  ReadOnly Property DisplayMember() As String
  ReadOnly Property Description() As String
End Interface
