' Stands in for SMO's Microsoft.SqlServer.Management.Common.ServerConnection and ServerMessageEventArgs.
Namespace Common

    Public Class ServerConnection

        Private m_ServerInstance As String = "(local)"
        Private m_LoginSecure As Boolean = True
        Private m_Login As String = String.Empty
        Private m_Password As String = String.Empty
        Private m_DatabaseName As String = String.Empty

        Public Sub New()
        End Sub

        ''' <summary>Takes server, credentials and database from the connection's string.</summary>
        Public Sub New(ByVal pSqlConnection As SqlConnection)
            ' Only the settings are copied and each use opens a new connection, whereas SMO keeps
            ' and uses the given SqlConnection itself; an opened connection's string no longer
            ' holds its password unless Persist Security Info is set, so Password can come out
            ' empty.
            Dim builder As New SqlConnectionStringBuilder(pSqlConnection.ConnectionString)
            m_ServerInstance = builder.DataSource
            m_LoginSecure = builder.IntegratedSecurity
            m_Login = builder.UserID
            m_Password = builder.Password
            m_DatabaseName = builder.InitialCatalog
        End Sub

        Public Property ServerInstance() As String
            Get
                Return m_ServerInstance
            End Get
            Set(ByVal value As String)
                m_ServerInstance = value
            End Set
        End Property

        Public Property LoginSecure() As Boolean
            Get
                Return m_LoginSecure
            End Get
            Set(ByVal value As Boolean)
                m_LoginSecure = value
            End Set
        End Property

        Public Property Login() As String
            Get
                Return m_Login
            End Get
            Set(ByVal value As String)
                m_Login = value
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

        ''' <summary>Opens a connection once, so that a wrong server or login fails here.</summary>
        Public Sub Connect()
            Using connection As SqlConnection = OpenConnection()
            End Using
        End Sub

        Friend Function OpenConnection() As SqlConnection
            Dim builder As New SqlConnectionStringBuilder
            builder.DataSource = m_ServerInstance
            builder.IntegratedSecurity = m_LoginSecure
            If Not m_LoginSecure Then
                builder.UserID = m_Login
                builder.Password = m_Password
            End If
            If m_DatabaseName.Length > 0 Then builder.InitialCatalog = m_DatabaseName
            Dim connection As New SqlConnection(builder.ConnectionString)
            connection.Open()
            Return connection
        End Function

    End Class

    Public Class ServerMessageEventArgs
        Inherits EventArgs

        Private m_Error As SqlError

        Public Sub New(Optional ByVal pError As SqlError = Nothing)
            m_Error = pError
        End Sub

        ''' <summary>The server's message; Nothing when the server sent none.</summary>
        Public ReadOnly Property [Error]() As SqlError
            Get
                Return m_Error
            End Get
        End Property

    End Class

    Public Delegate Sub ServerMessageEventHandler(ByVal sender As Object, ByVal e As ServerMessageEventArgs)

End Namespace
