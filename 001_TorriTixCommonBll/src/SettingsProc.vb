' Nudges the process's working-set limits by one, down and up on alternate calls, so the limits
' return to their starting values after every second call. Any failure is ignored.
Imports System.Diagnostics

Public MustInherit Class SettingsProc

#Region "Set Working Set"
  Private Shared m_TipAction As Boolean = True
  Public Shared Sub SetWorkingSet()
    Try
      Dim proc = System.Diagnostics.Process.GetCurrentProcess()
      If m_TipAction Then
        proc.MaxWorkingSet = New IntPtr(proc.MaxWorkingSet.ToInt32 - 1)
        proc.MinWorkingSet = New IntPtr(proc.MinWorkingSet.ToInt32 - 1)
      Else
        proc.MaxWorkingSet = New IntPtr(proc.MaxWorkingSet.ToInt32 + 1)
        proc.MinWorkingSet = New IntPtr(proc.MinWorkingSet.ToInt32 + 1)
      End If

      m_TipAction = Not (m_TipAction)
    Catch ex As Exception

    End Try
  End Sub

#End Region
End Class
