' Stands in for SMO's Backup, BackupDeviceItem and their enums and event arguments: BACKUP DATABASE through System.Data.SqlClient.

Namespace Smo

    Public Enum BackupActionType
        Database
    End Enum

    Public Enum BackupTruncateLogType
        Truncate = 2
    End Enum

    Public Enum DeviceType
        File = 2
    End Enum

    Public Class BackupDeviceItem

        Private m_Name As String
        Private m_DeviceType As DeviceType

        Public Sub New(ByVal pName As String, ByVal pDeviceType As DeviceType)
            m_Name = pName
            m_DeviceType = pDeviceType
        End Sub

        Public ReadOnly Property Name() As String
            Get
                Return m_Name
            End Get
        End Property

    End Class

    Public Class BackupDeviceList
        Inherits List(Of BackupDeviceItem)
    End Class

    Public Class PercentCompleteEventArgs
        Inherits ServerMessageEventArgs

        Private m_Percent As Integer

        Friend Sub New(ByVal pPercent As Integer)
            m_Percent = pPercent
        End Sub

        Public ReadOnly Property Percent() As Integer
            Get
                Return m_Percent
            End Get
        End Property

    End Class

    Public Delegate Sub PercentCompleteEventHandler(ByVal sender As Object, ByVal e As PercentCompleteEventArgs)

    Public Class Backup

        Public Event PercentComplete As PercentCompleteEventHandler
        Public Event Complete As ServerMessageEventHandler

        Public ReadOnly Devices As New BackupDeviceList
        Public Action As BackupActionType
        Public Database As String
        Public Incremental As Boolean
        Public Initialize As Boolean
        ''' <summary>Applies to log backups only; a database backup leaves the log as it is.</summary>
        Public LogTruncation As BackupTruncateLogType
        Public PercentCompleteNotification As Integer = 10

        Private m_Command As SqlCommand
        Private m_Aborted As Boolean
        Private m_Errors As List(Of SqlError)

        ''' <summary>
        ''' Runs the backup and returns when it is done. The server's "N percent processed."
        ''' messages become PercentComplete events, the end the Complete event.
        ''' </summary>
        Public Sub SqlBackup(ByVal pServer As Server)
            m_Aborted = False
            m_Errors = New List(Of SqlError)
            Using connection As SqlConnection = pServer.ConnectionContext.OpenConnection()
                ' The messages then come one by one while the backup runs (the server's errors
                ' among them), not all together at its end.
                connection.FireInfoMessageEventOnUserErrors = True
                AddHandler connection.InfoMessage, AddressOf Connection_InfoMessage
                m_Command = New SqlCommand(BackupSql(), connection)
                m_Command.CommandTimeout = 0
                m_Command.Parameters.AddWithValue("@Database", Database)
                For i As Integer = 0 To Devices.Count - 1
                    m_Command.Parameters.AddWithValue("@Device" & i, Devices(i).Name)
                Next
                m_Command.ExecuteNonQuery()
            End Using
            If m_Errors.Count > 0 Then Throw New InvalidOperationException(String.Join(Environment.NewLine, m_Errors.Select(Function(err) err.Message)))
            RaiseEvent Complete(Me, New ServerMessageEventArgs)
        End Sub

        ''' <summary>
        ''' Starts the backup on another thread and returns. The events come from that thread;
        ''' the Complete event also comes when the backup fails, with the server's first error, but not after Abort.
        ''' </summary>
        Public Sub SqlBackupAsync(ByVal pServer As Server)
            Dim worker As New Thread(Sub()
                                         Try
                                             SqlBackup(pServer)
                                         Catch ex As Exception
                                             If Not m_Aborted Then RaiseEvent Complete(Me, New ServerMessageEventArgs(If(m_Errors.FirstOrDefault(), TryCast(ex, SqlException)?.Errors(0))))
                                         End Try
                                     End Sub)
            worker.IsBackground = True
            worker.Start()
        End Sub

        Public Sub Abort()
            m_Aborted = True
            If m_Command IsNot Nothing Then m_Command.Cancel()
        End Sub

        Private Function BackupSql() As String
            Dim sql As New StringBuilder("BACKUP DATABASE @Database TO ")
            For i As Integer = 0 To Devices.Count - 1
                If i > 0 Then sql.Append(", ")
                sql.Append("DISK = @Device" & i)
            Next
            sql.Append(" WITH ")
            If Incremental Then sql.Append("DIFFERENTIAL, ")
            sql.Append(If(Initialize, "INIT", "NOINIT"))
            If PercentCompleteNotification > 0 Then sql.Append(", STATS = " & PercentCompleteNotification)
            Return sql.ToString()
        End Function

        ''' <summary>After Abort, messages still on their way raise no more events.</summary>
        Private Sub Connection_InfoMessage(ByVal sender As Object, ByVal e As SqlInfoMessageEventArgs)
            If m_Aborted Then Return
            For Each err As SqlError In e.Errors
                If err.Class > 10 Then m_Errors.Add(err)
                Dim m As Match = Regex.Match(err.Message, "^(\d+) percent processed")
                If m.Success Then RaiseEvent PercentComplete(Me, New PercentCompleteEventArgs(CInt(m.Groups(1).Value)))
            Next
        End Sub

    End Class

End Namespace
