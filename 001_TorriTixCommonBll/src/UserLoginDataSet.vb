''' <summary>
''' Typed data of tbl_UserLogin, filled and saved through UserLoginDataSetTableAdapters.
''' </summary>
Partial Public Class UserLoginDataSet
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' The set's only table, created in the constructor and exposed by tbl_UserLogin.
    ''' </summary>
    Private tabletbl_UserLogin As tbl_UserLoginDataTable

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "UserLoginDataSet"
        ' With constraints off, the unique constraint on col_ID is not checked while rows are
        ' loaded or added.
        Me.EnforceConstraints = False
        Me.tabletbl_UserLogin = New tbl_UserLoginDataTable()
        ' Adding the table through MyBase.Tables makes it part of the set, so the set's
        ' EnforceConstraints setting governs it.
        MyBase.Tables.Add(Me.tabletbl_UserLogin)
    End Sub

    Public ReadOnly Property tbl_UserLogin() As tbl_UserLoginDataTable
        Get
            Return Me.tabletbl_UserLogin
        End Get
    End Property

    Partial Public Class tbl_UserLoginDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_UserLoginRow)

        Private columncol_ID As Global.System.Data.DataColumn
        Private columncol_ComputerName As Global.System.Data.DataColumn
        Private columncol_UserName As Global.System.Data.DataColumn
        Private columncol_UserRole As Global.System.Data.DataColumn
        Private columncol_LastLogin As Global.System.Data.DataColumn
        Private columncol_LoggedOut As Global.System.Data.DataColumn
        Private columncol_UserID As Global.System.Data.DataColumn

        ''' <summary>
        ''' InitClass runs between BeginInit and EndInit, so columns and constraints are set up as
        ''' one initialization.
        ''' </summary>
        Public Sub New()
            Me.TableName = "tbl_UserLogin"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        ''' <summary>
        ''' Column accessors return the DataColumn objects made in InitClass. They are Nothing only
        ''' if read before it runs, which the constructor prevents.
        ''' </summary>
        Public ReadOnly Property col_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncol_ID
            End Get
        End Property

        Public ReadOnly Property col_ComputerNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncol_ComputerName
            End Get
        End Property

        Public ReadOnly Property col_UserNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncol_UserName
            End Get
        End Property

        Public ReadOnly Property col_UserRoleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncol_UserRole
            End Get
        End Property

        Public ReadOnly Property col_LastLoginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncol_LastLogin
            End Get
        End Property

        Public ReadOnly Property col_LoggedOutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncol_LoggedOut
            End Get
        End Property

        Public ReadOnly Property col_UserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncol_UserID
            End Get
        End Property

        ''' <summary>
        ''' Zero-based position in Rows, cast to the typed row. An index outside 0 to Count - 1
        ''' throws.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl_UserLoginRow
            Get
                Return CType(Me.Rows(index), tbl_UserLoginRow)
            End Get
        End Property

        ''' <summary>
        ''' The row is detached until added to Rows, but it already holds the next auto-increment
        ''' col_ID.
        ''' </summary>
        Public Function Newtbl_UserLoginRow() As tbl_UserLoginRow
            Return CType(Me.NewRow, tbl_UserLoginRow)
        End Function

        ''' <summary>
        ''' DataTable calls this when it clones or copies, so copies keep this typed class and its
        ''' columns.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_UserLoginDataTable()
        End Function

        ''' <summary>
        ''' Makes every row the table creates a tbl_UserLoginRow, which the casts in Item and
        ''' Newtbl_UserLoginRow rely on.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl_UserLoginRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_UserLoginRow)
        End Function

        Private Sub InitClass()
            ' Columns are added in this order, so col_ID is ordinal 0 and col_UserID ordinal 6.
            Me.columncol_ID = New Global.System.Data.DataColumn("col_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol_ID)
            Me.columncol_ComputerName = New Global.System.Data.DataColumn("col_ComputerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol_ComputerName)
            Me.columncol_UserName = New Global.System.Data.DataColumn("col_UserName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol_UserName)
            Me.columncol_UserRole = New Global.System.Data.DataColumn("col_UserRole", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol_UserRole)
            Me.columncol_LastLogin = New Global.System.Data.DataColumn("col_LastLogin", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol_LastLogin)
            Me.columncol_LoggedOut = New Global.System.Data.DataColumn("col_LoggedOut", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol_LoggedOut)
            Me.columncol_UserID = New Global.System.Data.DataColumn("col_UserID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol_UserID)
            ' The final True makes col_ID the table's primary key as well as unique.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columncol_ID}, True))
            ' With a seed of -1 and a step of -1, rows made in this table get col_ID -1, -2, -3
            ' and so on, in turn.
            Me.columncol_ID.AutoIncrement = True
            Me.columncol_ID.AutoIncrementSeed = -1
            Me.columncol_ID.AutoIncrementStep = -1
            Me.columncol_ID.AllowDBNull = False
            ' Values come from the auto-increment, and writes through the col_ID setter are
            ' refused for a row in the table.
            Me.columncol_ID.ReadOnly = True
            ' Only col_ID, col_ComputerName and col_UserName refuse DBNull. The other four columns
            ' may be null, which is why their getters below guard against it.
            Me.columncol_ComputerName.AllowDBNull = False
            ' Limits of 100 and 50 characters apply to the string columns; the rest have no length
            ' limit.
            Me.columncol_ComputerName.MaxLength = 100
            Me.columncol_UserName.AllowDBNull = False
            Me.columncol_UserName.MaxLength = 50
        End Sub
    End Class

    Partial Public Class tbl_UserLoginRow
        Inherits Global.System.Data.DataRow

        Private tabletbl_UserLogin As tbl_UserLoginDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Keeps the typed table so each property can reach its column object without a name
            ' lookup.
            Me.tabletbl_UserLogin = CType(Me.Table, tbl_UserLoginDataTable)
        End Sub

        Public Property col_ID() As Integer
            Get
                ' No DBNull guard, since col_ID cannot be null.
                Return CType(Me(Me.tabletbl_UserLogin.col_IDColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabletbl_UserLogin.col_IDColumn) = value
            End Set
        End Property

        Public Property col_ComputerName() As String
            Get
                ' Like col_ID, no guard, because the column refuses DBNull.
                Return CType(Me(Me.tabletbl_UserLogin.col_ComputerNameColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tabletbl_UserLogin.col_ComputerNameColumn) = value
            End Set
        End Property

        Public Property col_UserName() As String
            Get
                Return CType(Me(Me.tabletbl_UserLogin.col_UserNameColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tabletbl_UserLogin.col_UserNameColumn) = value
            End Set
        End Property

        Public Property col_UserRole() As String
            Get
                ' Reading DBNull makes the cast throw InvalidCastException, rewrapped as
                ' StrongTypingException. Call Iscol_UserRoleNull first to avoid it.
                Try
                    Return CType(Me(Me.tabletbl_UserLogin.col_UserRoleColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'col_UserRole' in table 'tbl_UserLogin' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabletbl_UserLogin.col_UserRoleColumn) = value
            End Set
        End Property

        Public Property col_LastLogin() As Date
            Get
                Try
                    ' Same guard as col_UserRole; check Iscol_LastLoginNull before reading.
                    Return CType(Me(Me.tabletbl_UserLogin.col_LastLoginColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'col_LastLogin' in table 'tbl_UserLogin' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tabletbl_UserLogin.col_LastLoginColumn) = value
            End Set
        End Property

        Public Property col_LoggedOut() As Date
            Get
                Try
                    ' Same guard; a row not yet logged out holds DBNull here, so check
                    ' Iscol_LoggedOutNull first.
                    Return CType(Me(Me.tabletbl_UserLogin.col_LoggedOutColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'col_LoggedOut' in table 'tbl_UserLogin' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tabletbl_UserLogin.col_LoggedOutColumn) = value
            End Set
        End Property

        Public Property col_UserID() As Integer
            Get
                Try
                    ' Same guard; check Iscol_UserIDNull before reading.
                    Return CType(Me(Me.tabletbl_UserLogin.col_UserIDColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'col_UserID' in table 'tbl_UserLogin' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabletbl_UserLogin.col_UserIDColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The four Is...Null checks cover only the nullable columns and let callers read them
        ''' without catching StrongTypingException.
        ''' </summary>
        Public Function Iscol_UserRoleNull() As Boolean
            Return Me.IsNull(Me.tabletbl_UserLogin.col_UserRoleColumn)
        End Function

        Public Function Iscol_LastLoginNull() As Boolean
            Return Me.IsNull(Me.tabletbl_UserLogin.col_LastLoginColumn)
        End Function

        Public Function Iscol_LoggedOutNull() As Boolean
            Return Me.IsNull(Me.tabletbl_UserLogin.col_LoggedOutColumn)
        End Function

        Public Function Iscol_UserIDNull() As Boolean
            Return Me.IsNull(Me.tabletbl_UserLogin.col_UserIDColumn)
        End Function

    End Class

End Class
