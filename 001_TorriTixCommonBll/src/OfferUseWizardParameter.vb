''' <summary>
''' Gathers the ids an offer-use wizard starts from. Every constructor requires the offer, the
''' customer may be given as well, and animal, responsible user and department can only be set
''' through their properties. All ids are plain Integers, so an id that was never set reads as 0
''' rather than Nothing.
''' </summary>
Public Class OfferUseWizardParameter

    Private m_OfferId As Integer
    Private m_CustomerId As Integer
    Private m_AnimalId As Integer
    Private m_ResponsibleUserId As Integer
    Private m_DepartmentId As Integer

    Public Property OfferId() As Integer
        Get
            Return Me.m_OfferId
        End Get
        Set(ByVal value As Integer)
            Me.m_OfferId = value
        End Set
    End Property

    Public Property CustomerId() As Integer
        Get
            Return Me.m_CustomerId
        End Get
        Set(ByVal value As Integer)
            Me.m_CustomerId = value
        End Set
    End Property

    Public Property AnimalId() As Integer
        Get
            Return Me.m_AnimalId
        End Get
        Set(ByVal value As Integer)
            Me.m_AnimalId = value
        End Set
    End Property

    Public Property ResponsibleUserId() As Integer
        Get
            Return Me.m_ResponsibleUserId
        End Get
        Set(ByVal value As Integer)
            Me.m_ResponsibleUserId = value
        End Set
    End Property

    Public Property DepartmentId() As Integer
        Get
            Return Me.m_DepartmentId
        End Get
        Set(ByVal value As Integer)
            Me.m_DepartmentId = value
        End Set
    End Property

    Public Sub New(ByVal pOfferId As Integer)
        MyBase.New()
        Me.m_OfferId = pOfferId
    End Sub

    ''' <summary>
    ''' Chains to the offer-only constructor first, so OfferId is set before CustomerId; for example
    ''' New(7, 3) gives OfferId 7, CustomerId 3 and 0 for the other three ids.
    ''' </summary>
    Public Sub New(ByVal pOfferId As Integer, ByVal pCustomerId As Integer)
        Me.New(pOfferId)
        Me.m_CustomerId = pCustomerId
    End Sub

End Class
