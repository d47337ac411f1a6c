' Stands in for the COM interfaces WindowsInstaller.View and WindowsInstaller.Record (one Value column).
Public Class View

    Private m_Database As Database
    Private m_Property As String
    Private m_Row As Integer = -1

    Friend Sub New(ByVal pDatabase As Database, ByVal pProperty As String)
        m_Database = pDatabase
        m_Property = pProperty
    End Sub

    Public Sub Execute()
        m_Row = m_Database.FindRow(m_Property)
    End Sub

    ''' <summary>Returns the matching row once, then Nothing (also when no row matches).</summary>
    Public Function Fetch() As Record
        If m_Row < 0 Then Return Nothing
        Dim rec As New Record(m_Row, m_Database.Value(m_Row))
        m_Row = -1
        Return rec
    End Function

    Public Sub Modify(ByVal pMode As MsiViewModify, ByVal pRecord As Record)
        m_Database.Value(pRecord.Row) = pRecord.StringData(1)
    End Sub

    Public Sub Close()
        m_Row = -1
    End Sub

End Class

Public Class Record

    Friend ReadOnly Row As Integer
    Private m_Value As String

    Friend Sub New(ByVal pRow As Integer, ByVal pValue As String)
        Row = pRow
        m_Value = pValue
    End Sub

    ''' <summary>Field 1 is the fetched Value column.</summary>
    Public Property StringData(ByVal pField As Integer) As String
        Get
            Return m_Value
        End Get
        Set(ByVal value As String)
            m_Value = value
        End Set
    End Property

End Class
