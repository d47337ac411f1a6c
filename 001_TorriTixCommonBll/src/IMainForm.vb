''' <summary>
''' Main-window contract for status messages keyed by owner Form, a progress bar with a percentage
''' and a finished flag, Logout, and DevExpress alerts. Its signatures match the corresponding
''' IFormControl members.
''' </summary>
Public Interface IMainForm

    Function GetStatusMessage(ByVal pOwnerForm As System.Windows.Forms.Form) As String
    Sub SetStatusMessage(pOwnerForm As System.Windows.Forms.Form, pMessage As String)
    Sub RemoveStatusMessage(pOwnerForm As System.Windows.Forms.Form)
    Sub UpdateProgressBar(pMessage As String, pPercentageCompleted As Decimal, pFinished As Boolean)
    Sub Logout()

    Sub ShowAlert(ByVal pAlertInfo As DevExpress.XtraBars.Alerter.AlertInfo)

End Interface
