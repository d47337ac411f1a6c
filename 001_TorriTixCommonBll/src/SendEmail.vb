' Sends mail through the Email class and logs each successful send as contact records. The shorter
' SendEmail overloads wrap a single recipient into a collection and pass Nothing for missing Cc,
' Bcc or attachments, all ending in the six-argument overload. That overload builds the message
' from GetEmailSettings, which reads the MAPI or SMTP options from LookupSystem and the sender
' address from the current user's department. Send and logging errors are shown through
' ExceptionHandler, and a failed send returns False.
Imports System.IO

Public Class SendEmail
    Public Shared Function SendEmail(ByVal pToAddress As EmailAddressInfo, ByVal pSubject As String, ByVal pBody As String) As Boolean
        Return SendEmail(pToAddress, pSubject, pBody, Nothing)
    End Function

    Public Shared Function SendEmail(ByVal pToAddress As EmailAddressInfo, ByVal pSubject As String, ByVal pBody As String, ByVal pAttachments As List(Of FileInfo)) As Boolean
        Dim toAddresses As New EmailAddressInfoCollection(Of EmailAddressInfo)
        toAddresses.Add(pToAddress)
        Return SendEmail(toAddresses, pSubject, pBody, pAttachments)
    End Function

    Public Shared Function SendEmail(ByVal pToAddresses As EmailAddressInfoCollection(Of EmailAddressInfo), ByVal pSubject As String, ByVal pBody As String) As Boolean
        Return SendEmail(pToAddresses, pSubject, pBody, Nothing)
    End Function

    Public Shared Function SendEmail(ByVal pToAddresses As EmailAddressInfoCollection(Of EmailAddressInfo), ByVal pSubject As String, ByVal pBody As String, ByVal pAttachments As List(Of FileInfo)) As Boolean
        Return SendEmail(pToAddresses, Nothing, Nothing, pSubject, pBody, pAttachments)
    End Function

    Public Shared Function SendEmail(ByVal pToAddresses As EmailAddressInfoCollection(Of EmailAddressInfo), ByVal pCcAddresses As EmailAddressInfoCollection(Of EmailAddressInfo), ByVal pBccAddresses As EmailAddressInfoCollection(Of EmailAddressInfo), ByVal pSubject As String, ByVal pBody As String, ByVal pAttachments As List(Of FileInfo)) As Boolean
        Dim ok As Boolean = False
        ' GetEmailSettings runs outside any Try, so an unconfigured SMTP server throws out of
        ' SendEmail instead of returning False. If CreateEmailFromSettings returns Nothing,
        ' everything else is skipped and the method returns False.
        Dim mail As Email = Email.CreateEmailFromSettings(GetEmailSettings)
        If Not mail Is Nothing Then
            mail.Body = pBody
            mail.Subject = pSubject
            ' Nothing or empty address lists are skipped, and no check here requires at least one
            ' To address.
            If Not pToAddresses Is Nothing AndAlso pToAddresses.Count > 0 Then
                mail.To.AddRange(pToAddresses.ToArrayOfMailAddress())
            End If
            If Not pCcAddresses Is Nothing AndAlso pCcAddresses.Count > 0 Then
                mail.Cc.AddRange(pCcAddresses.ToArrayOfMailAddress())
            End If
            If Not pBccAddresses Is Nothing AndAlso pBccAddresses.Count > 0 Then
                mail.Bcc.AddRange(pBccAddresses.ToArrayOfMailAddress())
            End If
            If Not pAttachments Is Nothing Then
                For Each f As FileInfo In pAttachments
                    mail.AddAttachment(f.FullName)
                Next
            End If
            ' If sending throws, ok stays False: the error is shown and no contact log is written.
            Try
                ok = mail.SendEmail()
            Catch ex As Exception
                Call ExceptionHandler.ShowMessage(ex)
            End Try
            If ok Then
                Try
                    ' Logs with the original collections, so Cc and Bcc may be Nothing here. A
                    ' logging error is shown but leaves the True result unchanged.
                    CommonSystem.ContactLogHandler.CreateContactLogs(pToAddresses, pCcAddresses, pBccAddresses, mail.Subject, mail.Body)
                Catch ex As Exception
                    Call ExceptionHandler.ShowMessage(ex)
                End Try
            End If
            mail.Dispose()
        End If
        Return ok
    End Function

    ''' <summary>
    ''' With MAPI only the flag is set. The SMTP branch requires a server name and fills in the
    ''' sender and credential settings.
    ''' </summary>
    Public Shared Function GetEmailSettings() As Email.EmailSettings
        Dim s As Email.EmailSettings = New Email.EmailSettings
        s.IsUsingMapi = LookupSystem.IsUsingMapi
        If Not s.IsUsingMapi Then
            s.SmtpServer = LookupSystem.OutgoingEmailServer
            If String.IsNullOrEmpty(s.SmtpServer) Then
                Throw New Exceptions.OutgoingMailServerNotConfiguredException
            End If
            'Retrieve email address from department data finder
            Dim departmentdatafinder As IDepartmentClinicConsernDataFinder = _
                CommonSystem.DepartmentClinicConsernDataFinderFactory.CreateInstance(Torritix.Security.User.DepartmentId)
            ' The sender address comes from the logged-in user's department rather than from
            ' LookupSystem.
            s.EmailAddressFrom = departmentdatafinder.SenderEmailAddress

            s.SmtpServerRequiresAuthentication = LookupSystem.SmtpRequiresAuthentication
            s.UseDefaultCredentials = LookupSystem.SmtpUseWindowsIntegratedSecurity
            s.SmtpUserName = LookupSystem.SmtpUserName
            s.SmtpPassword = LookupSystem.SmtpPassword
            s.SmtpDomain = LookupSystem.SmtpDomain
        End If
        Return s
    End Function

End Class
