''' <summary>
''' Exception for validation failures, carrying a message and optionally the exception that caused
''' it.
''' </summary>
Public Class ValidationException
    Inherits System.Exception
    Public Sub New(ByVal pMessage As String)
        MyBase.New(pMessage)
    End Sub
    Public Sub New(ByVal pMessage As String, ByVal pInnerException As System.Exception)
        MyBase.New(pMessage, pInnerException)
    End Sub
End Class
