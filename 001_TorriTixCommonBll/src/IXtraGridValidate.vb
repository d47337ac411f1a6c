' Contract for validating XtraGrid edits: a per-column call with the new value, its DataRow and
' update arguments, plus a per-row call.
Imports System.Data
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base.ViewInfo
Imports DevExpress.XtraEditors

Public Interface IXtraGridValidate

  Sub XtraGrid_ColumnChange(ByVal pColumnName As String,
                            ByVal pValueToValidate As Object,
                            ByVal pRow As DataRow,
                            ByVal pValueArg As ValueUpdatedEventArgs)

  Sub XtraGrid_RowChange(ByVal pRow As Object)

End Interface
