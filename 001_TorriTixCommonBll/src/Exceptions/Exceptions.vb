' Defines application-specific exception types derived from ApplicationException. Most pass the
' caller's message through unchanged. MissingDataException formats a field name into a fixed
' template, and two others build their text from LanguageLib resources.
Namespace Exceptions

  Public Class MissingDataException
    Inherits ApplicationException

#Region "Constants"
    Private Const ErrorMessage As String = "{0} must contain a value. Set the value and resubmit."
#End Region

#Region "Construction"

    ''' <summary>
    ''' For example, a pFieldName of "Email" yields the message "Email must contain a value. Set the
    ''' value and resubmit."
    ''' </summary>
    Public Sub New(ByVal pFieldName As String)
      MyBase.New(String.Format(ErrorMessage, pFieldName))
    End Sub

#End Region

  End Class

  Public Class OutgoingMailServerNotConfiguredException
    Inherits ApplicationException


    ''' <summary>
    ''' Takes no message; the text comes from the localized error resources.
    ''' </summary>
    Public Sub New()
      MyBase.New(LanguageLib.GetErrorResText(ErrorsResKeys.OutgoingEmailServerNotSet))
    End Sub

  End Class

  Public Class AnimalIsHospitalizedException
    Inherits ApplicationException

    Public Sub New(ByVal pMessage As String)
      MyBase.New(pMessage)
    End Sub

  End Class

  Public Class AnimalHasOpenRecordsException
    Inherits ApplicationException


    Public Sub New(ByVal pMessage As String)
      MyBase.New(pMessage)
    End Sub

  End Class

  Public Class AnimalIsInactiveException
    Inherits ApplicationException


    Public Sub New(ByVal pMessage As String)
      MyBase.New(pMessage)
    End Sub

  End Class

  Public Class NotResponsibleUserException
    Inherits ApplicationException

    Public Sub New(ByVal pMessage As String)
      ' The message is the localized not-responsible text, then a colon and a space, then
      ' pMessage.
      MyBase.New(LanguageLib.GetStringsResText(StringsResKeys.MedicalRecordUserNotResponsible) & ": " & pMessage)
    End Sub

  End Class

  Public Class BusinessRuleValidationException
    Inherits ApplicationException

    Public Sub New(ByVal pMessage As String)
      MyBase.New(pMessage)
    End Sub

  End Class

End Namespace
