''' <summary>
''' Exposes a read-only CustomerName, plus Subs that pass an address line list and a phone number to
''' the implementer.
''' </summary>
Public Interface ICustomerForm
    
    ReadOnly Property CustomerName() As String

    Sub UpdateAddressInfo(vAddressList As List(Of String))
    Sub UpdateAddressInfoPhoneNumber(vPhonenumber As String)

End Interface
