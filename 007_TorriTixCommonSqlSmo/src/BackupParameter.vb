''' <summary>
''' One database offered by BackupForm: its name, the server it is on (both shown in the list) and
''' the connection string the backup uses.
''' </summary>
Public Class BackupParameter

    Private m_Database As String
    Private m_ServerName As String
    Private m_ConnectionString As String

    Public Property Database() As String
        Get
            Return m_Database
        End Get
        Set(ByVal value As String)
            m_Database = value
        End Set
    End Property

    Public Property ServerName() As String
        Get
            Return m_ServerName
        End Get
        Set(ByVal value As String)
            m_ServerName = value
        End Set
    End Property

    Public Property ConnectionString() As String
        Get
            Return m_ConnectionString
        End Get
        Set(ByVal value As String)
            m_ConnectionString = value
        End Set
    End Property

End Class
