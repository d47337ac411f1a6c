' Row contract that tests or sets a column's null state by column name and reports a
' System.Data.DataRowState.
Imports System.Data
Imports DevTypes = TorriTix.Common.DevTypes
Public Interface IDataRow
    Function IsColumnNull(pColumnName As String) As Boolean
    Sub SetColumnNull(pColumnName As String)
    ReadOnly Property RowState2() As DataRowState
End Interface
