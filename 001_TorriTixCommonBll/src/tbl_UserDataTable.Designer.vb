Option Strict Off
Option Explicit On

Partial Public Class UserDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_UserDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_UserRow)
        Implements ITableValidate, IDevExpressValidate
        
        Private columncol_ID As Global.System.Data.DataColumn
        
        Private columncol_LanguageCode As Global.System.Data.DataColumn
        
        Private columncol_UserRoleNameID As Global.System.Data.DataColumn
        
        Private columncol_UserTitleID As Global.System.Data.DataColumn
        
        Private columncol_UserTypeID As Global.System.Data.DataColumn
        
        Private columncol_ZipCodeID As Global.System.Data.DataColumn
        
        Private columncol_UserID As Global.System.Data.DataColumn
        
        Private columncol_Address As Global.System.Data.DataColumn
        
        Private columncol_Comment As Global.System.Data.DataColumn
        
        Private columncol_EndDate As Global.System.Data.DataColumn
        
        Private columncol_IsEconomicResponsible As Global.System.Data.DataColumn
        
        Private columncol_IsResponsiblePersonal As Global.System.Data.DataColumn
        
        Private columncol_Name As Global.System.Data.DataColumn
        
        Private columncol_PrescriptionIDNo As Global.System.Data.DataColumn
        
        Private columncol_UserName As Global.System.Data.DataColumn
        
        Private columncol_IsUsingTimeReservation As Global.System.Data.DataColumn
        
        Private columncol_PasswordExpires As Global.System.Data.DataColumn
        
        Private columncol_Password As Global.System.Data.DataColumn
        
        Private columncol_StartDate As Global.System.Data.DataColumn
        
        Private columncol_VetDepNo As Global.System.Data.DataColumn
        
        Private columncol_VisitAddress As Global.System.Data.DataColumn
        
        Private columncol_UserNameDisplayed As Global.System.Data.DataColumn
        
        Private columncol_RequestLivestock As Global.System.Data.DataColumn
        
        Private columncol_RequestReadyForConsiderTreated As Global.System.Data.DataColumn
        
        Private columncol_RequestReadyForDehorning As Global.System.Data.DataColumn
        
        Private columncol_RequestReadyForDryingOffTreatment As Global.System.Data.DataColumn
        
        Private columncol_RequestReadyForHighCellcount As Global.System.Data.DataColumn
        
        Private columncol_RequestReadyForInsemination As Global.System.Data.DataColumn
        
        Private columncol_RequestReadyForParasiticTreatment As Global.System.Data.DataColumn
        
        Private columncol_RequestReadyForPregnancyTest As Global.System.Data.DataColumn
        
        Private columncol_RequestReadyForTeatSampling As Global.System.Data.DataColumn
        
        Private columncol_RequestReadyForVaccination As Global.System.Data.DataColumn
        
        Private columncol_TinePassword As Global.System.Data.DataColumn
        
        Private columncol_TineUsername As Global.System.Data.DataColumn
        
        Private columncol_SemenContainerNumber As Global.System.Data.DataColumn
        
        Private columncol_IsLdapUser As Global.System.Data.DataColumn
        
        Private columncol_LogoutInactiveTime As Global.System.Data.DataColumn
        
        Private columncol_LoginSelection As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tbl_UserRowChanging As tbl_UserRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tbl_UserRowChanged As tbl_UserRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tbl_UserRowDeleting As tbl_UserRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tbl_UserRowDeleted As tbl_UserRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addtbl_UserRow(ByVal row As tbl_UserRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addtbl_UserRow(ByVal parenttbl_CountryRowByFK_tbl_User_tbl_Country As tbl_CountryRow, ByVal col_UserRoleNameID As Integer, ByVal col_UserTitleID As Integer, ByVal col_UserTypeID As Integer, ByVal col_ZipCodeID As Integer, ByVal col_UserID As Integer, ByVal col_Address As String, ByVal col_Comment As String, ByVal col_EndDate As Date, ByVal col_IsEconomicResponsible As Integer, ByVal col_IsResponsiblePersonal As Integer, ByVal col_Name As String, ByVal col_PrescriptionIDNo As String, ByVal col_UserName As String, ByVal col_IsUsingTimeReservation As Integer, ByVal col_PasswordExpires As Date, ByVal col_Password As String, ByVal col_StartDate As Date, ByVal col_VetDepNo As String, ByVal col_VisitAddress As String, ByVal col_UserNameDisplayed As String, ByVal col_RequestLivestock As Boolean, ByVal col_RequestReadyForConsiderTreated As Boolean, ByVal col_RequestReadyForDehorning As Boolean, ByVal col_RequestReadyForDryingOffTreatment As Boolean, ByVal col_RequestReadyForHighCellcount As Boolean, ByVal col_RequestReadyForInsemination As Boolean, ByVal col_RequestReadyForParasiticTreatment As Boolean, ByVal col_RequestReadyForPregnancyTest As Boolean, ByVal col_RequestReadyForTeatSampling As Boolean, ByVal col_RequestReadyForVaccination As Boolean, ByVal col_TinePassword As String, ByVal col_TineUsername As String, ByVal col_SemenContainerNumber As String, ByVal col_IsLdapUser As Integer, ByVal col_LogoutInactiveTime As Integer, ByVal col_LoginSelection As Integer) As tbl_UserRow
            Dim rowtbl_UserRow As tbl_UserRow = CType(Me.NewRow,tbl_UserRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, col_UserRoleNameID, col_UserTitleID, col_UserTypeID, col_ZipCodeID, col_UserID, col_Address, col_Comment, col_EndDate, col_IsEconomicResponsible, col_IsResponsiblePersonal, col_Name, col_PrescriptionIDNo, col_UserName, col_IsUsingTimeReservation, col_PasswordExpires, col_Password, col_StartDate, col_VetDepNo, col_VisitAddress, col_UserNameDisplayed, col_RequestLivestock, col_RequestReadyForConsiderTreated, col_RequestReadyForDehorning, col_RequestReadyForDryingOffTreatment, col_RequestReadyForHighCellcount, col_RequestReadyForInsemination, col_RequestReadyForParasiticTreatment, col_RequestReadyForPregnancyTest, col_RequestReadyForTeatSampling, col_RequestReadyForVaccination, col_TinePassword, col_TineUsername, col_SemenContainerNumber, col_IsLdapUser, col_LogoutInactiveTime, col_LoginSelection}
            If (Not (parenttbl_CountryRowByFK_tbl_User_tbl_Country) Is Nothing) Then
                columnValuesArray(1) = parenttbl_CountryRowByFK_tbl_User_tbl_Country(3)
            End If
            rowtbl_UserRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl_UserRow)
            Return rowtbl_UserRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addtbl_UserRow(ByVal parenttbl_CountryRowByFK_tbl_User_tbl_Country As tbl_CountryRow, ByVal col_UserRoleNameID As Integer, ByVal col_UserTitleID As Integer, ByVal col_UserTypeID As Integer, ByVal col_ZipCodeID As Integer, ByVal col_UserID As Integer, ByVal col_Address As String, ByVal col_Comment As String, ByVal col_EndDate As Date, ByVal col_IsEconomicResponsible As Integer, ByVal col_IsResponsiblePersonal As Integer, ByVal col_Name As String, ByVal col_PrescriptionIDNo As String, ByVal col_UserName As String, ByVal col_IsUsingTimeReservation As Integer, ByVal col_PasswordExpires As Date, ByVal col_Password As String, ByVal col_StartDate As Date, ByVal col_VetDepNo As String, ByVal col_VisitAddress As String, ByVal col_RequestLivestock As Boolean, ByVal col_RequestReadyForConsiderTreated As Boolean, ByVal col_RequestReadyForDehorning As Boolean, ByVal col_RequestReadyForDryingOffTreatment As Boolean, ByVal col_RequestReadyForHighCellcount As Boolean, ByVal col_RequestReadyForInsemination As Boolean, ByVal col_RequestReadyForParasiticTreatment As Boolean, ByVal col_RequestReadyForPregnancyTest As Boolean, ByVal col_RequestReadyForTeatSampling As Boolean, ByVal col_RequestReadyForVaccination As Boolean, ByVal col_TinePassword As String, ByVal col_TineUsername As String, ByVal col_SemenContainerNumber As String, ByVal col_IsLdapUser As Integer, ByVal col_LogoutInactiveTime As Integer, ByVal col_LoginSelection As Integer) As tbl_UserRow
            Dim rowtbl_UserRow As tbl_UserRow = CType(Me.NewRow,tbl_UserRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, col_UserRoleNameID, col_UserTitleID, col_UserTypeID, col_ZipCodeID, col_UserID, col_Address, col_Comment, col_EndDate, col_IsEconomicResponsible, col_IsResponsiblePersonal, col_Name, col_PrescriptionIDNo, col_UserName, col_IsUsingTimeReservation, col_PasswordExpires, col_Password, col_StartDate, col_VetDepNo, col_VisitAddress, Nothing, col_RequestLivestock, col_RequestReadyForConsiderTreated, col_RequestReadyForDehorning, col_RequestReadyForDryingOffTreatment, col_RequestReadyForHighCellcount, col_RequestReadyForInsemination, col_RequestReadyForParasiticTreatment, col_RequestReadyForPregnancyTest, col_RequestReadyForTeatSampling, col_RequestReadyForVaccination, col_TinePassword, col_TineUsername, col_SemenContainerNumber, col_IsLdapUser, col_LogoutInactiveTime, col_LoginSelection}
            If (Not (parenttbl_CountryRowByFK_tbl_User_tbl_Country) Is Nothing) Then
                columnValuesArray(1) = parenttbl_CountryRowByFK_tbl_User_tbl_Country(3)
            End If
            rowtbl_UserRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl_UserRow)
            Return rowtbl_UserRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBycol_ID(ByVal col_ID As Integer) As tbl_UserRow
            Return CType(Me.Rows.Find(New Object() {col_ID}),tbl_UserRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl_UserDataTable = CType(MyBase.Clone,tbl_UserDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_UserDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columncol_ID = MyBase.Columns("col_ID")
            Me.columncol_LanguageCode = MyBase.Columns("col_LanguageCode")
            Me.columncol_UserRoleNameID = MyBase.Columns("col_UserRoleNameID")
            Me.columncol_UserTitleID = MyBase.Columns("col_UserTitleID")
            Me.columncol_UserTypeID = MyBase.Columns("col_UserTypeID")
            Me.columncol_ZipCodeID = MyBase.Columns("col_ZipCodeID")
            Me.columncol_UserID = MyBase.Columns("col_UserID")
            Me.columncol_Address = MyBase.Columns("col_Address")
            Me.columncol_Comment = MyBase.Columns("col_Comment")
            Me.columncol_EndDate = MyBase.Columns("col_EndDate")
            Me.columncol_IsEconomicResponsible = MyBase.Columns("col_IsEconomicResponsible")
            Me.columncol_IsResponsiblePersonal = MyBase.Columns("col_IsResponsiblePersonal")
            Me.columncol_Name = MyBase.Columns("col_Name")
            Me.columncol_PrescriptionIDNo = MyBase.Columns("col_PrescriptionIDNo")
            Me.columncol_UserName = MyBase.Columns("col_UserName")
            Me.columncol_IsUsingTimeReservation = MyBase.Columns("col_IsUsingTimeReservation")
            Me.columncol_PasswordExpires = MyBase.Columns("col_PasswordExpires")
            Me.columncol_Password = MyBase.Columns("col_Password")
            Me.columncol_StartDate = MyBase.Columns("col_StartDate")
            Me.columncol_VetDepNo = MyBase.Columns("col_VetDepNo")
            Me.columncol_VisitAddress = MyBase.Columns("col_VisitAddress")
            Me.columncol_UserNameDisplayed = MyBase.Columns("col_UserNameDisplayed")
            Me.columncol_RequestLivestock = MyBase.Columns("col_RequestLivestock")
            Me.columncol_RequestReadyForConsiderTreated = MyBase.Columns("col_RequestReadyForConsiderTreated")
            Me.columncol_RequestReadyForDehorning = MyBase.Columns("col_RequestReadyForDehorning")
            Me.columncol_RequestReadyForDryingOffTreatment = MyBase.Columns("col_RequestReadyForDryingOffTreatment")
            Me.columncol_RequestReadyForHighCellcount = MyBase.Columns("col_RequestReadyForHighCellcount")
            Me.columncol_RequestReadyForInsemination = MyBase.Columns("col_RequestReadyForInsemination")
            Me.columncol_RequestReadyForParasiticTreatment = MyBase.Columns("col_RequestReadyForParasiticTreatment")
            Me.columncol_RequestReadyForPregnancyTest = MyBase.Columns("col_RequestReadyForPregnancyTest")
            Me.columncol_RequestReadyForTeatSampling = MyBase.Columns("col_RequestReadyForTeatSampling")
            Me.columncol_RequestReadyForVaccination = MyBase.Columns("col_RequestReadyForVaccination")
            Me.columncol_TinePassword = MyBase.Columns("col_TinePassword")
            Me.columncol_TineUsername = MyBase.Columns("col_TineUsername")
            Me.columncol_SemenContainerNumber = MyBase.Columns("col_SemenContainerNumber")
            Me.columncol_IsLdapUser = MyBase.Columns("col_IsLdapUser")
            Me.columncol_LogoutInactiveTime = MyBase.Columns("col_LogoutInactiveTime")
            Me.columncol_LoginSelection = MyBase.Columns("col_LoginSelection")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columncol_ID = New Global.System.Data.DataColumn("col_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol_ID)
            Me.columncol_LanguageCode = New Global.System.Data.DataColumn("col_LanguageCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol_LanguageCode)
            Me.columncol_UserRoleNameID = New Global.System.Data.DataColumn("col_UserRoleNameID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol_UserRoleNameID)
            Me.columncol_UserTitleID = New Global.System.Data.DataColumn("col_UserTitleID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol_UserTitleID)
            Me.columncol_UserTypeID = New Global.System.Data.DataColumn("col_UserTypeID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol_UserTypeID)
            Me.columncol_ZipCodeID = New Global.System.Data.DataColumn("col_ZipCodeID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol_ZipCodeID)
            Me.columncol_UserID = New Global.System.Data.DataColumn("col_UserID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol_UserID)
            Me.columncol_Address = New Global.System.Data.DataColumn("col_Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol_Address)
            Me.columncol_Comment = New Global.System.Data.DataColumn("col_Comment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol_Comment)
            Me.columncol_EndDate = New Global.System.Data.DataColumn("col_EndDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol_EndDate)
            Me.columncol_IsEconomicResponsible = New Global.System.Data.DataColumn("col_IsEconomicResponsible", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol_IsEconomicResponsible)
            Me.columncol_IsResponsiblePersonal = New Global.System.Data.DataColumn("col_IsResponsiblePersonal", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol_IsResponsiblePersonal)
            Me.columncol_Name = New Global.System.Data.DataColumn("col_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol_Name)
            Me.columncol_PrescriptionIDNo = New Global.System.Data.DataColumn("col_PrescriptionIDNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol_PrescriptionIDNo)
            Me.columncol_UserName = New Global.System.Data.DataColumn("col_UserName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol_UserName)
            Me.columncol_IsUsingTimeReservation = New Global.System.Data.DataColumn("col_IsUsingTimeReservation", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol_IsUsingTimeReservation)
            Me.columncol_PasswordExpires = New Global.System.Data.DataColumn("col_PasswordExpires", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol_PasswordExpires)
            Me.columncol_Password = New Global.System.Data.DataColumn("col_Password", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol_Password)
            Me.columncol_StartDate = New Global.System.Data.DataColumn("col_StartDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol_StartDate)
            Me.columncol_VetDepNo = New Global.System.Data.DataColumn("col_VetDepNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol_VetDepNo)
            Me.columncol_VisitAddress = New Global.System.Data.DataColumn("col_VisitAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol_VisitAddress)
            Me.columncol_UserNameDisplayed = New Global.System.Data.DataColumn("col_UserNameDisplayed", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol_UserNameDisplayed)
            Me.columncol_RequestLivestock = New Global.System.Data.DataColumn("col_RequestLivestock", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol_RequestLivestock)
            Me.columncol_RequestReadyForConsiderTreated = New Global.System.Data.DataColumn("col_RequestReadyForConsiderTreated", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol_RequestReadyForConsiderTreated)
            Me.columncol_RequestReadyForDehorning = New Global.System.Data.DataColumn("col_RequestReadyForDehorning", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol_RequestReadyForDehorning)
            Me.columncol_RequestReadyForDryingOffTreatment = New Global.System.Data.DataColumn("col_RequestReadyForDryingOffTreatment", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol_RequestReadyForDryingOffTreatment)
            Me.columncol_RequestReadyForHighCellcount = New Global.System.Data.DataColumn("col_RequestReadyForHighCellcount", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol_RequestReadyForHighCellcount)
            Me.columncol_RequestReadyForInsemination = New Global.System.Data.DataColumn("col_RequestReadyForInsemination", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol_RequestReadyForInsemination)
            Me.columncol_RequestReadyForParasiticTreatment = New Global.System.Data.DataColumn("col_RequestReadyForParasiticTreatment", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol_RequestReadyForParasiticTreatment)
            Me.columncol_RequestReadyForPregnancyTest = New Global.System.Data.DataColumn("col_RequestReadyForPregnancyTest", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol_RequestReadyForPregnancyTest)
            Me.columncol_RequestReadyForTeatSampling = New Global.System.Data.DataColumn("col_RequestReadyForTeatSampling", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol_RequestReadyForTeatSampling)
            Me.columncol_RequestReadyForVaccination = New Global.System.Data.DataColumn("col_RequestReadyForVaccination", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol_RequestReadyForVaccination)
            Me.columncol_TinePassword = New Global.System.Data.DataColumn("col_TinePassword", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol_TinePassword)
            Me.columncol_TineUsername = New Global.System.Data.DataColumn("col_TineUsername", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol_TineUsername)
            Me.columncol_SemenContainerNumber = New Global.System.Data.DataColumn("col_SemenContainerNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol_SemenContainerNumber)
            Me.columncol_IsLdapUser = New Global.System.Data.DataColumn("col_IsLdapUser", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol_IsLdapUser)
            Me.columncol_LogoutInactiveTime = New Global.System.Data.DataColumn("col_LogoutInactiveTime", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol_LogoutInactiveTime)
            Me.columncol_LoginSelection = New Global.System.Data.DataColumn("col_LoginSelection", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncol_LoginSelection)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columncol_ID}, true))
            Me.columncol_ID.AutoIncrement = true
            Me.columncol_ID.AutoIncrementSeed = -1
            Me.columncol_ID.AutoIncrementStep = -1
            Me.columncol_ID.AllowDBNull = false
            Me.columncol_ID.ReadOnly = true
            Me.columncol_ID.Unique = true
            Me.columncol_LanguageCode.MaxLength = 2
            Me.columncol_Address.MaxLength = 1000
            Me.columncol_Comment.MaxLength = 2147483647
            Me.columncol_IsEconomicResponsible.AllowDBNull = false
            Me.columncol_IsEconomicResponsible.DefaultValue = CType(0,Integer)
            Me.columncol_IsResponsiblePersonal.AllowDBNull = false
            Me.columncol_Name.MaxLength = 100
            Me.columncol_PrescriptionIDNo.MaxLength = 7
            Me.columncol_UserName.AllowDBNull = false
            Me.columncol_UserName.MaxLength = 50
            Me.columncol_Password.MaxLength = 50
            Me.columncol_VetDepNo.MaxLength = 4
            Me.columncol_VisitAddress.MaxLength = 50
            Me.columncol_UserNameDisplayed.ReadOnly = true
            Me.columncol_TinePassword.MaxLength = 100
            Me.columncol_TineUsername.MaxLength = 100
            Me.columncol_SemenContainerNumber.MaxLength = 5
            Me.columncol_IsLdapUser.DefaultValue = CType(0,Integer)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newtbl_UserRow() As tbl_UserRow
            Return CType(Me.NewRow,tbl_UserRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl_UserRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_UserRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitExpressions()
            Me.col_UserNameDisplayedColumn.Expression = "col_UserName + ' - ' + col_name"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tbl_UserRowChangedEvent) Is Nothing) Then
                RaiseEvent tbl_UserRowChanged(Me, New tbl_UserRowChangeEvent(CType(e.Row,tbl_UserRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tbl_UserRowChangingEvent) Is Nothing) Then
                RaiseEvent tbl_UserRowChanging(Me, New tbl_UserRowChangeEvent(CType(e.Row,tbl_UserRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tbl_UserRowDeletedEvent) Is Nothing) Then
                RaiseEvent tbl_UserRowDeleted(Me, New tbl_UserRowChangeEvent(CType(e.Row,tbl_UserRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tbl_UserRowDeletingEvent) Is Nothing) Then
                RaiseEvent tbl_UserRowDeleting(Me, New tbl_UserRowChangeEvent(CType(e.Row,tbl_UserRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removetbl_UserRow(ByVal row As tbl_UserRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
