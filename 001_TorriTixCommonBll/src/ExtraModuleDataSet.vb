''' <summary>
''' Typed data of tbl_ExtraModule, filled and saved through ExtraModuleDataSetTableAdapters.
''' </summary>
Partial Public Class ExtraModuleDataSet
    Inherits Global.System.Data.DataSet

    Private tabletbl_ExtraModule As tbl_ExtraModuleDataTable

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "ExtraModuleDataSet"
        Me.EnforceConstraints = False
        Me.tabletbl_ExtraModule = New tbl_ExtraModuleDataTable()
        MyBase.Tables.Add(Me.tabletbl_ExtraModule)
    End Sub

    Public ReadOnly Property tbl_ExtraModule() As tbl_ExtraModuleDataTable
        Get
            Return Me.tabletbl_ExtraModule
        End Get
    End Property

    Public Sub FillByAll()
        Using lAdapter As New ExtraModuleDataSetTableAdapters.tbl_ExtraModuleTableAdapter
            lAdapter.Fill(Me.tbl_ExtraModule)
        End Using
    End Sub

    Public Sub Update(ByVal pRow As Global.System.Data.DataRow)
        Using lAdapter As New ExtraModuleDataSetTableAdapters.tbl_ExtraModuleTableAdapter
            lAdapter.Update(pRow)
        End Using
    End Sub


    Partial Public Class tbl_ExtraModuleDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_ExtraModuleRow)

        Private columncol_ID As Global.System.Data.DataColumn
        Private columncol_ModuleName As Global.System.Data.DataColumn
        Private columncol_ModuleDescription As Global.System.Data.DataColumn
        Private columncol_Key As Global.System.Data.DataColumn
        Private columncol_Sub As Global.System.Data.DataColumn
        Private columncol_UserID As Global.System.Data.DataColumn

        Public Sub New()
            Me.TableName = "tbl_ExtraModule"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        Public ReadOnly Property col_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncol_ID
            End Get
        End Property

        Public ReadOnly Property col_ModuleNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncol_ModuleName
            End Get
        End Property

        Public ReadOnly Property col_ModuleDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncol_ModuleDescription
            End Get
        End Property

        Public ReadOnly Property col_KeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncol_Key
            End Get
        End Property

        Public ReadOnly Property col_SubColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncol_Sub
            End Get
        End Property

        Public ReadOnly Property col_UserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncol_UserID
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl_ExtraModuleRow
            Get
                Return CType(Me.Rows(index), tbl_ExtraModuleRow)
            End Get
        End Property

        Public Function Newtbl_ExtraModuleRow() As tbl_ExtraModuleRow
            Return CType(Me.NewRow, tbl_ExtraModuleRow)
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_ExtraModuleDataTable()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl_ExtraModuleRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_ExtraModuleRow)
        End Function

        Private Sub InitClass()
            Me.columncol_ID = New Global.System.Data.DataColumn("col_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol_ID)
            Me.columncol_ModuleName = New Global.System.Data.DataColumn("col_ModuleName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol_ModuleName)
            Me.columncol_ModuleDescription = New Global.System.Data.DataColumn("col_ModuleDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol_ModuleDescription)
            Me.columncol_Key = New Global.System.Data.DataColumn("col_Key", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol_Key)
            Me.columncol_Sub = New Global.System.Data.DataColumn("col_Sub", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol_Sub)
            Me.columncol_UserID = New Global.System.Data.DataColumn("col_UserID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol_UserID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columncol_ID}, True))
            Me.columncol_ID.AutoIncrement = True
            Me.columncol_ID.AutoIncrementSeed = -1
            Me.columncol_ID.AutoIncrementStep = -1
            Me.columncol_ID.AllowDBNull = False
            Me.columncol_ID.ReadOnly = True
            Me.columncol_ModuleName.AllowDBNull = False
            Me.columncol_ModuleName.MaxLength = 50
            Me.columncol_Sub.AllowDBNull = False
        End Sub
    End Class

    Partial Public Class tbl_ExtraModuleRow
        Inherits Global.System.Data.DataRow

        Private tabletbl_ExtraModule As tbl_ExtraModuleDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_ExtraModule = CType(Me.Table, tbl_ExtraModuleDataTable)
        End Sub

        Public Property col_ID() As Integer
            Get
                Return CType(Me(Me.tabletbl_ExtraModule.col_IDColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabletbl_ExtraModule.col_IDColumn) = value
            End Set
        End Property

        Public Property col_ModuleName() As String
            Get
                Return CType(Me(Me.tabletbl_ExtraModule.col_ModuleNameColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tabletbl_ExtraModule.col_ModuleNameColumn) = value
            End Set
        End Property

        Public Property col_ModuleDescription() As String
            Get
                Try
                    Return CType(Me(Me.tabletbl_ExtraModule.col_ModuleDescriptionColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'col_ModuleDescription' in table 'tbl_ExtraModule' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabletbl_ExtraModule.col_ModuleDescriptionColumn) = value
            End Set
        End Property

        Public Property col_Key() As String
            Get
                Try
                    Return CType(Me(Me.tabletbl_ExtraModule.col_KeyColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'col_Key' in table 'tbl_ExtraModule' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabletbl_ExtraModule.col_KeyColumn) = value
            End Set
        End Property

        Public Property col_Sub() As Integer
            Get
                Return CType(Me(Me.tabletbl_ExtraModule.col_SubColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabletbl_ExtraModule.col_SubColumn) = value
            End Set
        End Property

        Public Property col_UserID() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletbl_ExtraModule.col_UserIDColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'col_UserID' in table 'tbl_ExtraModule' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabletbl_ExtraModule.col_UserIDColumn) = value
            End Set
        End Property

        Public Function Iscol_ModuleDescriptionNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ExtraModule.col_ModuleDescriptionColumn)
        End Function

        Public Function Iscol_KeyNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ExtraModule.col_KeyColumn)
        End Function

        Public Function Iscol_UserIDNull() As Boolean
            Return Me.IsNull(Me.tabletbl_ExtraModule.col_UserIDColumn)
        End Function

    End Class

End Class
