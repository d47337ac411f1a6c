''' <summary>
''' Carries optional search criteria for an offer search form, namely a customer id and an
''' offer-used state, plus a flag for running the query as soon as the form opens.
''' </summary>
Public Class OfferSearchFormParameter

    Private m_CustomerId As Nullable(Of Integer)
    ''' <summary>
    ''' Nullable so that three states are possible: True, False, or Nothing when the criterion is
    ''' not given.
    ''' </summary>
    Private m_IsOfferUsed As Nullable(Of Boolean)
    Private m_ExecuteQueryOnOpen As Boolean

    Public Property CustomerId() As Nullable(Of Integer)
        Get
            Return Me.m_CustomerId
        End Get
        Set(ByVal value As Nullable(Of Integer))
            Me.m_CustomerId = value
        End Set
    End Property

    Public Property IsOfferUsed() As Nullable(Of Boolean)
        Get
            Return Me.m_IsOfferUsed
        End Get
        Set(ByVal value As Nullable(Of Boolean))
            Me.m_IsOfferUsed = value
        End Set
    End Property

    Public Property ExecuteQueryOnOpen() As Boolean
        Get
            Return Me.m_ExecuteQueryOnOpen
        End Get
        Set(ByVal value As Boolean)
            Me.m_ExecuteQueryOnOpen = value
        End Set
    End Property


    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Does not touch ExecuteQueryOnOpen, which therefore stays False unless set afterwards.
    ''' </summary>
    Public Sub New(ByVal pCustomerId As Nullable(Of Integer), ByVal pIsOfferUsed As Nullable(Of Boolean))
        Me.New()
        Me.m_CustomerId = pCustomerId
        Me.m_IsOfferUsed = pIsOfferUsed
    End Sub

End Class
