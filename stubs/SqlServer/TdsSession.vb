' Stands in for Microsoft SQL Server: one client connection speaking TDS 7.4 (pre-login, login, batches, RPC, transactions, attention).
Partial Friend Class TdsSession
    Private Shared ReadOnly Collation As Byte() = {9, 4, &HD0, 0, &H34}
    Private m_Client As TcpClient
    Private m_Stream As NetworkStream
    Private ReadOnly m_Out As New MemoryStream
    Private ReadOnly m_W As BinaryWriter
    Private m_PacketSize As Integer = 4096
    Private m_PacketId As Integer
    Private m_Database As String = "master"
    Private m_LoginDatabase As String = "master"
    Private ReadOnly m_Connections As New Dictionary(Of String, SqliteConnection)(StringComparer.OrdinalIgnoreCase)
    Private m_TranId As Long
    Private m_InTran As Boolean
    Private m_NoCount As Boolean
    Public m_LastError As String

    Public Sub New(pClient As TcpClient)
        m_Client = pClient
        If pClient IsNot Nothing Then m_Stream = pClient.GetStream()
        m_W = New BinaryWriter(m_Out)
    End Sub

    Public Sub Run()
        Try
            Do
                Dim vType As Byte, vStatus As Byte
                Dim vData = ReadMessage(vType, vStatus)
                If vData Is Nothing Then Exit Do
                ' Both reset flags are handled alike, so an open transaction is rolled back even
                ' under 0x10, which SQL Server treats as a reset that keeps the transaction; only
                ' the transaction, NOCOUNT and current database are reset here.
                If (vStatus And &H18) <> 0 Then ResetConnection()
                m_Out.SetLength(0)
                Try
                    Select Case vType
                        Case &H12 : PreLogin()
                        Case &H10
                            If Not Login(vData) Then Flush(True) : Exit Do
                        Case &H1 : Batch(vData)
                        Case &H3 : Rpc(vData)
                        Case &HE : TransactionRequest(vData)
                        Case &H6 : Done(&HFD, &H20, 0, 0)
                    End Select
                Catch ex As OperationCanceledException
                    Done(&HFD, &H20, 0, 0)
                End Try
                Flush(True)
            Loop
        Catch ex As IOException
        Finally
            Close()
            m_Client.Close()
        End Try
    End Sub

    Public Sub Close()
        If m_InTran Then Execute("ROLLBACK")
        For Each vConnection In m_Connections.Values
            vConnection.Dispose()
        Next
        m_Connections.Clear()
    End Sub

    Private Sub ResetConnection()
        If m_InTran Then Execute("ROLLBACK")
        m_InTran = False
        m_NoCount = False
        m_Database = m_LoginDatabase
    End Sub

    ' ---- packets ----
    Private Function ReadExact(pCount As Integer) As Byte()
        Dim vBytes(pCount - 1) As Byte
        Dim vRead = 0
        While vRead < pCount
            Dim n = m_Stream.Read(vBytes, vRead, pCount - vRead)
            If n <= 0 Then Return Nothing
            vRead += n
        End While
        Return vBytes
    End Function

    Private Function ReadMessage(ByRef pType As Byte, ByRef pStatus As Byte) As Byte()
        Dim vData As New MemoryStream
        Dim vFirst = True
        Do
            Dim vHeader = ReadExact(8)
            If vHeader Is Nothing Then Return Nothing
            If vFirst Then pType = vHeader(0) : pStatus = vHeader(1) : vFirst = False
            Dim vBody = ReadExact(vHeader(2) * 256 + vHeader(3) - 8)
            If vBody Is Nothing Then Return Nothing
            vData.Write(vBody, 0, vBody.Length)
            If (vHeader(1) And 1) <> 0 Then Return vData.ToArray()
        Loop
    End Function

    ' Sends what has been written so far (the last packet marked end-of-message when pFinal).
    Private Sub Flush(pFinal As Boolean)
        Dim vData = m_Out.ToArray()
        m_Out.SetLength(0)
        If m_Stream Is Nothing OrElse vData.Length = 0 Then Return
        Dim vPos = 0
        Do
            Dim n = Math.Min(m_PacketSize - 8, vData.Length - vPos)
            Dim vLast = pFinal AndAlso vPos + n >= vData.Length
            ' The SPID bytes of this header are always zero here, where SQL Server puts the
            ' session's id.
            Dim vHeader As Byte() = {4, If(vLast, 1, 0), (n + 8) >> 8, (n + 8) And 255, 0, 0, m_PacketId, 0}
            m_PacketId = (m_PacketId + 1) And 255
            m_Stream.Write(vHeader, 0, 8)
            m_Stream.Write(vData, vPos, n)
            vPos += n
        Loop While vPos < vData.Length
        m_Stream.Flush()
    End Sub

    ' True when the client has sent an attention (cancel) while a long request runs.
    Private Function Cancelled() As Boolean
        If m_Stream Is Nothing OrElse Not m_Stream.DataAvailable Then Return False
        Dim vType As Byte, vStatus As Byte
        ReadMessage(vType, vStatus)
        Return vType = 6
    End Function

    ' ---- tokens ----
    Private Sub WB(pValue As Integer)
        m_W.Write(CByte(pValue And 255))
    End Sub

    Private Sub WUS(pValue As Integer)
        m_W.Write(CUShort(pValue And &HFFFF))
    End Sub

    Private Shared Sub BVarChar(pW As BinaryWriter, pText As String)
        pW.Write(CByte(pText.Length))
        pW.Write(Encoding.Unicode.GetBytes(pText))
    End Sub

    Private Sub Token(pType As Integer, pWrite As Action(Of BinaryWriter))
        Dim vBody As New MemoryStream
        pWrite(New BinaryWriter(vBody))
        WB(pType)
        WUS(CInt(vBody.Length))
        m_W.Write(vBody.ToArray())
    End Sub

    Private Sub EnvChange(pType As Integer, pNew As String, pOld As String)
        Token(&HE3, Sub(w)
                        w.Write(CByte(pType))
                        BVarChar(w, pNew)
                        BVarChar(w, pOld)
                    End Sub)
    End Sub

    Private Sub EnvChange(pType As Integer, pNew As Byte(), pOld As Byte())
        Token(&HE3, Sub(w)
                        w.Write(CByte(pType))
                        w.Write(CByte(pNew.Length))
                        w.Write(pNew)
                        w.Write(CByte(pOld.Length))
                        w.Write(pOld)
                    End Sub)
    End Sub

    Private Sub Message(pInfo As Boolean, pNumber As Integer, pClass As Integer, pText As String)
        If Not pInfo Then m_LastError = pNumber & ": " & pText
        Token(If(pInfo, &HAB, &HAA), Sub(w)
                                         w.Write(pNumber)
                                         ' The state written here and the line number at the end
                                         ' are always 1, and the procedure name is empty, whereas
                                         ' SQL Server reports the error's own state and line.
                                         w.Write(CByte(1))
                                         w.Write(CByte(pClass))
                                         w.Write(CUShort(pText.Length))
                                         w.Write(Encoding.Unicode.GetBytes(pText))
                                         BVarChar(w, Environment.MachineName)
                                         BVarChar(w, "")
                                         w.Write(1)
                                     End Sub)
    End Sub

    Private Sub Done(pToken As Integer, pStatus As Integer, pCurCmd As Integer, pCount As Long)
        WB(pToken)
        WUS(pStatus)
        WUS(pCurCmd)
        m_W.Write(pCount)
    End Sub

    ' ---- requests ----
    Private Sub PreLogin()
        Dim vOptions As Byte()() = {New Byte() {15, 0, 7, &HD0, 0, 0}, New Byte() {2}, New Byte() {0}, New Byte() {}, New Byte() {0}}
        Dim vOffset = vOptions.Length * 5 + 1
        For i = 0 To vOptions.Length - 1
            WB(i)
            WB(vOffset >> 8) : WB(vOffset)
            WB(0) : WB(vOptions(i).Length)
            vOffset += vOptions(i).Length
        Next
        WB(&HFF)
        For Each vOption In vOptions
            m_W.Write(vOption)
        Next
    End Sub

    Private Function Login(p As Byte()) As Boolean
        Dim vText = Function(pAt As Integer) Encoding.Unicode.GetString(p, BitConverter.ToUInt16(p, pAt), BitConverter.ToUInt16(p, pAt + 2) * 2)
        Dim vUser = vText(40)
        Dim vPassword = New Byte(BitConverter.ToUInt16(p, 46) * 2 - 1) {}
        For i = 0 To vPassword.Length - 1
            Dim b = p(BitConverter.ToUInt16(p, 44) + i) Xor &HA5
            vPassword(i) = CByte(((b << 4) Or (b >> 4)) And 255)
        Next
        Dim vDatabase = vText(68)
        If vDatabase = "" Then vDatabase = "master"
        If Not vUser.Equals(m_User, StringComparison.OrdinalIgnoreCase) OrElse Encoding.Unicode.GetString(vPassword) <> m_Password Then
            Message(False, 18456, 14, "Login failed for user '" & vUser & "'.")
            Done(&HFD, 2, 0, 0)
            Return False
        End If
        If DatabaseFile(vDatabase) Is Nothing Then
            Message(False, 4060, 11, "Cannot open database """ & vDatabase & """ requested by the login. The login failed.")
            Message(False, 18456, 14, "Login failed for user '" & vUser & "'.")
            Done(&HFD, 2, 0, 0)
            Return False
        End If
        UseDatabase(vDatabase)
        m_LoginDatabase = m_Database
        EnvChange(1, m_Database, "master")
        ' The collation is fixed and the language is always us_english, whatever the database and
        ' login; SQL Server sends the database's collation and the login's language.
        EnvChange(7, Collation, New Byte() {})
        EnvChange(2, "us_english", "")
        Token(&HAD, Sub(w)
                        w.Write(CByte(1))
                        w.Write(New Byte() {&H74, 0, 0, 4})
                        BVarChar(w, "Microsoft SQL Server")
                        w.Write(New Byte() {15, 0, 7, &HD0})
                    End Sub)
        Dim vPacketSize = BitConverter.ToInt32(p, 8)
        If vPacketSize >= 512 AndAlso vPacketSize <= 32767 Then
            EnvChange(4, CStr(vPacketSize), CStr(m_PacketSize))
            Done(&HFD, 0, 0, 0)
            Flush(True)
            m_PacketSize = vPacketSize
        Else
            Done(&HFD, 0, 0, 0)
        End If
        Return True
    End Function

    Public Sub UseDatabase(pName As String)
        m_Database = If(pName.Equals("master", StringComparison.OrdinalIgnoreCase), "master", Path.GetFileNameWithoutExtension(If(DatabaseFile(pName), pName)))
    End Sub

    Private ReadOnly Property Connection As SqliteConnection
        Get
            If Not m_Connections.ContainsKey(m_Database) Then m_Connections(m_Database) = OpenDatabase(If(DatabaseFile(m_Database), Path.Combine(m_DataFolder, m_Database & ".db")))
            Return m_Connections(m_Database)
        End Get
    End Property

    ' The ALL_HEADERS block in front of batches, RPCs and transaction requests (TDS 7.2 and later).
    Private Shared Function SkipHeaders(p As Byte()) As Integer
        If p.Length < 4 Then Return 0
        Dim vLength = BitConverter.ToInt32(p, 0)
        Return If(vLength >= 4 AndAlso vLength <= p.Length AndAlso vLength < 1000, vLength, 0)
    End Function

    Private Sub Batch(p As Byte())
        Dim vPos = SkipHeaders(p)
        RunBatch(Encoding.Unicode.GetString(p, vPos, p.Length - vPos), New Dictionary(Of String, Object), &HFD)
        Done(&HFD, 0, 0, 0)
    End Sub

    Private Sub TransactionRequest(p As Byte())
        Dim vTran = Function() BitConverter.GetBytes(m_TranId)
        Select Case BitConverter.ToUInt16(p, SkipHeaders(p))
            ' Only begin, commit and rollback act here; the isolation level, name and
            ' begin-new-transaction flag are not read, and other requests such as save points get
            ' a bare DONE, unlike SQL Server.
            Case 5
                Execute("BEGIN")
                m_InTran = True
                m_TranId += 1
                EnvChange(8, vTran(), New Byte() {})
            Case 7
                Execute("COMMIT")
                m_InTran = False
                EnvChange(9, New Byte() {}, vTran())
            Case 8
                Execute("ROLLBACK")
                m_InTran = False
                EnvChange(10, New Byte() {}, vTran())
        End Select
        Done(&HFD, 0, 0, 0)
    End Sub

    Private Sub Execute(pSql As String)
        Using vCommand As New SqliteCommand(pSql, Connection)
            vCommand.ExecuteNonQuery()
        End Using
    End Sub

    Private Sub Rpc(p As Byte())
        Dim r As New TdsReader(p, SkipHeaders(p))
        Dim vNameLength = r.UShort()
        Dim vName = If(vNameLength = &HFFFF, "#" & r.UShort(), r.Text(vNameLength))
        r.UShort()
        Dim vArgs As New List(Of KeyValuePair(Of String, Object))
        ' Reading stops at the batch separator, so further RPCs in the same message are never run,
        ' whereas SQL Server runs each in turn.
        While r.m_Pos < p.Length AndAlso p(r.m_Pos) <> &HFF AndAlso p(r.m_Pos) <> &H80
            Dim vParam = r.Text(r.Byte())
            ' The status flags are skipped, so output parameters never come back as RETURNVALUE
            ' tokens as they do from SQL Server.
            r.Byte()
            vArgs.Add(New KeyValuePair(Of String, Object)(vParam.TrimStart("@"c).ToLowerInvariant(), r.Value()))
        End While
        Dim vReturn As Integer? = 0
        If vName = "#10" OrElse vName.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase) Then
            Dim vParams As New Dictionary(Of String, Object)
            For i = 2 To vArgs.Count - 1
                vParams(vArgs(i).Key) = vArgs(i).Value
            Next
            RunBatch(CStr(vArgs(0).Value), vParams, &HFF)
        Else
            vReturn = RunProcedure(vName, vArgs)
        End If
        If vReturn.HasValue Then
            WB(&H79)
            m_W.Write(vReturn.Value)
        End If
        Done(&HFE, If(vReturn.HasValue, 0, 2), 0, 0)
    End Sub
End Class

' Reads the values of an RPC request.
Friend Class TdsReader
    Private ReadOnly m_Data As Byte()
    Public m_Pos As Integer

    Public Sub New(pData As Byte(), pPos As Integer)
        m_Data = pData
        m_Pos = pPos
    End Sub

    Public Function Bytes(pCount As Integer) As Byte()
        Dim vBytes(pCount - 1) As Byte
        Array.Copy(m_Data, m_Pos, vBytes, 0, pCount)
        m_Pos += pCount
        Return vBytes
    End Function

    Public Function [Byte]() As Integer
        m_Pos += 1
        Return m_Data(m_Pos - 1)
    End Function

    Public Function [UShort]() As Integer
        m_Pos += 2
        Return BitConverter.ToUInt16(m_Data, m_Pos - 2)
    End Function

    Public Function Int() As Integer
        m_Pos += 4
        Return BitConverter.ToInt32(m_Data, m_Pos - 4)
    End Function

    Public Function Text(pChars As Integer) As String
        Return Encoding.Unicode.GetString(Bytes(pChars * 2))
    End Function

    Private Function Plp() As Byte()
        If BitConverter.ToUInt64(Bytes(8), 0) = ULong.MaxValue Then Return Nothing
        Dim vData As New MemoryStream
        Do
            Dim n = Int()
            If n = 0 Then Return vData.ToArray()
            vData.Write(Bytes(n), 0, n)
        Loop
    End Function

    ' One TYPE_INFO and its value.
    Public Function Value() As Object
        Dim vType = [Byte]()
        Dim b As Byte()
        Select Case vType
            Case &H26, &H68, &H6D, &H6E, &H6F, &H24
                [Byte]()
                Dim n = [Byte]()
                If n = 0 Then Return DBNull.Value
                b = Bytes(n)
                Select Case vType
                    Case &H26 : Return If(n = 1, CInt(b(0)), If(n = 2, CInt(BitConverter.ToInt16(b, 0)), If(n = 4, BitConverter.ToInt32(b, 0), CObj(BitConverter.ToInt64(b, 0)))))
                    Case &H68 : Return b(0) <> 0
                    Case &H6D : Return If(n = 4, CDbl(BitConverter.ToSingle(b, 0)), BitConverter.ToDouble(b, 0))
                    Case &H6E : Return If(n = 4, BitConverter.ToInt32(b, 0), (CLng(BitConverter.ToInt32(b, 0)) << 32) Or BitConverter.ToUInt32(b, 4)) / 10000D
                    Case &H6F : Return If(n = 4, New DateTime(1900, 1, 1).AddDays(BitConverter.ToUInt16(b, 0)).AddMinutes(BitConverter.ToUInt16(b, 2)), New SqlDateTime(BitConverter.ToInt32(b, 0), BitConverter.ToInt32(b, 4)).Value)
                    Case Else : Return New Guid(b)
                End Select
            Case &H6A, &H6C
                [Byte]()
                [Byte]()
                Dim vScale = [Byte]()
                Dim n = [Byte]()
                If n = 0 Then Return DBNull.Value
                b = Bytes(n)
                Dim d As Decimal = 0
                For k = n - 1 To 1 Step -1
                    d = d * 256 + b(k)
                Next
                d /= CDec(Math.Pow(10, vScale))
                Return If(b(0) = 0, -d, d)
            Case &H28, &H29, &H2A, &H2B
                Dim vScale = If(vType = &H28, 0, [Byte]())
                Dim n = [Byte]()
                If n = 0 Then Return DBNull.Value
                b = Bytes(n)
                Dim vTimeLength = n - If(vType = &H29, 0, 3) - If(vType = &H2B, 2, 0)
                Dim vTicks As Long = 0
                For k = vTimeLength - 1 To 0 Step -1
                    vTicks = vTicks * 256 + b(k)
                Next
                vTicks *= CLng(Math.Pow(10, 7 - vScale))
                If vType = &H29 Then Return New TimeSpan(vTicks)
                Return New DateTime(1, 1, 1).AddDays(b(vTimeLength) + b(vTimeLength + 1) * 256 + b(vTimeLength + 2) * 65536).AddTicks(vTicks)
            Case &HA5, &HAD, &HA7, &HAF, &HE7, &HEF
                Dim vMax = [UShort]()
                If vType <> &HA5 AndAlso vType <> &HAD Then Bytes(5)
                If vMax = &HFFFF Then
                    b = Plp()
                Else
                    Dim n = [UShort]()
                    b = If(n = &HFFFF, Nothing, Bytes(n))
                End If
                If b Is Nothing Then Return DBNull.Value
                If vType = &HE7 OrElse vType = &HEF Then Return Encoding.Unicode.GetString(b)
                ' The collation bytes are skipped, so char and varchar text is always read as
                ' Latin-1 here, where SQL Server decodes it by the collation's code page.
                If vType = &HA7 OrElse vType = &HAF Then Return Encoding.GetEncoding(28591).GetString(b)
                Return b
            Case &H22, &H23, &H63
                Int()
                If vType <> &H22 Then Bytes(5)
                Dim n = Int()
                If n = -1 Then Return DBNull.Value
                b = Bytes(n)
                Return If(vType = &H22, CObj(b), If(vType = &H63, Encoding.Unicode.GetString(b), Encoding.GetEncoding(28591).GetString(b)))
            Case &HF1
                [Byte]()
                b = Plp()
                Return If(b Is Nothing, DBNull.Value, CObj(Encoding.Unicode.GetString(b)))
        End Select
        ' Other types, such as sql_variant or table-valued parameters, are refused here, while SQL
        ' Server accepts them.
        Throw New NotSupportedException("TDS parameter type " & vType)
    End Function
End Class
