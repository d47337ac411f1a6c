' Stands in for Microsoft SQL Server and its SQL Browser: TDS 7.4 on 127.0.0.1, T-SQL run on one SQLite file per database.
Module Program
    Public m_DataFolder As String
    Public m_User As String
    Public m_Password As String
    Public m_Instance As String
    Public m_Port As Integer
    Public m_BackupStepMs As Integer

    Function Main(pArgs() As String) As Integer
        Dim vOptions As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        Dim vSchemas As New List(Of String)
        Dim i = 0
        While i < pArgs.Length
            If pArgs(i).StartsWith("--") AndAlso i + 1 < pArgs.Length Then
                vOptions(pArgs(i).Substring(2)) = pArgs(i + 1)
                i += 2
            Else
                vSchemas.Add(pArgs(i))
                i += 1
            End If
        End While
        If Not vOptions.ContainsKey("port") OrElse Not vOptions.ContainsKey("data") Then
            Console.Error.WriteLine("Usage: mono SqlServer.exe --port N --data FOLDER [--user sa] [--password PWD] [--instance SQLEXPRESS] [--browser-port 1434] [--backup-step-ms 100] [Database.sql ...]")
            Return 2
        End If
        Dim vGet = Function(pName As String, pDefault As String) If(vOptions.ContainsKey(pName), vOptions(pName), pDefault)
        m_Port = CInt(vOptions("port"))
        m_DataFolder = Path.GetFullPath(vOptions("data"))
        m_User = vGet("user", "sa")
        m_Password = vGet("password", "")
        m_Instance = vGet("instance", "SQLEXPRESS")
        m_BackupStepMs = CInt(vGet("backup-step-ms", "100"))
        Directory.CreateDirectory(m_DataFolder)
        SqliteFunction.RegisterFunction(GetType(NoCaseCollation))
        DatePartFunction.RegisterAll()
        For Each vFile In vSchemas
            If Not LoadSchema(vFile) Then Return 1
        Next

        ' 127.0.0.1, and the addresses this machine's name stands for, so "HOST\INSTANCE" (the SQL Browser's answer) reaches it too;
        ' a client from another machine is turned away
        Dim vAddresses As New List(Of IPAddress) From {IPAddress.Loopback}
        Try
            vAddresses.AddRange(Dns.GetHostAddresses(Environment.MachineName).Where(Function(a) a.AddressFamily = AddressFamily.InterNetwork AndAlso Not a.Equals(IPAddress.Loopback)))
        Catch ex As SocketException
        End Try
        For Each vAddress In vAddresses
            Dim vListener As New TcpListener(vAddress, m_Port)
            vListener.Start()
            StartThread(Sub()
                            Do
                                Dim vClient = vListener.AcceptTcpClient()
                                Dim vFrom = CType(vClient.Client.RemoteEndPoint, IPEndPoint).Address
                                If Not IPAddress.IsLoopback(vFrom) AndAlso Not vAddresses.Contains(vFrom) Then vClient.Close() : Continue Do
                                StartThread(Sub() Call New TdsSession(vClient).Run())
                            Loop
                        End Sub)
        Next
        Dim vBrowserPort = CInt(vGet("browser-port", "1434"))
        If vBrowserPort > 0 Then StartBrowser(vBrowserPort)
        Console.WriteLine("Listening on 127.0.0.1:" & m_Port)
        Console.Out.Flush()
        Thread.Sleep(Timeout.Infinite)
        Return 0
    End Function

    Private Sub StartThread(pWork As ThreadStart)
        Dim vThread As New Thread(pWork)
        vThread.IsBackground = True
        vThread.Start()
    End Sub

    ' SQL Browser (SSRP): answers a broadcast/unicast listing request and a request for this instance with its TCP port.
    Private Sub StartBrowser(pPort As Integer)
        Dim vUdp As UdpClient
        Try
            vUdp = New UdpClient(New IPEndPoint(IPAddress.Any, pPort))
        Catch ex As SocketException
            Console.Error.WriteLine("SQL Browser not started, UDP port " & pPort & ": " & ex.Message)
            Return
        End Try
        StartThread(Sub()
                        Do
                            Dim vFrom As IPEndPoint = Nothing
                            Dim vAsk = vUdp.Receive(vFrom)
                            If vAsk.Length = 0 Then Continue Do
                            If vAsk(0) = 4 AndAlso Not Encoding.ASCII.GetString(vAsk, 1, vAsk.Length - 1).TrimEnd(ChrW(0)).Equals(m_Instance, StringComparison.OrdinalIgnoreCase) Then Continue Do
                            If vAsk(0) < 2 OrElse vAsk(0) > 4 Then Continue Do
                            ' The Version field is fixed text, whatever the request, where a real
                            ' SQL Browser reports the instance's own version.
                            Dim vText = Encoding.ASCII.GetBytes("ServerName;" & Environment.MachineName & ";InstanceName;" & m_Instance & ";IsClustered;No;Version;15.0.2000.5;tcp;" & m_Port & ";;")
                            Dim vAnswer(vText.Length + 2) As Byte
                            vAnswer(0) = 5
                            vAnswer(1) = CByte(vText.Length And 255)
                            vAnswer(2) = CByte(vText.Length >> 8)
                            vText.CopyTo(vAnswer, 3)
                            vUdp.Send(vAnswer, vAnswer.Length, vFrom)
                        Loop
                    End Sub)
    End Sub

    ' The SQLite file of a database (master always), Nothing when there is none.
    Public Function DatabaseFile(pName As String) As String
        If pName.Equals("master", StringComparison.OrdinalIgnoreCase) Then Return Path.Combine(m_DataFolder, "master.db")
        Return Directory.GetFiles(m_DataFolder, "*.db").FirstOrDefault(Function(f) Path.GetFileNameWithoutExtension(f).Equals(pName, StringComparison.OrdinalIgnoreCase))
    End Function

    Public Function DatabaseNames() As List(Of String)
        Dim vNames = Directory.GetFiles(m_DataFolder, "*.db").Select(Function(f) Path.GetFileNameWithoutExtension(f)).Where(Function(n) n <> "master").OrderBy(Function(n) n).ToList()
        vNames.Insert(0, "master")
        Return vNames
    End Function

    Public Function OpenDatabase(pFile As String) As SqliteConnection
        Dim vConnection As New SqliteConnection("Data Source=" & pFile & ";Version=3;Journal Mode=WAL;")
        vConnection.Open()
        Using vCommand As New SqliteCommand("PRAGMA foreign_keys=ON; PRAGMA busy_timeout=10000;", vConnection)
            vCommand.ExecuteNonQuery()
        End Using
        Return vConnection
    End Function

    ' Applies a schema file (its name is the database's) when that database has no tables yet.
    Private Function LoadSchema(pFile As String) As Boolean
        Dim vName = Path.GetFileNameWithoutExtension(pFile)
        Dim vDbFile = If(DatabaseFile(vName), Path.Combine(m_DataFolder, vName & ".db"))
        Using vConnection = OpenDatabase(vDbFile)
            Using vCommand As New SqliteCommand("SELECT count(*) FROM sqlite_master WHERE type = 'table'", vConnection)
                If CLng(vCommand.ExecuteScalar()) > 0 Then Return True
            End Using
        End Using
        Dim vSession As New TdsSession(Nothing)
        vSession.UseDatabase(vName)
        For Each vBatch In Regex.Split(File.ReadAllText(pFile), "^\s*GO\s*$", RegexOptions.Multiline Or RegexOptions.IgnoreCase)
            vSession.RunBatch(vBatch, New Dictionary(Of String, Object), &HFD)
            If vSession.m_LastError IsNot Nothing Then
                Console.Error.WriteLine(pFile & ": " & vSession.m_LastError)
                Return False
            End If
        Next
        vSession.Close()
        Return True
    End Function
End Module

' SQL Server's case-insensitive comparison for text columns (they are declared COLLATE NOCASE; this folds more than ASCII).
<SqliteFunction(Name:="NOCASE", FuncType:=FunctionType.Collation)>
Friend Class NoCaseCollation
    Inherits SqliteFunction

    Public Overrides Function Compare(pFirst As String, pSecond As String) As Integer
        ' Order goes by the code points of the lowered text, so an accented letter sorts after z,
        ' where SQL Server's case-insensitive collations sort by linguistic rules.
        Return String.CompareOrdinal(pFirst.ToLowerInvariant(), pSecond.ToLowerInvariant())
    End Function
End Class
