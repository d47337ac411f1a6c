' What 001's database jobs ask of the SQL Server stand-in, through System.Data.SqlClient.
<Collection("SqlServer")>
Public Class SqlServerTests
    Private ReadOnly m_Server As SqlServerFixture

    Public Sub New(pServer As SqlServerFixture)
        m_Server = pServer
    End Sub

    Private Function Open(pConnectionString As String) As SqlClient.SqlConnection
        Dim vConnection As New SqlClient.SqlConnection(pConnectionString)
        vConnection.Open()
        Return vConnection
    End Function

    Private Shared Function Execute(pConnection As SqlClient.SqlConnection, pSql As String) As Object
        Return New SqlClient.SqlCommand(pSql, pConnection).ExecuteScalar()
    End Function

    <Fact>
    Public Sub LoginChecksThePasswordAndListsTheDatabases()
        Using vConnection = Open(m_Server.Clinic)
            Assert.Equal("Clinic", vConnection.Database)
            Dim vNames As New DataTable
            Call New SqlClient.SqlDataAdapter("SELECT name FROM sys.databases ORDER BY name", vConnection).Fill(vNames)
            Assert.Equal({"Binaries", "Clinic", "master", "System"}, vNames.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r(0))))
        End Using
        Dim vError = Assert.Throws(Of SqlClient.SqlException)(Sub() Open(m_Server.ConnectionString("Clinic", "wrong")))
        Assert.Equal(18456, vError.Number)
    End Sub

    <Fact>
    Public Sub ParametersRoundTripWithTheirTypes()
        Dim vDate = New DateTime(2024, 5, 17, 13, 45, 12, 340)
        Using vConnection = Open(m_Server.Clinic)
            Dim vInsert As New SqlClient.SqlCommand("INSERT INTO tbl_ErrLog (col_Date, col_Source, col_User) VALUES (@col_Date, @col_Source, @col_User); SELECT col_ID, col_Date, col_Source, col_User FROM tbl_ErrLog WHERE (col_ID = SCOPE_IDENTITY())", vConnection)
            vInsert.Parameters.Add("@col_Date", SqlDbType.DateTime).Value = vDate
            vInsert.Parameters.Add("@col_Source", SqlDbType.NVarChar, -1).Value = New String("x"c, 6000)
            vInsert.Parameters.Add("@col_User", SqlDbType.NVarChar, 50).Value = "Åse"
            Using vReader = vInsert.ExecuteReader()
                Assert.True(vReader.Read())
                Assert.IsType(Of Integer)(vReader(0))
                Assert.Equal(vDate, vReader.GetDateTime(1))
                Assert.Equal(6000, vReader.GetString(2).Length)
                Assert.False(vReader.Read())
                vReader.Close()
                Assert.Equal(1, vReader.RecordsAffected)
            End Using
            Assert.Equal(1, Execute(vConnection, "SELECT count(*) FROM tbl_ErrLog WHERE col_User = N'åSE' AND col_Date = '2024-05-17 13:45:12.340'"))
        End Using
    End Sub

    <Fact>
    Public Sub ConstraintViolationsCarrySqlServerNumbers()
        Using vConnection = Open(m_Server.Clinic)
            Execute(vConnection, "INSERT INTO [dbo].[tbl_Flag] (col_Name, col_StringValue) VALUES (N'Duplicate', N'a')")
            Assert.Equal(2627, Assert.Throws(Of SqlClient.SqlException)(Sub() Execute(vConnection, "INSERT INTO tbl_Flag (col_Name) VALUES (N'DUPLICATE')")).Number)
            Assert.Equal(547, Assert.Throws(Of SqlClient.SqlException)(Sub() Execute(vConnection, "INSERT INTO tbl_UserRole (col_UserRoleNameID, col_IsFormNameGroup, col_ProtectionLevelEnumID) VALUES (999, 0, 0)")).Number)
        End Using
    End Sub

    <Fact>
    Public Sub RolledBackTransactionLeavesNoRow()
        Using vConnection = Open(m_Server.Clinic)
            Using vTransaction = vConnection.BeginTransaction()
                Assert.Equal(1, New SqlClient.SqlCommand("INSERT INTO tbl_TestComputerName (col_ComputerName) VALUES (N'RolledBack')", vConnection, vTransaction).ExecuteNonQuery())
                vTransaction.Rollback()
            End Using
            Assert.Equal(0, Execute(vConnection, "SELECT count(*) FROM tbl_TestComputerName WHERE col_ComputerName = N'RolledBack'"))
        End Using
    End Sub

    <Fact>
    Public Sub StoredProcedureAnswersItsTableAndReturnValue()
        Using vConnection = Open(m_Server.Binaries)
            Execute(vConnection, "CREATE PROCEDURE dbo.usp_MediaCount @pRefID int, @pTitle nvarchar(50) = N'none' AS BEGIN SELECT count(*) AS col_Count, @pTitle AS col_Title FROM tbl_Media WHERE col_RefID = @pRefID; RETURN @pRefID + 1 END")
            Dim vCommand As New SqlClient.SqlCommand("usp_MediaCount", vConnection) With {.CommandType = CommandType.StoredProcedure}
            vCommand.Parameters.Add("@pRefID", SqlDbType.Int).Value = 41
            vCommand.Parameters.Add("@RETURN_VALUE", SqlDbType.Int).Direction = ParameterDirection.ReturnValue
            Dim vTable As New DataTable
            Call New SqlClient.SqlDataAdapter(vCommand).Fill(vTable)
            Assert.Equal({0, "none"}, vTable.Rows(0).ItemArray)
            Assert.Equal(42, vCommand.Parameters("@RETURN_VALUE").Value)
        End Using
    End Sub

    <Fact>
    Public Sub BackupWritesTheFileAndReportsProgressWhileItRuns()
        Dim vFile = Path.Combine(m_Server.DataFolder, "Binaries.bak")
        Dim vMessages As New List(Of String)
        Using vConnection = Open(m_Server.ConnectionString("master"))
            vConnection.FireInfoMessageEventOnUserErrors = True
            AddHandler vConnection.InfoMessage, Sub(s, e) vMessages.AddRange(e.Errors.Cast(Of SqlClient.SqlError)().Select(Function(pError) pError.Message))
            Execute(vConnection, "BACKUP DATABASE [Binaries] TO DISK = N'" & vFile & "' WITH INIT, STATS = 25")
        End Using
        Assert.Equal({"25 percent processed.", "50 percent processed.", "75 percent processed.", "100 percent processed."}, vMessages.Take(4))
        Assert.StartsWith("BACKUP DATABASE successfully processed", vMessages.Last())
        Assert.StartsWith("SQLite format 3", Encoding.ASCII.GetString(File.ReadAllBytes(vFile), 0, 15))
    End Sub
End Class
