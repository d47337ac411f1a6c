Imports Microsoft.Win32

Public Class WindowsRegistryHelper

    Public Shared ReadOnly Property DefaultBrowser() As String
        Get
            ' Falls back to iexplore.exe when the key or its "command" value is missing.
            Dim key = My.Computer.Registry.ClassesRoot.OpenSubKey("HTTP\shell\open", RegistryKeyPermissionCheck.ReadSubTree)
            If Not key Is Nothing Then
                Return key.GetValue("command", "iexplore.exe")
            End If
            Return "iexplore.exe"
        End Get
    End Property

End Class
