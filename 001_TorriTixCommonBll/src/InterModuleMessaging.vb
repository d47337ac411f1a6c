' Acts as a process-wide hub of Shared events: a module calls a method here, and every subscriber
' to the matching event is notified without the modules referencing each other. The lookup and
' referral methods raise OnOpenForm with the target form before the event carrying the ids, so a
' handler that opens that form runs before the ids are sent.
Imports TorriTix.Common.DevTypes

Public Class InterModuleMessaging
  ''' <summary>
  ''' Shared events hold their handlers until RemoveHandler is called, so a subscriber stays
  ''' referenced here until it detaches.
  ''' </summary>
  Public Shared Event OnOpenForm(pForm As TorriTixForm)
  Public Shared Event OnRegisterReferral(pAnimalId As Integer)
  Public Shared Event OnCustomerIsLookedUp(pCustomerId As Integer)
  Public Shared Event OnAnimalIsLookedUp(pAnimaId As Integer, pCustomerId As Integer)
  Public Shared Event OnCustomerDataWasUpdated(pCustomerId As Integer)
  Public Shared Event OnAnimalDataWasUpdated(pAnimaId As Integer)
  Public Shared Event OnAppointmentStatusHasBeenUpdated()
  Public Shared Event OnAnimalDeleted()

  Public Shared Sub RegisterReferral(pAnimalId As Integer)
    RaiseEvent OnOpenForm(TorriTixForm.frmRegisterReferral)
    RaiseEvent OnRegisterReferral(pAnimalId)
  End Sub

  Public Shared Sub AppointmentStatusHasBeenUpdated()
    RaiseEvent OnAppointmentStatusHasBeenUpdated()
  End Sub

  Public Shared Sub CustomerLookupInitiate(pCustomerId As Integer)
    RaiseEvent OnOpenForm(TorriTixForm.FrmCustomerListSearch)
    RaiseEvent OnCustomerIsLookedUp(pCustomerId)
  End Sub

  Public Shared Sub AnimalLookupInitiate(pAnimalId As Integer, pCustomerId As Integer)
    RaiseEvent OnOpenForm(TorriTixForm.frmAnimalLookup)
    RaiseEvent OnAnimalIsLookedUp(pAnimalId, pCustomerId)
  End Sub

  Public Shared Sub AnimalDataWasUpdated(pAnimalId As Integer)
    RaiseEvent OnAnimalDataWasUpdated(pAnimalId)
  End Sub

  Public Shared Sub CustomerDataWasUpdated(pCustomerId As Integer)
    RaiseEvent OnCustomerDataWasUpdated(pCustomerId)
  End Sub

  Public Shared Sub AnimalDeleted()
    RaiseEvent OnAnimalDeleted()
  End Sub


End Class
