' Abstract base class holding one System.Net.Mail.MailAddress. The address is set by the
' constructor and can be replaced through the MailAddress property, and derived classes can also
' use the protected field directly.
Option Strict On
Option Explicit On

Imports System.Net.Mail

Public MustInherit Class EmailAddressInfo

#Region "Constants"

#End Region

#Region "Variables"
  Protected m_MailAddress As MailAddress

#End Region

#Region "Properties"

  Public Property MailAddress() As MailAddress
    Get
      Return m_MailAddress
    End Get
    Set(ByVal value As MailAddress)
      m_MailAddress = value
    End Set
  End Property
#End Region

#Region "Constructor"

  Public Sub New(ByVal pMailAddress As MailAddress)
    m_MailAddress = pMailAddress
  End Sub
#End Region


End Class
