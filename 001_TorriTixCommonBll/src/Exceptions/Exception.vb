' Defines Exceptions.Exception, whose parameterless constructor always uses a fixed message about
' a failed database submission.
Option Strict On
Option Explicit On

Namespace Exceptions
  Public Class Exception
    Inherits System.Exception
    Private Const ErrorMessage As String = "There was a problem submitting your data to the database. Please try again."

#Region "Construction"
    Public Sub New()
      MyBase.New(ErrorMessage)
    End Sub

#End Region

  End Class
End Namespace
