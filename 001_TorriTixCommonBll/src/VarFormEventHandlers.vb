''' <summary>
''' Delegate signatures for the var-form and user-data events. Six var-form steps come in pairs:
''' checking for changes, data loading, deleting, new-form loading, printing and saving. In each
''' pair the -ing delegate takes its own event-args type and the -ed delegate takes plain EventArgs.
''' User-data loading has only an -ing delegate.
''' </summary>
Public Delegate Sub UserDataLoadingEventHandler(ByVal sender As Object, ByVal e As UserDataLoadingEventArgs)

Public Delegate Sub VarFormCheckedForChangesEventHandler(ByVal sender As Object, ByVal e As System.EventArgs)

Public Delegate Sub VarFormCheckingForChangesEventHandler(ByVal sender As Object, ByVal e As VarFormCheckingForChangesEventArgs)

Public Delegate Sub VarFormDataLoadedEventHandler(ByVal sender As Object, ByVal e As System.EventArgs)

Public Delegate Sub VarFormDataLoadingEventHandler(ByVal sender As Object, ByVal e As VarFormDataLoadingEventArgs)

Public Delegate Sub VarFormDeletedEventHandler(ByVal sender As Object, ByVal e As System.EventArgs)

Public Delegate Sub VarFormDeletingEventHandler(ByVal sender As Object, ByVal e As VarFormDeletingEventArgs)

''' <summary>
''' Form load is the one var-form step with only an -ed delegate and no -ing counterpart.
''' </summary>
Public Delegate Sub VarFormLoadedEventHandler(ByVal sender As Object, ByVal e As System.EventArgs)

Public Delegate Sub VarFormNewFormLoadedEventHandler(ByVal sender As Object, ByVal e As System.EventArgs)

Public Delegate Sub VarFormNewFormLoadingEventHandler(ByVal sender As Object, ByVal e As VarFormNewFormLoadingEventArgs)

Public Delegate Sub VarFormPrintedEventHandler(ByVal sender As Object, ByVal e As System.EventArgs)

Public Delegate Sub VarFormPrintingEventHandler(ByVal sender As Object, ByVal e As VarFormPrintingEventArgs)

Public Delegate Sub VarFormSavedEventHandler(ByVal sender As Object, ByVal e As System.EventArgs)

Public Delegate Sub VarFormSavingEventHandler(ByVal sender As Object, ByVal e As VarFormSavingEventArgs)
