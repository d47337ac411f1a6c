Namespace UserDataSetTableAdapters
    
    Partial Public Class tbl_UserTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(20) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        col_ID, col_LanguageCode, col_UserRoleNameID, col_UserTitleID, col_UserT" & _
                "ypeID, col_ZipCodeID, col_UserID, col_Address, col_Comment, col_EndDate, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         col_IsEconomicResponsible, col_IsResponsib" & _
                "lePersonal, col_Name, col_PrescriptionIDNo, col_UserName, col_IsUsingTimeReserva" & _
                "tion, col_PasswordExpires, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         col_Password, col_StartDate, col_VetDepNo, col_Visit" & _
                "Address, col_RequestLivestock, col_RequestReadyForConsiderTreated, col_RequestRe"& _ 
                "adyForDehorning, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         col_RequestReadyForDryingOffTreatment, col_RequestReadyForHigh"& _ 
                "Cellcount, col_RequestReadyForInsemination, col_RequestReadyForParasiticTreatmen"& _ 
                "t, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         col_RequestReadyForPregnancyTest, col_RequestReadyForTeatSampling, col_Re"& _ 
                "questReadyForVaccination, col_TinePassword, col_TineUsername, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         col_SemenCon"& _ 
                "tainerNumber, col_IsLdapUser, col_LogoutInactiveTime, col_LoginSelection"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            tbl_User"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT col_Address, col_Comment, col_EndDate, col_ID, col_IsEconomicResponsible, "& _ 
                "col_IsLdapUser, col_IsResponsiblePersonal, col_IsUsingTimeReservation, col_Langu"& _ 
                "ageCode, col_LoginSelection, col_LogoutInactiveTime, col_Name, col_Password, col_"& _ 
                "PasswordExpires, col_PrescriptionIDNo, col_RequestLivestock, col_RequestReadyFor"& _ 
                "ConsiderTreated, col_RequestReadyForDehorning, col_RequestReadyForDryingOffTreat"& _ 
                "ment, col_RequestReadyForHighCellcount, col_RequestReadyForInsemination, col_Req"& _ 
                "uestReadyForParasiticTreatment, col_RequestReadyForPregnancyTest, col_RequestRea"& _ 
                "dyForTeatSampling, col_RequestReadyForVaccination, col_SemenContainerNumber, col"& _ 
                "_StartDate, col_TinePassword, col_TineUsername, col_UserID, col_UserName, col_Us"& _ 
                "erRoleNameID, col_UserTitleID, col_UserTypeID, col_VetDepNo, col_VisitAddress, c"& _ 
                "ol_ZipCodeID FROM tbl_User"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT        col_ID, col_LanguageCode, col_UserRoleNameID, col_UserTitleID, col_UserT" & _
                "ypeID, col_ZipCodeID, col_UserID, col_Address, col_Comment, col_EndDate, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         col_IsEconomicResponsib"& _
                "le, col_IsResponsiblePersonal, col_Name, col_PrescriptionIDNo, col_UserName, col_"& _
                "IsUsingTimeReservation, col_PasswordExpires, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         col_Password, col_StartDate, col_VetDepNo"& _
                ", col_VisitAddress, col_RequestLivestock, col_RequestReadyForConsiderTreated, co"& _ 
                "l_RequestReadyForDehorning, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         col_RequestReadyForDryingOffTreatment, col_RequestRe"& _ 
                "adyForHighCellcount, col_RequestReadyForInsemination, col_RequestReadyForParasit"& _ 
                "icTreatment, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         col_RequestReadyForPregnancyTest, col_RequestReadyForTeatSampling"& _ 
                ", col_RequestReadyForVaccination, col_TinePassword, col_TineUsername, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         col_Se"& _ 
                "menContainerNumber, col_IsLdapUser, col_LogoutInactiveTime, col_LoginSelection"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            tbl_User"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE co"& _ 
                "l_IsEconomicResponsible = 1 AND (col_EndDate IS NULL OR col_EndDate > GETDATE())"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = New Global.System.Data.SqlClient.SqlConnection(My.MySettings.Default.TorriTix_ClinicConnectionString)
            Me._commandCollection(3).CommandText = "SELECT col_Address, col_Comment, col_EndDate, col_ID, col_IsEconomicResponsible, "& _ 
                "col_IsLdapUser, col_IsResponsiblePersonal, col_IsUsingTimeReservation, col_Langu"& _ 
                "ageCode, col_LoginSelection, col_LogoutInactiveTime, col_Name, col_Password, col_"& _ 
                "PasswordExpires, col_PrescriptionIDNo, col_RequestLivestock, col_RequestReadyFor"& _ 
                "ConsiderTreated, col_RequestReadyForDehorning, col_RequestReadyForDryingOffTreat"& _ 
                "ment, col_RequestReadyForHighCellcount, col_RequestReadyForInsemination, col_Req"& _ 
                "uestReadyForParasiticTreatment, col_RequestReadyForPregnancyTest, col_RequestRea"& _ 
                "dyForTeatSampling, col_RequestReadyForVaccination, col_SemenContainerNumber, col"& _ 
                "_StartDate, col_TinePassword, col_TineUsername, col_UserID, col_UserName, col_Us"& _ 
                "erRoleNameID, col_UserTitleID, col_UserTypeID, col_VetDepNo, col_VisitAddress, c"& _ 
                "ol_ZipCodeID FROM tbl_User WHERE (col_IsEconomicResponsible = 1)"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(4).Connection = New Global.System.Data.SqlClient.SqlConnection(My.MySettings.Default.TorriTix_ClinicConnectionString)
            Me._commandCollection(4).CommandText = "SELECT col_Address, col_Comment, col_EndDate, col_ID, col_IsEconomicResponsible, "& _ 
                "col_IsLdapUser, col_IsResponsiblePersonal, col_IsUsingTimeReservation, col_Langu"& _ 
                "ageCode, col_LoginSelection, col_LogoutInactiveTime, col_Name, col_Password, col_"& _ 
                "PasswordExpires, col_PrescriptionIDNo, col_RequestLivestock, col_RequestReadyFor"& _ 
                "ConsiderTreated, col_RequestReadyForDehorning, col_RequestReadyForDryingOffTreat"& _ 
                "ment, col_RequestReadyForHighCellcount, col_RequestReadyForInsemination, col_Req"& _ 
                "uestReadyForParasiticTreatment, col_RequestReadyForPregnancyTest, col_RequestRea"& _ 
                "dyForTeatSampling, col_RequestReadyForVaccination, col_SemenContainerNumber, col"& _ 
                "_StartDate, col_TinePassword, col_TineUsername, col_UserID, col_UserName, col_Us"& _ 
                "erRoleNameID, col_UserTitleID, col_UserTypeID, col_VetDepNo, col_VisitAddress, c"& _ 
                "ol_ZipCodeID FROM tbl_User WHERE (col_PrescriptionIDNo IS NOT NULL)"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "SELECT        col_ID, col_LanguageCode, col_UserRoleNameID, col_UserTitleID, col_UserT" & _
                "ypeID, col_ZipCodeID, col_UserID, col_Address, col_Comment, col_EndDate, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         col_IsEconomicResponsib"& _
                "le, col_IsResponsiblePersonal, col_Name, col_PrescriptionIDNo, col_UserName, col_"& _
                "IsUsingTimeReservation, col_PasswordExpires, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         col_Password, col_StartDate, col_VetDepNo"& _
                ", col_VisitAddress, col_RequestLivestock, col_RequestReadyForConsiderTreated, co"& _ 
                "l_RequestReadyForDehorning, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         col_RequestReadyForDryingOffTreatment, col_RequestRe"& _ 
                "adyForHighCellcount, col_RequestReadyForInsemination, col_RequestReadyForParasit"& _ 
                "icTreatment, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         col_RequestReadyForPregnancyTest, col_RequestReadyForTeatSampling"& _ 
                ", col_RequestReadyForVaccination, col_TinePassword, col_TineUsername, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         col_Se"& _ 
                "menContainerNumber, col_IsLdapUser, col_LogoutInactiveTime, col_LoginSelection"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            tbl_User"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE col"& _ 
                "_EndDate IS NULL OR col_EndDate > GETDATE()"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(6) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(6).Connection = New Global.System.Data.SqlClient.SqlConnection(My.MySettings.Default.TorriTix_ClinicConnectionString)
            Me._commandCollection(6).CommandText = "SELECT tbl_User.col_Address, tbl_User.col_Comment, tbl_User.col_EndDate, tbl_User"& _ 
                ".col_ID, tbl_User.col_IsEconomicResponsible, tbl_User.col_IsLdapUser, tbl_User.c"& _ 
                "ol_IsResponsiblePersonal, tbl_User.col_IsUsingTimeReservation, tbl_User.col_Lang"& _ 
                "uageCode, tbl_User.col_LoginSelection, tbl_User.col_LogoutInactiveTime, tbl_User"& _ 
                ".col_Name, tbl_User.col_Password, tbl_User.col_PasswordExpires, tbl_User.col_Pre"& _ 
                "scriptionIDNo, tbl_User.col_RequestLivestock, tbl_User.col_RequestReadyForConsid"& _ 
                "erTreated, tbl_User.col_RequestReadyForDehorning, tbl_User.col_RequestReadyForDr"& _ 
                "yingOffTreatment, tbl_User.col_RequestReadyForHighCellcount, tbl_User.col_Reques"& _ 
                "tReadyForInsemination, tbl_User.col_RequestReadyForParasiticTreatment, tbl_User."& _ 
                "col_RequestReadyForPregnancyTest, tbl_User.col_RequestReadyForTeatSampling, tbl_"& _ 
                "User.col_RequestReadyForVaccination, tbl_User.col_SemenContainerNumber, tbl_User"& _ 
                ".col_StartDate, tbl_User.col_TinePassword, tbl_User.col_TineUsername, tbl_User.c"& _ 
                "ol_UserID, tbl_User.col_UserName, tbl_User.col_UserRoleNameID, tbl_User.col_User"& _ 
                "TitleID, tbl_User.col_UserTypeID, tbl_User.col_VetDepNo, tbl_User.col_VisitAddre"& _ 
                "ss, tbl_User.col_ZipCodeID FROM tbl_User INNER JOIN tbl_UserType ON tbl_User.col"& _ 
                "_UserTypeID = tbl_UserType.col_ID WHERE (tbl_UserType.col_IsHealthCarePersonal ="& _ 
                " 1)"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(7) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(7).Connection = New Global.System.Data.SqlClient.SqlConnection(My.MySettings.Default.TorriTix_ClinicConnectionString)
            Me._commandCollection(7).CommandText = "SELECT col_Address, col_Comment, col_EndDate, col_ID, col_IsEconomicResponsible, "& _ 
                "col_IsLdapUser, col_IsResponsiblePersonal, col_IsUsingTimeReservation, col_Langu"& _ 
                "ageCode, col_LoginSelection, col_LogoutInactiveTime, col_Name, col_Password, col_"& _ 
                "PasswordExpires, col_PrescriptionIDNo, col_RequestLivestock, col_RequestReadyFor"& _ 
                "ConsiderTreated, col_RequestReadyForDehorning, col_RequestReadyForDryingOffTreat"& _ 
                "ment, col_RequestReadyForHighCellcount, col_RequestReadyForInsemination, col_Req"& _ 
                "uestReadyForParasiticTreatment, col_RequestReadyForPregnancyTest, col_RequestRea"& _ 
                "dyForTeatSampling, col_RequestReadyForVaccination, col_SemenContainerNumber, col"& _ 
                "_StartDate, col_TinePassword, col_TineUsername, col_UserID, col_UserName, col_Us"& _ 
                "erRoleNameID, col_UserTitleID, col_UserTypeID, col_VetDepNo, col_VisitAddress, c"& _ 
                "ol_ZipCodeID FROM tbl_User WHERE (col_IsResponsiblePersonal = 1) AND (col_Presc"& _ 
                "riptionIDNo IS NOT NULL)"
            Me._commandCollection(7).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(8) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(8).Connection = New Global.System.Data.SqlClient.SqlConnection(My.MySettings.Default.TorriTix_ClinicConnectionString)
            Me._commandCollection(8).CommandText = "SELECT col_Address, col_Comment, col_EndDate, col_ID, col_IsEconomicResponsible, "& _ 
                "col_IsLdapUser, col_IsResponsiblePersonal, col_IsUsingTimeReservation, col_Langu"& _ 
                "ageCode, col_LoginSelection, col_LogoutInactiveTime, col_Name, col_Password, col_"& _ 
                "PasswordExpires, col_PrescriptionIDNo, col_RequestLivestock, col_RequestReadyFor"& _ 
                "ConsiderTreated, col_RequestReadyForDehorning, col_RequestReadyForDryingOffTreat"& _ 
                "ment, col_RequestReadyForHighCellcount, col_RequestReadyForInsemination, col_Req"& _ 
                "uestReadyForParasiticTreatment, col_RequestReadyForPregnancyTest, col_RequestRea"& _ 
                "dyForTeatSampling, col_RequestReadyForVaccination, col_SemenContainerNumber, col"& _ 
                "_StartDate, col_TinePassword, col_TineUsername, col_UserID, col_UserName, col_Us"& _ 
                "erRoleNameID, col_UserTitleID, col_UserTypeID, col_VetDepNo, col_VisitAddress, c"& _ 
                "ol_ZipCodeID "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM tbl_User "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE (col_IsResponsi"& _ 
                "blePersonal = 1) And (col_EndDate is  null  or col_EndDate > GETDATE())"
            Me._commandCollection(8).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(9) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(9).Connection = Me.Connection
            Me._commandCollection(9).CommandText = "SELECT        col_ID, col_LanguageCode, col_UserRoleNameID, col_UserTitleID, col_UserT" & _
                "ypeID, col_ZipCodeID, col_UserID, col_Address, col_Comment, col_EndDate, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         col_IsEconomicResponsib"& _
                "le, col_IsResponsiblePersonal, col_Name, col_PrescriptionIDNo, col_UserName, col_"& _
                "IsUsingTimeReservation, col_PasswordExpires, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         col_Password, col_StartDate, col_VetDepNo"& _
                ", col_VisitAddress, col_RequestLivestock, col_RequestReadyForConsiderTreated, co"& _ 
                "l_RequestReadyForDehorning, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         col_RequestReadyForDryingOffTreatment, col_RequestRe"& _ 
                "adyForHighCellcount, col_RequestReadyForInsemination, col_RequestReadyForParasit"& _ 
                "icTreatment, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         col_RequestReadyForPregnancyTest, col_RequestReadyForTeatSampling"& _ 
                ", col_RequestReadyForVaccination, col_TinePassword, col_TineUsername, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         col_Se"& _ 
                "menContainerNumber, col_IsLdapUser, col_LogoutInactiveTime, col_LoginSelection"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            tbl_User"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE col"& _ 
                "_IsResponsiblePersonal = 1 AND (col_EndDate IS NULL OR col_EndDate > GETDATE())"
            Me._commandCollection(9).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(10) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(10).Connection = New Global.System.Data.SqlClient.SqlConnection(My.MySettings.Default.TorriTix_ClinicConnectionString)
            Me._commandCollection(10).CommandText = "SELECT col_Address, col_Comment, col_EndDate, col_ID, col_IsEconomicResponsible, "& _ 
                "col_IsLdapUser, col_IsResponsiblePersonal, col_IsUsingTimeReservation, col_Langu"& _ 
                "ageCode, col_LoginSelection, col_LogoutInactiveTime, col_Name, col_Password, col_"& _ 
                "PasswordExpires, col_PrescriptionIDNo, col_RequestLivestock, col_RequestReadyFor"& _ 
                "ConsiderTreated, col_RequestReadyForDehorning, col_RequestReadyForDryingOffTreat"& _ 
                "ment, col_RequestReadyForHighCellcount, col_RequestReadyForInsemination, col_Req"& _ 
                "uestReadyForParasiticTreatment, col_RequestReadyForPregnancyTest, col_RequestRea"& _ 
                "dyForTeatSampling, col_RequestReadyForVaccination, col_SemenContainerNumber, col"& _ 
                "_StartDate, col_TinePassword, col_TineUsername, col_UserID, col_UserName, col_Us"& _ 
                "erRoleNameID, col_UserTitleID, col_UserTypeID, col_VetDepNo, col_VisitAddress, c"& _ 
                "ol_ZipCodeID FROM tbl_User WHERE (col_ID = @col_ID)"
            Me._commandCollection(10).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@col_ID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "col_ID", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(11) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(11).Connection = New Global.System.Data.SqlClient.SqlConnection(My.MySettings.Default.TorriTix_ClinicConnectionString)
            Me._commandCollection(11).CommandText = "SELECT col_Address, col_Comment, col_EndDate, col_ID, col_IsEconomicResponsible, "& _ 
                "col_IsLdapUser, col_IsResponsiblePersonal, col_IsUsingTimeReservation, col_Langu"& _ 
                "ageCode, col_LoginSelection, col_LogoutInactiveTime, col_Name, col_Password, col_"& _ 
                "PasswordExpires, col_PrescriptionIDNo, col_RequestLivestock, col_RequestReadyFor"& _ 
                "ConsiderTreated, col_RequestReadyForDehorning, col_RequestReadyForDryingOffTreat"& _ 
                "ment, col_RequestReadyForHighCellcount, col_RequestReadyForInsemination, col_Req"& _ 
                "uestReadyForParasiticTreatment, col_RequestReadyForPregnancyTest, col_RequestRea"& _ 
                "dyForTeatSampling, col_RequestReadyForVaccination, col_SemenContainerNumber, col"& _ 
                "_StartDate, col_TinePassword, col_TineUsername, col_UserID, col_UserName, col_Us"& _ 
                "erRoleNameID, col_UserTitleID, col_UserTypeID, col_VetDepNo, col_VisitAddress, c"& _ 
                "ol_ZipCodeID FROM tbl_User WHERE (col_UserName = @col_UserName)"
            Me._commandCollection(11).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(11).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@col_UserName", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "col_UserName", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(12) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(12).Connection = New Global.System.Data.SqlClient.SqlConnection(My.MySettings.Default.TorriTix_ClinicConnectionString)
            Me._commandCollection(12).CommandText = "SELECT col_Address, col_Comment, col_EndDate, col_ID, col_IsEconomicResponsible, "& _ 
                "col_IsLdapUser, col_IsResponsiblePersonal, col_IsUsingTimeReservation, col_Langu"& _ 
                "ageCode, col_LoginSelection, col_LogoutInactiveTime, col_Name, col_Password, col_"& _ 
                "PasswordExpires, col_PrescriptionIDNo, col_RequestLivestock, col_RequestReadyFor"& _ 
                "ConsiderTreated, col_RequestReadyForDehorning, col_RequestReadyForDryingOffTreat"& _ 
                "ment, col_RequestReadyForHighCellcount, col_RequestReadyForInsemination, col_Req"& _ 
                "uestReadyForParasiticTreatment, col_RequestReadyForPregnancyTest, col_RequestRea"& _ 
                "dyForTeatSampling, col_RequestReadyForVaccination, col_SemenContainerNumber, col"& _ 
                "_StartDate, col_TinePassword, col_TineUsername, col_UserID, col_UserName, col_Us"& _ 
                "erRoleNameID, col_UserTitleID, col_UserTypeID, col_VetDepNo, col_VisitAddress, c"& _ 
                "ol_ZipCodeID FROM tbl_User WHERE (col_UserName = @col_UserName)"
            Me._commandCollection(12).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(12).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@col_UserName", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "col_UserName", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(13) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(13).Connection = New Global.System.Data.SqlClient.SqlConnection(My.MySettings.Default.TorriTix_ClinicConnectionString)
            Me._commandCollection(13).CommandText = "SELECT col_Address, col_Comment, col_EndDate, col_ID, col_IsEconomicResponsible, "& _ 
                "col_IsLdapUser, col_IsResponsiblePersonal, col_IsUsingTimeReservation, col_Langu"& _ 
                "ageCode, col_LoginSelection, col_LogoutInactiveTime, col_Name, col_Password, col_"& _ 
                "PasswordExpires, col_PrescriptionIDNo, col_RequestLivestock, col_RequestReadyFor"& _ 
                "ConsiderTreated, col_RequestReadyForDehorning, col_RequestReadyForDryingOffTreat"& _ 
                "ment, col_RequestReadyForHighCellcount, col_RequestReadyForInsemination, col_Req"& _ 
                "uestReadyForParasiticTreatment, col_RequestReadyForPregnancyTest, col_RequestRea"& _ 
                "dyForTeatSampling, col_RequestReadyForVaccination, col_SemenContainerNumber, col"& _ 
                "_StartDate, col_TinePassword, col_TineUsername, col_UserID, col_UserName, col_Us"& _ 
                "erRoleNameID, col_UserTitleID, col_UserTypeID, col_VetDepNo, col_VisitAddress, c"& _ 
                "ol_ZipCodeID FROM tbl_User WHERE (col_UserTypeID = @col_UserTypeID)"
            Me._commandCollection(13).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@col_UserTypeID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "col_UserTypeID", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(14) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(14).Connection = New Global.System.Data.SqlClient.SqlConnection(My.MySettings.Default.TorriTix_ClinicConnectionString)
            Me._commandCollection(14).CommandText = "SELECT col_Address, col_Comment, col_EndDate, col_ID, col_IsEconomicResponsible, "& _ 
                "col_IsLdapUser, col_IsResponsiblePersonal, col_IsUsingTimeReservation, col_Langu"& _ 
                "ageCode, col_LoginSelection, col_LogoutInactiveTime, col_Name, col_Password, col_"& _ 
                "PasswordExpires, col_PrescriptionIDNo, col_RequestLivestock, col_RequestReadyFor"& _ 
                "ConsiderTreated, col_RequestReadyForDehorning, col_RequestReadyForDryingOffTreat"& _ 
                "ment, col_RequestReadyForHighCellcount, col_RequestReadyForInsemination, col_Req"& _ 
                "uestReadyForParasiticTreatment, col_RequestReadyForPregnancyTest, col_RequestRea"& _ 
                "dyForTeatSampling, col_RequestReadyForVaccination, col_SemenContainerNumber, col"& _ 
                "_StartDate, col_TinePassword, col_TineUsername, col_UserID, col_UserName, col_Us"& _ 
                "erRoleNameID, col_UserTitleID, col_UserTypeID, col_VetDepNo, col_VisitAddress, c"& _ 
                "ol_ZipCodeID FROM tbl_User WHERE (col_VetDepNo = @col_VetDepNo)"
            Me._commandCollection(14).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@col_VetDepNo", Global.System.Data.SqlDbType.NVarChar, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "col_VetDepNo", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(15) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(15).Connection = New Global.System.Data.SqlClient.SqlConnection(My.MySettings.Default.TorriTix_ClinicConnectionString)
            Me._commandCollection(15).CommandText = "SELECT tbl_User.col_Address, tbl_User.col_Comment, tbl_User.col_EndDate, tbl_User"& _ 
                ".col_ID, tbl_User.col_IsEconomicResponsible, tbl_User.col_IsLdapUser, tbl_User.c"& _ 
                "ol_IsResponsiblePersonal, tbl_User.col_IsUsingTimeReservation, tbl_User.col_Lang"& _ 
                "uageCode, tbl_User.col_LoginSelection, tbl_User.col_LogoutInactiveTime, tbl_User"& _ 
                ".col_Name, tbl_User.col_Password, tbl_User.col_PasswordExpires, tbl_User.col_Pre"& _ 
                "scriptionIDNo, tbl_User.col_RequestLivestock, tbl_User.col_RequestReadyForConsid"& _ 
                "erTreated, tbl_User.col_RequestReadyForDehorning, tbl_User.col_RequestReadyForDr"& _ 
                "yingOffTreatment, tbl_User.col_RequestReadyForHighCellcount, tbl_User.col_Reques"& _ 
                "tReadyForInsemination, tbl_User.col_RequestReadyForParasiticTreatment, tbl_User."& _ 
                "col_RequestReadyForPregnancyTest, tbl_User.col_RequestReadyForTeatSampling, tbl_"& _ 
                "User.col_RequestReadyForVaccination, tbl_User.col_SemenContainerNumber, tbl_User"& _ 
                ".col_StartDate, tbl_User.col_TinePassword, tbl_User.col_TineUsername, tbl_User.c"& _ 
                "ol_UserID, tbl_User.col_UserName, tbl_User.col_UserRoleNameID, tbl_User.col_User"& _ 
                "TitleID, tbl_User.col_UserTypeID, tbl_User.col_VetDepNo, tbl_User.col_VisitAddre"& _ 
                "ss, tbl_User.col_ZipCodeID FROM tbl_User INNER JOIN tbl_UserAccountClient ON tbl"& _ 
                "_User.col_ID = tbl_UserAccountClient.col_RefUserID INNER JOIN tbl_Department ON "& _ 
                "tbl_UserAccountClient.col_DepartmentID = tbl_Department.col_ID WHERE (tbl_Depart"& _ 
                "ment.col_ClinicID = @ClinicID) ORDER BY tbl_User.col_UserName"
            Me._commandCollection(15).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(15).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ClinicID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "col_ClinicID", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(16) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(16).Connection = New Global.System.Data.SqlClient.SqlConnection(My.MySettings.Default.TorriTix_ClinicConnectionString)
            Me._commandCollection(16).CommandText = "SELECT col_Address, col_Comment, col_EndDate, col_ID, col_IsEconomicResponsible, "& _ 
                "col_IsLdapUser, col_IsResponsiblePersonal, col_IsUsingTimeReservation, col_Langu"& _ 
                "ageCode, col_LoginSelection, col_LogoutInactiveTime, col_Name, col_Password, col_"& _ 
                "PasswordExpires, col_PrescriptionIDNo, col_RequestLivestock, col_RequestReadyFor"& _ 
                "ConsiderTreated, col_RequestReadyForDehorning, col_RequestReadyForDryingOffTreat"& _ 
                "ment, col_RequestReadyForHighCellcount, col_RequestReadyForInsemination, col_Req"& _ 
                "uestReadyForParasiticTreatment, col_RequestReadyForPregnancyTest, col_RequestRea"& _ 
                "dyForTeatSampling, col_RequestReadyForVaccination, col_SemenContainerNumber, col"& _ 
                "_StartDate, col_TinePassword, col_TineUsername, col_UserID, col_UserName, col_Us"& _ 
                "erRoleNameID, col_UserTitleID, col_UserTypeID, col_VetDepNo, col_VisitAddress, c"& _ 
                "ol_ZipCodeID FROM tbl_User WHERE (col_ID = @col_ID)"
            Me._commandCollection(16).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@col_ID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "col_ID", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(17) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(17).Connection = New Global.System.Data.SqlClient.SqlConnection(My.MySettings.Default.TorriTix_ClinicConnectionString)
            Me._commandCollection(17).CommandText = "SELECT DISTINCT col_ID, col_LanguageCode, col_UserRoleNameID, col_UserTitleID, co"& _ 
                "l_UserTypeID, col_ZipCodeID, col_UserID, col_Address, col_Comment, col_EndDate, "& _ 
                "col_IsEconomicResponsible, col_IsResponsiblePersonal, col_Name, col_PrescriptionI"& _ 
                "DNo, col_UserLdapName, col_UserName, col_IsUsingTimeReservation, col_PasswordExp"& _ 
                "ires, col_Password, col_StartDate, col_VetDepNo, col_VisitAddress FROM dbo.tbl_U"& _ 
                "ser"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE (col_IsUsingTimeReservation = 1)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY co"& _ 
                "l_UserName"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)
            Me._commandCollection(17).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(18) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(18).Connection = New Global.System.Data.SqlClient.SqlConnection(My.MySettings.Default.TorriTix_ClinicConnectionString)
            Me._commandCollection(18).CommandText = "SELECT   DISTINCT  tbl_User.col_ID, tbl_User.col_LanguageCode, tbl_User.col_UserR"& _ 
                "oleNameID, tbl_User.col_UserTitleID, tbl_User.col_UserTypeID, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      tbl_User.col_ZipCodeID, t"& _ 
                "bl_User.col_UserID, tbl_User.col_Address, tbl_User.col_Comment, tbl_User.col_End"& _ 
                "Date, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      tbl_User.col_IsEconomicResponsible, tbl_User.col_IsRes"& _ 
                "ponsiblePersonal, tbl_User.col_Name, tbl_User.col_PrescriptionIDNo, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      tbl_User.col_UserLdapN"& _ 
                "ame, tbl_User.col_UserName, tbl_User.col_IsUsingTimeReservation, tbl_User.col_Pa"& _ 
                "sswordExpires, tbl_User.col_Password, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      tbl_User.col_StartDate, tbl_U"& _ 
                "ser.col_VetDepNo, tbl_User.col_VisitAddress"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         tbl_User INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      tbl_UserAcco"& _ 
                "untClient ON tbl_User.col_ID = tbl_UserAccountClient.col_RefUserID INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      tbl_Depa"& _ 
                "rtment ON tbl_UserAccountClient.col_DepartmentID = tbl_Department.col_ID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (tbl_Departme"& _ 
                "nt.col_ClinicID = @ClinicID) AND col_IsUsingTimeReservation=1"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY tbl_User.col_UserName"
            Me._commandCollection(18).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(18).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ClinicID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "col_ClinicID", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(19) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(19).Connection = New Global.System.Data.SqlClient.SqlConnection(My.MySettings.Default.TorriTix_ClinicConnectionString)
            Me._commandCollection(19).CommandText = "SELECT   DISTINCT  tbl_User.col_ID, tbl_User.col_LanguageCode, tbl_User.col_UserR"& _ 
                "oleNameID, tbl_User.col_UserTitleID, tbl_User.col_UserTypeID, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      tbl_User.col_ZipCodeID, t"& _ 
                "bl_User.col_UserID, tbl_User.col_Address, tbl_User.col_Comment, tbl_User.col_End"& _ 
                "Date, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      tbl_User.col_IsEconomicResponsible, tbl_User.col_IsRes"& _ 
                "ponsiblePersonal, tbl_User.col_Name, tbl_User.col_PrescriptionIDNo, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      tbl_User.col_UserLdapN"& _ 
                "ame, tbl_User.col_UserName, tbl_User.col_IsUsingTimeReservation, tbl_User.col_Pa"& _ 
                "sswordExpires, tbl_User.col_Password, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      tbl_User.col_StartDate, tbl_U"& _ 
                "ser.col_VetDepNo, tbl_User.col_VisitAddress"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         tbl_User INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      tbl_UserAcco"& _ 
                "untClient ON tbl_User.col_ID = tbl_UserAccountClient.col_RefUserID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE    (col_IsUsingTimeReservatio"& _ 
                "n = 1) AND  (tbl_UserAccountClient.col_DepartmentID = @DepartmentID)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY tbl_User.col_UserName"
            Me._commandCollection(19).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(19).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DepartmentID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "col_DepartmentID", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(20) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(20).Connection = New Global.System.Data.SqlClient.SqlConnection(My.MySettings.Default.TorriTix_ClinicConnectionString)
            Me._commandCollection(20).CommandText = "SELECT col_LanguageCode FROM tbl_User WHERE (col_ID = @col_ID)"
            Me._commandCollection(20).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(20).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@col_ID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "col_ID", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        End Sub
        
    End Class
    
End Namespace
