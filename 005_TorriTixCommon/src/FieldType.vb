''' <summary>
''' Marks a field as Numeric (0) or Text (1), with both values set explicitly.
''' </summary>
Public Enum FieldType
    Numeric = 0
    Text = 1
End Enum
