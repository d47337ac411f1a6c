Namespace My

    Partial Friend NotInheritable Class MySettings

        ''' <summary>
        ''' Takes the program's connectionStrings entries "TorriTix.Common.Bll.My.MySettings.Name", as .NET's settings
        ''' provider does; Mono's provider leaves that section out and keeps the defaults.
        ''' </summary>
        Private Sub MySettings_SettingsLoaded(ByVal sender As Object, ByVal e As Global.System.Configuration.SettingsLoadedEventArgs) Handles Me.SettingsLoaded
            For Each vProperty As Global.System.Configuration.SettingsProperty In Properties
                Dim vEntry = Global.System.Configuration.ConfigurationManager.ConnectionStrings(GetType(MySettings).FullName & "." & vProperty.Name)
                If vEntry IsNot Nothing Then Me(vProperty.Name) = vEntry.ConnectionString
            Next
        End Sub
    End Class
End Namespace
