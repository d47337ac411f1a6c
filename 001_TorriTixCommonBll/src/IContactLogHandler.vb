Imports System.Threading
Imports DevTypes = TorriTix.Common.DevTypes
''' <summary>
''' Interface for handling contactlogs.
''' </summary>
Public Interface IContactLogHandler

    ''' <summary>
    ''' Occurs when the CreateContactLogSmsAsync()-method-call completes.
    ''' </summary>
    Event CreateContactLogSmsCompleted As EventHandler(Of CreateContactLogSmsCompletedEventArgs)

    ''' <summary>
    ''' Occurs when the DeleteContactLogSmsAsync()-method-call completes.
    ''' </summary>
    Event DeleteContactLogSmsCompleted As EventHandler(Of DeleteContactLogSmsCompletedEventArgs)

    ''' <summary>
    ''' Create new contactlogs (emails).
    ''' </summary>
    ''' <param name="pToReceivers">An EmailAddressInfoCollection(Of EmailAddressInfo) containing email addresses and names to use for To-receivers.</param>
    ''' <param name="pCcReceivers">An EmailAddressInfoCollection(Of EmailAddressInfo) containing email addresses and names to use for Cc-receivers.</param>
    ''' <param name="pBccReceivers">An EmailAddressInfoCollection(Of EmailAddressInfo) containing email addresses and names to use for Bcc-receivers.</param>
    ''' <param name="pSubject">The subject of the email.</param>
    ''' <param name="pBody">The content of the email.</param>
    Sub CreateContactLogs(pToReceivers As EmailAddressInfoCollection(Of EmailAddressInfo),
                          pCcReceivers As EmailAddressInfoCollection(Of EmailAddressInfo),
                          pBccReceivers As EmailAddressInfoCollection(Of EmailAddressInfo),
                          pSubject As String, pBody As String)

    ''' <summary>
    ''' Create new contactlogs (emails).
    ''' </summary>
    ''' <param name="pToReceivers">An EmailAddressInfoCollection(Of EmailAddressInfo) containing email addresses and names to use for To-receivers.</param>
    ''' <param name="pCcReceivers">An EmailAddressInfoCollection(Of EmailAddressInfo) containing email addresses and names to use for Cc-receivers.</param>
    ''' <param name="pBccReceivers">An EmailAddressInfoCollection(Of EmailAddressInfo) containing email addresses and names to use for Bcc-receivers.</param>
    ''' <param name="pSubject">The subject of the email.</param>
    ''' <param name="pBody">The content of the email.</param>
    ''' <param name="pSynchronizationContext">SynchronizationContext to Post() the result to.</param>
    Sub CreateContactLogs(pToReceivers As EmailAddressInfoCollection(Of EmailAddressInfo),
                          pCcReceivers As EmailAddressInfoCollection(Of EmailAddressInfo),
                          pBccReceivers As EmailAddressInfoCollection(Of EmailAddressInfo),
                          pSubject As String, pBody As String,
                          pSynchronizationContext As SynchronizationContext)

    ''' <summary>
    ''' Create a new contactlog (sms).
    ''' </summary>
    ''' <param name="pReceiver">Receiver of the sms-message.</param>
    ''' <param name="pMessageGuid">Identifyer of the sms-message.</param>
    ''' <param name="pMessageContent">The content of the sms-message.</param>
    ''' <returns>ContactLogId of created contactlog.</returns>
    Function CreateContactLogSms(pReceiver As MobileInfo, pMessageGuid As Guid, pMessageContent As String) As Integer

    ''' <summary>
    ''' Create a new contactlog (sms).
    ''' </summary>
    ''' <param name="pReceiver">Receiver of the sms-message.</param>
    ''' <param name="pMessageGuid">Identifyer of the sms-message.</param>
    ''' <param name="pMessageContent">The content of the sms-message.</param>
    ''' <param name="pSynchronizationContext">SynchronizationContext to Post() the result to.</param>
    ''' <returns>ContactLogId of created contactlog.</returns>
    Function CreateContactLogSms(pReceiver As MobileInfo, pMessageGuid As Guid, pMessageContent As String, pSynchronizationContext As SynchronizationContext) As Integer

    ''' <summary>
    ''' Create a new contactlog (sms).
    ''' </summary>
    ''' <param name="pReceiver">Receiver of the sms-message.</param>
    ''' <param name="pMessageGuid">Identifyer of the sms-message.</param>
    ''' <param name="pMessageContent">The content of the sms-message.</param>
    Sub CreateContactLogSmsAsync(pReceiver As MobileInfo, pMessageGuid As Guid, pMessageContent As String)

    ''' <summary>
    ''' Same as the three-argument overload, with a pUserState object added. Neither overload
    ''' returns the ContactLogId that CreateContactLogSms does; completion is reported only through
    ''' CreateContactLogSmsCompleted. Keep pMessageGuid, because DeleteContactLogSms needs that same
    ''' Guid to find the log again.
    ''' </summary>
    Sub CreateContactLogSmsAsync(pReceiver As MobileInfo, pMessageGuid As Guid, pMessageContent As String, pUserState As Object)

    ''' <summary>
    ''' Delete an existing contactlog.
    ''' </summary>
    ''' <param name="pContactFrom">SmsMessageGuid cm ContactFrom.</param>
    ''' <param name="pMessageGuid">SmsMessageGuid of the contactlog to delete.</param>
    ''' <returns>ContactLogId of the deleted contactlog.</returns>
    Function DeleteContactLogSms(pContactFrom As DevTypes.ContactFrom, pMessageGuid As Guid) As Integer

    ''' <summary>
    ''' Delete an existing contactlog.
    ''' </summary>
    ''' <param name="pContactFrom">SmsMessageGuid cm ContactFrom.</param>
    ''' <param name="pMessageGuid">SmsMessageGuid of the contactlog to delete.</param>
    ''' <param name="pSynchronizationContext">SynchronizationContext to Post() the result to.</param>
    ''' <returns>ContactLogId of the deleted contactlog.</returns>
    Function DeleteContactLogSms(pContactFrom As DevTypes.ContactFrom, pMessageGuid As Guid, pSynchronizationContext As SynchronizationContext) As Integer

    ''' <summary>
    ''' Delete an existing contactlog.
    ''' </summary>
    ''' <param name="pContactFrom">SmsMessageGuid cm ContactFrom.</param>
    ''' <param name="pMessageGuid">SmsMessageGuid of the contactlog to delete.</param>
    Sub DeleteContactLogSmsAsync(pContactFrom As DevTypes.ContactFrom, pMessageGuid As Guid)

    ''' <summary>
    ''' Same as the two-argument overload, with a pUserState object added. No ContactLogId is
    ''' returned here; completion is reported only through DeleteContactLogSmsCompleted. The
    ''' ContactFrom value and Guid must match the ones the log was created with.
    ''' </summary>
    Sub DeleteContactLogSmsAsync(pContactFrom As DevTypes.ContactFrom, pMessageGuid As Guid, pUserState As Object)

End Interface
