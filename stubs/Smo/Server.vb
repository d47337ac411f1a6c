' Stands in for SMO's Server, Database and DatabaseCollection: the databases come from sys.databases.

Namespace Smo

    Public Class Server

        Private m_ConnectionContext As ServerConnection

        Public Sub New()
            m_ConnectionContext = New ServerConnection
        End Sub

        Public Sub New(ByVal pServerConnection As ServerConnection)
            m_ConnectionContext = pServerConnection
        End Sub

        Public Sub New(ByVal pServerInstance As String)
            m_ConnectionContext = New ServerConnection
            m_ConnectionContext.ServerInstance = pServerInstance
        End Sub

        Public ReadOnly Property ConnectionContext() As ServerConnection
            Get
                Return m_ConnectionContext
            End Get
        End Property

        ''' <summary>Read from the server on each call.</summary>
        Public ReadOnly Property Databases() As DatabaseCollection
            Get
                Dim list As New List(Of Database)
                Using connection As SqlConnection = m_ConnectionContext.OpenConnection()
                    Using command As New SqlCommand("SELECT name FROM sys.databases ORDER BY name", connection)
                        Using reader As SqlDataReader = command.ExecuteReader()
                            While reader.Read()
                                list.Add(New Database(reader.GetString(0)))
                            End While
                        End Using
                    End Using
                End Using
                Return New DatabaseCollection(list)
            End Get
        End Property

    End Class

    Public Class Database

        Private m_Name As String

        Friend Sub New(ByVal pName As String)
            m_Name = pName
        End Sub

        Public ReadOnly Property Name() As String
            Get
                Return m_Name
            End Get
        End Property

    End Class

    ''' <summary>
    ''' Only indexing by position works here; SMO's DatabaseCollection also looks a database up by
    ''' name.
    ''' </summary>
    Public Class DatabaseCollection
        Inherits System.Collections.ObjectModel.ReadOnlyCollection(Of Database)

        Friend Sub New(ByVal pList As List(Of Database))
            MyBase.New(pList)
        End Sub

    End Class

End Namespace
