Option Strict On
Option Explicit On


Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Class ErrorsRes

        Private Shared resourceMan As Global.System.Resources.ResourceManager

        Private Shared resourceCulture As Global.System.Globalization.CultureInfo

        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
        Friend Sub New()
            MyBase.New()
        End Sub

        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("TorriTix.Common.Resources.ErrorsRes", GetType(ErrorsRes).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        Friend Shared ReadOnly Property AccountClientBankAccountNoDefault() As String
            Get
                Return ResourceManager.GetString("AccountClientBankAccountNoDefault", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AccountClientForSaleNotFound() As String
            Get
                Return ResourceManager.GetString("AccountClientForSaleNotFound", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AccountClientNotSelected() As String
            Get
                Return ResourceManager.GetString("AccountClientNotSelected", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AccountClientRequired() As String
            Get
                Return ResourceManager.GetString("AccountClientRequired", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AccountEquipmentRequired() As String
            Get
                Return ResourceManager.GetString("AccountEquipmentRequired", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AccountFeeRequired() As String
            Get
                Return ResourceManager.GetString("AccountFeeRequired", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AccountMedicineRequired() As String
            Get
                Return ResourceManager.GetString("AccountMedicineRequired", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AccountNumberRequired() As String
            Get
                Return ResourceManager.GetString("AccountNumberRequired", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AccountRequiredPriceNotNull() As String
            Get
                Return ResourceManager.GetString("AccountRequiredPriceNotNull", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AccountsClientRequired() As String
            Get
                Return ResourceManager.GetString("AccountsClientRequired", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AccountsExportLock() As String
            Get
                Return ResourceManager.GetString("AccountsExportLock", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AccountsExportMissing() As String
            Get
                Return ResourceManager.GetString("AccountsExportMissing", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AccountTypeForClientDoesntExist() As String
            Get
                Return ResourceManager.GetString("AccountTypeForClientDoesntExist", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ActiveVATPeriodAlreadyExist() As String
            Get
                Return ResourceManager.GetString("ActiveVATPeriodAlreadyExist", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AddArticleBeforeChoosePaymentType() As String
            Get
                Return ResourceManager.GetString("AddArticleBeforeChoosePaymentType", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AddBillLineWithoutReceivable() As String
            Get
                Return ResourceManager.GetString("AddBillLineWithoutReceivable", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AddressDeleteErrorJournalSummary() As String
            Get
                Return ResourceManager.GetString("AddressDeleteErrorJournalSummary", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AddressRequired() As String
            Get
                Return ResourceManager.GetString("AddressRequired", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AdvancedSearchExecuteQueryError() As String
            Get
                Return ResourceManager.GetString("AdvancedSearchExecuteQueryError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AdvancedSearchNameRequired() As String
            Get
                Return ResourceManager.GetString("AdvancedSearchNameRequired", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AdvancedSearchQueryRequired() As String
            Get
                Return ResourceManager.GetString("AdvancedSearchQueryRequired", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AdvancedSerachInvalidQueryError() As String
            Get
                Return ResourceManager.GetString("AdvancedSerachInvalidQueryError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AmountMustBeSmallerThanClaim() As String
            Get
                Return ResourceManager.GetString("AmountMustBeSmallerThanClaim", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AnimalCanNotDeleteCustomer() As String
            Get
                Return ResourceManager.GetString("AnimalCanNotDeleteCustomer", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AnimalCustomerRequired() As String
            Get
                Return ResourceManager.GetString("AnimalCustomerRequired", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AnimalNameExists() As String
            Get
                Return ResourceManager.GetString("AnimalNameExists", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AnimalNameRequired() As String
            Get
                Return ResourceManager.GetString("AnimalNameRequired", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AnimalNotBorn() As String
            Get
                Return ResourceManager.GetString("AnimalNotBorn", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AnimalNotFound() As String
            Get
                Return ResourceManager.GetString("AnimalNotFound", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AnimalRequired() As String
            Get
                Return ResourceManager.GetString("AnimalRequired", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AnimalToOld() As String
            Get
                Return ResourceManager.GetString("AnimalToOld", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AppName2() As String
            Get
                Return ResourceManager.GetString("AppName2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AppointmentCannotBeDeletedWhenJournalIsCreated() As String
            Get
                Return ResourceManager.GetString("AppointmentCannotBeDeletedWhenJournalIsCreated", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BarcodeNotFound() As String
            Get
                Return ResourceManager.GetString("BarcodeNotFound", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BillClosedUseWizardToOpen() As String
            Get
                Return ResourceManager.GetString("BillClosedUseWizardToOpen", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BillDifferenceDebitCredit() As String
            Get
                Return ResourceManager.GetString("BillDifferenceDebitCredit", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BillDoesntExists() As String
            Get
                Return ResourceManager.GetString("BillDoesntExists", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BillDragAccountClientDepartment() As String
            Get
                Return ResourceManager.GetString("BillDragAccountClientDepartment", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BillDragToExported() As String
            Get
                Return ResourceManager.GetString("BillDragToExported", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BillDragToSame() As String
            Get
                Return ResourceManager.GetString("BillDragToSame", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BillIsAlreadyInvoiced() As String
            Get
                Return ResourceManager.GetString("BillIsAlreadyInvoiced", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BillIsClosed() As String
            Get
                Return ResourceManager.GetString("BillIsClosed", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BillMarkedAsClosed() As String
            Get
                Return ResourceManager.GetString("BillMarkedAsClosed", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BillMustHaveStatusReady() As String
            Get
                Return ResourceManager.GetString("BillMustHaveStatusReady", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BillNotFound() As String
            Get
                Return ResourceManager.GetString("BillNotFound", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BillNothingToPay() As String
            Get
                Return ResourceManager.GetString("BillNothingToPay", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BillNotSelectedBeforePrintingReceipt() As String
            Get
                Return ResourceManager.GetString("BillNotSelectedBeforePrintingReceipt", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BillPayCashNotAllowed() As String
            Get
                Return ResourceManager.GetString("BillPayCashNotAllowed", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BillsCanNotDeleteCustomer() As String
            Get
                Return ResourceManager.GetString("BillsCanNotDeleteCustomer", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BillSearchPrintLimit() As String
            Get
                Return ResourceManager.GetString("BillSearchPrintLimit", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BillStatusClosedWhenPaying() As String
            Get
                Return ResourceManager.GetString("BillStatusClosedWhenPaying", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BillStatusMustBeNew() As String
            Get
                Return ResourceManager.GetString("BillStatusMustBeNew", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BillSubDragToDifferentAccountNo() As String
            Get
                Return ResourceManager.GetString("BillSubDragToDifferentAccountNo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BillSubDragToDifferentJournal() As String
            Get
                Return ResourceManager.GetString("BillSubDragToDifferentJournal", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BillSubDragToDifferentText() As String
            Get
                Return ResourceManager.GetString("BillSubDragToDifferentText", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BillSubDragToSame() As String
            Get
                Return ResourceManager.GetString("BillSubDragToSame", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BillSubExportedForMoving() As String
            Get
                Return ResourceManager.GetString("BillSubExportedForMoving", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BillSubExportedForPayment() As String
            Get
                Return ResourceManager.GetString("BillSubExportedForPayment", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BillSubExportedMove() As String
            Get
                Return ResourceManager.GetString("BillSubExportedMove", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BillWizardAmountDifference() As String
            Get
                Return ResourceManager.GetString("BillWizardAmountDifference", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BillWizardCreditCardTerminal() As String
            Get
                Return ResourceManager.GetString("BillWizardCreditCardTerminal", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BillWizardLegalPartPayment() As String
            Get
                Return ResourceManager.GetString("BillWizardLegalPartPayment", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BillWizardOpenStatus() As String
            Get
                Return ResourceManager.GetString("BillWizardOpenStatus", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BillWizardPartPaymentNegative() As String
            Get
                Return ResourceManager.GetString("BillWizardPartPaymentNegative", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BreedAndSpeciesRequiered() As String
            Get
                Return ResourceManager.GetString("BreedAndSpeciesRequiered", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BreedCodeNull() As String
            Get
                Return ResourceManager.GetString("BreedCodeNull", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CancelationFailed() As String
            Get
                Return ResourceManager.GetString("CancelationFailed", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CancelCustomerRequired() As String
            Get
                Return ResourceManager.GetString("CancelCustomerRequired", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CancelDateRequired() As String
            Get
                Return ResourceManager.GetString("CancelDateRequired", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CannotAddItemsToClosedBill() As String
            Get
                Return ResourceManager.GetString("CannotAddItemsToClosedBill", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CanNotChangeAnimalInJournal() As String
            Get
                Return ResourceManager.GetString("CanNotChangeAnimalInJournal", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CanNotChangeCustomerInJournal() As String
            Get
                Return ResourceManager.GetString("CanNotChangeCustomerInJournal", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CanNotChangeDateInJournal() As String
            Get
                Return ResourceManager.GetString("CanNotChangeDateInJournal", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CanNotChangeDepartmentInJournal() As String
            Get
                Return ResourceManager.GetString("CanNotChangeDepartmentInJournal", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CanNotChangeIndependentJrn() As String
            Get
                Return ResourceManager.GetString("CanNotChangeIndependentJrn", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CanNotChangeRate() As String
            Get
                Return ResourceManager.GetString("CanNotChangeRate", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CanNotChangeSpeciesBreed() As String
            Get
                Return ResourceManager.GetString("CanNotChangeSpeciesBreed", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CanNotChangeUnlessLatestPeriod() As String
            Get
                Return ResourceManager.GetString("CanNotChangeUnlessLatestPeriod", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CanNotCloseDepartment() As String
            Get
                Return ResourceManager.GetString("CanNotCloseDepartment", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CannotCreateInvoiceForQuickSaleCustomer() As String
            Get
                Return ResourceManager.GetString("CannotCreateInvoiceForQuickSaleCustomer", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CanNotDeleteAnimal() As String
            Get
                Return ResourceManager.GetString("CanNotDeleteAnimal", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CanNotDeleteAnimalIDRegistered() As String
            Get
                Return ResourceManager.GetString("CanNotDeleteAnimalIDRegistered", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CannotDeleteBecauseOfRelatedRecords() As String
            Get
                Return ResourceManager.GetString("CannotDeleteBecauseOfRelatedRecords", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CanNotDeleteClinic() As String
            Get
                Return ResourceManager.GetString("CanNotDeleteClinic", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CanNotDeleteNotLatestVATGroupPeriod() As String
            Get
                Return ResourceManager.GetString("CanNotDeleteNotLatestVATGroupPeriod", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CanNotDeleteSale() As String
            Get
                Return ResourceManager.GetString("CanNotDeleteSale", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CannotDeleteSystemDefinedTimeReservationStatus() As String
            Get
                Return ResourceManager.GetString("CannotDeleteSystemDefinedTimeReservationStatus", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CannotFindOpenJournalWithCustomer() As String
            Get
                Return ResourceManager.GetString("CannotFindOpenJournalWithCustomer", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CanNotFinishJournalWrittenByStudent() As String
            Get
                Return ResourceManager.GetString("CanNotFinishJournalWrittenByStudent", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CanNotJoinOwners() As String
            Get
                Return ResourceManager.GetString("CanNotJoinOwners", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CanNotShowInReceipt() As String
            Get
                Return ResourceManager.GetString("CanNotShowInReceipt", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CanNotShowInReceiptContactType() As String
            Get
                Return ResourceManager.GetString("CanNotShowInReceiptContactType", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ChangeCustomerSale() As String
            Get
                Return ResourceManager.GetString("ChangeCustomerSale", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CheckedOnlyOnce() As String
            Get
                Return ResourceManager.GetString("CheckedOnlyOnce", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CityTooLong() As String
            Get
                Return ResourceManager.GetString("CityTooLong", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ClinicNameRequired() As String
            Get
                Return ResourceManager.GetString("ClinicNameRequired", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ClinicRequired() As String
            Get
                Return ResourceManager.GetString("ClinicRequired", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CollectionJournalIDRequired() As String
            Get
                Return ResourceManager.GetString("CollectionJournalIDRequired", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CollectionJournalMissing() As String
            Get
                Return ResourceManager.GetString("CollectionJournalMissing", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CollectionTypeCannotBeChanged() As String
            Get
                Return ResourceManager.GetString("CollectionTypeCannotBeChanged", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ConfirmedByPayTerminal() As String
            Get
                Return ResourceManager.GetString("ConfirmedByPayTerminal", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ConfirmPassword() As String
            Get
                Return ResourceManager.GetString("ConfirmPassword", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ConnectedForms() As String
            Get
                Return ResourceManager.GetString("ConnectedForms", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ConnectionInternetFeil() As String
            Get
                Return ResourceManager.GetString("ConnectionInternetFeil", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ConsernRequired() As String
            Get
                Return ResourceManager.GetString("ConsernRequired", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ContactTypeRequired() As String
            Get
                Return ResourceManager.GetString("ContactTypeRequired", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ContactValueRequired() As String
            Get
                Return ResourceManager.GetString("ContactValueRequired", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CouldNotFindOfferRow() As String
            Get
                Return ResourceManager.GetString("CouldNotFindOfferRow", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CreateJournalHelpRowError() As String
            Get
                Return ResourceManager.GetString("CreateJournalHelpRowError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CreditClaimAccountNotSet() As String
            Get
                Return ResourceManager.GetString("CreditClaimAccountNotSet", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CremationCodeLength() As String
            Get
                Return ResourceManager.GetString("CremationCodeLength", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CustomerNotSelected() As String
            Get
                Return ResourceManager.GetString("CustomerNotSelected", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CustomerNumberMissing() As String
            Get
                Return ResourceManager.GetString("CustomerNumberMissing", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CustomerRequired() As String
            Get
                Return ResourceManager.GetString("CustomerRequired", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DateFromNotSelected() As String
            Get
                Return ResourceManager.GetString("DateFromNotSelected", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DateOrTimeRequired() As String
            Get
                Return ResourceManager.GetString("DateOrTimeRequired", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DateOutOfRange() As String
            Get
                Return ResourceManager.GetString("DateOutOfRange", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DateRequired() As String
            Get
                Return ResourceManager.GetString("DateRequired", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DateToEarlierThanDateFrom() As String
            Get
                Return ResourceManager.GetString("DateToEarlierThanDateFrom", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DateToNotSelected() As String
            Get
                Return ResourceManager.GetString("DateToNotSelected", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DefaultAccountCanNotBeSelected() As String
            Get
                Return ResourceManager.GetString("DefaultAccountCanNotBeSelected", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DefaultCardCanNotBeSelected() As String
            Get
                Return ResourceManager.GetString("DefaultCardCanNotBeSelected", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DefaultCardHasNoName() As String
            Get
                Return ResourceManager.GetString("DefaultCardHasNoName", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DefaultEmailSenderAddressNotSet() As String
            Get
                Return ResourceManager.GetString("DefaultEmailSenderAddressNotSet", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DefaultRoundAccountMissing() As String
            Get
                Return ResourceManager.GetString("DefaultRoundAccountMissing", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DeleteAppointment() As String
            Get
                Return ResourceManager.GetString("DeleteAppointment", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DeletedRecordMustBeSelected() As String
            Get
                Return ResourceManager.GetString("DeletedRecordMustBeSelected", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DepartmentNameRequired() As String
            Get
                Return ResourceManager.GetString("DepartmentNameRequired", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DepartmentRequired() As String
            Get
                Return ResourceManager.GetString("DepartmentRequired", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DifferenceIDNumberConfirm() As String
            Get
                Return ResourceManager.GetString("DifferenceIDNumberConfirm", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DiscountOutOfRange() As String
            Get
                Return ResourceManager.GetString("DiscountOutOfRange", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DiscountRequired() As String
            Get
                Return ResourceManager.GetString("DiscountRequired", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DragNodeWrongAccountType() As String
            Get
                Return ResourceManager.GetString("DragNodeWrongAccountType", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DymoLabelWriterNotinstalled() As String
            Get
                Return ResourceManager.GetString("DymoLabelWriterNotinstalled", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EmailNotSentError() As String
            Get
                Return ResourceManager.GetString("EmailNotSentError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EmailNotSentErrorWithParameter() As String
            Get
                Return ResourceManager.GetString("EmailNotSentErrorWithParameter", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EmailSenderAddressMissingError() As String
            Get
                Return ResourceManager.GetString("EmailSenderAddressMissingError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EndLessThanStart() As String
            Get
                Return ResourceManager.GetString("EndLessThanStart", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ErrorDecryptingConnectionString() As String
            Get
                Return ResourceManager.GetString("ErrorDecryptingConnectionString", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ExportAccountMissing() As String
            Get
                Return ResourceManager.GetString("ExportAccountMissing", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ExportGridDataIllegalFileTypeError() As String
            Get
                Return ResourceManager.GetString("ExportGridDataIllegalFileTypeError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ExportGridDataNoExportFileError() As String
            Get
                Return ResourceManager.GetString("ExportGridDataNoExportFileError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ExportGridDataNothingToExportError() As String
            Get
                Return ResourceManager.GetString("ExportGridDataNothingToExportError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ExportPathMissing() As String
            Get
                Return ResourceManager.GetString("ExportPathMissing", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ExportTypeMissing() As String
            Get
                Return ResourceManager.GetString("ExportTypeMissing", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FeilEmailFormat() As String
            Get
                Return ResourceManager.GetString("FeilEmailFormat", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FeilTelephoneFormat() As String
            Get
                Return ResourceManager.GetString("FeilTelephoneFormat", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FieldRequired() As String
            Get
                Return ResourceManager.GetString("FieldRequired", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FileDoNotExistError() As String
            Get
                Return ResourceManager.GetString("FileDoNotExistError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FillCustomer() As String
            Get
                Return ResourceManager.GetString("FillCustomer", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FirstNameRequired() As String
            Get
                Return ResourceManager.GetString("FirstNameRequired", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FormNameRequired() As String
            Get
                Return ResourceManager.GetString("FormNameRequired", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FormsNotClosedAutomaticallyError() As String
            Get
                Return ResourceManager.GetString("FormsNotClosedAutomaticallyError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GridDragDropNotOfSameType() As String
            Get
                Return ResourceManager.GetString("GridDragDropNotOfSameType", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IDChipNoUnique() As String
            Get
                Return ResourceManager.GetString("IDChipNoUnique", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IDChipUsername() As String
            Get
                Return ResourceManager.GetString("IDChipUsername", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IDRegistrationNumber() As String
            Get
                Return ResourceManager.GetString("IDRegistrationNumber", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IDRegistrationNumberLength() As String
            Get
                Return ResourceManager.GetString("IDRegistrationNumberLength", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property InsuranceCompanyExist() As String
            Get
                Return ResourceManager.GetString("InsuranceCompanyExist", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property InsuranceCompanyRequired() As String
            Get
                Return ResourceManager.GetString("InsuranceCompanyRequired", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property InvalidAccountClient() As String
            Get
                Return ResourceManager.GetString("InvalidAccountClient", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property InvalidBalanceValue() As String
            Get
                Return ResourceManager.GetString("InvalidBalanceValue", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property InvalidConnectionString() As String
            Get
                Return ResourceManager.GetString("InvalidConnectionString", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property InvalidCustomer() As String
            Get
                Return ResourceManager.GetString("InvalidCustomer", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property InvalidDate() As String
            Get
                Return ResourceManager.GetString("InvalidDate", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property InvalidValue() As String
            Get
                Return ResourceManager.GetString("InvalidValue", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property InvalidValueTypeDouble() As String
            Get
                Return ResourceManager.GetString("InvalidValueTypeDouble", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property InvalidValueTypeInteger() As String
            Get
                Return ResourceManager.GetString("InvalidValueTypeInteger", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property InvoiceAccountBankRequired() As String
            Get
                Return ResourceManager.GetString("InvoiceAccountBankRequired", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property InvoiceAlreadyExists() As String
            Get
                Return ResourceManager.GetString("InvoiceAlreadyExists", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property InvoiceDateNewerThanLatest() As String
            Get
                Return ResourceManager.GetString("InvoiceDateNewerThanLatest", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property InvoiceDateRequired() As String
            Get
                Return ResourceManager.GetString("InvoiceDateRequired", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property InvoiceDueDateRequired() As String
            Get
                Return ResourceManager.GetString("InvoiceDueDateRequired", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property InvoiceFeeRequired() As String
            Get
                Return ResourceManager.GetString("InvoiceFeeRequired", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property InvoiceGenerateNoBillsFound() As String
            Get
                Return ResourceManager.GetString("InvoiceGenerateNoBillsFound", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property InvoiceNotFoundForGivenAccount() As String
            Get
                Return ResourceManager.GetString("InvoiceNotFoundForGivenAccount", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property InvoiceNotFoundOnGivenDate() As String
            Get
                Return ResourceManager.GetString("InvoiceNotFoundOnGivenDate", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property InvoiceNumberRequired() As String
            Get
                Return ResourceManager.GetString("InvoiceNumberRequired", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ItemNameRequired() As String
            Get
                Return ResourceManager.GetString("ItemNameRequired", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ItemNameTooLong() As String
            Get
                Return ResourceManager.GetString("ItemNameTooLong", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ItemNeeded() As String
            Get
                Return ResourceManager.GetString("ItemNeeded", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ItemRequired() As String
            Get
                Return ResourceManager.GetString("ItemRequired", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property JournalAdvancedNoJournalSelected() As String
            Get
                Return ResourceManager.GetString("JournalAdvancedNoJournalSelected", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property JournalAlreadyBilled() As String
            Get
                Return ResourceManager.GetString("JournalAlreadyBilled", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property JournalAlreadyCreated() As String
            Get
                Return ResourceManager.GetString("JournalAlreadyCreated", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property JournalDeleteNotLastInSeries() As String
            Get
                Return ResourceManager.GetString("JournalDeleteNotLastInSeries", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property JournalDeleteRelatedRecords() As String
            Get
                Return ResourceManager.GetString("JournalDeleteRelatedRecords", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property JournalNoLongerExists() As String
            Get
                Return ResourceManager.GetString("JournalNoLongerExists", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property JournalNotFound() As String
            Get
                Return ResourceManager.GetString("JournalNotFound", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property JournalNotLoadedBeforeCaseSummary() As String
            Get
                Return ResourceManager.GetString("JournalNotLoadedBeforeCaseSummary", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property JournalNotSavedBeforeCaseSummary() As String
            Get
                Return ResourceManager.GetString("JournalNotSavedBeforeCaseSummary", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property JournalsCanNotDeleteCustomer() As String
            Get
                Return ResourceManager.GetString("JournalsCanNotDeleteCustomer", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property JournalStatusEnumMissing() As String
            Get
                Return ResourceManager.GetString("JournalStatusEnumMissing", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property JournalSummaryPrintOwnerIdNullError() As String
            Get
                Return ResourceManager.GetString("JournalSummaryPrintOwnerIdNullError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property JournalToAttachToIsMissing() As String
            Get
                Return ResourceManager.GetString("JournalToAttachToIsMissing", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property JrnNoRequired() As String
            Get
                Return ResourceManager.GetString("JrnNoRequired", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LastNameRequired() As String
            Get
                Return ResourceManager.GetString("LastNameRequired", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LedgerMustBeSameAsCreditCardName() As String
            Get
                Return ResourceManager.GetString("LedgerMustBeSameAsCreditCardName", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LengthAccountNumber() As String
            Get
                Return ResourceManager.GetString("LengthAccountNumber", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LetterTypeRequired() As String
            Get
                Return ResourceManager.GetString("LetterTypeRequired", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LineNotDeleted() As String
            Get
                Return ResourceManager.GetString("LineNotDeleted", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LinesMustBeDeletedToDeleteJournal() As String
            Get
                Return ResourceManager.GetString("LinesMustBeDeletedToDeleteJournal", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MailMergeNoCustomerIdFoundError() As String
            Get
                Return ResourceManager.GetString("MailMergeNoCustomerIdFoundError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MailMergeNoDataError() As String
            Get
                Return ResourceManager.GetString("MailMergeNoDataError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Max30DaysInterval() As String
            Get
                Return ResourceManager.GetString("Max30DaysInterval", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MediaFormMediaContentNotSet() As String
            Get
                Return ResourceManager.GetString("MediaFormMediaContentNotSet", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MedicinePriceNull() As String
            Get
                Return ResourceManager.GetString("MedicinePriceNull", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MissingUpgradeStepNumber() As String
            Get
                Return ResourceManager.GetString("MissingUpgradeStepNumber", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MoveNodeWrongType() As String
            Get
                Return ResourceManager.GetString("MoveNodeWrongType", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NameAndDepartmentRequired() As String
            Get
                Return ResourceManager.GetString("NameAndDepartmentRequired", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NameExists() As String
            Get
                Return ResourceManager.GetString("NameExists", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NameRequired() As String
            Get
                Return ResourceManager.GetString("NameRequired", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NewNameRequired() As String
            Get
                Return ResourceManager.GetString("NewNameRequired", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NextTreatmentRequired() As String
            Get
                Return ResourceManager.GetString("NextTreatmentRequired", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NoActiveAnimal() As String
            Get
                Return ResourceManager.GetString("NoActiveAnimal", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NoAnimalWithSameName() As String
            Get
                Return ResourceManager.GetString("NoAnimalWithSameName", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NoAvailableBill() As String
            Get
                Return ResourceManager.GetString("NoAvailableBill", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NoCustomerSelected() As String
            Get
                Return ResourceManager.GetString("NoCustomerSelected", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NoDefaultCardSelected() As String
            Get
                Return ResourceManager.GetString("NoDefaultCardSelected", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NoDefaultTaxGroupForFee() As String
            Get
                Return ResourceManager.GetString("NoDefaultTaxGroupForFee", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NoDefaultTaxGroupForMedicine() As String
            Get
                Return ResourceManager.GetString("NoDefaultTaxGroupForMedicine", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NoDefaultTaxGroupForSale() As String
            Get
                Return ResourceManager.GetString("NoDefaultTaxGroupForSale", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NoDepartment() As String
            Get
                Return ResourceManager.GetString("NoDepartment", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NoDuplicate() As String
            Get
                Return ResourceManager.GetString("NoDuplicate", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NoImportFileSelectedError() As String
            Get
                Return ResourceManager.GetString("NoImportFileSelectedError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NoJournalSelected() As String
            Get
                Return ResourceManager.GetString("NoJournalSelected", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NoRadiologyMailBox() As String
            Get
                Return ResourceManager.GetString("NoRadiologyMailBox", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NoSaleWithId() As String
            Get
                Return ResourceManager.GetString("NoSaleWithId", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NoTaxRateForGroupAndPeriod() As String
            Get
                Return ResourceManager.GetString("NoTaxRateForGroupAndPeriod", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NotLoginBeforCloseForm() As String
            Get
                Return ResourceManager.GetString("NotLoginBeforCloseForm", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NumberExists() As String
            Get
                Return ResourceManager.GetString("NumberExists", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NumberFormat() As String
            Get
                Return ResourceManager.GetString("NumberFormat", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NumberOfRemindersZero() As String
            Get
                Return ResourceManager.GetString("NumberOfRemindersZero", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NumberRequired() As String
            Get
                Return ResourceManager.GetString("NumberRequired", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ObliterateReasonRequired() As String
            Get
                Return ResourceManager.GetString("ObliterateReasonRequired", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property OfferCopyCustomerNotSelectedError() As String
            Get
                Return ResourceManager.GetString("OfferCopyCustomerNotSelectedError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property OfferMissingBillLineForMedicineLineError() As String
            Get
                Return ResourceManager.GetString("OfferMissingBillLineForMedicineLineError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property OfferMissingBillLineForSaleLineError() As String
            Get
                Return ResourceManager.GetString("OfferMissingBillLineForSaleLineError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property OfferUseWizardAccountsClientMustBeAllowedForSaleError() As String
            Get
                Return ResourceManager.GetString("OfferUseWizardAccountsClientMustBeAllowedForSaleError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property OfferUseWizardAccountsClientMustBeSelectedError() As String
            Get
                Return ResourceManager.GetString("OfferUseWizardAccountsClientMustBeSelectedError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property OfferUseWizardAnimalMustBeSelectedError() As String
            Get
                Return ResourceManager.GetString("OfferUseWizardAnimalMustBeSelectedError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property OfferUseWizardBillAccountsClientMustBeAllowedForSaleError() As String
            Get
                Return ResourceManager.GetString("OfferUseWizardBillAccountsClientMustBeAllowedForSaleError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property OfferUseWizardBillJournalAccountsClientMustBeAllowedForSaleError() As String
            Get
                Return ResourceManager.GetString("OfferUseWizardBillJournalAccountsClientMustBeAllowedForSaleError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property OfferUseWizardBillMustBeSelectedError() As String
            Get
                Return ResourceManager.GetString("OfferUseWizardBillMustBeSelectedError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property OfferUseWizardCollectionJournalTypeNotHandledError() As String
            Get
                Return ResourceManager.GetString("OfferUseWizardCollectionJournalTypeNotHandledError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property OfferUseWizardCustomerMustBeSelectedError() As String
            Get
                Return ResourceManager.GetString("OfferUseWizardCustomerMustBeSelectedError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property OfferUseWizardJournalAccountsClientMustBeAllowedForSaleError() As String
            Get
                Return ResourceManager.GetString("OfferUseWizardJournalAccountsClientMustBeAllowedForSaleError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property OfferUseWizardJournalMustBeSelectedError() As String
            Get
                Return ResourceManager.GetString("OfferUseWizardJournalMustBeSelectedError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property OfferUseWizardNoBillToAttachSaleLinesTo() As String
            Get
                Return ResourceManager.GetString("OfferUseWizardNoBillToAttachSaleLinesTo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property OfferUseWizardNoSaleToAttachSaleLinesTo() As String
            Get
                Return ResourceManager.GetString("OfferUseWizardNoSaleToAttachSaleLinesTo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property OfferUseWizardSaleMustBeSelectedError() As String
            Get
                Return ResourceManager.GetString("OfferUseWizardSaleMustBeSelectedError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property OfferUseWizardSaleNotAttachedToBillError() As String
            Get
                Return ResourceManager.GetString("OfferUseWizardSaleNotAttachedToBillError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property OnlyForComputersWithPayTerminal() As String
            Get
                Return ResourceManager.GetString("OnlyForComputersWithPayTerminal", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property OnlyResponsibleUserCanCreateJournal() As String
            Get
                Return ResourceManager.GetString("OnlyResponsibleUserCanCreateJournal", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property OutgoingEmailServerNotSet() As String
            Get
                Return ResourceManager.GetString("OutgoingEmailServerNotSet", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property OverlappingPeriodesNotAllowed() As String
            Get
                Return ResourceManager.GetString("OverlappingPeriodesNotAllowed", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Owner1Required() As String
            Get
                Return ResourceManager.GetString("Owner1Required", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Owner2Required() As String
            Get
                Return ResourceManager.GetString("Owner2Required", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property OwnerRequired() As String
            Get
                Return ResourceManager.GetString("OwnerRequired", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PasswordRequired() As String
            Get
                Return ResourceManager.GetString("PasswordRequired", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PayInfoSelectDate() As String
            Get
                Return ResourceManager.GetString("PayInfoSelectDate", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PaymentAmountLargerThanClaimError() As String
            Get
                Return ResourceManager.GetString("PaymentAmountLargerThanClaimError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PaymentMethodMissingForAccountTypeError() As String
            Get
                Return ResourceManager.GetString("PaymentMethodMissingForAccountTypeError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PaymentNotAllowedOnThisComputer() As String
            Get
                Return ResourceManager.GetString("PaymentNotAllowedOnThisComputer", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PaymentValidationErrorsOnRowsError() As String
            Get
                Return ResourceManager.GetString("PaymentValidationErrorsOnRowsError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PayRemCancelFillInDat() As String
            Get
                Return ResourceManager.GetString("PayRemCancelFillInDat", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PayRemCancelFillInVet() As String
            Get
                Return ResourceManager.GetString("PayRemCancelFillInVet", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PayTerminalClosingError() As String
            Get
                Return ResourceManager.GetString("PayTerminalClosingError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PayTerminalInitError() As String
            Get
                Return ResourceManager.GetString("PayTerminalInitError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PayTerminalInvalidAmount() As String
            Get
                Return ResourceManager.GetString("PayTerminalInvalidAmount", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PayTerminalOpenError() As String
            Get
                Return ResourceManager.GetString("PayTerminalOpenError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PayTerminalPaymentNotCompleted() As String
            Get
                Return ResourceManager.GetString("PayTerminalPaymentNotCompleted", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PayTerminalReturnError() As String
            Get
                Return ResourceManager.GetString("PayTerminalReturnError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PaytermSelectDate() As String
            Get
                Return ResourceManager.GetString("PaytermSelectDate", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PleaseCorrectError() As String
            Get
                Return ResourceManager.GetString("PleaseCorrectError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PleaseSelectDatabase() As String
            Get
                Return ResourceManager.GetString("PleaseSelectDatabase", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PrefixCanNotBeNull() As String
            Get
                Return ResourceManager.GetString("PrefixCanNotBeNull", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PrefixLength() As String
            Get
                Return ResourceManager.GetString("PrefixLength", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PrefixNotAllowed() As String
            Get
                Return ResourceManager.GetString("PrefixNotAllowed", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PrefixUnique() As String
            Get
                Return ResourceManager.GetString("PrefixUnique", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PrescriptionFieldsRequired() As String
            Get
                Return ResourceManager.GetString("PrescriptionFieldsRequired", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PrescriptionIDNo() As String
            Get
                Return ResourceManager.GetString("PrescriptionIDNo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PrescriptionIDNoNotAvailable() As String
            Get
                Return ResourceManager.GetString("PrescriptionIDNoNotAvailable", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PreviousOwnerNameRequired() As String
            Get
                Return ResourceManager.GetString("PreviousOwnerNameRequired", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PriceGroupWithPriceGroupTypeExists() As String
            Get
                Return ResourceManager.GetString("PriceGroupWithPriceGroupTypeExists", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PriceGroupWithSameTypeAlreadyExists() As String
            Get
                Return ResourceManager.GetString("PriceGroupWithSameTypeAlreadyExists", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PriceRequired() As String
            Get
                Return ResourceManager.GetString("PriceRequired", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ProdentaJournalAnimalKindError() As String
            Get
                Return ResourceManager.GetString("ProdentaJournalAnimalKindError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ProfitRateRequired() As String
            Get
                Return ResourceManager.GetString("ProfitRateRequired", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ProgramOlderThanDatabaseError() As String
            Get
                Return ResourceManager.GetString("ProgramOlderThanDatabaseError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ProtectionLevelRequired() As String
            Get
                Return ResourceManager.GetString("ProtectionLevelRequired", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PurchasingDiscountRateInvalidRange() As String
            Get
                Return ResourceManager.GetString("PurchasingDiscountRateInvalidRange", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PurchasingDiscountRateRequired() As String
            Get
                Return ResourceManager.GetString("PurchasingDiscountRateRequired", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PurchasingPricePerUnitRequired() As String
            Get
                Return ResourceManager.GetString("PurchasingPricePerUnitRequired", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PurchasingQuantityLessThanZero() As String
            Get
                Return ResourceManager.GetString("PurchasingQuantityLessThanZero", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PurchasingQuantityRequired() As String
            Get
                Return ResourceManager.GetString("PurchasingQuantityRequired", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property QuantityRequired() As String
            Get
                Return ResourceManager.GetString("QuantityRequired", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property QuickSaleValuesNeeded() As String
            Get
                Return ResourceManager.GetString("QuickSaleValuesNeeded", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RateOutOfRange() As String
            Get
                Return ResourceManager.GetString("RateOutOfRange", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RDateRequired() As String
            Get
                Return ResourceManager.GetString("RDateRequired", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ReceiptBillNotFoundError() As String
            Get
                Return ResourceManager.GetString("ReceiptBillNotFoundError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ReferenceConstraint() As String
            Get
                Return ResourceManager.GetString("ReferenceConstraint", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ReminderAnimalOrJournalError() As String
            Get
                Return ResourceManager.GetString("ReminderAnimalOrJournalError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ReminderCancelBusyError() As String
            Get
                Return ResourceManager.GetString("ReminderCancelBusyError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ReminderConsiderDaysToNextTreatmentRequired() As String
            Get
                Return ResourceManager.GetString("ReminderConsiderDaysToNextTreatmentRequired", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ReminderDaysToNextTreatmentRequired() As String
            Get
                Return ResourceManager.GetString("ReminderDaysToNextTreatmentRequired", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ReminderExamine() As String
            Get
                Return ResourceManager.GetString("ReminderExamine", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ReminderGroupRequired() As String
            Get
                Return ResourceManager.GetString("ReminderGroupRequired", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ReminderHandlingException() As String
            Get
                Return ResourceManager.GetString("ReminderHandlingException", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ReminderLetterNotFoundWithParameter() As String
            Get
                Return ResourceManager.GetString("ReminderLetterNotFoundWithParameter", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ReminderLetterRequired() As String
            Get
                Return ResourceManager.GetString("ReminderLetterRequired", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ReminderLetterTextMissingWithParameter() As String
            Get
                Return ResourceManager.GetString("ReminderLetterTextMissingWithParameter", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ReminderMeetingDaysRequired() As String
            Get
                Return ResourceManager.GetString("ReminderMeetingDaysRequired", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ReminderNotifyDaysRequired() As String
            Get
                Return ResourceManager.GetString("ReminderNotifyDaysRequired", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ReminderPrintCancelledByUser() As String
            Get
                Return ResourceManager.GetString("ReminderPrintCancelledByUser", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ReminderTypeDeleteNotAllowed() As String
            Get
                Return ResourceManager.GetString("ReminderTypeDeleteNotAllowed", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ReminderTypeRequired() As String
            Get
                Return ResourceManager.GetString("ReminderTypeRequired", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ReminderTypeSaveError() As String
            Get
                Return ResourceManager.GetString("ReminderTypeSaveError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ReminderUpdateNextTreatmentDateError() As String
            Get
                Return ResourceManager.GetString("ReminderUpdateNextTreatmentDateError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RemoveBillLineWithoutReceivable() As String
            Get
                Return ResourceManager.GetString("RemoveBillLineWithoutReceivable", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RequisitionNotSentError() As String
            Get
                Return ResourceManager.GetString("RequisitionNotSentError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ReReminderLetterNotFoundWithParameter() As String
            Get
                Return ResourceManager.GetString("ReReminderLetterNotFoundWithParameter", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ResourceUsedByTimeReservationDeleteError() As String
            Get
                Return ResourceManager.GetString("ResourceUsedByTimeReservationDeleteError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ResponsibleUserRequired() As String
            Get
                Return ResourceManager.GetString("ResponsibleUserRequired", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RoundAmountError() As String
            Get
                Return ResourceManager.GetString("RoundAmountError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SaleAlreadyBilled() As String
            Get
                Return ResourceManager.GetString("SaleAlreadyBilled", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SaleItemNoAccountIdNorDefaultAccountError() As String
            Get
                Return ResourceManager.GetString("SaleItemNoAccountIdNorDefaultAccountError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SaleItemNotFound() As String
            Get
                Return ResourceManager.GetString("SaleItemNotFound", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SaleItemNoUniqueName() As String
            Get
                Return ResourceManager.GetString("SaleItemNoUniqueName", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SaleNoLongerExists() As String
            Get
                Return ResourceManager.GetString("SaleNoLongerExists", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SaleNoRequired() As String
            Get
                Return ResourceManager.GetString("SaleNoRequired", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SaleNotAllowedOnAccountsClient() As String
            Get
                Return ResourceManager.GetString("SaleNotAllowedOnAccountsClient", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SaleNotAllowedWithoutAccountsClient() As String
            Get
                Return ResourceManager.GetString("SaleNotAllowedWithoutAccountsClient", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SaleOnlyPartOfBill() As String
            Get
                Return ResourceManager.GetString("SaleOnlyPartOfBill", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SalesCanNotDeleteCustomer() As String
            Get
                Return ResourceManager.GetString("SalesCanNotDeleteCustomer", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SaveVarFormJournalHelpId0() As String
            Get
                Return ResourceManager.GetString("SaveVarFormJournalHelpId0", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SearchEmpty() As String
            Get
                Return ResourceManager.GetString("SearchEmpty", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SelectCustomer() As String
            Get
                Return ResourceManager.GetString("SelectCustomer", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SelectGroupName() As String
            Get
                Return ResourceManager.GetString("SelectGroupName", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SelectGroupNameToDelete() As String
            Get
                Return ResourceManager.GetString("SelectGroupNameToDelete", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SelectUserRole() As String
            Get
                Return ResourceManager.GetString("SelectUserRole", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SellingPriceRequired() As String
            Get
                Return ResourceManager.GetString("SellingPriceRequired", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SellingQuantityLessThanZero() As String
            Get
                Return ResourceManager.GetString("SellingQuantityLessThanZero", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SellingQuantityRequired() As String
            Get
                Return ResourceManager.GetString("SellingQuantityRequired", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SentralLabRequestStoppedError() As String
            Get
                Return ResourceManager.GetString("SentralLabRequestStoppedError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SentralLabService200FieldsError() As String
            Get
                Return ResourceManager.GetString("SentralLabService200FieldsError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SerieFromNotSelected() As String
            Get
                Return ResourceManager.GetString("SerieFromNotSelected", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SerieToNotSelected() As String
            Get
                Return ResourceManager.GetString("SerieToNotSelected", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SexRequired() As String
            Get
                Return ResourceManager.GetString("SexRequired", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ShowInReceipt() As String
            Get
                Return ResourceManager.GetString("ShowInReceipt", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SpeciesRequired() As String
            Get
                Return ResourceManager.GetString("SpeciesRequired", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SplashScreenTaskFailedError() As String
            Get
                Return ResourceManager.GetString("SplashScreenTaskFailedError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SqlServerUnableToConnect() As String
            Get
                Return ResourceManager.GetString("SqlServerUnableToConnect", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SqlSmoFormDatabaseMissingError() As String
            Get
                Return ResourceManager.GetString("SqlSmoFormDatabaseMissingError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SqlSmoLibServernameMissingError() As String
            Get
                Return ResourceManager.GetString("SqlSmoLibServernameMissingError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SqlSmoLibUserNameMissingError() As String
            Get
                Return ResourceManager.GetString("SqlSmoLibUserNameMissingError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property StartAndEndTimeRequired() As String
            Get
                Return ResourceManager.GetString("StartAndEndTimeRequired", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property StartDateAfterEndNotAllowed() As String
            Get
                Return ResourceManager.GetString("StartDateAfterEndNotAllowed", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property StartEndTimeRequired() As String
            Get
                Return ResourceManager.GetString("StartEndTimeRequired", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property StartLessThanNow() As String
            Get
                Return ResourceManager.GetString("StartLessThanNow", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property StartTimeAfterEndNotAllowed() As String
            Get
                Return ResourceManager.GetString("StartTimeAfterEndNotAllowed", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property StatusRequired() As String
            Get
                Return ResourceManager.GetString("StatusRequired", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SubjectRequired() As String
            Get
                Return ResourceManager.GetString("SubjectRequired", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property systemSettingsErrorDisk() As String
            Get
                Return ResourceManager.GetString("systemSettingsErrorDisk", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TestConnectionFailed() As String
            Get
                Return ResourceManager.GetString("TestConnectionFailed", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TextToLongMax100() As String
            Get
                Return ResourceManager.GetString("TextToLongMax100", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TextToLongMax200() As String
            Get
                Return ResourceManager.GetString("TextToLongMax200", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TextToLongMax30() As String
            Get
                Return ResourceManager.GetString("TextToLongMax30", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TimeReservationStatusRequired() As String
            Get
                Return ResourceManager.GetString("TimeReservationStatusRequired", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TimeStartAndEndRequired() As String
            Get
                Return ResourceManager.GetString("TimeStartAndEndRequired", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TooLong() As String
            Get
                Return ResourceManager.GetString("TooLong", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TransactionAlreadyChanged() As String
            Get
                Return ResourceManager.GetString("TransactionAlreadyChanged", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TransferIDBaseError() As String
            Get
                Return ResourceManager.GetString("TransferIDBaseError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TypeAccountEquipment() As String
            Get
                Return ResourceManager.GetString("TypeAccountEquipment", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TypeAccountFee() As String
            Get
                Return ResourceManager.GetString("TypeAccountFee", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TypeAccountMedicine() As String
            Get
                Return ResourceManager.GetString("TypeAccountMedicine", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TypeCodeRequired() As String
            Get
                Return ResourceManager.GetString("TypeCodeRequired", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TypeExists() As String
            Get
                Return ResourceManager.GetString("TypeExists", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TypeRequired() As String
            Get
                Return ResourceManager.GetString("TypeRequired", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UnableToLoadDataForVarFormError() As String
            Get
                Return ResourceManager.GetString("UnableToLoadDataForVarFormError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UnableToSaveVarFormError() As String
            Get
                Return ResourceManager.GetString("UnableToSaveVarFormError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UniqueAccountPerAccountClient() As String
            Get
                Return ResourceManager.GetString("UniqueAccountPerAccountClient", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UniqueUserPerDepartment() As String
            Get
                Return ResourceManager.GetString("UniqueUserPerDepartment", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UnitPriceRequired() As String
            Get
                Return ResourceManager.GetString("UnitPriceRequired", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UnpaidBillsForCustomer() As String
            Get
                Return ResourceManager.GetString("UnpaidBillsForCustomer", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UpgradeStepExecutionError() As String
            Get
                Return ResourceManager.GetString("UpgradeStepExecutionError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UserInformationIncomplete() As String
            Get
                Return ResourceManager.GetString("UserInformationIncomplete", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UserNotAllowedForPrescription() As String
            Get
                Return ResourceManager.GetString("UserNotAllowedForPrescription", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UserOrDepartmentRequired() As String
            Get
                Return ResourceManager.GetString("UserOrDepartmentRequired", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UserRequired() As String
            Get
                Return ResourceManager.GetString("UserRequired", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UserRoleExist() As String
            Get
                Return ResourceManager.GetString("UserRoleExist", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UserRoleNameRequired() As String
            Get
                Return ResourceManager.GetString("UserRoleNameRequired", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UserWithoutPrescriptionIDNo() As String
            Get
                Return ResourceManager.GetString("UserWithoutPrescriptionIDNo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UsesSMSRequired() As String
            Get
                Return ResourceManager.GetString("UsesSMSRequired", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ValidFromRequired() As String
            Get
                Return ResourceManager.GetString("ValidFromRequired", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ValidToTooSmall() As String
            Get
                Return ResourceManager.GetString("ValidToTooSmall", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ValueExists() As String
            Get
                Return ResourceManager.GetString("ValueExists", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ValueRequired() As String
            Get
                Return ResourceManager.GetString("ValueRequired", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ValueTooLong() As String
            Get
                Return ResourceManager.GetString("ValueTooLong", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property VarFormAccountClientBeforeSendingError() As String
            Get
                Return ResourceManager.GetString("VarFormAccountClientBeforeSendingError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property VarFormCannotBeDeletedError() As String
            Get
                Return ResourceManager.GetString("VarFormCannotBeDeletedError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property VarFormLoadDataWithoutResponsibleUserError() As String
            Get
                Return ResourceManager.GetString("VarFormLoadDataWithoutResponsibleUserError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property VarFormPageDoesntExistError() As String
            Get
                Return ResourceManager.GetString("VarFormPageDoesntExistError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property VarFormReactivationNotPossibleError() As String
            Get
                Return ResourceManager.GetString("VarFormReactivationNotPossibleError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property VarFormResponsibleUserAccountClientBeforeSendingError() As String
            Get
                Return ResourceManager.GetString("VarFormResponsibleUserAccountClientBeforeSendingError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property VarFormResponsibleUserBeforeSendingError() As String
            Get
                Return ResourceManager.GetString("VarFormResponsibleUserBeforeSendingError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property VarFormTypeCannotBeDeletedError() As String
            Get
                Return ResourceManager.GetString("VarFormTypeCannotBeDeletedError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property VarFormTypeOtherIsMissingError() As String
            Get
                Return ResourceManager.GetString("VarFormTypeOtherIsMissingError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property VarFormTypePredefinedDeleteError() As String
            Get
                Return ResourceManager.GetString("VarFormTypePredefinedDeleteError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property VarReportLayoutDoesntExistError() As String
            Get
                Return ResourceManager.GetString("VarReportLayoutDoesntExistError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property VATGroupNotEmpty() As String
            Get
                Return ResourceManager.GetString("VATGroupNotEmpty", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property VetDepNo() As String
            Get
                Return ResourceManager.GetString("VetDepNo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property VetRequired() As String
            Get
                Return ResourceManager.GetString("VetRequired", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property VoucherIllegalAccountTypeWhenBillLineAdded() As String
            Get
                Return ResourceManager.GetString("VoucherIllegalAccountTypeWhenBillLineAdded", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property VoucherIllegalAccountTypeWhenBillLineRemoved() As String
            Get
                Return ResourceManager.GetString("VoucherIllegalAccountTypeWhenBillLineRemoved", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property WebServiceConnectionError() As String
            Get
                Return ResourceManager.GetString("WebServiceConnectionError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property WeekDayNumberRequired() As String
            Get
                Return ResourceManager.GetString("WeekDayNumberRequired", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property WeekDayRequired() As String
            Get
                Return ResourceManager.GetString("WeekDayRequired", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property WhatToCancelRequired() As String
            Get
                Return ResourceManager.GetString("WhatToCancelRequired", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property WizardAlreadyOpen() As String
            Get
                Return ResourceManager.GetString("WizardAlreadyOpen", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property WizardAlreadyPaid() As String
            Get
                Return ResourceManager.GetString("WizardAlreadyPaid", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property WizardBillAlreadyClosed() As String
            Get
                Return ResourceManager.GetString("WizardBillAlreadyClosed", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property WizardBillAlreadyPrintedAndClosed() As String
            Get
                Return ResourceManager.GetString("WizardBillAlreadyPrintedAndClosed", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property WizardBillExported() As String
            Get
                Return ResourceManager.GetString("WizardBillExported", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property WizardChangePaymentCancelInvoice() As String
            Get
                Return ResourceManager.GetString("WizardChangePaymentCancelInvoice", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property WizardExportedForPayment() As String
            Get
                Return ResourceManager.GetString("WizardExportedForPayment", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property WizardNeedToCancelInvoice() As String
            Get
                Return ResourceManager.GetString("WizardNeedToCancelInvoice", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property WizardNoInvoiceForBill() As String
            Get
                Return ResourceManager.GetString("WizardNoInvoiceForBill", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property WorkTimeTemplateRequired() As String
            Get
                Return ResourceManager.GetString("WorkTimeTemplateRequired", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property WrongCodeChangeClinicName() As String
            Get
                Return ResourceManager.GetString("WrongCodeChangeClinicName", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property WrongDateFormat() As String
            Get
                Return ResourceManager.GetString("WrongDateFormat", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property WrongDiskType() As String
            Get
                Return ResourceManager.GetString("WrongDiskType", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property WrongReminderDate() As String
            Get
                Return ResourceManager.GetString("WrongReminderDate", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property YearRequired() As String
            Get
                Return ResourceManager.GetString("YearRequired", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ZipCodeRequired() As String
            Get
                Return ResourceManager.GetString("ZipCodeRequired", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ZipCodeTooLong() As String
            Get
                Return ResourceManager.GetString("ZipCodeTooLong", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
