' Starts the SQL Server stand-in (stubs/SqlServer) on a free loopback port with a fresh data folder and the schema files of 001, and stops it.
Public Class SqlServerFixture
    Implements IDisposable

    Public Const User As String = "sa"
    Public Const Password As String = "Tt-Test.1"
    Public Const Instance As String = "SQLEXPRESS"
    Public ReadOnly Port As Integer
    Public ReadOnly DataFolder As String
    Private ReadOnly m_Process As Process

    Public Sub New()
        Dim vRoot = AppDomain.CurrentDomain.BaseDirectory
        ' Climbs one folder at a time from the test binaries until it reaches the folder holding
        ' the solution file, which is the root that the stub executable and schema paths are built
        ' from.
        While Not File.Exists(Path.Combine(vRoot, "TorriTix.slnx"))
            ' BaseDirectory ends with a separator, and GetDirectoryName of a path with a trailing
            ' separator returns that same folder, so without TrimEnd the loop would never move up.
            vRoot = Path.GetDirectoryName(vRoot.TrimEnd(Path.DirectorySeparatorChar))
        End While
        ' Binding to port 0 lets the operating system pick an unused loopback port. The listener
        ' is stopped at once so the stub server can bind that number itself.
        Dim vListener As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        vListener.Start()
        Port = CType(vListener.LocalEndpoint, Net.IPEndPoint).Port
        vListener.Stop()
        ' The GUID in "N" format (32 hex digits, no hyphens) gives every fixture instance its own
        ' data folder, so separate runs never share database files.
        DataFolder = Path.Combine(Path.GetTempPath(), "torritix-sql-" & Guid.NewGuid().ToString("N"))
        Dim vSchema = Path.Combine(vRoot, "001_TorriTixCommonBll", "src", "Database")
        ' The three schema scripts are passed in the order Clinic, Binaries, System. The tests
        ' expect exactly these databases, plus master, on the server.
        Dim vStart As New ProcessStartInfo("mono", String.Format("""{0}"" --port {1} --data ""{2}"" --user {3} --password {4} --instance {5} --backup-step-ms 50 ""{6}/Clinic.sql"" ""{6}/Binaries.sql"" ""{6}/System.sql""",
            Path.Combine(vRoot, "stubs", "SqlServer", "bin", "Debug", "SqlServer.exe"), Port, DataFolder, User, Password, Instance, vSchema))
        vStart.UseShellExecute = False
        vStart.RedirectStandardOutput = True
        m_Process = Process.Start(vStart)
        ' Blocks until the stub writes its first line. If the process exits first, ReadLine
        ' returns Nothing, and this check turns that into an exception.
        Dim vLine = m_Process.StandardOutput.ReadLine()
        If vLine Is Nothing OrElse Not vLine.StartsWith("Listening") Then Throw New InvalidOperationException("The SQL Server stand-in did not start: " & vLine)
    End Sub

    Public Function ConnectionString(pDatabase As String, Optional pPassword As String = Password) As String
        Return String.Format("Data Source=127.0.0.1,{0};Initial Catalog={1};User ID={2};Password={3};", Port, pDatabase, User, pPassword)
    End Function

    Public ReadOnly Property Clinic As String
        Get
            Return ConnectionString("Clinic")
        End Get
    End Property

    Public ReadOnly Property Binaries As String
        Get
            Return ConnectionString("Binaries")
        End Get
    End Property

    Public ReadOnly Property System As String
        Get
            Return ConnectionString("System")
        End Get
    End Property

    ''' <summary>Points My.Settings' three connection strings of 001 at this server.</summary>
    Public Sub PointSettingsHere()
        SettingsEditor.Edit("TorriTix_ClinicConnectionString", Clinic)
        SettingsEditor.Edit("TorriTix_BinariesConnectionString", Binaries)
        SettingsEditor.Edit("SystemConnectionString", System)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Pooled connections opened by the tests would otherwise stay open against a process that
        ' is about to be killed.
        Data.SqlClient.SqlConnection.ClearAllPools()
        If Not m_Process.HasExited Then m_Process.Kill()
        ' Waiting for the exit, even after Kill, means the process has ended before its data
        ' folder is deleted.
        m_Process.WaitForExit()
        Try
            ' Only an IOException is swallowed, so a folder that is still locked does not fail
            ' teardown. Any other exception still propagates.
            Directory.Delete(DataFolder, True)
        Catch ex As IOException
        End Try
    End Sub
End Class

''' <summary>
''' xUnit creates one SqlServerFixture, and so one server process, for all test classes marked
''' Collection("SqlServer"). It does not run tests of one collection in parallel.
''' </summary>
<CollectionDefinition("SqlServer")>
Public Class SqlServerCollection
    Implements ICollectionFixture(Of SqlServerFixture)
End Class
