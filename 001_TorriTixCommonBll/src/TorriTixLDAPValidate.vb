''' <summary>
''' Signs in the Windows user through the user table's LDAP name: the matching user becomes
''' TorriTix.Security.User, and the departments the user belongs to decide whether one is chosen
''' (one), the user must pick one (several) or has none.
''' </summary>
Public Class TorriTixLDAPValidate

    Public Shared m_LdapMultipleDepartment As Boolean = False

    ''' <summary>
    ''' True when no user has the Windows user's name: a new user must be made.
    ''' </summary>
    Public Shared Property NewUser() As Boolean

    Public Shared Property LdapNoDepartment() As Boolean

    ''' <summary>
    ''' Set while the user switches department through the log-in form.
    ''' </summary>
    Public Shared Property OpenUserLoginForm() As Boolean

    ''' <summary>
    ''' pLevel is the caller's validation level; 1 validates the Windows user.
    ''' </summary>
    Public Shared Function LDAPValidation(ByVal pLevel As Integer) As DevTypes.FormOpenReturnType
        NewUser = False
        LdapNoDepartment = False
        m_LdapMultipleDepartment = False
        Using lLdapDataSet As New LDAPDataSet
            lLdapDataSet.FillByUserName(Environment.UserName)
            If lLdapDataSet.tbl_User.Rows.Count = 0 Then
                NewUser = True
                Return DevTypes.FormOpenReturnType.LDAPNewUser
            End If
            Dim lUserRow As LDAPDataSet.tbl_UserRow = lLdapDataSet.tbl_User(0)
            TorriTix.Security.User.UserId = lUserRow.col_ID
            TorriTix.Security.User.UserName = lUserRow.col_UserName
            TorriTix.Security.User.UserRoleNameID = If(lUserRow.Iscol_UserRoleIdNull, 0, lUserRow.col_UserRoleId)
        End Using
        ' The department query leaves out columns the table requires, so constraints are off.
        Using lDepartments As New UserDataSet With {.EnforceConstraints = False}
            UserDataSet.m_LDAPUserDepartmentAdapter.FillByUserDepartment(lDepartments.tbl_UserAccountClient, TorriTix.Security.User.UserId)
            Dim lDepartmentIds = (From lRow In lDepartments.tbl_UserAccountClient Select lRow.col_DepartmentID).Distinct.ToList
            If lDepartmentIds.Count = 0 Then
                LdapNoDepartment = True
            ElseIf lDepartmentIds.Count > 1 Then
                m_LdapMultipleDepartment = True
            Else
                TorriTix.Security.User.DepartmentId = lDepartmentIds(0)
            End If
        End Using
        Return DevTypes.FormOpenReturnType.GranteAccess
    End Function

End Class
