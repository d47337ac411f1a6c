Public Delegate Sub CustomTaskEventEventHandler(ByVal sender As Object, ByVal e As CustomTaskEventEventArgs)
