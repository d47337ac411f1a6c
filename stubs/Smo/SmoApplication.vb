' Stands in for SMO's SmoApplication: server listing through the SQL Server Browser (UDP, port 1434).
Namespace Smo

    Public NotInheritable Class SmoApplication

        ''' <summary>
        ''' Asks the SQL Server Browser of each host in the setting SqlBrowserHosts (default this
        ''' machine; separated by ';') for its instances and lists them with the columns Server
        ''' and Instance (DBNull for a default instance). The setting SqlBrowserPort changes the
        ''' port.
        ''' </summary>
        Public Shared Function EnumAvailableSqlServers(ByVal pLocalOnly As Boolean) As DataTable
            Dim table As New DataTable("SqlServers")
            table.Columns.Add("Server", GetType(String))
            table.Columns.Add("Instance", GetType(String))
            Dim hosts As String = If(System.Configuration.ConfigurationManager.AppSettings("SqlBrowserHosts"), "127.0.0.1")
            Dim port As Integer = CInt(If(System.Configuration.ConfigurationManager.AppSettings("SqlBrowserPort"), "1434"))
            If pLocalOnly Then hosts = "127.0.0.1"
            Using client As New UdpClient()
                client.Client.ReceiveTimeout = 1000
                For Each host As String In hosts.Split(";"c)
                    ' CLNT_UCAST_EX: list every instance of that host.
                    client.Send(New Byte() {3}, 1, host.Trim(), port)
                Next
                Dim remote As New IPEndPoint(IPAddress.Any, 0)
                Do
                    Dim answer As Byte()
                    Try
                        answer = client.Receive(remote)
                    Catch ex As SocketException
                        Exit Do
                    End Try
                    ' SVR_RESP: 0x05, length (2 bytes), then "ServerName;S;InstanceName;I;...;;" per instance.
                    If answer.Length < 3 OrElse answer(0) <> 5 Then Continue Do
                    For Each instance As String In Encoding.ASCII.GetString(answer, 3, answer.Length - 3).Split(New String() {";;"}, StringSplitOptions.RemoveEmptyEntries)
                        Dim parts As String() = instance.Split(";"c)
                        Dim values As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
                        For i As Integer = 0 To parts.Length - 2 Step 2
                            values(parts(i)) = parts(i + 1)
                        Next
                        If values.ContainsKey("ServerName") Then
                            Dim name As Object = DBNull.Value
                            If values.ContainsKey("InstanceName") AndAlso values("InstanceName") <> "MSSQLSERVER" Then name = values("InstanceName")
                            table.Rows.Add(values("ServerName"), name)
                        End If
                    Next
                Loop
            End Using
            Return table
        End Function

    End Class

End Namespace
