''' <summary>
''' Wraps one untyped object, set once in the constructor, that Task.OnCustomTaskEvent hands to
''' CustomTaskEvent subscribers.
''' </summary>
Public Class CustomTaskEventEventArgs
    Inherits System.EventArgs

    Private m_Data As Object

    Public ReadOnly Property Data() As Object
        Get
            Return Me.m_Data
        End Get
    End Property


    Public Sub New(ByVal pData As Object)
        MyBase.New()
        Me.m_Data = pData
    End Sub

End Class
