' Holds the settings for one report output run: the calling form, the report, how it is opened,
' copies, printer, report parameters, layout, language and optional email details. Instances come
' from the public parameterless constructor or from the shared DefaultParameter and
' SendEmailParameter factories. The factories go through private constructors that chain down to
' one root, which stores the form, report, open type and parameter. The email result members
' (EmailSuccessfullySent, EmailSendErrorMessage, ExportedAttachmentFile) are never assigned inside
' the class, so they keep their defaults until a caller sets them on the same instance.
Imports TorriTix.Common.DevTypes

Public Class PrintReportParameter

#Region "Private Variables"
  ''' <summary>
  ''' Stays Nothing unless a factory or the CallingForm setter supplies a form.
  ''' </summary>
  Private m_CallingForm As Windows.Forms.Form = Nothing
  ''' <summary>
  ''' Starts as an empty string rather than Nothing. A DefaultParameter overload without a printer
  ''' therefore yields "" from PrinterName.
  ''' </summary>
  Private m_PrinterName As String = String.Empty
  Private m_Report As TorriTixReport
  Private m_OpenType As OpenReportType
  ''' <summary>
  ''' Stays 0 when the chosen factory takes no pNumberOfCopies. Nothing in this class turns 0 into
  ''' 1.
  ''' </summary>
  Private m_NumberOfCopies As Integer
  Private m_ReportParameter As ReportParameter
  Private m_ReportLayoutName As String
  Private m_LanguageCode As String
  Private m_SendEmailSilently As Boolean
  ''' <summary>
  ''' Created eagerly so that SendEmailParameter can add to it and EmailReceiverAddressAsMailAddress
  ''' can loop over it. The public setter can still replace it, including with Nothing.
  ''' </summary>
  Private m_EmailReceiverAddress As New EmailAddressInfoCollection(Of EmailAddressInfo)
  Private m_EmailSenderAddress As Net.Mail.MailAddress
  Private m_EmailSubject As String
  Private m_EmailBody As String
  Private m_EmailReportAttachmentName As String
  Private m_ExportedAttachmentFile As IO.FileInfo
  ''' <summary>
  ''' Stays False until assigned through EmailSuccessfullySent.
  ''' </summary>
  Private m_EmailSuccessfullySent As Boolean
  Private m_EmailSendErrorMessage As String
  ''' <summary>
  ''' The read-only property returns this same list, so callers add extra files by changing its
  ''' contents, not by assigning a new list.
  ''' </summary>
  Private m_AdditionalEmailAttachments As New List(Of IO.FileInfo)

#End Region

#Region "Public Properties"
  ''' <summary>
  ''' Has no setter, so the list object is fixed for the life of the instance.
  ''' </summary>
  Public ReadOnly Property AdditionalEmailAttachments As List(Of IO.FileInfo)
    Get
      Return m_AdditionalEmailAttachments
    End Get
  End Property

  Public Property EmailSendErrorMessage() As String
    Get
      Return m_EmailSendErrorMessage
    End Get
    Set(value As String)
      m_EmailSendErrorMessage = value
    End Set
  End Property

  Public Property EmailSuccessfullySent() As Boolean
    Get
      Return m_EmailSuccessfullySent
    End Get
    Set(value As Boolean)
      m_EmailSuccessfullySent = value
    End Set
  End Property
  Public Property ExportedAttachmentFile() As IO.FileInfo
    Get
      Return m_ExportedAttachmentFile
    End Get
    Set(value As IO.FileInfo)
      m_ExportedAttachmentFile = value
    End Set
  End Property
  Public Property EmailReportAttachmentName() As String
    Get
      Return m_EmailReportAttachmentName
    End Get
    Set(value As String)
      m_EmailReportAttachmentName = value
    End Set
  End Property

  Public Property EmailBody() As String
    Get
      Return m_EmailBody
    End Get
    Set(value As String)
      m_EmailBody = value
    End Set
  End Property

  Public Property EmailSubject() As String
    Get
      Return m_EmailSubject
    End Get
    Set(value As String)
      m_EmailSubject = value
    End Set
  End Property

  Public Property EmailSenderAddress() As Net.Mail.MailAddress
    Get
      Return m_EmailSenderAddress
    End Get
    Set(value As Net.Mail.MailAddress)
      m_EmailSenderAddress = value
    End Set
  End Property

  Public Property EmailReceiverAddress() As EmailAddressInfoCollection(Of EmailAddressInfo)
    Get
      Return m_EmailReceiverAddress
    End Get
    Set(value As EmailAddressInfoCollection(Of EmailAddressInfo))
      m_EmailReceiverAddress = value
    End Set
  End Property

  ''' <summary>
  ''' Builds a fresh list on every read by taking MailAddress from each receiver in order. For
  ''' example, two receivers give a two-element list, and adding to that result leaves
  ''' EmailReceiverAddress unchanged. If the setter stored Nothing, the For Each throws.
  ''' </summary>
  Public ReadOnly Property EmailReceiverAddressAsMailAddress() As List(Of Net.Mail.MailAddress)
    Get
      Dim lMailAddressList As New List(Of Net.Mail.MailAddress)
      For Each lEmailAddressInfo As EmailAddressInfo In EmailReceiverAddress
        lMailAddressList.Add(lEmailAddressInfo.MailAddress)
      Next
      Return lMailAddressList
    End Get
  End Property

  Public Property SendEmailSilently() As Boolean
    Get
      Return m_SendEmailSilently
    End Get
    Set(value As Boolean)
      m_SendEmailSilently = value
    End Set
  End Property

  Public Property LanguageCode() As String
    Get
      Return m_LanguageCode
    End Get
    Set(value As String)
      m_LanguageCode = value
    End Set
  End Property
  Public Property ReportLayoutName() As String
    Get
      Return m_ReportLayoutName
    End Get
    Set(value As String)
      m_ReportLayoutName = value
    End Set
  End Property

  Public Property ReportParameter() As ReportParameter
    Get
      Return m_ReportParameter
    End Get
    Set(value As ReportParameter)
      m_ReportParameter = value
    End Set
  End Property
  Public Property NumberOfCopies() As Integer
    Get
      Return m_NumberOfCopies
    End Get
    Set(value As Integer)
      m_NumberOfCopies = value
    End Set
  End Property
  Public Property OpenType() As OpenReportType
    Get
      Return m_OpenType
    End Get
    Set(value As OpenReportType)
      m_OpenType = value
    End Set
  End Property
  Public Property Report() As TorriTixReport
    Get
      Return m_Report
    End Get
    Set(value As TorriTixReport)
      m_Report = value
    End Set
  End Property
  Public Property PrinterName() As String
    Get
      Return m_PrinterName
    End Get
    Set(value As String)
      m_PrinterName = value
    End Set
  End Property
  Public Property CallingForm() As Windows.Forms.Form
    Get
      Return m_CallingForm
    End Get
    Set(value As Windows.Forms.Form)
      m_CallingForm = value
    End Set
  End Property
#End Region

#Region "CTors"

  ''' <summary>
  ''' Leaves every field at its initializer: empty printer name, empty receiver and attachment
  ''' lists, zero copies and no email data.
  ''' </summary>
  Public Sub New()
  End Sub

  ''' <summary>
  ''' Root of the private constructor chain; every other private constructor ends up here through
  ''' Me.New. The optional values (copies, printer) are applied only after this returns.
  ''' </summary>
  Private Sub New(pCallingForm As Windows.Forms.Form, pReport As TorriTixReport, pOpenType As OpenReportType, pReportParameter As ReportParameter)
    MyClass.New()
    Me.m_CallingForm = pCallingForm
    Me.m_Report = pReport
    Me.m_OpenType = pOpenType
    Me.m_ReportParameter = pReportParameter
  End Sub

  ''' <summary>
  ''' Same as the root plus a copy count; the printer name keeps its empty default.
  ''' </summary>
  Private Sub New(pCallingForm As Windows.Forms.Form, pReport As TorriTixReport, pOpenType As OpenReportType, pNumberOfCopies As Integer, pReportParameter As ReportParameter)
    Me.New(pCallingForm, pReport, pOpenType, pReportParameter)
    Me.m_NumberOfCopies = pNumberOfCopies
  End Sub

  ''' <summary>
  ''' Same as the root plus a printer name; the copy count stays 0.
  ''' </summary>
  Private Sub New(pCallingForm As Windows.Forms.Form, pPrinterName As String, pReport As TorriTixReport, pOpenType As OpenReportType, pReportParameter As ReportParameter)
    Me.New(pCallingForm, pReport, pOpenType, pReportParameter)
    Me.m_PrinterName = pPrinterName
  End Sub

  ''' <summary>
  ''' Chains through the printer constructor, so all four root fields and the printer are set before
  ''' the copy count is stored.
  ''' </summary>
  Private Sub New(pCallingForm As Windows.Forms.Form, pPrinterName As String, pReport As TorriTixReport, pOpenType As OpenReportType, pNumberOfCopies As Integer, pReportParameter As ReportParameter)
    Me.New(pCallingForm, pPrinterName, pReport, pOpenType, pReportParameter)
    Me.m_NumberOfCopies = pNumberOfCopies
  End Sub

  ''' <summary>
  ''' The four DefaultParameter overloads differ only in whether a printer name and copy count are
  ''' passed. Any omitted value keeps its default of "" or 0.
  ''' </summary>
  Public Shared Function DefaultParameter(pCallingForm As System.Windows.Forms.Form, pReport As TorriTixReport, pOpenType As OpenReportType, pReportParameter As ReportParameter) As PrintReportParameter
    Return New PrintReportParameter(pCallingForm, pReport, pOpenType, pReportParameter)
  End Function

  Public Shared Function DefaultParameter(pCallingForm As System.Windows.Forms.Form, pReport As TorriTixReport, pOpenType As OpenReportType, pNumberOfCopies As Integer, pReportParameter As ReportParameter) As PrintReportParameter
    Return New PrintReportParameter(pCallingForm, pReport, pOpenType, pNumberOfCopies, pReportParameter)
  End Function

  Public Shared Function DefaultParameter(pCallingForm As System.Windows.Forms.Form, pPrinterName As String, pReport As TorriTixReport, pOpenType As OpenReportType, pReportParameter As ReportParameter) As PrintReportParameter
    Return New PrintReportParameter(pCallingForm, pPrinterName, pReport, pOpenType, pReportParameter)
  End Function

  Public Shared Function DefaultParameter(pCallingForm As System.Windows.Forms.Form, pPrinterName As String, pReport As TorriTixReport, pOpenType As OpenReportType, pNumberOfCopies As Integer, pReportParameter As ReportParameter) As PrintReportParameter
    Return New PrintReportParameter(pCallingForm, pPrinterName, pReport, pOpenType, pNumberOfCopies, pReportParameter)
  End Function

  ''' <summary>
  ''' Appends the receivers to the instance's pre-created collection instead of replacing it, then
  ''' fills sender, subject, body and attachment name. It uses the root constructor, so the printer
  ''' name is "" and the copy count is 0.
  ''' </summary>
  Public Shared Function SendEmailParameter(pCallingForm As System.Windows.Forms.Form, pReport As TorriTixReport, pOpenType As OpenReportType, pReceiverAddressInfo As EmailAddressInfoCollection(Of EmailAddressInfo), pSenderAddress As Net.Mail.MailAddress, pSubject As String, pBody As String, pReportAttachmentName As String, pReportParameter As ReportParameter) As PrintReportParameter
    Dim lParameter As New PrintReportParameter(pCallingForm, pReport, pOpenType, pReportParameter)
    ' Adds to the collection created by the field initializer, which is still empty at this point.
    lParameter.m_EmailReceiverAddress.AddRange(pReceiverAddressInfo)
    lParameter.m_EmailSenderAddress = pSenderAddress
    lParameter.m_EmailSubject = pSubject
    lParameter.m_EmailBody = pBody
    lParameter.m_EmailReportAttachmentName = pReportAttachmentName

    Return lParameter
  End Function
  ''' <summary>
  ''' Single-receiver form: wraps the one EmailAddressInfo in a new collection and delegates, so
  ''' both SendEmailParameter overloads produce the same result.
  ''' </summary>
  Public Shared Function SendEmailParameter(pCallingForm As System.Windows.Forms.Form, pReport As TorriTixReport, pOpenType As OpenReportType, pReceiverAddressInfo As EmailAddressInfo, pSenderAddress As Net.Mail.MailAddress, pSubject As String, pBody As String, pReportAttachmentName As String, pReportParameter As ReportParameter) As PrintReportParameter
    Dim lEmailAddressInfoCollection As New EmailAddressInfoCollection(Of EmailAddressInfo)
    lEmailAddressInfoCollection.Add(pReceiverAddressInfo)
    Return SendEmailParameter(pCallingForm, pReport, pOpenType, lEmailAddressInfoCollection, pSenderAddress, pSubject, pBody, pReportAttachmentName, pReportParameter)
  End Function
#End Region

End Class
