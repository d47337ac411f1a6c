' Builds and sends one email, either through an SMTP server or through MAPI; the choice is fixed
' when the object is created. The public constructors set up an SmtpClient for a named server. The
' CreateEmailUsingMapi factories, and CreateEmailFromSettings when the settings ask for MAPI, make
' an instance with a MapiEmail and no client. Recipients, subject, body and attachment paths stay
' in fields, and callers may keep adding to the To, Cc and Bcc lists until SendEmail. SendEmail
' follows m_UseMapi to one path or the other, and both paths report failure only by throwing.
Imports System.Net.Mail

Public Class Email
    Implements IDisposable

    Private m_EmailServerName As String = ""
    Private m_EmailAddressFrom As MailAddress = Nothing
    Private m_EmailAddressTo As New List(Of MailAddress)
    Private m_EmailAddressCc As New List(Of MailAddress)
    Private m_EmailAddressBcc As New List(Of MailAddress)
    Private m_Body As String = ""
    Private m_Subject As String = ""
    ''' <summary>
    ''' Created only by the public constructors; MAPI instances keep it Nothing, which Dispose
    ''' checks.
    ''' </summary>
    Private m_Client As SmtpClient
    ''' <summary>
    ''' Holds file paths as strings; the files are opened only when SendEmail runs.
    ''' </summary>
    Private m_EmailAttachment As New ArrayList
    ''' <summary>
    ''' True by default, but CreateEmailFromSettings overwrites it, and SendEmail only acts on True.
    ''' </summary>
    Private m_UsedefaultCredentials As Boolean = True
    Private m_UseMapi As Boolean = False
    Private m_MapiEmail As MapiEmail = Nothing

#Region "Properties"
    ''' <summary>
    ''' Returns the live list, so recipients that callers add after construction are included when
    ''' SendEmail runs.
    ''' </summary>
    Public ReadOnly Property [To]() As List(Of MailAddress)
        Get
            Return m_EmailAddressTo
        End Get
    End Property

    Public ReadOnly Property Cc() As List(Of MailAddress)
        Get
            Return m_EmailAddressCc
        End Get
    End Property

    Public ReadOnly Property Bcc() As List(Of MailAddress)
        Get
            Return m_EmailAddressBcc
        End Get
    End Property
#End Region

    ''' <summary>
    ''' pEmailAddressTo may be Nothing, which gives an email with no To recipients yet. The
    ''' SmtpClient is made here from the server name and kept for every send.
    ''' </summary>
    Public Sub New(ByVal pEmailServerName As String, ByVal pEmailAddressFrom As MailAddress, ByVal pEmailAddressTo As MailAddress(), ByVal pBody As String, ByVal pSubject As String)
        m_Body = pBody
        m_EmailAddressFrom = pEmailAddressFrom
        If Not pEmailAddressTo Is Nothing Then m_EmailAddressTo.AddRange(pEmailAddressTo)
        m_EmailServerName = pEmailServerName
        m_Subject = pSubject
        m_Client = New SmtpClient(m_EmailServerName)
    End Sub

    ''' <summary>
    ''' pEmailAddressTo must not be Nothing, because ToArray is called on it.
    ''' </summary>
    Public Sub New(ByVal pEmailServerName As String, ByVal pEmailAddressFrom As MailAddress, ByVal pEmailAddressTo As List(Of MailAddress), ByVal pBody As String, ByVal pSubject As String)
        Me.New(pEmailServerName, pEmailAddressFrom, pEmailAddressTo.ToArray, pBody, pSubject)
    End Sub

    Public Sub New(ByVal pEmailServerName As String, ByVal pEmailAddressFrom As MailAddress, ByVal pEmailAddressTo As System.Net.Mail.MailAddress, ByVal pBody As String, ByVal pSubject As String)
        Me.New(pEmailServerName, pEmailAddressFrom, New List(Of MailAddress), pBody, pSubject)
        m_EmailAddressTo.Add(pEmailAddressTo)
    End Sub

    ''' <summary>
    ''' MailAddress throws for an empty or badly formed address string, so construction fails before
    ''' any client exists.
    ''' </summary>
    Public Sub New(ByVal pEmailServerName As String, ByVal pEmailAddressFrom As String, ByVal pEmailAddressTo As String, ByVal pBody As String, ByVal pSubject As String)
        Me.New(pEmailServerName, New MailAddress(pEmailAddressFrom), New MailAddress(pEmailAddressTo), pBody, pSubject)
    End Sub

    ''' <summary>
    ''' MAPI instances get no server, sender or SmtpClient; setting m_UseMapi routes SendEmail to
    ''' SendEmailUsingMapi.
    ''' </summary>
    Private Sub New(ByVal pAddressTo As MailAddress())
        m_EmailAddressTo.AddRange(pAddressTo)
        m_UseMapi = True
        m_MapiEmail = New MapiEmail()
    End Sub

    Private Sub New(ByVal pAddressTo As List(Of MailAddress))
        Me.New(pAddressTo.ToArray())
    End Sub

    Public Shared Function CreateEmailUsingMapi(ByVal pAddressTo As List(Of MailAddress)) As Email
        Return New Email(pAddressTo)
    End Function

    Public Shared Function CreateEmailUsingMapi(ByVal pAddressTo As MailAddress()) As Email
        Return New Email(pAddressTo)
    End Function

    Public Shared Function CreateEmailUsingMapi(ByVal pAddressTo As MailAddress) As Email
        Return New Email(New MailAddress() {pAddressTo})
    End Function

    ''' <summary>
    ''' The stored mail settings that CreateEmailFromSettings turns into an Email.
    ''' </summary>
    Public Class EmailSettings
        Public IsUsingMapi As Boolean
        Public SmtpServer As String = ""
        Public EmailAddressFrom As MailAddress
        Public SmtpServerRequiresAuthentication As Boolean
        Public UseDefaultCredentials As Boolean
        Public SmtpUserName As String = ""
        Public SmtpPassword As String = ""
        Public SmtpDomain As String = ""
    End Class

    ''' <summary>
    ''' An Email with no recipients yet, sent through MAPI or through the SMTP server of the
    ''' settings. When the server requires authentication, either the Windows credentials or the
    ''' given user name, password and domain are used; otherwise none. Returns Nothing when there
    ''' are no settings.
    ''' </summary>
    Public Shared Function CreateEmailFromSettings(ByVal pSettings As EmailSettings) As Email
        If pSettings Is Nothing Then Return Nothing
        If pSettings.IsUsingMapi Then Return CreateEmailUsingMapi(New MailAddress() {})
        ' CType selects the array overload, which accepts Nothing; a bare Nothing could fit the
        ' array, list and single-address overloads alike.
        Dim mail As New Email(pSettings.SmtpServer, pSettings.EmailAddressFrom, CType(Nothing, MailAddress()), "", "")
        ' With authentication required and default credentials chosen, this is True, and SendEmail
        ' switches the client to the Windows credentials. With authentication required and no
        ' default credentials, it is False, and the NetworkCredential below is used. Without
        ' authentication, it is False and no credentials are set.
        mail.m_UsedefaultCredentials = pSettings.SmtpServerRequiresAuthentication AndAlso pSettings.UseDefaultCredentials
        If pSettings.SmtpServerRequiresAuthentication AndAlso Not pSettings.UseDefaultCredentials Then
            mail.m_Client.Credentials = New System.Net.NetworkCredential(pSettings.SmtpUserName, pSettings.SmtpPassword, pSettings.SmtpDomain)
        End If
        Return mail
    End Function

    Public Sub AddAttachment(ByVal pFilePath As String)
        m_EmailAttachment.Add(pFilePath)
    End Sub

    Public Property UseDefaultCredentials() As Boolean
        Get
            Return m_UsedefaultCredentials
        End Get
        Set(ByVal value As Boolean)
            m_UsedefaultCredentials = value
        End Set
    End Property

    Public Property Body() As String
        Get
            Return m_Body
        End Get
        Set(ByVal value As String)
            m_Body = value
        End Set
    End Property

    Public Property Subject() As String
        Get
            Return m_Subject
        End Get
        Set(ByVal value As String)
            m_Subject = value
        End Set
    End Property

    ''' <summary>
    ''' Returns True on success; failures come back as exceptions, never as a False result.
    ''' </summary>
    Public Function SendEmail() As Boolean
        Dim result As Boolean = True
        If m_UseMapi Then
            result = SendEmailUsingMapi()
        Else
            ' This only ever switches default credentials on. Setting the property to False leaves
            ' the client's own setting as it is. Where the runtime has no default credentials
            ' (Mono), the message goes without them.
            Try
                ' When set to True, SmtpClient replaces its Credentials with the Windows ones, so
                ' setting UseDefaultCredentials to True after CreateEmailFromSettings discards the
                ' NetworkCredential stored there.
                If m_UsedefaultCredentials Then m_Client.UseDefaultCredentials = True
            Catch ex As NotImplementedException
            End Try
            Try
                ' A new MailMessage is built from the current fields on each call and disposed
                ' afterwards, which also releases the attachment files; calling SendEmail twice
                ' sends the message twice.
                Using mail As New MailMessage
                    mail.From = m_EmailAddressFrom
                    For Each emailAddressTo As MailAddress In m_EmailAddressTo
                        mail.To.Add(emailAddressTo)
                    Next

                    For Each emailAddressCc As MailAddress In m_EmailAddressCc
                        mail.CC.Add(emailAddressCc)
                    Next

                    For Each emailAddressBcc As MailAddress In m_EmailAddressBcc
                        mail.Bcc.Add(emailAddressBcc)
                    Next
                    mail.Body = m_Body
                    mail.Subject = m_Subject

                    For index As Integer = 0 To m_EmailAttachment.Count - 1
                        ' CStr is needed because the ArrayList holds Object. Attachment opens the
                        ' file here, so a missing path throws before anything is sent.
                        mail.Attachments.Add(New System.Net.Mail.Attachment(CStr(m_EmailAttachment(index))))
                    Next

                    ' Send blocks until the server accepts or rejects the message; any failure is
                    ' rethrown to the caller.
                    m_Client.Send(mail)
                End Using
            Catch ex As Exception
                result = False
                Throw ex
            End Try
        End If

        Return result
    End Function

    ''' <summary>
    ''' Passes only the Address part of each recipient, so display names are dropped, and
    ''' m_EmailAddressFrom is not used on this path.
    ''' </summary>
    Private Function SendEmailUsingMapi() As Boolean
        Dim returnValue As Integer
        For Each emailAddressTo As MailAddress In m_EmailAddressTo
            m_MapiEmail.AddRecipientTo(emailAddressTo.Address)
        Next

        For Each emailAddressCc As MailAddress In m_EmailAddressCc
            m_MapiEmail.AddRecipientCC(emailAddressCc.Address)
        Next

        For Each emailAddressBcc As MailAddress In m_EmailAddressBcc
            m_MapiEmail.AddRecipientBCC(emailAddressBcc.Address)
        Next

        For Each file As String In m_EmailAttachment
            m_MapiEmail.AddAttachment(file)
        Next

        Dim errorMessage As String = String.Empty
        returnValue = m_MapiEmail.SendMailPopup(m_Subject, m_Body, errorMessage)
        ' Only a return value above 1 counts as failure, so 0 and 1 both end in True. For example,
        ' a return of 2 with an empty errorMessage throws the generic message.
        If returnValue > 1 Then
            If Not String.IsNullOrEmpty(errorMessage) Then
                Throw New TorriTixException(errorMessage)
            Else
                Throw New TorriTixException("Unknown error while sending email")
            End If
        End If
        Return True

    End Function

    ''' <summary>
    ''' MAPI instances have no client, so for them this does nothing.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        If m_Client IsNot Nothing Then m_Client.Dispose()
    End Sub

End Class
