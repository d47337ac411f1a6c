''' <summary>
''' Declares two event-handler delegate types; only the task-description one carries
''' TaskDescriptionChangedEventArgs rather than plain EventArgs.
''' </summary>
Public Delegate Sub UserDataLoadedEventHandler(ByVal sender As Object, ByVal e As EventArgs)
Public Delegate Sub TaskDescriptionChangedEventHandler(ByVal sender As Object, ByVal e As TaskDescriptionChangedEventArgs)
