Namespace Global.TorriTix.Security

    ''' <summary>
    ''' The signed-in user, shared by the whole application. UserId 0 means nobody is signed in.
    ''' </summary>
    Public NotInheritable Class User

        Private Sub New()
        End Sub

        Public Shared Property UserId() As Integer
        Public Shared Property UserName() As String = String.Empty
        Public Shared Property UserRoleNameID() As Integer
        Public Shared Property DepartmentId() As Integer
        Public Shared Property IsSystemAdministrator() As Boolean
        ''' <summary>
        ''' 1 when the user signed in with a blank password and must choose one.
        ''' </summary>
        Public Shared Property UserBlankPassword() As Integer
        ''' <summary>
        ''' While set, message boxes close themselves (TorriTixMessageBoxEx), so a log-out is not
        ''' held up by a box nobody answers.
        ''' </summary>
        Public Shared Property SmartCardLogOutInProgress() As Boolean
        Public Shared Property IsAutomaticLoggedOutUser() As Boolean

    End Class

    Public NotInheritable Class Authorization

        Private Sub New()
        End Sub

        Public Enum FormAccessEnum
            NoAccess
            ReadAccess
            FullAccess
        End Enum

    End Class

End Namespace
