Imports TorriTix.Common.Bll.UserDataSetTableAdapters

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("UserDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class UserDataSet
    Inherits Global.System.Data.DataSet
    Implements ITableUpdate
    
    Private tabletbl_UserLogin As tbl_UserLoginDataTable
    
    Private tabletbl_Country As tbl_CountryDataTable
    
    Private tabletbl_User As tbl_UserDataTable
    
    Private tabletbl_UserAccountClient As tbl_UserAccountClientDataTable
    
    Private tabletbl_ContactUser As tbl_ContactUserDataTable
    
    Private relationFK_tbl_UserAccountClient_tbl_User As Global.System.Data.DataRelation
    
    Private relationFK_tbl_ContactUser_tbl_User As Global.System.Data.DataRelation
    
    Private relationFK_tbl_User_tbl_Country As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    Private m_ContactUserAdapter As tbl_ContactUserTableAdapter = New tbl_ContactUserTableAdapter()
    
    Private m_UserAccountClientAdapter As tbl_UserAccountClientTableAdapter = New tbl_UserAccountClientTableAdapter()
    
    Private m_UserAdapter As tbl_UserTableAdapter = New tbl_UserTableAdapter()
    
    Private m_UserLoginAdapter As tbl_UserLoginTableAdapter = New tbl_UserLoginTableAdapter()
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
        Me.InitExpressions
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.ExcludeSchema) Then
                Me.InitExpressions
            End If
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("tbl_UserLogin")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_UserLoginDataTable(ds.Tables("tbl_UserLogin")))
            End If
            If (Not (ds.Tables("tbl_Country")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_CountryDataTable(ds.Tables("tbl_Country")))
            End If
            If (Not (ds.Tables("tbl_User")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_UserDataTable(ds.Tables("tbl_User")))
            End If
            If (Not (ds.Tables("tbl_UserAccountClient")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_UserAccountClientDataTable(ds.Tables("tbl_UserAccountClient")))
            End If
            If (Not (ds.Tables("tbl_ContactUser")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_ContactUserDataTable(ds.Tables("tbl_ContactUser")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            Me.InitExpressions
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_UserLogin() As tbl_UserLoginDataTable
        Get
            Return Me.tabletbl_UserLogin
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_Country() As tbl_CountryDataTable
        Get
            Return Me.tabletbl_Country
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_User() As tbl_UserDataTable
        Get
            Return Me.tabletbl_User
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_UserAccountClient() As tbl_UserAccountClientDataTable
        Get
            Return Me.tabletbl_UserAccountClient
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_ContactUser() As tbl_ContactUserDataTable
        Get
            Return Me.tabletbl_ContactUser
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As UserDataSet = CType(MyBase.Clone,UserDataSet)
        cln.InitVars
        cln.InitExpressions
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("tbl_UserLogin")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_UserLoginDataTable(ds.Tables("tbl_UserLogin")))
            End If
            If (Not (ds.Tables("tbl_Country")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_CountryDataTable(ds.Tables("tbl_Country")))
            End If
            If (Not (ds.Tables("tbl_User")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_UserDataTable(ds.Tables("tbl_User")))
            End If
            If (Not (ds.Tables("tbl_UserAccountClient")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_UserAccountClientDataTable(ds.Tables("tbl_UserAccountClient")))
            End If
            If (Not (ds.Tables("tbl_ContactUser")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_ContactUserDataTable(ds.Tables("tbl_ContactUser")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tabletbl_UserLogin = CType(MyBase.Tables("tbl_UserLogin"),tbl_UserLoginDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_UserLogin) Is Nothing) Then
                Me.tabletbl_UserLogin.InitVars
            End If
        End If
        Me.tabletbl_Country = CType(MyBase.Tables("tbl_Country"),tbl_CountryDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_Country) Is Nothing) Then
                Me.tabletbl_Country.InitVars
            End If
        End If
        Me.tabletbl_User = CType(MyBase.Tables("tbl_User"),tbl_UserDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_User) Is Nothing) Then
                Me.tabletbl_User.InitVars
            End If
        End If
        Me.tabletbl_UserAccountClient = CType(MyBase.Tables("tbl_UserAccountClient"),tbl_UserAccountClientDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_UserAccountClient) Is Nothing) Then
                Me.tabletbl_UserAccountClient.InitVars
            End If
        End If
        Me.tabletbl_ContactUser = CType(MyBase.Tables("tbl_ContactUser"),tbl_ContactUserDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_ContactUser) Is Nothing) Then
                Me.tabletbl_ContactUser.InitVars
            End If
        End If
        Me.relationFK_tbl_UserAccountClient_tbl_User = Me.Relations("FK_tbl_UserAccountClient_tbl_User")
        Me.relationFK_tbl_ContactUser_tbl_User = Me.Relations("FK_tbl_ContactUser_tbl_User")
        Me.relationFK_tbl_User_tbl_Country = Me.Relations("FK_tbl_User_tbl_Country")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "UserDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/UserDataSet.xsd"
        Me.EnforceConstraints = false
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabletbl_UserLogin = New tbl_UserLoginDataTable()
        MyBase.Tables.Add(Me.tabletbl_UserLogin)
        Me.tabletbl_Country = New tbl_CountryDataTable()
        MyBase.Tables.Add(Me.tabletbl_Country)
        Me.tabletbl_User = New tbl_UserDataTable(false)
        MyBase.Tables.Add(Me.tabletbl_User)
        Me.tabletbl_UserAccountClient = New tbl_UserAccountClientDataTable()
        MyBase.Tables.Add(Me.tabletbl_UserAccountClient)
        Me.tabletbl_ContactUser = New tbl_ContactUserDataTable()
        MyBase.Tables.Add(Me.tabletbl_ContactUser)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tbl_UserAccountClient_tbl_User", New Global.System.Data.DataColumn() {Me.tabletbl_User.col_IDColumn}, New Global.System.Data.DataColumn() {Me.tabletbl_UserAccountClient.col_RefUserIDColumn})
        Me.tabletbl_UserAccountClient.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.Cascade
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tbl_ContactUser_tbl_User", New Global.System.Data.DataColumn() {Me.tabletbl_User.col_IDColumn}, New Global.System.Data.DataColumn() {Me.tabletbl_ContactUser.col_RefUserIDColumn})
        Me.tabletbl_ContactUser.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.Cascade
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_tbl_UserAccountClient_tbl_User = New Global.System.Data.DataRelation("FK_tbl_UserAccountClient_tbl_User", New Global.System.Data.DataColumn() {Me.tabletbl_User.col_IDColumn}, New Global.System.Data.DataColumn() {Me.tabletbl_UserAccountClient.col_RefUserIDColumn}, false)
        Me.Relations.Add(Me.relationFK_tbl_UserAccountClient_tbl_User)
        Me.relationFK_tbl_ContactUser_tbl_User = New Global.System.Data.DataRelation("FK_tbl_ContactUser_tbl_User", New Global.System.Data.DataColumn() {Me.tabletbl_User.col_IDColumn}, New Global.System.Data.DataColumn() {Me.tabletbl_ContactUser.col_RefUserIDColumn}, false)
        Me.Relations.Add(Me.relationFK_tbl_ContactUser_tbl_User)
        Me.relationFK_tbl_User_tbl_Country = New Global.System.Data.DataRelation("FK_tbl_User_tbl_Country", New Global.System.Data.DataColumn() {Me.tabletbl_Country.col_CountryCodeColumn}, New Global.System.Data.DataColumn() {Me.tabletbl_User.col_LanguageCodeColumn}, false)
        Me.Relations.Add(Me.relationFK_tbl_User_tbl_Country)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetbl_UserLogin() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetbl_Country() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetbl_User() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetbl_UserAccountClient() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetbl_ContactUser() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As UserDataSet = New UserDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitExpressions()
        Me.tbl_User.col_UserNameDisplayedColumn.Expression = "col_UserName + ' - ' + col_name"
    End Sub
    
    Public Shared m_LDAPUserAdapter As tbl_UserTableAdapter = New tbl_UserTableAdapter()
    
    Public Shared m_LDAPUserDepartmentAdapter As tbl_UserAccountClientTableAdapter = New tbl_UserAccountClientTableAdapter()
    
    Public Event SetCaption As UserDataSet.SetCaptionEventHandler
    
    Public Event UserCloseForm As UserDataSet.UserCloseFormEventHandler
    
    Public Sub FillUserAll(Optional ByVal pTransaction As SqlClient.SqlTransaction = Nothing)
        
        Using mAdapter As New tbl_UserTableAdapter
            If pTransaction IsNot Nothing Then
                mAdapter.JoinTransaction(pTransaction)
            End If
            mAdapter.Fill(Me.tbl_User)
        End Using
        
    End Sub
    
    Public Sub FillByIsActive(Optional ByVal pTransaction As SqlClient.SqlTransaction = Nothing)
        
        Using mAdapter As New tbl_UserTableAdapter
            If pTransaction IsNot Nothing Then
                mAdapter.JoinTransaction(pTransaction)
            End If
            mAdapter.FillByIsActive(Me.tbl_User)
        End Using
        
    End Sub
    Public Function GetByIsActive(Optional ByVal pTransaction As SqlClient.SqlTransaction = Nothing) As tbl_UserDataTable
        
        Using mAdapter As New tbl_UserTableAdapter
            If pTransaction IsNot Nothing Then
                mAdapter.JoinTransaction(pTransaction)
            End If
            Return mAdapter.GetDataByIsActive
        End Using
        
    End Function
    Public Sub FillByResponsibleUserIsActive(Optional ByVal pTransaction As SqlClient.SqlTransaction = Nothing)
        
        Using mAdapter As New tbl_UserTableAdapter
            If pTransaction IsNot Nothing Then
                mAdapter.JoinTransaction(pTransaction)
            End If
            mAdapter.FillByResponsibleUserIsActive(Me.tbl_User)
        End Using
        
    End Sub
    Public Function GetByResponsibleUserIsActive(Optional ByVal pTransaction As SqlClient.SqlTransaction = Nothing) As tbl_UserDataTable
        
        Using mAdapter As New tbl_UserTableAdapter
            If pTransaction IsNot Nothing Then
                mAdapter.JoinTransaction(pTransaction)
            End If
            Return mAdapter.GetDataByResponsibleUserIsActive()
        End Using
        
    End Function
    Public Sub FillByEconomicResponsibleUserIsActive(Optional ByVal pTransaction As SqlClient.SqlTransaction = Nothing)
        
        Using mAdapter As New tbl_UserTableAdapter
            If pTransaction IsNot Nothing Then
                mAdapter.JoinTransaction(pTransaction)
            End If
            mAdapter.FillByEcomomicResponsibleUserIsActive(Me.tbl_User)
        End Using
        
    End Sub
    Public Function GetByEconomicResponsibleUserIsActive(Optional ByVal pTransaction As SqlClient.SqlTransaction = Nothing) As tbl_UserDataTable
        
        Using mAdapter As New tbl_UserTableAdapter
            If pTransaction IsNot Nothing Then
                mAdapter.JoinTransaction(pTransaction)
            End If
            Return mAdapter.GetDataByEcomomicResponsibleUserIsActive
        End Using
        
    End Function
    
    Public Sub FillUserByResponsibleUsers()
        
        m_UserAdapter.FillByResponsibleUser(Me.tbl_User)
        
    End Sub
    Public Sub FillUserByEconomicResponsible()
        
        m_UserAdapter.FillByEconomicResponsibleUser(Me.tbl_User)
        
    End Sub
    Public Sub FillUserByUserID(ByVal pID As Integer)
        
        m_UserAdapter.FillUserByUserID(Me.tbl_User, pID)
        
    End Sub
    Public Sub FillUserByResponsibleUsersWithPrescriptionNo()
        
        m_UserAdapter.FillByResponsibleAndHasPrescriptionNo(Me.tbl_User)
        
    End Sub
    Public Function UserLanguageCode(ByVal vID As Integer) As String
        
        Return m_UserAdapter.GetLanguageCode(vID)
        
    End Function
    Public Sub FillUserAccountClientByIdUserDepartment(ByVal pUserId As Integer, ByVal pDepartmentID As Integer, ByVal pId As Integer)
        m_UserAccountClientAdapter.FillByIdUserDepartment(Me.tbl_UserAccountClient, pUserId, pDepartmentID, pId)
    End Sub
    Public Sub FillUserAccountClientByIdUserDepartmentSaleAlloewd(ByVal pUserId As Integer, ByVal pDepartmentID As Integer, ByVal pId As Integer)
        Using mAdapter As New tbl_UserAccountClientTableAdapter
            mAdapter.FillByIDUserDepartmentAccountClientSaleAllowed(Me.tbl_UserAccountClient, pUserId, pDepartmentID, pId)
        End Using
        
    End Sub
    Public Sub FillUserAccountClientByIdUserSaleAllowed(ByVal pUserId As Integer)
        Using mAdapter As New tbl_UserAccountClientTableAdapter
            mAdapter.FillByUserIDSaleAllowed(Me.tbl_UserAccountClient, pUserId)
        End Using
    End Sub
End Class
