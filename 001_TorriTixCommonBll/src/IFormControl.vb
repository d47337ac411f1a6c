' Declares a form and report service that callers address by DevTypes.TorriTixForm value. It
' covers opening forms and dialogs, requerying, record navigation, saving, building, printing and
' designing reports, and URL navigation. GetStatusMessage, SetStatusMessage, RemoveStatusMessage,
' UpdateProgressBar and ShowAlert have the same signatures as their IMainForm counterparts.
Imports System.ComponentModel
Imports System.Windows.Forms
Imports DevExpress.Data
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraVerticalGrid
Imports DevTypes = TorriTix.Common.DevTypes
Imports DevEx = TorriTix.Common.DevEx
Imports StdLib = TorriTix.Common.StdLib
Imports TorriTix.Common.StdLib
Public Interface IFormControl
    ReadOnly Property MainForm() As System.Windows.Forms.Form

    ''' <summary>
    ''' All form members take the form as a DevTypes.TorriTixForm value rather than a Form instance.
    ''' </summary>
    Sub Requery(ByVal pvForm As DevTypes.TorriTixForm)
    Sub GotoRec(ByVal pvForm As DevTypes.TorriTixForm, ByVal id As Int64)
    ''' <summary>
    ''' ParamArray lets callers pass zero or more extra values; when none are passed, VB supplies an
    ''' empty array rather than Nothing.
    ''' </summary>
    Sub OpenForm(ByVal pvForm As DevTypes.TorriTixForm, ByVal ParamArray prmValue() As Object)
    ''' <summary>
    ''' The four OpenDialog overloads cover every combination of an optional owner window and
    ''' optional extra parameters, and each returns a Windows Forms DialogResult.
    ''' </summary>
    Function OpenDialog(ByVal pvForm As DevTypes.TorriTixForm) As DialogResult
    Function OpenDialog(ByVal pvForm As DevTypes.TorriTixForm, ByVal ParamArray prmValue() As Object) As DialogResult
    Function OpenDialog(pOwner As IWin32Window, ByVal pvForm As DevTypes.TorriTixForm) As DialogResult
    Function OpenDialog(pOwner As IWin32Window, ByVal pvForm As DevTypes.TorriTixForm, ByVal ParamArray prmValue() As Object) As DialogResult
    ''' <summary>
    ''' Because pFormInstance is ByRef, the implementation can hand the dialog's form back through
    ''' the caller's variable alongside the DialogResult.
    ''' </summary>
    Function OpenDialogGetReference(ByVal pvForm As DevTypes.TorriTixForm, ByRef pFormInstance As Form) As DialogResult
    Function OpenDialogGetReference(pOwner As IWin32Window, ByVal pvForm As DevTypes.TorriTixForm, ByRef pFormInstance As Form) As DialogResult
    ''' <summary>
    ''' Here pParameters is a plain array, not a ParamArray, so callers must build the array
    ''' themselves.
    ''' </summary>
    Function OpenDialogGetReference(ByVal pvForm As DevTypes.TorriTixForm, ByRef pFormInstance As Form, pParameters() As Object) As DialogResult
    Function OpenDialogGetReference(pOwner As IWin32Window, ByVal pvForm As DevTypes.TorriTixForm, ByRef pFormInstance As Form, pParameters() As Object) As DialogResult
    Function GetFormInstance(ByVal pvForm As DevTypes.TorriTixForm) As Form
    Function GetForm(pForm As DevTypes.TorriTixForm, ByVal ParamArray pParameters() As Object) As Form
    ''' <summary>
    ''' The values array is ByRef and setValue defaults to True; IPVForm.FormValue uses the same
    ''' pair.
    ''' </summary>
    Sub SetFormValue(ByVal pvForm As DevTypes.TorriTixForm, ByRef values() As Object, Optional ByVal setValue As Boolean = True)
    Function PrintReport(pPrintReportParameter As PrintReportParameter) As DevExpress.XtraReports.UI.XtraReport
    ''' <summary>
    ''' This overload adds a ByRef slot through which the implementation can return the preview form
    ''' as well as the report.
    ''' </summary>
    Function PrintReport(pPrintReportParameter As PrintReportParameter, ByRef pPreviewForm As Form) As DevExpress.XtraReports.UI.XtraReport
    ''' <summary>
    ''' The ByRef pReportLayoutId lets the implementation report which layout id went with the
    ''' returned report; pForDesign and pIsSubReport are plain flags.
    ''' </summary>
    Function GetReport(pPrintReportParameter As PrintReportParameter, pForDesign As Boolean, pIsSubReport As Boolean, ByRef pReportLayoutId As Int32) As DevExpress.XtraReports.UI.XtraReport

    ''' <summary>
    ''' DesignReport returns nothing; both the designer window and the report instance come back
    ''' only through the ByRef arguments.
    ''' </summary>
    Sub DesignReport(pReport As DevTypes.TorriTixReport, ByRef pDesignerWindow As DevExpress.XtraReports.UserDesigner.XRDesignFormEx, ByRef pReportInstance As DevExpress.XtraReports.UI.XtraReport)
    Sub Navigate(pUrlString As String, pExternalBrowser As Boolean)
    Sub Save(ByVal pvForm As DevTypes.TorriTixForm, ByVal ParamArray pParameters() As Object)
    Function GetStatusMessage(ByVal pOwnerForm As Form) As String
    Sub SetStatusMessage(pOwnerForm As Form, pMessage As String)
    Sub RemoveStatusMessage(pOwnerForm As Form)
    ''' <summary>
    ''' pPercentageCompleted is a Decimal, and the separate pFinished flag marks completion.
    ''' </summary>
    Sub UpdateProgressBar(pMessage As String, pPercentageCompleted As Decimal, pFinished As Boolean)
    Sub LoadUserSettings(pForm As Form)
    Sub ZoomText(ByRef pMemoEdit As DevExpress.XtraEditors.MemoEdit, pZoomCaption As String)
    Sub ShowAlert(pAlertInfo As DevExpress.XtraBars.Alerter.AlertInfo)
End Interface
