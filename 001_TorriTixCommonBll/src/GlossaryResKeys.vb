' Enumerates 240 named Integer constants, one per line, with no explicit values. Under Option
' Strict On, any conversion between a member and an Integer or String must be written out, for
' example CInt(GlossaryResKeys.Abdominal) or [Enum].Parse.
Option Explicit On
Option Strict On
''' <summary>
''' Each value comes from its position alone: _Date is 0, Abdominal is 5, [Date] is 52 and ZipCode
''' is 239. Inserting, removing or reordering a member therefore renumbers every member after it.
''' </summary>
Public Enum GlossaryResKeys
    ''' <summary>
    ''' A leading underscore lets Date, Error, And, To and Where be used without brackets. _Date is
    ''' a different member from [Date], and ToString returns its name with the underscore.
    ''' </summary>
    _Date
    _Error
    _And
    _To
    _Where
    Abdominal
    Absent
    AccountsClient
    Address
    AllStables
    Analysis
    Anemic
    Animal
    Answer
    AppName
    Atactic
    Attachment
    Between
    Bill
    BillNo
    Breed
    Ca
    CalculatedDosage
    CashInvoice
    CashRegister
    Ceased
    Changed
    City
    CleanCashReceiptTypeTextCopy
    CleanCashReceiptTypeTextProforma
    CleanCashReceiptTypeTextTraining
    Clinic
    ClinicalJournal
    Close
    CloseText
    Color
    Comment
    Conclusion
    Connection
    ConnectionCaption
    ContinueText
    ControlCode
    ControlUnit
    Costal
    Costoabdominal
    Copy
    Country
    Created
    ''' <summary>
    ''' Numeric suffixes such as those in Created2, Delete1, SelectAll2 and Undo2 are part of the
    ''' member names, so Created and Created2 are separate values.
    ''' </summary>
    Created2
    Custom
    Customer
    Cyanotic
    ''' <summary>
    ''' The brackets escape the keyword, so this member's name is Date with no underscore, and its
    ''' value differs from _Date.
    ''' </summary>
    [Date]
    DateOfBirth
    DefaultWorkTime
    Delete1
    Department
    Description
    Diarrhea
    Dieting
    Disclaimer
    Dose
    Emaciated
    Email
    EveryDay
    Fat
    Favorable
    FamilyMember
    FormName
    Friday
    Good
    Gory
    GrimUnfavorable
    Group
    Guarded
    Haemorrhages
    Headline
    HealthCarePerson
    HelpDocument
    HistoryIncluded
    Hyperemic
    Icteric
    Inactivated
    Inactive
    Increased
    Injected
    Inregular
    Instructions
    Insurance
    Interval
    Invoice
    InvoiceNo
    Irregular
    Item
    Journal
    JournalNo
    JournalPrice
    Kg
    Laboratory
    Lame
    Laminitic
    Language
    LanguageCode
    Lean
    Loose
    Media
    Medicine
    MedicineATCCode
    MedicinePreparation
    MedicinePrescriptionCategory
    MedicinePrescriptionDuration
    MedicineProducer
    MedicinePackageType
    MedicinePrice
    MedicineProductNumber
    MedicineSubstance
    MedicineType
    MedicineWithdrawalPeriodType
    MedicineNo
    Medium
    Modality
    Monday
    Name
    Negative
    None
    Normal
    Normalt
    Note
    NotificationType
    Off
    Offer
    ''' <summary>
    ''' The brackets around [On] and [Type] only escape keywords; ToString returns the names without
    ''' them.
    ''' </summary>
    [On]
    Order
    OrderForm
    OrderNo
    OtherFilters
    Overweight
    Package
    Paretic
    Password
    Poor
    PostConsultationComments
    Powerful
    Preparation
    Prepayment
    PrescriptionIdNumber
    Price
    PriceCode
    PriceEquipment
    PriceFee
    PriceMedicine
    PriceSearchName
    PriceSearchType
    PriceText
    Profile
    Project
    ProlongedExpiration
    ProlongedInspiration
    RadComment
    RadiologyJournal
    Receipt
    ReceiptNumber
    ReceiptSpec
    Regular
    RecommendedDosage
    Reduced
    ReferenceValue
    Reminder
    Report
    Resource
    ResponsibleUser
    Rigid
    Rythm
    Sale
    SaleItem
    SaleNo
    SampleType
    Saturday
    Search
    SelectAll2
    SemenContainerNumber
    Sent
    Sex
    Slow
    Spastic
    Species
    StainedDiscolored
    StandardDeviation
    Strength
    Strong
    Subject
    Substance
    Sunday
    Supplier
    Text
    TextEncoding
    TheCustomer
    TheInsuranceCompany
    Thin
    ''' <summary>
    ''' This member sits outside the alphabetical run, but its value is still set by this position.
    ''' </summary>
    PrescriptionThereafter
    TableName
    Thursday
    Time
    TimeReservation
    TinePassword
    TineUserName
    Todays
    Tuesday
    [Type]
    Undo2
    Uneven
    Unfinished
    Unit
    UntilFurtherNotice
    Updated
    User
    UserLdapName
    UserName
    UserRole
    UserTitle
    UserType
    Vat
    VersionWithParameter
    VetDepNo
    Visit
    VisitAddress
    Waiting
    Warning
    Weak
    Wednesday
    WeekDays
    WeekendDays
    WeekNumber
    WorkDays
    WorkTime
    WorkTimeException
    WrittenFrom
    YesWithParameter
    YearID
    ZipCode
End Enum
