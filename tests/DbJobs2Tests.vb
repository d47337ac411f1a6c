' 001's database jobs (part 2) through the SQL Server stand-in, with My.Settings pointed at it.
<Collection("SqlServer")>
Public Class DbJobs2Tests
    ''' <summary>
    ''' Fixture shared by every class in the "SqlServer" collection. The Clinic and System
    ''' connection strings it exposes let the checks below read the databases directly, apart from
    ''' the datasets being tested.
    ''' </summary>
    Private ReadOnly m_Server As SqlServerFixture

    ''' <summary>
    ''' xUnit builds a new instance of this class for each test, so PointSettingsHere runs before
    ''' every test. The settings therefore already name the fixture's databases before a test
    ''' creates its first dataset or adapter.
    ''' </summary>
    Public Sub New(pServer As SqlServerFixture)
        m_Server = pServer
        pServer.PointSettingsHere()
    End Sub

    Friend Shared Function Scalar(pConnectionString As String, pSql As String, ParamArray pValues() As Object) As Object
        Return SqlHelper.ExecuteScalar(pConnectionString, CommandType.Text, pSql, pValues.Select(Function(v, i) New SqlParameter("@p" & i, v)).ToArray)
    End Function

    ''' <summary>
    ''' Role names and role rows go through their own adapters. A role row needs both a role name ID
    ''' and a protection level. Saving one table's row must not drop pending edits in the other
    ''' table, whichever table is saved first.
    ''' </summary>
    <Fact>
    Public Sub B8_UserRoleNeedsRoleNameAndProtectionLevelAndIsSavedThroughItsAdapters()
        Dim lRoles As New UserRoleDataSet
        Dim lName = lRoles.tbl_UserRoleName.Newtbl_UserRoleNameRow()
        lName.col_UserRoleName = "B8 Nurse"
        ' A new role-name row starts with col_IsStudent at 0, so only the name has to be set
        ' before saving.
        Assert.Equal(0, lName.col_IsStudent)
        lRoles.tbl_UserRoleName.Addtbl_UserRoleNameRow(lName)
        lRoles.UpdateUserRoleName(lName)
        ' A positive col_ID shows that the identity the database generated was written back into
        ' the row. The role row below depends on that ID.
        Assert.True(lName.col_ID > 0)

        ' The ID is set on the table before Newtbl_UserRoleRow, so the new row takes it as its
        ' default. The next assert checks exactly that.
        lRoles.tbl_UserRole.SetUserRoleNameID(lName.col_ID)
        Dim lRole = lRoles.tbl_UserRole.Newtbl_UserRoleRow()
        Assert.Equal(lName.col_ID, lRole.col_UserRoleNameID)
        lRole.col_IsFormNameGroup = 0
        ' With False as the second argument, ValidateTable returns True and does not throw, yet it
        ' still records a column error for the missing protection level. The one-argument call a
        ' few lines down throws instead.
        Assert.True(lRoles.tbl_UserRole.ValidateTable(lRole, False))
        Assert.Equal(LanguageLib.GetText("ProtectionLevelRequired", DevTypes.ResourcesType.CommonRes), lRole.GetColumnError("col_ProtectionLevelEnumID"))
        ' The indexer takes DBNull directly, which clears the name ID so the "name required" error
        ' can be raised.
        lRole("col_UserRoleNameID") = DBNull.Value
        Assert.Throws(Of TorriTixException)(Function() lRoles.tbl_UserRole.ValidateTable(lRole))
        Assert.Equal(LanguageLib.GetText("UserRoleNameRequired", DevTypes.ResourcesType.CommonRes), lRole.GetColumnError("col_UserRoleNameID"))

        ' Once both required values are restored, the row is added and saved. FillByUserRole then
        ' reads the name and the role back in a fresh dataset.
        lRole.col_UserRoleNameID = lName.col_ID
        lRole.col_ProtectionLevelEnumID = 20
        lRoles.tbl_UserRole.Addtbl_UserRoleRow(lRole)
        lRoles.Update(lRole)
        Dim lRead As New UserRoleDataSet
        ' Filling by the role-name ID brings back both tables: the name row and its role row.
        lRead.FillByUserRole(lName.col_ID, 0)
        Assert.Equal("B8 Nurse", lRead.tbl_UserRoleName(0).col_UserRoleName)
        Assert.Equal(20, lRead.tbl_UserRole(0).col_ProtectionLevelEnumID)

        ' Saving one table leaves the other table's pending edits to be saved.
        lName.col_UserRoleName = "B8 Head nurse"
        ' This first pass saves the name and then the role, and checks that the role's new level
        ' (30) arrived. The second pass reverses the order and checks that the name's edit
        ' arrived.
        lRole.col_ProtectionLevelEnumID = 30
        lRoles.Update(lName)
        lRoles.Update(lRole)
        lRead = New UserRoleDataSet
        lRead.FillByUserRole(lName.col_ID, 0)
        Assert.Equal(30, lRead.tbl_UserRole(0).col_ProtectionLevelEnumID)
        lName.col_UserRoleName = "B8 Charge nurse"
        lRole.col_ProtectionLevelEnumID = 40
        lRoles.Update(lRole)
        lRoles.Update(lName)
        lRead = New UserRoleDataSet
        lRead.FillByUserRole(lName.col_ID, 0)
        Assert.Equal("B8 Charge nurse", lRead.tbl_UserRoleName(0).col_UserRoleName)
    End Sub

    ''' <summary>
    ''' Adds a new user row and saves it through the same dataset. Callers rely on the row's col_ID
    ''' being filled by the save. When pName is Nothing, col_Name is never assigned and keeps the
    ''' table's default.
    ''' </summary>
    Private Shared Function SavedUser(pUsers As UserDataSet, pUserName As String, pName As String) As UserDataSet.tbl_UserRow
        Dim lUser = pUsers.tbl_User.Newtbl_UserRow()
        lUser.col_UserName = pUserName
        If pName IsNot Nothing Then lUser.col_Name = pName
        pUsers.tbl_User.Addtbl_UserRow(lUser)
        pUsers.Update(lUser)
        Return lUser
    End Function

    <Fact>
    Public Sub B27_UsersAndTheirLoginsAreSavedAndRead()
        Dim lUsers As New UserDataSet
        Dim lUser = SavedUser(lUsers, "b27", "Berit Dahl")
        Dim lRead As New UserDataSet
        lRead.FillUserByUserID(lUser.col_ID)
        ' The displayed name joins the user name and the full name with " - ". The user name "b27"
        ' therefore gives "b27 - " followed by the full name.
        Assert.Equal("b27 - Berit Dahl", lRead.tbl_User(0)("col_UserNameDisplayed"))
        ' The language code the new row received by default is the one UserLanguageCode reads back
        ' for that user ID.
        Assert.Equal(lUser.col_LanguageCode, lRead.UserLanguageCode(lUser.col_ID))

        Dim lCaption As String = Nothing
        ' Only lRead has a handler. The caption checked below therefore comes from the first
        ' FillUserLogin call, and it carries the user name.
        AddHandler lRead.SetCaption, Sub(s, e) lCaption = CStr(e.NewValue)
        lRead.FillUserLogin("B27-PC", "b27", 3, New Date(2024, 3, 1, 8, 0, 0))
        Dim lAgain As New UserDataSet
        ' A second login from the same computer name, with role name ID 4, comes through another
        ' dataset.
        lAgain.FillUserLogin("B27-PC", "b27", 4, New Date(2024, 3, 2, 9, 0, 0))
        Assert.Equal("b27", lCaption)
        ' One row remains for the computer, and it holds the later role name ID (4, not 3). The
        ' second login replaced the first instead of adding a row.
        Assert.Equal(1, Scalar(m_Server.Clinic, "SELECT count(*) FROM tbl_UserLogin WHERE col_ComputerName = @p0", "B27-PC"))
        Assert.Equal(4, Scalar(m_Server.Clinic, "SELECT col_UserRoleNameID FROM tbl_UserLogin WHERE col_ComputerName = @p0", "B27-PC"))
    End Sub

    <Fact>
    Public Sub B27_CountriesContactUsersAndAccountClientsGoThroughTheirAdapters()
        Dim lUsers As New UserDataSet
        Dim lUser = SavedUser(lUsers, "b27c", Nothing)
        Dim lCountries As New UserDataSetTableAdapters.tbl_CountryTableAdapter
        ' The country goes in through the adapter's Insert. It is then looked for among every row
        ' GetData returns, matched by code and by its program-language flag of 1.
        lCountries.Insert(Nothing, "Norge", "NO", "nb-NO", "Norsk", 1)
        Assert.Contains(lCountries.GetData().Cast(Of UserDataSet.tbl_CountryRow), Function(r) r.col_CountryCode = "NO" AndAlso r.col_IsProgramLanguage = 1)

        ' Contact and account-client rows point at the user through col_RefUserID, so the user
        ' must be saved first to have a col_ID.
        Dim lContact = lUsers.tbl_ContactUser.Newtbl_ContactUserRow()
        lContact.col_RefUserID = lUser.col_ID
        lContact.col_ContactTypeID = 2
        lContact.col_ContactValue = "912 34 567"
        lUsers.tbl_ContactUser.Addtbl_ContactUserRow(lContact)
        lUsers.Update(lContact)
        Dim lClient = lUsers.tbl_UserAccountClient.Newtbl_UserAccountClientRow()
        lClient.col_AccountClientID = 7
        lClient.col_DepartmentID = 8
        lClient.col_RefUserID = lUser.col_ID
        lUsers.tbl_UserAccountClient.Addtbl_UserAccountClientRow(lClient)
        lUsers.Update(lClient)

        ' The contact value is read back with a fresh adapter, filtered by the user's ID.
        Assert.Equal("912 34 567", New UserDataSetTableAdapters.tbl_ContactUserTableAdapter().GetDataByUserID(lUser.col_ID)(0).col_ContactValue)
        ' CheckDuplicate is True for the account client 7 / department 8 / user combination just
        ' saved. It is False once the department changes to 9.
        Assert.True(lUsers.CheckDuplicate(7, 8, lUser.col_ID))
        Assert.False(lUsers.CheckDuplicate(7, 9, lUser.col_ID))
    End Sub

    <Fact>
    Public Sub B27_UsersContactsAndAccountClientsWithMissingOrDuplicateValuesGetARowErrorAndAreNotSaved()
        ' The 7/8 link for this user goes straight through the adapter, so lTwice below repeats an
        ' existing combination.
        Dim lUser = SavedUser(New UserDataSet, "b27d", Nothing)
        Call New UserDataSetTableAdapters.tbl_UserAccountClientTableAdapter().Insert(7, 8, lUser.col_ID, Nothing)
        ' Looks up error texts by key in the CommonRes resources. The checks compare against this
        ' text rather than fixed strings, so they hold in any UI language.
        Dim lError = Function(pKey As String) LanguageLib.GetText(pKey, DevTypes.ResourcesType.CommonRes)
        ' tbl_User checks each value a form writes, so TorritixDataBindingHelper's Save refuses the row.
        Dim lUserRefused = Sub(pUserName As String, pVetDepNo As String, pColumn As String, pKey As String)
                               ' Each case gets a fresh dataset and helper, so a column error left
                               ' by one case cannot affect the next.
                               Dim lUsers As New UserDataSet
                               Dim lSource As New BindingSource With {.DataSource = lUsers, .DataMember = "tbl_User"}
                               ' The typed Nothing picks the helper's overload that takes a
                               ' DataGridView, without supplying a grid.
                               Dim lHelper As New TorritixDataBindingHelper(lUsers, lSource, CType(Nothing, DataGridView))
                               Assert.True(lHelper.AddNew())
                               ' After AddNew, the new row is the BindingSource's Current item,
                               ' and values are written through its DataRowView.
                               Dim lRow = CType(lSource.Current, DataRowView)
                               lRow("col_UserName") = pUserName
                               If pVetDepNo IsNot Nothing Then lRow("col_VetDepNo") = pVetDepNo
                               ' Save returns False, and the reason is left as a column error on
                               ' the column named by pColumn.
                               Assert.False(lHelper.Save())
                               Assert.Equal(lError(pKey), lRow.Row.GetColumnError(pColumn))
                           End Sub
        ' An empty user name gives NameRequired. "b27d", already saved above, gives NameExists. A
        ' col_VetDepNo of "123" gives the VetDepNo error on that column.
        lUserRefused("", Nothing, "col_UserName", "NameRequired")
        lUserRefused("b27d", Nothing, "col_UserName", "NameExists")
        lUserRefused("b27v", "123", "col_VetDepNo", "VetDepNo")

        ' Contacts and account clients are checked by the table's ValidateTable, which throws the row error before a save.
        Dim lUsers2 As New UserDataSet
        ' These rows are created but never added to their tables. A detached DataRow still knows
        ' the table that created it, which is why lRow.Table can be cast to ITableValidate below.
        Dim lContact = lUsers2.tbl_ContactUser.Newtbl_ContactUserRow()
        lContact.col_RefUserID = lUser.col_ID
        lContact.col_ContactValue = ""
        Dim lEmpty = lUsers2.tbl_UserAccountClient.Newtbl_UserAccountClientRow()
        Dim lTwice = lUsers2.tbl_UserAccountClient.Newtbl_UserAccountClientRow()
        lTwice.col_AccountClientID = 7
        lTwice.col_DepartmentID = 8
        lTwice.col_RefUserID = lUser.col_ID
        ' Each of the three rows must make ValidateTable throw, and the column errors are checked
        ' afterwards.
        For Each lRow As DataRow In {lContact, lEmpty, lTwice}
            Assert.Throws(Of TorriTixException)(Function() CType(lRow.Table, ITableValidate).ValidateTable(lRow))
        Next
        ' A contact with no type and an empty value gets an error on each of the two columns.
        Assert.Equal({lError("ContactTypeRequired"), lError("ContactValueRequired")}, {lContact.GetColumnError("col_ContactTypeID"), lContact.GetColumnError("col_ContactValue")})
        ' An account-client row with nothing set gets one error for each of its three required
        ' columns.
        Assert.Equal({lError("AccountClientRequired"), lError("DepartmentRequired"), lError("UserRequired")},
                     {lEmpty.GetColumnError("col_AccountClientID"), lEmpty.GetColumnError("col_DepartmentID"), lEmpty.GetColumnError("col_RefUserID")})
        ' The duplicate error sits on col_RefUserID, and its text comes from the Text resources,
        ' not from CommonRes.
        Assert.Equal(LanguageLib.GetText("UniqueUserPerDepartment", DevTypes.ResourcesType.Text), lTwice.GetColumnError("col_RefUserID"))
    End Sub

    <Fact>
    Public Sub B27_ZipCodesAreSavedAndFoundByCodeCityAndId()
        Dim lZip As New ZipCodeDataSet
        Dim lRow = lZip.tbl_ZipCode.Newtbl_ZipCodeRow()
        lRow.col_ZipCode = "9990"
        lRow.col_City = "Båtsfjord"
        lZip.tbl_ZipCode.Addtbl_ZipCodeRow(lRow)
        ' Update writes the new row. The reads below each use a fresh dataset, so they see only
        ' what the database returned.
        lZip.Update(lRow)
        Dim lRead As New ZipCodeDataSet
        lRead.FillByZipCode("9990")
        Assert.Equal("Båtsfjord", lRead.tbl_ZipCode(0).col_City)
        ' FillByCity replaces the first fill's rows. GetDataById then takes the ID of the row the
        ' city search found and returns that row.
        lRead.FillByCity("Båtsfjord")
        Assert.Equal("9990", lRead.GetDataById(lRead.tbl_ZipCode(0).col_ID).col_ZipCode)
    End Sub

    <Fact>
    Public Sub B27_LdapUsersAreSavedInTheSystemDatabaseAndFoundByUserName()
        Dim lAdapter As New LDAPDataSetTableAdapters.tbl_UserTableAdapter
        ' The adapter's Insert takes its values by position, and the row's columns are checked
        ' only through col_UserName and col_Name.
        lAdapter.Insert("Ola Nordmann", "ola", Nothing, Nothing, "", 2, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, 1, 0, 0, Nothing, Nothing)
        Dim lLdap As New LDAPDataSet
        ' Filling the typed table and picking the row by user name gives a row the dataset can
        ' save back.
        lAdapter.Fill(lLdap.tbl_User)
        Dim lRow = lLdap.tbl_User.Single(Function(r) r.col_UserName = "ola")
        lRow.col_Name = "Ola N."
        lLdap.Update(lRow)
        ' The rename is checked in the System database. This shows that Update writes to that
        ' database.
        Assert.Equal("Ola N.", Scalar(m_Server.System, "SELECT col_Name FROM tbl_User WHERE col_UserName = @p0", "ola"))
        ' This user is inserted only into the Clinic database, with role ID 5. FillByUserName
        ' still finds it, so that query reads the Clinic database's tbl_User.
        Scalar(m_Server.Clinic, "INSERT INTO tbl_User (col_UserName, col_Name, col_IsEconomicResponsible, col_IsResponsiblePersonal, col_UserRoleId) VALUES (@p0, N'Kari', 0, 0, 5)", "kari.b27")
        lLdap.FillByUserName("kari.b27")
        Assert.Equal(5, lLdap.tbl_User.Single(Function(r) r.col_UserName = "kari.b27").col_UserRoleId)
    End Sub

    <Fact>
    Public Sub B27_FormGroupsAndTheirFormsAreSavedAndDeleted()
        Dim lGroups As New UserFrmGroupNameDataSet
        Dim lGroup = lGroups.tbl_UserFormGroupName.Newtbl_UserFormGroupNameRow()
        lGroup.col_FormGroupName = "B27 Reception"
        lGroups.tbl_UserFormGroupName.Addtbl_UserFormGroupNameRow(lGroup)
        ' The group is saved first so that its generated col_ID can be the forms row's
        ' col_UserFrmGroupID.
        lGroups.Update(lGroup)
        Dim lForm = lGroups.tbl_UserFormGroupForms.Newtbl_UserFormGroupFormsRow()
        lForm.col_UserFrmGroupID = lGroup.col_ID
        lForm.col_FormID = 5
        lGroups.tbl_UserFormGroupForms.Addtbl_UserFormGroupFormsRow(lForm)
        lGroups.Update(lForm)
        ' Saving the forms leaves a pending group edit to be saved.
        lGroup.col_FormGroupName = "B27 Front desk"
        lGroups.Update(lForm)
        lGroups.Update(lGroup)
        ' Read straight from the database, so the group's edit is confirmed even though the forms
        ' row was saved before it.
        Assert.Equal("B27 Front desk", Scalar(m_Server.Clinic, "SELECT col_FormGroupName FROM tbl_UserFormGroupName WHERE col_ID = @p0", lGroup.col_ID))
        lGroup.col_FormGroupName = "B27 Reception"
        lGroups.Update(lGroup)
        Dim lRead As New UserFrmGroupNameDataSet
        ' FillByFormGroupName returns the number of rows it loaded. That is 1 here, after the name
        ' was changed back.
        Assert.Equal(1, lRead.FillByFormGroupName("B27 Reception"))
        lRead.FillByFormGroupID(lGroup.col_ID)
        Assert.Equal(5, lRead.tbl_UserFormGroupForms(0).col_FormID)
        ' Both rows are marked deleted. A deleted row stays at its index until its change is
        ' accepted, which is why tbl_UserFormGroupName(0) still reaches it for Update.
        lRead.tbl_UserFormGroupForms(0).Delete()
        lRead.tbl_UserFormGroupName(0).Delete()
        lRead.Update(lRead.tbl_UserFormGroupName(0))
        Assert.Equal(0, Scalar(m_Server.Clinic, "SELECT count(*) FROM tbl_UserFormGroupName WHERE col_ID = @p0", lGroup.col_ID))
    End Sub

    <Fact>
    Public Sub B27_ExportedCertificatesGetANumberAndTheirReportIsWrittenToAFile()
        Dim lExported As New BinariesInsuranceClaimCertificateExportedDataSet
        ' The new row already carries its certificate number, which the write and the lookup below
        ' use.
        Dim lRow = lExported.CreateNewRowWithUniqueCertificateNumber()
        lRow.col_ExportedReport = Encoding.ASCII.GetBytes("%PDF-1.4 b27")
        lExported.Update(lRow)
        ' The file name's extension is .pdf, and the file holds exactly the stored report bytes.
        Dim lFile = lExported.WriteExportedReportToTempFile(lRow.col_CertificateNumber)
        Assert.Equal("%PDF-1.4 b27", File.ReadAllText(lFile.FullName))
        Assert.Equal(".pdf", lFile.Extension)
        File.Delete(lFile.FullName)
        ' The lookup returns Nothing for a certificate number with no row; here that is the number
        ' just after the one created.
        Assert.Null(lExported.GetByCertificateNumber(lRow.col_CertificateNumber + 1))
    End Sub

    <Fact>
    Public Sub B22_MediaIsStoredFoundWrittenToAFileAndDeleted()
        Dim lMedia As New BinariesMediaDataSet
        ' Stores a Z report under title "Day 2", reference ID 2201 and the Z-report reference
        ' kind. The two receipts that follow share bill ID 2202.
        lMedia.InsertNewMediaRow(Encoding.ASCII.GetBytes("Z report"), "txt", New Date(2024, 4, 2), DevTypes.MediaReference.CashRegisterReconcilationDayZReport, "Day 2", 2201)
        lMedia.InsertNewReceipt(Encoding.ASCII.GetBytes("receipt 1"), "pdf", New Date(2024, 4, 2, 10, 0, 0), 2202)
        lMedia.InsertNewReceipt(Encoding.ASCII.GetBytes("receipt 2"), "pdf", New Date(2024, 4, 3, 10, 0, 0), 2202)
        ' Without a reference kind, the lookup finds the Z-report row by reference ID and title.
        Dim lRow = lMedia.GetMediaRowByTitleAndrefIDAndEnumId(2201, "Day 2")
        Assert.Equal("Z report", Encoding.ASCII.GetString(lMedia.GetMediaRowById(lRow.col_ID).col_Content))
        ' Asking for the same reference ID and title with another reference kind finds nothing, so
        ' the kind is part of the match.
        Assert.Null(lMedia.GetMediaRowByTitleAndrefIDAndEnumId(2201, "Day 2", DevTypes.MediaReference.CashRegisterReconcilationDay))
        ' The file gets the extension stored with the media ("txt") and holds the content bytes.
        Dim lFile = lMedia.WriteZreportTofile("Day 2", 2201)
        Assert.Equal("Z report", File.ReadAllText(lFile.FullName))
        Assert.EndsWith(".txt", lFile.Name)
        File.Delete(lFile.FullName)
        ' Both receipts for bill 2202 are listed.
        Assert.Equal(2, lMedia.GetListOfReceiptHistoryByBillId(2202).Count)

        ' After the delete, both the lookup by ID and writing the media to a file return Nothing.
        lMedia.DeleteMediaRowById(lRow.col_ID)
        Assert.Null(lMedia.GetMediaRowById(lRow.col_ID))
        Assert.Null(lMedia.WriteMediaToTempFile(lRow.col_ID))

        ' A one-band, one-label report is enough to show that GetFileContentForPDFReport renders
        ' it to PDF bytes.
        Dim lReport As New DevExpress.XtraReports.UI.XtraReport
        Dim lBand As New DevExpress.XtraReports.UI.Band
        lBand.Controls.Add(New DevExpress.XtraReports.UI.XRLabel With {.Text = "Kasseoppgjør"})
        lReport.Bands.Add(lBand)
        Assert.StartsWith("%PDF-1.4", Encoding.ASCII.GetString(lMedia.GetFileContentForPDFReport(lReport)))
    End Sub

    <Fact>
    Public Sub B21_ChangeLogListsAndSearchesChangesWithTranslatedCaptions()
        ' SCOPE_IDENTITY() comes back as a decimal, so CInt turns the new user's ID into an
        ' Integer for later parameters.
        Dim lUser = CInt(Scalar(m_Server.Clinic, "INSERT INTO tbl_User (col_UserName, col_Name, col_IsEconomicResponsible, col_IsResponsiblePersonal) VALUES (N'b21', N'Bjørn', 0, 0); SELECT SCOPE_IDENTITY()"))
        Dim lForm = Scalar(m_Server.Clinic, "INSERT INTO tbl_FormName (col_FrmName, col_IsHiddenFromUserRole) VALUES (N'frmB21', 0); SELECT SCOPE_IDENTITY()")
        ' Sets up the form's change-log configuration: tbl_User as the main table, and
        ' tbl_ContactUser as a child table linked by col_RefUserID.
        Scalar(m_Server.Clinic, "INSERT INTO tbl_FormNameChangeLog (col_FormNameID, col_TableName, col_IsChildTable, col_LinkColumnName) VALUES (@p0, N'tbl_User', 0, NULL), (@p0, N'tbl_ContactUser', 1, N'col_RefUserID')", lForm)
        Dim lContact = Scalar(m_Server.Clinic, "INSERT INTO tbl_ContactUser (col_RefUserID, col_ContactTypeID, col_ContactValue) VALUES (@p0, 1, N'x'); SELECT SCOPE_IDENTITY()", lUser)
        ' Four changes are stored: a comment and a col_UserID change on the user, a comment change
        ' on the contact, and a tbl_ContactUser change whose RowID matches no contact and whose
        ' old value is the user's ID as text (@p2).
        Scalar(m_Server.Clinic, "INSERT INTO tbl_ChangeLog (col_UserID, col_ColumnName, col_Date, col_OldValue, col_NewValue, col_RowID, col_TableName) VALUES " &
               "(@p0, N'col_Comment', '2024-03-01 10:00:00', N'old', N'new', @p0, N'tbl_User'), (@p0, N'col_UserID', '2024-03-01 10:00:00', N'1', N'2', @p0, N'tbl_User'), " &
               "(@p0, N'col_Comment', '2024-03-02 11:00:00', N'a', N'b', @p1, N'tbl_ContactUser'), (@p0, N'col_RefUserID', '2024-03-03 12:00:00', @p2, N'Deleted', 99999, N'tbl_ContactUser')", lUser, lContact, CStr(lUser))
        Dim lComment = LanguageLib.GetText("ChangeLogColumnHeaderComment", DevTypes.ResourcesType.Common)

        Dim lLog As New ChangeLogDataSet
        lLog.GenerateChangeLogList("frmB21", lUser)
        ' Only three entries are expected, and none is for the col_UserID change. Column names
        ' lose "col_", child entries are prefixed with the table name without "tbl_", and the
        ' comment column gets its translated caption. The unmatched contact row shows the
        ' translated "deleted" text. Every entry shows the user's name.
        Assert.Equal({lComment & "=new=Bjørn", "ContactUser, " & lComment & "=b=Bjørn", "ContactUser, RefUserID=" & LanguageLib.GetText("ChangeLogDeleted", DevTypes.ResourcesType.Common) & "=Bjørn"},
                     lLog.tbl_ChangeLogListUB.Select(Function(r) r.col_FieldChanged & "=" & r.col_NewValue & "=" & r.col_User))
        Dim lMessage As String = Nothing
        ' A form with no change-log configuration raises ChangeLogMsg with the ChangelogMsg text
        ' instead of listing changes.
        AddHandler lLog.ChangeLogMsg, Sub(s, e) lMessage = CStr(e.NewValue)
        lLog.GenerateChangeLogList("frmB21NoLog", lUser)
        Assert.Equal(LanguageLib.GetText("ChangelogMsg", DevTypes.ResourcesType.Common), lMessage)

        ' Searching tbl_User for "b21" on the day of its two changes returns only the comment
        ' change. The day after returns nothing.
        lLog.SearchChangeLog("tbl_User", "b21", SQL.fD(New Date(2024, 3, 1)))
        Assert.Equal("old", lLog.tbl_ChangeLogListUB.Single().col_OldValue)
        lLog.SearchChangeLog("tbl_User", "b21", SQL.fD(New Date(2024, 3, 2)))
        Assert.Empty(lLog.tbl_ChangeLogListUB)

        ' InsertChangeLogHelp adds exactly one help row for the row and table. DeleteChangeLog
        ' removes it again.
        lLog.InsertChangeLogHelp(lUser, "tbl_User", lUser, Date.Now)
        Assert.Equal(1, Scalar(m_Server.Clinic, "SELECT count(*) FROM tbl_ChangeLogHelp WHERE col_RowID = @p0 AND col_TableName = N'tbl_User'", lUser))
        lLog.DeleteChangeLog(lUser, "tbl_User")
        Assert.Equal(0, Scalar(m_Server.Clinic, "SELECT count(*) FROM tbl_ChangeLogHelp WHERE col_RowID = @p0 AND col_TableName = N'tbl_User'", lUser))
    End Sub

    <Fact>
    Public Sub B20_AddressComesFromTheDirectoryAtTheSetAddress()
        ' The local server answers lookups from numbers.txt. Its base address goes into the
        ' settings so CommonSystem's lookup is sent there.
        Using lDirectory As New AddressLookupStandIn.AddressLookupServer(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "numbers.txt"))
            SettingsEditor.Edit("GulesiderAddress", lDirectory.BaseAddress)
            Dim lMain As New CallRecorder(Of IFormControl)
            Dim lWatch = Diagnostics.Stopwatch.StartNew()
            ' A found number gives six strings in a fixed order, ending with the number itself.
            Assert.Equal({"Per Ivar", "Åsen", "Bryggen 12", "5003", "Bergen", "55667788"}, CommonSystem.GetAddressDetailsFromGulesider("55667788", lMain.Instance))
            ' The IFormControl passed in receives a single Navigate call, with the base address
            ' plus the number and False. This is checked before any later lookup adds more calls.
            Assert.Equal("Navigate(" & lDirectory.BaseAddress & "55667788,False)", lMain.Calls.Single())
            ' A number the directory does not have gives Nothing instead of an array.
            Assert.Null(CommonSystem.GetAddressDetailsFromGulesider("11111111", lMain.Instance))
            ' Each lookup gives its connections back, so the ones after the first do not wait for a free one.
            Assert.Equal({"Kari", "Nordmann", "Storgata 1", "0155", "Oslo", "22334455"}, CommonSystem.GetAddressDetailsFromGulesider("22334455", lMain.Instance))
            Assert.Equal({"Ola", "Hansen", "Kongens gate 5", "7011", "Trondheim", "73505050"}, CommonSystem.GetAddressDetailsFromGulesider("73505050", lMain.Instance))
            ' All four lookups must finish within 5000 ms.
            Assert.InRange(lWatch.ElapsedMilliseconds, 0, 5000)
        End Using
    End Sub

    <Fact>
    Public Sub B19_AUserSettingIsSavedReadAndAppliedToItsControl()
        ' The form's name must exist in tbl_FormName under the enum's name, because the settings
        ' below are keyed by that name.
        Dim lName = DevTypes.TorriTixForm.AddressForm.ToString()
        Scalar(m_Server.Clinic, "INSERT INTO tbl_FormName (col_FrmName, col_IsHiddenFromUserRole) VALUES (@p0, 0)", lName)
        Dim lUserId = TorriTix.Security.User.UserId
        Using lForm As New Form With {.Name = lName, .Width = 640, .Height = 480}
            Dim lBox As New TextBox With {.Name = "txtComment"}
            lForm.Controls.Add(lBox)
            Dim lDpi As Integer
            Using lGraphics = lForm.CreateGraphics()
                ' The DPI comes from the form's own graphics, so the saves and reads below all use
                ' the machine's actual value.
                lDpi = CInt(lGraphics.DpiX)
            End Using
            CommonSystem.SaveUserSetting(77, lName, 640, 480, lDpi, "txtComment", "TextBox", "Text", "first")
            ' Saving again with the same user, form, size, DPI, control and property replaces the
            ' value. The read therefore returns "kept", not "first".
            CommonSystem.SaveUserSetting(77, lName, 640, 480, lDpi, "txtComment", "TextBox", "Text", "kept")
            Assert.Equal("kept", CommonSystem.ReadUserSetting(77, lName, 640, 480, lDpi, "txtComment", "TextBox", "Text"))
            ' The same setting at an 800x600 form size gives "". The form size is part of what
            ' identifies a setting.
            Assert.Equal("", CommonSystem.ReadUserSetting(77, lName, 800, 600, lDpi, "txtComment", "TextBox", "Text"))
            Assert.Equal("kept", UserSettingHandler.GetPropertyForControl(lForm, DevTypes.TorriTixForm.AddressForm, "txtComment", "Text", 77))
            ' ApplyUserSettingsToControl uses the current user's ID, so user 77 is set only around
            ' that call and then restored.
            TorriTix.Security.User.UserId = 77
            UserSettingHandler.ApplyUserSettingsToControl(DevTypes.TorriTixForm.AddressForm, lBox, False)
            TorriTix.Security.User.UserId = lUserId
            Assert.Equal("kept", lBox.Text)
        End Using
    End Sub

    <Fact>
    Public Sub B15_FormOpenGivesFullReadOnlyOrNoAccessByRoleLdapUserAndTestComputer()
        ' The role gets full access to the first form and read-only access to the second, and no
        ' tbl_UserRole row for the third.
        Dim lRole = CInt(Scalar(m_Server.Clinic, "INSERT INTO tbl_UserRoleName (col_UserRoleName, col_IsStudent, col_IsSystemAdministrator) VALUES (N'B15 Vet', 0, 0); SELECT SCOPE_IDENTITY()"))
        Dim lForms = {"AgriaForm", "AdvancedSearchForm", "BonusProgramForm"}.Select(Function(n) CInt(Scalar(m_Server.Clinic, "INSERT INTO tbl_FormName (col_FrmName, col_IsHiddenFromUserRole) VALUES (@p0, 0); SELECT SCOPE_IDENTITY()", n))).ToArray()
        ' The translation uses the current language code, so SetCaptionInForm below can find it.
        Scalar(m_Server.Clinic, "INSERT INTO tbl_FormNameTranslation (col_RefID, col_LanguageCode, col_Caption) VALUES (@p0, @p1, N'Agria-skjema')", lForms(0), LanguageLib.Languagecode)
        Scalar(m_Server.Clinic, "INSERT INTO tbl_UserRole (col_FormNameID, col_UserRoleNameID, col_IsFormNameGroup, col_ProtectionLevelEnumID) VALUES (@p0, @p2, 0, @p3), (@p1, @p2, 0, @p4)", lForms(0), lForms(1), lRole, CInt(DevTypes.ProtectionLevel.FullAccess), CInt(DevTypes.ProtectionLevel.ReadOnly))
        Dim lMain As New CallRecorder(Of IFormControl)
        CommonSystem.FormControl = lMain.Instance
        ' Opens a form named pName with one text box. It returns FormOpen's result as text, adding
        ' " read-only" when the text box ended up disabled.
        Dim lOpen = Function(pName As String) As String
                        Using lForm As New Form With {.Name = pName, .Text = pName}
                            lForm.Controls.Add(New TextBox With {.Name = "txtNote"})
                            Dim lResult = CommonSystem.FormOpen(lForm)
                            Return lResult.ToString() & If(lForm.Controls(0).Enabled, "", " read-only")
                        End Using
                    End Function
        ' Saves the shared current-user state, which the Finally block restores so later tests see
        ' the original user.
        Dim lUser = {TorriTix.Security.User.UserId, TorriTix.Security.User.UserRoleNameID}
        Try
            TorriTix.Security.User.UserId = 1
            TorriTix.Security.User.UserRoleNameID = lRole
            ' Full access opens for writing. Read-only also opens for writing but disables the
            ' controls. A form with no role row gives NoAccess.
            Assert.Equal({"GranteWriteAccess", "GranteWriteAccess read-only", "NoAccess"}, {lOpen("AgriaForm"), lOpen("AdvancedSearchForm"), lOpen("BonusProgramForm")})
            ' Some forms open for all, without the check.
            Assert.Equal("GranteAccess", lOpen("ClinicTimeLineForm"))
            Using lForm As New Form With {.Name = "AdvancedSearchForm"}
                Assert.False(CommonSystem.UserHasWriteAccess(lForm))
                CommonSystem.FormOpen(lForm)
                ' A form opened read-only gets the ReadAccess text appended to its caption.
                Assert.Equal("AdvancedSearchForm " & LanguageLib.GetText("ReadAccess", DevTypes.ResourcesType.Other), lForm.Text)
                lForm.Name = "AgriaForm"
                Assert.True(CommonSystem.UserHasWriteAccess(lForm))
                ' SetCaptionInForm returns the form's tbl_FormName ID and sets the caption to the
                ' translation for the current language.
                Assert.Equal(lForms(0), CommonSystem.SetCaptionInForm(lForm))
                Assert.Equal("Agria-skjema", lForm.Text)
            End Using

            ' While this machine's name is in tbl_TestComputerName, the form the role has no row
            ' for still opens. The row is removed right after.
            Scalar(m_Server.Clinic, "INSERT INTO tbl_TestComputerName (col_ComputerName) VALUES (@p0)", My.Computer.Name)
            Assert.Equal("GranteAccess", lOpen("BonusProgramForm"))
            Scalar(m_Server.Clinic, "DELETE FROM tbl_TestComputerName WHERE col_ComputerName = @p0", My.Computer.Name)

            ' With no user ID and LDAP on, there is no tbl_User row yet for the Windows user name,
            ' so FormOpen reports LDAPNewUser.
            TorriTix.Security.User.UserId = 0
            LookupSystem.IsUsingLdap = 1
            Assert.Equal("LDAPNewUser", lOpen("AgriaForm"))
            Dim lLdapUser = CInt(Scalar(m_Server.Clinic, "INSERT INTO tbl_User (col_UserName, col_Name, col_IsEconomicResponsible, col_IsResponsiblePersonal, col_UserRoleId) VALUES (@p0, N'Windows', 0, 0, @p1); SELECT SCOPE_IDENTITY()", Environment.UserName, lRole))
            Dim lDepartment = CInt(Scalar(m_Server.Clinic, "INSERT INTO tbl_Department (col_Department) VALUES (N'B15'); SELECT SCOPE_IDENTITY()"))
            ' Gives the Windows user an account-client link to a new department. The successful
            ' open below then takes the department ID from it.
            Scalar(m_Server.Clinic, "INSERT INTO tbl_AccountClient (col_Name) VALUES (N'B15'); INSERT INTO tbl_UserAccountClient (col_AccountClientID, col_DepartmentID, col_RefUserID) VALUES (SCOPE_IDENTITY(), @p1, @p0)", lLdapUser, lDepartment)
            Using lBox As New DialogCloser(DialogResult.OK)
                Dim lR = lOpen("AgriaForm")
                ' The dialog closer collects no text, so the LDAP sign-in showed no message box.
                Assert.Equal("", lBox.AllText)
                Assert.Equal("GranteWriteAccess", lR)
            End Using
            ' The open signed the Windows user in, setting the user ID, role and department. The
            ' login row carries the role.
            Assert.Equal({lLdapUser, lRole, lDepartment}, {TorriTix.Security.User.UserId, TorriTix.Security.User.UserRoleNameID, TorriTix.Security.User.DepartmentId})
            Assert.Equal(lRole, Scalar(m_Server.Clinic, "SELECT col_UserRoleNameID FROM tbl_UserLogin WHERE col_UserName = @p0", Environment.UserName))

            Using lForm As New Form
                CommonSystem.SetCaptionInMainForm(lForm)
                Dim lOther = Function(k As String) LanguageLib.GetText(k, DevTypes.ResourcesType.Other)
                ' The main caption joins the app name, the user label with the Windows user name,
                ' and the role label with the role name, using fixed runs of spaces.
                Assert.Equal(LanguageLib.GetText("AppName", DevTypes.ResourcesType.Mastertext) & "      " & lOther("User") & lOther("Colon") & " " & Environment.UserName & "    " & lOther("Role") & lOther("Colon") & " B15 Vet", lForm.Text)
                ' The last recorded call passes the main form's values as an Object array, which
                ' the recorder prints by its type name.
                Assert.Equal("SetFormValue(MainForm,System.Object[],True)", lMain.Calls.Last())
            End Using
        Finally
            ' Resets the LDAP flag and the user ID and role saved before the Try, whether or not
            ' an assert failed.
            LookupSystem.IsUsingLdap = Nothing
            TorriTix.Security.User.UserId = lUser(0)
            TorriTix.Security.User.UserRoleNameID = lUser(1)
        End Try
    End Sub

    <Fact>
    Public Sub B9_TheBindingHelperAddsSavesCancelsDeletesAndAsksToSaveOnClosing()
        Dim lZip As New ZipCodeDataSet
        ' The binding source works on the zip-code table, and the helper adds, saves, cancels and
        ' deletes through it.
        Dim lSource As New BindingSource With {.DataSource = lZip, .DataMember = "tbl_ZipCode"}
        Dim lForm As New Form
        Dim lCode As New TextBox, lCity As New TextBox
        lCode.DataBindings.Add("Text", lSource, "col_ZipCode")
        lCity.DataBindings.Add("Text", lSource, "col_City")
        lForm.Controls.AddRange({lCode, lCity})
        Dim lHelper As New TorritixDataBindingHelper(lZip, lSource, CType(Nothing, DataGridView))
        ' Routing FormClosing to the helper is what makes closing the form ask about unsaved
        ' changes.
        AddHandler lForm.FormClosing, Sub(s, e) lHelper.FormClosing(e)
        ' Showing the form gives the text boxes a binding context, so their bindings connect to
        ' the source.
        lForm.Show()
        ' What the user types, written to the row as leaving the box would.
        Dim lType = Sub(pBox As TextBox, pText As String)
                        pBox.Text = pText
                        ' WriteValue pushes the text into the current row at once, instead of
                        ' waiting for focus to leave the box.
                        pBox.DataBindings(0).WriteValue()
                    End Sub
        ' Counts rows for a city in the database directly, regardless of what the dataset holds.
        Dim lCount = Function(pCity As String) Scalar(m_Server.Clinic, "SELECT count(*) FROM tbl_ZipCode WHERE col_City = @p0", pCity)

        Dim lError = Function(pKey As String) LanguageLib.GetText(pKey, DevTypes.ResourcesType.CommonRes)

        Assert.True(lHelper.AddNew())
        ' An 11-character zip code and a 31-character city are each too long, so Save fails with
        ' an error on both columns.
        lType(lCode, New String("9"c, 11))
        lType(lCity, New String("x"c, 31))
        Assert.False(lHelper.Save())
        Dim lRow = lZip.tbl_ZipCode(0)
        Assert.Equal(lError("ZipCodeTooLong"), lRow.GetColumnError("col_ZipCode"))
        Assert.Equal(lError("CityTooLong"), lRow.GetColumnError("col_City"))
        lType(lCode, "9982")
        lType(lCity, "Kongsfjord")
        ' With valid values the same row saves, and exactly one row for the city is in the
        ' database.
        Assert.True(lHelper.Save())
        Assert.Equal(1, lCount("Kongsfjord"))

        ' An empty city is refused with NameRequired. CancelEdit then brings back the saved value
        ' and leaves nothing dirty.
        lType(lCity, "")
        Assert.False(lHelper.Save())
        Assert.Equal(lError("NameRequired"), lRow.GetColumnError("col_City"))
        lHelper.CancelEdit()
        Assert.Equal("Kongsfjord", lRow.col_City)
        Assert.False(lHelper.IsDirty())
        Dim lId = lRow.col_ID
        ' A delete that another user's change makes fail leaves the row and logs no deletion.
        Scalar(m_Server.Clinic, "UPDATE tbl_ZipCode SET col_ZipCode = N'9983' WHERE col_ID = @p0", lId)
        ' Two dialogs are answered Yes. After the delete, the row is still in the database and no
        ' tbl_ChangeLogHelp row exists for it.
        Using New DialogCloser(DialogResult.Yes, pBoxes:=2)
            lHelper.Delete()
        End Using
        Assert.Equal(1, lCount("Kongsfjord"))
        Assert.Equal(0, Scalar(m_Server.Clinic, "SELECT count(*) FROM tbl_ChangeLogHelp WHERE col_TableName = N'tbl_ZipCode' AND col_RowID = @p0", lId))
        ' Putting the zip code back to the value the dataset holds lets the next delete succeed
        ' and write one help row.
        Scalar(m_Server.Clinic, "UPDATE tbl_ZipCode SET col_ZipCode = N'9982' WHERE col_ID = @p0", lId)
        Using New DialogCloser(DialogResult.Yes)
            Assert.True(lHelper.Delete())
        End Using
        Assert.Equal(0, lCount("Kongsfjord"))
        Assert.Equal(1, Scalar(m_Server.Clinic, "SELECT count(*) FROM tbl_ChangeLogHelp WHERE col_TableName = N'tbl_ZipCode' AND col_RowID = @p0", lId))

        ' Closing with an unsaved new row shows the AskSaveChanges text. Answering Yes saves the
        ' row before the form closes.
        Assert.True(lHelper.AddNew())
        lType(lCode, "9981")
        lType(lCity, "Berlevåg")
        Using lBox As New DialogCloser(DialogResult.Yes)
            lForm.Close()
            Assert.Contains(LanguageLib.GetText("AskSaveChanges", DevTypes.ResourcesType.Text), lBox.AllText)
        End Using
        Assert.Equal(1, lCount("Berlevåg"))
    End Sub

    ''' <summary>
    ''' A LINQ to SQL entity mapped to tbl_TestComputerName; col_ID is generated by the database and
    ''' read back after an insert.
    ''' </summary>
    <Data.Linq.Mapping.Table(Name:="tbl_TestComputerName")>
    Public Class TestComputer
        Inherits LinqToSqlBase
        Implements ILinqToSqlValidate
        <Data.Linq.Mapping.Column(IsPrimaryKey:=True, IsDbGenerated:=True)> Public Property col_ID As Integer
        <Data.Linq.Mapping.Column> Public Property col_ComputerName As String

        ''' <summary>
        ''' Errors are cleared first, so each call reports only the current value's problems.
        ''' Nothing or "" gives only the required error, because the length check needs a non-null
        ''' value longer than 50. A 51-character name gives only the max-length error.
        ''' </summary>
        Public Sub Validate() Implements ILinqToSqlValidate.Validate
            ClearAllErrors()
            If String.IsNullOrEmpty(col_ComputerName) Then AddRequiredField("col_ComputerName")
            If col_ComputerName IsNot Nothing AndAlso col_ComputerName.Length > 50 Then AddMaxLengthValidationError("col_ComputerName", 50)
        End Sub
    End Class

    <Fact>
    Public Sub B10_EntitiesOfADataContextAreValidatedSavedAndDeletedFromTheirForm()
        Using lForm As New Form, lContext As New Data.Linq.DataContext(New SqlClient.SqlConnection(m_Server.Clinic))
            Dim lSource As New BindingSource With {.DataSource = lContext.GetTable(Of TestComputer)()}
            Dim lBox As New TextBox
            lBox.DataBindings.Add("Text", lSource, "col_ComputerName", False, DataSourceUpdateMode.OnPropertyChanged)
            lForm.Controls.Add(lBox)
            lForm.Show()
            ' This helper takes the form as well as the source and context.
            Dim lHelper As New LinqToSqlBindingHelper(lForm, lSource, lContext, Nothing)
            lHelper.AddNew()
            ' .NET's binding begins the edit of the bound entity before it sets a value; Mono's does not.
            CType(lSource.Current, TestComputer).BeginEdit()
            ' Bound with OnPropertyChanged, setting Text writes the 51-character value straight
            ' into the entity.
            lBox.Text = New String("x"c, 51)
            Assert.False(lHelper.Save())
            Dim lComputer = CType(lSource.Current, TestComputer)
            ' The max-length message, formatted with 50, is read back through the entity's Item
            ' indexer for the column.
            Assert.Equal(String.Format(LanguageLib.GetErrorResText(ErrorsResKeys.ValueTooLongWithMaxLengthParameter), 50), lComputer.Item("col_ComputerName"))
            lBox.Text = "B10-PC"
            ' .NET's BindingSource passes EndNew on to its list (which queues the insert); Mono's does not.
            CType(lSource.List, System.ComponentModel.ICancelAddNew).EndNew(lSource.Position)
            Assert.True(lHelper.Save())
            ' After the save, the entity's col_ID equals the database's generated ID for the row.
            Assert.Equal(lComputer.col_ID, Scalar(m_Server.Clinic, "SELECT col_ID FROM tbl_TestComputerName WHERE col_ComputerName = @p0", "B10-PC"))
            Using New DialogCloser(DialogResult.Yes)
                ' Answering Yes to the confirmation deletes the row, and the count below confirms
                ' it.
                Assert.True(lHelper.Delete())
            End Using
            Assert.Equal(0, Scalar(m_Server.Clinic, "SELECT count(*) FROM tbl_TestComputerName WHERE col_ComputerName = @p0", "B10-PC"))
        End Using
        ' A delete that related records refuse, in the grid or by Delete, leaves later edits to be saved.
        Dim lUsed = {"B10 used", "B10 used too"}.Select(Function(n) CInt(Scalar(m_Server.Clinic, "INSERT INTO tbl_UserFormGroupName (col_FormGroupName) VALUES (@p0); SELECT SCOPE_IDENTITY()", n))).ToArray()
        Scalar(m_Server.Clinic, "INSERT INTO tbl_UserFormGroupName (col_FormGroupName) VALUES (N'B10 free'); INSERT INTO tbl_UserFormGroupForms (col_UserFrmGroupID, col_FormID) VALUES (@p0, 1), (@p1, 1)", lUsed(0), lUsed(1))
        Using lForm As New Form, lContext As New Data.Linq.DataContext(New SqlClient.SqlConnection(m_Server.Clinic))
            Dim lSource As New BindingSource With {.DataSource = lContext.GetTable(Of TestFormGroup)()}
            Dim lGrid As New DevExpress.XtraGrid.GridControl With {.Dock = DockStyle.Fill, .DataSource = lSource}
            lForm.Controls.Add(lGrid)
            lForm.Show()
            ' This helper gets the grid's main view instead of a form.
            Dim lHelper As New LinqToSqlBindingHelper(lSource, lContext, CType(lGrid.MainView, DevExpress.XtraGrid.Views.Grid.GridView))
            ' Re-reads the bound list each time, so a search always sees the list's current
            ' contents.
            Dim lGroups = Function() lSource.List.Cast(Of TestFormGroup).ToList()
            ' The first DataGridView found among the grid's child controls receives the key press.
            Dim lRows = AllControls(lGrid).OfType(Of DataGridView).First()
            lRows.Rows(lGroups().FindIndex(Function(g) g.col_ID = lUsed(0))).Selected = True
            Using lBox As New DialogCloser(DialogResult.Yes, pBoxes:=2)
                ' OnKeyDown is protected, so reflection calls it to send the Delete key to the
                ' selected row. The two boxes answered Yes include the related-records message.
                GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(lRows, {New KeyEventArgs(Keys.Delete)})
                Assert.Contains(LanguageLib.GetErrorResText(ErrorsResKeys.CannotDeleteBecauseOfRelatedRecords), lBox.AllText)
            End Using
            lGroups().Single(Function(g) g.col_FormGroupName = "B10 free").col_FormGroupName = "B10 renamed"
            ' The refused delete leaves the rename of the free group able to be saved.
            Assert.True(lHelper.Save())
            lSource.Position = lGroups().FindIndex(Function(g) g.col_ID = lUsed(1))
            Using New DialogCloser(DialogResult.Yes, pBoxes:=2)
                ' Delete through the helper is refused for the second used group and returns
                ' False.
                Assert.False(lHelper.Delete())
            End Using
            lGroups().Single(Function(g) g.col_FormGroupName = "B10 renamed").col_FormGroupName = "B10 renamed twice"
            Using New DialogCloser(DialogResult.OK)
                ' A later edit still saves after the refused delete; this save shows one box,
                ' answered OK.
                Assert.True(lHelper.Save())
            End Using
        End Using
        Assert.Equal(1, Scalar(m_Server.Clinic, "SELECT count(*) FROM tbl_UserFormGroupName WHERE col_FormGroupName = N'B10 renamed twice'"))
        ' Both used groups survived both delete attempts.
        Assert.Equal(2, Scalar(m_Server.Clinic, "SELECT count(*) FROM tbl_UserFormGroupName WHERE col_ID IN (@p0, @p1)", lUsed(0), lUsed(1)))
    End Sub

    ''' <summary>
    ''' Maps only the ID and name of tbl_UserFormGroupName. Validate is empty, so no entity errors
    ''' stop a save.
    ''' </summary>
    <Data.Linq.Mapping.Table(Name:="tbl_UserFormGroupName")>
    Public Class TestFormGroup
        Inherits LinqToSqlBase
        Implements ILinqToSqlValidate
        <Data.Linq.Mapping.Column(IsPrimaryKey:=True, IsDbGenerated:=True)> Public Property col_ID As Integer
        <Data.Linq.Mapping.Column> Public Property col_FormGroupName As String

        Public Sub Validate() Implements ILinqToSqlValidate.Validate
        End Sub
    End Class
End Class

' Stands in for an interface the code under test calls (such as IFormControl): records each call and answers it with the type's default.
Friend Class CallRecorder(Of T)
    Inherits Runtime.Remoting.Proxies.RealProxy

    ''' <summary>
    ''' One entry per call, in call order, formatted as Name(arg1,arg2). Tests read the last entry
    ''' or require exactly one.
    ''' </summary>
    Public ReadOnly Calls As New List(Of String)

    Public Sub New()
        ' RealProxy is built for T. The transparent proxy can be cast to T because T is an
        ' interface or a MarshalByRefObject type.
        MyBase.New(GetType(T))
    End Sub

    Public ReadOnly Property Instance As T
        Get
            ' Each call on the returned object comes back to Invoke below.
            Return CType(GetTransparentProxy(), T)
        End Get
    End Property

    Public Overrides Function Invoke(pMessage As Runtime.Remoting.Messaging.IMessage) As Runtime.Remoting.Messaging.IMessage
        Dim lCall = CType(pMessage, Runtime.Remoting.Messaging.IMethodCallMessage)
        ' String.Join uses each argument's ToString, so an array shows as "System.Object[]" and a
        ' Boolean as "True" or "False". Only in-arguments are listed.
        Calls.Add(lCall.MethodName & "(" & String.Join(",", lCall.InArgs) & ")")
        Dim lType = CType(lCall.MethodBase, Reflection.MethodInfo).ReturnType
        ' System.Void counts as a value type to reflection and Activator cannot create it, so it
        ' is excluded. Other value types get their default (0, False), and reference types get
        ' Nothing.
        Dim lValue = If(lType.IsValueType AndAlso lType IsNot GetType(Void), Activator.CreateInstance(lType), Nothing)
        ' The reply carries only the return value, with no out arguments, and uses the call's own
        ' context and message.
        Return New Runtime.Remoting.Messaging.ReturnMessage(lValue, Nothing, 0, lCall.LogicalCallContext, lCall)
    End Function
End Class
