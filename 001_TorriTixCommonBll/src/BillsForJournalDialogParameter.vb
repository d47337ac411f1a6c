''' <summary>
''' Carries the inputs for a bills-for-journal dialog: a journal id, a list of bill statuses and a
''' flag saying whether that list is an inclusion or an exclusion set. Every constructor chains to
''' the journal-id constructor, so BillStatus is never Nothing. The two three-argument constructors
''' differ only in taking the statuses as a ParamArray or as a List; called with no statuses, the
''' ParamArray arrives as an empty array and the Length check skips AddRange.
''' </summary>
Public Class BillsForJournalDialogParameter

    Public Enum BillStatusIncludingExcludingEnum
        Including
        Excluding
    End Enum

#Region "Private variables"
    Private m_JournalId As Integer
    Private m_BillStatus As List(Of DevTypes.BillStatus)
    Private m_BillStatusIncludingExcluding As BillStatusIncludingExcludingEnum
#End Region

#Region "Public properties"
    Public Property JournalId() As Integer
        Get
            Return m_JournalId
        End Get
        Set(ByVal value As Integer)
            m_JournalId = value
        End Set
    End Property

    ''' <summary>
    ''' Returns the live internal list rather than a copy, so callers can still add or remove
    ''' statuses after construction even though the property has no setter.
    ''' </summary>
    Public ReadOnly Property BillStatus() As List(Of DevTypes.BillStatus)
        Get
            Return m_BillStatus
        End Get
    End Property

    Public Property BillStatusIncludingExcluding() As BillStatusIncludingExcludingEnum
        Get
            Return m_BillStatusIncludingExcluding
        End Get
        Set(ByVal value As BillStatusIncludingExcludingEnum)
            m_BillStatusIncludingExcluding = value
        End Set
    End Property

#End Region

    ''' <summary>
    ''' Leaves BillStatusIncludingExcluding at its default, the first enum member Including.
    ''' </summary>
    Public Sub New(ByVal pJournalId As Integer)
        m_BillStatus = New System.Collections.Generic.List(Of DevTypes.BillStatus)
        Me.m_JournalId = pJournalId
    End Sub

    Public Sub New(ByVal pJournalId As Integer, ByVal pBillStatusIncludingExcluding As BillStatusIncludingExcludingEnum, ByVal ParamArray pBillStatus As DevTypes.BillStatus())
        Me.New(pJournalId)
        Me.m_BillStatusIncludingExcluding = pBillStatusIncludingExcluding
        If (Not pBillStatus Is Nothing) AndAlso pBillStatus.Length > 0 Then
            Me.m_BillStatus.AddRange(pBillStatus)
        End If
    End Sub

    Public Sub New(ByVal pJournalId As Integer, ByVal pBillStatusIncludingExcluding As BillStatusIncludingExcludingEnum, ByVal pBillStatus As List(Of DevTypes.BillStatus))
        Me.New(pJournalId)
        Me.m_BillStatusIncludingExcluding = pBillStatusIncludingExcluding
        If (Not pBillStatus Is Nothing) AndAlso pBillStatus.Count > 0 Then
            Me.m_BillStatus.AddRange(pBillStatus)
        End If
    End Sub

End Class
