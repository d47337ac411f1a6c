''' <summary>
''' Mail addresses of the receivers of one kind (To, Cc or Bcc).
''' </summary>
Public Class EmailAddressInfoCollection(Of T As EmailAddressInfo)
  Inherits List(Of T)

  ''' <summary>
  ''' The addresses in the order they were added; entries without an address are left out.
  ''' </summary>
  Public Function ToArrayOfMailAddress() As MailAddress()
    Return (From lInfo In Me Where lInfo IsNot Nothing AndAlso lInfo.MailAddress IsNot Nothing Select lInfo.MailAddress).ToArray
  End Function

End Class
