Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("UserFrmGroupNameDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class UserFrmGroupNameDataSet
    Inherits Global.System.Data.DataSet
    Implements ITableUpdate

    Private tabletbl_UserFormGroupForms As tbl_UserFormGroupFormsDataTable

    Private tabletbl_UserFormGroupName As tbl_UserFormGroupNameDataTable

    Private relationFK_tbl_UserFormGroupName_tbl_UserFormGroupForms As Global.System.Data.DataRelation

    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Sub New()
        MyBase.New()
        Me.BeginInit()
        Me.InitClass()
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, False)
        If (Me.IsBinarySerialized(info, context) = True) Then
            Me.InitVars(False)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("tbl_UserFormGroupForms")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_UserFormGroupFormsDataTable(ds.Tables("tbl_UserFormGroupForms")))
            End If
            If (Not (ds.Tables("tbl_UserFormGroupName")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_UserFormGroupNameDataTable(ds.Tables("tbl_UserFormGroupName")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property tbl_UserFormGroupForms() As tbl_UserFormGroupFormsDataTable
        Get
            Return Me.tabletbl_UserFormGroupForms
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property tbl_UserFormGroupName() As tbl_UserFormGroupNameDataTable
        Get
            Return Me.tabletbl_UserFormGroupName
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.BrowsableAttribute(True), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)> _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set(ByVal value As Global.System.Data.SchemaSerializationMode)
            Me._schemaSerializationMode = value
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit()
        Me.InitClass()
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As UserFrmGroupNameDataSet = CType(MyBase.Clone, UserFrmGroupNameDataSet)
        cln.InitVars()
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset()
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("tbl_UserFormGroupForms")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_UserFormGroupFormsDataTable(ds.Tables("tbl_UserFormGroupForms")))
            End If
            If (Not (ds.Tables("tbl_UserFormGroupName")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_UserFormGroupNameDataTable(ds.Tables("tbl_UserFormGroupName")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXml(reader)
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tabletbl_UserFormGroupForms = CType(MyBase.Tables("tbl_UserFormGroupForms"), tbl_UserFormGroupFormsDataTable)
        If (initTable = True) Then
            If (Not (Me.tabletbl_UserFormGroupForms) Is Nothing) Then
                Me.tabletbl_UserFormGroupForms.InitVars()
            End If
        End If
        Me.tabletbl_UserFormGroupName = CType(MyBase.Tables("tbl_UserFormGroupName"), tbl_UserFormGroupNameDataTable)
        If (initTable = True) Then
            If (Not (Me.tabletbl_UserFormGroupName) Is Nothing) Then
                Me.tabletbl_UserFormGroupName.InitVars()
            End If
        End If
        Me.relationFK_tbl_UserFormGroupName_tbl_UserFormGroupForms = Me.Relations("FK_tbl_UserFormGroupName_tbl_UserFormGroupForms")
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Sub InitClass()
        Me.DataSetName = "UserFrmGroupNameDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/UserFrmGroupNameDataSet.xsd"
        Me.EnforceConstraints = True
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabletbl_UserFormGroupForms = New tbl_UserFormGroupFormsDataTable()
        MyBase.Tables.Add(Me.tabletbl_UserFormGroupForms)
        Me.tabletbl_UserFormGroupName = New tbl_UserFormGroupNameDataTable()
        MyBase.Tables.Add(Me.tabletbl_UserFormGroupName)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tbl_UserFormGroupName_tbl_UserFormGroupForms", New Global.System.Data.DataColumn() {Me.tabletbl_UserFormGroupName.col_IDColumn}, New Global.System.Data.DataColumn() {Me.tabletbl_UserFormGroupForms.col_UserFrmGroupIDColumn})
        Me.tabletbl_UserFormGroupForms.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.Cascade
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_tbl_UserFormGroupName_tbl_UserFormGroupForms = New Global.System.Data.DataRelation("FK_tbl_UserFormGroupName_tbl_UserFormGroupForms", New Global.System.Data.DataColumn() {Me.tabletbl_UserFormGroupName.col_IDColumn}, New Global.System.Data.DataColumn() {Me.tabletbl_UserFormGroupForms.col_UserFrmGroupIDColumn}, False)
        Me.Relations.Add(Me.relationFK_tbl_UserFormGroupName_tbl_UserFormGroupForms)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializetbl_UserFormGroupForms() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializetbl_UserFormGroupName() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As UserFrmGroupNameDataSet = New UserFrmGroupNameDataSet()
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
                    schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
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

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Delegate Sub tbl_UserFormGroupFormsRowChangeEventHandler(ByVal sender As Object, ByVal e As tbl_UserFormGroupFormsRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Delegate Sub tbl_UserFormGroupNameRowChangeEventHandler(ByVal sender As Object, ByVal e As tbl_UserFormGroupNameRowChangeEvent)

    Private m_UserFrmGroupNameAdapter As New Global.TorriTix.Common.Bll.UserFrmGroupNameDataSetTableAdapters.tbl_UserFormGroupNameTableAdapter

    Private m_UserFrmGroupFormsAdapter As New Global.TorriTix.Common.Bll.UserFrmGroupNameDataSetTableAdapters.tbl_UserFormGroupFormsTableAdapter

    ''' <summary>
    ''' Plní tabulku s uživatelskými skupinami
    ''' </summary>
    Public Sub FillByAll()
        m_UserFrmGroupNameAdapter.FillByAll(Me.tbl_UserFormGroupName)
    End Sub

    ''' <summary>
    ''' Plní tabulku s formuláři pro danou uživatelskou skupinu
    ''' </summary>
    ''' <param name="groupId">id uživatelské skupiny, jejíž formuláře plním</param>
    Public Sub FillByFormGroupID(ByVal groupId As Integer)
        m_UserFrmGroupFormsAdapter.FillByFrmGroupID(Me.tbl_UserFormGroupForms, groupId)
    End Sub

    ''' <summary>
    ''' Plní tabulku uživatelských formulářů podle názvu uživatelských skupin
    ''' </summary>
    ''' <param name="groupName">Název uživatelské skupiny</param>
    ''' <returns>Počet záznamů tabulce</returns>
    Public Function FillByFormGroupName(ByVal groupName As String) As Integer
        m_UserFrmGroupNameAdapter.FillByFormGroupName(Me.tbl_UserFormGroupName, groupName)
        Dim rowCount As Integer = Me.tbl_UserFormGroupName.Rows.Count
        Return rowCount
    End Function

    ''' <summary>
    ''' Slouží pro naplnění tabulky uživatelských skupin před smazáním uživatelské skupiny
    ''' </summary>
    ''' <param name="groupId">id skupiny, která se připravuje na vymazání</param>
    ''' <remarks>Skupina s daným id se načte z databáze</remarks>
    Public Sub FillByForDelete(ByVal groupId As Integer)
        m_UserFrmGroupNameAdapter.FillByGroupId(Me.tbl_UserFormGroupName, groupId)
    End Sub

    ''' <summary>
    ''' Updatuje hodnoty v tabulce uživatelských skupin a její detail
    ''' </summary>
    ''' <param name="row">Aktualizovaný řádek</param>
    Public Sub UpdateUserFrmGroupName(ByVal row As tbl_UserFormGroupNameRow)
        Dim deletedRows As tbl_UserFormGroupFormsDataTable = Nothing
        Try
            'Pokud je řádek smazán nevaliduji ho
            If row.RowState <> DataRowState.Deleted Then
                Try
                    Me.tbl_UserFormGroupName.ValidateUserFrmGroupName(row)
                Catch ex As Exception
                    Throw ex
                End Try
            End If
            'Nejprve se uloží smazané formuláře skupiny
            deletedRows = tbl_UserFormGroupForms.GetChanges(DataRowState.Deleted)
            If Not deletedRows Is Nothing Then
                Me.m_UserFrmGroupFormsAdapter.Update(deletedRows)
            End If
            Me.m_UserFrmGroupNameAdapter.Update(tbl_UserFormGroupName)
            Me.AcceptChanges()
        Catch ex As Exception
            Throw ex
        Finally
            If Not deletedRows Is Nothing Then deletedRows.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Updatuje detaily uživatelské skupiny
    ''' </summary>
    ''' <param name="row">Aktualizovaný řádek</param>
    Public Sub UpdateUserFormGroupForms(ByVal row As tbl_UserFormGroupFormsRow)
        Try
            'Pokud je řádek smazán nevaliduji ho
            If row.RowState <> DataRowState.Deleted Then
                Me.tbl_UserFormGroupForms.ValidateUserFrmGroupForms(row)
            End If
            Me.m_UserFrmGroupFormsAdapter.Update(Me.tbl_UserFormGroupForms)
            Me.tbl_UserFormGroupForms.AcceptChanges()
        Catch ex As Exception
            ExceptionHandler.ShowMessage(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Metoda, která updatuje DataRow
    ''' </summary>
    ''' <param name="row">Řádek určený k validaci a update</param>
    ''' <remarks>Pokud je DataRow validní, metoda vyvolá příslušnou update metodu</remarks>
    Public Sub Update(ByVal row As DataRow) Implements ITableUpdate.Update
        Select Case True
            Case TypeOf row Is tbl_UserFormGroupFormsRow
                UpdateUserFormGroupForms(CType(row, tbl_UserFormGroupFormsRow))
            Case TypeOf row Is tbl_UserFormGroupNameRow
                Try
                    UpdateUserFrmGroupName(CType(row, tbl_UserFormGroupNameRow))
                Catch ex As Exception
                    Throw ex
                End Try
        End Select
    End Sub

    <Global.System.Serializable(), Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class tbl_UserFormGroupFormsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_UserFormGroupFormsRow)
        Implements ITableValidate
        Implements IXtraGridValidate

        Private columncol_ID As Global.System.Data.DataColumn

        Private columncol_UserFrmGroupID As Global.System.Data.DataColumn

        Private columncol_FormID As Global.System.Data.DataColumn

        Private columncol_UserID As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "tbl_UserFormGroupForms"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property col_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncol_ID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property col_UserFrmGroupIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncol_UserFrmGroupID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property col_FormIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncol_FormID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property col_UserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncol_UserID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl_UserFormGroupFormsRow
            Get
                Return CType(Me.Rows(index), tbl_UserFormGroupFormsRow)
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event tbl_UserFormGroupFormsRowChanging As tbl_UserFormGroupFormsRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event tbl_UserFormGroupFormsRowChanged As tbl_UserFormGroupFormsRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event tbl_UserFormGroupFormsRowDeleting As tbl_UserFormGroupFormsRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event tbl_UserFormGroupFormsRowDeleted As tbl_UserFormGroupFormsRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Sub Addtbl_UserFormGroupFormsRow(ByVal row As tbl_UserFormGroupFormsRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Function Addtbl_UserFormGroupFormsRow(ByVal parenttbl_UserFormGroupNameRowByFK_tbl_UserFormGroupName_tbl_UserFormGroupForms As tbl_UserFormGroupNameRow, ByVal col_FormID As Integer, ByVal col_UserID As Integer) As tbl_UserFormGroupFormsRow
            Dim rowtbl_UserFormGroupFormsRow As tbl_UserFormGroupFormsRow = CType(Me.NewRow, tbl_UserFormGroupFormsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, col_FormID, col_UserID}
            If (Not (parenttbl_UserFormGroupNameRowByFK_tbl_UserFormGroupName_tbl_UserFormGroupForms) Is Nothing) Then
                columnValuesArray(1) = parenttbl_UserFormGroupNameRowByFK_tbl_UserFormGroupName_tbl_UserFormGroupForms(0)
            End If
            rowtbl_UserFormGroupFormsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl_UserFormGroupFormsRow)
            Return rowtbl_UserFormGroupFormsRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function FindBycol_ID(ByVal col_ID As Integer) As tbl_UserFormGroupFormsRow
            Return CType(Me.Rows.Find(New Object() {col_ID}), tbl_UserFormGroupFormsRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl_UserFormGroupFormsDataTable = CType(MyBase.Clone, tbl_UserFormGroupFormsDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_UserFormGroupFormsDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub InitVars()
            Me.columncol_ID = MyBase.Columns("col_ID")
            Me.columncol_UserFrmGroupID = MyBase.Columns("col_UserFrmGroupID")
            Me.columncol_FormID = MyBase.Columns("col_FormID")
            Me.columncol_UserID = MyBase.Columns("col_UserID")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitClass()
            Me.columncol_ID = New Global.System.Data.DataColumn("col_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol_ID)
            Me.columncol_UserFrmGroupID = New Global.System.Data.DataColumn("col_UserFrmGroupID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol_UserFrmGroupID)
            Me.columncol_FormID = New Global.System.Data.DataColumn("col_FormID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol_FormID)
            Me.columncol_UserID = New Global.System.Data.DataColumn("col_UserID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol_UserID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columncol_ID}, True))
            Me.columncol_ID.AutoIncrement = True
            Me.columncol_ID.AllowDBNull = False
            Me.columncol_ID.ReadOnly = True
            Me.columncol_ID.Unique = True
            Me.columncol_UserFrmGroupID.AllowDBNull = False
            Me.columncol_FormID.AllowDBNull = False
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function Newtbl_UserFormGroupFormsRow() As tbl_UserFormGroupFormsRow
            Return CType(Me.NewRow, tbl_UserFormGroupFormsRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl_UserFormGroupFormsRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_UserFormGroupFormsRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tbl_UserFormGroupFormsRowChangedEvent) Is Nothing) Then
                RaiseEvent tbl_UserFormGroupFormsRowChanged(Me, New tbl_UserFormGroupFormsRowChangeEvent(CType(e.Row, tbl_UserFormGroupFormsRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tbl_UserFormGroupFormsRowChangingEvent) Is Nothing) Then
                RaiseEvent tbl_UserFormGroupFormsRowChanging(Me, New tbl_UserFormGroupFormsRowChangeEvent(CType(e.Row, tbl_UserFormGroupFormsRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tbl_UserFormGroupFormsRowDeletedEvent) Is Nothing) Then
                RaiseEvent tbl_UserFormGroupFormsRowDeleted(Me, New tbl_UserFormGroupFormsRowChangeEvent(CType(e.Row, tbl_UserFormGroupFormsRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tbl_UserFormGroupFormsRowDeletingEvent) Is Nothing) Then
                RaiseEvent tbl_UserFormGroupFormsRowDeleting(Me, New tbl_UserFormGroupFormsRowChangeEvent(CType(e.Row, tbl_UserFormGroupFormsRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub Removetbl_UserFormGroupFormsRow(ByVal row As tbl_UserFormGroupFormsRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As UserFrmGroupNameDataSet = New UserFrmGroupNameDataSet()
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
            attribute2.FixedValue = "tbl_UserFormGroupFormsDataTable"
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
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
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

#Region " Vlastní deklarace --"
        Private m_UserFormGroupID As Integer

        ''' <summary>
        ''' Nastavení aktuálního vybraného formuláře, nutno volat před jakoukoli operací nad vybraným formulářem
        ''' </summary>
        ''' <param name="vUserFormGroupID">Id aktivního formuláře</param>
        Public Sub SetUserFormGroupID(ByVal vUserFormGroupID As Integer)
            m_UserFormGroupID = vUserFormGroupID
        End Sub

        Public Sub XtraGrid_ColumnChange(ByVal columnName As String, _
                                         ByVal valueToValidate As Object, _
                                         ByVal row As System.Data.DataRow, _
                                         ByVal valueArg As ValueUpdatedEventArgs) Implements IXtraGridValidate.XtraGrid_ColumnChange
            If row Is Nothing Then Return
            If Me.m_SuspendValidation Or row.RowState = DataRowState.Deleted Then Return
            IsColumnValid(valueToValidate, columnName, CType(row, tbl_UserFormGroupFormsRow), valueArg)
        End Sub

        Public Sub UserFormGroupFormsNewRow(ByVal sender As System.Object, ByVal e As System.Data.DataTableNewRowEventArgs) Handles Me.TableNewRow
            e.Row.Item(1) = Me.m_UserFormGroupID
        End Sub

#End Region

        Private m_SuspendValidation As Boolean = False

        ''' <summary>
        ''' Global validator
        ''' </summary>
        ''' <remarks>Global, because class validator cannot validate row and column at the same time.
        ''' It is enought to set CurrentRow and CurrentColumn.</remarks>
        Private m_Validator As CommonValidate

        ''' <summary>
        ''' Function, which validates column, identified by columnname and valueToValidate
        ''' </summary>
        Private Function IsColumnValid(ByVal valueToValidate As Object, _
                                       ByVal columnName As String, _
                                       ByVal row As tbl_UserFormGroupFormsRow, _
                                       Optional ByVal valueArg As ValueUpdatedEventArgs = Nothing) As Boolean
            If m_Validator Is Nothing Then m_Validator = New CommonValidate
            'Set current possition
            m_Validator.CurrentRow = row
            m_Validator.CurrentCol = columnName
            m_Validator.CurrentValue = valueToValidate
            'Validate
            Return m_Validator.Validate(valueArg)
        End Function

        ''' <summary>
        ''' Public function for validate row. It is possible to show exception.
        ''' </summary>
        Public Function ValidateUserFrmGroupForms(ByVal row As tbl_UserFormGroupFormsRow, Optional ByVal showException As Boolean = True) As Boolean
            If Me.m_SuspendValidation Then Return False
            For Each col As DataColumn In Columns
                IsColumnValid(row.Item(col.ColumnName), col.ColumnName, row)
            Next
            'Is exception should be thrown?
            If row.HasErrors And showException Then
                Throw New TorriTixException(row.RowError)
            Else
                Return row.HasErrors
            End If
        End Function

        ''' <summary>
        ''' Přerušení/povolení validací
        ''' </summary>
        Public Property SuspendValidation As Boolean Implements ITableValidate.SuspendValidation
            Get
                Return m_SuspendValidation
            End Get
            Set(ByVal value As Boolean)
                m_SuspendValidation = value
            End Set
        End Property

        ''' <summary>
        ''' Validuje řádek tabulky
        ''' </summary>
        ''' <param name="row">Řádek pro validaci</param>
        ''' <param name="showException">true - vyvolá se excepce v chybném záznamu</param>
        ''' <returns>true - řádek obsahuje chyby</returns>
        Public Function ValidateTable(row As DataRow, Optional showException As Boolean = True) As Boolean Implements ITableValidate.ValidateTable
            Return ValidateUserFrmGroupForms(CType(row, tbl_UserFormGroupFormsRow), showException)
        End Function

        ''' <summary>
        ''' Událost, volaná po updatu tohoto řádku v gridu
        ''' </summary>
        ''' <param name="row">aktuální řádek</param>
        Public Sub XtraGrid_RowChange(row As Object) Implements IXtraGridValidate.XtraGrid_RowChange
            'Nejsou třeba další operace
        End Sub

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(), Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class tbl_UserFormGroupNameDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_UserFormGroupNameRow)
        Implements ITableValidate

        Private columncol_ID As Global.System.Data.DataColumn

        Private columncol_FormGroupName As Global.System.Data.DataColumn

        Private columncol_UserID As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "tbl_UserFormGroupName"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property col_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncol_ID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property col_FormGroupNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncol_FormGroupName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property col_UserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncol_UserID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl_UserFormGroupNameRow
            Get
                Return CType(Me.Rows(index), tbl_UserFormGroupNameRow)
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event tbl_UserFormGroupNameRowChanging As tbl_UserFormGroupNameRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event tbl_UserFormGroupNameRowChanged As tbl_UserFormGroupNameRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event tbl_UserFormGroupNameRowDeleting As tbl_UserFormGroupNameRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event tbl_UserFormGroupNameRowDeleted As tbl_UserFormGroupNameRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Sub Addtbl_UserFormGroupNameRow(ByVal row As tbl_UserFormGroupNameRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Function Addtbl_UserFormGroupNameRow(ByVal col_FormGroupName As String, ByVal col_UserID As Integer) As tbl_UserFormGroupNameRow
            Dim rowtbl_UserFormGroupNameRow As tbl_UserFormGroupNameRow = CType(Me.NewRow, tbl_UserFormGroupNameRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, col_FormGroupName, col_UserID}
            rowtbl_UserFormGroupNameRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl_UserFormGroupNameRow)
            Return rowtbl_UserFormGroupNameRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function FindBycol_ID(ByVal col_ID As Integer) As tbl_UserFormGroupNameRow
            Return CType(Me.Rows.Find(New Object() {col_ID}), tbl_UserFormGroupNameRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl_UserFormGroupNameDataTable = CType(MyBase.Clone, tbl_UserFormGroupNameDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_UserFormGroupNameDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub InitVars()
            Me.columncol_ID = MyBase.Columns("col_ID")
            Me.columncol_FormGroupName = MyBase.Columns("col_FormGroupName")
            Me.columncol_UserID = MyBase.Columns("col_UserID")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitClass()
            Me.columncol_ID = New Global.System.Data.DataColumn("col_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol_ID)
            Me.columncol_FormGroupName = New Global.System.Data.DataColumn("col_FormGroupName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol_FormGroupName)
            Me.columncol_UserID = New Global.System.Data.DataColumn("col_UserID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol_UserID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columncol_ID}, True))
            Me.columncol_ID.AutoIncrement = True
            Me.columncol_ID.AllowDBNull = False
            Me.columncol_ID.ReadOnly = True
            Me.columncol_ID.Unique = True
            Me.columncol_FormGroupName.AllowDBNull = False
            Me.columncol_FormGroupName.MaxLength = 50
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function Newtbl_UserFormGroupNameRow() As tbl_UserFormGroupNameRow
            Return CType(Me.NewRow, tbl_UserFormGroupNameRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl_UserFormGroupNameRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_UserFormGroupNameRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tbl_UserFormGroupNameRowChangedEvent) Is Nothing) Then
                RaiseEvent tbl_UserFormGroupNameRowChanged(Me, New tbl_UserFormGroupNameRowChangeEvent(CType(e.Row, tbl_UserFormGroupNameRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tbl_UserFormGroupNameRowChangingEvent) Is Nothing) Then
                RaiseEvent tbl_UserFormGroupNameRowChanging(Me, New tbl_UserFormGroupNameRowChangeEvent(CType(e.Row, tbl_UserFormGroupNameRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tbl_UserFormGroupNameRowDeletedEvent) Is Nothing) Then
                RaiseEvent tbl_UserFormGroupNameRowDeleted(Me, New tbl_UserFormGroupNameRowChangeEvent(CType(e.Row, tbl_UserFormGroupNameRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tbl_UserFormGroupNameRowDeletingEvent) Is Nothing) Then
                RaiseEvent tbl_UserFormGroupNameRowDeleting(Me, New tbl_UserFormGroupNameRowChangeEvent(CType(e.Row, tbl_UserFormGroupNameRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub Removetbl_UserFormGroupNameRow(ByVal row As tbl_UserFormGroupNameRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As UserFrmGroupNameDataSet = New UserFrmGroupNameDataSet()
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
            attribute2.FixedValue = "tbl_UserFormGroupNameDataTable"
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
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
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

#Region " Vlastní přídavná metoda --"
        Private Sub tbl_UserFormGroupNameDataTable_ColumnChanging(sender As Object, e As System.Data.DataColumnChangeEventArgs) Handles Me.ColumnChanging
            If Me.m_SuspendValidation Or e.Row.RowState = DataRowState.Deleted Then Return
            IsColumnValid(e.ProposedValue, e.Column.ColumnName, CType(e.Row, tbl_UserFormGroupNameRow))
        End Sub
#End Region

        Private m_SuspendValidation As Boolean = False

        ''' <summary>
        ''' Global validator
        ''' </summary>
        ''' <remarks>Global, because class validator cannot validate row and column at the same time.
        ''' It is enought to set CurrentRow and CurrentColumn.</remarks>
        Private m_Validator As CommonValidate

        ''' <summary>
        ''' Function, which validates column, identified by columnname and valueToValidate
        ''' </summary>
        Private Function IsColumnValid(ByVal valueToValidate As Object, _
                                       ByVal columnName As String, _
                                       ByVal row As tbl_UserFormGroupNameRow, _
                                       Optional ByVal valueArg As ValueUpdatedEventArgs = Nothing) As Boolean
            If m_Validator Is Nothing Then m_Validator = New CommonValidate
            'Set current possition
            m_Validator.CurrentRow = row
            m_Validator.CurrentCol = columnName
            m_Validator.CurrentValue = valueToValidate
            'Validate
            Return m_Validator.Validate(valueArg)
        End Function

        ''' <summary>
        ''' Public function for validate row. It is possible to show exception.
        ''' </summary>
        Public Function ValidateUserFrmGroupName(ByVal row As tbl_UserFormGroupNameRow, Optional ByVal showException As Boolean = True) As Boolean
            If Me.m_SuspendValidation Then Return False
            For Each col As DataColumn In Columns
                IsColumnValid(row.Item(col.ColumnName), col.ColumnName, row)
            Next
            'Is exception should be thrown?
            If row.HasErrors And showException Then
                Throw New TorriTixException(row.RowError)
            Else
                Return row.HasErrors
            End If
        End Function

        ''' <summary>
        ''' Přerušení/povolení validací
        ''' </summary>
        Public Property SuspendValidation As Boolean Implements ITableValidate.SuspendValidation
            Get
                Return m_SuspendValidation
            End Get
            Set(ByVal value As Boolean)
                m_SuspendValidation = value
            End Set
        End Property

        ''' <summary>
        ''' Validuje řádek tabulky
        ''' </summary>
        ''' <param name="row">Řádek pro validaci</param>
        ''' <param name="showException">true - vyvolá se excepce v chybném záznamu</param>
        ''' <returns>true - řádek obsahuje chyby</returns>
        Public Function ValidateTable(row As DataRow, Optional showException As Boolean = True) As Boolean Implements ITableValidate.ValidateTable
            Return ValidateUserFrmGroupName(CType(row, tbl_UserFormGroupNameRow), showException)
        End Function

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tbl_UserFormGroupFormsRow
        Inherits Global.System.Data.DataRow

        Private tabletbl_UserFormGroupForms As tbl_UserFormGroupFormsDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_UserFormGroupForms = CType(Me.Table, tbl_UserFormGroupFormsDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property col_ID() As Integer
            Get
                Return CType(Me(Me.tabletbl_UserFormGroupForms.col_IDColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabletbl_UserFormGroupForms.col_IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property col_UserFrmGroupID() As Integer
            Get
                Return CType(Me(Me.tabletbl_UserFormGroupForms.col_UserFrmGroupIDColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabletbl_UserFormGroupForms.col_UserFrmGroupIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property col_FormID() As Integer
            Get
                Return CType(Me(Me.tabletbl_UserFormGroupForms.col_FormIDColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabletbl_UserFormGroupForms.col_FormIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property col_UserID() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletbl_UserFormGroupForms.col_UserIDColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'col_UserID' in table 'tbl_UserFormGroupForms' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabletbl_UserFormGroupForms.col_UserIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property tbl_UserFormGroupNameRow() As tbl_UserFormGroupNameRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tbl_UserFormGroupName_tbl_UserFormGroupForms")), tbl_UserFormGroupNameRow)
            End Get
            Set(ByVal value As tbl_UserFormGroupNameRow)
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tbl_UserFormGroupName_tbl_UserFormGroupForms"))
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function Iscol_UserIDNull() As Boolean
            Return Me.IsNull(Me.tabletbl_UserFormGroupForms.col_UserIDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub Setcol_UserIDNull()
            Me(Me.tabletbl_UserFormGroupForms.col_UserIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tbl_UserFormGroupNameRow
        Inherits Global.System.Data.DataRow

        Private tabletbl_UserFormGroupName As tbl_UserFormGroupNameDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_UserFormGroupName = CType(Me.Table, tbl_UserFormGroupNameDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property col_ID() As Integer
            Get
                Return CType(Me(Me.tabletbl_UserFormGroupName.col_IDColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabletbl_UserFormGroupName.col_IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property col_FormGroupName() As String
            Get
                Return CType(Me(Me.tabletbl_UserFormGroupName.col_FormGroupNameColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tabletbl_UserFormGroupName.col_FormGroupNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property col_UserID() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletbl_UserFormGroupName.col_UserIDColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'col_UserID' in table 'tbl_UserFormGroupName' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabletbl_UserFormGroupName.col_UserIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function Iscol_UserIDNull() As Boolean
            Return Me.IsNull(Me.tabletbl_UserFormGroupName.col_UserIDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub Setcol_UserIDNull()
            Me(Me.tabletbl_UserFormGroupName.col_UserIDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function Gettbl_UserFormGroupFormsRows() As tbl_UserFormGroupFormsRow()
            If (Me.Table.ChildRelations("FK_tbl_UserFormGroupName_tbl_UserFormGroupForms") Is Nothing) Then
                Return New tbl_UserFormGroupFormsRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tbl_UserFormGroupName_tbl_UserFormGroupForms")), tbl_UserFormGroupFormsRow())
            End If
        End Function
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Class tbl_UserFormGroupFormsRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tbl_UserFormGroupFormsRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New(ByVal row As tbl_UserFormGroupFormsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Row() As tbl_UserFormGroupFormsRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Class tbl_UserFormGroupNameRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tbl_UserFormGroupNameRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New(ByVal row As tbl_UserFormGroupNameRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Row() As tbl_UserFormGroupNameRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

End Class
