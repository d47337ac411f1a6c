' SmoHelper wraps an SMO Server to list SQL Server instances and databases, test and open
' connections, and run full database backups. Connection details live in fields that the
' constructors or properties fill, and both ConnectionString and Connect build from those fields
' on each call. InitializeBackup configures a Backup object, which is kept in m_Backup so
' AbortBackup can reach the current one. SMO progress and completion notifications are re-raised
' as this class's own events.
Imports System.Collections.Generic
Imports System.Data.SqlClient
Imports System.Text
Imports Microsoft.SqlServer.Management.Smo
Imports Microsoft.SqlServer.Management.Common
Imports ResourcesType = TorriTix.Common.DevTypes.ResourcesType
Imports TorriTix.Common.Bll
Imports System.Data

''' <summary>
''' Signature for the completion events, passing on the server message that SMO reports when an
''' operation ends.
''' </summary>
Public Delegate Sub PercentCompleteDone(ByVal sender As Object, ByVal e As ServerMessageEventArgs)
''' <summary>
''' Signature for the progress events, passing SMO's percent-complete arguments through unchanged.
''' </summary>
Public Delegate Sub PercentComleteChanging(ByVal sender As Object, ByVal e As PercentCompleteEventArgs)


Public Class SmoHelper

#Region "Events"
    Public Event BackupComplete As PercentCompleteDone
    Public Event RestoreComplete As PercentCompleteDone
    ''' <summary>
    ''' Raised about once per percent, because InitializeBackup sets PercentCompleteNotification to
    ''' 1.
    ''' </summary>
    Public Event BackupPercentCompleteChanging As PercentComleteChanging
    Public Event RestorePercentCompleteChanging As PercentComleteChanging
#End Region

    Private m_ServerName As String = String.Empty

    Private m_Instance As String = String.Empty
    Private m_Version As String = String.Empty
    Private m_IsLocal As Boolean = False
    ''' <summary>
    ''' Every constructor assigns this, so Connect and ListDatabases can use it without a Nothing
    ''' check.
    ''' </summary>
    Private m_Server As Server = Nothing
    Private m_UserName As String = String.Empty
    Private m_Password As String = String.Empty
    Private m_UseWindowsAuthentication As Boolean = True
    Private m_Database As String = String.Empty

    ''' <summary>
    ''' Replaced by each BackupDatabase or BackupDatabaseAsync call, so AbortBackup needs a backup
    ''' to have been started first.
    ''' </summary>
    Private m_Backup As Backup

    Public Property ServerName() As String
        Get
            Return m_ServerName
        End Get
        Set(ByVal value As String)
            m_ServerName = value
        End Set
    End Property

    Public Property Instance() As String
        Get
            Return m_Instance
        End Get
        Set(ByVal value As String)
            m_Instance = value
        End Set
    End Property

    Public Property Version() As String
        Get
            Return m_Version
        End Get
        Set(ByVal value As String)
            m_Version = value
        End Set
    End Property

    Public Property IsLocal() As Boolean
        Get
            Return m_IsLocal
        End Get
        Set(ByVal value As Boolean)
            m_IsLocal = value
        End Set
    End Property

    Public Property UserName() As String
        Get
            Return m_UserName
        End Get
        Set(ByVal value As String)
            m_UserName = value
        End Set
    End Property

    Public Property Password() As String
        Get
            Return m_Password
        End Get
        Set(ByVal value As String)
            m_Password = value
        End Set
    End Property

    Public Property UseWindowsAuthentication() As Boolean
        Get
            Return m_UseWindowsAuthentication
        End Get
        Set(ByVal value As Boolean)
            m_UseWindowsAuthentication = value
        End Set
    End Property

    Public ReadOnly Property Server() As Server
        Get
            Return m_Server
        End Get
    End Property

    Public Property Database() As String
        Get
            Return m_Database
        End Get
        Set(ByVal value As String)
            m_Database = value
        End Set
    End Property

    ''' <summary>
    ''' For ServerName "HOST" and Instance "INST" this gives "HOST\INST". With an empty instance it
    ''' gives just "HOST".
    ''' </summary>
    Public ReadOnly Property ServerAndInstanceName() As String
        Get
            If m_Instance.Length > 0 Then
                Return m_ServerName & "\" & m_Instance
            Else
                Return m_ServerName
            End If
        End Get
    End Property

    ''' <summary>
    ''' Built fresh on each read. Windows authentication adds only Integrated Security=SSPI.
    ''' Otherwise the password and user ID go through AppendKeyValuePair, which quotes values that
    ''' contain separators, while the catalog and data source are appended as they stand.
    ''' </summary>
    Public ReadOnly Property ConnectionString() As String
        Get
            Dim l_ConnectionString As New StringBuilder
            If m_UseWindowsAuthentication Then
                l_ConnectionString.Append("Integrated Security=SSPI;")
            Else
                System.Data.Common.DbConnectionStringBuilder.AppendKeyValuePair(l_ConnectionString, "Password", m_Password)
                l_ConnectionString.Append(";")
                l_ConnectionString.Append("Persist Security Info=True;")
                System.Data.Common.DbConnectionStringBuilder.AppendKeyValuePair(l_ConnectionString, "User ID", m_UserName)
                l_ConnectionString.Append(";")

                ' The check comes after the text is appended but before the return, so a blank
                ' user name throws and never yields a partial string.
                If m_UserName.Trim = String.Empty Then
                    Throw New TorriTixException(LanguageLib.GetText("SqlSmoLibUserNameMissingError", ResourcesType.General))
                End If
            End If
            l_ConnectionString.Append("Initial Catalog=" & m_Database & ";")
            l_ConnectionString.Append("Data Source=" & Me.ServerAndInstanceName)
            ' Server and instance are combined first, so an instance on its own still counts as a
            ' name here.
            If ServerAndInstanceName.Trim = String.Empty Then
                Throw New TorriTixException(LanguageLib.GetText("SqlSmoLibServernameMissingError", ResourcesType.General))
            End If
            Return l_ConnectionString.ToString
        End Get

    End Property

    ''' <summary>
    ''' Uses a default Server, so ServerName and the other properties must be set before Connect.
    ''' </summary>
    Public Sub New()
        m_Server = New Server
    End Sub

    ''' <summary>
    ''' Only the SMO connection gets this string. The name and credential fields keep their
    ''' defaults, and ConnectionString and Connect build from those fields, not from the string.
    ''' </summary>
    Public Sub New(ByVal pConnectionString As String)
        Dim l_Connection As New SqlConnection(pConnectionString)
        Dim l_ServerCon As New ServerConnection(l_Connection)
        m_Server = New Server(l_ServerCon)
    End Sub

    ''' <summary>
    ''' Splits at the first backslash, so "HOST\INST" gives ServerName "HOST" and Instance "INST". A
    ''' name without a backslash leaves Instance empty, and Nothing leaves ServerName Nothing.
    ''' </summary>
    Public Sub New(ByVal pServerAndInstanceName As String, ByVal pUserName As String, ByVal pPassword As String, ByVal pUseWindowsAuthentication As Boolean, ByVal pDatabaseName As String)
        m_Server = New Server(pServerAndInstanceName)
        If pServerAndInstanceName IsNot Nothing AndAlso pServerAndInstanceName.Contains("\") Then
            Dim l_position As Integer = pServerAndInstanceName.IndexOf("\")
            m_ServerName = pServerAndInstanceName.Substring(0, l_position)
            m_Instance = pServerAndInstanceName.Substring(l_position + 1)
        Else
            m_ServerName = pServerAndInstanceName
        End If
        m_Password = pPassword
        m_UserName = pUserName
        m_UseWindowsAuthentication = pUseWindowsAuthentication
        m_Database = pDatabaseName
    End Sub

    Public Shared Function ListLocalServers() As List(Of String)
        Return ListServers(True)
    End Function

    Public Shared Function ListNetworkServers() As List(Of String)
        Return ListServers(False)
    End Function

    ''' <summary>
    ''' SMO returns one row per discovered instance. For example, Server "HOST" with an empty
    ''' Instance gives "HOST", and with Instance "INST" it gives "HOST\INST".
    ''' </summary>
    Public Shared Function ListServers(ByVal localOnly As Boolean) As List(Of String)
        Dim l_list As New List(Of String)
        Dim l_DataTable As DataTable = SmoApplication.EnumAvailableSqlServers(localOnly)
        Dim l_serverName As String
        For Each l_row As DataRow In l_DataTable.Rows
            l_serverName = l_row("Server").ToString
            ' The instance is appended only when it is non-empty, so a row without one shows the
            ' bare server name.
            If Not l_row("Instance") Is Nothing AndAlso l_row("Instance").ToString.Length > 0 Then
                l_serverName &= "\" & l_row("Instance").ToString
            End If
            l_list.Add(l_serverName)
        Next

        Return l_list
    End Function

    ''' <summary>
    ''' Copies the current fields into the SMO connection context on every call, so property changes
    ''' made after construction take effect. Login and password are set only for SQL authentication.
    ''' A failure is rethrown with a localized message naming the server, and the original exception
    ''' is kept as the inner one.
    ''' </summary>
    Public Sub Connect()
        m_Server.ConnectionContext.ServerInstance = Me.ServerAndInstanceName
        m_Server.ConnectionContext.LoginSecure = m_UseWindowsAuthentication

        If Not m_UseWindowsAuthentication Then
            m_Server.ConnectionContext.Login = m_UserName
            m_Server.ConnectionContext.Password = m_Password
        End If

        Try
            m_Server.ConnectionContext.Connect()
        Catch ex As Exception
            Throw New TorriTixException(String.Format(LanguageLib.GetText("SqlServerUnableToConnect", ResourcesType.General), Me.ServerAndInstanceName), ex)
        End Try

    End Sub

    ''' <summary>
    ''' Opens a separate SqlClient connection and closes it straight away. Any error propagates,
    ''' including the exception ConnectionString throws for missing names. TryTestConnection is the
    ''' variant that returns False instead.
    ''' </summary>
    Public Sub TestConnection()
        Using l_Connection As New SqlConnection(Me.ConnectionString)
            l_Connection.Open()
        End Using
    End Sub

    Public Function TryTestConnection() As Boolean
        Try
            Using l_Connection As New SqlConnection(Me.ConnectionString)
                l_Connection.Open()
                Return True
            End Using
        Catch ex As Exception
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Reads the names from SMO's Databases collection through m_Server's own connection context,
    ''' not through ConnectionString.
    ''' </summary>
    Public Function ListDatabases() As List(Of String)
        Dim l_list As New List(Of String)
        Dim l_enumerator As DatabaseCollection = m_Server.Databases
        For Each db As Database In l_enumerator
            l_list.Add(db.Name)
        Next
        Return l_list
    End Function

#Region "Backup"
    ''' <summary>
    ''' Joins path and file name with a single backslash, so "C:\Bak" and "db.bak" become
    ''' "C:\Bak\db.bak". A trailing separator on pPath is not checked.
    ''' </summary>
    Public Sub BackupDatabaseAsync(ByVal pDatabaseName As String, ByVal pPath As String, ByVal pFileName As String)
        BackupDatabaseAsync(pDatabaseName, pPath & "\" & pFileName)
    End Sub
    ''' <summary>
    ''' Returns as soon as the backup starts. Progress and the end of the backup arrive later
    ''' through BackupPercentCompleteChanging and BackupComplete.
    ''' </summary>
    Public Sub BackupDatabaseAsync(ByVal pDatabaseName As String, ByVal pFileName As String)
        m_Backup = InitializeBackup(pDatabaseName, pFileName)
        m_Backup.SqlBackupAsync(m_Server)
    End Sub

    Public Sub BackupDatabase(ByVal pDatabaseName As String, ByVal pPath As String, ByVal pFileName As String)
        BackupDatabase(pDatabaseName, pPath & "\" & pFileName)
    End Sub

    ''' <summary>
    ''' Blocks until the backup ends, and the same progress and completion events are still raised
    ''' along the way.
    ''' </summary>
    Public Sub BackupDatabase(ByVal pDatabaseName As String, ByVal pFileName As String)
        m_Backup = InitializeBackup(pDatabaseName, pFileName)
        m_Backup.SqlBackup(m_Server)
    End Sub

    ''' <summary>
    ''' Aborts whichever Backup object m_Backup last received.
    ''' </summary>
    Public Sub AbortBackup()
        m_Backup.Abort()
    End Sub

    ''' <summary>
    ''' Sets up a full, non-incremental backup to one file device. Initialize set to True overwrites
    ''' the backup sets already in that file, and the log is truncated.
    ''' </summary>
    Private Function InitializeBackup(ByVal pDatabaseName As String, ByVal pFileName As String) As Backup
        Dim l_Backup As New Backup()
        Dim l_device As New BackupDeviceItem(pFileName, DeviceType.File)
        l_Backup.Devices.Add(l_device)
        l_Backup.Action = BackupActionType.Database
        ' Specify the name of the database to back up. 
        l_Backup.Database = pDatabaseName
        l_Backup.Incremental = False
        l_Backup.Initialize = True
        l_Backup.LogTruncation = BackupTruncateLogType.Truncate
        l_Backup.PercentCompleteNotification = 1
        ' Handlers are attached to each new Backup object, so events from every started backup
        ' reach this instance.
        AddHandler l_Backup.PercentComplete, AddressOf Backup_PercentComplete
        AddHandler l_Backup.Complete, AddressOf Backup_Complete

        Return l_Backup
    End Function

    ''' <summary>
    ''' Passes SMO's sender, the Backup object, through to subscribers, not this helper.
    ''' </summary>
    Private Sub Backup_PercentComplete(ByVal sender As Object, ByVal e As PercentCompleteEventArgs)
        RaiseEvent BackupPercentCompleteChanging(sender, e)
    End Sub
    Private Sub Backup_Complete(ByVal sender As Object, ByVal e As ServerMessageEventArgs)
        RaiseEvent BackupComplete(sender, e)
    End Sub
#End Region

End Class
