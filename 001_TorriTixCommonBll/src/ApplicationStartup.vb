''' <summary>
''' Handler signature for events passing a sender and ApplicationStartMessageEventArgs.
''' </summary>
Public Delegate Sub ApplicationStartMessageEventHandler(ByVal sender As Object, ByVal e As ApplicationStartMessageEventArgs)
