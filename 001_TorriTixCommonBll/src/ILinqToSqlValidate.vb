''' <summary>
''' Declares a single parameterless Validate Sub; because it returns nothing, any outcome must
''' surface through exceptions or state changes.
''' </summary>
Public Interface ILinqToSqlValidate
    Sub Validate()
End Interface
