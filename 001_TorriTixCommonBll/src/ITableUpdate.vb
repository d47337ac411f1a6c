' Contract for applying an update from a single DataRow passed in.
Imports System.Data

Public Interface ITableUpdate

  Sub Update(ByVal pRow As DataRow)

End Interface
