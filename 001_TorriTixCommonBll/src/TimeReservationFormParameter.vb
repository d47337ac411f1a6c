''' <summary>
''' Holds optional starting values for a time reservation form: customer, animal, a field value, a
''' date and a search flag. Each constructor sets one small group on top of the parameterless one
''' and leaves the other fields Nothing or False. All properties stay writable afterwards.
''' </summary>
Public Class TimeReservationFormParameter
    Private m_CustomerId As Nullable(Of Integer)
    Private m_AnimalId As Nullable(Of Integer)
    ''' <summary>
    ''' Nullable, so Nothing means no field was chosen; only the TorriTixField constructor and the
    ''' setter give it a value.
    ''' </summary>
    Private m_TorriTixField As Nullable(Of DevTypes.TorriTixField)
    Private m_Date As Nullable(Of Date)
    Private m_Search As Boolean

    Public Property CustomerId() As Nullable(Of Integer)
        Get
            Return m_CustomerId
        End Get
        Set(ByVal Value As Nullable(Of Integer))
            m_CustomerId = Value
        End Set
    End Property

    Public Property AnimalId() As Nullable(Of Integer)
        Get
            Return m_AnimalId
        End Get
        Set(ByVal Value As Nullable(Of Integer))
            m_AnimalId = Value
        End Set
    End Property

    Public Property TorriTixField() As Nullable(Of DevTypes.TorriTixField)
        Get
            Return m_TorriTixField
        End Get
        Set(ByVal Value As Nullable(Of DevTypes.TorriTixField))
            m_TorriTixField = Value
        End Set
    End Property

    Public Property [Date]() As Nullable(Of Date)
        Get
            Return m_Date
        End Get
        Set(ByVal Value As Nullable(Of Date))
            m_Date = Value
        End Set
    End Property

    Public Property Search() As Boolean
        Get
            Return m_Search
        End Get
        Set(ByVal Value As Boolean)
            m_Search = Value
        End Set
    End Property

    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub New(ByVal pCustomerId As Nullable(Of Integer), ByVal pAnimalId As Nullable(Of Integer))
        Me.New()
        m_CustomerId = pCustomerId
        m_AnimalId = pAnimalId
    End Sub

    ''' <summary>
    ''' Takes a non-nullable value, so after this constructor TorriTixField always has a value.
    ''' </summary>
    Public Sub New(ByVal pTorriTixField As DevTypes.TorriTixField)
        Me.New()
        Me.m_TorriTixField = pTorriTixField
    End Sub

    ''' <summary>
    ''' For example New(Nothing, True) sets Search to True while Date stays Nothing and no customer,
    ''' animal or field is set.
    ''' </summary>
    Public Sub New(ByVal pDate As Nullable(Of Date), ByVal pSearch As Boolean)
        Me.New()
        m_Date = pDate
        m_Search = pSearch
    End Sub

End Class
