Option Strict Off
Option Explicit On

''' <summary>
''' The parts of UserDataSet the other partial files lean on: the row-change delegates and event
''' arguments, the rest of tbl_Country and tbl_User, the account-client and contact rows, and the
''' data set's own wrappers (FillUserLogin, CheckDuplicate, Update).
''' </summary>
Partial Public Class UserDataSet

    Public Delegate Sub SetCaptionEventHandler(ByVal sender As Object, ByVal e As ValueUpdatedEventArgs)

    Public Delegate Sub UserCloseFormEventHandler(ByVal sender As Object, ByVal e As Global.System.EventArgs)

    Public Delegate Sub tbl_UserLoginRowChangeEventHandler(ByVal sender As Object, ByVal e As tbl_UserLoginRowChangeEvent)

    Public Class tbl_UserLoginRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tbl_UserLoginRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As tbl_UserLoginRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As tbl_UserLoginRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Delegate Sub tbl_CountryRowChangeEventHandler(ByVal sender As Object, ByVal e As tbl_CountryRowChangeEvent)

    Public Class tbl_CountryRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tbl_CountryRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As tbl_CountryRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As tbl_CountryRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Delegate Sub tbl_UserRowChangeEventHandler(ByVal sender As Object, ByVal e As tbl_UserRowChangeEvent)

    Public Class tbl_UserRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tbl_UserRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As tbl_UserRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As tbl_UserRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Delegate Sub tbl_UserAccountClientRowChangeEventHandler(ByVal sender As Object, ByVal e As tbl_UserAccountClientRowChangeEvent)

    Public Class tbl_UserAccountClientRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tbl_UserAccountClientRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As tbl_UserAccountClientRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As tbl_UserAccountClientRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Delegate Sub tbl_ContactUserRowChangeEventHandler(ByVal sender As Object, ByVal e As tbl_ContactUserRowChangeEvent)

    Public Class tbl_ContactUserRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tbl_ContactUserRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As tbl_ContactUserRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As tbl_ContactUserRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Sub Update(ByVal pRow As Global.System.Data.DataRow) Implements ITableUpdate.Update
        If TypeOf pRow Is tbl_UserRow Then
            m_UserAdapter.Update(pRow)
        ElseIf TypeOf pRow Is tbl_UserAccountClientRow Then
            m_UserAccountClientAdapter.Update(pRow)
        ElseIf TypeOf pRow Is tbl_ContactUserRow Then
            m_ContactUserAdapter.Update(pRow)
        ElseIf TypeOf pRow Is tbl_UserLoginRow Then
            m_UserLoginAdapter.Update(pRow)
        Else
            Throw New TorriTixException("Update not implemented for type " & pRow.GetType.ToString)
        End If
    End Sub

    ''' <summary>
    ''' Records that pUserName signed in on pComputerName with the role pUserRoleNameID at pTime
    ''' (one tbl_UserLogin row per computer and user), then raises SetCaption with the user name.
    ''' </summary>
    Public Sub FillUserLogin(ByVal pComputerName As String, ByVal pUserName As String, ByVal pUserRoleNameID As Integer, ByVal pTime As Date)
        m_UserLoginAdapter.FillByUserLogg(Me.tbl_UserLogin, pComputerName, pUserName)
        Dim lRow As tbl_UserLoginRow
        If Me.tbl_UserLogin.Rows.Count > 0 Then
            lRow = Me.tbl_UserLogin(0)
        Else
            lRow = Me.tbl_UserLogin.Newtbl_UserLoginRow
            lRow.col_ComputerName = pComputerName
            lRow.col_UserName = pUserName
            Me.tbl_UserLogin.Addtbl_UserLoginRow(lRow)
        End If
        lRow.col_UserID = TorriTix.Security.User.UserId
        lRow.col_UserRoleNameID = pUserRoleNameID
        lRow.col_LastLogin = pTime
        m_UserLoginAdapter.Update(lRow)
        RaiseEvent SetCaption(Me, New ValueUpdatedEventArgs(pUserName))
    End Sub

    ''' <summary>
    ''' True when the account client already has the user in that department.
    ''' </summary>
    Public Function CheckDuplicate(ByVal pAccountClientID As Integer, ByVal pDepartmentID As Integer, ByVal pRefUserID As Integer) As Boolean
        Using lTable As New tbl_UserAccountClientDataTable
            m_UserAccountClientAdapter.FillByAccountClientDepartmentUser(lTable, pAccountClientID, pDepartmentID, pRefUserID)
            Return lTable.Rows.Count > 0
        End Using
    End Function

    Partial Public Class tbl_CountryDataTable

        Public Function Newtbl_CountryRow() As tbl_CountryRow
            Return CType(Me.NewRow, tbl_CountryRow)
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_CountryDataTable()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl_CountryRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_CountryRow)
        End Function

        Friend Sub InitVars()
            Me.columncol_ID = MyBase.Columns("col_ID")
            Me.columncol_UserID = MyBase.Columns("col_UserID")
            Me.columncol_Country = MyBase.Columns("col_Country")
            Me.columncol_CountryCode = MyBase.Columns("col_CountryCode")
            Me.columncol_Culturename = MyBase.Columns("col_Culturename")
            Me.columncol_Language = MyBase.Columns("col_Language")
            Me.columncol_IsProgramLanguage = MyBase.Columns("col_IsProgramLanguage")
        End Sub

        Private Sub InitClass()
            Me.columncol_ID = New Global.System.Data.DataColumn("col_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol_ID)
            Me.columncol_UserID = New Global.System.Data.DataColumn("col_UserID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol_UserID)
            Me.columncol_Country = New Global.System.Data.DataColumn("col_Country", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol_Country)
            Me.columncol_CountryCode = New Global.System.Data.DataColumn("col_CountryCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol_CountryCode)
            Me.columncol_Culturename = New Global.System.Data.DataColumn("col_Culturename", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol_Culturename)
            Me.columncol_Language = New Global.System.Data.DataColumn("col_Language", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol_Language)
            Me.columncol_IsProgramLanguage = New Global.System.Data.DataColumn("col_IsProgramLanguage", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol_IsProgramLanguage)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columncol_ID}, True))
            Me.columncol_ID.AutoIncrement = True
            Me.columncol_ID.AutoIncrementSeed = -1
            Me.columncol_ID.AutoIncrementStep = -1
            Me.columncol_ID.AllowDBNull = False
            Me.columncol_ID.ReadOnly = True
            Me.columncol_Country.AllowDBNull = False
            Me.columncol_CountryCode.AllowDBNull = False
            Me.columncol_CountryCode.Unique = True
            Me.columncol_IsProgramLanguage.AllowDBNull = False
        End Sub

    End Class

    Partial Public Class tbl_UserDataTable

        Public Sub New()
            Me.New(False)
        End Sub

        ''' <summary>
        ''' Validates each column change (ValidateUser's rules) and gives new rows their defaults.
        ''' </summary>
        Friend Sub New(ByVal initExpressions As Boolean)
            Me.TableName = "tbl_User"
            Me.BeginInit()
            Me.InitClass()
            If (initExpressions = True) Then
                Me.InitExpressions()
            End If
            Me.EndInit()
            AddHandler Me.ColumnChanging, AddressOf Me.tbl_UserDataTable_ColumnChanging
            AddHandler Me.TableNewRow, AddressOf Me.tbl_UserDataTable_TableNewRow
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            Me.New(False)
            Me.TableName = table.TableName
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl_UserRow
            Get
                Return CType(Me.Rows(index), tbl_UserRow)
            End Get
        End Property

        Public ReadOnly Property col_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncol_ID
            End Get
        End Property

        Public ReadOnly Property col_LanguageCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncol_LanguageCode
            End Get
        End Property

        Public ReadOnly Property col_UserRoleNameIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncol_UserRoleNameID
            End Get
        End Property

        Public ReadOnly Property col_UserTitleIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncol_UserTitleID
            End Get
        End Property

        Public ReadOnly Property col_UserTypeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncol_UserTypeID
            End Get
        End Property

        Public ReadOnly Property col_ZipCodeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncol_ZipCodeID
            End Get
        End Property

        Public ReadOnly Property col_UserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncol_UserID
            End Get
        End Property

        Public ReadOnly Property col_AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncol_Address
            End Get
        End Property

        Public ReadOnly Property col_CommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncol_Comment
            End Get
        End Property

        Public ReadOnly Property col_EndDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncol_EndDate
            End Get
        End Property

        Public ReadOnly Property col_IsEconomicResponsibleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncol_IsEconomicResponsible
            End Get
        End Property

        Public ReadOnly Property col_IsResponsiblePersonalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncol_IsResponsiblePersonal
            End Get
        End Property

        Public ReadOnly Property col_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncol_Name
            End Get
        End Property

        Public ReadOnly Property col_PrescriptionIDNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncol_PrescriptionIDNo
            End Get
        End Property

        Public ReadOnly Property col_UserNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncol_UserName
            End Get
        End Property

        Public ReadOnly Property col_IsUsingTimeReservationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncol_IsUsingTimeReservation
            End Get
        End Property

        Public ReadOnly Property col_PasswordExpiresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncol_PasswordExpires
            End Get
        End Property

        Public ReadOnly Property col_PasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncol_Password
            End Get
        End Property

        Public ReadOnly Property col_StartDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncol_StartDate
            End Get
        End Property

        Public ReadOnly Property col_VetDepNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncol_VetDepNo
            End Get
        End Property

        Public ReadOnly Property col_VisitAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncol_VisitAddress
            End Get
        End Property

        Public ReadOnly Property col_UserNameDisplayedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncol_UserNameDisplayed
            End Get
        End Property

        Public ReadOnly Property col_RequestLivestockColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncol_RequestLivestock
            End Get
        End Property

        Public ReadOnly Property col_RequestReadyForConsiderTreatedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncol_RequestReadyForConsiderTreated
            End Get
        End Property

        Public ReadOnly Property col_RequestReadyForDehorningColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncol_RequestReadyForDehorning
            End Get
        End Property

        Public ReadOnly Property col_RequestReadyForDryingOffTreatmentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncol_RequestReadyForDryingOffTreatment
            End Get
        End Property

        Public ReadOnly Property col_RequestReadyForHighCellcountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncol_RequestReadyForHighCellcount
            End Get
        End Property

        Public ReadOnly Property col_RequestReadyForInseminationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncol_RequestReadyForInsemination
            End Get
        End Property

        Public ReadOnly Property col_RequestReadyForParasiticTreatmentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncol_RequestReadyForParasiticTreatment
            End Get
        End Property

        Public ReadOnly Property col_RequestReadyForPregnancyTestColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncol_RequestReadyForPregnancyTest
            End Get
        End Property

        Public ReadOnly Property col_RequestReadyForTeatSamplingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncol_RequestReadyForTeatSampling
            End Get
        End Property

        Public ReadOnly Property col_RequestReadyForVaccinationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncol_RequestReadyForVaccination
            End Get
        End Property

        Public ReadOnly Property col_TinePasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncol_TinePassword
            End Get
        End Property

        Public ReadOnly Property col_TineUsernameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncol_TineUsername
            End Get
        End Property

        Public ReadOnly Property col_SemenContainerNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncol_SemenContainerNumber
            End Get
        End Property

        Public ReadOnly Property col_IsLdapUserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncol_IsLdapUser
            End Get
        End Property

        Public ReadOnly Property col_LogoutInactiveTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncol_LogoutInactiveTime
            End Get
        End Property

        Public ReadOnly Property col_LoginSelectionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncol_LoginSelection
            End Get
        End Property

    End Class

    Partial Public Class tbl_UserAccountClientRow
        Inherits Global.System.Data.DataRow

        Private tabletbl_UserAccountClient As tbl_UserAccountClientDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_UserAccountClient = CType(Me.Table, tbl_UserAccountClientDataTable)
        End Sub

        Public Property col_ID() As Integer
            Get
                Return CType(Me(Me.tabletbl_UserAccountClient.col_IDColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabletbl_UserAccountClient.col_IDColumn) = value
            End Set
        End Property

        Public Property col_AccountClientID() As Integer
            Get
                Return CType(Me(Me.tabletbl_UserAccountClient.col_AccountClientIDColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabletbl_UserAccountClient.col_AccountClientIDColumn) = value
            End Set
        End Property

        Public Property col_DepartmentID() As Integer
            Get
                Return CType(Me(Me.tabletbl_UserAccountClient.col_DepartmentIDColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabletbl_UserAccountClient.col_DepartmentIDColumn) = value
            End Set
        End Property

        Public Property col_RefUserID() As Integer
            Get
                Return CType(Me(Me.tabletbl_UserAccountClient.col_RefUserIDColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabletbl_UserAccountClient.col_RefUserIDColumn) = value
            End Set
        End Property

        Public Property col_UserID() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletbl_UserAccountClient.col_UserIDColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'col_UserID' in table 'tbl_UserAccountClient' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabletbl_UserAccountClient.col_UserIDColumn) = value
            End Set
        End Property

        Public Property col_IsSaleAllowed() As Integer
            Get
                Return CType(Me(Me.tabletbl_UserAccountClient.col_IsSaleAllowedColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabletbl_UserAccountClient.col_IsSaleAllowedColumn) = value
            End Set
        End Property

        Public Function Iscol_UserIDNull() As Boolean
            Return Me.IsNull(Me.tabletbl_UserAccountClient.col_UserIDColumn)
        End Function

    End Class

    Partial Public Class tbl_ContactUserRow
        Inherits Global.System.Data.DataRow

        Private tabletbl_ContactUser As tbl_ContactUserDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_ContactUser = CType(Me.Table, tbl_ContactUserDataTable)
        End Sub

        Public Property col_ID() As Integer
            Get
                Return CType(Me(Me.tabletbl_ContactUser.col_IDColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabletbl_ContactUser.col_IDColumn) = value
            End Set
        End Property

        Public Property col_RefUserID() As Integer
            Get
                Return CType(Me(Me.tabletbl_ContactUser.col_RefUserIDColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabletbl_ContactUser.col_RefUserIDColumn) = value
            End Set
        End Property

        Public Property col_ContactTypeID() As Integer
            Get
                Return CType(Me(Me.tabletbl_ContactUser.col_ContactTypeIDColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabletbl_ContactUser.col_ContactTypeIDColumn) = value
            End Set
        End Property

        Public Property col_ContactValue() As String
            Get
                Return CType(Me(Me.tabletbl_ContactUser.col_ContactValueColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tabletbl_ContactUser.col_ContactValueColumn) = value
            End Set
        End Property

        Public Property col_Comment() As String
            Get
                Try
                    Return CType(Me(Me.tabletbl_ContactUser.col_CommentColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'col_Comment' in table 'tbl_ContactUser' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabletbl_ContactUser.col_CommentColumn) = value
            End Set
        End Property

        Public Property col_IsSMSSendingError() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletbl_ContactUser.col_IsSMSSendingErrorColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'col_IsSMSSendingError' in table 'tbl_ContactUser' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabletbl_ContactUser.col_IsSMSSendingErrorColumn) = value
            End Set
        End Property

        Public Property col_IsUsingSMS() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletbl_ContactUser.col_IsUsingSMSColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'col_IsUsingSMS' in table 'tbl_ContactUser' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabletbl_ContactUser.col_IsUsingSMSColumn) = value
            End Set
        End Property

        Public Property col_UserID() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletbl_ContactUser.col_UserIDColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'col_UserID' in table 'tbl_ContactUser' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabletbl_ContactUser.col_UserIDColumn) = value
            End Set
        End Property

        Public Function Iscol_CommentNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ContactUser.col_CommentColumn)
        End Function

        Public Function Iscol_IsSMSSendingErrorNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ContactUser.col_IsSMSSendingErrorColumn)
        End Function

        Public Function Iscol_IsUsingSMSNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ContactUser.col_IsUsingSMSColumn)
        End Function

        Public Function Iscol_UserIDNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ContactUser.col_UserIDColumn)
        End Function

    End Class

End Class
