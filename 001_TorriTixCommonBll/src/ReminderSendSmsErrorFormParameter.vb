''' <summary>
''' Pairs a reminder id with the SMS send results to show on an error form; the results list is
''' created in the parameterless constructor, so it exists on every instance.
''' </summary>
Public Class ReminderSendSmsErrorFormParameter

    Private m_ReminderId As Integer
    Private m_SendSmsResults As List(Of ISendSmsResult)

    Public Property ReminderId() As Integer
        Get
            Return Me.m_ReminderId
        End Get
        Set(ByVal value As Integer)
            Me.m_ReminderId = value
        End Set
    End Property

    Public ReadOnly Property SendSmsResult() As List(Of ISendSmsResult)
        Get
            Return Me.m_SendSmsResults
        End Get
    End Property

    Public Sub New()
        Me.m_SendSmsResults = New List(Of ISendSmsResult)
    End Sub

    Public Sub New(ByVal pReminderId As Integer, ByVal pSendSmsResults As ICollection(Of ISendSmsResult))
        Me.New()
        Me.m_ReminderId = pReminderId
        ' List.AddRange throws ArgumentNullException when pSendSmsResults is Nothing; an empty
        ' collection adds nothing.
        Me.m_SendSmsResults.AddRange(pSendSmsResults)
    End Sub

End Class
