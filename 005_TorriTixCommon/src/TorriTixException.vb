''' <summary>
''' The exception that the TorriTix libraries throw for their own errors, with a text that can be
''' shown to the user.
''' </summary>
Public Class TorriTixException
    Inherits Exception

    Public Sub New(ByVal pMessage As String)
        MyBase.New(pMessage)
    End Sub

    Public Sub New(ByVal pMessage As String, ByVal pInnerException As Exception)
        MyBase.New(pMessage, pInnerException)
    End Sub

End Class
