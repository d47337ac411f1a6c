''' <summary>
''' Prepares a send-SMS form: the mobile receivers, either a message object or a message guid, the
''' form it was opened from, and whether it is opened to send a new message. The constructors form
''' two chains. In each, the single-receiver overloads pass an empty list to their list counterparts
''' and then append the receiver, and every chain ends in the parameterless constructor. Fields a
''' chain does not take stay Nothing.
''' </summary>
Public Class SendSmsFormParameter

    ''' <summary>
    ''' Created by the field initializer, so Receivers is never Nothing; callers get the live list
    ''' through the read-only property.
    ''' </summary>
    Private m_Receivers As New List(Of MobileInfo)
    Private m_MessageGuid As Nullable(Of Guid)
    Private m_Message As Object
    Private m_OpenedFrom As Nullable(Of DevTypes.TorriTixForm)
    Private m_OpenedForSendingNewMessage As Nullable(Of Boolean)

    Public ReadOnly Property Receivers() As List(Of MobileInfo)
        Get
            Return m_Receivers
        End Get
    End Property

    Public Property MessageGuid() As Nullable(Of Guid)
        Get
            Return m_MessageGuid
        End Get
        Set(ByVal value As Nullable(Of Guid))
            m_MessageGuid = value
        End Set
    End Property

    ''' <summary>
    ''' The preview message. If Message is passed to the form, then MessageGuid is neglected
    ''' </summary>
    ''' <value></value>
    Public Property Message() As Object
        Get
            Return m_Message
        End Get
        Set(ByVal value As Object)
            m_Message = value
        End Set
    End Property

    Public Property OpenedFrom() As Nullable(Of DevTypes.TorriTixForm)
        Get
            Return m_OpenedFrom
        End Get
        Set(ByVal value As Nullable(Of DevTypes.TorriTixForm))
            m_OpenedFrom = value
        End Set
    End Property

    Public Property OpenedForSendingNewMessage() As Nullable(Of Boolean)
        Get
            Return m_OpenedForSendingNewMessage
        End Get
        Set(ByVal value As Nullable(Of Boolean))
            m_OpenedForSendingNewMessage = value
        End Set
    End Property

    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub New(ByVal pReceiver As MobileInfo, ByVal pOpenedForSendingNewSms As Nullable(Of Boolean))
        ' An empty list is passed so the Count check in the next constructor skips AddRange; the
        ' single receiver is then appended, even if it is Nothing.
        Me.New(New List(Of MobileInfo), pOpenedForSendingNewSms)
        m_Receivers.Add(pReceiver)

    End Sub

    Public Sub New(ByVal pReceivers As List(Of MobileInfo), ByVal pOpenedForSendingNewSms As Nullable(Of Boolean))
        Me.New()
        ' Elements are copied into this instance's own list, so later changes to the caller's list
        ' do not reach it.
        If Not pReceivers Is Nothing AndAlso pReceivers.Count > 0 Then
            m_Receivers.AddRange(pReceivers)
        End If
        m_OpenedForSendingNewMessage = pOpenedForSendingNewSms
    End Sub

    Public Sub New(ByVal pReceiver As MobileInfo, ByVal pMessageGuid As Nullable(Of Guid), ByVal pOpenedFrom As Nullable(Of DevTypes.TorriTixForm))
        ' Passes Nothing as the message, so for example New(receiver, guid, form) yields one
        ' receiver, that guid, no Message and the given form.
        Me.New(pReceiver, pMessageGuid, Nothing, pOpenedFrom)
    End Sub

    Public Sub New(ByVal pReceiver As MobileInfo, ByVal pMessageGuid As Nullable(Of Guid), ByVal pMessage As Object, ByVal pOpenedFrom As Nullable(Of DevTypes.TorriTixForm))
        Me.New(New List(Of MobileInfo), pMessageGuid, pMessage, pOpenedFrom)
        m_Receivers.Add(pReceiver)
    End Sub

    Public Sub New(ByVal pReceivers As List(Of MobileInfo), ByVal pMessageGuid As Nullable(Of Guid), ByVal pMessage As Object, ByVal pOpenedFrom As Nullable(Of DevTypes.TorriTixForm))
        Me.New()
        If Not pReceivers Is Nothing AndAlso pReceivers.Count > 0 Then
            m_Receivers.AddRange(pReceivers)
        End If
        m_MessageGuid = pMessageGuid
        m_Message = pMessage
        m_OpenedFrom = pOpenedFrom
    End Sub

End Class
