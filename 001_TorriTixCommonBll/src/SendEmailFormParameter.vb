' Builds the input for a send-email form: To, Cc and Bcc address lists, a subject, a body and file
' attachments. All public constructors run through the private subject-and-body constructor and
' then add one or several To addresses. The four-argument forms then also add one or several
' attachments. The Cc and Bcc lists can only be filled through their read-only properties, which
' hand out the live lists.
Imports System.IO

Public Class SendEmailFormParameter
    ''' <summary>
    ''' The lists are created by field initializers, so they exist before any constructor body runs
    ''' and are never Nothing.
    ''' </summary>
    Private m_ToAddressList As New List(Of EmailAddressInfo)
    Private m_CcAddressList As New List(Of EmailAddressInfo)
    Private m_BccAddressList As New List(Of EmailAddressInfo)
    Private m_Subject As String
    Private m_Body As String
    Private m_Attachments As New List(Of FileInfo)

    Public ReadOnly Property Attachments() As List(Of FileInfo)
        Get
            Return m_Attachments
        End Get
    End Property

    Public Property Body() As String
        Get
            Return m_Body
        End Get
        Set(ByVal value As String)
            m_Body = value
        End Set
    End Property

    Public Property Subject() As String
        Get
            Return m_Subject
        End Get
        Set(ByVal value As String)
            m_Subject = value
        End Set
    End Property

    Public ReadOnly Property BccAddressList() As List(Of EmailAddressInfo)
        Get
            Return m_BccAddressList
        End Get
    End Property

    Public ReadOnly Property CcAddressList() As List(Of EmailAddressInfo)
        Get
            Return m_CcAddressList
        End Get
    End Property

    Public ReadOnly Property ToAddressList() As List(Of EmailAddressInfo)
        Get
            Return m_ToAddressList
        End Get
    End Property

    ''' <summary>
    ''' Private, so callers must go through an overload that supplies To addresses; an empty array
    ''' still leaves the To list empty.
    ''' </summary>
    Private Sub New(ByVal pSubject As String, ByVal pBody As String)
        m_Subject = pSubject
        m_Body = pBody
    End Sub

    Public Sub New(ByVal pToAddresses() As EmailAddressInfo, ByVal pSubject As String, ByVal pBody As String)
        Me.New(pSubject, pBody)
        ' AddRange copies the array's elements into the list and throws ArgumentNullException if
        ' the array is Nothing.
        m_ToAddressList.AddRange(pToAddresses)
    End Sub

    Public Sub New(ByVal pToAddress As EmailAddressInfo, ByVal pSubject As String, ByVal pBody As String)
        Me.New(pSubject, pBody)
        m_ToAddressList.Add(pToAddress)
    End Sub

    Public Sub New(ByVal pToAddresses() As EmailAddressInfo, ByVal pSubject As String, ByVal pBody As String, ByVal pAttachments() As FileInfo)
        Me.New(pToAddresses, pSubject, pBody)
        m_Attachments.AddRange(pAttachments)
    End Sub

    Public Sub New(ByVal pToAddress As EmailAddressInfo, ByVal pSubject As String, ByVal pBody As String, ByVal pAttachments() As FileInfo)
        Me.New(pToAddress, pSubject, pBody)
        Me.m_Attachments.AddRange(pAttachments)
    End Sub

    Public Sub New(ByVal pToAddresses() As EmailAddressInfo, ByVal pSubject As String, ByVal pBody As String, ByVal pAttachment As FileInfo)
        Me.New(pToAddresses, pSubject, pBody)
        ' Unlike the array overloads, Add accepts Nothing and stores it as an entry, so a Nothing
        ' attachment yields a one-item list holding Nothing.
        Me.m_Attachments.Add(pAttachment)
    End Sub

    Public Sub New(ByVal pToAddress As EmailAddressInfo, ByVal pSubject As String, ByVal pBody As String, ByVal pAttachment As FileInfo)
        Me.New(pToAddress, pSubject, pBody)
        Me.m_Attachments.Add(pAttachment)
    End Sub

End Class
