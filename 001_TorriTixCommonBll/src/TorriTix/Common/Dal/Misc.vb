Namespace Global.TorriTix.Common.Dal

    Public NotInheritable Class Misc

        Private Sub New()
        End Sub

        ''' <summary>
        ''' The clinic database's connection string, as My.Settings holds it now.
        ''' </summary>
        Public Shared Function GetConnectionString() As String
            Return Global.TorriTix.Common.Bll.My.Settings.TorriTix_ClinicConnectionString
        End Function

    End Class

End Namespace
