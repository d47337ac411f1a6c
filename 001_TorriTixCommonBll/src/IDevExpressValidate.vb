' Declares one column-change hook that receives the column name, the value to validate, the
' DataRow and a ValueUpdatedEventArgs.
Imports DevEx = TorriTix.Common.DevEx
Imports DevTypes = TorriTix.Common.DevTypes
Public Interface IDevExpressValidate
    Sub DevExCtrl_ColumnChange(ByVal pColumnName As String, ByVal pValueToValidate As Object, ByVal pRow As DataRow, ByVal pValueArg As ValueUpdatedEventArgs)
End Interface
