' Contract for working with a report by name: lookups of controls, bands, labels and subreports,
' the current and master report, five binding sources, and the report's name and layout type.
Imports DevExpress.XtraReports.UI
Imports TorriTix.Common.DevTypes

Public Interface IVarReport

#Region " Control "

  Function GetControl(ByVal pName As String) As Object
  Function GetBand(ByVal pName As String) As Band
  Function GetXrLabel(ByVal pName As String) As XRLabel
  Function GetSubReport(ByVal pName As String) As XRSubreport

#End Region

#Region " Report, Master Report "

  ''' <summary>
  ''' Typed as XtraReportBase, so this may be a detail report band rather than a full report, while
  ''' MasterReport is a settable XtraReport.
  ''' </summary>
  ReadOnly Property CurrentReport() As XtraReportBase
  Property MasterReport() As XtraReport

#End Region

#Region " Data source "

  ReadOnly Property BindingSource1() As System.Windows.Forms.BindingSource
  ReadOnly Property BindingSource2() As System.Windows.Forms.BindingSource
  ReadOnly Property BindingSource3() As System.Windows.Forms.BindingSource
  ReadOnly Property BindingSource4() As System.Windows.Forms.BindingSource
  ReadOnly Property BindingSource5() As System.Windows.Forms.BindingSource

#End Region

#Region " Properties "

  ReadOnly Property ReportName() As String
  ReadOnly Property ReportLayoutType() As ReportLayoutType

#End Region

End Interface
