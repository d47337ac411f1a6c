' Holds an optional DialogResult. Nothing, the value set by the parameterless constructor, means
' no result has been set.
Option Explicit On
Public Class DialogResultParameter
  Public Property DialogResult() As Windows.Forms.DialogResult?
  Public Sub New()
    Me.DialogResult = Nothing
  End Sub

  Public Sub New(ByVal pDialogResult As Windows.Forms.DialogResult?)
    Me.New()
    Me.DialogResult = pDialogResult
  End Sub
End Class
