Partial Public Class LanguageLib

  ''' <summary>
  ''' The path with one trailing backslash.
  ''' </summary>
  Private Shared Function EnsureBackslash(ByVal pPath As String) As String
    If pPath.EndsWith("\") Then
      Return pPath
    End If
    Return pPath & "\"
  End Function

  Partial Public Class MDIMessagebox
    ''' <summary>
    ''' EnumThreadWindows callback: stops at the thread's dialog window (class "#32770"), keeps
    ''' its handle and the position that centres it over mRect.
    ''' </summary>
    Private Shared Function EnumWindow(ByVal hWnd As IntPtr, ByVal lp As IntPtr) As Boolean
      Dim lClassName As New StringBuilder(260)
      GetClassName(hWnd, lClassName, lClassName.Capacity)
      If lClassName.ToString <> "#32770" Then
        Return True
      End If
      Dim lBox As RECT
      GetWindowRect(hWnd, lBox)
      mHwnd = hWnd
      mPos = New Point(mRect.Left + (mRect.Width - (lBox.Right - lBox.Left)) \ 2, mRect.Top + (mRect.Height - (lBox.Bottom - lBox.Top)) \ 2)
      Return False
    End Function
  End Class

End Class
