Option Strict Off
Option Explicit On

Partial Public Class UserDataSet
    Inherits Global.System.Data.DataSet
    Implements ITableUpdate
    
    Partial Public Class tbl_UserDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_UserRow)
        Implements ITableValidate, IDevExpressValidate
        
        Private m_SuspendValidation As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As UserDataSet = New UserDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tbl_UserDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
        
        Public Shared m_SkipValidation As Boolean = False

        Private WithEvents m_Validator As CommonValidate

        Private Sub tbl_UserDataTable_ColumnChanging(ByVal sender As Object, ByVal e As System.Data.DataColumnChangeEventArgs)
            If m_SuspendValidation Or e.Row.RowState = DataRowState.Deleted Then
                Return
            End If

            IsColumnValid(e.ProposedValue, e.Column.ColumnName, DirectCast(e.Row, tbl_UserRow))
        End Sub

        Private Sub tbl_UserDataTable_TableNewRow(ByVal sender As Object, ByVal e As System.Data.DataTableNewRowEventArgs)
            SetDefaultValues(DirectCast(e.Row, tbl_UserRow))

        End Sub
        Public Sub SetDefaultValues(ByVal row As tbl_UserRow)
            row.col_LanguageCode = LookupSystem.LanguageCode
            row.col_Password = ""
            row.col_IsUsingTimeReservation = 0
            row.col_IsResponsiblePersonal = 0
        End Sub
        Private Function IsColumnValid(ByVal valueToValidate As Object, ByVal columnName As String, ByVal row As tbl_UserRow, Optional ByVal valueArg As ValueUpdatedEventArgs = Nothing) As Boolean
            If columnName.Equals(col_VetDepNoColumn.ColumnName) And tbl_UserDataTable.m_SkipValidation = True Then
                CommonValidate.ClearError(row)
                Return True
            End If
            If m_Validator Is Nothing Then
                m_Validator = New CommonValidate
                m_Validator.AddNotNullCol(col_UserNameColumn.ColumnName, "NameRequired")
                m_Validator.AddUniqueCol(col_UserNameColumn.ColumnName, "NameExists")
                m_Validator(col_VetDepNoColumn.ColumnName, "VetDepNo", CommonValidate.CharLength.Exact) = 4
            End If
            m_Validator.CurrentRow = row
            m_Validator.CurrentCol = columnName
            m_Validator.CurrentValue = valueToValidate
            Return m_Validator.Validate(Nothing)
        End Function

        Public Function ValidateUser(ByVal row As tbl_UserRow, Optional ByVal showException As Boolean = True) As Boolean
            If m_SuspendValidation Then
                Return False
            End If

            For Each col As DataColumn In Columns
                IsColumnValid(row.Item(col.ColumnName), col.ColumnName, row)
            Next

            If row.HasErrors And showException Then
                Throw New TorriTixException(row.RowError)
            End If

            Return row.HasErrors
        End Function
        Public Property SuspendValidation() As Boolean Implements ITableValidate.SuspendValidation
            Get
                Return m_SuspendValidation
            End Get
            Set(ByVal value As Boolean)
                m_SuspendValidation = value
            End Set
        End Property


        Public Function ValidateTable(ByVal row As DataRow, Optional ByVal showException As Boolean = True) As Boolean Implements ITableValidate.ValidateTable
            Return ValidateUser(DirectCast(row, tbl_UserRow), showException)
        End Function
        Public Sub DevExCtrl_ColumnChange(ByVal columnName As String, ByVal valueToValidate As Object, ByVal row As System.Data.DataRow, ByVal valueArg As ValueUpdatedEventArgs) Implements IDevExpressValidate.DevExCtrl_ColumnChange
        End Sub

        Private Sub m_Validator_CheckUnique(ByVal sender As Object, ByVal e As ValueUpdatedEventArgs) Handles m_Validator.CheckUnique
            If CommonValidate.CheckIfExist(e.NewValue, "tbl_User", col_UserNameColumn.ColumnName, e.Row.Item(col_IDColumn.ColumnName).ToString, e.Row, "NameExists", col_IDColumn.ColumnName, True, False, "", False) = True Then
                e.ReturnValue = True
            End If
        End Sub

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class tbl_UserAccountClientDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_UserAccountClientRow)
        Implements ITableValidate, IXtraGridValidate

        Private columncol_ID As Global.System.Data.DataColumn

        Private columncol_AccountClientID As Global.System.Data.DataColumn

        Private columncol_DepartmentID As Global.System.Data.DataColumn

        Private columncol_RefUserID As Global.System.Data.DataColumn

        Private columncol_UserID As Global.System.Data.DataColumn

        Private columncol_IsSaleAllowed As Global.System.Data.DataColumn

        Private m_SuspendValidation As Boolean = False

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "tbl_UserAccountClient"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property col_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncol_ID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property col_AccountClientIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncol_AccountClientID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property col_DepartmentIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncol_DepartmentID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property col_RefUserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncol_RefUserID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property col_UserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncol_UserID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property col_IsSaleAllowedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncol_IsSaleAllowed
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl_UserAccountClientRow
            Get
                Return CType(Me.Rows(index), tbl_UserAccountClientRow)
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event tbl_UserAccountClientRowChanging As tbl_UserAccountClientRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event tbl_UserAccountClientRowChanged As tbl_UserAccountClientRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event tbl_UserAccountClientRowDeleting As tbl_UserAccountClientRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event tbl_UserAccountClientRowDeleted As tbl_UserAccountClientRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Sub Addtbl_UserAccountClientRow(ByVal row As tbl_UserAccountClientRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Function Addtbl_UserAccountClientRow( _
                    ByVal col_AccountClientID As Integer, _
                    ByVal col_DepartmentID As Integer, _
                    ByVal parenttbl_UserRowByFK_tbl_UserAccountClient_tbl_User As tbl_UserRow, _
                    ByVal col_UserID As Integer, _
                    ByVal col_IsSaleAllowed As Integer) As tbl_UserAccountClientRow
            Dim rowtbl_UserAccountClientRow As tbl_UserAccountClientRow = CType(Me.NewRow, tbl_UserAccountClientRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, col_AccountClientID, col_DepartmentID, Nothing, col_UserID, col_IsSaleAllowed}
            If (Not (parenttbl_UserRowByFK_tbl_UserAccountClient_tbl_User) Is Nothing) Then
                columnValuesArray(3) = parenttbl_UserRowByFK_tbl_UserAccountClient_tbl_User(0)
            End If
            rowtbl_UserAccountClientRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl_UserAccountClientRow)
            Return rowtbl_UserAccountClientRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function FindBycol_ID(ByVal col_ID As Integer) As tbl_UserAccountClientRow
            Return CType(Me.Rows.Find(New Object() {col_ID}), tbl_UserAccountClientRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl_UserAccountClientDataTable = CType(MyBase.Clone, tbl_UserAccountClientDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_UserAccountClientDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub InitVars()
            Me.columncol_ID = MyBase.Columns("col_ID")
            Me.columncol_AccountClientID = MyBase.Columns("col_AccountClientID")
            Me.columncol_DepartmentID = MyBase.Columns("col_DepartmentID")
            Me.columncol_RefUserID = MyBase.Columns("col_RefUserID")
            Me.columncol_UserID = MyBase.Columns("col_UserID")
            Me.columncol_IsSaleAllowed = MyBase.Columns("col_IsSaleAllowed")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitClass()
            Me.columncol_ID = New Global.System.Data.DataColumn("col_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol_ID)
            Me.columncol_AccountClientID = New Global.System.Data.DataColumn("col_AccountClientID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol_AccountClientID)
            Me.columncol_DepartmentID = New Global.System.Data.DataColumn("col_DepartmentID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol_DepartmentID)
            Me.columncol_RefUserID = New Global.System.Data.DataColumn("col_RefUserID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol_RefUserID)
            Me.columncol_UserID = New Global.System.Data.DataColumn("col_UserID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol_UserID)
            Me.columncol_IsSaleAllowed = New Global.System.Data.DataColumn("col_IsSaleAllowed", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol_IsSaleAllowed)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columncol_ID}, True))
            Me.columncol_ID.AutoIncrement = True
            Me.columncol_ID.AllowDBNull = False
            Me.columncol_ID.ReadOnly = True
            Me.columncol_ID.Unique = True
            Me.columncol_AccountClientID.AllowDBNull = False
            Me.columncol_DepartmentID.AllowDBNull = False
            Me.columncol_RefUserID.AllowDBNull = False
            Me.columncol_IsSaleAllowed.AllowDBNull = False
            Me.columncol_IsSaleAllowed.DefaultValue = CType(1, Integer)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function Newtbl_UserAccountClientRow() As tbl_UserAccountClientRow
            Return CType(Me.NewRow, tbl_UserAccountClientRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl_UserAccountClientRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_UserAccountClientRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tbl_UserAccountClientRowChangedEvent) Is Nothing) Then
                RaiseEvent tbl_UserAccountClientRowChanged(Me, New tbl_UserAccountClientRowChangeEvent(CType(e.Row, tbl_UserAccountClientRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tbl_UserAccountClientRowChangingEvent) Is Nothing) Then
                RaiseEvent tbl_UserAccountClientRowChanging(Me, New tbl_UserAccountClientRowChangeEvent(CType(e.Row, tbl_UserAccountClientRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tbl_UserAccountClientRowDeletedEvent) Is Nothing) Then
                RaiseEvent tbl_UserAccountClientRowDeleted(Me, New tbl_UserAccountClientRowChangeEvent(CType(e.Row, tbl_UserAccountClientRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tbl_UserAccountClientRowDeletingEvent) Is Nothing) Then
                RaiseEvent tbl_UserAccountClientRowDeleting(Me, New tbl_UserAccountClientRowChangeEvent(CType(e.Row, tbl_UserAccountClientRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub Removetbl_UserAccountClientRow(ByVal row As tbl_UserAccountClientRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As UserDataSet = New UserDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tbl_UserAccountClientDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function

        Private WithEvents m_Validator As CommonValidate

        Public Sub XtraGrid_ColumnChange(ByVal columnName As String, ByVal valueToValidate As Object, ByVal row As System.Data.DataRow, ByVal valueArg As ValueUpdatedEventArgs) Implements IXtraGridValidate.XtraGrid_ColumnChange
            If m_SuspendValidation Or row.RowState = DataRowState.Deleted Then
                Return
            End If
            IsColumnValid(valueToValidate, columnName, DirectCast(row, tbl_UserAccountClientRow), valueArg)
        End Sub

    End Class

End Class
