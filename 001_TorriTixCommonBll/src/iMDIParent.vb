' Contract for the main MDI window as seen by shared code. It exposes the ribbon and a MainHandler
' for form management. It offers operations to open customer, animal, billing, messaging and
' medical-record forms, show alerts, wait forms, help and status text, and navigate to URLs. Two
' events announce patient-record changes, and each is paired by name with a Notify method.
Imports DevExpress.XtraBars.Ribbon
Imports TorriTix.Classes
Imports TorriTix.CommonRes
Imports TorriTix.Common.Forms
Imports pvDialogBox.Res
Imports DevExpress.XtraReports.Parameters

Public Interface iMDIParent

    ''' <summary>
    ''' Opening, closing, login and report work live on this separate handler interface rather than
    ''' on the window contract itself.
    ''' </summary>
    ReadOnly Property MainHandler() As iMDIParentHandler

    Enum AlertTypeEnums
        CreditWarning
        Appointment
        Task
    End Enum

    ''' <summary>
    ''' These are the choices for SetMergeMenu. Default is bracketed because it is a Visual Basic
    ''' keyword, while the brackets on Never are allowed but not required.
    ''' </summary>
    Enum MenuMergeStyleEnum
        [Default]
        Always
        [Never]
        WhenMaximized
    End Enum

    Sub ShowAlert(ByVal pAlert As String, ByVal pType As AlertTypeEnums)

    Sub SetFormLoadSpeed(ByVal vLaps As Long)

    Property RibbonMain() As RibbonControl

    Sub DisplayVersionData()

    Sub EnsureMainThread()

    Sub SetMergeMenu(ByVal pMergeType As MenuMergeStyleEnum)

    ''' <summary>
    ''' One call registers a visit for a list of animals under a single customer ID, with anamnesis
    ''' text and an appointment ID.
    ''' </summary>
    Sub RegisterVisit(ByVal pCustomerID As Integer, ByVal pAnimalIDs As List(Of Integer), ByVal pAnamnesis As String, ByVal pAppointmentID As Integer)

    Sub ShowMedicalHistoryForAnimal(ByVal pAnimalId As Integer)

    Sub OpenMedicalRecord(ByVal pJournalId As Integer)

    Event PatientRecordSchemaWasUpdated()

    Event PatientRecordListUpdated(ByVal JournalID As Integer)

    Function GetCustomerForm() As Form

    ''' <summary>
    ''' This overload passes a calling control plus any number of extra arguments through a
    ''' ParamArray.
    ''' </summary>
    Function GetCustomerForm(ByVal pMain As IFormControl, ByVal ParamArray pParams() As Object) As Form

    Sub OpenSendSmsResultForm(ByVal pParent As Form, ByVal pParameters As Object)

    Sub ShowWaitForm(ByVal pParent As Form)

    ''' <summary>
    ''' HideWaitForm takes no form, unlike ShowWaitForm, which is given the parent to show over.
    ''' </summary>
    Sub HideWaitForm()

    Sub OpenBill(ByVal pRecordID As Integer)

    Sub OpenInsuranceClaimCertificateForm(ByVal pRecordID As Integer)

    Sub RefreshBill()

    Sub RefreshCustomer()

    Sub RegisterReferral(ByVal pAnimalId As Integer)

    Sub OpenCustomerDialog(ByVal pParams() As Object)

    Sub OpenAnimalDialog(ByVal pParams() As Object)

    Sub OpenCustomerContactLogNoteForm(ByVal pParams() As Object)

    Sub OpenCustomerContactLogForm(ByVal pParams() As Object)

    Sub OpenDepartmentForm()

    Sub OpenSendSmsForm(ByVal pParams As Object)

    Sub OpenSendEmailForm(ByVal pParams As Object)

    Function GetSendEmailForm(ByVal pParams As Object) As Form

    Sub AttachFileToEmail(ByVal pParams As Object)

    Sub SearchInitiate(ByVal pSearchString As String, ByVal pSearchControl As Control)

    ''' <summary>
    ''' Returns a Type rather than an instance, which suits MainHandler's type-based open methods.
    ''' </summary>
    Function GetBillingForm() As Type

    Sub NotifyPatientRecordSchemaUpdated()

    Sub NotifyPatientRecordListUpdated(ByVal JournalID As Integer)

    ''' <summary>
    ''' GotoRecord is a nullable Integer, so callers may pass Nothing instead of a record ID.
    ''' </summary>
    Sub ReOpenForm(ByVal pForm As Form, ByVal GotoRecord As Integer?)

    Sub RequeryCustomerContactLog()

#Region " Navigate "

    Sub Navigate(ByVal pUrlString As String, ByVal pUseExternalBrowser As Boolean)

#End Region

#Region " Help "

    Sub ShowHelp(ByVal pFormName As String)

#End Region

#Region " Formname on main form"

    Sub ShowFormName(ByVal FormName As String)

#End Region

#Region " Status messaging "

    ''' <summary>
    ''' Messages are keyed by their owner form, so RemoveStatusMessage needs only that form to clear
    ''' one.
    ''' </summary>
    Sub SetStatusMessage(ByVal pOwnerForm As Form, ByVal pMessage As String)

    Sub RemoveStatusMessage(ByVal pOwnerForm As Form)

#End Region

End Interface
