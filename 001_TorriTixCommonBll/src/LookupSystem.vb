' Reads and writes application settings that live as columns of tbl_System, each exposed as a
' Shared property bound to one column. Every database-backed getter builds a SELECT with GetSelect
' and fetches one scalar through ExecuteSelect. In raw mode that scalar goes to a DbNullConverter
' method; in non-nullable mode NULL becomes an empty string and any other value its text. Every
' setter hands a column name and a value to ExecuteUpdate, which turns the value into SQL text (or
' a DateTime parameter) and runs an UPDATE through GetUpdateSql. Nothing is cached, so each read
' or write is its own round trip. Neither template filters rows, so the design expects tbl_System
' to hold one row.
Imports TorriTix.Common.Dal

''' <summary>
''' Static-only access point: the private constructor below stops instances, and every member is
''' Shared, so callers use LookupSystem.SettingName directly. Writes are separate ExecuteNonQuery
''' calls with no shared transaction, so changing two settings in sequence commits each one on its
''' own, and a reader between them can see one changed and the other not.
''' </summary>
Public Class LookupSystem

    ''' <summary>
    ''' Column names of tbl_System, one per setting, spliced verbatim into SQL by GetSelect and
    ''' GetUpdateSql. A property's getter and setter share the same constant, so changing a
    ''' constant's value moves both reads and writes for that setting to another column; the value
    ''' must match the database column name exactly.
    ''' </summary>
    Private Const CCOL_BILLSUB_ALLOWPRICELINEEDITING As String = "col_AllowPriceLineEditing"
    Private Const CCOL_ENTER_BACKGROUND As String = "col_EnterBackGround"
    Private Const CCOL_LANGUAGECODE As String = "col_LanguageCode"
    Private Const CCOL_COUNTRYCODE As String = "col_CountryCode"
    Private Const CCOL_PRESCRIPTION_PREVIEW As String = "col_PrescriptionPreview"
    Private Const CCOL_PRESCRIPTION_PRINT_A4 As String = "col_PrescriptionPrintA4"
    Private Const CCOL_PRESCRIPTION_FONT_SIZE As String = "col_PrescriptionFontSize"
    Private Const CCOL_NUM_OF_DEPT_COLLECTING As String = "col_NumOfDeptCollecting"
    Private Const CCOL_NUM_OF_REMINDERS As String = "col_NumOfReminders"
    Private Const CCOL_ASK_FOR_BILL_SALE_LINE As String = "col_AskForBillSaleLine"
    Private Const CCOL_QUICK_SALE_USER As String = "col_QuickSaleUser"
    Private Const CCOL_QUICK_SALE_CUSTOMER_ID As String = "col_QuickSaleCustomerID"
    Private Const CCOL_SHOW_VISIT_ADDRESS As String = "col_ShowVisitAddress"
    Private Const CCOL_PAY_REMIND_FEE As String = "col_PayRemindFee"
    Private Const CCOL_PAY_REMIND_FEE2 As String = "col_PayRemindFee2"
    Private Const CCOL_OVERDUE_INTEREST_RATE As String = "col_OverdueInterestRate"
    Private Const CCOL_FIRST_LASTNAME_ORDER_ENUM_ID As String = "col_FirstLastNameOrderEnumID"
    Private Const CCOL_CLINIC_BILL_REGARD As String = "col_ClinicBillRegard"
    Private Const CCOL_CLINIC_BILL_TREATMENT_TEXT As String = "col_ClinicBillTreatmentText"
    Private Const CCOL_SMS_ACTIVE As String = "col_SmsActive"
    Private Const CCOL_SMS_CONTENT_APPOINTMENT As String = "col_SmsContentAppointment"
    Private Const CCOL_SMS_CONTENT_REMINDER As String = "col_SmsContentReminder"
    Private Const CCOL_SMS_DAYS_BEFORE_APPOINTMENT As String = "col_SmsDaysBeforeAppointment"
    Private Const CCOL_SMS_DAYS_BEFORE_REMINDER As String = "col_SmsDaysBeforeReminder"
    Private Const CCOL_SMS_HOLIDAYS As String = "col_SmsHolidays"
    Private Const CCOL_SMS_PASSWORD As String = "col_SmsPassword"
    Private Const CCOL_SMS_USERNAME As String = "col_SmsUsername"
    Private Const CCOL_SPECIALS As String = "col_Specials"
    Private Const CCOL_LATESTPROGRAMVERSION As String = "col_LatestProgramVersion"
    Private Const CCOL_UPGRADEPATH As String = "col_UpgradePath"
    Private Const CCOL_UPGRADEUSER As String = "col_UpgradeUser"
    Private Const CCOL_UPGRADEPASSWORD As String = "col_UpgradePassword"
    Private Const CCOL_UPGRADEDOMAIN As String = "col_UpgradeDomain"
    Private Const CCOL_UPGRADECHECKINTERVAL As String = "col_UpgradeCheckInterval"
    Private Const CCOL_WSASKFORDATADATE As String = "col_WsAskForDataDate"
    Private Const CCOL_WSASKFORINSURANCEDATADATE As String = "col_WsAskForInsuranceDataDate"
    Private Const CCOL_IS_USING_LDAP As String = "col_IsUsingLdap"
    Private Const CCOL_RECEIPT_VAT_CHOICE As String = "col_ReceiptVatChoice"
    Private Const CCOL_HELP_VIDEO_PATH As String = "col_HelpVideoPath"
    Private Const CCOL_IS_COMMUNICATE_WITH_SMS_SERVICE_EVEN_IF_IN_TEST_MODE As String = "col_IsCommunicateWithSmsServiceEvenIfInTestMode"
    Private Const CCOL_IS_USING_SMS_FOR_APPOINTMENT As String = "col_IsUsingSmsForAppointment"
    Private Const CCOL_IS_USING_SMS_FOR_REMINDER_REMINDER As String = "col_IsUsingSmsForReminderReminder"
    Private Const CCOL_IS_USING_SMS_FOR_REAL_REMINDER As String = "col_IsUsingSmsForRealReminder"
    Private Const CCOL_IS_DIAGNOSIS_PRINTED_ON_RECEIPT As String = "col_IsDiagnosisPrintedOnReceipt"
    Private Const CCOL_IS_DATE_PRINTED_ON_RECEIPT_LINES As String = "col_IsDatePrintedOnReceiptLines"
    Private Const CCOL_IS_REQUIRE_PRICE_CODE As String = "col_IsRequirePriceCode"
    Private Const CCOL_OUTGOING_EMAIL_SERVER As String = "col_OutgoingEmailServer"
    Private Const CCOL_DEFAULT_EMAIL_SENDER_ADDRESS As String = "col_DefaultEmailSenderAddress"
    Private Const CCOL_IS_USING_MAPI As String = "col_IsUsingMapi"
    Private Const CCOL_SMTP_REQUIRES_AUTHENTICATION As String = "col_SmtpRequiresAuthentication"
    Private Const CCOL_SMTP_USE_WINDOWS_INTEGRATED_SECURITY As String = "col_SmtpUseWindowsIntegratedSecurity"
    Private Const CCOL_SMTP_USER_NAME As String = "col_SmtpUserName"
    Private Const CCOL_SMTP_PASSWORD As String = "col_SmtpPassword"
    Private Const CCOL_SMTP_DOMAIN As String = "col_SmtpDomain"
    Private Const CCOL_USERDOMAINNAME As String = "col_UserDomainName"
    ''' <summary>
    ''' JournalRefreshInterval reads and writes this column, although the constant name and the
    ''' column name differ; a rename has to keep the two sides in step.
    ''' </summary>
    Private Const CCOL_JOURNALREFRESHINTERVAL As String = "col_UpdateListOfToday"
    Private Const CCOL_INVOICETAG As String = "col_InvoiceTag"
    Private Const CCOL_JOURNALTAG As String = "col_JournalTag"
    Private Const CCOL_SALETAG As String = "col_SaleTag"
    Private Const CCOL_BILLTAG As String = "col_BillTag"
    Private Const CCOL_USE_USERROLE As String = "col_UseUserRole"
    Private Const CCOL_NUMBER_OF_LASTSALE As String = "col_NumberOfLastSale"
    Private Const CCOL_BILL_STATUS_MUST_BE_READY As String = "col_BillStatusMustBeReady"
    Private Const CCOL_RADIOLOGYURL As String = "col_RadiologyURL"
    Private Const CCOL_RADIOLOGYMAILBOX As String = "col_RadiologyMailBox"
    Private Const CCOL_RADIOLOGYCLINICSERIEID As String = "col_RadiologyClinicSerieID"
    Private Const CCOL_RADIOLOGYSUPPLIER As String = "col_RadiologySupplier"
    Private Const CCOL_WS_USER_ID As String = "col_WsUserID"
    Private Const CCOL_JOURNAL_POINTPRICE_FEE As String = "col_JournalPointPriceFee"
    Private Const CCOL_JOURNAL_POINTPRICE_MED As String = "col_JournalPointPriceMedicine"
    Private Const CCOL_JOURNAL_POINTPRICE_EQUIP As String = "col_JournalPointPriceEquipment"
    Private Const CCOL_JOURNAL_USE_POINT_PRICE As String = "col_JournalUsePointPrice"
    Private Const CCOL_PAY_REMIND_INFO As String = "col_StdPayRemindInfo"
    Private Const CCOL_DEBTCOLLECTION_INFO As String = "col_StdDebtCollectionInfo"
    Private Const CCOL_DEBTCOLLECTION_FIRM As String = "col_DebtCollectionFirm"
    Private Const CCOL_DEBTCOLLECTION_ADR As String = "col_DebtCollectionAdr"
    Private Const CCOL_DEBTCOLLECTION_POSTNO As String = "col_DebtCollectionPostNo"
    Private Const CCOL_BILLREMIND_FINISHED_INVOICEPAID As String = "col_BillRemindFinishedInvoicePaid"
    Private Const CCOL_IDCHIPUSERNAME As String = "col_IDChipUserName"
    Private Const CCOL_IDCHIPPASSWORD As String = "col_IDChipPassword"
    Private Const CCOL_ISUSINGONLYADVJOURNAL As String = "col_IsUsingOnlyAdvancedJournal"
    Private Const CCOL_ISUSING_YELLOWPAGE As String = "col_IsUsingYellowPage"
    Private Const CCOL_ISUSINGBILLFORSALE As String = "col_IsUsingBillForSale"
    Private Const CCOL_ISASKING_FOR_OPENBILL As String = "col_IsAskingForOpenBill"
    Private Const CCOL_ISUSING_ACCOUNT_CHANGE As String = "col_IsUsingAccountChange"
    Private Const CCOL_LOGOUT_IN_INACTIVE_TIME As String = "col_LogoutInactiveTime"
    Private Const CCOL_ALERTFORMLOCATION As String = "col_AlertFormLocation"
    Private Const CCOL_CALC_MEDICINEPRICE_WITHOUTPACKAGE As String = "col_CalcMedicinePriceWithoutPackage"
    Private Const CCOL_IS_DIAGNOSIS_REQUIRED_TO_PRINT_RECEIPT As String = "col_IsDiagnosisRequiredToPrintReceipt"
    Private Const CCOL_IS_UPDATING_ANIMALSATUS_WHEN_BILL_PRINTED As String = " col_IsUpdatingAnimalStatusWhenBillPrinted"

    ''' <summary>
    ''' Statement templates: &lt;fd&gt; receives a column name and &lt;value&gt; the already
    ''' formatted value text. Neither has a WHERE clause, so the UPDATE sets the column in every row
    ''' of tbl_System and the SELECT is not tied to a particular row.
    ''' </summary>
    Private Const CSQL_SELECT As String = "SELECT <fd> FROM tbl_System"
    Private Const CSQL_UPDATE As String = "UPDATE tbl_System Set <fd> = <value> "

    Private Const CCOL_ISUSINGROSTER As String = "col_IsUsingRoster"

    ''' <summary>
    ''' Placeholder markers replaced by GetSelect and GetUpdateSql; they must appear literally in
    ''' CSQL_SELECT and CSQL_UPDATE, or the replacement silently does nothing.
    ''' </summary>
    Private Const CFIELD As String = "<fd>"
    Private Const CVALUE As String = "<value>"
    ''' <summary>
    ''' Unquoted text placed into the UPDATE instead of a value, so the column is set to SQL NULL
    ''' rather than to the four-letter word; ExecuteUpdate substitutes it in nullable mode for
    ''' Nothing, DBNull and empty strings.
    ''' </summary>
    Private Const CNULL_VALUE As String = "null"

    ''' <summary>
    ''' Private so that no instance can be created; all state lives in the database and all access
    ''' goes through the Shared members.
    ''' </summary>
    Private Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Returns every column of tbl_System in one DataSet, built from GetSelect("*"), for callers
    ''' that need many settings at once instead of one query per property.
    ''' </summary>
    Public Shared Function GetSystemDataSet() As DataSet
        Dim sql As String = GetSelect("*")
        Return SqlHelper.ExecuteDataset(Misc.GetConnectionString, CommandType.Text, sql)
    End Function

    ''' <summary>
    ''' Runs a scalar SELECT and returns its value in one of two shapes. With nullable True the raw
    ''' object comes back untouched, so DBNull is still visible to the caller's DbNullConverter
    ''' call. With nullable False the result is a String: NULL maps to String.Empty and anything
    ''' else to its ToString text, which for numbers follows the current culture. A decimal column
    ''' holding 25.5 can therefore come back as "25,5", which VatRate parses back in the same
    ''' culture.
    ''' </summary>
    Private Shared Function ExecuteSelect(ByVal sql As String, ByVal Optional nullable As Boolean = False) As Object
        Dim ret As Object
        Dim o As Object = SqlHelper.ExecuteScalar(Misc.GetConnectionString, CommandType.Text, sql)
        ' Raw mode lets the caller tell a NULL column apart from an empty stored string, which the
        ' non-nullable branch below cannot do.
        If nullable = True Then
            Return o
        Else
            ' NULL collapses to String.Empty here, so callers of this mode see no difference
            ' between NULL and empty text. The ToString call in the other branch needs
            ' ExecuteScalar to have returned an object, so this mode relies on tbl_System having a
            ' row.
            If IsDBNull(o) Then
                ret = String.Empty
            Else
                ret = o.ToString
            End If
        End If
        Return ret
    End Function

    ''' <summary>
    ''' Formats value as SQL text for columnName and writes it with a single UPDATE. The first block
    ''' normalises value: in nullable mode Nothing, DBNull and empty strings all become the null
    ''' literal; in non-nullable mode an empty string becomes '' so empty text is stored. Non-empty
    ''' strings in both modes pass through StdLib.SetApostrof. The second block then picks the SQL
    ''' form by runtime type: DateTime goes through a parameter, Decimal, Double, Boolean and enums
    ''' get fixed text forms, and anything else uses its ToString text.
    ''' </summary>
    Private Shared Sub ExecuteUpdate(ByVal columnName As String, ByVal value As Object, ByVal Optional nullable As Boolean = False)
        Dim rowsaffected As Integer
        Dim sql As String
        Dim _value As String = ""

        ' Nullable(Of T) arguments arrive boxed: one without a value is Nothing here, and one with
        ' a value is its plain underlying type. A Nullable(Of Decimal) holding 12.5 therefore
        ' follows the Decimal branch below, while an empty Nullable(Of Date) is written as NULL.
        If nullable Then
            If value Is Nothing Then
                value = CNULL_VALUE
            Else
                If IsDBNull(value) Then
                    value = CNULL_VALUE
                Else
                    If TypeOf value Is String Then
                        ' In nullable mode an empty string means cleared, so it is stored as NULL;
                        ' StdPayRemindInfo set to "" stores NULL and reads back as "" through its
                        ' non-nullable getter.
                        If String.IsNullOrEmpty(CType(value, String)) Then
                            value = CNULL_VALUE
                        Else
                            ' The string returned by StdLib.SetApostrof is later inserted into the
                            ' UPDATE text as is by GetUpdateSql; no further quoting happens in
                            ' this class.
                            value = StdLib.SetApostrof(CType(value, String))
                        End If
                    Else
                        value = value
                    End If
                End If
            End If
        Else
            ' Non-nullable mode never writes NULL for strings: empty text becomes the literal ''
            ' so the column holds an empty value. Every other value, including numbers, passes
            ' unchanged to the type switch below. In this mode value must not be Nothing, because
            ' that reaches value.ToString in the final branch.
            If TypeOf value Is String Then
                If CType(value, String) = String.Empty Then
                    value = "''"
                Else
                    value = StdLib.SetApostrof(CType(value, String))
                End If
            Else
                value = value
            End If
        End If

        ' Dates are the only values bound as a parameter, so their text never depends on culture;
        ' the statement becomes UPDATE tbl_System Set column = @value and the DateTime is sent as
        ' SqlDbType.DateTime.
        If TypeOf value Is DateTime Then
            sql = GetUpdateSql(columnName, "@value")
            Dim param As New System.Data.SqlClient.SqlParameter("@value", SqlDbType.DateTime)
            param.Value = value
            rowsaffected = TorriTix.Common.Dal.SqlHelper.ExecuteNonQuery(Misc.GetConnectionString, CommandType.Text, sql, param)
        Else
            ' Decimal and Double ToString follow the current culture, which may use a comma as the
            ' decimal separator; replacing commas with dots gives SQL a numeric literal, so 12,5
            ' becomes 12.5.
            If TypeOf value Is Decimal Or TypeOf value Is Double Then
                _value = value.ToString.Replace(",", ".")
            ElseIf TypeOf value Is Boolean Then
                ' Written as 1 or 0, as the setters that convert their Boolean first write it.
                _value = IIf(value, "1", "0")
            ElseIf TypeOf value Is [Enum] Then
                ' An enum is written as its number, which its getter casts back.
                _value = CInt(value).ToString
            Else
                ' Integers, the null literal set above and the strings already passed through
                ' SetApostrof or turned into '' all take this path and are used as their plain
                ' text.
                _value = value.ToString
            End If
            ' The text is substituted into the template unchanged; column col_NumOfReminders with
            ' Integer 3 yields UPDATE tbl_System Set col_NumOfReminders = 3 .
            sql = GetUpdateSql(columnName, _value)
            rowsaffected = TorriTix.Common.Dal.SqlHelper.ExecuteNonQuery(Misc.GetConnectionString, CommandType.Text, sql)
        End If

    End Sub

    ''' <summary>
    ''' Non-nullable in both directions: NULL reads as an empty string, and setting an empty string
    ''' writes '' rather than NULL.
    ''' </summary>
    Public Shared Property EnterBackground() As String
        Get
            Dim sql As String = CSQL_SELECT
            sql = LookupSystem.GetSelect(CCOL_ENTER_BACKGROUND)
            Return CType(LookupSystem.ExecuteSelect(sql, False), String)
        End Get
        Set(ByVal value As String)
            LookupSystem.ExecuteUpdate(CCOL_ENTER_BACKGROUND, value, False)
        End Set
    End Property

    ''' <summary>
    ''' Raw read converted by DbNullConverter.ToTextString; the setter runs in nullable mode, so
    ''' assigning an empty string or Nothing stores NULL. UpgradeUser, UpgradePassword and
    ''' UpgradeDomain below follow the same modes on their own columns.
    ''' </summary>
    Public Shared Property UpgradePath() As String
        Get
            Dim sql As String = CSQL_SELECT
            sql = LookupSystem.GetSelect(CCOL_UPGRADEPATH)
            Return DbNullConverter.ToTextString(LookupSystem.ExecuteSelect(sql, True))
        End Get
        Set(ByVal value As String)
            LookupSystem.ExecuteUpdate(CCOL_UPGRADEPATH, value, True)
        End Set
    End Property

    Public Shared Property UpgradeUser() As String
        Get
            Dim sql As String = CSQL_SELECT
            sql = LookupSystem.GetSelect(CCOL_UPGRADEUSER)
            Return DbNullConverter.ToTextString(LookupSystem.ExecuteSelect(sql, True))
        End Get
        Set(ByVal value As String)
            LookupSystem.ExecuteUpdate(CCOL_UPGRADEUSER, value, True)
        End Set
    End Property

    Public Shared Property UpgradePassword() As String
        Get
            Dim sql As String = CSQL_SELECT
            sql = LookupSystem.GetSelect(CCOL_UPGRADEPASSWORD)
            Return DbNullConverter.ToTextString(LookupSystem.ExecuteSelect(sql, True))
        End Get
        Set(ByVal value As String)
            LookupSystem.ExecuteUpdate(CCOL_UPGRADEPASSWORD, value, True)
        End Set
    End Property

    Public Shared Property UpgradeDomain() As String
        Get
            Dim sql As String = CSQL_SELECT
            sql = LookupSystem.GetSelect(CCOL_UPGRADEDOMAIN)
            Return DbNullConverter.ToTextString(LookupSystem.ExecuteSelect(sql, True))
        End Get
        Set(ByVal value As String)
            LookupSystem.ExecuteUpdate(CCOL_UPGRADEDOMAIN, value, True)
        End Set
    End Property

    ''' <summary>
    ''' Falls back to 30 when the column is NULL. Because the setter stores NULL for zero or
    ''' negative input, writing 0 or -5 makes the next read return 30, while writing 45 stores 45
    ''' and reads back as 45.
    ''' </summary>
    Public Shared Property UpgradeCheckInterval() As Integer
        Get
            Dim v As Nullable(Of Integer)
            Dim sql As String = CSQL_SELECT
            sql = LookupSystem.GetSelect(CCOL_UPGRADECHECKINTERVAL)
            v = DbNullConverter.ToNullableInteger(LookupSystem.ExecuteSelect(sql, True))
            If v.HasValue Then
                Return v.Value
            Else
                Return 30
            End If
        End Get
        Set(ByVal value As Integer)
            Dim v As Nullable(Of Integer) = Nothing
            ' v stays Nothing for a value of 0 or less; boxed, that reaches ExecuteUpdate as
            ' Nothing and is written as NULL, which is what triggers the getter's default.
            If value > 0 Then v = value
            LookupSystem.ExecuteUpdate(CCOL_UPGRADECHECKINTERVAL, v, True)
        End Set
    End Property

    ''' <summary>
    ''' Kept as plain text; nothing in this class parses or compares it.
    ''' </summary>
    Public Shared Property LatestProgramVersion() As String
        Get
            Dim sql As String = CSQL_SELECT
            sql = LookupSystem.GetSelect(CCOL_LATESTPROGRAMVERSION)
            Return DbNullConverter.ToTextString(LookupSystem.ExecuteSelect(sql, True))
        End Get
        Set(ByVal value As String)
            LookupSystem.ExecuteUpdate(CCOL_LATESTPROGRAMVERSION, value, True)
        End Set
    End Property

    Public Shared Property WsAskForDataDate() As Nullable(Of Date)
        Get
            Dim sql As String = CSQL_SELECT
            sql = LookupSystem.GetSelect(CCOL_WSASKFORDATADATE)
            Return DbNullConverter.ToNullableDateTime(LookupSystem.ExecuteSelect(sql, True))
        End Get
        Set(ByVal value As Nullable(Of Date))
            LookupSystem.ExecuteUpdate(CCOL_WSASKFORDATADATE, value, True)
        End Set
    End Property

    Public Shared Property WsAskForInsuranceDataDate() As Nullable(Of Date)
        Get
            Dim sql As String = CSQL_SELECT
            sql = LookupSystem.GetSelect(CCOL_WSASKFORINSURANCEDATADATE)
            Return DbNullConverter.ToNullableDateTime(LookupSystem.ExecuteSelect(sql, True))
        End Get
        Set(ByVal value As Nullable(Of Date))
            LookupSystem.ExecuteUpdate(CCOL_WSASKFORINSURANCEDATADATE, value, True)
        End Set
    End Property

    ''' <summary>
    ''' Stored as the enum's integer. A NULL column reads as ChoiceBetweenStandardAndReduced, and
    ''' any stored integer is cast back to the enum type, including one that matches no named
    ''' member.
    ''' </summary>
    Public Shared Property ReceiptVatChoice() As DevTypes.ReceiptVatChoice
        Get
            Dim sql As String = CSQL_SELECT
            sql = LookupSystem.GetSelect(CCOL_RECEIPT_VAT_CHOICE)
            Dim v As Nullable(Of Integer) = DbNullConverter.ToNullableInteger(LookupSystem.ExecuteSelect(sql, True))
            If v.HasValue Then
                Return CType(v.Value, DevTypes.ReceiptVatChoice)
            Else
                Return DevTypes.ReceiptVatChoice.ChoiceBetweenStandardAndReduced
            End If
        End Get
        Set(ByVal value As DevTypes.ReceiptVatChoice)
            ' The property type is not nullable, so the value never boxes to Nothing and is never
            ' written as NULL.
            LookupSystem.ExecuteUpdate(CCOL_RECEIPT_VAT_CHOICE, value, True)
        End Set
    End Property

    ''' <summary>
    ''' Read in raw mode but written in non-nullable mode, so clearing it stores an empty string
    ''' rather than NULL; both states then read back through ToTextString. OutgoingEmailServer and
    ''' DefaultEmailSenderAddress use the same mixed modes.
    ''' </summary>
    Public Shared Property HelpVideoPath() As String
        Get
            Dim sql As String = CSQL_SELECT
            sql = LookupSystem.GetSelect(CCOL_HELP_VIDEO_PATH)
            Return DbNullConverter.ToTextString(LookupSystem.ExecuteSelect(sql, True))
        End Get
        Set(ByVal value As String)
            LookupSystem.ExecuteUpdate(CCOL_HELP_VIDEO_PATH, value, False)
        End Set
    End Property

    Public Shared Property OutgoingEmailServer() As String
        Get
            Dim sql As String = CSQL_SELECT
            sql = LookupSystem.GetSelect(CCOL_OUTGOING_EMAIL_SERVER)
            Return DbNullConverter.ToTextString(LookupSystem.ExecuteSelect(sql, True))
        End Get
        Set(ByVal value As String)
            LookupSystem.ExecuteUpdate(CCOL_OUTGOING_EMAIL_SERVER, value, False)
        End Set
    End Property

    Public Shared Property DefaultEmailSenderAddress() As String
        Get
            Dim sql As String = CSQL_SELECT
            sql = LookupSystem.GetSelect(CCOL_DEFAULT_EMAIL_SENDER_ADDRESS)
            Return DbNullConverter.ToTextString(LookupSystem.ExecuteSelect(sql, True))
        End Get
        Set(ByVal value As String)
            LookupSystem.ExecuteUpdate(CCOL_DEFAULT_EMAIL_SENDER_ADDRESS, value, False)
        End Set
    End Property

    ''' <summary>
    ''' Stored as an integer flag: the setter writes 1 or 0, and the getter treats any non-zero
    ''' number as True and NULL or 0 as False, so a stored 2 also reads as True.
    ''' </summary>
    Public Shared Property IsUsingMapi() As Boolean
        Get
            Dim sql As String = CSQL_SELECT
            sql = LookupSystem.GetSelect(CCOL_IS_USING_MAPI)
            Dim v As Nullable(Of Integer) = DbNullConverter.ToNullableInteger(LookupSystem.ExecuteSelect(sql, True))
            If v.HasValue AndAlso v.Value <> 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            ' Converting to Integer first sends the value through ExecuteUpdate's plain ToString
            ' branch, giving the same 1 or 0 text that the Boolean branch would produce.
            Dim i As Integer = IIf(value, 1, 0)
            LookupSystem.ExecuteUpdate(CCOL_IS_USING_MAPI, i, False)
        End Set
    End Property

    ''' <summary>
    ''' Read as a nullable Boolean with NULL meaning False; the setter passes the Boolean itself,
    ''' which ExecuteUpdate writes as 1 or 0. SmtpUseWindowsIntegratedSecurity follows the same
    ''' rules.
    ''' </summary>
    Public Shared Property SmtpRequiresAuthentication() As Boolean
        Get
            Dim sql As String = CSQL_SELECT
            sql = LookupSystem.GetSelect(CCOL_SMTP_REQUIRES_AUTHENTICATION)
            Dim v As Nullable(Of Boolean) = DbNullConverter.ToNullableBoolean(LookupSystem.ExecuteSelect(sql, True))
            If v.HasValue Then
                Return v
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            LookupSystem.ExecuteUpdate(CCOL_SMTP_REQUIRES_AUTHENTICATION, value, False)
        End Set
    End Property

    Public Shared Property SmtpUseWindowsIntegratedSecurity() As Boolean
        Get
            Dim sql As String = CSQL_SELECT
            sql = LookupSystem.GetSelect(CCOL_SMTP_USE_WINDOWS_INTEGRATED_SECURITY)
            Dim v As Nullable(Of Boolean) = DbNullConverter.ToNullableBoolean(LookupSystem.ExecuteSelect(sql, True))
            If v.HasValue Then
                Return v
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            LookupSystem.ExecuteUpdate(CCOL_SMTP_USE_WINDOWS_INTEGRATED_SECURITY, value, False)
        End Set
    End Property

    ''' <summary>
    ''' Mixed modes like HelpVideoPath: read raw, written non-nullable, so an empty user name is
    ''' stored as '' and never as NULL. SmtpPassword and SmtpDomain behave the same way.
    ''' </summary>
    Public Shared Property SmtpUserName() As String
        Get
            Dim sql As String = CSQL_SELECT
            sql = LookupSystem.GetSelect(CCOL_SMTP_USER_NAME)
            Return DbNullConverter.ToTextString(ExecuteSelect(sql, True))
        End Get
        Set(ByVal value As String)
            ExecuteUpdate(CCOL_SMTP_USER_NAME, value, False)
        End Set
    End Property

    Public Shared Property SmtpPassword() As String
        Get
            Dim sql As String = CSQL_SELECT
            sql = LookupSystem.GetSelect(CCOL_SMTP_PASSWORD)
            Return DbNullConverter.ToTextString(ExecuteSelect(sql, True))
        End Get
        Set(ByVal value As String)
            ExecuteUpdate(CCOL_SMTP_PASSWORD, value, False)
        End Set
    End Property

    Public Shared Property SmtpDomain() As String
        Get
            Dim sql As String = CSQL_SELECT
            sql = LookupSystem.GetSelect(CCOL_SMTP_DOMAIN)
            Return DbNullConverter.ToTextString(ExecuteSelect(sql, True))
        End Get
        Set(ByVal value As String)
            ExecuteUpdate(CCOL_SMTP_DOMAIN, value, False)
        End Set
    End Property

    ''' <summary>
    ''' NULL reads as False. The setter uses non-nullable mode, which makes no difference for a
    ''' Boolean since it never boxes to Nothing; the column receives 1 or 0.
    ''' </summary>
    Public Shared Property IsCommunicateWithSmsServiceEvenIfInTestMode() As Boolean
        Get
            Dim sql As String = CSQL_SELECT
            sql = LookupSystem.GetSelect(CCOL_IS_COMMUNICATE_WITH_SMS_SERVICE_EVEN_IF_IN_TEST_MODE)
            Dim v As Nullable(Of Boolean) = DbNullConverter.ToNullableBoolean(LookupSystem.ExecuteSelect(sql, True))
            If v.HasValue Then
                Return v
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            ExecuteUpdate(CCOL_IS_COMMUNICATE_WITH_SMS_SERVICE_EVEN_IF_IN_TEST_MODE, value, False)
        End Set
    End Property

    ''' <summary>
    ''' The three IsUsingSms flags share this pattern: a nullable Boolean read where NULL means
    ''' False, and a Boolean written as 1 or 0.
    ''' </summary>
    Public Shared Property IsUsingSmsForAppointment() As Boolean
        Get
            Dim sql As String = CSQL_SELECT
            sql = LookupSystem.GetSelect(CCOL_IS_USING_SMS_FOR_APPOINTMENT)
            Dim v As Nullable(Of Boolean) = DbNullConverter.ToNullableBoolean(LookupSystem.ExecuteSelect(sql, True))
            If v.HasValue Then
                Return v
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            ExecuteUpdate(CCOL_IS_USING_SMS_FOR_APPOINTMENT, value, False)
        End Set
    End Property

    Public Shared Property IsUsingSmsForReminderReminder() As Boolean
        Get
            Dim sql As String = CSQL_SELECT
            sql = LookupSystem.GetSelect(CCOL_IS_USING_SMS_FOR_REMINDER_REMINDER)
            Dim v As Nullable(Of Boolean) = DbNullConverter.ToNullableBoolean(LookupSystem.ExecuteSelect(sql, True))
            If v.HasValue Then
                Return v
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            ExecuteUpdate(CCOL_IS_USING_SMS_FOR_REMINDER_REMINDER, value, False)
        End Set
    End Property

    Public Shared Property IsUsingSmsForRealReminder() As Boolean
        Get
            Dim sql As String = CSQL_SELECT
            sql = LookupSystem.GetSelect(CCOL_IS_USING_SMS_FOR_REAL_REMINDER)
            Dim v As Nullable(Of Boolean) = DbNullConverter.ToNullableBoolean(LookupSystem.ExecuteSelect(sql, True))
            If v.HasValue Then
                Return v
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            ExecuteUpdate(CCOL_IS_USING_SMS_FOR_REAL_REMINDER, value, False)
        End Set
    End Property

    ''' <summary>
    ''' Integer-flag setting: GetValueOrDefault turns NULL into 0, so NULL and 0 read as False and
    ''' any other number as True; the setter writes 1 or 0. IsDatePrintedOnReceiptLines and
    ''' IsRequirePriceCode use the same encoding.
    ''' </summary>
    Public Shared Property IsDiagnosisPrintedOnReceipt() As Boolean
        Get
            Dim sql As String = CSQL_SELECT
            sql = LookupSystem.GetSelect(CCOL_IS_DIAGNOSIS_PRINTED_ON_RECEIPT)
            Dim v As Nullable(Of Integer) = DbNullConverter.ToNullableInteger(LookupSystem.ExecuteSelect(sql, True))
            Return v.GetValueOrDefault <> 0
        End Get
        Set(ByVal value As Boolean)
            Dim i As Integer = IIf(value, 1, 0)
            ExecuteUpdate(CCOL_IS_DIAGNOSIS_PRINTED_ON_RECEIPT, i, False)
        End Set
    End Property

    Public Shared Property IsDatePrintedOnReceiptLines() As Boolean
        Get
            Dim sql As String = CSQL_SELECT
            sql = LookupSystem.GetSelect(CCOL_IS_DATE_PRINTED_ON_RECEIPT_LINES)
            Dim v As Nullable(Of Integer) = DbNullConverter.ToNullableInteger(LookupSystem.ExecuteSelect(sql, True))
            Return v.GetValueOrDefault <> 0
        End Get
        Set(ByVal value As Boolean)
            Dim i As Integer = IIf(value, 1, 0)
            ExecuteUpdate(CCOL_IS_DATE_PRINTED_ON_RECEIPT_LINES, i, False)
        End Set
    End Property

    Public Shared Property IsRequirePriceCode() As Boolean
        Get
            Dim sql As String = CSQL_SELECT
            sql = LookupSystem.GetSelect(CCOL_IS_REQUIRE_PRICE_CODE)
            Dim v As Nullable(Of Integer) = DbNullConverter.ToNullableInteger(LookupSystem.ExecuteSelect(sql, True))
            Return v.GetValueOrDefault <> 0
        End Get
        Set(ByVal value As Boolean)
            Dim i As Integer = IIf(value, 1, 0)
            ExecuteUpdate(CCOL_IS_REQUIRE_PRICE_CODE, i, False)
        End Set
    End Property

    ''' <summary>
    ''' Calls ExecuteSelect with its default non-nullable mode, so NULL reads as an empty string and
    ''' an empty tag is written as ''. The JournalTag, SaleTag, BillTag and LanguageCode properties
    ''' below behave the same way.
    ''' </summary>
    Public Shared Property InvoiceTag() As String
        Get
            Dim sql As String = CSQL_SELECT
            sql = LookupSystem.GetSelect(CCOL_INVOICETAG)
            Return CType(LookupSystem.ExecuteSelect(sql), String)
        End Get
        Set(ByVal value As String)
            LookupSystem.ExecuteUpdate(CCOL_INVOICETAG, value, False)
        End Set
    End Property

    Public Shared Property JournalTag() As String
        Get
            Dim sql As String = CSQL_SELECT
            sql = LookupSystem.GetSelect(CCOL_JOURNALTAG)
            Return CType(LookupSystem.ExecuteSelect(sql), String)
        End Get
        Set(ByVal value As String)
            LookupSystem.ExecuteUpdate(CCOL_JOURNALTAG, value, False)
        End Set
    End Property

    Public Shared Property SaleTag() As String
        Get
            Dim sql As String = CSQL_SELECT
            sql = LookupSystem.GetSelect(CCOL_SALETAG)
            Return CType(LookupSystem.ExecuteSelect(sql), String)
        End Get
        Set(ByVal value As String)
            LookupSystem.ExecuteUpdate(CCOL_SALETAG, value, False)
        End Set
    End Property

    Public Shared Property BillTag() As String
        Get
            Dim sql As String = CSQL_SELECT
            sql = LookupSystem.GetSelect(CCOL_BILLTAG)
            Return CType(LookupSystem.ExecuteSelect(sql), String)
        End Get
        Set(ByVal vaLue As String)
            LookupSystem.ExecuteUpdate(CCOL_BILLTAG, vaLue, False)
        End Set
    End Property

    Public Shared Property LanguageCode() As String
        Get
            Dim sql As String = CSQL_SELECT
            sql = LookupSystem.GetSelect(CCOL_LANGUAGECODE)
            Return CType(LookupSystem.ExecuteSelect(sql), String)
        End Get
        Set(ByVal value As String)
            LookupSystem.ExecuteUpdate(CCOL_LANGUAGECODE, value, False)
        End Set
    End Property

    ''' <summary>
    ''' Non-nullable read, so an unset code returns an empty string. IsCountryCodeSweden reads this
    ''' property, and through it AllowPriceLineEditing and IsUsingPersonalNumber depend on the
    ''' stored value.
    ''' </summary>
    Public Shared Property CountryCode() As String
        Get
            Dim sql As String = CSQL_SELECT
            sql = LookupSystem.GetSelect(CCOL_COUNTRYCODE)
            Return CType(LookupSystem.ExecuteSelect(sql), String)
        End Get
        Set(ByVal value As String)
            LookupSystem.ExecuteUpdate(CCOL_COUNTRYCODE, value, False)
        End Set
    End Property

    ''' <summary>
    ''' Lower-cases before comparing with se, so SE, Se and se all match; an empty or missing code
    ''' returns False before ToLower is reached.
    ''' </summary>
    Public Shared ReadOnly Property IsCountryCodeSweden() As Boolean
        Get
            Dim s As String = CountryCode
            If String.IsNullOrEmpty(s) Then Return False
            Return s.ToLower = "se"
        End Get
    End Property

    ''' <summary>
    ''' A Sweden country code forces False without looking at the stored flag. Otherwise only an
    ''' explicit False disables editing: NULL and True both give True, so an unset column allows
    ''' editing outside Sweden.
    ''' </summary>
    Public Shared Property AllowPriceLineEditing() As Boolean
        Get
            Dim sql As String = CSQL_SELECT

            ' Checked first so that the column is not even read for Sweden; each read of this
            ' property therefore costs one CountryCode query and, outside Sweden, a second query
            ' for the flag.
            If LookupSystem.IsCountryCodeSweden Then
                Return False
            End If

            sql = LookupSystem.GetSelect(CCOL_BILLSUB_ALLOWPRICELINEEDITING)
            Dim v As Nullable(Of Boolean) = DbNullConverter.ToNullableBoolean(LookupSystem.ExecuteSelect(sql, True))
            If v.HasValue Then
                If Not v.Value = True Then Return False
            End If
            Return True
        End Get
        Set(ByVal value As Boolean)
            ' The flag is written regardless of the country, but reads ignore it for as long as
            ' CountryCode is se.
            LookupSystem.ExecuteUpdate(CCOL_BILLSUB_ALLOWPRICELINEEDITING, value, False)
        End Set
    End Property

    ''' <summary>
    ''' Derived only from CountryCode through IsCountryCodeSweden; no column of its own backs it.
    ''' </summary>
    Public Shared ReadOnly Property IsUsingPersonalNumber As Boolean
        Get
            If IsCountryCodeSweden Then Return True
            Return False
        End Get
    End Property

    ''' <summary>
    ''' Uses a literal column name rather than a constant; non-nullable in both directions, so empty
    ''' text is stored as '' and NULL reads as "".
    ''' </summary>
    Public Shared Property ClinicNotPaidInfo() As String
        Get
            Dim sql As String = CSQL_SELECT
            sql = LookupSystem.GetSelect("col_ClinicNotPaidInfo")
            Return CType(LookupSystem.ExecuteSelect(sql), String)
        End Get
        Set(ByVal value As String)
            LookupSystem.ExecuteUpdate("col_ClinicNotPaidInfo", value, False)
        End Set
    End Property

    ''' <summary>
    ''' The non-nullable read returns the column as text, which CType parses as Decimal in the
    ''' current culture. A NULL column becomes an empty string, which that conversion cannot parse,
    ''' so the column is expected to hold a number. Writes take ExecuteUpdate's Decimal branch, so
    ''' 25,5 in a comma culture is stored as 25.5.
    ''' </summary>
    Public Shared Property VatRate() As Decimal
        Get
            Dim sql As String = CSQL_SELECT
            sql = LookupSystem.GetSelect("col_VATRate")
            Return CType(LookupSystem.ExecuteSelect(sql), Decimal)
        End Get
        Set(ByVal value As Decimal)
            LookupSystem.ExecuteUpdate("col_VATRate", value, False)
        End Set
    End Property

    ''' <summary>
    ''' Nothing clears the fee to NULL; a value boxes to Decimal and is written with a dot as the
    ''' decimal separator.
    ''' </summary>
    Public Shared Property InvoiceFee() As Nullable(Of Decimal)
        Get
            Dim sql As String = CSQL_SELECT
            sql = LookupSystem.GetSelect("col_InvoiceFee")
            Return DbNullConverter.ToNullableDecimal(LookupSystem.ExecuteSelect(sql, True))
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            LookupSystem.ExecuteUpdate("col_InvoiceFee", value, True)
        End Set
    End Property

    ''' <summary>
    ''' Same text-then-CType read as VatRate, here to Integer; a NULL column yields an empty string,
    ''' which the conversion cannot turn into a number.
    ''' </summary>
    Public Shared Property InvoiceFeeAccountID() As Integer
        Get
            Dim sql As String = CSQL_SELECT
            sql = LookupSystem.GetSelect("col_InvoiceFeeAccountID")
            Return CType(LookupSystem.ExecuteSelect(sql), Integer)
        End Get
        Set(ByVal value As Integer)
            LookupSystem.ExecuteUpdate("col_InvoiceFeeAccountID", value, False)
        End Set
    End Property

    ''' <summary>
    ''' JournalPointPriceFee, JournalPointPriceMedicine and JournalPointPriceEquipment are nullable
    ''' decimals stored the same way as InvoiceFee.
    ''' </summary>
    Public Shared Property JournalPointPriceFee() As Nullable(Of Decimal)
        Get
            Dim sql As String = CSQL_SELECT
            sql = LookupSystem.GetSelect(CCOL_JOURNAL_POINTPRICE_FEE)
            Return DbNullConverter.ToNullableDecimal(LookupSystem.ExecuteSelect(sql, True))
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            LookupSystem.ExecuteUpdate(CCOL_JOURNAL_POINTPRICE_FEE, value, True)
        End Set
    End Property

    Public Shared Property JournalPointPriceMedicine() As Nullable(Of Decimal)
        Get
            Dim sql As String = CSQL_SELECT
            sql = LookupSystem.GetSelect(CCOL_JOURNAL_POINTPRICE_MED)
            Return DbNullConverter.ToNullableDecimal(LookupSystem.ExecuteSelect(sql, True))
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            LookupSystem.ExecuteUpdate(CCOL_JOURNAL_POINTPRICE_MED, value, True)
        End Set
    End Property

    Public Shared Property JournalPointPriceEquipment() As Nullable(Of Decimal)
        Get
            Dim sql As String = CSQL_SELECT
            sql = LookupSystem.GetSelect(CCOL_JOURNAL_POINTPRICE_EQUIP)
            Return DbNullConverter.ToNullableDecimal(LookupSystem.ExecuteSelect(sql, True))
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            LookupSystem.ExecuteUpdate(CCOL_JOURNAL_POINTPRICE_EQUIP, value, True)
        End Set
    End Property

    ''' <summary>
    ''' Integer flag like IsUsingMapi: non-zero reads as True, and NULL or 0 as False.
    ''' </summary>
    Public Shared Property JournalUsePointPrice() As Boolean
        Get
            Dim sql As String = LookupSystem.GetSelect(CCOL_JOURNAL_USE_POINT_PRICE)
            Dim v As Nullable(Of Integer) = DbNullConverter.ToNullableInteger(LookupSystem.ExecuteSelect(sql, True))
            If v.HasValue AndAlso v.Value <> 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            Dim i As Integer = IIf(value, 1, 0)
            LookupSystem.ExecuteUpdate(CCOL_JOURNAL_USE_POINT_PRICE, i, False)
        End Set
    End Property

    ''' <summary>
    ''' Read through the same text-then-CType path as InvoiceFeeAccountID; a set value is written as
    ''' its plain Integer text.
    ''' </summary>
    Public Shared Property ShowJournalHistory() As Integer
        Get
            Dim sql As String = CSQL_SELECT
            sql = LookupSystem.GetSelect("col_ShowJournalHistory")
            Return CType(LookupSystem.ExecuteSelect(sql), Integer)
        End Get
        Set(ByVal value As Integer)
            LookupSystem.ExecuteUpdate("col_ShowJournalHistory", value, False)
        End Set
    End Property

    ''' <summary>
    ''' Keeps three states: True, False, and Nothing for NULL. The setter writes Nothing back as
    ''' NULL, so callers must handle the unset case themselves.
    ''' </summary>
    Public Shared Property IsUsingRoster() As Nullable(Of Boolean)
        Get
            Dim sql As String = LookupSystem.GetSelect(CCOL_ISUSINGROSTER)
            Return Dal.DbNullConverter.ToNullableBoolean(LookupSystem.ExecuteSelect(sql, True))
        End Get

        Set(ByVal value As Nullable(Of Boolean))
            LookupSystem.ExecuteUpdate(CCOL_ISUSINGROSTER, value, True)
        End Set
    End Property

    ''' <summary>
    ''' The nullable integer settings from here down to FirstLastNameOrder share one pattern: a raw
    ''' read converted with ToNullableInteger, Nothing written as NULL, and any number written as
    ''' its text with no range check.
    ''' </summary>
    Public Shared Property BillRemindFinishedInvoicePaid() As Nullable(Of Integer)
        Get
            Dim sql As String = CSQL_SELECT
            sql = LookupSystem.GetSelect(CCOL_BILLREMIND_FINISHED_INVOICEPAID)
            Return DbNullConverter.ToNullableInteger(LookupSystem.ExecuteSelect(sql, True))
        End Get
        Set(ByVal value As Nullable(Of Integer))
            LookupSystem.ExecuteUpdate(CCOL_BILLREMIND_FINISHED_INVOICEPAID, value, True)
        End Set
    End Property

    Public Shared Property PrescriptionPreview() As Nullable(Of Integer)
        Get
            Dim sql As String = CSQL_SELECT
            sql = LookupSystem.GetSelect(CCOL_PRESCRIPTION_PREVIEW)
            Return DbNullConverter.ToNullableInteger(LookupSystem.ExecuteSelect(sql, True))
        End Get
        Set(ByVal value As Nullable(Of Integer))
            LookupSystem.ExecuteUpdate(CCOL_PRESCRIPTION_PREVIEW, value, True)
        End Set
    End Property

#Region "Prescription print"
    Public Shared Property PrescriptionPrintA4() As Nullable(Of Integer)
        Get
            Dim sql As String = CSQL_SELECT
            sql = LookupSystem.GetSelect(LookupSystem.CCOL_PRESCRIPTION_PRINT_A4)
            Return DbNullConverter.ToNullableInteger(LookupSystem.ExecuteSelect(sql, True))
        End Get
        Set(ByVal value As Nullable(Of Integer))
            LookupSystem.ExecuteUpdate(LookupSystem.CCOL_PRESCRIPTION_PRINT_A4, value, True)
        End Set
    End Property

    Public Shared Property PrescriptionFontSize() As Nullable(Of Integer)
        Get
            Dim sql As String = CSQL_SELECT
            sql = LookupSystem.GetSelect(LookupSystem.CCOL_PRESCRIPTION_FONT_SIZE)
            Return DbNullConverter.ToNullableInteger(LookupSystem.ExecuteSelect(sql, True))
        End Get
        Set(ByVal value As Nullable(Of Integer))
            LookupSystem.ExecuteUpdate(LookupSystem.CCOL_PRESCRIPTION_FONT_SIZE, value, True)
        End Set
    End Property
#End Region

    Public Shared Property AskForBillSaleLine() As Nullable(Of Integer)
        Get
            Dim sql As String = CSQL_SELECT
            sql = LookupSystem.GetSelect(CCOL_ASK_FOR_BILL_SALE_LINE)
            Return DbNullConverter.ToNullableInteger(LookupSystem.ExecuteSelect(sql, True))
        End Get
        Set(ByVal value As Nullable(Of Integer))
            LookupSystem.ExecuteUpdate(CCOL_ASK_FOR_BILL_SALE_LINE, value, True)
        End Set
    End Property

    Public Shared Property QuickSaleUser() As Nullable(Of Integer)
        Get
            Dim sql As String = CSQL_SELECT
            sql = LookupSystem.GetSelect(CCOL_QUICK_SALE_USER)
            Return DbNullConverter.ToNullableInteger(LookupSystem.ExecuteSelect(sql, True))
        End Get
        Set(ByVal value As Nullable(Of Integer))
            LookupSystem.ExecuteUpdate(CCOL_QUICK_SALE_USER, value, True)
        End Set
    End Property

    Public Shared Property QuickSaleCustomerID() As Nullable(Of Integer)
        Get
            Dim sql As String = CSQL_SELECT
            sql = LookupSystem.GetSelect(CCOL_QUICK_SALE_CUSTOMER_ID)
            Return DbNullConverter.ToNullableInteger(LookupSystem.ExecuteSelect(sql, True))
        End Get
        Set(ByVal value As Nullable(Of Integer))
            LookupSystem.ExecuteUpdate(CCOL_QUICK_SALE_CUSTOMER_ID, value, True)
        End Set
    End Property

    Public Shared Property NumOfDeptCollecting() As Nullable(Of Integer)
        Get
            Dim sql As String = CSQL_SELECT
            sql = LookupSystem.GetSelect(CCOL_NUM_OF_DEPT_COLLECTING)
            Return DbNullConverter.ToNullableInteger(LookupSystem.ExecuteSelect(sql, True))
        End Get
        Set(ByVal value As Nullable(Of Integer))
            LookupSystem.ExecuteUpdate(CCOL_NUM_OF_DEPT_COLLECTING, value, True)
        End Set
    End Property

    Public Shared Property NumOfReminders() As Nullable(Of Integer)
        Get
            Dim sql As String = CSQL_SELECT
            sql = LookupSystem.GetSelect(CCOL_NUM_OF_REMINDERS)
            Return DbNullConverter.ToNullableInteger(LookupSystem.ExecuteSelect(sql, True))
        End Get
        Set(ByVal value As Nullable(Of Integer))
            LookupSystem.ExecuteUpdate(CCOL_NUM_OF_REMINDERS, value, True)
        End Set
    End Property

    ''' <summary>
    ''' The two reminder fee columns are nullable decimals written like InvoiceFee, so Nothing
    ''' clears each one to NULL independently of the other.
    ''' </summary>
    Public Shared Property PayRemindFee2() As Nullable(Of Decimal)
        Get
            Dim sql As String = CSQL_SELECT
            sql = LookupSystem.GetSelect(CCOL_PAY_REMIND_FEE2)
            Return DbNullConverter.ToNullableDecimal(LookupSystem.ExecuteSelect(sql, True))
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            LookupSystem.ExecuteUpdate(CCOL_PAY_REMIND_FEE2, value, True)
        End Set
    End Property

    Public Shared Property PayRemindFee() As Nullable(Of Decimal)
        Get
            Dim sql As String = CSQL_SELECT
            sql = LookupSystem.GetSelect(CCOL_PAY_REMIND_FEE)
            Return DbNullConverter.ToNullableDecimal(LookupSystem.ExecuteSelect(sql, True))
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            LookupSystem.ExecuteUpdate(CCOL_PAY_REMIND_FEE, value, True)
        End Set
    End Property

    ''' <summary>
    ''' Asymmetric modes: the setter is nullable, so empty text is stored as NULL, while the getter
    ''' is non-nullable and turns NULL into an empty string before StdLib.pvCStr sees it. A cleared
    ''' value therefore reads back as empty text rather than Nothing. StdDebtCollectionInfo,
    ''' DebtCollectionFirm, DebtCollectionAdr and DebtCollectionPostNo follow the same pattern.
    ''' </summary>
    Public Shared Property StdPayRemindInfo() As String
        Get
            Dim sql As String = CSQL_SELECT
            sql = LookupSystem.GetSelect(CCOL_PAY_REMIND_INFO)
            Return StdLib.pvCStr(LookupSystem.ExecuteSelect(sql), "")
        End Get
        Set(ByVal value As String)
            LookupSystem.ExecuteUpdate(CCOL_PAY_REMIND_INFO, value, True)
        End Set
    End Property

    Public Shared Property StdDebtCollectionInfo() As String
        Get
            Dim sql As String = CSQL_SELECT
            sql = LookupSystem.GetSelect(CCOL_DEBTCOLLECTION_INFO)
            Return StdLib.pvCStr(LookupSystem.ExecuteSelect(sql), "")
        End Get
        Set(ByVal value As String)
            LookupSystem.ExecuteUpdate(CCOL_DEBTCOLLECTION_INFO, value, True)
        End Set
    End Property

    Public Shared Property DebtCollectionFirm() As String
        Get
            Dim sql As String = CSQL_SELECT
            sql = LookupSystem.GetSelect(CCOL_DEBTCOLLECTION_FIRM)
            Return StdLib.pvCStr(LookupSystem.ExecuteSelect(sql), "")
        End Get
        Set(ByVal value As String)
            LookupSystem.ExecuteUpdate(CCOL_DEBTCOLLECTION_FIRM, value, True)
        End Set
    End Property

    Public Shared Property DebtCollectionAdr() As String
        Get
            Dim sql As String = CSQL_SELECT
            sql = LookupSystem.GetSelect(CCOL_DEBTCOLLECTION_ADR)
            Return StdLib.pvCStr(LookupSystem.ExecuteSelect(sql), "")
        End Get
        Set(ByVal value As String)
            LookupSystem.ExecuteUpdate(CCOL_DEBTCOLLECTION_ADR, value, True)
        End Set
    End Property


    Public Shared Property DebtCollectionPostNo() As String
        Get
            Dim sql As String = CSQL_SELECT
            sql = LookupSystem.GetSelect(CCOL_DEBTCOLLECTION_POSTNO)
            Return StdLib.pvCStr(LookupSystem.ExecuteSelect(sql), "")
        End Get
        Set(ByVal value As String)
            LookupSystem.ExecuteUpdate(CCOL_DEBTCOLLECTION_POSTNO, value, True)
        End Set
    End Property

    ''' <summary>
    ''' Computed rather than stored: the list is rebuilt on every read as Sms, but only while
    ''' SmsActive is True, followed by Email and then PostMail. With SMS off it holds two entries,
    ''' and callers that read the first entry get Email.
    ''' </summary>
    Public Shared Property PreferredCommunicationType() As List(Of DevTypes.CommunicationType)
        Get
            Dim v As New List(Of DevTypes.CommunicationType)
            ' Each read of this property runs one query through SmsActive.
            If SmsActive Then
                v.Add(DevTypes.CommunicationType.Sms)
            End If
            v.Add(DevTypes.CommunicationType.Email)
            v.Add(DevTypes.CommunicationType.PostMail)
            Return v
        End Get
        Set(ByVal value As List(Of DevTypes.CommunicationType))

        End Set
    End Property


    ''' <summary>
    ''' Nullable decimal; its text goes through the comma-to-dot step in ExecuteUpdate, so a rate
    ''' entered in a comma culture is stored with a dot.
    ''' </summary>
    Public Shared Property OverdueInterestRate() As Nullable(Of Decimal)
        Get
            Dim sql As String = CSQL_SELECT
            sql = LookupSystem.GetSelect(CCOL_OVERDUE_INTEREST_RATE)
            Return DbNullConverter.ToNullableDecimal(LookupSystem.ExecuteSelect(sql, True))
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            LookupSystem.ExecuteUpdate(CCOL_OVERDUE_INTEREST_RATE, value, True)
        End Set
    End Property

    Public Shared Property AlertFormLocation() As Nullable(Of Integer)
        Get
            Dim sql As String = CSQL_SELECT
            sql = LookupSystem.GetSelect(CCOL_ALERTFORMLOCATION)
            Return DbNullConverter.ToNullableInteger(LookupSystem.ExecuteSelect(sql, True))
        End Get
        Set(ByVal value As Nullable(Of Integer))
            LookupSystem.ExecuteUpdate(CCOL_ALERTFORMLOCATION, value, True)
        End Set
    End Property

    Public Shared Property UseUserRole() As Nullable(Of Integer)
        Get
            Dim sql As String = CSQL_SELECT
            sql = LookupSystem.GetSelect(CCOL_USE_USERROLE)
            Return DbNullConverter.ToNullableInteger(LookupSystem.ExecuteSelect(sql, True))
        End Get
        Set(ByVal value As Nullable(Of Integer))
            LookupSystem.ExecuteUpdate(CCOL_USE_USERROLE, value, True)
        End Set
    End Property

    Public Shared Property NumberOfLastSale() As Nullable(Of Integer)
        Get
            Dim sql As String = CSQL_SELECT
            sql = LookupSystem.GetSelect(CCOL_NUMBER_OF_LASTSALE)
            Return DbNullConverter.ToNullableInteger(LookupSystem.ExecuteSelect(sql, True))
        End Get
        Set(ByVal value As Nullable(Of Integer))
            LookupSystem.ExecuteUpdate(CCOL_NUMBER_OF_LASTSALE, value, True)
        End Set
    End Property

    Public Shared Property ShowVisitAddress() As Nullable(Of Integer)
        Get
            Dim sql As String = CSQL_SELECT
            sql = LookupSystem.GetSelect(CCOL_SHOW_VISIT_ADDRESS)
            Return DbNullConverter.ToNullableInteger(LookupSystem.ExecuteSelect(sql, True))
        End Get
        Set(ByVal value As Nullable(Of Integer))
            LookupSystem.ExecuteUpdate(CCOL_SHOW_VISIT_ADDRESS, value, True)
        End Set
    End Property

    Public Shared Property FirstLastNameOrder() As Nullable(Of Integer)
        Get
            Dim sql As String = CSQL_SELECT
            sql = LookupSystem.GetSelect(CCOL_FIRST_LASTNAME_ORDER_ENUM_ID)
            Return DbNullConverter.ToNullableInteger(LookupSystem.ExecuteSelect(sql, True))
        End Get
        Set(ByVal value As Nullable(Of Integer))
            LookupSystem.ExecuteUpdate(CCOL_FIRST_LASTNAME_ORDER_ENUM_ID, value, True)
        End Set
    End Property

    ''' <summary>
    ''' Stored as a nullable integer rather than a Boolean; NULL reads as Nothing, and callers
    ''' interpret the number.
    ''' </summary>
    Public Shared Property IsUsingLdap() As Nullable(Of Integer)
        Get
            Dim sql As String = CSQL_SELECT
            sql = LookupSystem.GetSelect(CCOL_IS_USING_LDAP)
            Return DbNullConverter.ToNullableInteger(LookupSystem.ExecuteSelect(sql, True))
        End Get
        Set(ByVal value As Nullable(Of Integer))
            LookupSystem.ExecuteUpdate(CCOL_IS_USING_LDAP, value, True)
        End Set
    End Property

    ''' <summary>
    ''' Nullable Boolean: True and False reach ExecuteUpdate's Boolean branch and are written as 1
    ''' or 0, while Nothing is written as NULL.
    ''' </summary>
    Public Shared Property BillStatusMustBeReady() As Nullable(Of Boolean)
        Get
            Dim sql As String = CSQL_SELECT
            sql = LookupSystem.GetSelect(CCOL_BILL_STATUS_MUST_BE_READY)
            Return DbNullConverter.ToNullableBoolean(LookupSystem.ExecuteSelect(sql, True))
        End Get
        Set(ByVal value As Nullable(Of Boolean))
            LookupSystem.ExecuteUpdate(CCOL_BILL_STATUS_MUST_BE_READY, value, True)
        End Set
    End Property

    ''' <summary>
    ''' Returns the raw scalar only when it is a String; DBNull, Nothing or a non-text column type
    ''' all give Nothing. Because the setter is nullable, writing an empty string stores NULL, so it
    ''' reads back as Nothing rather than "".
    ''' </summary>
    Public Shared Property ClinicBillRegard() As String
        Get
            Dim sql As String = CSQL_SELECT
            sql = LookupSystem.GetSelect(CCOL_CLINIC_BILL_REGARD)
            Dim o As Object = LookupSystem.ExecuteSelect(sql, True)
            If TypeOf (o) Is String Then
                Return CStr(o)
            Else
                Return Nothing
            End If
        End Get
        Set(ByVal value As String)
            LookupSystem.ExecuteUpdate(CCOL_CLINIC_BILL_REGARD, value, True)
        End Set
    End Property

    ''' <summary>
    ''' Non-nullable both ways, so empty text round-trips as an empty string, never as Nothing; CStr
    ''' receives the String already produced by ExecuteSelect.
    ''' </summary>
    Public Shared Property ClinicBillTreatmentText() As String
        Get
            Dim sql As String = CSQL_SELECT
            sql = LookupSystem.GetSelect(CCOL_CLINIC_BILL_TREATMENT_TEXT)
            Return CStr(LookupSystem.ExecuteSelect(sql, False))
        End Get
        Set(ByVal value As String)
            LookupSystem.ExecuteUpdate(CCOL_CLINIC_BILL_TREATMENT_TEXT, value, False)
        End Set
    End Property

    ''' <summary>
    ''' IDChipUserName and IDChipPassword use the same non-nullable text handling as
    ''' ClinicBillTreatmentText.
    ''' </summary>
    Public Shared Property IDChipUserName() As String
        Get
            Dim sql As String = CSQL_SELECT
            sql = LookupSystem.GetSelect(CCOL_IDCHIPUSERNAME)
            Return CStr(LookupSystem.ExecuteSelect(sql, False))
        End Get
        Set(ByVal value As String)
            LookupSystem.ExecuteUpdate(CCOL_IDCHIPUSERNAME, value, False)
        End Set
    End Property

    Public Shared Property IDChipPassword() As String
        Get
            Dim sql As String = CSQL_SELECT
            sql = LookupSystem.GetSelect(CCOL_IDCHIPPASSWORD)
            Return CStr(LookupSystem.ExecuteSelect(sql, False))
        End Get
        Set(ByVal value As String)
            LookupSystem.ExecuteUpdate(CCOL_IDCHIPPASSWORD, value, False)
        End Set
    End Property

    ''' <summary>
    ''' The four Radiology settings are nullable text: empty input is stored as NULL, and reads go
    ''' through ToTextString.
    ''' </summary>
    Public Shared Property RadiologySupplier() As String
        Get
            Dim sql As String = CSQL_SELECT
            sql = LookupSystem.GetSelect(CCOL_RADIOLOGYSUPPLIER)
            Return DbNullConverter.ToTextString(LookupSystem.ExecuteSelect(sql, True))
        End Get
        Set(ByVal value As String)
            LookupSystem.ExecuteUpdate(CCOL_RADIOLOGYSUPPLIER, value, True)
        End Set
    End Property

    Public Shared Property RadiologyClinicSerieID() As String
        Get
            Dim sql As String = CSQL_SELECT
            sql = LookupSystem.GetSelect(CCOL_RADIOLOGYCLINICSERIEID)
            Return DbNullConverter.ToTextString(LookupSystem.ExecuteSelect(sql, True))
        End Get
        Set(ByVal value As String)
            LookupSystem.ExecuteUpdate(CCOL_RADIOLOGYCLINICSERIEID, value, True)
        End Set
    End Property

    Public Shared Property RadiologyMailBox() As String
        Get
            Dim sql As String = CSQL_SELECT
            sql = LookupSystem.GetSelect(CCOL_RADIOLOGYMAILBOX)
            Return DbNullConverter.ToTextString(LookupSystem.ExecuteSelect(sql, True))
        End Get
        Set(ByVal value As String)
            LookupSystem.ExecuteUpdate(CCOL_RADIOLOGYMAILBOX, value, True)
        End Set
    End Property

    Public Shared Property RadiologyURL() As String
        Get
            Dim sql As String = CSQL_SELECT
            sql = LookupSystem.GetSelect(CCOL_RADIOLOGYURL)
            Return DbNullConverter.ToTextString(LookupSystem.ExecuteSelect(sql, True))
        End Get
        Set(ByVal value As String)
            LookupSystem.ExecuteUpdate(CCOL_RADIOLOGYURL, value, True)
        End Set
    End Property

    ''' <summary>
    ''' Backed by the column named in CCOL_USERDOMAINNAME; nullable text handled like the Radiology
    ''' settings.
    ''' </summary>
    Public Shared Property UserLoginDOMAINCONTROLER() As String
        Get
            Dim sql As String = CSQL_SELECT
            sql = LookupSystem.GetSelect(CCOL_USERDOMAINNAME)
            Return DbNullConverter.ToTextString(LookupSystem.ExecuteSelect(sql, True))
        End Get
        Set(ByVal value As String)
            LookupSystem.ExecuteUpdate(CCOL_USERDOMAINNAME, value, True)
        End Set
    End Property


    ''' <summary>
    ''' Reads NULL as False. The setter runs in nullable mode, but a Boolean never boxes to Nothing,
    ''' so the column receives 1 or 0.
    ''' </summary>
    Public Shared Property SmsActive() As Boolean
        Get
            Dim sql As String = CSQL_SELECT
            sql = LookupSystem.GetSelect(CCOL_SMS_ACTIVE)
            Dim v As Nullable(Of Boolean) = DbNullConverter.ToNullableBoolean(LookupSystem.ExecuteSelect(sql, True))
            If v.HasValue AndAlso v.Value = True Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            LookupSystem.ExecuteUpdate(CCOL_SMS_ACTIVE, value, True)
        End Set
    End Property

    ''' <summary>
    ''' The SMS text templates are nullable text, so empty content is stored as NULL and reads back
    ''' through ToTextString.
    ''' </summary>
    Public Shared Property SmsContentAppointment() As String
        Get
            Dim sql As String = CSQL_SELECT
            sql = LookupSystem.GetSelect(CCOL_SMS_CONTENT_APPOINTMENT)
            Return DbNullConverter.ToTextString(LookupSystem.ExecuteSelect(sql, True))
        End Get
        Set(ByVal value As String)
            LookupSystem.ExecuteUpdate(CCOL_SMS_CONTENT_APPOINTMENT, value, True)
        End Set
    End Property

    Public Shared Property SmsContentReminder() As String
        Get
            Dim sql As String = CSQL_SELECT
            sql = LookupSystem.GetSelect(CCOL_SMS_CONTENT_REMINDER)
            Return DbNullConverter.ToTextString(LookupSystem.ExecuteSelect(sql, True))
        End Get
        Set(ByVal value As String)
            LookupSystem.ExecuteUpdate(CCOL_SMS_CONTENT_REMINDER, value, True)
        End Set
    End Property

    ''' <summary>
    ''' Day counts are nullable integers; no range is enforced here, so any number, negative
    ''' included, is written as given.
    ''' </summary>
    Public Shared Property SmsDaysBeforeAppointment() As Nullable(Of Integer)
        Get
            Dim sql As String = CSQL_SELECT
            sql = LookupSystem.GetSelect(CCOL_SMS_DAYS_BEFORE_APPOINTMENT)
            Return DbNullConverter.ToNullableInteger(LookupSystem.ExecuteSelect(sql, True))
        End Get
        Set(ByVal value As Nullable(Of Integer))
            LookupSystem.ExecuteUpdate(CCOL_SMS_DAYS_BEFORE_APPOINTMENT, value, True)
        End Set
    End Property

    Public Shared Property SmsDaysBeforeReminder() As Nullable(Of Integer)
        Get
            Dim sql As String = CSQL_SELECT
            sql = LookupSystem.GetSelect(CCOL_SMS_DAYS_BEFORE_REMINDER)
            Return DbNullConverter.ToNullableInteger(LookupSystem.ExecuteSelect(sql, True))
        End Get
        Set(ByVal value As Nullable(Of Integer))
            LookupSystem.ExecuteUpdate(CCOL_SMS_DAYS_BEFORE_REMINDER, value, True)
        End Set
    End Property

    ''' <summary>
    ''' Stored as a string of 0 and 1 characters, one per weekday from Monday at index 0 to Sunday
    ''' at index 6. Each 1 adds that day's enum value to the result, so "1000001" reads as Monday
    ''' combined with Sunday. Other characters are skipped, positions past index 6 map to no day,
    ''' and NULL, an empty string or a string with no 1 all return Nothing.
    ''' </summary>
    Public Shared Property SmsHolidays() As Nullable(Of DevTypes.SmsWeekDays)
        Get
            Dim sql As String = CSQL_SELECT
            sql = LookupSystem.GetSelect(CCOL_SMS_HOLIDAYS)
            Dim t As String = DbNullConverter.ToTextString(LookupSystem.ExecuteSelect(sql, True))
            Dim v As Nullable(Of DevTypes.SmsWeekDays) = Nothing

            If Not String.IsNullOrEmpty(t) Then
                For i As Integer = 0 To t.Length - 1
                    Dim c As String = t.Substring(i, 1)
                    If c = "1" Then
                        Dim lDay As Nullable(Of DevTypes.SmsWeekDays) = Nothing
                        Select Case i
                            Case 0
                                lDay = DevTypes.SmsWeekDays.Monday
                            Case 1
                                lDay = DevTypes.SmsWeekDays.Tuesday
                            Case 2
                                lDay = DevTypes.SmsWeekDays.WednesDay
                            Case 3
                                lDay = DevTypes.SmsWeekDays.Thursday
                            Case 4
                                lDay = DevTypes.SmsWeekDays.Friday
                            Case 5
                                lDay = DevTypes.SmsWeekDays.Saturday
                            Case 6
                                lDay = DevTypes.SmsWeekDays.Sunday
                        End Select
                        If lDay.HasValue Then
                            If v.HasValue Then
                                ' Days are merged by adding their enum values with nullable
                                ' arithmetic; the sum is cast back to SmsWeekDays, and the setter
                                ' splits it again with And.
                                Dim s As Nullable(Of Integer) = v + lDay
                                If s.HasValue Then
                                    v = CType(s.Value, DevTypes.SmsWeekDays)
                                End If
                            Else
                                ' The first day found seeds v, because adding anything to a
                                ' Nothing nullable yields Nothing.
                                v = lDay
                            End If
                        End If
                    End If
                Next
            End If
            Return v
        End Get
        Set(ByVal value As Nullable(Of DevTypes.SmsWeekDays))
            ' Builds the string in Monday-to-Sunday order so that each character position matches
            ' the getter's Select Case index; Monday plus Friday becomes "1000100". Nothing leaves
            ' s empty, which nullable-mode ExecuteUpdate stores as NULL, and a value with no days
            ' gives "0000000", which also reads back as Nothing.
            Dim s As String = String.Empty
            If value.HasValue Then
                s &= IIf(CInt(value And DevTypes.SmsWeekDays.Monday) > 0, "1", "0")
                s &= IIf(CInt(value And DevTypes.SmsWeekDays.Tuesday) > 0, "1", "0")
                s &= IIf(CInt(value And DevTypes.SmsWeekDays.WednesDay) > 0, "1", "0")
                s &= IIf(CInt(value And DevTypes.SmsWeekDays.Thursday) > 0, "1", "0")
                s &= IIf(CInt(value And DevTypes.SmsWeekDays.Friday) > 0, "1", "0")
                s &= IIf(CInt(value And DevTypes.SmsWeekDays.Saturday) > 0, "1", "0")
                s &= IIf(CInt(value And DevTypes.SmsWeekDays.Sunday) > 0, "1", "0")
            End If
            ExecuteUpdate(CCOL_SMS_HOLIDAYS, s, True)
        End Set
    End Property


    ''' <summary>
    ''' SmsPassword and SmsUsername are nullable text, written through the same string path as the
    ''' other text settings.
    ''' </summary>
    Public Shared Property SmsPassword() As String
        Get
            Dim sql As String = CSQL_SELECT
            sql = LookupSystem.GetSelect(CCOL_SMS_PASSWORD)
            Return DbNullConverter.ToTextString(LookupSystem.ExecuteSelect(sql, True))
        End Get
        Set(ByVal value As String)
            LookupSystem.ExecuteUpdate(CCOL_SMS_PASSWORD, value, True)
        End Set
    End Property

    Public Shared Property SmsUsername() As String
        Get
            Dim sql As String = CSQL_SELECT
            sql = LookupSystem.GetSelect(CCOL_SMS_USERNAME)
            Return DbNullConverter.ToTextString(LookupSystem.ExecuteSelect(sql, True))
        End Get
        Set(ByVal value As String)
            LookupSystem.ExecuteUpdate(CCOL_SMS_USERNAME, value, True)
        End Set
    End Property

    ''' <summary>
    ''' Free-text tag that IsSpecials compares against; stored as nullable text, so an empty tag
    ''' becomes NULL.
    ''' </summary>
    Public Shared Property Specials() As String
        Get
            Dim sql As String = CSQL_SELECT
            sql = LookupSystem.GetSelect(CCOL_SPECIALS)
            Return DbNullConverter.ToTextString(LookupSystem.ExecuteSelect(sql, True))
        End Get
        Set(ByVal value As String)
            LookupSystem.ExecuteUpdate(CCOL_SPECIALS, value, True)
        End Set
    End Property

    ''' <summary>
    ''' Backed by col_UpdateListOfToday. The Nullable(Of Integer) from the converter is narrowed to
    ''' the Integer return type. On the write side an Integer never boxes to Nothing, so nullable
    ''' mode still writes a number.
    ''' </summary>
    Public Shared Property JournalRefreshInterval() As Integer
        Get
            Dim sql As String = CSQL_SELECT
            sql = LookupSystem.GetSelect(CCOL_JOURNALREFRESHINTERVAL)
            Return DbNullConverter.ToNullableInteger(LookupSystem.ExecuteSelect(sql, True))
        End Get
        Set(ByVal value As Integer)
            ExecuteUpdate(CCOL_JOURNALREFRESHINTERVAL, value, True)
        End Set
    End Property

    ''' <summary>
    ''' Fixed at True with no column behind it; reading it runs no query.
    ''' </summary>
    Public Shared Property JournalAutoAddNewLines() As Boolean
        Get
            Return True
        End Get
        Set(ByVal value As Boolean)

        End Set
    End Property

    ''' <summary>
    ''' Nullable integer; Nothing clears the column to NULL, and a value is written as its plain
    ''' text.
    ''' </summary>
    Public Shared Property WsUserId As Nullable(Of Integer)
        Get
            Dim sql As String = CSQL_SELECT
            sql = GetSelect(CCOL_WS_USER_ID)
            Return DbNullConverter.ToNullableInteger(ExecuteSelect(sql, True))
        End Get
        Set(value As Nullable(Of Integer))
            ExecuteUpdate(CCOL_WS_USER_ID, value, True)
        End Set
    End Property

    ''' <summary>
    ''' The settings from here to CalcMedicinePriceWithoutPackage are nullable integers, not
    ''' Booleans: NULL reads as Nothing, Nothing is written as NULL, and callers decide what each
    ''' number means.
    ''' </summary>
    Public Shared Property IsUsingOnlyAdvJournal As Nullable(Of Integer)
        Get
            Dim sql As String = CSQL_SELECT
            sql = LookupSystem.GetSelect(CCOL_ISUSINGONLYADVJOURNAL)
            Return DbNullConverter.ToNullableInteger(LookupSystem.ExecuteSelect(sql, True))
        End Get
        Set(value As Nullable(Of Integer))
            LookupSystem.ExecuteUpdate(CCOL_ISUSINGONLYADVJOURNAL, value, True)
        End Set
    End Property

    Public Shared Property IsUsingBillForSale As Nullable(Of Integer)
        Get
            Dim sql As String = CSQL_SELECT
            sql = LookupSystem.GetSelect(CCOL_ISUSINGBILLFORSALE)
            Return DbNullConverter.ToNullableInteger(LookupSystem.ExecuteSelect(sql, True))
        End Get
        Set(value As Nullable(Of Integer))
            LookupSystem.ExecuteUpdate(CCOL_ISUSINGBILLFORSALE, value, True)
        End Set
    End Property

    Public Shared Property IsUsingYellowPage As Nullable(Of Integer)
        Get
            Dim sql As String = CSQL_SELECT
            sql = LookupSystem.GetSelect(CCOL_ISUSING_YELLOWPAGE)
            Return DbNullConverter.ToNullableInteger(LookupSystem.ExecuteSelect(sql, True))
        End Get
        Set(value As Nullable(Of Integer))
            LookupSystem.ExecuteUpdate(CCOL_ISUSING_YELLOWPAGE, value, True)
        End Set
    End Property

    Public Shared Property IsAskingForOpenBill As Nullable(Of Integer)
        Get
            Dim sql As String = CSQL_SELECT
            sql = LookupSystem.GetSelect(CCOL_ISASKING_FOR_OPENBILL)
            Return DbNullConverter.ToNullableInteger(LookupSystem.ExecuteSelect(sql, True))
        End Get
        Set(value As Nullable(Of Integer))
            LookupSystem.ExecuteUpdate(CCOL_ISASKING_FOR_OPENBILL, value, True)
        End Set
    End Property

    Public Shared Property IsUsingAccountChange As Nullable(Of Integer)
        Get
            Dim sql As String = CSQL_SELECT
            sql = LookupSystem.GetSelect(CCOL_ISUSING_ACCOUNT_CHANGE)
            Return DbNullConverter.ToNullableInteger(LookupSystem.ExecuteSelect(sql, True))
        End Get
        Set(value As Nullable(Of Integer))
            LookupSystem.ExecuteUpdate(CCOL_ISUSING_ACCOUNT_CHANGE, value, True)
        End Set
    End Property

    Public Shared Property IsUpdatingAnimalStatusWhenBillPrinted As Nullable(Of Integer)
        Get
            Dim sql As String = CSQL_SELECT
            sql = LookupSystem.GetSelect(CCOL_IS_UPDATING_ANIMALSATUS_WHEN_BILL_PRINTED)
            Return DbNullConverter.ToNullableInteger(LookupSystem.ExecuteSelect(sql, True))
        End Get
        Set(value As Nullable(Of Integer))
            LookupSystem.ExecuteUpdate(CCOL_IS_UPDATING_ANIMALSATUS_WHEN_BILL_PRINTED, value, True)
        End Set
    End Property

    Public Shared Property IsDiagnosisRequired As Nullable(Of Integer)
        Get
            Dim sql As String = CSQL_SELECT
            sql = LookupSystem.GetSelect(CCOL_IS_DIAGNOSIS_REQUIRED_TO_PRINT_RECEIPT)
            Return DbNullConverter.ToNullableInteger(LookupSystem.ExecuteSelect(sql, True))
        End Get
        Set(value As Nullable(Of Integer))
            LookupSystem.ExecuteUpdate(CCOL_IS_DIAGNOSIS_REQUIRED_TO_PRINT_RECEIPT, value, True)
        End Set
    End Property

    ''' <summary>
    ''' No unit or range is applied here; the stored integer is returned as is, and any integer is
    ''' written unchanged.
    ''' </summary>
    Public Shared Property LogoutInactiveTime As Nullable(Of Integer)
        Get
            Dim sql As String = CSQL_SELECT
            sql = LookupSystem.GetSelect(CCOL_LOGOUT_IN_INACTIVE_TIME)
            Return DbNullConverter.ToNullableInteger(LookupSystem.ExecuteSelect(sql, True))
        End Get
        Set(value As Nullable(Of Integer))
            LookupSystem.ExecuteUpdate(CCOL_LOGOUT_IN_INACTIVE_TIME, value, True)
        End Set
    End Property

    Public Shared Property CalcMedicinePriceWithoutPackage As Nullable(Of Integer)
        Get
            Dim sql As String = CSQL_SELECT
            sql = LookupSystem.GetSelect(CCOL_CALC_MEDICINEPRICE_WITHOUTPACKAGE)
            Return DbNullConverter.ToNullableInteger(LookupSystem.ExecuteSelect(sql, True))
        End Get
        Set(value As Nullable(Of Integer))
            LookupSystem.ExecuteUpdate(CCOL_CALC_MEDICINEPRICE_WITHOUTPACKAGE, value, True)
        End Set
    End Property

    ''' <summary>
    ''' Fills the column slot of CSQL_SELECT. The argument is inserted verbatim, so it can be a
    ''' single column name or "*", as GetSystemDataSet uses.
    ''' </summary>
    Private Shared Function GetSelect(ByVal [field] As String) As String
        Return CSQL_SELECT.Replace(CFIELD, [field])
    End Function

    ''' <summary>
    ''' Replaces the column slot before the value slot. In this order, value text that happens to
    ''' contain &lt;fd&gt; stays untouched; in the reverse order the column name would be
    ''' substituted into it. ("col_SmsActive", "1") gives UPDATE tbl_System Set col_SmsActive = 1 .
    ''' </summary>
    Private Shared Function GetUpdateSql(ByVal [field] As String, ByVal value As String) As String
        Return CSQL_UPDATE.Replace(CFIELD, [field]).Replace(CVALUE, value)
    End Function

    ''' <summary>
    ''' Trims the stored Specials tag, skipping Trim when it is empty or Nothing, and compares it
    ''' with pCustomerSpecialsTag through StringHelper.IsEqualIgnoreCase. Only the stored tag is
    ''' trimmed, not the argument, so surrounding spaces in pCustomerSpecialsTag are still part of
    ''' the comparison.
    ''' </summary>
    Public Shared Function IsSpecials(ByVal pCustomerSpecialsTag As String) As Boolean
        Dim tag As String = LookupSystem.Specials
        If Not String.IsNullOrEmpty(tag) Then
            tag = tag.Trim
        End If

        If TorriTix.Common.StringHelper.IsEqualIgnoreCase(tag, pCustomerSpecialsTag) Then
            Return True
        End If

        Return False
    End Function

    ''' <summary>
    ''' Reads one account client's pay term from tbl_AccountClient rather than a tbl_System setting.
    ''' The integer id is concatenated as its digits, and raw mode passes a NULL term, or the result
    ''' of a query that finds no client, to ToNullableInteger unconverted.
    ''' </summary>
    Public Shared Function AccountClientPayTerm(ByVal pAccountClient As Integer) As Nullable(Of Integer)
        Dim sql As String = "SELECT col_InvoicePayTerm from tbl_AccountClient WHERE col_ID = " & pAccountClient.ToString
        Return DbNullConverter.ToNullableInteger(LookupSystem.ExecuteSelect(sql, True))
    End Function

    ''' <summary>
    ''' Formats with the short date pattern of the calling thread's current culture, so the same
    ''' date can render differently on threads whose cultures differ.
    ''' </summary>
    Public Shared Function GetShortDateString(ByVal pDateTime As Date) As String
        Dim ci As System.Globalization.CultureInfo
        ci = System.Threading.Thread.CurrentThread.CurrentCulture

        Return Format(pDateTime, ci.DateTimeFormat.ShortDatePattern)
    End Function

    ''' <summary>
    ''' Same as GetShortDateString, but uses the long date pattern of the calling thread's culture.
    ''' </summary>
    Public Shared Function GetLongDateString(ByVal pDateTime As Date) As String
        Dim ci As System.Globalization.CultureInfo
        ci = System.Threading.Thread.CurrentThread.CurrentCulture

        Return Format(pDateTime, ci.DateTimeFormat.LongDatePattern)
    End Function

End Class
