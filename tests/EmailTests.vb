''' <summary>
''' Drives Email end to end against a small SMTP server on loopback, so the tests check what
''' actually reached the wire: the RCPT TO addresses, the credentials sent through AUTH, and the
''' text between DATA and the closing dot. SendToServer starts the listener, runs ReceiveOneMessage
''' on a pool thread and calls SendEmail on the test thread. It then waits for the server to finish
''' before the tests read the two lists that the server thread filled. The last two tests start no
''' server, because they expect SendEmail itself to throw.
''' </summary>
Public Class EmailTests

    ''' <summary>
    ''' A one-message SMTP server on the loopback port that SmtpClient takes from the test's .config.
    ''' Returns the message text; the recipients and the AUTH lines are added to the lists.
    ''' </summary>
    Friend Shared Function ReceiveOneMessage(pListener As TcpListener, pRecipients As List(Of String), pAuth As List(Of String)) As String
        Using lClient = pListener.AcceptTcpClient(), lStream = lClient.GetStream(),
              lReader As New StreamReader(lStream, Encoding.ASCII), lWriter As New StreamWriter(lStream, Encoding.ASCII)
            ' SMTP lines end in CR LF, and AutoFlush sends each reply at once; a buffered reply
            ' would leave the client waiting for it while this loop waits on ReadLine.
            lWriter.NewLine = vbCrLf
            lWriter.AutoFlush = True
            lWriter.WriteLine("220 localhost")
            Dim lData As New StringBuilder
            Dim lLine As String = lReader.ReadLine()
            Do Until lLine Is Nothing
                Dim lCommand As String = lLine.ToUpperInvariant()
                If lCommand.StartsWith("EHLO") Then
                    ' One WriteLine sends a two-line reply; the hyphen after the first 250 marks
                    ' it as continued, and the last line advertises the two AUTH mechanisms that
                    ' the branches below answer.
                    lWriter.WriteLine("250-localhost" & vbCrLf & "250 AUTH LOGIN PLAIN")
                ElseIf lCommand.StartsWith("AUTH LOGIN") Then
                    lWriter.WriteLine("334 VXNlcm5hbWU6")
                    ' Each AUTH LOGIN answer arrives on its own base64 line, user name first and
                    ' password second, so pAuth gets the same entries in the same order as in the
                    ' PLAIN branch.
                    pAuth.Add(Encoding.ASCII.GetString(Convert.FromBase64String(lReader.ReadLine())))
                    lWriter.WriteLine("334 UGFzc3dvcmQ6")
                    pAuth.Add(Encoding.ASCII.GetString(Convert.FromBase64String(lReader.ReadLine())))
                    lWriter.WriteLine("235 ok")
                ElseIf lCommand.StartsWith("AUTH PLAIN ") Then
                    ' The 11 characters of "AUTH PLAIN " are cut off; the decoded payload is
                    ' authorization identity, user and password separated by NUL, so for NUL
                    ' clinic NUL pw, Skip(1) drops the empty first part and adds "clinic" and
                    ' "pw".
                    pAuth.AddRange(Encoding.ASCII.GetString(Convert.FromBase64String(lLine.Substring(11))).Split(ChrW(0)).Skip(1))
                    lWriter.WriteLine("235 ok")
                ElseIf lCommand.StartsWith("RCPT TO:") Then
                    pRecipients.Add(lLine.Substring(8).Trim(" "c, "<"c, ">"c))
                    lWriter.WriteLine("250 ok")
                ElseIf lCommand = "DATA" Then
                    lWriter.WriteLine("354 go on")
                    ' Lines are collected until the lone dot that ends DATA, and the dot itself is
                    ' not stored.
                    lLine = lReader.ReadLine()
                    Do Until lLine = "."
                        lData.AppendLine(lLine)
                        lLine = lReader.ReadLine()
                    Loop
                    lWriter.WriteLine("250 queued")
                ElseIf lCommand = "QUIT" Then
                    lWriter.WriteLine("221 bye")
                    Exit Do
                Else
                    lWriter.WriteLine("250 ok")
                End If
                lLine = lReader.ReadLine()
            Loop
            Return lData.ToString()
        End Using
    End Function

    ''' <summary>Sends pMail to the one-message SMTP server; returns the message text, with the recipients and AUTH lines in the lists.</summary>
    Private Shared Function SendToServer(pMail As Email, pRecipients As List(Of String), pAuth As List(Of String)) As String
        ' The port is whatever a new SmtpClient defaults to, because the settings in these tests
        ' name no port.
        Dim lListener As New TcpListener(IPAddress.Loopback, New SmtpClient().Port)
        ' Started before SendEmail, so the client's connection is queued for AcceptTcpClient even
        ' if the server task has not reached that call yet.
        lListener.Start()
        Try
            Dim lReceive As Tasks.Task(Of String) = Tasks.Task.Run(Function() ReceiveOneMessage(lListener, pRecipients, pAuth))
            Assert.True(pMail.SendEmail())
            ' After ten seconds, a server still waiting for QUIT or for the end of the stream
            ' fails the test here instead of hanging it.
            Assert.True(lReceive.Wait(10000))
            Return lReceive.Result
        Finally
            lListener.Stop()
        End Try
    End Function

    <Fact>
    Public Sub SendEmailDeliversSubjectBodyRecipientsAndAttachment()
        Dim lRecipients As New List(Of String)
        Dim lAuth As New List(Of String)
        Dim lFile As String = Path.Combine(Path.GetTempPath(), "Invoice-4711.txt")
        File.WriteAllText(lFile, "Invoice 4711")
        Try
            Dim lSettings As New Email.EmailSettings With {.SmtpServer = "127.0.0.1", .EmailAddressFrom = New MailAddress("clinic@example.com"),
                .SmtpServerRequiresAuthentication = True, .SmtpUserName = "clinic", .SmtpPassword = "pw"}
            Dim lMail As Email = Email.CreateEmailFromSettings(lSettings)
            lMail.To.Add(New MailAddress("owner@example.com"))
            lMail.Cc.Add(New MailAddress("vet@example.com"))
            lMail.Bcc.Add(New MailAddress("archive@example.com"))
            lMail.Subject = "Yearly check"
            lMail.Body = "Rex is due for his yearly check."
            lMail.AddAttachment(lFile)
            Dim lData As String = SendToServer(lMail, lRecipients, lAuth)
            Assert.Equal({"owner@example.com", "vet@example.com", "archive@example.com"}, lRecipients.ToArray())
            ' Holds for either AUTH mechanism, since both server branches add the user name and
            ' then the password.
            Assert.Equal({"clinic", "pw"}, lAuth.ToArray())
            Assert.Contains("Subject: Yearly check", lData)
            Assert.Contains("To: owner@example.com", lData)
            Assert.Contains("Cc: vet@example.com", lData)
            ' The Bcc address was delivered through RCPT TO, yet it must not appear anywhere in
            ' the message text.
            Assert.DoesNotContain("archive@example.com", lData)
            Assert.Contains("Rex is due for his yearly check.", lData)
            Assert.Contains("Invoice-4711.txt", lData)
            ' The 12 bytes of "Invoice 4711" encode to 16 base64 characters, too short to be
            ' wrapped across MIME lines, so the substring search finds them.
            Assert.Contains(Convert.ToBase64String(Encoding.ASCII.GetBytes("Invoice 4711")), lData)
        Finally
            File.Delete(lFile)
        End Try
    End Sub

    <Fact>
    Public Sub EmailFromAPublicConstructorSendsWithDefaultCredentials()
        Dim lRecipients As New List(Of String)
        Dim lAuth As New List(Of String)
        Dim lFile As String = Path.Combine(Path.GetTempPath(), "Vaccination-12.txt")
        File.WriteAllText(lFile, "Vaccination 12")
        Try
            Dim lMail As New Email("127.0.0.1", "clinic@example.com", "owner@example.com", "Rex is vaccinated.", "Vaccination")
            lMail.Cc.Add(New MailAddress("vet@example.com"))
            lMail.Bcc.Add(New MailAddress("archive@example.com"))
            lMail.AddAttachment(lFile)
            Assert.True(lMail.UseDefaultCredentials)
            Assert.Contains("Vaccination-12.txt", SendToServer(lMail, lRecipients, lAuth))
            Assert.Equal({"owner@example.com", "vet@example.com", "archive@example.com"}, lRecipients.ToArray())
            Assert.Empty(lAuth)
        Finally
            File.Delete(lFile)
        End Try
    End Sub

    <Fact>
    Public Sub SendEmailThrowsForAMissingAttachment()
        Dim lMail As Email = Email.CreateEmailFromSettings(New Email.EmailSettings With {.SmtpServer = "127.0.0.1", .EmailAddressFrom = New MailAddress("clinic@example.com")})
        lMail.To.Add(New MailAddress("owner@example.com"))
        ' AddAttachment must accept a path that does not exist; the FileNotFoundException is
        ' expected only once SendEmail runs.
        lMail.AddAttachment(Path.Combine(Path.GetTempPath(), "no-such-file.pdf"))
        Assert.Throws(Of FileNotFoundException)(Function() lMail.SendEmail())
    End Sub

    <Fact>
    Public Sub MapiWithoutAMailClientThrowsWithTheReason()
        Dim lMail As Email = Email.CreateEmailUsingMapi(New MailAddress("owner@example.com"))
        Dim lError = Assert.Throws(Of TorriTixException)(Function() lMail.SendEmail())
        Assert.NotEmpty(lError.Message)
    End Sub

End Class
