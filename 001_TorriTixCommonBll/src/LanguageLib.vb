' Moves a message box over a given form. CenterMsgBox records the form's bounds and the calling
' thread's id, then a BackgroundWorker enumerates that thread's windows to find the box while the
' caller shows it. When the search ends, the completion handler moves the window held in mHwnd to
' mPos without resizing it. The Shared fields carry this state between the public call and the
' worker's handlers.
Imports TorriTix.Common.DevTypes
Imports System.ComponentModel
Imports System.Drawing
Imports System.Text
Imports System.Threading
Imports System.Windows.Forms

Partial Public Class LanguageLib
  Partial Public Class MDIMessagebox
#Region "Private Member Declarations"
    Private Shared mRect As Rectangle
    Private Shared mTid As IntPtr
    Private Shared mHwnd As IntPtr
    Private Shared mPos As Point
#Region "Constant Declarations"
    Private Const SWP_NOSIZE As Integer = &H1
#End Region
#End Region

    Private Delegate Function EnumThreadDelegate(ByVal hWnd As IntPtr, ByVal lp As IntPtr) As Boolean

    Private Structure RECT
      Public Left As Integer
      Public Top As Integer
      Public Right As Integer
      Public Bottom As Integer
    End Structure

    Private Declare Auto Function EnumThreadWindows Lib "user32.dll" (ByVal tid As IntPtr, ByVal callback As EnumThreadDelegate, ByVal lp As IntPtr) As Boolean
    Private Declare Auto Function GetClassName Lib "user32.dll" (ByVal hWnd As IntPtr, ByVal name As StringBuilder, ByVal maxlen As Integer) As Integer
    Private Declare Auto Function GetCurrentThreadId Lib "kernel32.dll" () As IntPtr
    Private Declare Auto Function SetWindowPos Lib "user32.dll" (ByVal hWnd As IntPtr, ByVal hAfter As IntPtr, ByVal X As Integer, ByVal Y As Integer, ByVal cx As Integer, ByVal cy As Integer, ByVal uFlags As UInteger) As Boolean
    Private Declare Auto Function GetWindowRect Lib "user32.dll" (ByVal hWnd As IntPtr, ByRef lpRect As RECT) As Boolean

    ''' <summary>
    ''' Call this just before showing the box, because the search runs in parallel and stops after
    ''' four tries about 30 ms apart.
    ''' </summary>
    Public Shared Sub CenterMsgBox(ByVal frm As Form)
      mRect = frm.Bounds
      mTid = GetCurrentThreadId()
      ' Cleared so that a handle left over from an earlier call is not moved again.
      mHwnd = IntPtr.Zero
      Dim worker As New BackgroundWorker
      AddHandler worker.DoWork, AddressOf FindMsgBox
      AddHandler worker.RunWorkerCompleted, AddressOf CenterMsgBox
      worker.RunWorkerAsync()
    End Sub

    Private Shared Sub FindMsgBox(ByVal sender As Object, ByVal e As DoWorkEventArgs)
      For tries As Integer = 1 To 4
        EnumThreadWindows(mTid, AddressOf EnumWindow, IntPtr.Zero)
        If mHwnd <> IntPtr.Zero Then
          Exit For
        End If
        Thread.Sleep(30)
      Next
    End Sub

    ''' <summary>
    ''' BackgroundWorker raises this on the starting thread's synchronization context, so a call
    ''' from a UI thread moves the window there. IntPtr.Zero as hAfter also brings the window to the
    ''' top of the Z order.
    ''' </summary>
    Private Shared Sub CenterMsgBox(ByVal sender As Object, ByVal e As RunWorkerCompletedEventArgs)
      If mHwnd <> IntPtr.Zero Then
        SetWindowPos(mHwnd, IntPtr.Zero, mPos.X, mPos.Y, 0, 0, SWP_NOSIZE)
      End If
    End Sub
  End Class
End Class
