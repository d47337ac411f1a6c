''' <summary>
''' Hands a message to the desktop mail client through Simple MAPI (MAPISendMail in the Windows
''' mail DLL), which shows the client's compose window. Where no such DLL exists (not Windows),
''' SendMailPopup returns an error code with the reason in its message.
''' </summary>
Public Class MapiEmail

    ''' <summary>
    ''' Sequential ANSI layout makes the marshaller write the fields in declaration order, with each
    ''' String as a pointer to an ANSI copy. A class passed by value to MAPISendMail therefore
    ''' reaches the DLL as a pointer to this layout.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential, CharSet:=CharSet.Ansi)> _
    Private Class MapiMessage
        Public Reserved As Integer
        Public Subject As String
        Public NoteText As String
        Public MessageType As String
        Public DateReceived As String
        Public ConversationID As String
        Public Flags As Integer
        Public Originator As IntPtr
        Public RecipCount As Integer
        ''' <summary>
        ''' Recips and Files point to unmanaged blocks that ToArrayPointer builds. The same call
        ''' sets RecipCount and FileCount through its ByRef argument.
        ''' </summary>
        Public Recips As IntPtr
        Public FileCount As Integer
        Public Files As IntPtr
    End Class

    <StructLayout(LayoutKind.Sequential, CharSet:=CharSet.Ansi)> _
    Private Class MapiRecipDesc
        Public Reserved As Integer
        Public RecipClass As Integer
        Public Name As String
        Public Address As String
        Public EIDSize As Integer
        Public EntryID As IntPtr
    End Class

    <StructLayout(LayoutKind.Sequential, CharSet:=CharSet.Ansi)> _
    Private Class MapiFileDesc
        Public Reserved As Integer
        Public Flags As Integer
        Public Position As Integer
        Public PathName As String
        Public FileName As String
        Public FileType As IntPtr
    End Class

    <DllImport("MAPI32.DLL")> _
    Private Shared Function MAPISendMail(ByVal sess As IntPtr, ByVal hwnd As IntPtr, ByVal message As MapiMessage, ByVal flg As Integer, ByVal rsv As Integer) As Integer
    End Function

    Private Const MAPI_ORIG As Integer = 0
    Private Const MAPI_TO As Integer = 1
    Private Const MAPI_CC As Integer = 2
    Private Const MAPI_BCC As Integer = 3
    ''' <summary>
    ''' MAPI_LOGON_UI lets MAPI ask for a logon, and MAPI_DIALOG shows the compose window instead of
    ''' sending at once. Combined they give &amp;H9.
    ''' </summary>
    Private Const MAPI_LOGON_UI As Integer = &H1
    Private Const MAPI_DIALOG As Integer = &H8

    Private m_Recipients As New List(Of MapiRecipDesc)
    Private m_Attachments As New List(Of String)

    Public Sub AddRecipientTo(ByVal pEmail As String)
        AddRecipient(pEmail, MAPI_TO)
    End Sub

    Public Sub AddRecipientCC(ByVal pEmail As String)
        AddRecipient(pEmail, MAPI_CC)
    End Sub

    Public Sub AddRecipientBCC(ByVal pEmail As String)
        AddRecipient(pEmail, MAPI_BCC)
    End Sub

    Public Sub AddAttachment(ByVal pFileName As String)
        m_Attachments.Add(pFileName)
    End Sub

    Private Sub AddRecipient(ByVal pEmail As String, ByVal pRecipClass As Integer)
        Dim recipient As New MapiRecipDesc()
        recipient.RecipClass = pRecipClass
        recipient.Name = pEmail
        ' The "SMTP:" prefix gives MAPI the address type. Name keeps the bare address for display.
        recipient.Address = "SMTP:" & pEmail
        m_Recipients.Add(recipient)
    End Sub

    ''' <summary>
    ''' Opens the mail client's compose window with the message. Returns the MAPI result code
    ''' (0 success, 1 cancelled by the user, above 1 an error described in pErrorMessage).
    ''' </summary>
    Public Function SendMailPopup(ByVal pSubject As String, ByVal pBody As String, ByRef pErrorMessage As String) As Integer
        Dim message As New MapiMessage()
        message.Subject = pSubject
        message.NoteText = pBody
        ' Casting to a list of Object lets the one ToArrayPointer serve both recipient and file
        ' descriptors.
        message.Recips = ToArrayPointer(m_Recipients.Cast(Of Object).ToList(), Marshal.SizeOf(GetType(MapiRecipDesc)), message.RecipCount)
        Dim files As New List(Of Object)
        For Each fileName As String In m_Attachments
            Dim file As New MapiFileDesc()
            ' A Position of -1 tells MAPI not to place the attachment at a point inside the note
            ' text.
            file.Position = -1
            file.PathName = fileName
            files.Add(file)
        Next
        message.Files = ToArrayPointer(files, Marshal.SizeOf(GetType(MapiFileDesc)), message.FileCount)
        Try
            Dim result As Integer = MAPISendMail(IntPtr.Zero, IntPtr.Zero, message, MAPI_LOGON_UI Or MAPI_DIALOG, 0)
            ' Code 1 is the user's cancel, so only codes above 1 set pErrorMessage. On 0 or 1 the
            ' caller's string is left as it was.
            If result > 1 Then pErrorMessage = "MAPISendMail failed with code " & result
            Return result
        Catch ex As Exception When TypeOf ex Is DllNotFoundException OrElse TypeOf ex Is EntryPointNotFoundException
            pErrorMessage = ex.Message
            Return 2
        Finally
            ' Runs whether the call returns or throws, so the unmanaged blocks and their strings
            ' never outlive the call.
            FreeArray(message.Recips, GetType(MapiRecipDesc), message.RecipCount)
            FreeArray(message.Files, GetType(MapiFileDesc), message.FileCount)
        End Try
    End Function

    Private Shared Function ToArrayPointer(ByVal pItems As List(Of Object), ByVal pSize As Integer, ByRef pCount As Integer) As IntPtr
        pCount = pItems.Count
        ' An empty list gives a null pointer and a count of 0, and FreeArray then returns at once.
        If pCount = 0 Then Return IntPtr.Zero
        ' One block holds all elements back to back. For example, with 3 recipients of size S the
        ' block is 3*S bytes and element i starts at block + i*S.
        Dim block As IntPtr = Marshal.AllocHGlobal(pSize * pCount)
        For i As Integer = 0 To pCount - 1
            Marshal.StructureToPtr(pItems(i), New IntPtr(block.ToInt64() + i * pSize), False)
        Next
        Return block
    End Function

    Private Shared Sub FreeArray(ByVal pBlock As IntPtr, ByVal pType As Type, ByVal pCount As Integer)
        If pBlock = IntPtr.Zero Then Return
        Dim size As Integer = Marshal.SizeOf(pType)
        For i As Integer = 0 To pCount - 1
            ' DestroyStructure frees the ANSI strings that StructureToPtr allocated for each
            ' element before the block itself is released.
            Marshal.DestroyStructure(New IntPtr(pBlock.ToInt64() + i * size), pType)
        Next
        Marshal.FreeHGlobal(pBlock)
    End Sub

End Class
