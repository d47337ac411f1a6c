''' <summary>
''' This is the parameter for the event that asks if should upgrade the database to the latest version
''' </summary>
Public Class AskBeforeUpgradeDatabaseParameter
    ''' <summary>
    ''' Starts as Nothing, so a caller can tell "no handler answered" apart from an explicit
    ''' choice.
    ''' </summary>
    Private m_DialogResult As DialogResult?
    Private m_Database As DevTypes.Database
    ''' <summary>
    ''' Set at construction and read-only.
    ''' </summary>
    Private m_UpgradeSteps As Integer

    Public ReadOnly Property UpgradeSteps() As Integer
        Get
            Return Me.m_UpgradeSteps
        End Get
    End Property
    Public ReadOnly Property Database() As DevTypes.Database
        Get
            Return Me.m_Database
        End Get
    End Property
    Public Property DialogResult() As DialogResult?
        Get
            Return Me.m_DialogResult
        End Get
        Set(ByVal Value As DialogResult?)
            Me.m_DialogResult = Value
        End Set
    End Property

    Public Sub New(ByVal pDatabase As DevTypes.Database, ByVal pUpgradeSteps As Integer)
        Me.m_DialogResult = Nothing
        Me.m_Database = pDatabase
        Me.m_UpgradeSteps = pUpgradeSteps
    End Sub

End Class
