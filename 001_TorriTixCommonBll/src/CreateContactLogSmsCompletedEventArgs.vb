''' <summary>
''' Carries the result of an asynchronous contact-log SMS creation: the message GUID and the
''' contact-log row id. Both getters call RaiseExceptionIfNecessary first, so reading them after a
''' failed or cancelled operation throws instead of returning the stored values. The GUID is also
''' passed as the base UserState.
''' </summary>
Public Class CreateContactLogSmsCompletedEventArgs
  Inherits ComponentModel.AsyncCompletedEventArgs

#Region "Variables"

  Private m_MessageGuid As Guid
  Private m_ContactLogRowId As Integer

#End Region

#Region "Properties"

  Public ReadOnly Property MessageGuid() As Guid
    Get
      RaiseExceptionIfNecessary()
      Return m_MessageGuid
    End Get
  End Property

  Public ReadOnly Property ContactLogRowId() As Integer
    Get
      RaiseExceptionIfNecessary()
      Return m_ContactLogRowId
    End Get
  End Property

#End Region

#Region "Construction"

  Public Sub New(ByVal pMessageGuid As Guid, _
                 ByVal pContactLogRowId As Integer, _
                 ByVal pError As Exception, ByVal pCancelled As Boolean)

    MyBase.New(pError, pCancelled, pMessageGuid)
    m_MessageGuid = pMessageGuid
    m_ContactLogRowId = pContactLogRowId

  End Sub

#End Region

End Class
