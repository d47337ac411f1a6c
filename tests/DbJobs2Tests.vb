Imports System.Windows.Forms
Imports TorriTix.Common
Imports TorriTix.Common.Bll

' 001's database jobs (part 2) through the SQL Server stand-in, with My.Settings pointed at it.
<Collection("SqlServer")>
Public Class DbJobs2Tests
    Private ReadOnly m_Server As SqlServerFixture

    Public Sub New(pServer As SqlServerFixture)
        m_Server = pServer
        SettingsEditor.Edit("TorriTix_ClinicConnectionString", pServer.Clinic)
        SettingsEditor.Edit("TorriTix_BinariesConnectionString", pServer.Binaries)
        SettingsEditor.Edit("SystemConnectionString", pServer.System)
    End Sub

    Friend Shared Function Scalar(pConnectionString As String, pSql As String, ParamArray pValues() As Object) As Object
        Using lConnection As New SqlClient.SqlConnection(pConnectionString)
            lConnection.Open()
            Dim lCommand As New SqlClient.SqlCommand(pSql, lConnection)
            For i = 0 To pValues.Length - 1
                lCommand.Parameters.AddWithValue("@p" & i, pValues(i))
            Next
            Return lCommand.ExecuteScalar()
        End Using
    End Function

    <Fact>
    Public Sub B8_UserRoleNeedsRoleNameAndProtectionLevelAndIsSavedThroughItsAdapters()
        Dim lRoles As New UserRoleDataSet
        Dim lName = lRoles.tbl_UserRoleName.Newtbl_UserRoleNameRow()
        lName.col_UserRoleName = "B8 Nurse"
        Assert.Equal(0, lName.col_IsStudent)
        lRoles.tbl_UserRoleName.Addtbl_UserRoleNameRow(lName)
        lRoles.UpdateUserRoleName(lName)
        Assert.True(lName.col_ID > 0)

        lRoles.tbl_UserRole.SetUserRoleNameID(lName.col_ID)
        Dim lRole = lRoles.tbl_UserRole.Newtbl_UserRoleRow()
        Assert.Equal(lName.col_ID, lRole.col_UserRoleNameID)
        lRole.col_IsFormNameGroup = 0
        Assert.True(lRoles.tbl_UserRole.ValidateTable(lRole, False))
        Assert.Equal(LanguageLib.GetText("ProtectionLevelRequired", DevTypes.ResourcesType.CommonRes), lRole.GetColumnError("col_ProtectionLevelEnumID"))
        lRole("col_UserRoleNameID") = DBNull.Value
        Assert.Throws(Of TorriTixException)(Function() lRoles.tbl_UserRole.ValidateTable(lRole))
        Assert.Equal(LanguageLib.GetText("UserRoleNameRequired", DevTypes.ResourcesType.CommonRes), lRole.GetColumnError("col_UserRoleNameID"))

        lRole.col_UserRoleNameID = lName.col_ID
        lRole.col_ProtectionLevelEnumID = 20
        lRoles.tbl_UserRole.Addtbl_UserRoleRow(lRole)
        lRoles.Update(lRole)
        Dim lRead As New UserRoleDataSet
        lRead.FillByUserRole(lName.col_ID, 0)
        Assert.Equal("B8 Nurse", lRead.tbl_UserRoleName(0).col_UserRoleName)
        Assert.Equal(20, lRead.tbl_UserRole(0).col_ProtectionLevelEnumID)
    End Sub
End Class
