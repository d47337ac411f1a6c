''' <summary>
''' Exposes two Int64 ids, one for an animal and one for a customer, through parameterless
''' functions.
''' </summary>
Public Interface IFormCtrlKey

    Function GetAnimalID() As Int64
    Function GetCustomerID() As Int64
End Interface
