''' <summary>
''' Exposes a readable and writable decimal position used for sorting.
''' </summary>
Public Interface ISortIndex

  Property SortIndex() As Decimal

End Interface
