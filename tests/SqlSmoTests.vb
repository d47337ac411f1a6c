' TorriTix.Common.SqlSmo (007 + 008) and the program's connection buttons against the SQL Server
' stand-in, on real windows.
<Collection("SqlServer")>
Public Class SqlSmoTests
    Implements IDisposable

    ''' <summary>
    ''' Injected by xUnit as the collection's shared fixture, so every test in this class talks to
    ''' the same server process.
    ''' </summary>
    Private ReadOnly m_Server As SqlServerFixture
    ''' <summary>
    ''' xUnit creates a new instance of this class for each test, so each test gets its own
    ''' GUID-named folder. The constructor creates the folder and Dispose removes it with its
    ''' contents.
    ''' </summary>
    Private ReadOnly m_Folder As String = Path.Combine(Path.GetTempPath(), "SqlSmoTests" & Guid.NewGuid().ToString("N"))

    Public Sub New(pServer As SqlServerFixture)
        m_Server = pServer
        Directory.CreateDirectory(m_Folder)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Directory.Delete(m_Folder, True)
    End Sub

    Private ReadOnly Property ServerName As String
        Get
            ' "host,port" is the SQL Server syntax for an explicit TCP port. It matches the Data
            ' Source in the fixture's connection strings, which lets the expected strings below be
            ' compared literally.
            Return "127.0.0.1," & m_Server.Port
        End Get
    End Property

    Private Function Helper(pPassword As String) As SmoHelper
        Return New SmoHelper(ServerName, SqlServerFixture.User, pPassword, False, "Clinic")
    End Function

    <Fact>
    Public Sub S2_SmoHelperConnectsTestsAndLists()
        Dim lGood As SmoHelper = Helper(SqlServerFixture.Password)
        ' The expected string fixes both the key order and the Persist Security Info flag that the
        ' helper emits. A change to either in SmoHelper fails this assertion.
        Assert.Equal("Password=" & SqlServerFixture.Password & ";Persist Security Info=True;User ID=sa;Initial Catalog=Clinic;Data Source=" & ServerName, lGood.ConnectionString)
        lGood.TestConnection()
        Assert.True(lGood.TryTestConnection())
        lGood.Connect()
        ' Assert.Equal on sequences compares order as well, so the list must come back sorted: the
        ' three schema databases plus master.
        Assert.Equal({"Binaries", "Clinic", "master", "System"}, lGood.ListDatabases())
        ' The network listing names the server as machine name plus the instance passed with
        ' --instance. Connecting by that name, without a port, must also succeed.
        Dim lListed = Environment.MachineName & "\" & SqlServerFixture.Instance
        Assert.Contains(lListed, SmoHelper.ListNetworkServers())
        Assert.True(New SmoHelper(lListed, SqlServerFixture.User, SqlServerFixture.Password, False, "Clinic").TryTestConnection())

        Dim lWrong As SmoHelper = Helper("wrong")
        ' With a wrong password, TryTestConnection returns False instead of throwing. Connect
        ' throws a TorriTixException whose message is the localized text formatted with the server
        ' name.
        Assert.False(lWrong.TryTestConnection())
        Dim lError As TorriTixException = Assert.Throws(Of TorriTixException)(Sub() lWrong.Connect())
        Assert.Equal(String.Format(LanguageLib.GetText("SqlServerUnableToConnect", DevTypes.ResourcesType.Errors), ServerName), lError.Message)
    End Sub

    <Fact>
    Public Sub S2_ConnectionStringWithoutUserOrServerRaisesItsError()
        ' A user name of a single space counts as missing, so the check is not only for empty
        ' strings. The error is raised when ConnectionString is read, not in the constructor.
        Dim lNoUser As New SmoHelper(ServerName, " ", "x", False, "Clinic")
        Assert.Equal(LanguageLib.GetText("SqlSmoLibUserNameMissingError", DevTypes.ResourcesType.Errors), Assert.Throws(Of TorriTixException)(Function() lNoUser.ConnectionString).Message)
        Dim lNoServer As New SmoHelper("", "sa", "x", False, "Clinic")
        Assert.Equal(LanguageLib.GetText("SqlSmoLibServernameMissingError", DevTypes.ResourcesType.Errors), Assert.Throws(Of TorriTixException)(Function() lNoServer.ConnectionString).Message)
        ' TryTestConnection reports the same missing-user error as False rather than letting it
        ' escape.
        Assert.False(lNoUser.TryTestConnection())
        ' The password contains a semicolon, so the helper must quote it. Parsing the string back
        ' then yields the whole password instead of splitting it at ';'.
        Assert.Equal("pass;word=1", New SqlClient.SqlConnectionStringBuilder(Helper("pass;word=1").ConnectionString).Password)
    End Sub

    <Fact>
    Public Sub S1_ConnectionDialogShowsListsTestsAndReturnsTheConnection()
        Using lForm As New ConnectionDevExForm
            ' Preloading a connection string makes the dialog split it into server, user and
            ' database fields, which the first answer checks before touching anything.
            lForm.ConnectionString = m_Server.Clinic
            Dim lResult As DialogResult
            AnswerDialog(Sub() lResult = lForm.ShowDialog(),
                         Sub(f)
                             Assert.Equal(ServerName, Field(f, "ServerComboBoxEdit").Text)
                             Assert.Equal("sa", Field(f, "UserNameTextEdit").Text)
                             Assert.Equal("Clinic", Field(f, "DatabaseComboBoxEdit").Text)
                             ' Clicking the server editor's button fills its list. The expected
                             ' entry is the same machine\instance name that
                             ' SmoHelper.ListNetworkServers reports.
                             ClickEditorButton(Field(f, "ServerComboBoxEdit"))
                             Assert.Contains(Environment.MachineName & "\" & SqlServerFixture.Instance, CType(Field(f, "ServerComboBoxEdit"), DevExpress.XtraEditors.ComboBoxEdit).Properties.Items.Cast(Of Object).Select(Function(i) CStr(i)))
                             ' The database field is cleared before its list is filled and stays
                             ' empty. That is why the OK click at the end of this answer fails
                             ' with the missing-database error.
                             Field(f, "DatabaseComboBoxEdit").Text = ""
                             ClickEditorButton(Field(f, "DatabaseComboBoxEdit"))
                             Assert.Equal({"Binaries", "Clinic", "master", "System"}, CType(Field(f, "DatabaseComboBoxEdit"), DevExpress.XtraEditors.ComboBoxEdit).Properties.Items.Cast(Of Object).Select(Function(i) CStr(i)))
                             CloseMenus()
                             Assert.Contains(LanguageLib.GetText("TestConnectionSucceeded", DevTypes.ResourcesType.Strings), Click(f, "TestConnectionSimpleButton"))
                             Field(f, "PasswordTextEdit").Text = "wrong"
                             ' With the wrong password, the message box carries the server's login
                             ' failure. The password is restored next so that the OK check can
                             ' fail only on the missing database.
                             Assert.Contains("Login failed", Click(f, "TestConnectionSimpleButton"))
                             Field(f, "PasswordTextEdit").Text = SqlServerFixture.Password
                             ' OK with no database shows an error box and keeps the dialog open.
                             ' The second answer confirms this through Visible, then picks
                             ' Binaries and confirms.
                             Assert.Contains(LanguageLib.GetText("SqlSmoFormDatabaseMissingError", DevTypes.ResourcesType.Errors), Click(f, "OkSimpleButton"))
                         End Sub,
                         Sub(f)
                             Assert.True(f.Visible)
                             Field(f, "DatabaseComboBoxEdit").Text = "Binaries"
                             DirectCast(Field(f, "OkSimpleButton"), Button).PerformClick()
                         End Sub)
            Assert.Equal(DialogResult.OK, lResult)
            ' The catalog is now Binaries, so the database chosen in the dialog replaces the one
            ' from the preloaded string.
            Assert.Equal("Password=" & SqlServerFixture.Password & ";Persist Security Info=True;User ID=sa;Initial Catalog=Binaries;Data Source=" & ServerName, lForm.ConnectionString)
        End Using
        Using lForm As New ConnectionDevExForm
            ' Pressing the form's CancelButton, with no field filled, must end the dialog with
            ' DialogResult.Cancel.
            Assert.Equal(DialogResult.Cancel, ShowAndAnswer(lForm, Sub(f) DirectCast(f.CancelButton, Button).PerformClick()))
        End Using
    End Sub

    <Fact>
    Public Sub S3_BackupFormBacksUpTheSelectedDatabasesWithProgress()
        Using lForm As New BackupForm(Parameters("Clinic", "Binaries"))
            lForm.Show()
            Dim lList As ListBox = CType(Field(lForm, "DatabaseListBoxControl"), ListBox)
            ' Both entries of the list are selected, so both databases take part in the backup.
            lList.SetSelected(0, True)
            lList.SetSelected(1, True)
            Field(lForm, "BackupFolderTextEdit").Text = m_Folder
            Dim lInfo As New List(Of String)
            ' The closer answers the final message box with OK and collects its texts. The loop
            ' pumps messages until a box appears or 60 seconds pass, sampling the status bar every
            ' 20 ms.
            Using lCloser As New DialogCloser(DialogResult.OK)
                ClickBarItem(lForm, "Start backup")
                Dim lWatch As Diagnostics.Stopwatch = Diagnostics.Stopwatch.StartNew()
                While lCloser.Texts.Count = 0 AndAlso lWatch.Elapsed.TotalSeconds < 60
                    Application.DoEvents()
                    ' Frequent sampling catches intermediate status texts. The asserts below need
                    ' the status formatted with each database name and 50 to have appeared at
                    ' least once.
                    lInfo.Add(StatusText(lForm))
                    Threading.Thread.Sleep(20)
                End While
                Assert.Contains(LanguageLib.GetText("BackupCompleted", DevTypes.ResourcesType.Strings), lCloser.AllText)
            End Using
            Assert.Contains(String.Format(LanguageLib.GetText("BackupDatabaseStatusInfo", DevTypes.ResourcesType.Strings), "Clinic", 50), lInfo)
            Assert.Contains(String.Format(LanguageLib.GetText("BackupDatabaseStatusInfo", DevTypes.ResourcesType.Strings), "Binaries", 50), lInfo)
        End Using
        ' A backup is a database file of the stand-in: it opens and holds the tables.
        For Each lName As String() In {({"Clinic", "tbl_User"}), ({"Binaries", "tbl_Media"})}
            ' Copying the .bak into the server's data folder as NameRestored.db makes it reachable
            ' as the database NameRestored through the fixture's connection string.
            File.Copy(Path.Combine(m_Folder, lName(0) & ".bak"), Path.Combine(m_Server.DataFolder, lName(0) & "Restored.db"))
            Using lCopy As New SqlClient.SqlConnection(m_Server.ConnectionString(lName(0) & "Restored"))
                lCopy.Open()
                ' WHERE 1 = 0 makes the count 0 without reading rows. The query succeeds only if
                ' the table exists in the copied file.
                Assert.Equal(0, CInt(New SqlClient.SqlCommand("SELECT count(*) FROM " & lName(1) & " WHERE 1 = 0", lCopy).ExecuteScalar()))
                ' Clearing this pool closes the pooled connection to the copy before its file is
                ' deleted below.
                SqlClient.SqlConnection.ClearPool(lCopy)
            End Using
            File.Delete(Path.Combine(m_Server.DataFolder, lName(0) & "Restored.db"))
        Next
        ' A backup that the server refuses ends with the server's error, not as completed.
        Using lForm As New BackupForm({New BackupParameter With {.Database = "Missing", .ServerName = ServerName, .ConnectionString = m_Server.ConnectionString("Clinic")}}.ToList())
            lForm.Show()
            CType(Field(lForm, "DatabaseListBoxControl"), ListBox).SetSelected(0, True)
            Field(lForm, "BackupFolderTextEdit").Text = m_Folder
            Using lCloser As New DialogCloser(DialogResult.OK)
                ClickBarItem(lForm, "Start backup")
                ' Pump has no exit condition, so it always waits the full 3 seconds for the
                ' failing backup to report.
                Pump(3000)
                Assert.Contains("Database 'Missing' does not exist.", lCloser.AllText)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub S3_AbortStopsARunningBackup()
        Using lForm As New BackupForm(Parameters("Clinic"))
            lForm.Show()
            CType(Field(lForm, "DatabaseListBoxControl"), ListBox).SetSelected(0, True)
            Field(lForm, "BackupFolderTextEdit").Text = m_Folder
            ClickBarItem(lForm, "Start backup")
            ' Pumping for a second first means the backup is already running when Cancel is
            ' clicked, so the form asks before aborting.
            Pump(1000)
            ' Answering Yes confirms the abort; the closer also records the question text for the
            ' assert.
            Using lCloser As New DialogCloser(DialogResult.Yes)
                ClickBarItem(lForm, "Cancel")
                Assert.Contains(LanguageLib.GetText("BackupInProgressCancelQuestion", DevTypes.ResourcesType.Strings), lCloser.AllText)
            End Using
            Assert.Equal(LanguageLib.GetText("BackupAbortedByUser", DevTypes.ResourcesType.Strings), StatusText(lForm))
            Using lCloser As New DialogCloser(DialogResult.OK)
                ' For 6 seconds no further message box may appear, in particular no completion
                ' message. The status must still read aborted afterwards.
                Pump(6000)
                Assert.Empty(lCloser.Texts)
            End Using
            Assert.Equal(LanguageLib.GetText("BackupAbortedByUser", DevTypes.ResourcesType.Strings), StatusText(lForm))
        End Using
        ' An aborted backup must leave no Clinic.bak behind.
        Assert.False(File.Exists(Path.Combine(m_Folder, "Clinic.bak")))
    End Sub

    <Theory>
    <InlineData("ClinicConnectionStringButtonEdit")>
    <InlineData("BinariesConnectionStringButtonEdit")>
    Public Sub P3_ConnectionButtonsKeepTheEncryptedConnection(pName As String)
        Using lMain As New TorriTix.Common.ModifyConnectionTool.MainForm
            lMain.Show()
            Dim lChosen As String = Nothing
            ' Clicking the editor's button opens the connection dialog. The answer fills every
            ' field, presses OK and captures the dialog's plain connection string.
            AnswerDialog(Sub() ClickEditorButton(Field(lMain, pName)),
                         Sub(f)
                             Field(f, "ServerComboBoxEdit").Text = ServerName
                             Field(f, "UserNameTextEdit").Text = SqlServerFixture.User
                             Field(f, "PasswordTextEdit").Text = SqlServerFixture.Password
                             Field(f, "DatabaseComboBoxEdit").Text = "Clinic"
                             DirectCast(Field(f, "OkSimpleButton"), Button).PerformClick()
                             lChosen = CType(f, ConnectionDevExForm).ConnectionString
                         End Sub)
            ' Lets the main form process what follows the dialog before the editor's text is read.
            Application.DoEvents()
            Assert.Equal("Password=" & SqlServerFixture.Password & ";Persist Security Info=True;User ID=sa;Initial Catalog=Clinic;Data Source=" & ServerName, lChosen)
            ' The editor holds an encrypted form: it differs from the plain string but decrypts
            ' back to exactly that string.
            Assert.NotEqual(lChosen, Field(lMain, pName).Text)
            Assert.Equal(lChosen, CryptHelper.Decrypt(Field(lMain, pName).Text))
        End Using
    End Sub

#Region "Helpers"
    Private Shared Function Field(pForm As Control, pName As String) As Control
        ' Find with True searches nested containers too. Indexing (0) throws when no control has
        ' that name, which fails the test at that point.
        Return pForm.Controls.Find(pName, True)(0)
    End Function

    ''' <summary>Clicks a button of the dialog, closes the message box it shows and returns the box's texts.</summary>
    Private Shared Function Click(pForm As Form, pName As String) As String
        Using lCloser As New DialogCloser(DialogResult.OK)
            DirectCast(Field(pForm, pName), Button).PerformClick()
            ' The Return value is read before the Using block disposes the closer.
            Return lCloser.AllText
        End Using
    End Function

    Private Shared Function ShowAndAnswer(pForm As Form, pAnswer As Action(Of Form)) As DialogResult
        Dim lResult As DialogResult
        ' The lambda assigns the captured local variable, so the dialog's result is available once
        ' AnswerDialog returns.
        AnswerDialog(Sub() lResult = pForm.ShowDialog(), pAnswer)
        Return lResult
    End Function

    ''' <summary>Closes the drop-down lists the popups opened.</summary>
    Private Shared Sub CloseMenus()
        ' ToList takes a snapshot before any menu is closed, so closing menus cannot change the
        ' sequence being enumerated.
        For Each lMenu As ToolStripDropDown In Application.OpenForms.Cast(Of Form).SelectMany(Function(f) AllControls(f)).OfType(Of ToolStripDropDown).ToList()
            lMenu.Close()
        Next
    End Sub

    Private Shared Sub ClickBarItem(pForm As Form, pCaption As String)
        ' Items are matched by exact caption across every tool strip of the form. First throws
        ' when no item has that caption.
        AllControls(pForm).OfType(Of ToolStrip).SelectMany(Function(t) t.Items.Cast(Of ToolStripItem)).First(Function(i) i.Text = pCaption).PerformClick()
    End Sub

    Private Shared Function StatusText(pForm As Form) As String
        ' Reads the non-public InfoBarStaticItem property by reflection. If it is renamed,
        ' GetProperty returns Nothing and the call fails with a NullReferenceException.
        Return CType(pForm.GetType().GetProperty("InfoBarStaticItem", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(pForm), DevExpress.XtraBars.BarStaticItem).Caption
    End Function

    Private Shared Sub Pump(pMilliseconds As Integer)
        Dim lWatch As Diagnostics.Stopwatch = Diagnostics.Stopwatch.StartNew()
        ' Keeps the test thread pumping window messages every 20 ms for the whole period, so the
        ' form's queued events run while the test waits.
        While lWatch.ElapsedMilliseconds < pMilliseconds
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
    End Sub

    Private Function Parameters(ParamArray pDatabases As String()) As List(Of BackupParameter)
        ' Each parameter's connection string names its own database as the catalog, not a shared
        ' one.
        Return pDatabases.Select(Function(d) New BackupParameter With {.Database = d, .ServerName = ServerName, .ConnectionString = m_Server.ConnectionString(d)}).ToList()
    End Function

#End Region

End Class
