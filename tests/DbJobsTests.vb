''' <summary>
''' 001's database jobs against the SQL Server stand-in, with My.Settings' connection strings
''' pointing at it.
''' </summary>
<Collection("SqlServer")>
Public Class DbJobsTests
    ''' <summary>
    ''' Fixture instance shared by every class in the "SqlServer" xUnit collection; its Clinic
    ''' property is the connection string that both the helper queries and the code under test use.
    ''' </summary>
    Private ReadOnly m_Server As SqlServerFixture

    Public Sub New(pServer As SqlServerFixture)
        m_Server = pServer
        ' xUnit builds a new instance for each test, so the settings are pointed at the fixture's
        ' server before every test, not just once per class.
        pServer.PointSettingsHere()
    End Sub

    ' Runs pSql on the clinic database with the values as @p0, @p1, ...
    Private Function Scalar(pSql As String, ParamArray pValues() As Object) As Object
        ' Delegates to the other database test class's helper so both classes bind values the same
        ' way; pValues is passed on as one array, so the first value becomes @p0 and the second
        ' @p1.
        Return DbJobs2Tests.Scalar(m_Server.Clinic, pSql, pValues)
    End Function

    <Fact>
    Public Sub LogErrorWritesTheExceptionThatFillErrLogReadsBack()
        ' Set first because the logged row records the current user name, which is checked below.
        TorriTix.Security.User.UserName = "vet"
        Dim lError As Exception
        ' Throwing and catching gives the exception a stack trace, so the runtime fills in its
        ' Source and the comparison with the logged column is not against an empty value.
        Try
            Throw New InvalidOperationException("Journal 4711 is locked")
        Catch ex As Exception
            lError = ex
        End Try
        ExceptionHandler.LogError(lError)

        Using lErrLog As New ErrLogDataSet
            lErrLog.FillErrLog()
            ' Single fails on zero matches and on two or more, so this also proves the error was
            ' written exactly once.
            Dim lRow = lErrLog.tbl_ErrLog.Single(Function(r) r.col_Description.Contains("Journal 4711 is locked"))
            Assert.Equal(lError.Source, lRow.col_Source)
            Assert.Equal("vet", lRow.col_User)
            Assert.Equal(CommonSystem.GetComputerName, lRow.col_ComputerName)
            ' The one-minute window absorbs the delay between writing and reading back; comparing
            ' with Date.Now means the stored time must be local time.
            Assert.InRange(lRow.col_Date, Date.Now.AddMinutes(-1), Date.Now)
        End Using
    End Sub

    ''' <summary>A program's .config names 001's connection strings (here the .config of a second application domain), so its error log reaches that database.</summary>
    <Fact>
    Public Sub ProgramConfigPointsTheErrorLogAtItsDatabase()
        ' A fresh GUID in the name keeps repeated or parallel runs from sharing a config file; the
        ' file is deleted in the Finally block.
        Dim lConfig = Path.Combine(Path.GetTempPath(), "torritix-" & Guid.NewGuid().ToString("N") & ".config")
        ' The entry name is the settings class's full name plus the property name, which is the
        ' key generated settings use for a connection string, so code in the new domain reads the
        ' fixture's database from this file.
        File.WriteAllText(lConfig, "<configuration><connectionStrings><add name=""TorriTix.Common.Bll.My.MySettings.TorriTix_ClinicConnectionString"" connectionString=""" & m_Server.Clinic & """ /></connectionStrings></configuration>")
        ' The same base directory lets the new domain load the program's assemblies from the test
        ' output folder, while ConfigurationFile swaps in the temporary config.
        Dim lProgram = AppDomain.CreateDomain("Program", Nothing, New AppDomainSetup With {.ApplicationBase = AppDomain.CurrentDomain.BaseDirectory, .ConfigurationFile = lConfig})
        Try
            ' DoCallBack runs the delegate inside the new domain, so the logger reads that
            ' domain's configuration and not the test's.
            lProgram.DoCallBack(Sub() Logger.WriteErrLog(New InvalidOperationException("Logged by the configured program")))
        Finally
            ' Both cleanups run in Finally, so a failing callback still removes the domain and the
            ' temporary file.
            AppDomain.Unload(lProgram)
            File.Delete(lConfig)
        End Try
        ' Counted through the fixture's connection after the domain is unloaded, so the row must
        ' already be in the database.
        Assert.Equal(1, Scalar("SELECT count(*) FROM tbl_ErrLog WHERE col_Description LIKE @p0", "%Logged by the configured program%"))
    End Sub

    <Fact>
    Public Sub ShowMessageExplainsSqlErrorsAndLogsThem()
        ' Seeds the name that the first failing insert repeats in upper case; because that insert
        ' must fail, the uniqueness check on col_Name has to ignore case.
        Scalar("INSERT INTO tbl_Flag (col_Name) VALUES (@p0)", "Unique")
        ' Each call makes the statement fail with a SqlException, shows that error while the
        ' closer answers the dialog, and checks that the shown text contains the expected
        ' explanation.
        Dim lShow = Sub(pSql As String, pText As String)
                        ' Both statements get the same values: the flag insert uses only @p0,
                        ' "UNIQUE", and the role insert uses only @p1, 999, as a name ID the
                        ' database is expected to refuse.
                        Dim lError = Assert.Throws(Of SqlException)(Function() Scalar(pSql, "UNIQUE", 999))
                        Using lCloser As New DialogCloser(DialogResult.OK)
                            ' ShowMessage runs while the closer is alive, so its AllText holds
                            ' what the message displayed.
                            ExceptionHandler.ShowMessage(lError)
                            Assert.Contains(pText, lCloser.AllText)
                        End Using
                    End Sub
        lShow("INSERT INTO tbl_Flag (col_Name) VALUES (@p0)", "Please make sure this is not a duplicate record.")
        ' A refused reference must get a different explanation from a duplicate, so the two cases
        ' prove ShowMessage tells the error kinds apart.
        lShow("INSERT INTO tbl_UserRole (col_UserRoleNameID, col_IsFormNameGroup, col_ProtectionLevelEnumID) VALUES (@p1, 0, 0)", "This record is referenced another place")
        ' Two matching rows, one per ShowMessage call, show that explaining an error also logs it.
        Assert.Equal(2, Scalar("SELECT count(*) FROM tbl_ErrLog WHERE col_Description LIKE @p0", "%SqlException%"))
    End Sub

    <Fact>
    Public Sub CheckIfExistFindsAnotherRowWithTheValue()
        ' SCOPE_IDENTITY returns the new row's ID in the same batch, so the test knows which ID to
        ' exclude below.
        Dim lID = Scalar("INSERT INTO tbl_ZipCode (col_ZipCode, col_City) VALUES (@p0, @p1); SELECT SCOPE_IDENTITY()", "0150", "Oslo")
        ' The search value differs in case from the stored city and still matches; with "0" as the
        ' excluded ID, the new row counts as another row.
        Assert.True(CommonValidate.CheckIfExist("OSLO", "tbl_ZipCode", "col_City", "0", Nothing, ""))
        ' Passing the row's own ID excludes it, and no other row holds the city, so editing a
        ' record does not clash with itself.
        Assert.False(CommonValidate.CheckIfExist("Oslo", "tbl_ZipCode", "col_City", lID.ToString, Nothing, ""))
    End Sub

    <Fact>
    Public Sub LookupSystemReadsWhatItsSettersWrite()
        Dim lCulture = Thread.CurrentThread.CurrentCulture
        ' A culture with a comma decimal separator makes every setter and getter that converts
        ' numbers or dates run under non-invariant formatting; Finally restores the thread's
        ' culture because the thread may be reused.
        Thread.CurrentThread.CurrentCulture = New CultureInfo("nb-NO")
        Try
            ' every setter, with a value of its type
            Dim lSamples As New Dictionary(Of Type, Object) From {{GetType(String), "O'Hara"}, {GetType(Integer), 7}, {GetType(Boolean), True}, {GetType(Decimal), 25.5D}, {GetType(Date), New Date(2024, 5, 17, 8, 30, 0)}}
            ' Every public shared writable property is set through reflection, so a newly added
            ' setter is exercised without editing this test.
            For Each lProperty In GetType(LookupSystem).GetProperties(BindingFlags.Public Or BindingFlags.Static).Where(Function(p) p.CanWrite)
                ' Unwraps nullable properties so that, for example, a Date? setter receives the
                ' Date sample.
                Dim lType = If(Nullable.GetUnderlyingType(lProperty.PropertyType), lProperty.PropertyType)
                ' Enums get their second declared value, so the result is not simply the first
                ' member; a type with no sample that is not an enum gets Nothing.
                lProperty.SetValue(Nothing, If(lType.IsEnum, [Enum].GetValues(lType).GetValue(1), If(lSamples.ContainsKey(lType), lSamples(lType), Nothing)))
            Next
            ' These reads go through the getters after all the writes, so each value made the
            ' round trip through storage; the apostrophe in the text sample checks that a quote
            ' survives.
            Assert.Equal("O'Hara", LookupSystem.OutgoingEmailServer)
            ' The single Integer and Boolean samples were written to every property of those
            ' types, which is why 7 and True show up on unrelated settings.
            Assert.Equal(7, LookupSystem.ShowJournalHistory)
            Assert.True(LookupSystem.SmtpRequiresAuthentication)
            Assert.True(LookupSystem.IsUsingMapi)
            Assert.Equal(25.5D, LookupSystem.VatRate)
            Assert.Equal(New Date(2024, 5, 17, 8, 30, 0), LookupSystem.WsAskForDataDate.Value)
            Assert.Equal([Enum].GetValues(GetType(DevTypes.ReceiptVatChoice)).GetValue(1), LookupSystem.ReceiptVatChoice)

            ' Nothing on a nullable property and False on a Boolean must read back as cleared, not
            ' as the earlier samples.
            LookupSystem.InvoiceFee = Nothing
            LookupSystem.IsUsingRoster = False
            Assert.Null(LookupSystem.InvoiceFee)
            Assert.False(LookupSystem.IsUsingRoster)
            ' After the country code changes, the price-line setting reads False although it was
            ' just set to True, so that getter depends on the country code.
            LookupSystem.CountryCode = "SE"
            LookupSystem.AllowPriceLineEditing = True
            Assert.False(LookupSystem.AllowPriceLineEditing)
            ' Still inside the nb-NO block, so the expected string uses that culture's long date
            ' pattern.
            Assert.Equal(New Date(2024, 5, 17).ToLongDateString(), LookupSystem.GetLongDateString(New Date(2024, 5, 17)))
            ' Single also asserts that the system data set holds exactly one settings row.
            Dim lRow = LookupSystem.GetSystemDataSet.Tables(0).Rows.Cast(Of DataRow).Single
            Assert.Equal(25.5D, CDec(lRow("col_VATRate")))
            ' A cleared nullable setting is stored as a database null, not as zero.
            Assert.Equal(DBNull.Value, lRow("col_InvoiceFee"))
        Finally
            Thread.CurrentThread.CurrentCulture = lCulture
        End Try

        ' Runs after the culture is restored; CInt turns the decimal identity into the client ID
        ' the lookup expects.
        Dim lID = Scalar("INSERT INTO tbl_AccountClient (col_Name, col_InvoicePayTerm) VALUES (@p0, @p1); SELECT SCOPE_IDENTITY()", "Tine", 14)
        Assert.Equal(14, LookupSystem.AccountClientPayTerm(CInt(lID)))
    End Sub

    <Fact>
    Public Sub FlagHandlerKeepsFlagsAndRefusesAStaleTimestamp()
        Dim lFlags As New FlagHandler
        Dim lStamp() As Byte = Nothing
        Dim lValue As String = Nothing
        ' No flag exists yet, so the answer is False, and lStamp holds whatever the call returns
        ' for a missing row.
        Assert.False(lFlags.IsBooleanFlagTrue("IsBackupRunning", lStamp))
        Assert.True(lFlags.SetStringValue("IsBackupRunning", "True", lStamp))
        Assert.True(lFlags.IsBooleanFlagTrue("IsBackupRunning"))
        ' That stamp is now stale because the row was written after it was taken, so both this
        ' update and the delete are refused.
        Assert.False(lFlags.SetStringValue("IsBackupRunning", "False", lStamp))
        Assert.False(lFlags.DeleteFlag("IsBackupRunning", lStamp))
        ' Reading the flag succeeds and returns its current stamp, which is why the following
        ' delete is accepted.
        Assert.True(lFlags.GetStringValue("IsBackupRunning", lValue, lStamp))
        Assert.True(lFlags.DeleteFlag("IsBackupRunning", lStamp))
        Assert.False(lFlags.GetStringValue("IsBackupRunning", lValue, lStamp))

        ' A missing date flag counts as longer ago than any span; the second call within the hour
        ' returns False, which shows that the first call recorded the current time.
        Assert.True(lFlags.IsDateFlagLongerAgoThan("LastReminderRun", TimeSpan.FromHours(1)))
        Assert.False(lFlags.IsDateFlagLongerAgoThan("LastReminderRun", TimeSpan.FromHours(1)))
        Dim lDate As Date? = Nothing
        Assert.True(lFlags.GetDateValue("LastReminderRun", lDate, lStamp))
        ' The stamp just read lets this write succeed; two hours back makes the flag older than
        ' the one-hour span again.
        Assert.True(lFlags.SetDateValue("LastReminderRun", Date.Now.AddHours(-2), lStamp))
        Assert.True(lFlags.IsDateFlagLongerAgoThan("LastReminderRun", TimeSpan.FromHours(1)))
        Assert.True(lFlags.GetDateValue("LastReminderRun", lDate, lStamp))
        ' Writing Nothing clears the date, and a cleared date also counts as longer ago than the
        ' span.
        Assert.True(lFlags.SetDateValue("LastReminderRun", Nothing, lStamp))
        Assert.True(lFlags.GetDateValue("LastReminderRun", lDate, lStamp))
        Assert.True(lFlags.IsDateFlagLongerAgoThan("LastReminderRun", TimeSpan.FromHours(1), lStamp))
        ' This write succeeds with the stamp returned by the overload that takes lStamp, so that
        ' overload keeps the stamp in step with the row.
        Assert.True(lFlags.SetDateValue("LastReminderRun", Date.Now.AddHours(-3), lStamp))
    End Sub

    ''' <summary>The department's sender address and the contact log that SendEmail hands on.</summary>
    Private Class Clinic
        Implements IDepartmentClinicConsernDataFinderFactory, IDepartmentClinicConsernDataFinder, IContactLogHandler
        ''' <summary>
        ''' Each call of the five-argument CreateContactLogs adds one "recipients: subject" entry,
        ''' with several recipients joined by commas.
        ''' </summary>
        Public ReadOnly Logs As New List(Of String)
        ''' <summary>
        ''' Declared to satisfy the interface; nothing in this class raises either event.
        ''' </summary>
        Public Event CreateContactLogSmsCompleted As EventHandler(Of CreateContactLogSmsCompletedEventArgs) Implements IContactLogHandler.CreateContactLogSmsCompleted
        Public Event DeleteContactLogSmsCompleted As EventHandler(Of DeleteContactLogSmsCompletedEventArgs) Implements IContactLogHandler.DeleteContactLogSmsCompleted

        ''' <summary>
        ''' Ignores the department ID and returns itself, so every department resolves to this
        ''' sender and contact log.
        ''' </summary>
        Public Function CreateInstance(pDepartmentId As Integer) As IDepartmentClinicConsernDataFinder Implements IDepartmentClinicConsernDataFinderFactory.CreateInstance
            Return Me
        End Function
        Public ReadOnly Property SenderEmailAddress As MailAddress = New MailAddress("clinic@example.com") Implements IDepartmentClinicConsernDataFinder.SenderEmailAddress
        ''' <summary>
        ''' Left unset, so these read Nothing.
        ''' </summary>
        Public ReadOnly Property Address As IAddress Implements IDepartmentClinicConsernDataFinder.Address
        Public ReadOnly Property ContactInformation As IContactInformation Implements IDepartmentClinicConsernDataFinder.ContactInformation
        Public ReadOnly Property OpeningHours As String Implements IDepartmentClinicConsernDataFinder.OpeningHours
        Public ReadOnly Property ExternalName As String Implements IDepartmentClinicConsernDataFinder.ExternalName
        Public ReadOnly Property PrintedStamp As IPrintedStamp Implements IDepartmentClinicConsernDataFinder.PrintedStamp

        ''' <summary>
        ''' Only this overload records anything, so the email test's last assertion also proves that
        ''' SendEmail calls it and not the one taking a SynchronizationContext.
        ''' </summary>
        Public Sub CreateContactLogs(pTo As EmailAddressInfoCollection(Of EmailAddressInfo), pCc As EmailAddressInfoCollection(Of EmailAddressInfo), pBcc As EmailAddressInfoCollection(Of EmailAddressInfo), pSubject As String, pBody As String) Implements IContactLogHandler.CreateContactLogs
            Logs.Add(String.Join(",", pTo.ToArrayOfMailAddress.Select(Function(a) a.Address)) & ": " & pSubject)
        End Sub
        ''' <summary>
        ''' The remaining members do nothing, and the functions return 0.
        ''' </summary>
        Public Sub CreateContactLogs(pTo As EmailAddressInfoCollection(Of EmailAddressInfo), pCc As EmailAddressInfoCollection(Of EmailAddressInfo), pBcc As EmailAddressInfoCollection(Of EmailAddressInfo), pSubject As String, pBody As String, pContext As SynchronizationContext) Implements IContactLogHandler.CreateContactLogs
        End Sub
        Public Function CreateContactLogSms(pReceiver As MobileInfo, pGuid As Guid, pContent As String) As Integer Implements IContactLogHandler.CreateContactLogSms
        End Function
        Public Function CreateContactLogSms(pReceiver As MobileInfo, pGuid As Guid, pContent As String, pContext As SynchronizationContext) As Integer Implements IContactLogHandler.CreateContactLogSms
        End Function
        Public Sub CreateContactLogSmsAsync(pReceiver As MobileInfo, pGuid As Guid, pContent As String) Implements IContactLogHandler.CreateContactLogSmsAsync
        End Sub
        Public Sub CreateContactLogSmsAsync(pReceiver As MobileInfo, pGuid As Guid, pContent As String, pUserState As Object) Implements IContactLogHandler.CreateContactLogSmsAsync
        End Sub
        Public Function DeleteContactLogSms(pFrom As DevTypes.ContactFrom, pGuid As Guid) As Integer Implements IContactLogHandler.DeleteContactLogSms
        End Function
        Public Function DeleteContactLogSms(pFrom As DevTypes.ContactFrom, pGuid As Guid, pContext As SynchronizationContext) As Integer Implements IContactLogHandler.DeleteContactLogSms
        End Function
        Public Sub DeleteContactLogSmsAsync(pFrom As DevTypes.ContactFrom, pGuid As Guid) Implements IContactLogHandler.DeleteContactLogSmsAsync
        End Sub
        Public Sub DeleteContactLogSmsAsync(pFrom As DevTypes.ContactFrom, pGuid As Guid, pUserState As Object) Implements IContactLogHandler.DeleteContactLogSmsAsync
        End Sub
    End Class

    ''' <summary>
    ''' Lets the test build a recipient from one MailAddress through the base constructor.
    ''' </summary>
    Private Class Owner
        Inherits EmailAddressInfo
        Public Sub New(pAddress As MailAddress)
            MyBase.New(pAddress)
        End Sub
    End Class

    <Fact>
    Public Sub SendEmailUsesTheClinicSettingsAndHandsOnTheContactLog()
        Dim lClinic As New Clinic
        ' The same object serves as finder factory and contact log handler, so the sender and the
        ' log come from one place.
        CommonSystem.DepartmentClinicConsernDataFinderFactory = lClinic
        CommonSystem.ContactLogHandler = lClinic
        ' With MAPI off and no server name, SendEmail has no way to send and must throw before any
        ' connection is tried.
        LookupSystem.IsUsingMapi = False
        LookupSystem.OutgoingEmailServer = ""
        Dim lOwner As New Owner(New MailAddress("owner@example.com"))
        Assert.Throws(Of Exceptions.OutgoingMailServerNotConfiguredException)(Function() SendEmail.SendEmail(lOwner, "Yearly check", "Rex is due."))

        LookupSystem.OutgoingEmailServer = "127.0.0.1"
        ' Authentication is on and Windows credentials are off, so the client sends the user name
        ' and password settings.
        LookupSystem.SmtpRequiresAuthentication = True
        LookupSystem.SmtpUseWindowsIntegratedSecurity = False
        LookupSystem.SmtpUserName = "clinic"
        LookupSystem.SmtpPassword = "pw"
        ' Listening on the port a default SmtpClient uses lets the message arrive at the loopback
        ' address without a real mail server.
        Dim lListener As New TcpListener(IPAddress.Loopback, New SmtpClient().Port)
        lListener.Start()
        Try
            Dim lRecipients As New List(Of String), lAuth As New List(Of String)
            ' The receiver starts on a separate task before sending, so it can accept the
            ' connection while SendEmail blocks; it fills the recipient and credential lists.
            Dim lReceive = Tasks.Task.Run(Function() EmailTests.ReceiveOneMessage(lListener, lRecipients, lAuth))
            Assert.True(SendEmail.SendEmail(lOwner, "Yearly check", "Rex is due."))
            ' Bounds the wait, so a message that never arrives fails the test instead of hanging
            ' it.
            Assert.True(lReceive.Wait(10000))
            Assert.Contains("From: clinic@example.com", lReceive.Result)
            Assert.Contains("Subject: Yearly check", lReceive.Result)
            Assert.Equal({"owner@example.com"}, lRecipients)
            Assert.Equal({"clinic", "pw"}, lAuth)
        Finally
            ' Stopping in Finally frees the port even when an assertion fails.
            lListener.Stop()
        End Try
        ' Exactly one contact-log entry, holding the recipient and the subject.
        Assert.Equal({"owner@example.com: Yearly check"}, lClinic.Logs)
    End Sub

    <Fact>
    Public Sub StopWatchLoggerLogsTheMarkersOfActiveInstancesOnly()
        Dim lActive = StopWatch.Instances.ReceiptDetailSubReportDataSourceRowChanged
        ' Only this instance gets an IsActive row; the other instance has no configuration.
        Scalar("INSERT INTO tbl_StopWatchConfiguration (col_StopWatch, col_ConfigurationName, col_ConfigurationValue) VALUES (@p0, @p1, @p2)", lActive.ToString, "IsActive", "True")
        For Each lInstance In {lActive, StopWatch.Instances.SaveReceiptHistory}
            ' Both instances get the same markers, so the log shows which of them was written.
            Dim lStopWatch = StopWatch.GetInstance(lInstance, StopWatchConfigurationReader.GetInstance)
            lStopWatch.SetMarker("Start")
            lStopWatch.SetMarker("Lines built")
        Next
        ' Call is needed because a Visual Basic statement cannot begin with New.
        Call New StopWatchLogger().LogAll()
        ' the active instance is the last one logged
        Dim lDeadline = Date.Now.AddSeconds(10)
        ' Polls for up to ten seconds until the active instance has two rows, so the test
        ' tolerates a logger that writes after LogAll returns.
        While CInt(Scalar("SELECT count(*) FROM tbl_StopWatchLog WHERE col_StopWatch = @p0", lActive.ToString)) < 2 AndAlso Date.Now < lDeadline
            Thread.Sleep(50)
        End While
        ' Reads both instances' rows in insertion order by col_ID, so the assertion checks order
        ' as well as membership.
        Dim lLog = SqlHelper.ExecuteDataset(m_Server.Clinic, CommandType.Text, "SELECT col_StopWatch, col_Description FROM tbl_StopWatchLog WHERE col_StopWatch IN (@p0, @p1) ORDER BY col_ID",
                                            New SqlParameter("@p0", lActive.ToString), New SqlParameter("@p1", StopWatch.Instances.SaveReceiptHistory.ToString)).Tables(0)
        ' Exactly the active instance's two markers, in the order they were set, and none for the
        ' inactive one.
        Assert.Equal({lActive.ToString & " Start", lActive.ToString & " Lines built"}, lLog.Rows.Cast(Of DataRow).Select(Function(r) r(0) & " " & r(1)))
    End Sub

    <Fact>
    Public Sub ExtraModuleLeavesRowsWithoutAValidKeyAlone()
        ' @p0 fills both the name and the description of the first row; the first key is text that
        ' is not an encrypted value, and the second row has no key.
        Scalar("INSERT INTO tbl_ExtraModule (col_ModuleName, col_ModuleDescription, col_Key, col_Sub) VALUES (@p0, @p0, @p1, 0), (@p2, @p2, NULL, 0)", "Store", "not-a-key", "Xray")
        ' Renaming from an encrypted old clinic name to a new one must skip rows whose key cannot
        ' be used.
        ExtraModule.prpChangeExtraModule(CryptHelper.fPviEncrypt("Old clinic"), "New clinic")
        Dim lKeys = SqlHelper.ExecuteDataset(m_Server.Clinic, CommandType.Text, "SELECT col_Key FROM tbl_ExtraModule ORDER BY col_ID").Tables(0)
        ' ToTextString turns the null key into Nothing, so both rows are compared as unchanged.
        Assert.Equal({"not-a-key", Nothing}, lKeys.Rows.Cast(Of DataRow).Select(Function(r) DbNullConverter.ToTextString(r(0))))
        ' With the LDAP setting cleared, the module check reports False.
        LookupSystem.IsUsingLdap = Nothing
        Assert.False(ExtraModule.LDAPValidatingModul)
    End Sub

    <Fact>
    Public Sub TestComputerNameDataSetFindsAListedComputer()
        Scalar("INSERT INTO tbl_TestComputerName (col_ComputerName) VALUES (@p0)", "TEST-PC1")
        ' The lower-case lookup finds the upper-case row, so the match ignores case; an unlisted
        ' name gives False.
        Assert.True(New TestComputerNameDataSet().FillTestComputername("test-pc1"))
        Assert.False(New TestComputerNameDataSet().FillTestComputername("RECEPTION"))
    End Sub

    <Fact>
    Public Sub CommonDalRunsAProcedureForItsTableAndReturnValue()
        ' The procedure returns the city count with the city echoed back, and a return value of
        ' the offset plus 40, so the default offset gives 41.
        Scalar("CREATE PROCEDURE dbo.usp_ZipCodeCount @pCity nvarchar(30), @pOffset int = 1 AS BEGIN SELECT count(*) AS col_Count, @pCity AS col_City FROM tbl_ZipCode WHERE col_City = @pCity; RETURN @pOffset + 40 END")
        ' The third argument names the returned table.
        Dim lResult = New CommonDal().RunProcedure("usp_ZipCodeCount", {New SqlParameter("@pCity", "Bergen")}, "tbl_Count")
        Assert.Equal("tbl_Count", lResult.Table.TableName)
        ' No rows hold that city, so the count is 0 next to the echoed city.
        Assert.Equal({0, "Bergen"}, lResult.Table.Rows(0).ItemArray)
        Assert.Equal(41, lResult.ReturnValue)
        ' An offset of 2 gives 2 + 40 = 42; DbReturnValue reports only the return value.
        Assert.Equal(42, New CommonDal().DbReturnValue("usp_ZipCodeCount", {New SqlParameter("@pCity", "Bergen"), New SqlParameter("@pOffset", 2)}))
    End Sub

    <Fact>
    Public Sub CommonDalSavesThroughAProcedureWhoseLastParameterIsASizedString()
        ' RETURN @@ROWCOUNT gives 1 for the single inserted row.
        Scalar("CREATE PROCEDURE dbo.usp_ZipCodeSave @pZipCode nvarchar(10), @pCity nvarchar(30) AS BEGIN INSERT INTO tbl_ZipCode (col_ZipCode, col_City) VALUES (@pZipCode, @pCity); RETURN @@ROWCOUNT END")
        ' The last parameter is built with an explicit type and a size of 30, matching the
        ' procedure's nvarchar(30), and its value is set afterwards; the non-ASCII letter checks
        ' that Unicode text survives.
        Assert.Equal(1, New CommonDal().DbReturnValue("usp_ZipCodeSave", {New SqlParameter("@pZipCode", "8006"), New SqlParameter("@pCity", SqlDbType.NVarChar, 30) With {.Value = "Bodø"}}))
        Assert.Equal("Bodø", Scalar("SELECT col_City FROM tbl_ZipCode WHERE col_ZipCode = @p0", "8006"))
    End Sub
End Class
