Imports Microsoft.Win32

Public Class WindowsRegistryHelper

    Public Shared ReadOnly Property DefaultBrowser() As String
        Get
            ' The command is the default value of the "command" subkey; falls back to iexplore.exe when either is missing.
            Dim key = My.Computer.Registry.ClassesRoot.OpenSubKey("HTTP\shell\open\command", RegistryKeyPermissionCheck.ReadSubTree)
            If Not key Is Nothing Then
                Return key.GetValue("", "iexplore.exe")
            End If
            Return "iexplore.exe"
        End Get
    End Property

End Class
