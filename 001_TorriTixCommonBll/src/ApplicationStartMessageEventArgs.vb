''' <summary>
''' Carries one DevTypes.ApplicationStartResult, fixed at construction and exposed read-only, as the
''' payload Task sends when it raises its ApplicationStartMessage event.
''' </summary>
Public Class ApplicationStartMessageEventArgs
    Inherits System.EventArgs

    Private m_ApplicationStartMessage As DevTypes.ApplicationStartResult

    Public ReadOnly Property ApplicationStartMessage() As DevTypes.ApplicationStartResult
        Get
            Return Me.m_ApplicationStartMessage
        End Get
    End Property

    Public Sub New(ByVal pApplicationStartMessage As DevTypes.ApplicationStartResult)
        MyBase.New()
        Me.m_ApplicationStartMessage = pApplicationStartMessage
    End Sub
End Class
