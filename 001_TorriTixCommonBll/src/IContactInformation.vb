''' <summary>
''' Pairs each of five values (Web, Email, Mobile, Fax, Phone) with a matching read-write ...Caption
''' string, so each value carries its own caption text.
''' </summary>
Public Interface IContactInformation

    Property WebCaption() As String
    Property Web() As String
    Property EmailCaption() As String
    Property Email() As String
    Property MobileCaption() As String
    Property Mobile() As String
    Property FaxCaption() As String
    Property Fax() As String
    Property PhoneCaption() As String
    Property Phone() As String

End Interface
