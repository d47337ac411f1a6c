''' <summary>
''' Holds the program's shared enumerations as nested types and has no code of its own. Many members
''' carry explicit numbers, often in hexadecimal. A member without a number takes the previous value
''' plus one, and the first one starts at 0. Comparisons and conversions work on those numbers, not
''' on the names, so changing a number changes what existing values mean. The same number appears in
''' different enums: 96 is both AccountKey.Sale and RptHeadingBottom.ReportFooter. ProtectionLevel,
''' MediaReference and CommunicationType also repeat numbers within one enum. SmsWeekDays and
''' WeekDays use powers of two that combine with Or.
''' </summary>
Public Class DevTypes

#Region "Enums"
    Public Enum ApplicationType
        TorriTixClinic = 1
        TorriTixPractice = 2
        TorriTixHorse = 3
        TorriTixPensionModule = 4
        TorriTixAgent = 5
    End Enum

    ''' <summary>
    ''' In decimal, Prescription is 77, CentralLab is 78 and Reminder is 87, which is what CInt
    ''' gives for them.
    ''' </summary>
    Public Enum FormType
        Prescription = &H4D
        CentralLab = &H4E
        Reminder = &H57
    End Enum

    ''' <summary>
    ''' Success is 0, so a variable of this type that is never assigned reads as Success.
    ''' </summary>
    Public Enum ApplicationStartResult
        Success = 0
        Terminate = &H1
    End Enum

    ''' <summary>
    ''' Every value is explicit and consecutive from 0 to 16, so a variable that is never assigned
    ''' reads as NoUser rather than as an access result.
    ''' </summary>
    Public Enum FormOpenReturnType
        NoUser = 0
        NoUserRole = 1
        AllRights = 2
        FormNotInActiveRole = 3
        UserNoAccess = 4
        FullAccessForForm = 5
        MultipleDepartment = 6
        LDAPNewUser = 7
        UserHasReadAccess = 8
        NoDepartment = 9
        BlankPassword = 10
        GranteAccess = 11
        GranteWriteAccess = 12
        NoAccess = 13
        NoRoleSelected = 14
        LdapNoDepartment = 15
        LdapMultipleDepartment = 16
    End Enum

    ''' <summary>
    ''' In decimal these are 48, 49 and 50.
    ''' </summary>
    Public Enum ProtectionLevel
        NoAccess = &H30
        OnlyReadAccess = &H31
        FullAccess = &H32
        ''' <summary>
        ''' Hidden, ReadOnly and Editable are second names for the three values above, not new
        ''' values. ProtectionLevel.Hidden = ProtectionLevel.NoAccess is True, and Enum.ToString on
        ''' 48 may return either name, so compare values, not name strings.
        ''' </summary>
        Hidden = NoAccess
        ''' <summary>
        ''' ReadOnly is a Visual Basic keyword, so it needs brackets here but not after a dot, as in
        ''' ProtectionLevel.ReadOnly.
        ''' </summary>
        [ReadOnly] = OnlyReadAccess
        Editable = FullAccess
    End Enum

    ''' <summary>
    ''' PadBefore is 0 and so is the value of a PadType that is never assigned.
    ''' </summary>
    Public Enum PadType
        PadBefore = 0
        PadAfter = &H1
    End Enum

    Public Enum VerticalOrientation
        TopDown = 0
        BottomUp = &H1
    End Enum

    ''' <summary>
    ''' Each day is its own bit, with Monday at 1, so days combine with Or and are tested with And.
    ''' Monday Or Friday is 17, and 17 And Wednesday (4) is 0, so Wednesday is not included; all
    ''' seven days make 127. The bit order differs from WeekDays, where 1 is Sunday.
    ''' </summary>
    Public Enum SmsWeekDays
        Monday = 1
        Tuesday = 2
        Wednesday = 4
        Thursday = 8
        Friday = 16
        Saturday = 32
        Sunday = 64
    End Enum

    Public Enum ClinicOrDepartmentId
        ClinicId = 0
        DepartmentId = 1
    End Enum

    ''' <summary>
    ''' No member has a value, so they number from 0 in order: ErrorRes is 0, Strings is 5 and
    ''' ThisApplication is 14. Inserting or reordering members renumbers every later one.
    ''' </summary>
    Public Enum ResourcesType
        ErrorRes
        GlossaryRes
        StringRes
        Errors
        Glossary
        Strings
        Common
        CommonRes
        Other
        Mastertext
        Text
        General
        Messages
        Labels
        ThisApplication
    End Enum

    ''' <summary>
    ''' Values run from 0 to 4, partly in hexadecimal; Clinic is 0 and therefore the default.
    ''' </summary>
    Public Enum Database
        Clinic = 0
        Binaries = &H1
        CommonJournal = &H2
        Practice = &H3
        Agent = &H4
    End Enum

    ''' <summary>
    ''' Numbered from 0 by position (AddressForm 0, AdvancedSearchForm 1, MainForm 73), so inserting
    ''' or removing a member shifts every member below it. Some members are also the names of
    ''' sibling enums in DevTypes, such as ComparativeOperators, ProtectionLevel, RptHeadingBottom,
    ''' RandomUserComputer and StartRole. Inside DevTypes an unqualified ProtectionLevel means the
    ''' enum type, so the member must be written TorriTixForm.ProtectionLevel.
    ''' </summary>
    Public Enum TorriTixForm
        AddressForm
        AdvancedSearchForm
        AgriaForm
        AnimalInactiveForm
        AnimalSpeciesForm
        AnimalColorForm
        AnimalBreedForm
        AnimalSexForm
        AnimalStatusForm
        AccountForm
        AccountBalancingForm
        AccountClientForm
        AccountClientAccountDeviationsForm
        AccountsLedgerSurveyForm
        AnimalForm
        ActiveReminderForm
        AreaChartForm
        AskGenerateInvoiceDialog
        AutomaticDebitationSetupForm
        BillForm
        BillAddToExistingDialog
        BillOPenOneOfManyDialog
        BillOverviewForm
        BillRemindSurveyForm
        BillReminderForm
        BillSearchForm
        BillStatusForm
        BillUseExistingDialog
        BillWizardDialog
        BillWizardForm
        BookingForm
        BrowserForm
        ConnectionForm
        ConsernForm
        CustomerForm
        CustomerContactLogForm
        CustomerContactLogNoteForm
        CustomerSearchForm
        CustomerTypeForm
        CustomerSettingsForm
        ClinicInfoForm
        ContactTypeForm
        CertificateStdTextform
        ComparativeOperators
        CollectionJournalForm
        CreditCardForm
        ChangeNameForm
        ChangeLogForm
        DailyOverviewForm
        DiagnosisForm
        DiscountForm
        Department
        DymoLabelPrintForm
        ExportForm
        ExportGridDataDialog
        ExtraModuleForm
        GulesiderDialogForm
        IdSearchForm
        IfInjuryForm
        InsuranceCompanyForm
        InternetLogForm
        InvoiceSurveyForm
        InvoiceCancelForm
        InvoiceGenerateForm
        IDRegistrationForm
        JournalForm
        JournalAdvancedForm
        JournalInsertPriceCollectionForm
        JournalSearchForm
        JournalStandardTextForm
        JournalStatusForm
        JournalSummaryForm
        LabelPrintForm
        MainForm
        MediaCaptureForm
        MediaForm
        MediaPlayerForm
        MedicineForm
        MedAdminForm
        OfferCopyForm
        OfferForm
        OfferSearchForm
        OfferUseWizard
        OrganisationMapForm
        OwnerChangeListForm
        OwnerChangeForm
        PaymentForm
        PaymentInfoForm
        PayRemindCancelForm
        PayTerminalAdminForm
        PercentPriceAdjustmentForm
        PictureViewerForm
        PopupForm
        PriceGroupForm
        PriceJournalForm
        PricePointJournalForm
        PricePointJournalValidationResultDialog
        PrintPreviewForm
        PrescriptionForm
        PrescriptionSearchForm
        ProcedureJournalForm
        ProdentaForm
        QuickRegJournalForm
        RadiologyJournalForm
        RadiologySetupForm
        RadiologyRequisitionForm
        RandomUserComputer
        ReminderCancelForm
        ReminderConsiderNextTreatmentDateDialog
        ReminderForm
        ReminderGroupForm
        ReminderLetterForm
        ReminderPrepareForSendingResultForm
        ReminderPrintForm
        ReminderSearchForm
        ReminderSendResultForm
        ReminderSurveysForm
        ReminderTypeForm
        ReportLayoutDataViewerForm
        ReportLayoutScriptEditorForm
        ResourceForm
        ReceiptStdInfoForm
        ProtectionLevel
        RptHeadingBottom
        SampleForm
        SaleForm
        SaleItemForm
        SaleSearchForm
        SelectAccountClientDialog
        SelectCustomerEmailDialog
        SendEmailAttachFromBillDialog
        SendEmailAttachFromJournalDialog
        SendEmailForm
        SendEmailSelectReceiverDialog
        SentralLabProjectForm
        StandardLetterForm
        SystemSettingsForm
        SampleAreaForm
        StartForm
        StartRole
        StartupSelectionForm
        ShowJournalPrescriptionDialogForm
        TaskForm
        TaskSearchForm
        TaxGroupForm
        TestDialog
        TestForm
        TestForm3
        TestLocalizationForm
        TestPythonScriptForm
        TestReportDesignerForm
        TestVarFormForm
        TimeReservationChartForm
        TimeReservationEditForm
        TimeReservationForm
        TimeReservationResourceForm
        TimeReservationSearchForm
        TimeReservationStatusForm
        TransferIDBaseForm
        UserTypeForm
        UserForm
        UserLoginForm
        UserLoginLogForm
        UserLogoutForm
        UserRoleForm
        UserTitleForm
        UnitsForm
        UserFrmGroupNameForm
        VarForm
        VarFormAdministrationForm
        VarFormAdministrationForUsersForm
        VarFormDataViewerForm
        VarFormDesignerForm
        VarFormLoadDataWithAnamnesisDialog
        VarFormPropertyEditorForm
        VarFormScriptEditorForm
        VarReportConvertForm
        VetForm
        VisitJournalForm
        WebBookingForm
        WorkTimeForm
        WorkTimeExceptionForm
        WorkTimeTemplateForm
        ZipCodeForm
        ZoomForm
        InfoBox
        ClinicTimeLineForm
        PrintLineupForm
        BaseForm
        SystemMessageForm
        TextBoxForm
        AccountChartForm
        CashRegisterFilterForm
        CashierConcernForm
        CreditCardTypeForm
        ChangeAdditionForm
        ExchangeRateForm
        ExchangeRateWarningForm
        CurrencyRegulationFilterForm
        FormOrderClinicForm
        JournalTypeForm
        PastCustomerTransactionForm
        PaymentHistoryForm
        ProductList
        ProductPriceForm
        ProductPricesReadFromExcelForm
        RoundingSuggestionForm
        StockForm
        SupplierForm
        TaxCodeForm
        WriteReceiptForm
        BonusProgramForm
        CalculatePriceReturnForm
        SaleInsertForm
        DepartmentSelectForm
        AccountingClientForm
        DiagnosisCodeForm
        MedicineAdminForm
        OverviewOrderForm
        PriceList
        ReminderTextForm
        UnitForm
        ClinicForm
        PopulationForm
        SaleItemListNewForm
        FindCustomerForm
        OrderForm
        CurrencySalesFormatsForm
        FirstForm
        LoginForm
        JournalStandardTextCustomerTypeForm
        frmRegisterReferral
        FrmCustomerListSearch
        ''' <summary>
        ''' As the last of 234 members, frmAnimalLookup is 233; adding members after it keeps every
        ''' earlier number.
        ''' </summary>
        frmAnimalLookup
    End Enum

    ''' <summary>
    ''' No member is 0, so a variable that is never assigned holds 0, which matches none of the
    ''' three options.
    ''' </summary>
    Public Enum RadiologyTreeviewOption
        JournalNrRadiologyNrProjection = 1
        DatoandprefixProjectionmodalityProjection = 2
        DatoandprefixProjection = 3
    End Enum

    ''' <summary>
    ''' Numbered from 0 by position: Search is 0, Department is 9 and formReadOnly is 14.
    ''' </summary>
    Public Enum TorriTixField
        Search
        VetNo
        RDate
        FirstName
        LastName
        JourNo
        Caption
        Password
        Setting
        Department
        ReadOnlyAccess
        UserSetting
        RequeryType
        formText
        formReadOnly
    End Enum

    ''' <summary>
    ''' Numbered by position from 0, like TorriTixForm.
    ''' </summary>
    Public Enum TorriTixReport
        BillExportReport
        BillReminderSubreport
        BillReminderDebtCollectionReport
        FooterSubReport
        HeaderSubReport
        ImportPaymentInformationReport
        InvoiceReport
        LabelReport
        JournalSummaryReport
        OfferReport
        PatLabAnswerReport
        PayTerminalReport
        PrescriptionReport
        ReceiptDetailSubReport
        ReceiptJournalSubReport
        ReceiptReport
        ReceiptReportFooterSubReport
        ReceiptPaymentSubReport
        ReceiptSaleSubReport
        ReceiptTaxGroupTotalsReport
        ReceiptUnrelatedSubReport
        ReminderReport
        SentralLabAnswerReport
        TestConverter
        TestReport1
        ''' <summary>
        ''' As the last member, TimeReservationConfirmReport is 25.
        ''' </summary>
        TimeReservationConfirmReport
    End Enum

    ''' <summary>
    ''' Values 9 to 12; 0 names no sample area.
    ''' </summary>
    Public Enum SampleAreaType
        Blood = 9
        Urine = 10
        VetTest = 11
        Other = 12
    End Enum

    ''' <summary>
    ''' PriceGroup.Journal and CollectionType.Journal share a name but not a value (28 against 1),
    ''' so a bare number does not say which one is meant.
    ''' </summary>
    Public Enum PriceGroup
        Journal = 28
        Sale = 29
    End Enum

    ''' <summary>
    ''' Only Female has a value, and the rest count up by one: Male 31, SterilizedFemale 32,
    ''' GeldedFemale 33, GeldedMale 34.
    ''' </summary>
    Public Enum Sex
        Female = 30
        Male
        SterilizedFemale
        GeldedFemale
        GeldedMale
    End Enum

    ''' <summary>
    ''' In decimal these run from 51 (One) to 54 (List).
    ''' </summary>
    Public Enum NumOfDebtCollecting
        One = &H33
        Two = &H34
        Never = &H35
        List = &H36
    End Enum

    Public Enum Internet
        DoNotKnow = 55
        Instantly = 56
        Automatic1 = 57
        Automatic2 = 58
        Manual1 = 59
        Manual2 = 60
        NoInternet = 61
    End Enum

    ''' <summary>
    ''' These continue from Internet's 55 to 61 with 62 to 70, so the two enums share no number.
    ''' </summary>
    Public Enum InternetDays
        Everyday = 62
        EveryWorkingDay = 63
        Mondays = 64
        Tuesdays = 65
        Wednesdays = 66
        Thursdays = 67
        Fridays = 68
        Saturdays = 69
        Sundays = 70
    End Enum

    ''' <summary>
    ''' XraySuplier holds 71 and 72, and these take the next two numbers, 73 and 74.
    ''' </summary>
    Public Enum XrayDeleteTempFld
        AfterPercentage = 73
        Instantly = 74
    End Enum

    Public Enum XraySuplier
        Agfa = 71
        Kodak = 72
    End Enum

    Public Enum ShowUserNameFormat
        Id = 75
        Name = 76
    End Enum

    ''' <summary>
    ''' PayTerminal and CashRegister hold 1 and 2, the same numbers as the members of the same names
    ''' in ExtraModule.
    ''' </summary>
    Public Enum PayDevice
        PayTerminal = 1
        CashRegister = 2
    End Enum

    ''' <summary>
    ''' TextType is 1 and the others follow (DateType 2, BinaryType 3), so no member is 0.
    ''' </summary>
    Public Enum DataValueType
        TextType = 1
        DateType
        BinaryType
    End Enum

    ''' <summary>
    ''' Opened is 3 and the following members count up: Processing 4, Finished 5, ReadyForPayment 6.
    ''' </summary>
    Public Enum JournalKeyStatus
        Opened = 3
        Processing
        Finished
        ReadyForPayment 'tempfix for cashreg
    End Enum

    ''' <summary>
    ''' &amp;HA0 is 160, so Closed is 161, Printed_And_Closed 162 and ReadyForPayment 163.
    ''' BillStatus.ReadyForPayment (163) and JournalKeyStatus.ReadyForPayment (6) are different
    ''' numbers.
    ''' </summary>
    Public Enum BillStatus
        Open = &HA0
        Closed
        Printed_And_Closed
        ReadyForPayment
    End Enum

    ''' <summary>
    ''' &amp;H29 is 41, the same number as CollectionPriceType.Fee.
    ''' </summary>
    Public Enum RandomUserComputer
        RandomUserRole = &H29
    End Enum

    ''' <summary>
    ''' Yes is 98, No 99 and Advanced 100.
    ''' </summary>
    Public Enum BillPaymentStatus
        Yes = &H62
        No
        Advanced
    End Enum

    ''' <summary>
    ''' Cash is 101, Creditcard 102 and Advanced 103, then Pay_Later jumps to 109. A range check
    ''' from Cash to Pay_Later would therefore also accept 104 to 108, which name nothing here.
    ''' Advanced is 100 in BillPaymentStatus but 103 here.
    ''' </summary>
    Public Enum BillPaymentMethod
        Cash = &H65
        Creditcard
        Advanced
        Pay_Later = 109
    End Enum

    Public Enum CollectionPriceType
        Fee = 41
        Medicine = 42
        Equipment = 43
    End Enum

    ''' <summary>
    ''' Journal, Sale and Medicine take 1 to 3, and the rest jump to 44, 45, 190 and 290; only these
    ''' seven numbers are named.
    ''' </summary>
    Public Enum CollectionType
        Journal = 1
        Sale = 2
        Medicine = 3
        Investigate = 44
        Treatment = 45
        PriceCollection = 190
        Visit = 290
    End Enum

    Public Enum ReportLayoutPart
        Report = 155
        Band = 156
        Control = 157
    End Enum

    Public Enum ReportLayoutType
        Header = 1
        Footer = 2
        Other = 3
    End Enum

    ''' <summary>
    ''' Runs from 113 to 139 in declaration order, with BindingSource alone at 221.
    ''' </summary>
    Public Enum ReportLayoutControlTypes
        DetailBand = 113
        GroupBand = 114
        GroupFooterBand = 115
        GroupHeaderBand = 116
        PageFooterBand = 117
        PageHeaderBand = 118
        ReportFooterBand = 119
        ReportHeaderBand = 120
        BottomMarginBand = 121
        TopMarginBand = 122
        DetailReportBand = 123
        XrSubReport = 124
        XrBarCode = 125
        XrChart = 126
        XrCheckBox = 127
        XrLabel = 128
        XrLine = 129
        XrPageBreak = 130
        XrPageInfo = 131
        XrPanel = 132
        XrPictureBox = 133
        XrRichText = 134
        XrShape = 135
        XrTable = 136
        XrZipCode = 137
        TypedDataSet = 138
        XrSummary = 139
        BindingSource = 221
    End Enum

    ''' <summary>
    ''' Runs from 140 to 154, just after ReportLayoutControlTypes.XrSummary (139) and before
    ''' ReportLayoutPart.Report (155).
    ''' </summary>
    Public Enum ReportLayoutScriptProperties
        OnAfterPrint = 140
        OnBeforePrint = 141
        OnDraw = 142
        OnHtmlItemCreated = 143
        OnParentChanged = 144
        OnPreviewClick = 145
        OnPreviewDoubleClick = 146
        OnPreviewMouseDown = 147
        OnPreviewMouseMove = 148
        OnPreviewMouseUp = 149
        OnPrintOnPage = 150
        OnSizeChanged = 151
        OnTextChanged = 152
        OnBandHeightChanged = 153
        OnDataSourceRowChanged = 154
    End Enum

    ''' <summary>
    ''' Agresso, Scenario and Ikas hold 200 to 202; General and TorriTix hold 280 and 281.
    ''' </summary>
    Public Enum ExportType
        Agresso = 200
        Scenario = 201
        Ikas = 202
        General = 280
        TorriTix = 281
    End Enum

    ''' <summary>
    ''' In decimal, 203 and 204.
    ''' </summary>
    Public Enum AddressFillType
        AddressArchive = &HCB
        CustomerArchive = &HCC
    End Enum

    Public Enum CustomerNameFormat
        Name_LastName = 110
        LasName_Name = 111
    End Enum

    Public Enum CustomerTypeCode
        Other = 1
        ReferralCustomer = 2
    End Enum

    ''' <summary>
    ''' The first eleven members hold 17 to 27 in order; the rest jump to 96, 97, 108, 112 and 158.
    ''' </summary>
    Public Enum AccountKey
        Cash = 17
        Claim = 18
        CreditClaim = 19
        Fee = 20
        Medicine = 21
        Other = 22
        Loss = 23
        Bank = 24
        Interest_Fee = 25
        PrivateAccount = 26
        DebtCollection = 27
        Sale = 96
        Equipment = 97
        Tax = 108
        RoundAccount = 112
        InvoiceFee = 158
    End Enum

    ''' <summary>
    ''' Numbered 0, 1 and 2 by position.
    ''' </summary>
    Public Enum FieldType
        Search                     'Group field  in listview
        Unbound                     'User field in listview
        Bound                     'Listview field bound to dbGridView
    End Enum

    ''' <summary>
    ''' Active is 82, Reminded 83 and ReReminded 84. Dead_Relocated restarts at 88, so 85 to 87 name
    ''' no status, and the members after it run from Met (89) to ReReminder_Printing (95).
    ''' CancelledByOtherTreatment stands apart at 247.
    ''' </summary>
    Public Enum ReminderStatusType
        Active = 82
        Reminded
        ReReminded
        Dead_Relocated = 88
        Met
        Passed_without_reminder
        Not_met_Times_out
        Met_without_reminder
        Not_want_meet_now
        Not_want_meet_more
        ReReminder_Printing
        CancelledByOtherTreatment = 247
    End Enum

    ''' <summary>
    ''' 85 and 86 fall in the gap of ReminderStatusType, so the two enums share no number.
    ''' </summary>
    Public Enum ReminderLetterType
        Ordinary = 85
        Rereminder = 86
    End Enum

    ''' <summary>
    ''' Members are listed by name, while their numbers are scattered from Media (66) to
    ''' IfInjuryClaim (115). Enum.GetValues returns them sorted by number, not in this order.
    ''' </summary>
    Public Enum JournalAttachmentType
        AgriaClaim = 105
        DrBadAnswerReport = 72
        IfInjuryClaim = 115
        Media = 66
        PatLabAnswerReport = 74
        Prescription = 70
        ProdentaJournal = 71
        RadiologyRequisition = 88
        Reminder = 104
        Sale = 80
        Sample = 81
        SentralLabAnswerReport = 73
        SentralLabSeriesRequisition = 96
    End Enum

    Public Enum ChangeType
        ChangeOwner = 79
        ChangeAnimalName = 80
        JoinOwners = 81
    End Enum

    Public Enum PrescriptionStatus
        Open = 219
        PrintedAndClosed = 220
    End Enum

    ''' <summary>
    ''' In decimal, 205 to 207.
    ''' </summary>
    Public Enum PrescriptionJournalSearch
        ShowAll = &HCD
        HasPrescription = &HCE
        HasNotPrescription = &HCF
    End Enum

    Public Enum JournalStdTextType
        Diagnostic = 13
        Treatment = 14
        Toothnote = 15
        Observation = 16
    End Enum

    Public Enum RptHeadingBottom
        ReportFooter = 96
        ReportHeading = 97
    End Enum

    ''' <summary>
    ''' &amp;H68 is 104, so the members run from Yes (104) to Partially (107).
    ''' </summary>
    Public Enum SalePayd
        Yes = &H68
        No
        Lost
        Partially
    End Enum

    ''' <summary>
    ''' 208 to 213 in order, then Radiology at 243.
    ''' </summary>
    Public Enum JournalSummaryAttachmentType
        CaseSummary = 208
        JournalRequisition = 209
        ContinuingTreatment = 210
        History = 211
        Studentjournal = 212
        InfoToOwner = 213
        Radiology = 243
    End Enum

    Public Enum ContentType
        Unknown = 214
        Image = 215
        Sound = 216
        Video = 217
    End Enum

    ''' <summary>
    ''' JournalHelp is 184; ReceiptInvoice and the two reconciliation members are 218, 219 and 220.
    ''' </summary>
    Public Enum MediaReference
        JournalHelp = &HB8
        ReceiptInvoice = &HDA
        CashRegisterReconcilationDay = &HDB
        CashRegisterReconcilationDayZReport = &HDC
        ' The receipt history of a bill; tbl_MediaTableAdapter reads it back as 218.
        BillHistory = &HDA
    End Enum

    Public Enum PaymentInfoDetails
        AllDetails = &HB6
        MonthNumber
    End Enum

    ''' <summary>
    ''' LessThan is 37, GreaterThan 38, EqualTo 39 and Between 40.
    ''' </summary>
    Public Enum ComparativeOperators
        LessThan = &H25
        GreaterThan
        EqualTo
        Between
    End Enum

    Public Enum UserTypeCode
        Veterinarian = &H2E
        Other = &H2F
    End Enum

    ''' <summary>
    ''' Email is 170 and each following member adds one, ending with WorkPhone at 176.
    ''' </summary>
    Public Enum ContactTypeCode
        Email = 170
        Mobile
        Telephone
        Fax
        WebAddress
        Other
        WorkPhone

    End Enum

    ''' <summary>
    ''' Email here is 260, not the 170 of ContactTypeCode.Email.
    ''' </summary>
    Public Enum ContactTypeForLog
        SMS = 259
        Email = 260
        Chat = 261
        Phone = 262
    End Enum

    ''' <summary>
    ''' BatchID is 300 and each member adds one in order, up to UserDefined at 328.
    ''' </summary>
    Public Enum ExportFieldType
        BatchID = 300
        Account = 301
        TaxCode = 302
        CurrencyCode = 303
        Amount = 304
        Text = 305
        VoucherDate = 306
        Year = 307
        Period = 308
        VoucherNumber = 309
        VoucherType = 310
        InvoiceNumber = 311
        DueDate = 312
        KID = 313
        CustomerNumber = 314
        CustomerName = 315
        CustomerAddress = 316
        ZipCode = 317
        City = 318
        Department = 319
        CustomerStatus = 320
        Phone = 321
        Email = 322
        ShortName = 323
        CountryCode = 324
        TransType = 325
        DebetSum = 326
        CreditSum = 327
        UserDefined = 328
    End Enum

    Public Enum DebitCredit
        Debit = 1
        Credit = 2
    End Enum

    ''' <summary>
    ''' Cash is 177, CreditCard 178, Bank 179, Advanced 180 and PayLater 181; Loss jumps to 253.
    ''' </summary>
    Public Enum GeneralPaymentMethod
        Cash = &HB1
        CreditCard = &HB2
        Bank = &HB3
        Advanced
        PayLater
        Loss = &HFD
    End Enum

    Public Enum ReceiptVatChoice
        InclusiveVat = 1
        ExclusiveVat
        ChoiceBetweenStandardAndReduced
    End Enum

    ''' <summary>
    ''' Customer is 251, User 252, All 254 and Contact 282.
    ''' </summary>
    Public Enum ContactFrom
        Customer = &HFB
        User = &HFC
        All = &HFE
        Contact = 282
    End Enum

    ''' <summary>
    ''' To is a Visual Basic keyword, hence the brackets; the values are 248 to 250.
    ''' </summary>
    Public Enum EmailReceiver
        [To] = &HF8
        Cc = &HF9
        Bcc = &HFA
    End Enum

    ''' <summary>
    ''' Numbered 0 to 4 by position, so Preview is the default.
    ''' </summary>
    Public Enum OpenReportType
        Preview = 0
        Designer
        Print
        Email
        ExportAsPdf
    End Enum

    ''' <summary>
    ''' In decimal, 185 to 189.
    ''' </summary>
    Public Enum WsCategory
        LabRequest = &HB9
        SalePartners = &HBA
        InfoPartners = &HBB
        IDChip = &HBC
        Insurance = &HBD
    End Enum

    Public Enum InseminationType
        InseminationCow = 350
        InseminationSow = 351
        GestationExamination = 352
        CollectingSemenContainer = 353
    End Enum

    Public Enum ReminderCreatingCompleting
        Creates = 244
        Completes = 245
        Cancels = 246
    End Enum

    Public Enum CommunicationType
        Unknown = 242 ' the letter choice of TorriTixCommunicationTypeBarButtonItem
        SMS = 240
        Email = 241
        ''' <summary>
        ''' Letter and Unknown share 242, so they compare equal, and Enum.ToString on 242 may give
        ''' either name.
        ''' </summary>
        Letter = 242
        PostMail = 243
    End Enum

    ''' <summary>
    ''' None is 274, not 0, so a variable that is never assigned (0) is not None here, unlike
    ''' TimeReservationGroupType.None.
    ''' </summary>
    Public Enum TimeReservationStatus
        AvailableForBooking = 270
        ClosedAway = 271
        JournalCreated = 272
        Booked = 273
        None = 274
    End Enum

    Public Enum TimeReservationGroupType
        None = 0
        Department = 1
        User = 2
    End Enum

    Public Enum ExtraModule
        PayTerminal = 1
        CashRegister = 2
        Payment = 3
        PentionModule = 4
    End Enum

    Public Enum BillUseExistingDialogAnswer
        AddToExisting = 0
        CreateNew = 1
    End Enum

    Public Enum AutomaticDebitationFormType
        VarForm = 255
        VarForm2 = 256
        RegularForm = 257
        All = 258
    End Enum

    Public Enum PayRemindBy
        Clinic = 1
        Other = 2
    End Enum

    Public Enum SqlJoin
        Left = 0
        Right = 1
        Inner = 2
    End Enum

    ''' <summary>
    ''' Holds a member of the same name, so DevTypes.StartRole.StartRole is 1.
    ''' </summary>
    Public Enum StartRole
        LDAPStartRole = 0
        StartRole = 1
    End Enum

    ''' <summary>
    ''' Each day is one bit, from Sunday (1) to Saturday (64). WorkDays (62) is Monday to Friday
    ''' (2+4+8+16+32), WeekendDays (65) is Sunday plus Saturday (1+64), and EveryDay (127) is all
    ''' seven. Test a day with (value And WeekDays.Friday) &lt;&gt; 0. Enum.ToString gives "6" for
    ''' Monday Or Tuesday, because no member has 6.
    ''' </summary>
    Public Enum WeekDays
        Sunday = 1
        Monday = 2
        Tuesday = 4
        Wednesday = 8
        Thursday = 16
        Friday = 32
        Saturday = 64
        WorkDays = 62
        WeekendDays = 65
        EveryDay = 127
    End Enum
#End Region

End Class
