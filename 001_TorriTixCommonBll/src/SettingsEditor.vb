''' <summary>
''' Sets the named My.Settings entry to a string without calling Save.
''' </summary>
Public Class SettingsEditor

    Public Shared Sub Edit(ByVal pName As String, ByVal pValue As String)
        My.Settings(pName) = pValue
    End Sub
End Class
