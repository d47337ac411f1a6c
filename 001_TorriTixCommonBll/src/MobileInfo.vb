''' <summary>
''' A receiver of an SMS: the mobile number and the name it belongs to.
''' </summary>
Public Class MobileInfo

  Public Property MobileNumber() As String
  Public Property Name() As String

  Public Sub New(ByVal pMobileNumber As String, ByVal pName As String)
    Me.MobileNumber = pMobileNumber
    Me.Name = pName
  End Sub

End Class
