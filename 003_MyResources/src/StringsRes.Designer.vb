Imports System

Namespace My.Resources
    
    '''<summary>
    '''  Et resourceklasse med stærk type til at foretage opslag i strenge, der er lokaliseret m.m.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Class StringsRes
        
        Private Shared resourceMan As Global.System.Resources.ResourceManager
        
        Private Shared resourceCulture As Global.System.Globalization.CultureInfo
        
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Friend Sub New()
            MyBase.New
        End Sub
        
        '''<summary>
        '''  Returnerer den cachelagrede ResourceManager-instans, der bruges af denne klasse.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("TorriTix.Common.Resources.StringsRes", GetType(StringsRes).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Tilsidesætter EGENSKABEN CurrentUICulture for den aktuelle tråd for alle
        '''  ressourceopslag, der bruger denne stærkt indtastede ressourceklasse.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        Friend Shared ReadOnly Property AccountClient() As String
            Get
                Return ResourceManager.GetString("AccountClient", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AccountClientDeleteMsg() As String
            Get
                Return ResourceManager.GetString("AccountClientDeleteMsg", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AccountClientFormPanelErrorMsg() As String
            Get
                Return ResourceManager.GetString("AccountClientFormPanelErrorMsg", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AccountNo() As String
            Get
                Return ResourceManager.GetString("AccountNo", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ActiveDepartmentChange() As String
            Get
                Return ResourceManager.GetString("ActiveDepartmentChange", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ActiveWaiting() As String
            Get
                Return ResourceManager.GetString("ActiveWaiting", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Address() As String
            Get
                Return ResourceManager.GetString("Address", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AddToList() As String
            Get
                Return ResourceManager.GetString("AddToList", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AdjustingWithParameter() As String
            Get
                Return ResourceManager.GetString("AdjustingWithParameter", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Administrator() As String
            Get
                Return ResourceManager.GetString("Administrator", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AdvancedFilter() As String
            Get
                Return ResourceManager.GetString("AdvancedFilter", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Age() As String
            Get
                Return ResourceManager.GetString("Age", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AgressoEmailSubject() As String
            Get
                Return ResourceManager.GetString("AgressoEmailSubject", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AgressoEmailText() As String
            Get
                Return ResourceManager.GetString("AgressoEmailText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AllUnpaid() As String
            Get
                Return ResourceManager.GetString("AllUnpaid", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Anamnesis() As String
            Get
                Return ResourceManager.GetString("Anamnesis", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Animal() As String
            Get
                Return ResourceManager.GetString("Animal", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AnimalSpecifiedNewJournal() As String
            Get
                Return ResourceManager.GetString("AnimalSpecifiedNewJournal", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AnimalWithSameName() As String
            Get
                Return ResourceManager.GetString("AnimalWithSameName", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AnimalYounger() As String
            Get
                Return ResourceManager.GetString("AnimalYounger", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AnimalYounger2() As String
            Get
                Return ResourceManager.GetString("AnimalYounger2", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AppointmentOutsideUsersWorkTime() As String
            Get
                Return ResourceManager.GetString("AppointmentOutsideUsersWorkTime", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AppointmentOverlapWarning() As String
            Get
                Return ResourceManager.GetString("AppointmentOverlapWarning", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AppointmentsText() As String
            Get
                Return ResourceManager.GetString("AppointmentsText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AppointmentTimeHasPassedQuestion() As String
            Get
                Return ResourceManager.GetString("AppointmentTimeHasPassedQuestion", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AskCancelInvoice() As String
            Get
                Return ResourceManager.GetString("AskCancelInvoice", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AskChangeCustomerInBill() As String
            Get
                Return ResourceManager.GetString("AskChangeCustomerInBill", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AskChangePayMethod() As String
            Get
                Return ResourceManager.GetString("AskChangePayMethod", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AskDelete() As String
            Get
                Return ResourceManager.GetString("AskDelete", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AskDeleteAddresses() As String
            Get
                Return ResourceManager.GetString("AskDeleteAddresses", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AskDeleteChild() As String
            Get
                Return ResourceManager.GetString("AskDeleteChild", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AskDeleteJournalBindings() As String
            Get
                Return ResourceManager.GetString("AskDeleteJournalBindings", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AskDeleteVetInfo() As String
            Get
                Return ResourceManager.GetString("AskDeleteVetInfo", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AskGenerateInvoice() As String
            Get
                Return ResourceManager.GetString("AskGenerateInvoice", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AskMergeBillSubRows() As String
            Get
                Return ResourceManager.GetString("AskMergeBillSubRows", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AskOverwriteFile() As String
            Get
                Return ResourceManager.GetString("AskOverwriteFile", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AskRegPassw() As String
            Get
                Return ResourceManager.GetString("AskRegPassw", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AskSave() As String
            Get
                Return ResourceManager.GetString("AskSave", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AskSaveChanges() As String
            Get
                Return ResourceManager.GetString("AskSaveChanges", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AskSavePassword() As String
            Get
                Return ResourceManager.GetString("AskSavePassword", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AskSuccessfullyPrintout() As String
            Get
                Return ResourceManager.GetString("AskSuccessfullyPrintout", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AskUserIfSaleOnBillReadyForPayment() As String
            Get
                Return ResourceManager.GetString("AskUserIfSaleOnBillReadyForPayment", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AskWizardExit() As String
            Get
                Return ResourceManager.GetString("AskWizardExit", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AskWizardExitCaption() As String
            Get
                Return ResourceManager.GetString("AskWizardExitCaption", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Attn() As String
            Get
                Return ResourceManager.GetString("Attn", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property BackupAbortedByUser() As String
            Get
                Return ResourceManager.GetString("BackupAbortedByUser", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property BackupCompleted() As String
            Get
                Return ResourceManager.GetString("BackupCompleted", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property BackupDatabaseStatusInfo() As String
            Get
                Return ResourceManager.GetString("BackupDatabaseStatusInfo", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property BackupInProgressCancelQuestion() As String
            Get
                Return ResourceManager.GetString("BackupInProgressCancelQuestion", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property BarCode() As String
            Get
                Return ResourceManager.GetString("BarCode", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Between() As String
            Get
                Return ResourceManager.GetString("Between", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Bill() As String
            Get
                Return ResourceManager.GetString("Bill", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property BillIsPaid() As String
            Get
                Return ResourceManager.GetString("BillIsPaid", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Billreminder() As String
            Get
                Return ResourceManager.GetString("Billreminder", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property BillreminderFee() As String
            Get
                Return ResourceManager.GetString("BillreminderFee", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property BillRightClickInfo() As String
            Get
                Return ResourceManager.GetString("BillRightClickInfo", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Bills() As String
            Get
                Return ResourceManager.GetString("Bills", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property BillSurveyHelp() As String
            Get
                Return ResourceManager.GetString("BillSurveyHelp", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property BirthDate() As String
            Get
                Return ResourceManager.GetString("BirthDate", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Booked() As String
            Get
                Return ResourceManager.GetString("Booked", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Born() As String
            Get
                Return ResourceManager.GetString("Born", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Breed() As String
            Get
                Return ResourceManager.GetString("Breed", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property BreedIsNotBoxerWarning() As String
            Get
                Return ResourceManager.GetString("BreedIsNotBoxerWarning", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ButtonCancel() As String
            Get
                Return ResourceManager.GetString("ButtonCancel", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ButtonFinish() As String
            Get
                Return ResourceManager.GetString("ButtonFinish", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ButtonNext() As String
            Get
                Return ResourceManager.GetString("ButtonNext", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ButtonPrevious() As String
            Get
                Return ResourceManager.GetString("ButtonPrevious", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CancelationComplete() As String
            Get
                Return ResourceManager.GetString("CancelationComplete", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CancelReminder() As String
            Get
                Return ResourceManager.GetString("CancelReminder", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CanNotChangeMedicinePrice() As String
            Get
                Return ResourceManager.GetString("CanNotChangeMedicinePrice", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CanNotChangePrice() As String
            Get
                Return ResourceManager.GetString("CanNotChangePrice", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CanNotContinue() As String
            Get
                Return ResourceManager.GetString("CanNotContinue", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CannotSaveRecordConfirmCloseFormAnyway() As String
            Get
                Return ResourceManager.GetString("CannotSaveRecordConfirmCloseFormAnyway", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CauseOfDeath() As String
            Get
                Return ResourceManager.GetString("CauseOfDeath", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ChanceToChangeDate() As String
            Get
                Return ResourceManager.GetString("ChanceToChangeDate", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ChangeClinicName() As String
            Get
                Return ResourceManager.GetString("ChangeClinicName", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ChangeDate() As String
            Get
                Return ResourceManager.GetString("ChangeDate", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ChangeLogColumnHeaderComment() As String
            Get
                Return ResourceManager.GetString("ChangeLogColumnHeaderComment", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ChangeLogDeleted() As String
            Get
                Return ResourceManager.GetString("ChangeLogDeleted", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ChangeLogInfo() As String
            Get
                Return ResourceManager.GetString("ChangeLogInfo", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ChangeLogMsg() As String
            Get
                Return ResourceManager.GetString("ChangeLogMsg", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ChangelogSearch() As String
            Get
                Return ResourceManager.GetString("ChangelogSearch", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ChangeLogTableHeaderAnimal() As String
            Get
                Return ResourceManager.GetString("ChangeLogTableHeaderAnimal", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ChangeLogTableHeaderContactCustomer() As String
            Get
                Return ResourceManager.GetString("ChangeLogTableHeaderContactCustomer", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ChangeStatus() As String
            Get
                Return ResourceManager.GetString("ChangeStatus", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CheckBoxChecked() As String
            Get
                Return ResourceManager.GetString("CheckBoxChecked", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CheckBoxUnchecked() As String
            Get
                Return ResourceManager.GetString("CheckBoxUnchecked", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CheckMeeting() As String
            Get
                Return ResourceManager.GetString("CheckMeeting", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ChipNumberShort() As String
            Get
                Return ResourceManager.GetString("ChipNumberShort", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ChooseNettDisk() As String
            Get
                Return ResourceManager.GetString("ChooseNettDisk", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Claim() As String
            Get
                Return ResourceManager.GetString("Claim", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ClearFilterText() As String
            Get
                Return ResourceManager.GetString("ClearFilterText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ClickToExpandCell() As String
            Get
                Return ResourceManager.GetString("ClickToExpandCell", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Clinic() As String
            Get
                Return ResourceManager.GetString("Clinic", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Closed() As String
            Get
                Return ResourceManager.GetString("Closed", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ClosingMsg() As String
            Get
                Return ResourceManager.GetString("ClosingMsg", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Code() As String
            Get
                Return ResourceManager.GetString("Code", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property col_BillRemind1DueDate() As String
            Get
                Return ResourceManager.GetString("col_BillRemind1DueDate", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property col_BillRemind2DueDate() As String
            Get
                Return ResourceManager.GetString("col_BillRemind2DueDate", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CollectionJournalAddMedicine() As String
            Get
                Return ResourceManager.GetString("CollectionJournalAddMedicine", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CollectionJournalAddMedicineTale() As String
            Get
                Return ResourceManager.GetString("CollectionJournalAddMedicineTale", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CollectionJournalCollectionNameIsRequired() As String
            Get
                Return ResourceManager.GetString("CollectionJournalCollectionNameIsRequired", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CollectionJournalDeleteMsg() As String
            Get
                Return ResourceManager.GetString("CollectionJournalDeleteMsg", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CollectionJournalNewAlredyExist() As String
            Get
                Return ResourceManager.GetString("CollectionJournalNewAlredyExist", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CollectionNameEstablished() As String
            Get
                Return ResourceManager.GetString("CollectionNameEstablished", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Colon() As String
            Get
                Return ResourceManager.GetString("Colon", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Comment() As String
            Get
                Return ResourceManager.GetString("Comment", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CommonJournal() As String
            Get
                Return ResourceManager.GetString("CommonJournal", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ComputingData() As String
            Get
                Return ResourceManager.GetString("ComputingData", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Conclusion() As String
            Get
                Return ResourceManager.GetString("Conclusion", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ConfirmExport() As String
            Get
                Return ResourceManager.GetString("ConfirmExport", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ConfirmUndo() As String
            Get
                Return ResourceManager.GetString("ConfirmUndo", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ConnectedTo() As String
            Get
                Return ResourceManager.GetString("ConnectedTo", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ConnectedToDatabaseText() As String
            Get
                Return ResourceManager.GetString("ConnectedToDatabaseText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ConnectionForWithParameter() As String
            Get
                Return ResourceManager.GetString("ConnectionForWithParameter", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Contact() As String
            Get
                Return ResourceManager.GetString("Contact", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ContactInfo() As String
            Get
                Return ResourceManager.GetString("ContactInfo", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Control() As String
            Get
                Return ResourceManager.GetString("Control", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CopyOf() As String
            Get
                Return ResourceManager.GetString("CopyOf", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CorrectChangesOrCancelWithEscape() As String
            Get
                Return ResourceManager.GetString("CorrectChangesOrCancelWithEscape", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Count() As String
            Get
                Return ResourceManager.GetString("Count", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Create() As String
            Get
                Return ResourceManager.GetString("Create", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CreateJournal() As String
            Get
                Return ResourceManager.GetString("CreateJournal", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CreateNewBillFromBillFormQuestion() As String
            Get
                Return ResourceManager.GetString("CreateNewBillFromBillFormQuestion", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CreateNewBillQuestion() As String
            Get
                Return ResourceManager.GetString("CreateNewBillQuestion", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CreateNewConnectedForm() As String
            Get
                Return ResourceManager.GetString("CreateNewConnectedForm", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Credit() As String
            Get
                Return ResourceManager.GetString("Credit", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CreditDebitDifference() As String
            Get
                Return ResourceManager.GetString("CreditDebitDifference", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CreditInclVATText() As String
            Get
                Return ResourceManager.GetString("CreditInclVATText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Creditnota() As String
            Get
                Return ResourceManager.GetString("Creditnota", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CreditText() As String
            Get
                Return ResourceManager.GetString("CreditText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Currency() As String
            Get
                Return ResourceManager.GetString("Currency", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Customer() As String
            Get
                Return ResourceManager.GetString("Customer", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CustomerContactLogNode() As String
            Get
                Return ResourceManager.GetString("CustomerContactLogNode", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CustomerLookUpEditPopupShowChat() As String
            Get
                Return ResourceManager.GetString("CustomerLookUpEditPopupShowChat", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CustomerLookUpEditPopupShowCustomerContactLog() As String
            Get
                Return ResourceManager.GetString("CustomerLookUpEditPopupShowCustomerContactLog", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CustomerLookUpEditPopupShowEmail() As String
            Get
                Return ResourceManager.GetString("CustomerLookUpEditPopupShowEmail", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CustomerLookUpEditPopupShowPhone() As String
            Get
                Return ResourceManager.GetString("CustomerLookUpEditPopupShowPhone", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CustomerLookUpEditPopupShowSMS() As String
            Get
                Return ResourceManager.GetString("CustomerLookUpEditPopupShowSMS", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CustomerSpecifiedNewJournal() As String
            Get
                Return ResourceManager.GetString("CustomerSpecifiedNewJournal", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DateSpecifiedNewJournal() As String
            Get
                Return ResourceManager.GetString("DateSpecifiedNewJournal", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Datetext() As String
            Get
                Return ResourceManager.GetString("Datetext", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Day() As String
            Get
                Return ResourceManager.GetString("Day", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Days() As String
            Get
                Return ResourceManager.GetString("Days", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DeathCertificateDefaultText() As String
            Get
                Return ResourceManager.GetString("DeathCertificateDefaultText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Debit() As String
            Get
                Return ResourceManager.GetString("Debit", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DebitInclVATText() As String
            Get
                Return ResourceManager.GetString("DebitInclVATText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DebitText() As String
            Get
                Return ResourceManager.GetString("DebitText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DebtcollectingWarning() As String
            Get
                Return ResourceManager.GetString("DebtcollectingWarning", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DebtCollectionLetter() As String
            Get
                Return ResourceManager.GetString("DebtCollectionLetter", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DefinedAsReminderTreatment() As String
            Get
                Return ResourceManager.GetString("DefinedAsReminderTreatment", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DeleteAnimalInactiveDate() As String
            Get
                Return ResourceManager.GetString("DeleteAnimalInactiveDate", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DeleteFormBeforeClosingMessage() As String
            Get
                Return ResourceManager.GetString("DeleteFormBeforeClosingMessage", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DeleteRowEvenIfBillIsClosedQuestion() As String
            Get
                Return ResourceManager.GetString("DeleteRowEvenIfBillIsClosedQuestion", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DeletingInvalidReminders() As String
            Get
                Return ResourceManager.GetString("DeletingInvalidReminders", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Dental() As String
            Get
                Return ResourceManager.GetString("Dental", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Department() As String
            Get
                Return ResourceManager.GetString("Department", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DepartmentIsRequired() As String
            Get
                Return ResourceManager.GetString("DepartmentIsRequired", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DepartmentSpecifiedNewJournal() As String
            Get
                Return ResourceManager.GetString("DepartmentSpecifiedNewJournal", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Diagnosis() As String
            Get
                Return ResourceManager.GetString("Diagnosis", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DirectoryDoesNotExist() As String
            Get
                Return ResourceManager.GetString("DirectoryDoesNotExist", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DiseaseHistory() As String
            Get
                Return ResourceManager.GetString("DiseaseHistory", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Done() As String
            Get
                Return ResourceManager.GetString("Done", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DoubleClickToInsertDiagnosis() As String
            Get
                Return ResourceManager.GetString("DoubleClickToInsertDiagnosis", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Downloadtext() As String
            Get
                Return ResourceManager.GetString("Downloadtext", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EditBillQuestion() As String
            Get
                Return ResourceManager.GetString("EditBillQuestion", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EmailWasSuccessfullySentWithParamter() As String
            Get
                Return ResourceManager.GetString("EmailWasSuccessfullySentWithParamter", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EnterTypePlaceholder() As String
            Get
                Return ResourceManager.GetString("EnterTypePlaceholder", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EstimatedNextTreatment() As String
            Get
                Return ResourceManager.GetString("EstimatedNextTreatment", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ExportFinished() As String
            Get
                Return ResourceManager.GetString("ExportFinished", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ExportGridDataSuccessMessage() As String
            Get
                Return ResourceManager.GetString("ExportGridDataSuccessMessage", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ExportInfo() As String
            Get
                Return ResourceManager.GetString("ExportInfo", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ExportKey() As String
            Get
                Return ResourceManager.GetString("ExportKey", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property FieldChanged() As String
            Get
                Return ResourceManager.GetString("FieldChanged", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property FillNameAndPassw() As String
            Get
                Return ResourceManager.GetString("FillNameAndPassw", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property FillUserPassMsg() As String
            Get
                Return ResourceManager.GetString("FillUserPassMsg", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Findings() As String
            Get
                Return ResourceManager.GetString("Findings", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Finish() As String
            Get
                Return ResourceManager.GetString("Finish", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property FormMentForDogsAndCatsWarning() As String
            Get
                Return ResourceManager.GetString("FormMentForDogsAndCatsWarning", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property FormMentForDogsCatsAndHorsesWarning() As String
            Get
                Return ResourceManager.GetString("FormMentForDogsCatsAndHorsesWarning", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property FormNotInRole() As String
            Get
                Return ResourceManager.GetString("FormNotInRole", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property FormOnlyForImportOfCatsAndDogsWarning() As String
            Get
                Return ResourceManager.GetString("FormOnlyForImportOfCatsAndDogsWarning", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property forthwith() As String
            Get
                Return ResourceManager.GetString("forthwith", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ftpfiler() As String
            Get
                Return ResourceManager.GetString("ftpfiler", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property GeneratingPreview() As String
            Get
                Return ResourceManager.GetString("GeneratingPreview", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property GeneratingPreviewOfConnectedForms() As String
            Get
                Return ResourceManager.GetString("GeneratingPreviewOfConnectedForms", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property GoldCustomerMessage() As String
            Get
                Return ResourceManager.GetString("GoldCustomerMessage", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Group() As String
            Get
                Return ResourceManager.GetString("Group", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property GuleSiderCorrectPerson() As String
            Get
                Return ResourceManager.GetString("GuleSiderCorrectPerson", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property GulesiderNothingFound() As String
            Get
                Return ResourceManager.GetString("GulesiderNothingFound", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property GuleSiderWantToSearchForPerson() As String
            Get
                Return ResourceManager.GetString("GuleSiderWantToSearchForPerson", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property HelpItems() As String
            Get
                Return ResourceManager.GetString("HelpItems", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property HideDetails() As String
            Get
                Return ResourceManager.GetString("HideDetails", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property History() As String
            Get
                Return ResourceManager.GetString("History", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property IDChip() As String
            Get
                Return ResourceManager.GetString("IDChip", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property IDChipNotFound() As String
            Get
                Return ResourceManager.GetString("IDChipNotFound", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property IDSearch() As String
            Get
                Return ResourceManager.GetString("IDSearch", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property IfInjuryBillErr() As String
            Get
                Return ResourceManager.GetString("IfInjuryBillErr", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property IgnoreApplicationUpdateQuestion() As String
            Get
                Return ResourceManager.GetString("IgnoreApplicationUpdateQuestion", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property IkasEmailBody() As String
            Get
                Return ResourceManager.GetString("IkasEmailBody", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property IkasEmailSubject() As String
            Get
                Return ResourceManager.GetString("IkasEmailSubject", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ImageNo() As String
            Get
                Return ResourceManager.GetString("ImageNo", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ImagesFound() As String
            Get
                Return ResourceManager.GetString("ImagesFound", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Inactivated() As String
            Get
                Return ResourceManager.GetString("Inactivated", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property InactiveAnimalNote() As String
            Get
                Return ResourceManager.GetString("InactiveAnimalNote", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property InDebtCollection() As String
            Get
                Return ResourceManager.GetString("InDebtCollection", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property IndependentJournal() As String
            Get
                Return ResourceManager.GetString("IndependentJournal", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Information() As String
            Get
                Return ResourceManager.GetString("Information", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property InitialBalance() As String
            Get
                Return ResourceManager.GetString("InitialBalance", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Instructions() As String
            Get
                Return ResourceManager.GetString("Instructions", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property InsuranceCompany() As String
            Get
                Return ResourceManager.GetString("InsuranceCompany", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property InternetSystemSettings() As String
            Get
                Return ResourceManager.GetString("InternetSystemSettings", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Investigate() As String
            Get
                Return ResourceManager.GetString("Investigate", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Invoice() As String
            Get
                Return ResourceManager.GetString("Invoice", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Invoice0Of1() As String
            Get
                Return ResourceManager.GetString("Invoice0Of1", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property InvoiceDate() As String
            Get
                Return ResourceManager.GetString("InvoiceDate", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property InvoiceDueDate() As String
            Get
                Return ResourceManager.GetString("InvoiceDueDate", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property InvoiceFee() As String
            Get
                Return ResourceManager.GetString("InvoiceFee", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property InvoiceNumber() As String
            Get
                Return ResourceManager.GetString("InvoiceNumber", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property InvoiceObliteratedReason1() As String
            Get
                Return ResourceManager.GetString("InvoiceObliteratedReason1", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property InvoiceObliteratedReason2() As String
            Get
                Return ResourceManager.GetString("InvoiceObliteratedReason2", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property InvoiceSum() As String
            Get
                Return ResourceManager.GetString("InvoiceSum", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property IsTerminal() As String
            Get
                Return ResourceManager.GetString("IsTerminal", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ItemName() As String
            Get
                Return ResourceManager.GetString("ItemName", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property JoinOwners() As String
            Get
                Return ResourceManager.GetString("JoinOwners", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Journal() As String
            Get
                Return ResourceManager.GetString("Journal", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property JournalAlreadyExistsQuestion() As String
            Get
                Return ResourceManager.GetString("JournalAlreadyExistsQuestion", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property JournalAttachmentAnswerNumberText() As String
            Get
                Return ResourceManager.GetString("JournalAttachmentAnswerNumberText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property JournalAttachmentAnswerReportText() As String
            Get
                Return ResourceManager.GetString("JournalAttachmentAnswerReportText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property JournalCreated() As String
            Get
                Return ResourceManager.GetString("JournalCreated", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property JournalDateShort() As String
            Get
                Return ResourceManager.GetString("JournalDateShort", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Journallist() As String
            Get
                Return ResourceManager.GetString("Journallist", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property JournalLocked() As String
            Get
                Return ResourceManager.GetString("JournalLocked", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property JournalNumberShort() As String
            Get
                Return ResourceManager.GetString("JournalNumberShort", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property JournalOneUnusedOfferQuestion() As String
            Get
                Return ResourceManager.GetString("JournalOneUnusedOfferQuestion", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property JournalPopupCaseSummary() As String
            Get
                Return ResourceManager.GetString("JournalPopupCaseSummary", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property JournalPopupNewJournal() As String
            Get
                Return ResourceManager.GetString("JournalPopupNewJournal", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property JournalPopupShowAnimalHistory() As String
            Get
                Return ResourceManager.GetString("JournalPopupShowAnimalHistory", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property JournalPopupShowHideBill() As String
            Get
                Return ResourceManager.GetString("JournalPopupShowHideBill", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property JournalRegistered() As String
            Get
                Return ResourceManager.GetString("JournalRegistered", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Journals() As String
            Get
                Return ResourceManager.GetString("Journals", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property JournalSortingRecently() As String
            Get
                Return ResourceManager.GetString("JournalSortingRecently", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property JournalSortingToday() As String
            Get
                Return ResourceManager.GetString("JournalSortingToday", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property JournalStatusNotFinished() As String
            Get
                Return ResourceManager.GetString("JournalStatusNotFinished", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property JournalSummaryAnamnesis() As String
            Get
                Return ResourceManager.GetString("JournalSummaryAnamnesis", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property JournalSummaryDiagnosis() As String
            Get
                Return ResourceManager.GetString("JournalSummaryDiagnosis", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property JournalSummaryDoYouWantToDelete() As String
            Get
                Return ResourceManager.GetString("JournalSummaryDoYouWantToDelete", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property JournalSummaryEditSavedPost() As String
            Get
                Return ResourceManager.GetString("JournalSummaryEditSavedPost", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property JournalSummaryFormDoYourReallyWantToDelete() As String
            Get
                Return ResourceManager.GetString("JournalSummaryFormDoYourReallyWantToDelete", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property JournalSummaryFormLoadDataMsg() As String
            Get
                Return ResourceManager.GetString("JournalSummaryFormLoadDataMsg", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property JournalSummaryFormValueInJournalSummartMemoeditISChanged() As String
            Get
                Return ResourceManager.GetString("JournalSummaryFormValueInJournalSummartMemoeditISChanged", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property JournalSummaryInvestigation() As String
            Get
                Return ResourceManager.GetString("JournalSummaryInvestigation", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property JournalSummaryMedicine() As String
            Get
                Return ResourceManager.GetString("JournalSummaryMedicine", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property JournalSummaryMissingUserOrReceiver() As String
            Get
                Return ResourceManager.GetString("JournalSummaryMissingUserOrReceiver", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property JournalSummaryReceiver() As String
            Get
                Return ResourceManager.GetString("JournalSummaryReceiver", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property JournalSummarySaveMsg() As String
            Get
                Return ResourceManager.GetString("JournalSummarySaveMsg", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property JournalSummaryTreatment() As String
            Get
                Return ResourceManager.GetString("JournalSummaryTreatment", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property JournalUnusedOffersQuestion() As String
            Get
                Return ResourceManager.GetString("JournalUnusedOffersQuestion", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property kg() As String
            Get
                Return ResourceManager.GetString("kg", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Language() As String
            Get
                Return ResourceManager.GetString("Language", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LDAPFirstTimeUserISUsingUserLogInForm() As String
            Get
                Return ResourceManager.GetString("LDAPFirstTimeUserISUsingUserLogInForm", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LDAPMultiplesecuritygroups() As String
            Get
                Return ResourceManager.GetString("LDAPMultiplesecuritygroups", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LDAPSecurityGroupNameIsNotDefined() As String
            Get
                Return ResourceManager.GetString("LDAPSecurityGroupNameIsNotDefined", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LDAPUserFormMsg() As String
            Get
                Return ResourceManager.GetString("LDAPUserFormMsg", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LDAPUserLogonMsg() As String
            Get
                Return ResourceManager.GetString("LDAPUserLogonMsg", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LDAPWrongPassword() As String
            Get
                Return ResourceManager.GetString("LDAPWrongPassword", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LockJournalQuestion() As String
            Get
                Return ResourceManager.GetString("LockJournalQuestion", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LoginPasswordExpired() As String
            Get
                Return ResourceManager.GetString("LoginPasswordExpired", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LoginSuccess() As String
            Get
                Return ResourceManager.GetString("LoginSuccess", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LoginUserNameOrPasswordEmpty() As String
            Get
                Return ResourceManager.GetString("LoginUserNameOrPasswordEmpty", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LoginWrongPassword() As String
            Get
                Return ResourceManager.GetString("LoginWrongPassword", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LoginWrongUserNameOrPassword() As String
            Get
                Return ResourceManager.GetString("LoginWrongUserNameOrPassword", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LogOutBeforeChangingConnectionWarning() As String
            Get
                Return ResourceManager.GetString("LogOutBeforeChangingConnectionWarning", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LogoutSuccess() As String
            Get
                Return ResourceManager.GetString("LogoutSuccess", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property MailMergeResultMessage() As String
            Get
                Return ResourceManager.GetString("MailMergeResultMessage", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property MainAccount() As String
            Get
                Return ResourceManager.GetString("MainAccount", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property MaxResourceAppointmentsReached() As String
            Get
                Return ResourceManager.GetString("MaxResourceAppointmentsReached", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property MediaCapture() As String
            Get
                Return ResourceManager.GetString("MediaCapture", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Medicine() As String
            Get
                Return ResourceManager.GetString("Medicine", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Minutes() As String
            Get
                Return ResourceManager.GetString("Minutes", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Modality() As String
            Get
                Return ResourceManager.GetString("Modality", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Month() As String
            Get
                Return ResourceManager.GetString("Month", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property MoveToValidJournalToEditLines() As String
            Get
                Return ResourceManager.GetString("MoveToValidJournalToEditLines", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property MultipleDepartment() As String
            Get
                Return ResourceManager.GetString("MultipleDepartment", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Name() As String
            Get
                Return ResourceManager.GetString("Name", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property NeedToCancelInvoice() As String
            Get
                Return ResourceManager.GetString("NeedToCancelInvoice", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property NewProjection() As String
            Get
                Return ResourceManager.GetString("NewProjection", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property NewRadiologyJournal() As String
            Get
                Return ResourceManager.GetString("NewRadiologyJournal", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property NewSpeciesWarning() As String
            Get
                Return ResourceManager.GetString("NewSpeciesWarning", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property NewTaxPeriodCreated() As String
            Get
                Return ResourceManager.GetString("NewTaxPeriodCreated", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property NewUserBlankPassClose_form() As String
            Get
                Return ResourceManager.GetString("NewUserBlankPassClose_form", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property NewUserBlankPassSaved_Ok() As String
            Get
                Return ResourceManager.GetString("NewUserBlankPassSaved_Ok", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property NewValue() As String
            Get
                Return ResourceManager.GetString("NewValue", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property NewZipCodeWarning() As String
            Get
                Return ResourceManager.GetString("NewZipCodeWarning", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property No() As String
            Get
                Return ResourceManager.GetString("No", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property NoBillSubRelationToShow() As String
            Get
                Return ResourceManager.GetString("NoBillSubRelationToShow", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property NoCameraDetected() As String
            Get
                Return ResourceManager.GetString("NoCameraDetected", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property NoDepartment() As String
            Get
                Return ResourceManager.GetString("NoDepartment", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property NoEmailForCustomerPleaseSpecifyMessage() As String
            Get
                Return ResourceManager.GetString("NoEmailForCustomerPleaseSpecifyMessage", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property None() As String
            Get
                Return ResourceManager.GetString("None", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property NoneFound() As String
            Get
                Return ResourceManager.GetString("NoneFound", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property NoneloggedIn() As String
            Get
                Return ResourceManager.GetString("NoneloggedIn", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property NoRegistersFound() As String
            Get
                Return ResourceManager.GetString("NoRegistersFound", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property NoRemindersReadyForParameter() As String
            Get
                Return ResourceManager.GetString("NoRemindersReadyForParameter", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property NoReminderToSend() As String
            Get
                Return ResourceManager.GetString("NoReminderToSend", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property NotAvailable() As String
            Get
                Return ResourceManager.GetString("NotAvailable", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property NotBillForTheCurrentSale() As String
            Get
                Return ResourceManager.GetString("NotBillForTheCurrentSale", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property NotConcernFound() As String
            Get
                Return ResourceManager.GetString("NotConcernFound", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property NotEntered() As String
            Get
                Return ResourceManager.GetString("NotEntered", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property NothingToCancel() As String
            Get
                Return ResourceManager.GetString("NothingToCancel", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property NotImpl() As String
            Get
                Return ResourceManager.GetString("NotImpl", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property NotPaid() As String
            Get
                Return ResourceManager.GetString("NotPaid", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property NotWeighted() As String
            Get
                Return ResourceManager.GetString("NotWeighted", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property NoUser() As String
            Get
                Return ResourceManager.GetString("NoUser", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property NoUserRole() As String
            Get
                Return ResourceManager.GetString("NoUserRole", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Number() As String
            Get
                Return ResourceManager.GetString("Number", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property NumberOfCopies() As String
            Get
                Return ResourceManager.GetString("NumberOfCopies", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property NumberOfExistingJournalsWithParameter() As String
            Get
                Return ResourceManager.GetString("NumberOfExistingJournalsWithParameter", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property NumberOfImagesActiveCamera() As String
            Get
                Return ResourceManager.GetString("NumberOfImagesActiveCamera", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property NumberOfRecentImagesActiveCamera() As String
            Get
                Return ResourceManager.GetString("NumberOfRecentImagesActiveCamera", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property NumOfDeptCollectionZero() As String
            Get
                Return ResourceManager.GetString("NumOfDeptCollectionZero", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property NumOfReminders() As String
            Get
                Return ResourceManager.GetString("NumOfReminders", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property NumOfSales() As String
            Get
                Return ResourceManager.GetString("NumOfSales", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property NumReminderEmailSent() As String
            Get
                Return ResourceManager.GetString("NumReminderEmailSent", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property NumReminderErrorEmail() As String
            Get
                Return ResourceManager.GetString("NumReminderErrorEmail", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property NumReminderErrorLetter() As String
            Get
                Return ResourceManager.GetString("NumReminderErrorLetter", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property NumReminderErrorSMS() As String
            Get
                Return ResourceManager.GetString("NumReminderErrorSMS", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property NumReminderLetterSent() As String
            Get
                Return ResourceManager.GetString("NumReminderLetterSent", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property NumReminderSMSSent() As String
            Get
                Return ResourceManager.GetString("NumReminderSMSSent", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Obliterated() As String
            Get
                Return ResourceManager.GetString("Obliterated", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ObliterateInformation() As String
            Get
                Return ResourceManager.GetString("ObliterateInformation", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ObliterationComplete() As String
            Get
                Return ResourceManager.GetString("ObliterationComplete", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property OfferGivenWithParameter() As String
            Get
                Return ResourceManager.GetString("OfferGivenWithParameter", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Old() As String
            Get
                Return ResourceManager.GetString("Old", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property OldValue() As String
            Get
                Return ResourceManager.GetString("OldValue", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property OnServer() As String
            Get
                Return ResourceManager.GetString("OnServer", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Open() As String
            Get
                Return ResourceManager.GetString("Open", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property OpenFileWithFileExtensionParameter() As String
            Get
                Return ResourceManager.GetString("OpenFileWithFileExtensionParameter", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property OpenJournalQuestion() As String
            Get
                Return ResourceManager.GetString("OpenJournalQuestion", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Operation() As String
            Get
                Return ResourceManager.GetString("Operation", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Ordertext() As String
            Get
                Return ResourceManager.GetString("Ordertext", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Organ() As String
            Get
                Return ResourceManager.GetString("Organ", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property OtherJournals() As String
            Get
                Return ResourceManager.GetString("OtherJournals", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property OverDueInterest() As String
            Get
                Return ResourceManager.GetString("OverDueInterest", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property OverdueNotice() As String
            Get
                Return ResourceManager.GetString("OverdueNotice", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Overnight() As String
            Get
                Return ResourceManager.GetString("Overnight", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Owner() As String
            Get
                Return ResourceManager.GetString("Owner", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property OwnerChanged() As String
            Get
                Return ResourceManager.GetString("OwnerChanged", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PageXOfY() As String
            Get
                Return ResourceManager.GetString("PageXOfY", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Paid() As String
            Get
                Return ResourceManager.GetString("Paid", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PasswordExpired() As String
            Get
                Return ResourceManager.GetString("PasswordExpired", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PathCgiHelpMsg() As String
            Get
                Return ResourceManager.GetString("PathCgiHelpMsg", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PayedDate() As String
            Get
                Return ResourceManager.GetString("PayedDate", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PayInfoDate() As String
            Get
                Return ResourceManager.GetString("PayInfoDate", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PayInfoTerm() As String
            Get
                Return ResourceManager.GetString("PayInfoTerm", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Payment() As String
            Get
                Return ResourceManager.GetString("Payment", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PaymentBillFound() As String
            Get
                Return ResourceManager.GetString("PaymentBillFound", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PaymentBillNotFound() As String
            Get
                Return ResourceManager.GetString("PaymentBillNotFound", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PaymentBillRemindedMessage() As String
            Get
                Return ResourceManager.GetString("PaymentBillRemindedMessage", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PaymentCreditAccountForInterestFeeMissing() As String
            Get
                Return ResourceManager.GetString("PaymentCreditAccountForInterestFeeMissing", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PaymentDateBeforeInvoiceDateWarning() As String
            Get
                Return ResourceManager.GetString("PaymentDateBeforeInvoiceDateWarning", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PaymentDateInFutureWarning() As String
            Get
                Return ResourceManager.GetString("PaymentDateInFutureWarning", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PaymentFoundBillNumber() As String
            Get
                Return ResourceManager.GetString("PaymentFoundBillNumber", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PaymentFoundStartsWith() As String
            Get
                Return ResourceManager.GetString("PaymentFoundStartsWith", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PaymentInterestFeeAlreadyEnteredMessage() As String
            Get
                Return ResourceManager.GetString("PaymentInterestFeeAlreadyEnteredMessage", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PaymentLoading() As String
            Get
                Return ResourceManager.GetString("PaymentLoading", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PaymentMethodEventTextBank() As String
            Get
                Return ResourceManager.GetString("PaymentMethodEventTextBank", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PaymentMethodEventTextCash() As String
            Get
                Return ResourceManager.GetString("PaymentMethodEventTextCash", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PaymentMethodEventTextCreditCard() As String
            Get
                Return ResourceManager.GetString("PaymentMethodEventTextCreditCard", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PaymentMethodEventTextLoss() As String
            Get
                Return ResourceManager.GetString("PaymentMethodEventTextLoss", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PaymentMethodEventTextPayLater() As String
            Get
                Return ResourceManager.GetString("PaymentMethodEventTextPayLater", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PaymentNoBillsBillNumber() As String
            Get
                Return ResourceManager.GetString("PaymentNoBillsBillNumber", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PaymentNoBillsStartsWith() As String
            Get
                Return ResourceManager.GetString("PaymentNoBillsStartsWith", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PaymentRegisteringPayment() As String
            Get
                Return ResourceManager.GetString("PaymentRegisteringPayment", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PaymentSearchingBillNumber() As String
            Get
                Return ResourceManager.GetString("PaymentSearchingBillNumber", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PaymentSearchingStartsWith() As String
            Get
                Return ResourceManager.GetString("PaymentSearchingStartsWith", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PayMethod() As String
            Get
                Return ResourceManager.GetString("PayMethod", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PayTerminal() As String
            Get
                Return ResourceManager.GetString("PayTerminal", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PayterminalActivatedAndEnabled() As String
            Get
                Return ResourceManager.GetString("PayterminalActivatedAndEnabled", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PayTerminalAdminText() As String
            Get
                Return ResourceManager.GetString("PayTerminalAdminText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PayterminalEnabledButNotForThisComputer() As String
            Get
                Return ResourceManager.GetString("PayterminalEnabledButNotForThisComputer", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PayterminalNotActivated() As String
            Get
                Return ResourceManager.GetString("PayterminalNotActivated", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PayTerminalSignatureHeadline() As String
            Get
                Return ResourceManager.GetString("PayTerminalSignatureHeadline", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PayTerminalSignatureText() As String
            Get
                Return ResourceManager.GetString("PayTerminalSignatureText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PayterminalTestMode() As String
            Get
                Return ResourceManager.GetString("PayterminalTestMode", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PercentPrMonth() As String
            Get
                Return ResourceManager.GetString("PercentPrMonth", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Period() As String
            Get
                Return ResourceManager.GetString("Period", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PleaseSelectSomethingToBill() As String
            Get
                Return ResourceManager.GetString("PleaseSelectSomethingToBill", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PleaseSelectSomethingToRemoveFromBill() As String
            Get
                Return ResourceManager.GetString("PleaseSelectSomethingToRemoveFromBill", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PointPriceActivated() As String
            Get
                Return ResourceManager.GetString("PointPriceActivated", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PopularDiagnosis() As String
            Get
                Return ResourceManager.GetString("PopularDiagnosis", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PredefinedReasons() As String
            Get
                Return ResourceManager.GetString("PredefinedReasons", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Prefixempty() As String
            Get
                Return ResourceManager.GetString("Prefixempty", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Prescription() As String
            Get
                Return ResourceManager.GetString("Prescription", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PretudingAmount() As String
            Get
                Return ResourceManager.GetString("PretudingAmount", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PreviousOwner() As String
            Get
                Return ResourceManager.GetString("PreviousOwner", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PriceJournalImplyDeadAnimal() As String
            Get
                Return ResourceManager.GetString("PriceJournalImplyDeadAnimal", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PricePointJournalAdjustPricesWarning() As String
            Get
                Return ResourceManager.GetString("PricePointJournalAdjustPricesWarning", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PricePointJournalAllMissingText() As String
            Get
                Return ResourceManager.GetString("PricePointJournalAllMissingText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PricePointJournalAllPointsMissing() As String
            Get
                Return ResourceManager.GetString("PricePointJournalAllPointsMissing", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PricePointJournalClearPointsWarning() As String
            Get
                Return ResourceManager.GetString("PricePointJournalClearPointsWarning", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PricePointJournalEquipmentMismatch() As String
            Get
                Return ResourceManager.GetString("PricePointJournalEquipmentMismatch", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PricePointJournalEquipmentMismatchText() As String
            Get
                Return ResourceManager.GetString("PricePointJournalEquipmentMismatchText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PricePointJournalEquipmentMissingText() As String
            Get
                Return ResourceManager.GetString("PricePointJournalEquipmentMissingText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PricePointJournalEquipmentPointsMissing() As String
            Get
                Return ResourceManager.GetString("PricePointJournalEquipmentPointsMissing", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PricePointJournalFeeMismatch() As String
            Get
                Return ResourceManager.GetString("PricePointJournalFeeMismatch", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PricePointJournalFeeMismatchText() As String
            Get
                Return ResourceManager.GetString("PricePointJournalFeeMismatchText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PricePointJournalFeeMissingText() As String
            Get
                Return ResourceManager.GetString("PricePointJournalFeeMissingText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PricePointJournalFeePointsMissing() As String
            Get
                Return ResourceManager.GetString("PricePointJournalFeePointsMissing", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PricePointJournalFirstTimeText() As String
            Get
                Return ResourceManager.GetString("PricePointJournalFirstTimeText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PricePointJournalMedicineMismatch() As String
            Get
                Return ResourceManager.GetString("PricePointJournalMedicineMismatch", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PricePointJournalMedicineMismatchText() As String
            Get
                Return ResourceManager.GetString("PricePointJournalMedicineMismatchText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PricePointJournalMedicineMissingText() As String
            Get
                Return ResourceManager.GetString("PricePointJournalMedicineMissingText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PricePointJournalMedicinePointsMissing() As String
            Get
                Return ResourceManager.GetString("PricePointJournalMedicinePointsMissing", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PricePointJournalMissingPointsWarning() As String
            Get
                Return ResourceManager.GetString("PricePointJournalMissingPointsWarning", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PricePointJournalRemovingPointsProgress() As String
            Get
                Return ResourceManager.GetString("PricePointJournalRemovingPointsProgress", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PricePointJournalValidatingProgress() As String
            Get
                Return ResourceManager.GetString("PricePointJournalValidatingProgress", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PricesUpdatedWithPercent() As String
            Get
                Return ResourceManager.GetString("PricesUpdatedWithPercent", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PrintBillRemindFinished() As String
            Get
                Return ResourceManager.GetString("PrintBillRemindFinished", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PrintConfirmation() As String
            Get
                Return ResourceManager.GetString("PrintConfirmation", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PrintedAndClosed() As String
            Get
                Return ResourceManager.GetString("PrintedAndClosed", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PrintExclamation() As String
            Get
                Return ResourceManager.GetString("PrintExclamation", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PrintingInvoiceProgressBarText() As String
            Get
                Return ResourceManager.GetString("PrintingInvoiceProgressBarText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PrintingInvoiceProgressBarTextWithParameter() As String
            Get
                Return ResourceManager.GetString("PrintingInvoiceProgressBarTextWithParameter", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PrintProgressBarText() As String
            Get
                Return ResourceManager.GetString("PrintProgressBarText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PrintText() As String
            Get
                Return ResourceManager.GetString("PrintText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ProdentaJournal() As String
            Get
                Return ResourceManager.GetString("ProdentaJournal", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TorriTixClinic() As String
            Get
                Return ResourceManager.GetString("TorriTixClinic", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TorriTixMarkablePictureEditControlMaximumNumberOfMarks() As String
            Get
                Return ResourceManager.GetString("TorriTixMarkablePictureEditControlMaximumNumberOfMarks", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property projection() As String
            Get
                Return ResourceManager.GetString("projection", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Radiology() As String
            Get
                Return ResourceManager.GetString("Radiology", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RadiologyAnamnesis() As String
            Get
                Return ResourceManager.GetString("RadiologyAnamnesis", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RadiologyClinicSerieIDMSG() As String
            Get
                Return ResourceManager.GetString("RadiologyClinicSerieIDMSG", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RadiologyClinSerIDErrorMsg() As String
            Get
                Return ResourceManager.GetString("RadiologyClinSerIDErrorMsg", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RadiologyDoYouWantToAddRadiologyNewRadiologyNumberToThisID() As String
            Get
                Return ResourceManager.GetString("RadiologyDoYouWantToAddRadiologyNewRadiologyNumberToThisID", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RadiologyImagesLink() As String
            Get
                Return ResourceManager.GetString("RadiologyImagesLink", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RadiologyJournalCheckIFClinicRadiologySerialIDAreSet() As String
            Get
                Return ResourceManager.GetString("RadiologyJournalCheckIFClinicRadiologySerialIDAreSet", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RadiologyJournalDoYouWantToLockTheRJToUser() As String
            Get
                Return ResourceManager.GetString("RadiologyJournalDoYouWantToLockTheRJToUser", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RadiologyJournalFAilInLockCheck() As String
            Get
                Return ResourceManager.GetString("RadiologyJournalFAilInLockCheck", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RadiologyJournalFinish() As String
            Get
                Return ResourceManager.GetString("RadiologyJournalFinish", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RadiologyJournalFinishRadiologyJournal() As String
            Get
                Return ResourceManager.GetString("RadiologyJournalFinishRadiologyJournal", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RadiologyJournalFocusNodeBeforePressN() As String
            Get
                Return ResourceManager.GetString("RadiologyJournalFocusNodeBeforePressN", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RadiologyJournalIsFinished() As String
            Get
                Return ResourceManager.GetString("RadiologyJournalIsFinished", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RadiologyJournalIsLocked() As String
            Get
                Return ResourceManager.GetString("RadiologyJournalIsLocked", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RadiologyJournalIsLockedBy() As String
            Get
                Return ResourceManager.GetString("RadiologyJournalIsLockedBy", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RadiologyJournalIsNOTLocked() As String
            Get
                Return ResourceManager.GetString("RadiologyJournalIsNOTLocked", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RadiologyJournalNewProjection() As String
            Get
                Return ResourceManager.GetString("RadiologyJournalNewProjection", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RadiologyJournalNewRadiologyJournal() As String
            Get
                Return ResourceManager.GetString("RadiologyJournalNewRadiologyJournal", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RadiologyJournalNr() As String
            Get
                Return ResourceManager.GetString("RadiologyJournalNr", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RadiologyJournalNumber() As String
            Get
                Return ResourceManager.GetString("RadiologyJournalNumber", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RadiologyJournalOpenFinish() As String
            Get
                Return ResourceManager.GetString("RadiologyJournalOpenFinish", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RadiologyJournalOpenForEdit() As String
            Get
                Return ResourceManager.GetString("RadiologyJournalOpenForEdit", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RadiologyJournalRequisitionOpenRadiologyJournal() As String
            Get
                Return ResourceManager.GetString("RadiologyJournalRequisitionOpenRadiologyJournal", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RadiologyJournalStatusDisplayDefault() As String
            Get
                Return ResourceManager.GetString("RadiologyJournalStatusDisplayDefault", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RadiologyMailBoxMsg() As String
            Get
                Return ResourceManager.GetString("RadiologyMailBoxMsg", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RadiologyNewProjectionToThisID() As String
            Get
                Return ResourceManager.GetString("RadiologyNewProjectionToThisID", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RadiologyNewRadiologyNumberToThisID() As String
            Get
                Return ResourceManager.GetString("RadiologyNewRadiologyNumberToThisID", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RadiologyNoModality() As String
            Get
                Return ResourceManager.GetString("RadiologyNoModality", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RadiologyOpenRadiologyjournalNow() As String
            Get
                Return ResourceManager.GetString("RadiologyOpenRadiologyjournalNow", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RadiologyPacsUrlMsg() As String
            Get
                Return ResourceManager.GetString("RadiologyPacsUrlMsg", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RadiologyProjectionErrormsg() As String
            Get
                Return ResourceManager.GetString("RadiologyProjectionErrormsg", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RadiologyReqLoadDataFromJournal() As String
            Get
                Return ResourceManager.GetString("RadiologyReqLoadDataFromJournal", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RadiologyReqText() As String
            Get
                Return ResourceManager.GetString("RadiologyReqText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RadiologyRequisitionCreateNewRadiologyJournal() As String
            Get
                Return ResourceManager.GetString("RadiologyRequisitionCreateNewRadiologyJournal", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RadiologyText() As String
            Get
                Return ResourceManager.GetString("RadiologyText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RadiologyTreeviewOption1() As String
            Get
                Return ResourceManager.GetString("RadiologyTreeviewOption1", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RadiologyTreeviewOption2() As String
            Get
                Return ResourceManager.GetString("RadiologyTreeviewOption2", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RadiologyTreeviewOption3() As String
            Get
                Return ResourceManager.GetString("RadiologyTreeviewOption3", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ReachedFirstJournalInSeries() As String
            Get
                Return ResourceManager.GetString("ReachedFirstJournalInSeries", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ReachedFirstSaleInSeries() As String
            Get
                Return ResourceManager.GetString("ReachedFirstSaleInSeries", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ReachedLastJournalInSeries() As String
            Get
                Return ResourceManager.GetString("ReachedLastJournalInSeries", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ReachedLastSaleInSeries() As String
            Get
                Return ResourceManager.GetString("ReachedLastSaleInSeries", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ReadAboutElectronicRequisitionsQuestion() As String
            Get
                Return ResourceManager.GetString("ReadAboutElectronicRequisitionsQuestion", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ReadAccess() As String
            Get
                Return ResourceManager.GetString("ReadAccess", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ReadyFor() As String
            Get
                Return ResourceManager.GetString("ReadyFor", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ReadyForPayment() As String
            Get
                Return ResourceManager.GetString("ReadyForPayment", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ReadyToPrint() As String
            Get
                Return ResourceManager.GetString("ReadyToPrint", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Receipt0Of1() As String
            Get
                Return ResourceManager.GetString("Receipt0Of1", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ReceiptBillJournalSaleNumberOfText() As String
            Get
                Return ResourceManager.GetString("ReceiptBillJournalSaleNumberOfText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ReceiptHistory() As String
            Get
                Return ResourceManager.GetString("ReceiptHistory", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RefreshText() As String
            Get
                Return ResourceManager.GetString("RefreshText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Registered() As String
            Get
                Return ResourceManager.GetString("Registered", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RegisteringPassw() As String
            Get
                Return ResourceManager.GetString("RegisteringPassw", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Reminded() As String
            Get
                Return ResourceManager.GetString("Reminded", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Reminder() As String
            Get
                Return ResourceManager.GetString("Reminder", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ReminderActiveUpdatedSuccessfulMessage() As String
            Get
                Return ResourceManager.GetString("ReminderActiveUpdatedSuccessfulMessage", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ReminderAskCheckForPassedMetInactivated() As String
            Get
                Return ResourceManager.GetString("ReminderAskCheckForPassedMetInactivated", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ReminderAskEdit() As String
            Get
                Return ResourceManager.GetString("ReminderAskEdit", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ReminderAttachToCurrentJournalQuestion() As String
            Get
                Return ResourceManager.GetString("ReminderAttachToCurrentJournalQuestion", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ReminderCancel() As String
            Get
                Return ResourceManager.GetString("ReminderCancel", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ReminderCancelCaption() As String
            Get
                Return ResourceManager.GetString("ReminderCancelCaption", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ReminderCheckForStatusChange() As String
            Get
                Return ResourceManager.GetString("ReminderCheckForStatusChange", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ReminderCleanUpTask() As String
            Get
                Return ResourceManager.GetString("ReminderCleanUpTask", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ReminderClear() As String
            Get
                Return ResourceManager.GetString("ReminderClear", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ReminderConsiderNextTreatmentDateAtAgeMessage() As String
            Get
                Return ResourceManager.GetString("ReminderConsiderNextTreatmentDateAtAgeMessage", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ReminderDaysToNextTreatmentChangedMessage() As String
            Get
                Return ResourceManager.GetString("ReminderDaysToNextTreatmentChangedMessage", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ReminderEmailText() As String
            Get
                Return ResourceManager.GetString("ReminderEmailText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ReminderExclamation() As String
            Get
                Return ResourceManager.GetString("ReminderExclamation", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ReminderFindThoseReady() As String
            Get
                Return ResourceManager.GetString("ReminderFindThoseReady", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ReminderFirstSearchDate() As String
            Get
                Return ResourceManager.GetString("ReminderFirstSearchDate", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ReminderForRemindersSent() As String
            Get
                Return ResourceManager.GetString("ReminderForRemindersSent", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ReminderGroupingOnCommunicationFormat() As String
            Get
                Return ResourceManager.GetString("ReminderGroupingOnCommunicationFormat", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ReminderIfYouSendThe() As String
            Get
                Return ResourceManager.GetString("ReminderIfYouSendThe", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ReminderInPeriod() As String
            Get
                Return ResourceManager.GetString("ReminderInPeriod", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ReminderLetter() As String
            Get
                Return ResourceManager.GetString("ReminderLetter", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ReminderLetterMergecodeString() As String
            Get
                Return ResourceManager.GetString("ReminderLetterMergecodeString", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ReminderLetterMissingReReminderLetterWarning() As String
            Get
                Return ResourceManager.GetString("ReminderLetterMissingReReminderLetterWarning", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ReminderLetterText() As String
            Get
                Return ResourceManager.GetString("ReminderLetterText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ReminderOrdinaryLetter() As String
            Get
                Return ResourceManager.GetString("ReminderOrdinaryLetter", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ReminderPrepareForPrinting() As String
            Get
                Return ResourceManager.GetString("ReminderPrepareForPrinting", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ReminderPrepareForSendingMustBeReexecuted() As String
            Get
                Return ResourceManager.GetString("ReminderPrepareForSendingMustBeReexecuted", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ReminderPrepareForSendingResult() As String
            Get
                Return ResourceManager.GetString("ReminderPrepareForSendingResult", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ReminderPrepareForSendingResultContinue() As String
            Get
                Return ResourceManager.GetString("ReminderPrepareForSendingResultContinue", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ReminderPrepareForSendingResultNothingToSend() As String
            Get
                Return ResourceManager.GetString("ReminderPrepareForSendingResultNothingToSend", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ReminderPrintLettersSuccessQuestion() As String
            Get
                Return ResourceManager.GetString("ReminderPrintLettersSuccessQuestion", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Reminders() As String
            Get
                Return ResourceManager.GetString("Reminders", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ReminderSearchNoMatchFound() As String
            Get
                Return ResourceManager.GetString("ReminderSearchNoMatchFound", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ReminderSendingEmailAndSms() As String
            Get
                Return ResourceManager.GetString("ReminderSendingEmailAndSms", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ReminderSMSText() As String
            Get
                Return ResourceManager.GetString("ReminderSMSText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ReminderStatusChangeToActiveQuestion() As String
            Get
                Return ResourceManager.GetString("ReminderStatusChangeToActiveQuestion", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ReminderStatusChangeToRemindedQuestion() As String
            Get
                Return ResourceManager.GetString("ReminderStatusChangeToRemindedQuestion", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ReminderSurveyInfo() As String
            Get
                Return ResourceManager.GetString("ReminderSurveyInfo", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ReminderSurveyService0() As String
            Get
                Return ResourceManager.GetString("ReminderSurveyService0", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ReminderSurveyService1() As String
            Get
                Return ResourceManager.GetString("ReminderSurveyService1", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ReminderSurveyService2() As String
            Get
                Return ResourceManager.GetString("ReminderSurveyService2", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ReminderSurveyService3() As String
            Get
                Return ResourceManager.GetString("ReminderSurveyService3", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ReminderSurveyService4() As String
            Get
                Return ResourceManager.GetString("ReminderSurveyService4", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ReminderSurveyService5() As String
            Get
                Return ResourceManager.GetString("ReminderSurveyService5", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ReminderSurveyTotal() As String
            Get
                Return ResourceManager.GetString("ReminderSurveyTotal", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ReminderTestAnimalName() As String
            Get
                Return ResourceManager.GetString("ReminderTestAnimalName", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ReminderTestAnimalSpecies() As String
            Get
                Return ResourceManager.GetString("ReminderTestAnimalSpecies", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ReminderTestProtectAgainst() As String
            Get
                Return ResourceManager.GetString("ReminderTestProtectAgainst", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ReminderTestTreatment() As String
            Get
                Return ResourceManager.GetString("ReminderTestTreatment", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ReminderTypeNotForAnimalSpecieWarning() As String
            Get
                Return ResourceManager.GetString("ReminderTypeNotForAnimalSpecieWarning", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ReminderWhoGot() As String
            Get
                Return ResourceManager.GetString("ReminderWhoGot", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ReminderWhoWillGet() As String
            Get
                Return ResourceManager.GetString("ReminderWhoWillGet", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ReportFooterPrintedFromStamp() As String
            Get
                Return ResourceManager.GetString("ReportFooterPrintedFromStamp", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ReReminded() As String
            Get
                Return ResourceManager.GetString("ReReminded", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ResponsibleUser() As String
            Get
                Return ResourceManager.GetString("ResponsibleUser", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ResponsibleUserSpecifiedNewJournal() As String
            Get
                Return ResourceManager.GetString("ResponsibleUserSpecifiedNewJournal", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RightClickForPayment() As String
            Get
                Return ResourceManager.GetString("RightClickForPayment", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Role() As String
            Get
                Return ResourceManager.GetString("Role", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RunPriceAdjust() As String
            Get
                Return ResourceManager.GetString("RunPriceAdjust", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Sale() As String
            Get
                Return ResourceManager.GetString("Sale", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Sales() As String
            Get
                Return ResourceManager.GetString("Sales", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Sample() As String
            Get
                Return ResourceManager.GetString("Sample", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Search() As String
            Get
                Return ResourceManager.GetString("Search", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SearchInfo() As String
            Get
                Return ResourceManager.GetString("SearchInfo", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Searching() As String
            Get
                Return ResourceManager.GetString("Searching", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SearchLongTime() As String
            Get
                Return ResourceManager.GetString("SearchLongTime", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SearchMax() As String
            Get
                Return ResourceManager.GetString("SearchMax", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SearchResultCountWithParameter() As String
            Get
                Return ResourceManager.GetString("SearchResultCountWithParameter", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SelectedDateBiggerThanCurrentDate() As String
            Get
                Return ResourceManager.GetString("SelectedDateBiggerThanCurrentDate", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SelectedDateOlderThan3Days() As String
            Get
                Return ResourceManager.GetString("SelectedDateOlderThan3Days", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SelectedYearDifferentFromCurrentYear() As String
            Get
                Return ResourceManager.GetString("SelectedYearDifferentFromCurrentYear", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SelectSomething() As String
            Get
                Return ResourceManager.GetString("SelectSomething", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SellingPrice() As String
            Get
                Return ResourceManager.GetString("SellingPrice", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SendEmail() As String
            Get
                Return ResourceManager.GetString("SendEmail", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SendReceiptByEmail() As String
            Get
                Return ResourceManager.GetString("SendReceiptByEmail", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SendToIDBaseQuestion() As String
            Get
                Return ResourceManager.GetString("SendToIDBaseQuestion", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SentralLabAnalysesMessage() As String
            Get
                Return ResourceManager.GetString("SentralLabAnalysesMessage", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Sex() As String
            Get
                Return ResourceManager.GetString("Sex", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ShowDetails() As String
            Get
                Return ResourceManager.GetString("ShowDetails", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ShowHideColumns() As String
            Get
                Return ResourceManager.GetString("ShowHideColumns", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SimpleJournalShow() As String
            Get
                Return ResourceManager.GetString("SimpleJournalShow", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SkilledDiagnosis() As String
            Get
                Return ResourceManager.GetString("SkilledDiagnosis", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SmadyrkrematorietMissingCustomerNumberMessage() As String
            Get
                Return ResourceManager.GetString("SmadyrkrematorietMissingCustomerNumberMessage", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Species() As String
            Get
                Return ResourceManager.GetString("Species", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SpeciesIsNotCatWarning() As String
            Get
                Return ResourceManager.GetString("SpeciesIsNotCatWarning", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SplashScreenChangingConnection() As String
            Get
                Return ResourceManager.GetString("SplashScreenChangingConnection", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SplashScreenCheckingDbVersion() As String
            Get
                Return ResourceManager.GetString("SplashScreenCheckingDbVersion", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SplashScreenCheckingLoggedInUser() As String
            Get
                Return ResourceManager.GetString("SplashScreenCheckingLoggedInUser", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SplashScreenCheckingProgramVersion() As String
            Get
                Return ResourceManager.GetString("SplashScreenCheckingProgramVersion", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SplashScreenConnectionFailed() As String
            Get
                Return ResourceManager.GetString("SplashScreenConnectionFailed", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SplashScreenConnectionSucceeded() As String
            Get
                Return ResourceManager.GetString("SplashScreenConnectionSucceeded", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SplashScreenDbUpToDate() As String
            Get
                Return ResourceManager.GetString("SplashScreenDbUpToDate", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SplashScreenLoggingOut() As String
            Get
                Return ResourceManager.GetString("SplashScreenLoggingOut", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SplashScreenSetTestModeConnection() As String
            Get
                Return ResourceManager.GetString("SplashScreenSetTestModeConnection", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SplashScreenStartingAgent() As String
            Get
                Return ResourceManager.GetString("SplashScreenStartingAgent", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SplashScreenStartingClinic() As String
            Get
                Return ResourceManager.GetString("SplashScreenStartingClinic", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SplashScreenStartingInWaitMessage() As String
            Get
                Return ResourceManager.GetString("SplashScreenStartingInWaitMessage", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SplashScreenTestingConnection() As String
            Get
                Return ResourceManager.GetString("SplashScreenTestingConnection", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SplashScreenUpdateDatabaseQuestion() As String
            Get
                Return ResourceManager.GetString("SplashScreenUpdateDatabaseQuestion", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SplashScreenUpgradingDatabaseProgress() As String
            Get
                Return ResourceManager.GetString("SplashScreenUpgradingDatabaseProgress", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SplashScreenWaiting() As String
            Get
                Return ResourceManager.GetString("SplashScreenWaiting", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SplashScreenWaitingForOtherClientToUpgrade() As String
            Get
                Return ResourceManager.GetString("SplashScreenWaitingForOtherClientToUpgrade", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property StartTorriTixPensionModule() As String
            Get
                Return ResourceManager.GetString("StartTorriTixPensionModule", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property StartUpgradeWithParameter() As String
            Get
                Return ResourceManager.GetString("StartUpgradeWithParameter", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property StatusBarRecords() As String
            Get
                Return ResourceManager.GetString("StatusBarRecords", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property StringAnd() As String
            Get
                Return ResourceManager.GetString("StringAnd", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SumDebitCredit() As String
            Get
                Return ResourceManager.GetString("SumDebitCredit", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SumExVatDisplayFormat() As String
            Get
                Return ResourceManager.GetString("SumExVatDisplayFormat", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SumInclSaleAndTaxes() As String
            Get
                Return ResourceManager.GetString("SumInclSaleAndTaxes", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SumInclTaxes() As String
            Get
                Return ResourceManager.GetString("SumInclTaxes", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SumInclVatDisplayFormat() As String
            Get
                Return ResourceManager.GetString("SumInclVatDisplayFormat", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SurveyConclusion() As String
            Get
                Return ResourceManager.GetString("SurveyConclusion", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SysAdm() As String
            Get
                Return ResourceManager.GetString("SysAdm", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SystemSettingsInternetFile() As String
            Get
                Return ResourceManager.GetString("SystemSettingsInternetFile", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SystemSettingsInternetFolder() As String
            Get
                Return ResourceManager.GetString("SystemSettingsInternetFolder", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SystemSettingsWait() As String
            Get
                Return ResourceManager.GetString("SystemSettingsWait", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Tasks() As String
            Get
                Return ResourceManager.GetString("Tasks", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TaskSubjectAnswerReceivedFrom() As String
            Get
                Return ResourceManager.GetString("TaskSubjectAnswerReceivedFrom", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TaxGroup() As String
            Get
                Return ResourceManager.GetString("TaxGroup", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TeleLabInvoiceQuestion() As String
            Get
                Return ResourceManager.GetString("TeleLabInvoiceQuestion", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TestcommunicationFailed() As String
            Get
                Return ResourceManager.GetString("TestcommunicationFailed", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TestcommunicationSuccessfull() As String
            Get
                Return ResourceManager.GetString("TestcommunicationSuccessfull", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TestConnectionSucceeded() As String
            Get
                Return ResourceManager.GetString("TestConnectionSucceeded", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TestCustomerAddress() As String
            Get
                Return ResourceManager.GetString("TestCustomerAddress", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TestCustomerName() As String
            Get
                Return ResourceManager.GetString("TestCustomerName", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TestCustomerZipCodeCity() As String
            Get
                Return ResourceManager.GetString("TestCustomerZipCodeCity", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Timeline() As String
            Get
                Return ResourceManager.GetString("Timeline", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TimeReservationConcurrencyMsg() As String
            Get
                Return ResourceManager.GetString("TimeReservationConcurrencyMsg", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TimereservationConnectToJournalQuestion() As String
            Get
                Return ResourceManager.GetString("TimereservationConnectToJournalQuestion", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TimeReservationRegistered() As String
            Get
                Return ResourceManager.GetString("TimeReservationRegistered", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TimeReservationResourceDefaultTimeQuestion() As String
            Get
                Return ResourceManager.GetString("TimeReservationResourceDefaultTimeQuestion", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ToDo() As String
            Get
                Return ResourceManager.GetString("ToDo", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ToLowerCaseText() As String
            Get
                Return ResourceManager.GetString("ToLowerCaseText", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ToPayment() As String
            Get
                Return ResourceManager.GetString("ToPayment", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TotalExVat() As String
            Get
                Return ResourceManager.GetString("TotalExVat", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TotalNewPayment() As String
            Get
                Return ResourceManager.GetString("TotalNewPayment", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TotalPayment() As String
            Get
                Return ResourceManager.GetString("TotalPayment", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TransferIDBaseDelivered() As String
            Get
                Return ResourceManager.GetString("TransferIDBaseDelivered", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TransferIDBaseFailed() As String
            Get
                Return ResourceManager.GetString("TransferIDBaseFailed", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Treatment() As String
            Get
                Return ResourceManager.GetString("Treatment", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property UndockMdiFormQuestion() As String
            Get
                Return ResourceManager.GetString("UndockMdiFormQuestion", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property UndoDone() As String
            Get
                Return ResourceManager.GetString("UndoDone", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property UnLockJournalQuestion() As String
            Get
                Return ResourceManager.GetString("UnLockJournalQuestion", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Update() As String
            Get
                Return ResourceManager.GetString("Update", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Updated() As String
            Get
                Return ResourceManager.GetString("Updated", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property UpdateJournal() As String
            Get
                Return ResourceManager.GetString("UpdateJournal", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property User() As String
            Get
                Return ResourceManager.GetString("User", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property UserChangeRefresh() As String
            Get
                Return ResourceManager.GetString("UserChangeRefresh", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property UserInstructions() As String
            Get
                Return ResourceManager.GetString("UserInstructions", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property UserIsLogged() As String
            Get
                Return ResourceManager.GetString("UserIsLogged", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property UserLoginFormClinicAutomatedLoginSystemMsg() As String
            Get
                Return ResourceManager.GetString("UserLoginFormClinicAutomatedLoginSystemMsg", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property UserLoginFormStartMsgWhenLDAPIsActive() As String
            Get
                Return ResourceManager.GetString("UserLoginFormStartMsgWhenLDAPIsActive", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property UserNoAccess() As String
            Get
                Return ResourceManager.GetString("UserNoAccess", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property UserRoleLabel() As String
            Get
                Return ResourceManager.GetString("UserRoleLabel", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property UserSetting() As String
            Get
                Return ResourceManager.GetString("UserSetting", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ValidatingWithParameter() As String
            Get
                Return ResourceManager.GetString("ValidatingWithParameter", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property VarFormCurrentFormNotSavedBeforeLoadingWarning() As String
            Get
                Return ResourceManager.GetString("VarFormCurrentFormNotSavedBeforeLoadingWarning", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property VarFormReloadDataQuestion() As String
            Get
                Return ResourceManager.GetString("VarFormReloadDataQuestion", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property VAT() As String
            Get
                Return ResourceManager.GetString("VAT", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property VersionDate() As String
            Get
                Return ResourceManager.GetString("VersionDate", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ViewJournal() As String
            Get
                Return ResourceManager.GetString("ViewJournal", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ViewJournalCreated() As String
            Get
                Return ResourceManager.GetString("ViewJournalCreated", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Warning() As String
            Get
                Return ResourceManager.GetString("Warning", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Week() As String
            Get
                Return ResourceManager.GetString("Week", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Weight() As String
            Get
                Return ResourceManager.GetString("Weight", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WithError() As String
            Get
                Return ResourceManager.GetString("WithError", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WorkTimeAutomaticallyCreatedInfo() As String
            Get
                Return ResourceManager.GetString("WorkTimeAutomaticallyCreatedInfo", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WorkWeek() As String
            Get
                Return ResourceManager.GetString("WorkWeek", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WrongPass() As String
            Get
                Return ResourceManager.GetString("WrongPass", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WrongPassOrUserName() As String
            Get
                Return ResourceManager.GetString("WrongPassOrUserName", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Ws001ClientGetAnswerNewJournalProgressMessage() As String
            Get
                Return ResourceManager.GetString("Ws001ClientGetAnswerNewJournalProgressMessage", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WsLogCodeTextAnswerList() As String
            Get
                Return ResourceManager.GetString("WsLogCodeTextAnswerList", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WsLogCodeTextDeliverTraffic() As String
            Get
                Return ResourceManager.GetString("WsLogCodeTextDeliverTraffic", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WsLogCodeTextErrorGet() As String
            Get
                Return ResourceManager.GetString("WsLogCodeTextErrorGet", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WsLogCodeTextErrorPartlySuccess() As String
            Get
                Return ResourceManager.GetString("WsLogCodeTextErrorPartlySuccess", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WsLogCodeTextGetTraffic() As String
            Get
                Return ResourceManager.GetString("WsLogCodeTextGetTraffic", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WsLogCodeTextGraphic() As String
            Get
                Return ResourceManager.GetString("WsLogCodeTextGraphic", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WsLogCodeTextIsStopped() As String
            Get
                Return ResourceManager.GetString("WsLogCodeTextIsStopped", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WsLogCodeTextLookForSalePrice() As String
            Get
                Return ResourceManager.GetString("WsLogCodeTextLookForSalePrice", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WsLogCodeTextNothingToDo() As String
            Get
                Return ResourceManager.GetString("WsLogCodeTextNothingToDo", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WsLogCodeTextParameter() As String
            Get
                Return ResourceManager.GetString("WsLogCodeTextParameter", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WsLogCodeTextProfile() As String
            Get
                Return ResourceManager.GetString("WsLogCodeTextProfile", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WsLogCodeTextSalePriceUpdate() As String
            Get
                Return ResourceManager.GetString("WsLogCodeTextSalePriceUpdate", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WsLogCodeTextServerTime() As String
            Get
                Return ResourceManager.GetString("WsLogCodeTextServerTime", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WsLogCodeTextSuccess() As String
            Get
                Return ResourceManager.GetString("WsLogCodeTextSuccess", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WsLogCodeTextTime() As String
            Get
                Return ResourceManager.GetString("WsLogCodeTextTime", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WsLogCodeTextUser() As String
            Get
                Return ResourceManager.GetString("WsLogCodeTextUser", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Yes() As String
            Get
                Return ResourceManager.GetString("Yes", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Zip() As String
            Get
                Return ResourceManager.GetString("Zip", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
