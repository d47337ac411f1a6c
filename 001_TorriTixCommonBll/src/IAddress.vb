''' <summary>
''' Exposes four read-write address strings, with ZipCodeAndCity as the only read-only member.
''' </summary>
Public Interface IAddress

    ReadOnly Property ZipCodeAndCity() As String

    Property City() As String
    Property ZipCode() As String
    Property PostAddress() As String
    Property VisitAddress() As String

End Interface
