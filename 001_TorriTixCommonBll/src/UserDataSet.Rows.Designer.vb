Option Strict Off
Option Explicit On

Partial Public Class UserDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_UserLoginRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property col_UserName() As String
            Get
                Return CType(Me(Me.tabletbl_UserLogin.col_UserNameColumn),String)
            End Get
            Set
                Me(Me.tabletbl_UserLogin.col_UserNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property col_LastLogin() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletbl_UserLogin.col_LastLoginColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'col_LastLogin' in table 'tbl_UserLogin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_UserLogin.col_LastLoginColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property col_LoggedOut() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletbl_UserLogin.col_LoggedOutColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'col_LoggedOut' in table 'tbl_UserLogin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_UserLogin.col_LoggedOutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property col_UserID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_UserLogin.col_UserIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'col_UserID' in table 'tbl_UserLogin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_UserLogin.col_UserIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property col_UserRoleNameID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_UserLogin.col_UserRoleNameIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'col_UserRoleNameID' in table 'tbl_UserLogin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_UserLogin.col_UserRoleNameIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscol_LastLoginNull() As Boolean
            Return Me.IsNull(Me.tabletbl_UserLogin.col_LastLoginColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcol_LastLoginNull()
            Me(Me.tabletbl_UserLogin.col_LastLoginColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscol_LoggedOutNull() As Boolean
            Return Me.IsNull(Me.tabletbl_UserLogin.col_LoggedOutColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcol_LoggedOutNull()
            Me(Me.tabletbl_UserLogin.col_LoggedOutColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscol_UserIDNull() As Boolean
            Return Me.IsNull(Me.tabletbl_UserLogin.col_UserIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcol_UserIDNull()
            Me(Me.tabletbl_UserLogin.col_UserIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscol_UserRoleNameIDNull() As Boolean
            Return Me.IsNull(Me.tabletbl_UserLogin.col_UserRoleNameIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcol_UserRoleNameIDNull()
            Me(Me.tabletbl_UserLogin.col_UserRoleNameIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tbl_CountryRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_Country As tbl_CountryDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_Country = CType(Me.Table,tbl_CountryDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property col_ID() As Integer
            Get
                Return CType(Me(Me.tabletbl_Country.col_IDColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_Country.col_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property col_UserID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Country.col_UserIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'col_UserID' in table 'tbl_Country' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Country.col_UserIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property col_Country() As String
            Get
                Return CType(Me(Me.tabletbl_Country.col_CountryColumn),String)
            End Get
            Set
                Me(Me.tabletbl_Country.col_CountryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property col_CountryCode() As String
            Get
                Return CType(Me(Me.tabletbl_Country.col_CountryCodeColumn),String)
            End Get
            Set
                Me(Me.tabletbl_Country.col_CountryCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property col_Culturename() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Country.col_CulturenameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'col_Culturename' in table 'tbl_Country' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Country.col_CulturenameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property col_Language() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Country.col_LanguageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'col_Language' in table 'tbl_Country' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Country.col_LanguageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property col_IsProgramLanguage() As Integer
            Get
                Return CType(Me(Me.tabletbl_Country.col_IsProgramLanguageColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_Country.col_IsProgramLanguageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscol_UserIDNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Country.col_UserIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcol_UserIDNull()
            Me(Me.tabletbl_Country.col_UserIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscol_CulturenameNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Country.col_CulturenameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcol_CulturenameNull()
            Me(Me.tabletbl_Country.col_CulturenameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscol_LanguageNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Country.col_LanguageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcol_LanguageNull()
            Me(Me.tabletbl_Country.col_LanguageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Gettbl_UserRows() As tbl_UserRow()
            If (Me.Table.ChildRelations("FK_tbl_User_tbl_Country") Is Nothing) Then
                Return New tbl_UserRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tbl_User_tbl_Country")),tbl_UserRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tbl_UserRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_User As tbl_UserDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_User = CType(Me.Table,tbl_UserDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property col_ID() As Integer
            Get
                Return CType(Me(Me.tabletbl_User.col_IDColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_User.col_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property col_LanguageCode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_User.col_LanguageCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'col_LanguageCode' in table 'tbl_User' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_User.col_LanguageCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property col_UserRoleNameID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_User.col_UserRoleNameIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'col_UserRoleNameID' in table 'tbl_User' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_User.col_UserRoleNameIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property col_UserTitleID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_User.col_UserTitleIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'col_UserTitleID' in table 'tbl_User' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_User.col_UserTitleIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property col_UserTypeID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_User.col_UserTypeIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'col_UserTypeID' in table 'tbl_User' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_User.col_UserTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property col_ZipCodeID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_User.col_ZipCodeIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'col_ZipCodeID' in table 'tbl_User' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_User.col_ZipCodeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property col_UserID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_User.col_UserIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'col_UserID' in table 'tbl_User' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_User.col_UserIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property col_Address() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_User.col_AddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'col_Address' in table 'tbl_User' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_User.col_AddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property col_Comment() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_User.col_CommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'col_Comment' in table 'tbl_User' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_User.col_CommentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property col_EndDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletbl_User.col_EndDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'col_EndDate' in table 'tbl_User' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_User.col_EndDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property col_IsEconomicResponsible() As Integer
            Get
                Return CType(Me(Me.tabletbl_User.col_IsEconomicResponsibleColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_User.col_IsEconomicResponsibleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property col_IsResponsiblePersonal() As Integer
            Get
                Return CType(Me(Me.tabletbl_User.col_IsResponsiblePersonalColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_User.col_IsResponsiblePersonalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property col_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_User.col_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'col_Name' in table 'tbl_User' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_User.col_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property col_PrescriptionIDNo() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_User.col_PrescriptionIDNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'col_PrescriptionIDNo' in table 'tbl_User' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_User.col_PrescriptionIDNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property col_UserName() As String
            Get
                Return CType(Me(Me.tabletbl_User.col_UserNameColumn),String)
            End Get
            Set
                Me(Me.tabletbl_User.col_UserNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property col_IsUsingTimeReservation() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_User.col_IsUsingTimeReservationColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'col_IsUsingTimeReservation' in table 'tbl_User' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_User.col_IsUsingTimeReservationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property col_PasswordExpires() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletbl_User.col_PasswordExpiresColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'col_PasswordExpires' in table 'tbl_User' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_User.col_PasswordExpiresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property col_Password() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_User.col_PasswordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'col_Password' in table 'tbl_User' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_User.col_PasswordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property col_StartDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletbl_User.col_StartDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'col_StartDate' in table 'tbl_User' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_User.col_StartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property col_VetDepNo() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_User.col_VetDepNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'col_VetDepNo' in table 'tbl_User' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_User.col_VetDepNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property col_VisitAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_User.col_VisitAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'col_VisitAddress' in table 'tbl_User' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_User.col_VisitAddressColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
