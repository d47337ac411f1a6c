''' <summary>
''' Typed data of tbl_FormName, tbl_FormNameTranslation, tbl_UserFrmLookupEdit, filled and saved through FormNameDataSetTableAdapters.
''' </summary>
Partial Public Class FormNameDataSet
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' The three tables are created in New in this order and returned unchanged by the properties
    ''' below.
    ''' </summary>
    Private tabletbl_FormName As tbl_FormNameDataTable
    Private tabletbl_FormNameTranslation As tbl_FormNameTranslationDataTable
    Private tabletbl_UserFrmLookupEdit As tbl_UserFrmLookupEditDataTable

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "FormNameDataSet"
        ' Constraints such as the unique col_ID of tbl_FormName and tbl_FormNameTranslation are
        ' not checked for rows loaded into this set.
        Me.EnforceConstraints = False
        Me.tabletbl_FormName = New tbl_FormNameDataTable()
        MyBase.Tables.Add(Me.tabletbl_FormName)
        Me.tabletbl_FormNameTranslation = New tbl_FormNameTranslationDataTable()
        MyBase.Tables.Add(Me.tabletbl_FormNameTranslation)
        Me.tabletbl_UserFrmLookupEdit = New tbl_UserFrmLookupEditDataTable()
        MyBase.Tables.Add(Me.tabletbl_UserFrmLookupEdit)
    End Sub

    Public ReadOnly Property tbl_FormName() As tbl_FormNameDataTable
        Get
            Return Me.tabletbl_FormName
        End Get
    End Property

    Public ReadOnly Property tbl_FormNameTranslation() As tbl_FormNameTranslationDataTable
        Get
            Return Me.tabletbl_FormNameTranslation
        End Get
    End Property

    Public ReadOnly Property tbl_UserFrmLookupEdit() As tbl_UserFrmLookupEditDataTable
        Get
            Return Me.tabletbl_UserFrmLookupEdit
        End Get
    End Property

    ''' <summary>
    ''' Fills tbl_FormName with the form of that name and tbl_FormNameTranslation with its captions
    ''' in the current language; returns the form's id, 0 when no form has the name.
    ''' </summary>
    Public Function FillForm(ByVal pFormName As String) As Integer
        ' No transaction is passed, so the lookup runs on the adapter's own connection. It also
        ' leaves the matched form row in tbl_FormName, which GetCaption falls back on.
        Dim lFormID As Integer = GetFormIdByName(pFormName, Nothing)
        ' Only an id above 0 loads translations. When the name matches no form, the result is 0
        ' and tbl_FormNameTranslation is left as it was. For example, a name found with id 12
        ' loads the captions of form 12 in the language from LanguageLib.Languagecode and returns
        ' 12.
        If lFormID > 0 Then
            Using lAdapter As New FormNameDataSetTableAdapters.tbl_FormNameTranslationTableAdapter
                lAdapter.FillByRefID(Me.tbl_FormNameTranslation, lFormID, LanguageLib.Languagecode)
            End Using
        End If
        Return lFormID
    End Function

    ''' <summary>
    ''' The caption of translation row pIndex; without one, the form's name.
    ''' </summary>
    Public Function GetCaption(ByVal pIndex As Integer) As String
        ' AndAlso stops before the row is read when pIndex is past the end. For example, with two
        ' translation rows, pIndex 2 skips to the form name, and so does pIndex 0 when its caption
        ' is DBNull.
        If pIndex < Me.tbl_FormNameTranslation.Rows.Count AndAlso Not Me.tbl_FormNameTranslation(pIndex).Iscol_CaptionNull Then
            Return Me.tbl_FormNameTranslation(pIndex).col_Caption
        End If
        ' Falls back to the first form row's name. When neither table has rows, the result is an
        ' empty string.
        If Me.tbl_FormName.Rows.Count > 0 Then
            Return Me.tbl_FormName(0).col_FrmName
        End If
        Return String.Empty
    End Function

    ''' <summary>
    ''' The id of the form with that name (0 when there is none), read inside pTransaction when
    ''' one is given.
    ''' </summary>
    Public Function GetFormIdByName(ByVal pFormName As String, ByVal pTransaction As SqlClient.SqlTransaction) As Integer
        ' A new adapter for each call, disposed when the Using block ends, after the fill has run.
        Using lAdapter As New FormNameDataSetTableAdapters.tbl_FormNameTableAdapter
            If pTransaction IsNot Nothing Then
                ' Joining makes the read run inside pTransaction, so it also sees changes that
                ' transaction has made but not yet committed.
                lAdapter.JoinTransaction(pTransaction)
            End If
            lAdapter.FillByFormName(Me.tbl_FormName, pFormName)
        End Using
        ' No matching row gives 0, the value FillForm treats as "no form".
        If Me.tbl_FormName.Rows.Count = 0 Then
            Return 0
        End If
        ' When several rows are present, the first one's id is returned.
        Return Me.tbl_FormName(0).col_ID
    End Function


    Partial Public Class tbl_FormNameDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_FormNameRow)

        ''' <summary>
        ''' Set by InitClass when the table is constructed. The Column properties below return these
        ''' fields for the row accessors.
        ''' </summary>
        Private columncol_ID As Global.System.Data.DataColumn
        Private columncol_FrmName As Global.System.Data.DataColumn
        Private columncol_UserID As Global.System.Data.DataColumn
        Private columncol_IsHiddenFromUserRole As Global.System.Data.DataColumn

        Public Sub New()
            Me.TableName = "tbl_FormName"
            ' BeginInit and EndInit bracket the column and constraint setup done in InitClass.
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        Public ReadOnly Property col_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncol_ID
            End Get
        End Property

        Public ReadOnly Property col_FrmNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncol_FrmName
            End Get
        End Property

        Public ReadOnly Property col_UserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncol_UserID
            End Get
        End Property

        Public ReadOnly Property col_IsHiddenFromUserRoleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncol_IsHiddenFromUserRole
            End Get
        End Property

        ''' <summary>
        ''' A typed view over Rows. GetFormIdByName and GetCaption read index 0 only after checking
        ''' that Rows.Count is above 0.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl_FormNameRow
            Get
                Return CType(Me.Rows(index), tbl_FormNameRow)
            End Get
        End Property

        ''' <summary>
        ''' The new row is detached and has its next negative col_ID. It must be added to Rows to be
        ''' part of the table.
        ''' </summary>
        Public Function Newtbl_FormNameRow() As tbl_FormNameRow
            Return CType(Me.NewRow, tbl_FormNameRow)
        End Function

        ''' <summary>
        ''' Used when the table is cloned or copied, so the copy stays a tbl_FormNameDataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_FormNameDataTable()
        End Function

        ''' <summary>
        ''' Every row made for this table is a tbl_FormNameRow, which the casts in Item rely on.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl_FormNameRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_FormNameRow)
        End Function

        Private Sub InitClass()
            Me.columncol_ID = New Global.System.Data.DataColumn("col_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol_ID)
            Me.columncol_FrmName = New Global.System.Data.DataColumn("col_FrmName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol_FrmName)
            Me.columncol_UserID = New Global.System.Data.DataColumn("col_UserID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol_UserID)
            Me.columncol_IsHiddenFromUserRole = New Global.System.Data.DataColumn("col_IsHiddenFromUserRole", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol_IsHiddenFromUserRole)
            ' The True argument makes col_ID the primary key of tbl_FormName.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columncol_ID}, True))
            Me.columncol_ID.AutoIncrement = True
            ' Rows made in memory are numbered -1, -2, -3 and so on, so they stay apart from each
            ' other until saved.
            Me.columncol_ID.AutoIncrementSeed = -1
            Me.columncol_ID.AutoIncrementStep = -1
            Me.columncol_ID.AllowDBNull = False
            ' Once a row is in the table, setting col_ID through the row throws ReadOnlyException.
            Me.columncol_ID.ReadOnly = True
            Me.columncol_FrmName.AllowDBNull = False
            ' A form name longer than 100 characters throws ArgumentException on assignment.
            Me.columncol_FrmName.MaxLength = 100
            ' The flag is an Integer column that may not be DBNull, so its accessor reads it
            ' without a null check.
            Me.columncol_IsHiddenFromUserRole.AllowDBNull = False
        End Sub
    End Class

    Partial Public Class tbl_FormNameRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' The row's typed table, cast once in the constructor so each accessor can reach the typed
        ''' Column properties.
        ''' </summary>
        Private tabletbl_FormName As tbl_FormNameDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_FormName = CType(Me.Table, tbl_FormNameDataTable)
        End Sub

        Public Property col_ID() As Integer
            Get
                ' Read without a null check, because col_ID may not be DBNull.
                Return CType(Me(Me.tabletbl_FormName.col_IDColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabletbl_FormName.col_IDColumn) = value
            End Set
        End Property

        Public Property col_FrmName() As String
            Get
                Return CType(Me(Me.tabletbl_FormName.col_FrmNameColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tabletbl_FormName.col_FrmNameColumn) = value
            End Set
        End Property

        Public Property col_UserID() As Integer
            Get
                ' A missing user makes the cast fail, and the failure is rethrown as
                ' StrongTypingException. Check Iscol_UserIDNull first.
                Try
                    Return CType(Me(Me.tabletbl_FormName.col_UserIDColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'col_UserID' in table 'tbl_FormName' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabletbl_FormName.col_UserIDColumn) = value
            End Set
        End Property

        Public Property col_IsHiddenFromUserRole() As Integer
            Get
                ' Read without a null check, because col_IsHiddenFromUserRole is declared
                ' AllowDBNull False.
                Return CType(Me(Me.tabletbl_FormName.col_IsHiddenFromUserRoleColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabletbl_FormName.col_IsHiddenFromUserRoleColumn) = value
            End Set
        End Property

        Public Function Iscol_UserIDNull() As Boolean
            Return Me.IsNull(Me.tabletbl_FormName.col_UserIDColumn)
        End Function

    End Class

    Partial Public Class tbl_FormNameTranslationDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_FormNameTranslationRow)

        ''' <summary>
        ''' The column fields are assigned in InitClass and reached by the row accessors through the
        ''' Column properties.
        ''' </summary>
        Private columncol_ID As Global.System.Data.DataColumn
        Private columncol_RefID As Global.System.Data.DataColumn
        Private columncol_LanguageCode As Global.System.Data.DataColumn
        Private columncol_Caption As Global.System.Data.DataColumn
        Private columncol_UserID As Global.System.Data.DataColumn

        Public Sub New()
            Me.TableName = "tbl_FormNameTranslation"
            ' BeginInit and EndInit bracket the column and constraint setup done in InitClass.
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        Public ReadOnly Property col_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncol_ID
            End Get
        End Property

        Public ReadOnly Property col_RefIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncol_RefID
            End Get
        End Property

        Public ReadOnly Property col_LanguageCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncol_LanguageCode
            End Get
        End Property

        Public ReadOnly Property col_CaptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncol_Caption
            End Get
        End Property

        Public ReadOnly Property col_UserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncol_UserID
            End Get
        End Property

        ''' <summary>
        ''' GetCaption reads this accessor only after checking pIndex against Rows.Count.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl_FormNameTranslationRow
            Get
                Return CType(Me.Rows(index), tbl_FormNameTranslationRow)
            End Get
        End Property

        ''' <summary>
        ''' Hands out a detached row that already holds its next negative col_ID.
        ''' </summary>
        Public Function Newtbl_FormNameTranslationRow() As tbl_FormNameTranslationRow
            Return CType(Me.NewRow, tbl_FormNameTranslationRow)
        End Function

        ''' <summary>
        ''' Keeps clones and copies of this table typed.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_FormNameTranslationDataTable()
        End Function

        ''' <summary>
        ''' Makes every row of this table a tbl_FormNameTranslationRow, which the casts in Item rely
        ''' on.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl_FormNameTranslationRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_FormNameTranslationRow)
        End Function

        Private Sub InitClass()
            Me.columncol_ID = New Global.System.Data.DataColumn("col_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol_ID)
            Me.columncol_RefID = New Global.System.Data.DataColumn("col_RefID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol_RefID)
            Me.columncol_LanguageCode = New Global.System.Data.DataColumn("col_LanguageCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol_LanguageCode)
            Me.columncol_Caption = New Global.System.Data.DataColumn("col_Caption", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol_Caption)
            Me.columncol_UserID = New Global.System.Data.DataColumn("col_UserID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol_UserID)
            ' The True argument makes col_ID the primary key of tbl_FormNameTranslation.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columncol_ID}, True))
            Me.columncol_ID.AutoIncrement = True
            ' New in-memory rows get -1, -2, -3 and so on in the order they are made.
            Me.columncol_ID.AutoIncrementSeed = -1
            Me.columncol_ID.AutoIncrementStep = -1
            Me.columncol_ID.AllowDBNull = False
            Me.columncol_ID.ReadOnly = True
            ' col_RefID and col_LanguageCode may not be DBNull. FillForm loads rows by these two
            ' values.
            Me.columncol_RefID.AllowDBNull = False
            Me.columncol_LanguageCode.AllowDBNull = False
            ' A language code longer than 10 characters throws ArgumentException on assignment.
            Me.columncol_LanguageCode.MaxLength = 10
        End Sub
    End Class

    Partial Public Class tbl_FormNameTranslationRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' The row's own typed table, cast once in the constructor for the accessors below.
        ''' </summary>
        Private tabletbl_FormNameTranslation As tbl_FormNameTranslationDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_FormNameTranslation = CType(Me.Table, tbl_FormNameTranslationDataTable)
        End Sub

        Public Property col_ID() As Integer
            Get
                Return CType(Me(Me.tabletbl_FormNameTranslation.col_IDColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabletbl_FormNameTranslation.col_IDColumn) = value
            End Set
        End Property

        Public Property col_RefID() As Integer
            Get
                ' Holds the form id that FillForm passes to FillByRefID. Read without a null
                ' check, because the column is declared AllowDBNull False.
                Return CType(Me(Me.tabletbl_FormNameTranslation.col_RefIDColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabletbl_FormNameTranslation.col_RefIDColumn) = value
            End Set
        End Property

        Public Property col_LanguageCode() As String
            Get
                Return CType(Me(Me.tabletbl_FormNameTranslation.col_LanguageCodeColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tabletbl_FormNameTranslation.col_LanguageCodeColumn) = value
            End Set
        End Property

        Public Property col_Caption() As String
            Get
                Try
                    ' A DBNull caption fails the cast and becomes StrongTypingException.
                    ' GetCaption avoids this by testing Iscol_CaptionNull first.
                    Return CType(Me(Me.tabletbl_FormNameTranslation.col_CaptionColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'col_Caption' in table 'tbl_FormNameTranslation' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabletbl_FormNameTranslation.col_CaptionColumn) = value
            End Set
        End Property

        Public Property col_UserID() As Integer
            Get
                Try
                    ' Rows without a user throw StrongTypingException here. Iscol_UserIDNull is
                    ' the check to make first.
                    Return CType(Me(Me.tabletbl_FormNameTranslation.col_UserIDColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'col_UserID' in table 'tbl_FormNameTranslation' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabletbl_FormNameTranslation.col_UserIDColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' GetCaption relies on this test to pick the form name when a caption is missing.
        ''' </summary>
        Public Function Iscol_CaptionNull() As Boolean
            Return Me.IsNull(Me.tabletbl_FormNameTranslation.col_CaptionColumn)
        End Function

        Public Function Iscol_UserIDNull() As Boolean
            Return Me.IsNull(Me.tabletbl_FormNameTranslation.col_UserIDColumn)
        End Function

    End Class

    Partial Public Class tbl_UserFrmLookupEditDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_UserFrmLookupEditRow)

        ''' <summary>
        ''' Assigned in InitClass and reached by the row accessors through the Column properties.
        ''' </summary>
        Private columncol_ID As Global.System.Data.DataColumn
        Private columncol_Name As Global.System.Data.DataColumn
        Private columncol_Title As Global.System.Data.DataColumn

        Public Sub New()
            Me.TableName = "tbl_UserFrmLookupEdit"
            Me.BeginInit()
            ' BeginInit and EndInit bracket the column setup done in InitClass.
            Me.InitClass()
            Me.EndInit()
        End Sub

        Public ReadOnly Property col_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncol_ID
            End Get
        End Property

        Public ReadOnly Property col_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncol_Name
            End Get
        End Property

        Public ReadOnly Property col_TitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncol_Title
            End Get
        End Property

        ''' <summary>
        ''' Typed access to Rows. An index outside the row range throws IndexOutOfRangeException.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl_UserFrmLookupEditRow
            Get
                Return CType(Me.Rows(index), tbl_UserFrmLookupEditRow)
            End Get
        End Property

        ''' <summary>
        ''' The new row is detached. Its col_ID has no auto-numbering and must be set before the row
        ''' is added.
        ''' </summary>
        Public Function Newtbl_UserFrmLookupEditRow() As tbl_UserFrmLookupEditRow
            Return CType(Me.NewRow, tbl_UserFrmLookupEditRow)
        End Function

        ''' <summary>
        ''' Keeps clones and copies of this table typed.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_UserFrmLookupEditDataTable()
        End Function

        ''' <summary>
        ''' Makes every row of this table a tbl_UserFrmLookupEditRow, which the casts in Item rely
        ''' on.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl_UserFrmLookupEditRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_UserFrmLookupEditRow)
        End Function

        Private Sub InitClass()
            Me.columncol_ID = New Global.System.Data.DataColumn("col_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol_ID)
            Me.columncol_Name = New Global.System.Data.DataColumn("col_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol_Name)
            Me.columncol_Title = New Global.System.Data.DataColumn("col_Title", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol_Title)
            ' Unlike the other two tables, this one declares no unique constraint, auto-increment
            ' or read-only flag on col_ID. The only rule is that col_ID may not be DBNull, so the
            ' caller supplies it and duplicate values are accepted.
            Me.columncol_ID.AllowDBNull = False
        End Sub
    End Class

    Partial Public Class tbl_UserFrmLookupEditRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' The row's typed table, cast once in the constructor for the accessors below.
        ''' </summary>
        Private tabletbl_UserFrmLookupEdit As tbl_UserFrmLookupEditDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_UserFrmLookupEdit = CType(Me.Table, tbl_UserFrmLookupEditDataTable)
        End Sub

        Public Property col_ID() As Integer
            Get
                ' Read without a null check, because col_ID may not be DBNull. Since the column is
                ' not read-only, the setter can change it at any time.
                Return CType(Me(Me.tabletbl_UserFrmLookupEdit.col_IDColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabletbl_UserFrmLookupEdit.col_IDColumn) = value
            End Set
        End Property

        Public Property col_Name() As String
            Get
                ' A DBNull name is rethrown as StrongTypingException. Test Iscol_NameNull first.
                Try
                    Return CType(Me(Me.tabletbl_UserFrmLookupEdit.col_NameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'col_Name' in table 'tbl_UserFrmLookupEdit' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabletbl_UserFrmLookupEdit.col_NameColumn) = value
            End Set
        End Property

        Public Property col_Title() As String
            Get
                ' A DBNull title is rethrown as StrongTypingException. Test Iscol_TitleNull first.
                Try
                    Return CType(Me(Me.tabletbl_UserFrmLookupEdit.col_TitleColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'col_Title' in table 'tbl_UserFrmLookupEdit' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabletbl_UserFrmLookupEdit.col_TitleColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' col_Name and col_Title are the two columns of this table that allow DBNull, and these
        ''' tests guard their getters.
        ''' </summary>
        Public Function Iscol_NameNull() As Boolean
            Return Me.IsNull(Me.tabletbl_UserFrmLookupEdit.col_NameColumn)
        End Function

        Public Function Iscol_TitleNull() As Boolean
            Return Me.IsNull(Me.tabletbl_UserFrmLookupEdit.col_TitleColumn)
        End Function

    End Class

End Class
