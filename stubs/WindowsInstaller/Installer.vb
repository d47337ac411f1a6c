' Stands in for the COM class WindowsInstaller.Installer: CreateObject finds it by its ProgId.
<System.Runtime.InteropServices.ProgId("WindowsInstaller.Installer")>
Public Class Installer

    ''' <summary>
    ''' Reads the Property table of the package with msiinfo. Changes are kept in memory until
    ''' Database.Commit.
    ''' </summary>
    Public Function OpenDatabase(ByVal pPath As String, ByVal pOpenMode As MsiOpenDatabaseMode) As Database
        Return New Database(pPath)
    End Function

End Class

' Stands in for the Windows Installer open modes (only the one used).
Public Enum MsiOpenDatabaseMode
    msiOpenDatabaseModeTransact = 1
End Enum

' Stands in for the Windows Installer view modify modes (only the one used).
Public Enum MsiViewModify
    msiViewModifyUpdate = 2
End Enum
