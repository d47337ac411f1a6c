Imports System.Data
Imports TorriTix.Common.DevTypes

''' <summary>
''' pShowException defaults to True, so callers that omit it request exceptions shown.
''' </summary>
Public Interface ITableValidate
  ''' <summary>Rad endast då värden förändras i PerformEditValue (event)</summary>
  Property SuspendValidation() As Boolean

  ''' <summary>Rad kan endast sparas om värdet är True.</summary>
  Function ValidateTable(ByVal pRow As DataRow, Optional ByVal pShowException As Boolean = True) As Boolean
End Interface
