' Contract for opening a report over one DataSet table, with a display type and optional extra
' parameter values.
Imports DevExpress.XtraReports.UI

Public Interface IReportController

  Sub OpenReport(ByVal pPvReport As DevTypes.TorriTixReport, _
                 ByVal pDataSource As DataSet, ByVal pTableName As String, _
                 ByVal pShowType As DevTypes.OpenReportType, _
                 ByVal ParamArray pPrmValue() As Object)

End Interface
