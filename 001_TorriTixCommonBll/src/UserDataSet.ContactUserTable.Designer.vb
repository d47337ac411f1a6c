Option Strict Off
Option Explicit On

Partial Public Class UserDataSet
    Inherits Global.System.Data.DataSet
    Implements ITableUpdate
    
    Partial Public Class tbl_UserAccountClientDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_UserAccountClientRow)
        Implements ITableValidate, IXtraGridValidate
        
        Private Function IsColumnValid(ByVal valueToValidate As Object, ByVal columnName As String, ByVal row As tbl_UserAccountClientRow, Optional ByVal valueArg As ValueUpdatedEventArgs = Nothing) As Boolean
            If m_Validator Is Nothing Then
                m_Validator = New CommonValidate
                m_Validator.AddNotNullCol(Me.col_AccountClientIDColumn.ColumnName, "AccountClientRequired")
                m_validator.AddNotNullCol(Me.col_DepartmentIDColumn.ColumnName, "DepartmentRequired")
                m_validator.AddNotNullCol(Me.col_RefUserIDColumn.ColumnName, "UserRequired")
            End If
            ''check unique of useraccountclient 
            If columnName.Equals(Me.col_RefUserIDColumn.ColumnName) AndAlso valueToValidate IsNot Nothing AndAlso valueToValidate IsNot System.DBNull.Value AndAlso Not row.IsNull(Me.col_AccountClientIDColumn.ColumnName) AndAlso Not row.IsNull(Me.col_DepartmentIDColumn.ColumnName) Then
                Me.CheckUnique(row.col_AccountClientID, row.col_DepartmentID, valueToValidate, row)
            ElseIf columnName.Equals(Me.col_DepartmentIDColumn.ColumnName) AndAlso valueToValidate IsNot Nothing AndAlso valueToValidate IsNot System.DBNull.Value AndAlso (Not row.IsNull("col_AccountClientID") And Not row.IsNull("col_RefUserID")) Then
                Me.CheckUnique(row.col_AccountClientID, valueToValidate, row.col_RefUserID, row)
            Else
                m_Validator.CurrentRow = row
                m_Validator.CurrentCol = columnName
                m_Validator.CurrentValue = valueToValidate
                Return m_Validator.Validate(valueArg)
            End If
        End Function
        
        Private Sub CheckUnique(ByVal pAccountClientId As Integer, ByVal pDepartmentID As Integer, ByVal pRefUserId As Integer, ByVal row As tbl_UserAccountClientRow)
            Dim dataSet As UserDataSet = New UserDataSet()
            Dim isDuplicated As Boolean = dataSet.CheckDuplicate(pAccountClientId, pDepartmentID, pRefUserId)
            If isDuplicated Then
                CommonValidate.SetRowError(row, col_DepartmentIDColumn.ColumnName, LanguageLib.GetText("UniqueUserPerDepartment", DevTypes.ResourcesType.Text))
                CommonValidate.SetRowError(row, col_RefUserIDColumn.ColumnName, LanguageLib.GetText("UniqueUserPerDepartment", DevTypes.ResourcesType.Text))
            Else
                CommonValidate.SetRowError(row, col_DepartmentIDColumn.ColumnName, "")
                CommonValidate.SetRowError(row, col_RefUserIDColumn.ColumnName, "")
            End If
        End Sub
        
        Public Function ValidateUserAccountClient(ByVal row As tbl_UserAccountClientRow, Optional ByVal showException As Boolean = True) As Boolean
            If m_SuspendValidation Then Return False
            For Each column As Global.System.Data.DataColumn In Me.Columns
                IsColumnValid(row.Item(column.ColumnName), column.ColumnName, row)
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
            Set
                m_SuspendValidation = value
            End Set
        End Property
        
        Public Overloads Function ValidateTable(ByVal row As Global.System.Data.DataRow, Optional ByVal showException As Boolean = True) As Boolean Implements ITableValidate.ValidateTable
            Return Me.ValidateUserAccountClient(CType(row, tbl_UserAccountClientRow), showException)
        End Function
        
        Public Sub XtraGrid_RowChange(ByVal row As Object) Implements IXtraGridValidate.XtraGrid_RowChange
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class tbl_ContactUserDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_ContactUserRow)
        Implements ITableValidate, IXtraGridValidate
        
        Private columncol_ID As Global.System.Data.DataColumn
        
        Private columncol_RefUserID As Global.System.Data.DataColumn
        
        Private columncol_ContactTypeID As Global.System.Data.DataColumn
        
        Private columncol_ContactValue As Global.System.Data.DataColumn
        
        Private columncol_Comment As Global.System.Data.DataColumn
        
        Private columncol_IsSMSSendingError As Global.System.Data.DataColumn
        
        Private columncol_IsUsingSMS As Global.System.Data.DataColumn
        
        Private columncol_UserID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl_ContactUser"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property col_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncol_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property col_RefUserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncol_RefUserID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property col_ContactTypeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncol_ContactTypeID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property col_ContactValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncol_ContactValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property col_CommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncol_Comment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property col_IsSMSSendingErrorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncol_IsSMSSendingError
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property col_IsUsingSMSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncol_IsUsingSMS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property col_UserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncol_UserID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl_ContactUserRow
            Get
                Return CType(Me.Rows(index),tbl_ContactUserRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tbl_ContactUserRowChanging As tbl_ContactUserRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tbl_ContactUserRowChanged As tbl_ContactUserRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tbl_ContactUserRowDeleting As tbl_ContactUserRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tbl_ContactUserRowDeleted As tbl_ContactUserRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addtbl_ContactUserRow(ByVal row As tbl_ContactUserRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addtbl_ContactUserRow(ByVal parenttbl_UserRowByFK_tbl_ContactUser_tbl_User As tbl_UserRow, ByVal col_ContactTypeID As Integer, ByVal col_ContactValue As String, ByVal col_Comment As String, ByVal col_IsSMSSendingError As Integer, ByVal col_IsUsingSMS As Integer, ByVal col_UserID As Integer) As tbl_ContactUserRow
            Dim rowtbl_ContactUserRow As tbl_ContactUserRow = CType(Me.NewRow,tbl_ContactUserRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, col_ContactTypeID, col_ContactValue, col_Comment, col_IsSMSSendingError, col_IsUsingSMS, col_UserID}
            If (Not (parenttbl_UserRowByFK_tbl_ContactUser_tbl_User) Is Nothing) Then
                columnValuesArray(1) = parenttbl_UserRowByFK_tbl_ContactUser_tbl_User(0)
            End If
            rowtbl_ContactUserRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl_ContactUserRow)
            Return rowtbl_ContactUserRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBycol_ID(ByVal col_ID As Integer) As tbl_ContactUserRow
            Return CType(Me.Rows.Find(New Object() {col_ID}),tbl_ContactUserRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl_ContactUserDataTable = CType(MyBase.Clone,tbl_ContactUserDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_ContactUserDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columncol_ID = MyBase.Columns("col_ID")
            Me.columncol_RefUserID = MyBase.Columns("col_RefUserID")
            Me.columncol_ContactTypeID = MyBase.Columns("col_ContactTypeID")
            Me.columncol_ContactValue = MyBase.Columns("col_ContactValue")
            Me.columncol_Comment = MyBase.Columns("col_Comment")
            Me.columncol_IsSMSSendingError = MyBase.Columns("col_IsSMSSendingError")
            Me.columncol_IsUsingSMS = MyBase.Columns("col_IsUsingSMS")
            Me.columncol_UserID = MyBase.Columns("col_UserID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columncol_ID = New Global.System.Data.DataColumn("col_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol_ID)
            Me.columncol_RefUserID = New Global.System.Data.DataColumn("col_RefUserID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol_RefUserID)
            Me.columncol_ContactTypeID = New Global.System.Data.DataColumn("col_ContactTypeID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol_ContactTypeID)
            Me.columncol_ContactValue = New Global.System.Data.DataColumn("col_ContactValue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol_ContactValue)
            Me.columncol_Comment = New Global.System.Data.DataColumn("col_Comment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol_Comment)
            Me.columncol_IsSMSSendingError = New Global.System.Data.DataColumn("col_IsSMSSendingError", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol_IsSMSSendingError)
            Me.columncol_IsUsingSMS = New Global.System.Data.DataColumn("col_IsUsingSMS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol_IsUsingSMS)
            Me.columncol_UserID = New Global.System.Data.DataColumn("col_UserID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol_UserID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columncol_ID}, true))
            Me.columncol_ID.AutoIncrement = true
            Me.columncol_ID.AutoIncrementSeed = -1
            Me.columncol_ID.AutoIncrementStep = -1
            Me.columncol_ID.AllowDBNull = false
            Me.columncol_ID.ReadOnly = true
            Me.columncol_ID.Unique = true
            Me.columncol_RefUserID.AllowDBNull = false
            Me.columncol_ContactTypeID.AllowDBNull = false
            Me.columncol_ContactValue.AllowDBNull = false
            Me.columncol_ContactValue.MaxLength = 100
            Me.columncol_Comment.MaxLength = 200
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newtbl_ContactUserRow() As tbl_ContactUserRow
            Return CType(Me.NewRow,tbl_ContactUserRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl_ContactUserRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_ContactUserRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tbl_ContactUserRowChangedEvent) Is Nothing) Then
                RaiseEvent tbl_ContactUserRowChanged(Me, New tbl_ContactUserRowChangeEvent(CType(e.Row,tbl_ContactUserRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tbl_ContactUserRowChangingEvent) Is Nothing) Then
                RaiseEvent tbl_ContactUserRowChanging(Me, New tbl_ContactUserRowChangeEvent(CType(e.Row,tbl_ContactUserRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tbl_ContactUserRowDeletedEvent) Is Nothing) Then
                RaiseEvent tbl_ContactUserRowDeleted(Me, New tbl_ContactUserRowChangeEvent(CType(e.Row,tbl_ContactUserRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tbl_ContactUserRowDeletingEvent) Is Nothing) Then
                RaiseEvent tbl_ContactUserRowDeleting(Me, New tbl_ContactUserRowChangeEvent(CType(e.Row,tbl_ContactUserRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removetbl_ContactUserRow(ByVal row As tbl_ContactUserRow)
            Me.Rows.Remove(row)
        End Sub
        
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
            attribute2.FixedValue = "tbl_ContactUserDataTable"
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
        
        Private m_Validator As CommonValidate
        
        Public Sub XtraGrid_ColumnChange(ByVal columnName As String, ByVal valueToValidate As Object, ByVal row As Global.System.Data.DataRow, ByVal valueArg As ValueUpdatedEventArgs) Implements IXtraGridValidate.XtraGrid_ColumnChange
            If (m_SuspendValidation Or row.RowState = Global.System.Data.DataRowState.Deleted) Then Return
            Me.IsColumnValid(valueToValidate, columnName, CType(row, tbl_ContactUserRow), valueArg)
        End Sub
        
        Public Function IsValidPhoneNumber(ByVal strPhone As String) As Boolean
            Dim regexstr As String = ""
            Dim strLang As String = LanguageLib.Languagecode
            If (strLang = "no") Or (strLang = "en") Then
                regexstr = "\b\d{8}"
            End If
            Return MatchString(strPhone, regexstr)
        End Function
        
        Public Function IsValidEmailAddress(ByVal strEmail As String) As Boolean
            'OK det er alltid verdt å tenke nytt. A valid email address looks like something@something.something,
            'Rekkefølgen er viktig: Først alle unntatt mellomrom, deretter '@', deretter alle unntatt mellomrom,
            'så '.' og til sist alle unntatt mellomrom. Poenget er ikke at adressen er virkelig, men at den er
            'syntaktisk riktig.
            Dim regexstr As String = "\S+@\S+\.\S+"
            Return MatchString(strEmail, regexstr)
        End Function
        
        Public Function MatchString(ByVal str As String, ByVal regexstr As String) As Boolean
            str = str.Trim()
            Dim validator As New System.Text.RegularExpressions.Regex(regexstr)
            Return validator.IsMatch(str)
        End Function
        
        Private Function IsColumnValid(ByVal valueToValidate As Object, ByVal columnName As String, ByVal row As tbl_ContactUserRow, Optional ByVal valueArg As ValueUpdatedEventArgs = Nothing) As Boolean
            
            If m_Validator Is Nothing Then
                m_Validator = New CommonValidate
                m_Validator.AddNotNullCol(Me.col_ContactTypeIDColumn.ColumnName, "ContactTypeRequired")
                m_validator.AddNotNullCol(Me.col_ContactValueColumn.ColumnName, "ContactValueRequired")
            End If
            m_Validator.CurrentRow = row
            m_Validator.CurrentCol = columnName
            m_Validator.CurrentValue = valueToValidate
            Return m_Validator.Validate(valueArg)
        End Function
        
        Public Function ValidateContactUser(ByVal row As tbl_ContactUserRow, Optional ByVal showException As Boolean = True) As Boolean
            If m_SuspendValidation Then Return False
            For Each column As Global.System.Data.DataColumn In Me.Columns
                IsColumnValid(row.Item(column.ColumnName), column.ColumnName, row)
            Next
            If row.HasErrors And showException Then
                Throw New TorriTixException(row.RowError)
            End If
            Return row.HasErrors
        End Function
        
        Private m_SuspendValidation As Boolean = False
        
        Public Property SuspendValidation() As Boolean Implements ITableValidate.SuspendValidation
            Get
                Return m_SuspendValidation
            End Get
            Set
                m_SuspendValidation = value
            End Set
        End Property
        
        Public Overloads Function ValidateTable(ByVal row As Global.System.Data.DataRow, Optional ByVal showException As Boolean = True) As Boolean Implements ITableValidate.ValidateTable
            Return Me.ValidateContactUser(CType(row, tbl_ContactUserRow), showException)
        End Function
        
        Public Sub XtraGrid_RowChange(ByVal row As Object) Implements IXtraGridValidate.XtraGrid_RowChange
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tbl_UserLoginRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_UserLogin As tbl_UserLoginDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_UserLogin = CType(Me.Table,tbl_UserLoginDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property col_ID() As Integer
            Get
                Return CType(Me(Me.tabletbl_UserLogin.col_IDColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_UserLogin.col_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property col_ComputerName() As String
            Get
                Return CType(Me(Me.tabletbl_UserLogin.col_ComputerNameColumn),String)
            End Get
            Set
                Me(Me.tabletbl_UserLogin.col_ComputerNameColumn) = value
            End Set
        End Property
    End Class
    
End Class
