''' <summary>
''' Carries SMS send results and SMS delete results to a result form, plus a flag for how delete
''' results are treated. Each constructor first runs the parameterless one, so both lists always
''' exist. It then fills at most one of them, skipping a Nothing item or a Nothing or empty
''' collection.
''' </summary>
Public Class SendSmsResultFormParameter

    Private m_SendSmsResults As List(Of ISendSmsResult)
    Private m_DeleteSmsResults As List(Of IDeleteSmsResult)
    Private m_ShowDeleteResultsInsteadOfRemovingThem As Boolean  'Detta gäller om Borttagningsresultat EJ skall tas bort. När de visas har de ju pilstatus OK!

    Public ReadOnly Property SendSmsResults() As List(Of ISendSmsResult)
        Get
            Return m_SendSmsResults
        End Get
    End Property

    Public ReadOnly Property DeleteSmsResults() As List(Of IDeleteSmsResult)
        Get
            Return m_DeleteSmsResults
        End Get
    End Property

    ''' <summary>
    ''' Read-only and set only by the two constructors that take the flag; all other constructors
    ''' leave it False.
    ''' </summary>
    Public ReadOnly Property ShowDeleteResultsInsteadOfRemovingThem() As Boolean
        Get
            Return m_ShowDeleteResultsInsteadOfRemovingThem
        End Get
    End Property

    Public Sub New()
        m_SendSmsResults = New List(Of ISendSmsResult)
        m_DeleteSmsResults = New List(Of IDeleteSmsResult)
    End Sub

    Public Sub New(ByVal pSendSmsResult As ISendSmsResult)
        Me.New()
        ' A Nothing result is skipped, so passing Nothing typed as ISendSmsResult gives two empty
        ' lists rather than a list holding Nothing.
        If Not pSendSmsResult Is Nothing Then
            m_SendSmsResults.Add(pSendSmsResult)
        End If
    End Sub

    Public Sub New(ByVal pSendSmsResults As ICollection(Of ISendSmsResult))
        Me.New()
        ' Count is read only after the Nothing test because AndAlso short-circuits; AddRange
        ' copies the items, so the caller's collection is not kept.
        If Not pSendSmsResults Is Nothing AndAlso pSendSmsResults.Count > 0 Then
            m_SendSmsResults.AddRange(pSendSmsResults)
        End If
    End Sub

    Public Sub New(ByVal pDeleteSmsResult As IDeleteSmsResult)
        Me.New()
        If Not pDeleteSmsResult Is Nothing Then
            m_DeleteSmsResults.Add(pDeleteSmsResult)
        End If
    End Sub

    Public Sub New(ByVal pDeleteSmsResults As ICollection(Of IDeleteSmsResult))
        Me.New()
        If Not pDeleteSmsResults Is Nothing AndAlso pDeleteSmsResults.Count > 0 Then
            m_DeleteSmsResults.AddRange(pDeleteSmsResults)
        End If
    End Sub

    Public Sub New(ByVal pDeleteSmsResult As IDeleteSmsResult, ByVal pShowDeleteResultInsteadOfRemovingThem As Boolean)
        Me.New()
        If Not pDeleteSmsResult Is Nothing Then
            m_DeleteSmsResults.Add(pDeleteSmsResult)
        End If
        ' Set even when pDeleteSmsResult is Nothing, so the flag can be True with an empty delete
        ' list.
        m_ShowDeleteResultsInsteadOfRemovingThem = pShowDeleteResultInsteadOfRemovingThem
    End Sub

    Public Sub New(ByVal pDeleteSmsResults As ICollection(Of IDeleteSmsResult), ByVal pShowDeleteResultInsteadOfRemovingThem As Boolean)
        Me.New()
        If Not pDeleteSmsResults Is Nothing AndAlso pDeleteSmsResults.Count > 0 Then
            m_DeleteSmsResults.AddRange(pDeleteSmsResults)
        End If
        m_ShowDeleteResultsInsteadOfRemovingThem = pShowDeleteResultInsteadOfRemovingThem
    End Sub

End Class
